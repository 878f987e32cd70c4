''' <summary>
''' Checks New, Open and Save against real files in a temporary folder, answering each file dialog
''' through ClickAndAnswer and ChooseFile.
''' </summary>
Public Class FileTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own fresh folder.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    <Fact>
    Public Sub NewOpensNumberedTabsEachWithItsOwnEditor()
        Using form = ShowForm()
            form.NewToolStripMenuItem.PerformClick()
            Dim first = Editor(form)
            Assert.Equal("Безымянный 1", form.TabControl1.SelectedTab.Text)
            form.ToolStripButton1.PerformClick()
            Assert.Equal("Безымянный 2", form.TabControl1.SelectedTab.Text)
            ' There are three tabs: the one present at start plus the two added by the New item
            ' and ToolStripButton1, numbered 1 and 2.
            Assert.Equal(3, form.TabControl1.TabCount)
            Assert.NotSame(first, Editor(form))
        End Using
    End Sub

    <Fact>
    Public Sub OpenShowsTheFileInANewTabTitledWithItsPath()
        Dim file = Path.Combine(folder, "letter.rtf")
        ' A small RTF document with a plain and a bold run. The Text check then shows the file was
        ' read as RTF: the markup is gone, leaving plain bold.
        IO.File.WriteAllText(file, "{\rtf1\ansi{\fonttbl{\f0 Arial;}}\f0 plain \b bold\b0\par}")
        Using form = ShowForm()
            ClickAndAnswer(form.OpenToolStripMenuItem, Sub(dialog) ChooseFile(dialog, file))
            Assert.Equal(file, form.TabControl1.SelectedTab.Text)
            Assert.Equal("plain bold", Editor(form).Text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAnOpenedFileBackWithoutAskingAndAsksForANewOne()
        Dim opened = Path.Combine(folder, "opened.rtf")
        Dim chosen = Path.Combine(folder, "chosen.rtf")
        IO.File.WriteAllText(opened, "{\rtf1\ansi old\par}")
        Using form = ShowForm()
            ClickAndAnswer(form.ToolStripButton2, Sub(dialog) ChooseFile(dialog, opened))
            Editor(form).Text = "changed"
            Dim asked = False
            ' The answer only records that a dialog came up, so asked stays False when Save of an
            ' opened file writes without one.
            ClickAndAnswer(form.SaveToolStripMenuItem, Sub(dialog)
                                                           asked = True
                                                           dialog.Close()
                                                       End Sub)
            Assert.False(asked)
            Assert.Contains("changed", IO.File.ReadAllText(opened))

            form.NewToolStripMenuItem.PerformClick()
            Editor(form).Text = "fresh"
            ' For a tab from New, ToolStripButton3 must ask for a name, and the file it writes
            ' must be RTF holding the typed text.
            ClickAndAnswer(form.ToolStripButton3, Sub(dialog) ChooseFile(dialog, chosen))
            Assert.StartsWith("{\rtf", IO.File.ReadAllText(chosen))
            Assert.Contains("fresh", IO.File.ReadAllText(chosen))
        End Using
    End Sub
End Class
