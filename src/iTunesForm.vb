Partial Public Class iTunesForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the form centred on screen with its stored background picture.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
