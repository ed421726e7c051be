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
        Me.ToolbarSalesButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarEntryButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorFour = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarBookingButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorFive = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarRecordManagerButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorSix = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolbarEntry2Button = New System.Windows.Forms.ToolStripButton()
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
        Me.ClockLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelOne = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelTwo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelThree = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusSeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusSeparatorFour = New System.Windows.Forms.ToolStripSeparator()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuSalesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuBookingItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.FileMenuHideItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenuCloseItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuRecordListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuRecordManagerItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuReportItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewMenuItemListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuRecordEditItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuRecordManagerItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuEntry2Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainToolStrip.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.MainToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarSalesButton, Me.ToolbarSeparatorThree, Me.ToolbarEntryButton, Me.ToolbarSeparatorFour, Me.ToolbarBookingButton, Me.ToolbarSeparatorFive, Me.ToolbarRecordManagerButton, Me.ToolbarSeparatorSix, Me.ToolbarEntry2Button, Me.ToolbarSeparatorSeven, Me.ToolbarHideButton, Me.ToolbarSeparatorEight, Me.ToolbarExitButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 55)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.MainToolStrip.Size = New System.Drawing.Size(2688, 48)
        Me.MainToolStrip.TabIndex = 14
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'mla
        '
        Me.ToolbarSalesButton.Image = CType(resources.GetObject("mla.мла"), System.Drawing.Image)
        Me.ToolbarSalesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarSalesButton.Name = "mla"
        Me.ToolbarSalesButton.Size = New System.Drawing.Size(171, 45)
        Me.ToolbarSalesButton.Text = "Накладные"
        Me.ToolbarSalesButton.ToolTipText = "Накладные"
        '
        'mlz
        '
        Me.ToolbarSeparatorThree.Name = "mlz"
        Me.ToolbarSeparatorThree.Size = New System.Drawing.Size(6, 48)
        '
        'mly
        '
        Me.ToolbarEntryButton.Image = CType(resources.GetObject("mly.мла"), System.Drawing.Image)
        Me.ToolbarEntryButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarEntryButton.Name = "mly"
        Me.ToolbarEntryButton.Size = New System.Drawing.Size(180, 45)
        Me.ToolbarEntryButton.Text = "Покупатели"
        Me.ToolbarEntryButton.ToolTipText = "Покупатели"
        '
        'mlx
        '
        Me.ToolbarSeparatorFour.Name = "mlx"
        Me.ToolbarSeparatorFour.Size = New System.Drawing.Size(6, 48)
        '
        'mlw
        '
        Me.ToolbarBookingButton.Image = CType(resources.GetObject("mlw.мла"), System.Drawing.Image)
        Me.ToolbarBookingButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarBookingButton.Name = "mlw"
        Me.ToolbarBookingButton.Size = New System.Drawing.Size(207, 45)
        Me.ToolbarBookingButton.Text = "Прибытие товара"
        Me.ToolbarBookingButton.ToolTipText = "Прибытие товара"
        '
        'mlv
        '
        Me.ToolbarSeparatorFive.Name = "mlv"
        Me.ToolbarSeparatorFive.Size = New System.Drawing.Size(6, 48)
        '
        'mlu
        '
        Me.ToolbarRecordManagerButton.Image = CType(resources.GetObject("mlu.мла"), System.Drawing.Image)
        Me.ToolbarRecordManagerButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarRecordManagerButton.Name = "mlu"
        Me.ToolbarRecordManagerButton.Size = New System.Drawing.Size(146, 45)
        Me.ToolbarRecordManagerButton.Text = "Поставщики"
        Me.ToolbarRecordManagerButton.ToolTipText = "Поставщики"
        '
        'mlt
        '
        Me.ToolbarSeparatorSix.Name = "mlt"
        Me.ToolbarSeparatorSix.Size = New System.Drawing.Size(6, 48)
        '
        'mls
        '
        Me.ToolbarEntry2Button.Image = CType(resources.GetObject("mls.мла"), System.Drawing.Image)
        Me.ToolbarEntry2Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarEntry2Button.Name = "mls"
        Me.ToolbarEntry2Button.Size = New System.Drawing.Size(131, 45)
        Me.ToolbarEntry2Button.Text = "Товары"
        Me.ToolbarEntry2Button.ToolTipText = "Товары"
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
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabelFour, Me.StatusLabelFive, Me.ClockLabel})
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
        Me.ClockLabel.AutoSize = False
        Me.ClockLabel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClockLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ClockLabel.Name = "mlg"
        Me.ClockLabel.Size = New System.Drawing.Size(882, 17)
        Me.ClockLabel.Spring = True
        Me.ClockLabel.Text = "Пользователь"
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
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuSalesItem, Me.FileMenuBookingItem, Me.FileMenuSeparator, Me.FileMenuHideItem, Me.FileMenuCloseItem})
        Me.FileMenu.Name = "msu"
        Me.FileMenu.Size = New System.Drawing.Size(75, 45)
        Me.FileMenu.Text = "Файл"
        '
        'msv
        '
        Me.FileMenuSalesItem.Name = "msv"
        Me.FileMenuSalesItem.Size = New System.Drawing.Size(353, 46)
        Me.FileMenuSalesItem.Text = "Накладные"
        '
        'msy
        '
        Me.FileMenuBookingItem.Name = "msy"
        Me.FileMenuBookingItem.Size = New System.Drawing.Size(353, 46)
        Me.FileMenuBookingItem.Text = "Прибытие товаров"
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
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewMenuRecordListItem, Me.ViewMenuRecordManagerItem, Me.ViewMenuReportItem, Me.ViewMenuSeparator, Me.ViewMenuItemListItem})
        Me.ViewMenu.Name = "msx"
        Me.ViewMenu.Size = New System.Drawing.Size(179, 45)
        Me.ViewMenu.Text = "Управление "
        '
        'mta
        '
        Me.ViewMenuRecordListItem.Name = "mta"
        Me.ViewMenuRecordListItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuRecordListItem.Text = "Товаров"
        '
        'mtd
        '
        Me.ViewMenuRecordManagerItem.Name = "mtd"
        Me.ViewMenuRecordManagerItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuRecordManagerItem.Text = "Поставщиков"
        '
        'mtc
        '
        Me.ViewMenuReportItem.Name = "mtc"
        Me.ViewMenuReportItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuReportItem.Text = "Cкидками"
        '
        'msw
        '
        Me.ViewMenuSeparator.Name = "msw"
        Me.ViewMenuSeparator.Size = New System.Drawing.Size(354, 6)
        '
        'mtb
        '
        Me.ViewMenuItemListItem.Name = "mtb"
        Me.ViewMenuItemListItem.Size = New System.Drawing.Size(357, 46)
        Me.ViewMenuItemListItem.Text = "Пользователями"
        '
        'msq
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenuRecordEditItem, Me.HelpMenuRecordManagerItem, Me.HelpMenuEntry2Item})
        Me.HelpMenu.Name = "msq"
        Me.HelpMenu.Size = New System.Drawing.Size(137, 45)
        Me.HelpMenu.Text = "Сервис"
        '
        'mte
        '
        Me.HelpMenuRecordEditItem.Name = "mte"
        Me.HelpMenuRecordEditItem.Size = New System.Drawing.Size(249, 46)
        Me.HelpMenuRecordEditItem.Text = "Калькулятор"
        '
        'mtg
        '
        Me.HelpMenuRecordManagerItem.Name = "mtg"
        Me.HelpMenuRecordManagerItem.Size = New System.Drawing.Size(249, 46)
        Me.HelpMenuRecordManagerItem.Text = "Счёт-фактура"
        '
        'mth
        '
        Me.HelpMenuEntry2Item.Name = "mth"
        Me.HelpMenuEntry2Item.Size = New System.Drawing.Size(249, 46)
        Me.HelpMenuEntry2Item.Text = "Отчёт"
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
    Friend WithEvents ToolbarSalesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarEntryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarBookingButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorFive As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarRecordManagerButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorSix As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarEntry2Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorSeven As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarHideButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorEight As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarExitButton As System.Windows.Forms.ToolStripButton
    Friend Shadows WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuSalesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuBookingItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileMenuHideItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuCloseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuRecordListItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuRecordManagerItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuReportItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewMenuItemListItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuRecordEditItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabelFour As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelFive As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ClockLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpMenuRecordManagerItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuEntry2Item As System.Windows.Forms.ToolStripMenuItem
End Class
