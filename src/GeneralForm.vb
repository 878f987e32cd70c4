' Runs a tabbed rich-text editor in which each tab page holds one RichTextBox, and every menu or
' toolbar command acts on the box inside the currently selected tab. Boxes are created in three
' places: on load for the designer's TabPage2, by the New command and by the Open command. Each
' box gets the same TextChanged, SelectionChanged and LinkClicked wiring, so the undo, redo, copy
' and cut items follow whichever box raised the event. Paired items such as a menu entry and a
' toolbar button share one handler and are enabled or checked together. The tab title doubles as
' the save path, which ties Open, New and Save together.
Imports System.IO

Public Class GeneralForm
    ''' <summary>
    ''' Counter appended to the titles of tabs made by the New command. It starts at 1 and is raised
    ''' after each new tab, so successive titles end in 1, 2, 3.
    ''' </summary>
    Dim dc As Integer = 1
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A single renderer built from CustomColorTable is given to both strips, so the menu and
        ' the toolbar draw with the same colours.
        Dim tsp As New System.Windows.Forms.ToolStripProfessionalRenderer(New CustomColorTable)
        MenuStrip1.Renderer = tsp
        ToolStrip1.Renderer = tsp
        ' The designer tab gets its editor here, before any handler can reach it through
        ' Controls.Item(0).
        Call createtextbox()

    End Sub
    ''' <summary>
    ''' Fills TabPage2 with a borderless, docked editor and wires the same three events that the New
    ''' and Open handlers wire on their own boxes.
    ''' </summary>
    Public Sub createtextbox()

        Dim window As New RichTextBox With {
                        .BorderStyle = BorderStyle.None,
                        .Dock = DockStyle.Fill
                    }
        ' After every edit, the undo pair and the redo pair are enabled from this box's own
        ' CanUndo and CanRedo. The closure holds this box, so it reports only its own history.
        AddHandler window.TextChanged, Sub(sender1, e1)
                                           If window.CanUndo Then
                                               undoa.Enabled = True
                                               undob.Enabled = True
                                           Else
                                               undoa.Enabled = False
                                               undob.Enabled = False

                                           End If
                                           If window.CanRedo Then
                                               redoa.Enabled = True
                                               redob.Enabled = True
                                           Else
                                               redoa.Enabled = False
                                               redob.Enabled = False
                                           End If
                                       End Sub
        ' One shared handler serves every box; it finds the box through sender rather than through
        ' the selected tab.
        AddHandler window.SelectionChanged, AddressOf window_SelectionChanged
        ' RichTextBox raises LinkClicked for text it has detected as a link, and the link text is
        ' passed on for checking.
        AddHandler window.LinkClicked, Sub(sender, e) OpenLink(e.LinkText)
        ' TabPage2 is the designer-made tab, so this box becomes the first tab's editor.
        TabPage2.Controls.Add(window)
        window.Focus()
    End Sub

    Private Sub window_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Copy and cut are offered only while some text is selected. An empty selection disables
        ' both pairs.
        If Not CType(sender, RichTextBox).SelectedText = "" Then
            copya.Enabled = True
            copyb.Enabled = True
            cuta.Enabled = True
            cutb.Enabled = True

        Else
            copya.Enabled = False
            copyb.Enabled = False
            cuta.Enabled = False
            cutb.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only links that parse as absolute URIs are opened. Text without a scheme fails TryCreate, so
    ''' nothing is started.
    ''' </summary>
    Private Sub OpenLink(ByVal linkText As String)
        Dim target As Uri = Nothing
        ' The scheme must be one of five: http, https, ftp, mailto or news. Any other scheme, such
        ' as file, is ignored without a message. The normalised AbsoluteUri is what gets started,
        ' not the raw link text.
        If Uri.TryCreate(linkText, UriKind.Absolute, target) AndAlso
            (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps OrElse
             target.Scheme = Uri.UriSchemeFtp OrElse target.Scheme = Uri.UriSchemeMailto OrElse
             target.Scheme = Uri.UriSchemeNews) Then
            System.Diagnostics.Process.Start(target.AbsoluteUri)
        End If
    End Sub

    ''' <summary>
    ''' Builds a tab just like createtextbox.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, ToolStripButton1.Click

        ' The title is built from dc before dc is raised, so the first New gives "Безымянный 1"
        ' and the next gives "Безымянный 2".
        Dim page As New TabPage With {
                       .Text = "Безымянный " & dc.ToString
                       }
        Dim wind As New RichTextBox With {
        .BorderStyle = BorderStyle.None,
        .Dock = DockStyle.Fill}
        AddHandler wind.TextChanged, Sub(sender1, e1)
                                         If wind.CanUndo Then
                                             undoa.Enabled = True
                                             undob.Enabled = True
                                         Else
                                             undoa.Enabled = False
                                             undob.Enabled = False

                                         End If
                                         If wind.CanRedo Then
                                             redoa.Enabled = True
                                             redob.Enabled = True
                                         Else
                                             redoa.Enabled = False
                                             redob.Enabled = False
                                         End If
                                     End Sub
        AddHandler wind.SelectionChanged, AddressOf window_SelectionChanged
        AddHandler wind.LinkClicked, Sub(sender2, e2) OpenLink(e2.LinkText)
        ' The box must be on the page before the page becomes selected, because
        ' SelectedIndexChanged reads Controls.Item(0) of the new tab.
        page.Controls.Add(wind)
        TabControl1.TabPages.Add(page)
        ' Selecting the tab raises SelectedIndexChanged, which refreshes the undo and redo items
        ' for the fresh, empty box.
        TabControl1.SelectedTab = page
        wind.Focus()
        dc = dc + 1

    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, ToolStripButton2.Click
        Dim ofd As New OpenFileDialog
        ' The filter offers only .rtf files. LoadFile with no type argument expects RTF content.
        ofd.Filter = "Текстовый документ(*.rtf)|*.rtf"
        ofd.Multiselect = False
        If ofd.ShowDialog = DialogResult.OK Then
            Try
                Dim page As New TabPage
                Dim wind As New RichTextBox With {
                .BorderStyle = BorderStyle.None,
                .Dock = DockStyle.Fill}
                AddHandler wind.TextChanged, Sub(sender1, e1)
                                                 If wind.CanUndo Then
                                                     undoa.Enabled = True
                                                     undob.Enabled = True
                                                 Else
                                                     undoa.Enabled = False
                                                     undob.Enabled = False

                                                 End If
                                                 If wind.CanRedo Then
                                                     redoa.Enabled = True
                                                     redob.Enabled = True
                                                 Else
                                                     redoa.Enabled = False
                                                     redob.Enabled = False
                                                 End If
                                             End Sub
                AddHandler wind.SelectionChanged, AddressOf window_SelectionChanged
                AddHandler wind.LinkClicked, Sub(sender2, e2) OpenLink(e2.LinkText)

                ' The file is loaded before the tab is added. If LoadFile throws, for example on a
                ' file that is not RTF, no tab is left behind and the user gets a message.
                wind.LoadFile(ofd.FileName)
                page.Controls.Add(wind)
                ' The full path becomes the title, so Save finds it with File.Exists and
                ' overwrites it without showing a dialog.
                page.Text = ofd.FileName
                TabControl1.TabPages.Add(page)
                TabControl1.SelectedTab = page
                wind.Focus()
                ' Success leaves here. Reaching the Catch means nothing was added to the
                ' TabControl.
                Exit Sub
            Catch ex As Exception
                MsgBox("Извините, не удалось открыть файл... Скорее всего, формат файла отличен от RTF или доступ к файлу запрещён(используется другой программой, ограниченные права доступа к файлу).")
            End Try
        Else
            Exit Sub
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, ToolStripButton3.Click
        ' Two paths: a title that names an existing file is saved in place, and any other title
        ' goes through a SaveFileDialog.
        If File.Exists(TabControl1.SelectedTab.Text) Then
            ' Every tab's first control is its RichTextBox, and all handlers below reach the
            ' editor through Controls.Item(0). The tab title is used as the file path. It only
            ' names an existing file for tabs opened from disk or saved once, so new "Безымянный"
            ' tabs fall through to the dialog.
            Try
                ' SaveFile without a type argument writes RTF to the title's path.
                CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SaveFile(TabControl1.SelectedTab.Text)
            Catch ex As Exception
                MsgBox("Извините, не удалось открыть файл... Скорее всего, формат файла отличен от RTF или доступ к файлу запрещён(используется другой программой, ограниченные права доступа к файлу).")
            End Try
        Else
            Dim sfd As New SaveFileDialog
            sfd.Filter = "Текстовый документ(*.rtf)|*.rtf"
            sfd.Title = "Сохранить документ..."
            If sfd.ShowDialog = DialogResult.OK Then
                Try
                    CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SaveFile(sfd.FileName)
                    ' After a successful save the chosen path becomes the title, so the next Save
                    ' on this tab goes straight to the first branch. On failure the title is left
                    ' unchanged.
                    TabControl1.SelectedTab.Text = sfd.FileName
                Catch ex As Exception
                    MsgBox("Извините, не удалось открыть файл... Скорее всего, формат файла отличен от RTF или доступ к файлу запрещён(используется другой программой, ограниченные права доступа к файлу).")
                    Exit Sub
                End Try

            End If
        End If
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click, ToolStripButton4.Click
        Dim pdl As New PrintDialog
        ' A fresh document is built for each command, bound to the tab selected at this moment.
        pdl.Document = createprintdocument()
        If pdl.ShowDialog = DialogResult.OK Then
            ' Print runs only if the dialog is confirmed, and it sends the document to the printer
            ' settings chosen there.
            pdl.Document.Print()
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Dim ppd As New PrintPreviewDialog
        ' Preview uses its own document instance. Printing afterwards builds another one, so the
        ' two never share a position.
        ppd.Document = createprintdocument()
        ppd.ShowDialog()
    End Sub

    ''' <summary>
    ''' A document of the selected tab's text in its editor's font, drawn inside the margins page by
    ''' page. Every print or preview starts again from the first character.
    ''' </summary>
    Private Function createprintdocument() As System.Drawing.Printing.PrintDocument
        ' The box is captured once. Later tab switches do not change what this document prints.
        Dim window As RichTextBox = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox)
        Dim pd As New System.Drawing.Printing.PrintDocument
        ' Character offset into the box's plain text, shared by the BeginPrint and PrintPage
        ' closures. Formatting, images and colours are not printed, only Text in the box's default
        ' Font.
        Dim printed As Integer
        AddHandler pd.BeginPrint, Sub(sender1, e1) printed = 0
        AddHandler pd.PrintPage, Sub(sender2, e2)
                                     Dim chars, lines As Integer
                                     ' MeasureString reports in chars how many characters of the
                                     ' remaining text fit in the margin rectangle. For example,
                                     ' with 5000 characters and 1800 fitting per page, pages start
                                     ' at offsets 0, 1800 and 3600, and the third page takes the
                                     ' last 1400.
                                     e2.Graphics.MeasureString(window.Text.Substring(printed), window.Font, e2.MarginBounds.Size, StringFormat.GenericTypographic, chars, lines)
                                     e2.Graphics.DrawString(window.Text.Substring(printed, chars), window.Font, Brushes.Black, e2.MarginBounds, StringFormat.GenericTypographic)
                                     ' Advancing by exactly the measured count means the next page
                                     ' starts where this one stopped, with no text repeated or
                                     ' skipped.
                                     printed = printed + chars
                                     ' With empty text, Substring(0) yields an empty string and
                                     ' chars is 0, so 0 < 0 is false and a single blank page is
                                     ' produced.
                                     e2.HasMorePages = printed < window.Text.Length
                                 End Sub
        Return pd
    End Function

    ''' <summary>
    ''' Both undo items share this handler, and it always acts on the selected tab's box. Its
    ''' TextChanged handler then refreshes the item states.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles undoa.Click, undob.Click

        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Undo()


    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles redoa.Click, redob.Click

        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Redo()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Switching tabs swaps to another box's history, so undo and redo are re-read from the
        ' newly selected box.
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).CanUndo Then
            undoa.Enabled = True
            undob.Enabled = True
        Else
            undoa.Enabled = False
            undob.Enabled = False

        End If
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).CanRedo Then
            redoa.Enabled = True
            redob.Enabled = True
        Else
            redoa.Enabled = False
            redob.Enabled = False
        End If
        ' Focus goes to the editor, so typing continues in the tab just chosen.
        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Focus()
    End Sub

    Private Sub ИзображениеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ИзображениеToolStripMenuItem.Click, ToolStripButton5.Click
        Dim idl As New OpenFileDialog
        idl.Filter = "Форматы изображений|*.jpg;*.bmp;*.png;*.gif"
        If idl.ShowDialog = DialogResult.OK Then
            ' The picture is inserted by way of the clipboard: the current clipboard contents are
            ' saved, the image is placed there, pasted into the box, and then the saved contents
            ' are put back.
            Dim pic As System.Drawing.Image = System.Drawing.Image.FromFile(idl.FileName)
            Dim memoryData As System.Windows.Forms.IDataObject = System.Windows.Forms.Clipboard.GetDataObject
            Clipboard.SetImage(pic)
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Paste()
            ' When nothing was on the clipboard beforehand, it is cleared so the inserted image
            ' does not linger there.
            If memoryData Is Nothing Then Clipboard.Clear() Else System.Windows.Forms.Clipboard.SetDataObject(memoryData)
            ' The Image was loaded from the file and is released once the paste has copied it into
            ' the box.
            pic.Dispose()
        End If
    End Sub

    Private Sub cutb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cuta.Click, cutb.Click

        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Cut()
    End Sub

    Private Sub copyb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles copya.Click, copyb.Click

        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Copy()
    End Sub

    Private Sub pasteb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pastea.Click, pasteb.Click

        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click

        CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectAll()
    End Sub

    Private Sub МаркерToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles МаркерToolStripMenuItem.Click, ToolStripButton6.Click
        ' The toggle follows the bullet state of the current selection. The menu check mark and
        ' the toolbar button are kept in step with it.
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionBullet Then
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionBullet = False
            ' BulletIndent is a property of the whole box. It is 0 after bullets are removed and
            ' 10 after they are added.
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).BulletIndent = 0
            МаркерToolStripMenuItem.Checked = False
            ToolStripButton6.Checked = False
        Else
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionBullet = True
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).BulletIndent = 10
            МаркерToolStripMenuItem.Checked = True
            ToolStripButton6.Checked = True
        End If
    End Sub

    Private Sub ЦветТекстаToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ЦветТекстаToolStripMenuItem.Click
        Dim cd As New ColorDialog
        ' The dialog opens on the box's default text colour, not on the colour of the selection.
        cd.Color = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).ForeColor
        If cd.ShowDialog = DialogResult.OK Then

            ' With text selected, only that text is recoloured. With no selection, ForeColor
            ' changes the box's default colour instead.
            If Not CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectedText = "" Then
                CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionColor = cd.Color
            Else
                CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).ForeColor = cd.Color

            End If
        End If
    End Sub

    Private Sub bold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bold.Click
        ' The font is rebuilt with a single style. Turning bold on or off therefore also clears
        ' italic or underline on the selection. The same applies to the italic and underline
        ' handlers. A selection over several fonts has no SelectionFont, so it takes the editor's
        ' font first.
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont Is Nothing Then CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Font
        ' Example: a bold italic selection becomes Regular, dropping the italic as well, while a
        ' plain selection becomes Bold only.
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Bold Then
            Dim fontname = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Name
            Dim fontsize = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Size
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = New Font(fontname, fontsize, FontStyle.Regular)
        Else
            Dim fontname = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Name
            Dim fontsize = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Size
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = New Font(fontname, fontsize, FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' Works like the bold toggle but tests and sets Italic. A bold selection that is made italic
    ''' loses its bold.
    ''' </summary>
    Private Sub italic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles italic.Click
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont Is Nothing Then CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Font
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Italic Then
            Dim fontname = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Name
            Dim fontsize = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Size
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = New Font(fontname, fontsize, FontStyle.Regular)
        Else
            Dim fontname = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Name
            Dim fontsize = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Size
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = New Font(fontname, fontsize, FontStyle.Italic)
        End If
    End Sub

    ''' <summary>
    ''' Works like the bold toggle but tests and sets Underline, with the same loss of any other
    ''' style.
    ''' </summary>
    Private Sub underline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles underline.Click
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont Is Nothing Then CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).Font
        If CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Underline Then
            Dim fontname = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Name
            Dim fontsize = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Size
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = New Font(fontname, fontsize, FontStyle.Regular)
        Else
            Dim fontname = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Name
            Dim fontsize = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont.Size
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = New Font(fontname, fontsize, FontStyle.Underline)
        End If
    End Sub

    Private Sub ШрифтToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ШрифтToolStripMenuItem.Click
        Dim fd As New FontDialog
        fd.Color = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionColor
        fd.Font = CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont
        ' The font dialog offers only sizes from 6 to 72 points.
        fd.MaxSize = 72
        fd.MinSize = 6
        If fd.ShowDialog = DialogResult.OK Then
            ' Only the font from the dialog is applied to the selection. Its Color property is
            ' never read back.
            CType(TabControl1.SelectedTab.Controls.Item(0), RichTextBox).SelectionFont = fd.Font
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit closes every open form and ends the program.
        Application.Exit()
    End Sub


    Private Sub ОПрограммеToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОПрограммеToolStripMenuItem.Click
        ' An information box with the caption "О программе" shows the program's description.
        MsgBox("WordPad.NET Beta Preview 1 для Windows XP, Windows Vista, Windows 7(64-битная версия). Спасибо за участие в бета-тестировании!", MsgBoxStyle.Information, "О программе")

    End Sub
End Class
