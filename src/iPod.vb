''' <summary>
''' Pairs a start position with a length, both held as 64-bit Long values.
''' </summary>
Public Structure CopyFileRecord
    Public startbyte As Long
    Public lengthbyte As Long
End Structure
Public Structure iPod_File
    ''' <summary>
    ''' Kept beside filename, so one record carries two names for the same file.
    ''' </summary>
    Public oldname As String
    Public filename As String
    Public Filetype As String
    Public Album As String
    Public Artist As String
    Public Genre As String
    Public Composer As String
    Public Filesize As Long
End Structure
