<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.undoa = New System.Windows.Forms.ToolStripMenuItem()
        Me.redoa = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cuta = New System.Windows.Forms.ToolStripMenuItem()
        Me.copya = New System.Windows.Forms.ToolStripMenuItem()
        Me.pastea = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ВставкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИзображениеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.МаркерToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ФорматToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЦветТекстаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ШрифтToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПомощьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОПрограммеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.undob = New System.Windows.Forms.ToolStripButton()
        Me.redob = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.bold = New System.Windows.Forms.ToolStripButton()
        Me.italic = New System.Windows.Forms.ToolStripButton()
        Me.underline = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.cutb = New System.Windows.Forms.ToolStripButton()
        Me.copyb = New System.Windows.Forms.ToolStripButton()
        Me.pasteb = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ВставкаToolStripMenuItem, Me.ФорматToolStripMenuItem, Me.ПомощьToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(666, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.toolStripSeparator1, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.FileToolStripMenuItem.Text = "Файл"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.NewToolStripMenuItem.Text = "Создать"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.OpenToolStripMenuItem.Text = "Открыть"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(230, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.SaveToolStripMenuItem.Text = "Сохранить"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(230, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PrintToolStripMenuItem.Text = "Печать"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Предварительный просмотр"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(230, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ExitToolStripMenuItem.Text = "Выход"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.undoa, Me.redoa, Me.toolStripSeparator3, Me.cuta, Me.copya, Me.pastea, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.EditToolStripMenuItem.Text = "Правка"
        '
        'undoa
        '
        Me.undoa.Enabled = False
        Me.undoa.Image = My.Resources.Resources.undo
        Me.undoa.Name = "undoa"
        Me.undoa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.undoa.Size = New System.Drawing.Size(181, 22)
        Me.undoa.Text = "Отменить"
        '
        'redoa
        '
        Me.redoa.Enabled = False
        Me.redoa.Image = My.Resources.Resources.redo
        Me.redoa.Name = "redoa"
        Me.redoa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.redoa.Size = New System.Drawing.Size(181, 22)
        Me.redoa.Text = "Повторить"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(178, 6)
        '
        'cuta
        '
        Me.cuta.Enabled = False
        Me.cuta.Image = CType(resources.GetObject("cuta.Image"), System.Drawing.Image)
        Me.cuta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cuta.Name = "cuta"
        Me.cuta.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.cuta.Size = New System.Drawing.Size(181, 22)
        Me.cuta.Text = "Вырезать"
        '
        'copya
        '
        Me.copya.Enabled = False
        Me.copya.Image = CType(resources.GetObject("copya.Image"), System.Drawing.Image)
        Me.copya.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.copya.Name = "copya"
        Me.copya.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.copya.Size = New System.Drawing.Size(181, 22)
        Me.copya.Text = "Копировать"
        '
        'pastea
        '
        Me.pastea.Image = CType(resources.GetObject("pastea.Image"), System.Drawing.Image)
        Me.pastea.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pastea.Name = "pastea"
        Me.pastea.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.pastea.Size = New System.Drawing.Size(181, 22)
        Me.pastea.Text = "Вставить"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(178, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SelectAllToolStripMenuItem.Text = "Выделить всё"
        '
        'ВставкаToolStripMenuItem
        '
        Me.ВставкаToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ИзображениеToolStripMenuItem, Me.МаркерToolStripMenuItem})
        Me.ВставкаToolStripMenuItem.Name = "ВставкаToolStripMenuItem"
        Me.ВставкаToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ВставкаToolStripMenuItem.Text = "Вставка"
        '
        'ИзображениеToolStripMenuItem
        '
        Me.ИзображениеToolStripMenuItem.Image = My.Resources.Resources.picture
        Me.ИзображениеToolStripMenuItem.Name = "ИзображениеToolStripMenuItem"
        Me.ИзображениеToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ИзображениеToolStripMenuItem.Text = "Изображение"
        '
        'МаркерToolStripMenuItem
        '
        Me.МаркерToolStripMenuItem.Name = "МаркерToolStripMenuItem"
        Me.МаркерToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.МаркерToolStripMenuItem.Text = "Маркер"
        '
        'ФорматToolStripMenuItem
        '
        Me.ФорматToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ЦветТекстаToolStripMenuItem, Me.ШрифтToolStripMenuItem})
        Me.ФорматToolStripMenuItem.Name = "ФорматToolStripMenuItem"
        Me.ФорматToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ФорматToolStripMenuItem.Text = "Формат"
        '
        'ЦветТекстаToolStripMenuItem
        '
        Me.ЦветТекстаToolStripMenuItem.Image = My.Resources.Resources.color
        Me.ЦветТекстаToolStripMenuItem.Name = "ЦветТекстаToolStripMenuItem"
        Me.ЦветТекстаToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ЦветТекстаToolStripMenuItem.Text = "Цвет текста"
        '
        'ШрифтToolStripMenuItem
        '
        Me.ШрифтToolStripMenuItem.Name = "ШрифтToolStripMenuItem"
        Me.ШрифтToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ШрифтToolStripMenuItem.Text = "Шрифт"
        '
        'ПомощьToolStripMenuItem
        '
        Me.ПомощьToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОПрограммеToolStripMenuItem})
        Me.ПомощьToolStripMenuItem.Name = "ПомощьToolStripMenuItem"
        Me.ПомощьToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ПомощьToolStripMenuItem.Text = "Помощь"
        '
        'ОПрограммеToolStripMenuItem
        '
        Me.ОПрограммеToolStripMenuItem.Name = "ОПрограммеToolStripMenuItem"
        Me.ОПрограммеToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ОПрограммеToolStripMenuItem.Text = "О программе"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator5, Me.ToolStripButton4, Me.ToolStripSeparator6, Me.undob, Me.redob, Me.ToolStripSeparator7, Me.bold, Me.italic, Me.underline, Me.ToolStripSeparator8, Me.cutb, Me.copyb, Me.pasteb, Me.ToolStripSeparator9, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(666, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources._new
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.open
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.save
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.print
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'undob
        '
        Me.undob.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.undob.Enabled = False
        Me.undob.Image = My.Resources.Resources.undo
        Me.undob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.undob.Name = "undob"
        Me.undob.Size = New System.Drawing.Size(23, 22)
        Me.undob.Text = "ToolStripButton5"
        '
        'redob
        '
        Me.redob.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.redob.Enabled = False
        Me.redob.Image = My.Resources.Resources.redo
        Me.redob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.redob.Name = "redob"
        Me.redob.Size = New System.Drawing.Size(23, 22)
        Me.redob.Text = "ToolStripButton6"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'bold
        '
        Me.bold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bold.Image = My.Resources.Resources.bold
        Me.bold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bold.Name = "bold"
        Me.bold.Size = New System.Drawing.Size(23, 22)
        Me.bold.Text = "ToolStripButton5"
        '
        'italic
        '
        Me.italic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.italic.Image = My.Resources.Resources.italic
        Me.italic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.italic.Name = "italic"
        Me.italic.Size = New System.Drawing.Size(23, 22)
        Me.italic.Text = "ToolStripButton6"
        '
        'underline
        '
        Me.underline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.underline.Image = My.Resources.Resources.underline
        Me.underline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.underline.Name = "underline"
        Me.underline.Size = New System.Drawing.Size(23, 22)
        Me.underline.Text = "ToolStripButton7"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'cutb
        '
        Me.cutb.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cutb.Enabled = False
        Me.cutb.Image = My.Resources.Resources.cut
        Me.cutb.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cutb.Name = "cutb"
        Me.cutb.Size = New System.Drawing.Size(23, 22)
        Me.cutb.Text = "ToolStripButton7"
        '
        'copyb
        '
        Me.copyb.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.copyb.Enabled = False
        Me.copyb.Image = My.Resources.Resources.copy
        Me.copyb.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.copyb.Name = "copyb"
        Me.copyb.Size = New System.Drawing.Size(23, 22)
        Me.copyb.Text = "ToolStripButton8"
        '
        'pasteb
        '
        Me.pasteb.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.pasteb.Image = My.Resources.Resources.paste
        Me.pasteb.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pasteb.Name = "pasteb"
        Me.pasteb.Size = New System.Drawing.Size(23, 22)
        Me.pasteb.Text = "ToolStripButton9"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.picture
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.list
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(666, 394)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(658, 368)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Безымянный"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GeneralForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 443)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "GeneralForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WordPad.NET"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents undoa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents redoa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cuta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents copya As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pastea As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents undob As System.Windows.Forms.ToolStripButton
    Friend WithEvents redob As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cutb As System.Windows.Forms.ToolStripButton
    Friend WithEvents copyb As System.Windows.Forms.ToolStripButton
    Friend WithEvents pasteb As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ВставкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ИзображениеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents МаркерToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФорматToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ШрифтToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПомощьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЦветТекстаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bold As System.Windows.Forms.ToolStripButton
    Friend WithEvents italic As System.Windows.Forms.ToolStripButton
    Friend WithEvents underline As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ОПрограммеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
