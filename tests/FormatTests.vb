''' <summary>
''' Checks formatting of the selected tab's editor: the style toggles, bullets, text colour and
''' font. The last two are set by working the controls of the colour and font dialogs.
''' </summary>
Public Class FormatTests
    <Fact>
    Public Sub StyleButtonsTurnTheirStyleOnAndOff()
        Using form = ShowForm()
            Dim box = Editor(form)
            box.Text = "word"
            ' Each pair holds a button and the style it must set; two clicks must turn the style
            ' on and then off again.
            For Each pair In {Tuple.Create(form.bold, FontStyle.Bold), Tuple.Create(form.italic, FontStyle.Italic), Tuple.Create(form.underline, FontStyle.Underline)}
                box.SelectAll()
                pair.Item1.PerformClick()
                Assert.Equal(pair.Item2, box.SelectionFont.Style)
                pair.Item1.PerformClick()
                ' Each pass ends at Regular, so the next pass checks its style alone rather than a
                ' mix.
                Assert.Equal(FontStyle.Regular, box.SelectionFont.Style)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BulletTurnsBulletsOnWithBothItemsChecked()
        Using form = ShowForm()
            Dim box = Editor(form)
            box.Text = "item"
            box.SelectAll()
            form.МаркерToolStripMenuItem.PerformClick()
            ' The menu item and ToolStripButton6 must both be checked, so the two show one shared
            ' bullet state.
            Assert.Equal(10, box.BulletIndent)
            Assert.True(form.МаркерToolStripMenuItem.Checked And form.ToolStripButton6.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ColourGoesToTheSelectionOrWithoutOneToTheEditor()
        Using form = ShowForm()
            Dim box = Editor(form)
            box.Text = "red"
            box.SelectAll()
            ' The expected colour is whatever the dialog shows for the swatch, so the test needs
            ' no fixed colour value.
            Dim chosen = PickColour(form, 56)
            Assert.Equal(chosen, box.SelectionColor.ToArgb())
            ' ForeColor must differ, so the colour went to the selection only.
            Assert.NotEqual(chosen, box.ForeColor.ToArgb())

            box.Select(0, 0)
            ' With an empty selection the picked colour must become the editor's ForeColor.
            chosen = PickColour(form, 37)
            Assert.Equal(chosen, box.ForeColor.ToArgb())
        End Using
    End Sub

    ''' <summary>
    ''' Picks a base colour swatch in Цвет текста and returns the colour that the dialog shows.
    ''' </summary>
    Private Function PickColour(ByVal form As GeneralForm, ByVal swatch As Integer) As Integer
        Dim shown As Integer
        ClickAndAnswer(form.ЦветТекстаToolStripMenuItem, Sub(dialog)
                                                             ' The swatch grid is found among the dialog's
                                                             ' controls by its type name.
                                                             Dim swatches = dialog.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "BaseColorControl").Controls
                                                             ClickControl(swatches(swatch))
                                                             ' Red, green and blue are read from the fourth to
                                                             ' sixth text boxes after the swatch is clicked.
                                                             Dim rgb = dialog.Controls.OfType(Of TextBox)().Skip(3).Select(Function(t) CInt(t.Text)).ToArray()
                                                             shown = Color.FromArgb(rgb(0), rgb(1), rgb(2)).ToArgb()
                                                             Press(dialog, "OK")
                                                         End Sub)
        ' shown is set inside the answer, which has run by now because ClickAndAnswer returns only
        ' after the click is handled.
        Return shown
    End Function

    <Fact>
    Public Sub FontGoesToTheSelection()
        Using form = ShowForm()
            Dim box = Editor(form)
            box.Text = "big"
            box.SelectAll()
            ClickAndAnswer(form.ШрифтToolStripMenuItem, Sub(dialog)
                                                            Dim lists = dialog.Controls.OfType(Of ListBox)().ToList()
                                                            ' The first list box takes the size and the second
                                                            ' the style, each chosen by item text.
                                                            lists(0).SelectedItem = "20"
                                                            lists(1).SelectedItem = "Italic"
                                                            Press(dialog, "OK")
                                                        End Sub)
            Assert.Equal(20.0F, box.SelectionFont.Size)
            Assert.True(box.SelectionFont.Italic)
        End Using
    End Sub
End Class
