''' <summary>
''' Checks the Edit commands of GeneralForm through both items of each pair, such as cuta and cutb,
''' on the editor of the selected tab. Each test works on its own shown form from ShowForm.
''' </summary>
Public Class EditTests
    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        Using form = ShowForm()
            Dim box = Editor(form)
            box.Text = "abc"
            box.SelectAll()
            form.copya.PerformClick()
            Assert.Equal("abc", Clipboard.GetText())
            ' Overwrites the clipboard, so the next check shows that cut put the text there rather
            ' than copy's text being left over.
            Clipboard.SetText("xyz")
            form.cuta.PerformClick()
            Assert.Equal("", box.Text)
            Assert.Equal("abc", Clipboard.GetText())
            form.pastea.PerformClick()
            ' TrimEnd lets the check ignore any trailing whitespace the editor adds on paste.
            Assert.Equal("abc", box.Text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub SelectAllSelectsTheWholeText()
        Using form = ShowForm()
            Dim box = Editor(form)
            box.Text = "one two"
            form.SelectAllToolStripMenuItem.PerformClick()
            Assert.Equal("one two", box.SelectedText)
        End Using
    End Sub

    <Fact>
    Public Sub SelectionInANewTabEnablesCutAndCopy()
        Using form = ShowForm()
            ' Works in a tab made by New, so the enabling must also hold for editors created after
            ' start.
            form.NewToolStripMenuItem.PerformClick()
            Dim box = Editor(form)
            box.Text = "text"
            box.SelectAll()
            Assert.True(form.cuta.Enabled And form.cutb.Enabled And form.copya.Enabled And form.copyb.Enabled)
            box.Select(0, 0)
            Assert.False(form.cuta.Enabled Or form.cutb.Enabled Or form.copya.Enabled Or form.copyb.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UndoAndRedoFollowTheEditorOfTheShownTab()
        Using form = ShowForm()
            Dim box = Editor(form)
            ' Setting SelectedText gives the editor an edit that undo can revert.
            box.SelectedText = "hello"
            Assert.True(form.undoa.Enabled And form.undob.Enabled)
            form.undoa.PerformClick()
            Assert.Equal("", box.Text)
            Assert.True(form.redoa.Enabled And form.redob.Enabled)
            form.redob.PerformClick()
            Assert.Equal("hello", box.Text)
            form.NewToolStripMenuItem.PerformClick()
            ' The new tab's editor has no edits, so all four items go off; going back to tab 0
            ' turns undo on again.
            Assert.False(form.undoa.Enabled Or form.undob.Enabled Or form.redoa.Enabled Or form.redob.Enabled)
            form.TabControl1.SelectedIndex = 0
            Assert.True(form.undoa.Enabled And form.undob.Enabled)
        End Using
    End Sub
End Class
