' Forms made by two tests at once crash the test host under Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the program's window and answers its modal dialogs as a user would.
''' </summary>
Friend Module Ui
    Function ShowForm() As GeneralForm
        Dim form As New GeneralForm
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Editor(ByVal form As GeneralForm) As RichTextBox
        Return CType(form.TabControl1.SelectedTab.Controls.Item(0), RichTextBox)
    End Function

    ''' <summary>
    ''' Clicks the item; once a modal window is the last one shown, hands it to answer, which must
    ''' close it. Returns when the click has been handled. Under Mono every common dialog and
    ''' message box is a managed Form.
    ''' </summary>
    Sub ClickAndAnswer(ByVal item As ToolStripItem, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Visible)
                                   If dialog.Modal Then
                                       timer.Stop()
                                       answer(dialog)
                                   End If
                               End Sub
        timer.Start()
        item.PerformClick()
        timer.Dispose()
    End Sub

    Sub Press(ByVal dialog As Form, ByVal text As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Types the path into a file dialog's name box and accepts it.
    ''' </summary>
    Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' A click on a control whose Click is not public, such as a colour swatch.
    ''' </summary>
    Sub ClickControl(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
