''' <summary>
''' Checks the window as it first opens, the About box and the Exit item.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensWithAnEditorInTheFirstTabAndSharedRenderer()
        Using form = ShowForm()
            Dim page = form.TabControl1.TabPages(0)
            Assert.Equal("Безымянный", page.Text)
            ' Editor relies on this: the tab's first control is the RichTextBox, filling the page.
            Assert.Equal(DockStyle.Fill, Assert.IsType(Of RichTextBox)(page.Controls.Item(0)).Dock)
            ' One renderer object serves both strips, and its colour table is CustomColorTable.
            Assert.Same(form.MenuStrip1.Renderer, form.ToolStrip1.Renderer)
            Assert.IsType(Of CustomColorTable)(CType(form.MenuStrip1.Renderer, ToolStripProfessionalRenderer).ColorTable)
            Assert.NotNull(form.NewToolStripMenuItem.Image)
            Assert.NotNull(form.ToolStripButton1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsText()
        Using form = ShowForm()
            Dim caption As String = Nothing, text As String = Nothing
            ClickAndAnswer(form.ОПрограммеToolStripMenuItem, Sub(box)
                                                                 caption = box.Text
                                                                 ' The message text sits in the non-public field
                                                                 ' msgbox_text of the box's form, read by reflection.
                                                                 text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                                                 Press(box, "OK")
                                                             End Sub)
            Assert.Equal("О программе", caption)
            Assert.StartsWith("WordPad.NET Beta Preview 1", text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        ' Built without ShowForm so the form runs its own message loop under Application.Run,
        ' which Exit can end.
        Dim form As New GeneralForm
        Dim closed As Boolean
        AddHandler form.Shown, Sub(sender, e)
                                   form.ExitToolStripMenuItem.PerformClick()
                                   ' closed is True only if the item disposed the form.
                                   closed = form.IsDisposed
                                   ' Ends the run if the item did not.
                                   If Not closed Then form.Close()
                               End Sub
        Application.Run(form)
        Assert.True(closed)
    End Sub
End Class
