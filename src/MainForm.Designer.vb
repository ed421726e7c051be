<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolbarButtonAk = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarButtonV = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorFour = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarButtonAl = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorFive = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarButtonJ = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorSix = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarButtonZ = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorSeven = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarHideButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorEight = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarExitButton = New System.Windows.Forms.ToolStripButton()
        Me.TopMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.StatusLabelFour = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelFive = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelSix = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelOne = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelTwo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelThree = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusSeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusSeparatorFour = New System.Windows.Forms.ToolStripSeparator()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuAkItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuAlItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.FileMenuHideItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuCloseItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuIItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuEItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuAgItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewMenuWItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuAdItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuJItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuZItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainToolStrip.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.MainToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarButtonAk, Me.ToolbarSeparatorThree, Me.ToolbarButtonV, Me.ToolbarSeparatorFour, Me.ToolbarButtonAl, Me.ToolbarSeparatorFive, Me.ToolbarButtonJ, Me.ToolbarSeparatorSix, Me.ToolbarButtonZ, Me.ToolbarSeparatorSeven, Me.ToolbarHideButton, Me.ToolbarSeparatorEight, Me.ToolbarExitButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 55)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.MainToolStrip.Size = New System.Drawing.Size(2688, 48)
        Me.MainToolStrip.TabIndex = 14
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'mla
        '
        Me.ToolbarButtonAk.Image = CType(resources.GetObject("mla.мла"), System.Drawing.Image)
        Me.ToolbarButtonAk.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarButtonAk.Name = "mla"
        Me.ToolbarButtonAk.Size = New System.Drawing.Size(171, 45)
        Me.ToolbarButtonAk.Text = "Накладные"
        Me.ToolbarButtonAk.ToolTipText = "Накладные"
        '
        'mlz
        '
        Me.ToolbarSeparatorThree.Name = "mlz"
        Me.ToolbarSeparatorThree.Size = New System.Drawing.Size(6, 48)
        '
        'mly
        '
        Me.ToolbarButtonV.Image = CType(resources.GetObject("mly.мла"), System.Drawing.Image)
        Me.ToolbarButtonV.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarButtonV.Name = "mly"
        Me.ToolbarButtonV.Size = New System.Drawing.Size(180, 45)
        Me.ToolbarButtonV.Text = "Покупатели"
        Me.ToolbarButtonV.ToolTipText = "Покупатели"
        '
        'mlx
        '
        Me.ToolbarSeparatorFour.Name = "mlx"
        Me.ToolbarSeparatorFour.Size = New System.Drawing.Size(6, 48)
        '
        'mlw
        '
        Me.ToolbarButtonAl.Image = CType(resources.GetObject("mlw.мла"), System.Drawing.Image)
        Me.ToolbarButtonAl.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarButtonAl.Name = "mlw"
        Me.ToolbarButtonAl.Size = New System.Drawing.Size(207, 45)
        Me.ToolbarButtonAl.Text = "Прибытие товара"
        Me.ToolbarButtonAl.ToolTipText = "Прибытие товара"
        '
        'mlv
        '
        Me.ToolbarSeparatorFive.Name = "mlv"
        Me.ToolbarSeparatorFive.Size = New System.Drawing.Size(6, 48)
        '
        'mlu
        '
        Me.ToolbarButtonJ.Image = CType(resources.GetObject("mlu.мла"), System.Drawing.Image)
        Me.ToolbarButtonJ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarButtonJ.Name = "mlu"
        Me.ToolbarButtonJ.Size = New System.Drawing.Size(146, 45)
        Me.ToolbarButtonJ.Text = "Поставщики"
        Me.ToolbarButtonJ.ToolTipText = "Поставщики"
        '
        'mlt
        '
        Me.ToolbarSeparatorSix.Name = "mlt"
        Me.ToolbarSeparatorSix.Size = New System.Drawing.Size(6, 48)
        '
        'mls
        '
        Me.ToolbarButtonZ.Image = CType(resources.GetObject("mls.мла"), System.Drawing.Image)
        Me.ToolbarButtonZ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarButtonZ.Name = "mls"
        Me.ToolbarButtonZ.Size = New System.Drawing.Size(131, 45)
        Me.ToolbarButtonZ.Text = "Товары"
        Me.ToolbarButtonZ.ToolTipText = "Товары"
        '
        'mlr
        '
        Me.ToolbarSeparatorSeven.Name = "mlr"
        Me.ToolbarSeparatorSeven.Size = New System.Drawing.Size(6, 48)
        '
        'mlq
        '
        Me.ToolbarHideButton.Image = CType(resources.GetObject("mlq.мла"), System.Drawing.Image)
        Me.ToolbarHideButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarHideButton.Name = "mlq"
        Me.ToolbarHideButton.Size = New System.Drawing.Size(149, 45)
        Me.ToolbarHideButton.Text = "Выход"
        Me.ToolbarHideButton.ToolTipText = "Выход"
        '
        'mlp
        '
        Me.ToolbarSeparatorEight.Name = "mlp"
        Me.ToolbarSeparatorEight.Size = New System.Drawing.Size(6, 48)
        '
        'mlo
        '
        Me.ToolbarExitButton.Image = CType(resources.GetObject("mlo.мла"), System.Drawing.Image)
        Me.ToolbarExitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarExitButton.Name = "mlo"
        Me.ToolbarExitButton.Size = New System.Drawing.Size(100, 45)
        Me.ToolbarExitButton.Text = "Логаут"
        Me.ToolbarExitButton.ToolTipText = "Логаут"
        '
        'mlm
        '
        Me.TopMenuItem.Name = "mlm"
        Me.TopMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.TopMenuItem.Text = "Termo "
        '
        'mll
        '
        Me.ToolbarSeparatorOne.Name = "mll"
        Me.ToolbarSeparatorOne.Size = New System.Drawing.Size(6, 25)
        '
        'mlk
        '
        Me.ToolbarSeparatorTwo.Name = "mlk"
        Me.ToolbarSeparatorTwo.Size = New System.Drawing.Size(6, 25)
        '
        'mlj
        '
        Me.StatusBar.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabelFour, Me.StatusLabelFive, Me.StatusLabelSix})
        Me.StatusBar.Location = New System.Drawing.Point(0, 1504)
        Me.StatusBar.Name = "mlj"
        Me.StatusBar.Padding = New System.Windows.Forms.Padding(3, 0, 37, 0)
        Me.StatusBar.Size = New System.Drawing.Size(2688, 22)
        Me.StatusBar.TabIndex = 15
        Me.StatusBar.Text = "StatusStrip1"
        '
        'mli
        '
        Me.StatusLabelFour.AutoSize = False
        Me.StatusLabelFour.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusLabelFour.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StatusLabelFour.Name = "mli"
        Me.StatusLabelFour.Size = New System.Drawing.Size(882, 17)
        Me.StatusLabelFour.Spring = True
        Me.StatusLabelFour.Text = "Обьекты"
        '
        'mlh
        '
        Me.StatusLabelFive.AutoSize = False
        Me.StatusLabelFive.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusLabelFive.Name = "mlh"
        Me.StatusLabelFive.Size = New System.Drawing.Size(882, 17)
        Me.StatusLabelFive.Spring = True
        Me.StatusLabelFive.Text = "Время"
        '
        'mlg
        '
        Me.StatusLabelSix.AutoSize = False
        Me.StatusLabelSix.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusLabelSix.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelSix.Name = "mlg"
        Me.StatusLabelSix.Size = New System.Drawing.Size(882, 17)
        Me.StatusLabelSix.Spring = True
        Me.StatusLabelSix.Text = "Пользователь"
        '
        'mg
        '
        Me.StatusLabelOne.Name = "mg"
        Me.StatusLabelOne.Size = New System.Drawing.Size(331, 19)
        Me.StatusLabelOne.Spring = True
        Me.StatusLabelOne.Text = "Справка"
        '
        'mf
        '
        Me.StatusLabelTwo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelTwo.Name = "mf"
        Me.StatusLabelTwo.Size = New System.Drawing.Size(331, 19)
        Me.StatusLabelTwo.Spring = True
        Me.StatusLabelTwo.Text = "Статистика"
        '
        'me
        '
        Me.StatusLabelThree.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelThree.Name = "me"
        Me.StatusLabelThree.Size = New System.Drawing.Size(331, 19)
        Me.StatusLabelThree.Spring = True
        Me.StatusLabelThree.Text = "Действия"
        '
        'md
        '
        Me.StatusSeparatorOne.Name = "md"
        Me.StatusSeparatorOne.Size = New System.Drawing.Size(6, 25)
        '
        'mc
        '
        Me.StatusSeparatorTwo.Name = "mc"
        Me.StatusSeparatorTwo.Size = New System.Drawing.Size(6, 25)
        '
        'mb
        '
        Me.StatusSeparatorThree.Name = "mb"
        Me.StatusSeparatorThree.Size = New System.Drawing.Size(6, 25)
        '
        'ma
        '
        Me.StatusSeparatorFour.Name = "ma"
        Me.StatusSeparatorFour.Size = New System.Drawing.Size(6, 25)
        '
        'MenuStrip1
        '
        Me.MainMenuStrip.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.MainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.HelpMenu})
        Me.MainMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainMenuStrip.Name = "MenuStrip1"
        Me.MainMenuStrip.Padding = New System.Windows.Forms.Padding(16, 5, 0, 5)
        Me.MainMenuStrip.Size = New System.Drawing.Size(2688, 55)
        Me.MainMenuStrip.TabIndex = 16
        Me.MainMenuStrip.Text = "MenuStrip1"
        '
        'msu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuAkItem, Me.FileMenuAlItem, Me.FileMenuSeparator, Me.FileMenuHideItem, Me.FileMenuCloseItem})
        Me.FileMenu.Name = "msu"
        Me.FileMenu.Size = New System.Drawing.Size(75, 45)
        Me.FileMenu.Text = "Файл"
        '
        'msv
        '
        Me.FileMenuAkItem.Name = "msv"
        Me.FileMenuAkItem.Size = New System.Drawing.Size(353, 46)
        Me.FileMenuAkItem.Text = "Накладные"
        '
        'msy
        '
        Me.FileMenuAlItem.Name = "msy"
        Me.FileMenuAlItem.Size = New System.Drawing.Size(353, 46)
        Me.FileMenuAlItem.Text = "Прибытие товаров"
        '
        'msz
        '
        Me.FileMenuSeparator.Name = "msz"
        Me.FileMenuSeparator.Size = New System.Drawing.Size(350, 6)
        '
        'mw
        '
        Me.FileMenuHideItem.Name = "mw"
        Me.FileMenuHideItem.Size = New System.Drawing.Size(353, 46)
        Me.FileMenuHideItem.Text = "Выход"
        '
        'mv
        '
        Me.FileMenuCloseItem.Name = "mv"
        Me.FileMenuCloseItem.Size = New System.Drawing.Size(353, 46)
        Me.FileMenuCloseItem.Text = "Выйти"
        '
        'msx
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewMenuIItem, Me.ViewMenuEItem, Me.ViewMenuAgItem, Me.ViewMenuSeparator, Me.ViewMenuWItem})
        Me.ViewMenu.Name = "msx"
        Me.ViewMenu.Size = New System.Drawing.Size(179, 45)
        Me.ViewMenu.Text = "Управление "
        '
        'mta
        '
        Me.ViewMenuIItem.Name = "mta"
        Me.ViewMenuIItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuIItem.Text = "Товаров"
        '
        'mtd
        '
        Me.ViewMenuEItem.Name = "mtd"
        Me.ViewMenuEItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuEItem.Text = "Поставщиков"
        '
        'mtc
        '
        Me.ViewMenuAgItem.Name = "mtc"
        Me.ViewMenuAgItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuAgItem.Text = "Cкидками"
        '
        'msw
        '
        Me.ViewMenuSeparator.Name = "msw"
        Me.ViewMenuSeparator.Size = New System.Drawing.Size(354, 6)
        '
        'mtb
        '
        Me.ViewMenuWItem.Name = "mtb"
        Me.ViewMenuWItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuWItem.Text = "Пользователями"
        '
        'msq
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenuAdItem, Me.HelpMenuJItem, Me.HelpMenuZItem})
        Me.HelpMenu.Name = "msq"
        Me.HelpMenu.Size = New System.Drawing.Size(137, 45)
        Me.HelpMenu.Text = "Сервис"
        '
        'mte
        '
        Me.HelpMenuAdItem.Name = "mte"
        Me.HelpMenuAdItem.Size = New System.Drawing.Size(249, 46)
        Me.HelpMenuAdItem.Text = "Калькулятор"
        '
        'mtg
        '
        Me.HelpMenuJItem.Name = "mtg"
        Me.HelpMenuJItem.Size = New System.Drawing.Size(249, 46)
        Me.HelpMenuJItem.Text = "Счёт-фактура"
        '
        'mth
        '
        Me.HelpMenuZItem.Name = "mth"
        Me.HelpMenuZItem.Size = New System.Drawing.Size(249, 46)
        Me.HelpMenuZItem.Text = "Отчёт"
        '
        'Timer1
        '
        Me.ClockTimer.Enabled = True
        Me.ClockTimer.Interval = 1000
        '
        'ah
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(2688, 1526)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Controls.Add(Me.MainMenuStrip)
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Name = "ah"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Термо"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.MainMenuStrip.ResumeLayout(False)
        Me.MainMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TopMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolbarSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabelOne As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelTwo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelThree As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonAk As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonV As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonAl As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorFive As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonJ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorSix As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonZ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorSeven As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarHideButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorEight As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarExitButton As System.Windows.Forms.ToolStripButton
    Friend Shadows WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuAkItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuAlItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileMenuHideItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuCloseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuIItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuEItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuAgItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewMenuWItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuAdItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabelFour As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelFive As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelSix As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpMenuJItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuZItem As System.Windows.Forms.ToolStripMenuItem
End Class
