''' <summary>
''' Checks that inserting a picture through either command keeps the clipboard as it was: a text
''' stays, and an empty clipboard stays empty.
''' </summary>
Public Class PictureTests
    <Fact>
    Public Sub InsertingAPictureLeavesTheClipboardAsItWas()
        Dim picture = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
        ' An 8 by 8 PNG is enough, as only the clipboard is checked.
        Using image As New Bitmap(8, 8)
            image.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Using form = ShowForm()
            Clipboard.SetText("copied")
            ClickAndAnswer(form.ИзображениеToolStripMenuItem, Sub(dialog) ChooseFile(dialog, picture))
            Assert.Equal("copied", Clipboard.GetText())

            Clipboard.Clear()
            ClickAndAnswer(form.ToolStripButton5, Sub(dialog) ChooseFile(dialog, picture))
            Assert.Null(Clipboard.GetDataObject())
        End Using
    End Sub
End Class
