''' <summary>
''' Unit tests check that assigning a CopyFileRecord or iPod_File produces an independent copy, and
''' that a new iTunesForm has a background image and opens centred on screen.
''' </summary>
Public Class Tests
    <Fact> Public Sub CopiedRecordLeavesOriginal()
        Dim original As New CopyFileRecord With {.startbyte = 1, .lengthbyte = 2}
        ' The checks on original pass only if assignment copies the value, as with a Structure; a
        ' Class would share one instance.
        Dim copy = original
        copy.startbyte = 5
        copy.lengthbyte = 6
        Assert.Equal(1L, original.startbyte)
        Assert.Equal(2L, original.lengthbyte)
        Dim file As New iPod_File With {.filename = "a"}
        Dim fileCopy = file
        fileCopy.filename = "b"
        Assert.Equal("a", file.filename)
    End Sub

    <Fact> Public Sub FormHasStoredPictureAndCentres()
        Using form As New iTunesForm()
            Assert.NotNull(form.BackgroundImage)
            Assert.Equal(Windows.Forms.FormStartPosition.CenterScreen, form.StartPosition)
        End Using
    End Sub
End Class
