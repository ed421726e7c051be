<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container = Nothing

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.EntryTab = New System.Windows.Forms.TabPage()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.OutPlusButton = New System.Windows.Forms.Button()
        Me.InPlusButton = New System.Windows.Forms.Button()
        Me.OutMinusButton = New System.Windows.Forms.Button()
        Me.InMinusButton = New System.Windows.Forms.Button()
        Me.InBox = New System.Windows.Forms.TextBox()
        Me.OutBox = New System.Windows.Forms.TextBox()
        Me.SelectionButton = New System.Windows.Forms.Button()
        Me.PickerButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ChangeBox = New System.Windows.Forms.TextBox()
        Me.ChangeLabel = New System.Windows.Forms.Label()
        Me.PaymentBox = New System.Windows.Forms.TextBox()
        Me.PaymentLabel = New System.Windows.Forms.Label()
        Me.ProductComboBox = New System.Windows.Forms.ComboBox()
        Me.ProductLabel = New System.Windows.Forms.Label()
        Me.StockLabel = New System.Windows.Forms.Label()
        Me.TotalBox = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.CustomerLabel = New System.Windows.Forms.Label()
        Me.DaysBox = New System.Windows.Forms.TextBox()
        Me.DaysLabel = New System.Windows.Forms.Label()
        Me.DateBox = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DueDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DueDateLabel = New System.Windows.Forms.Label()
        Me.PriceBox = New System.Windows.Forms.TextBox()
        Me.PriceLabel = New System.Windows.Forms.Label()
        Me.DescriptionBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.CodeBox = New System.Windows.Forms.TextBox()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NumberBox = New System.Windows.Forms.TextBox()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ListTab = New System.Windows.Forms.TabPage()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.RecordList = New System.Windows.Forms.ListView()
        Me.IdColumn = New System.Windows.Forms.ColumnHeader()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.CategoryColumn = New System.Windows.Forms.ColumnHeader()
        Me.PriceColumn = New System.Windows.Forms.ColumnHeader()
        Me.QuantityColumn = New System.Windows.Forms.ColumnHeader()
        Me.DiscountColumn = New System.Windows.Forms.ColumnHeader()
        Me.TaxColumn = New System.Windows.Forms.ColumnHeader()
        Me.StatusColumn = New System.Windows.Forms.ColumnHeader()
        Me.DateColumn = New System.Windows.Forms.ColumnHeader()
        Me.PaidColumn = New System.Windows.Forms.ColumnHeader()
        Me.BalanceColumn = New System.Windows.Forms.ColumnHeader()
        Me.MaxCountLabel = New System.Windows.Forms.Label()
        Me.RecordIdLabel = New System.Windows.Forms.Label()
        Me.UnitPriceLabel = New System.Windows.Forms.Label()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.SubtotalLabel = New System.Windows.Forms.Label()
        Me.MainTabs.SuspendLayout()
        Me.EntryTab.SuspendLayout()
        Me.ListTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.EntryTab)
        Me.MainTabs.Controls.Add(Me.ListTab)
        Me.MainTabs.Location = New System.Drawing.Point(27, 21)
        Me.MainTabs.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(1989, 949)
        Me.MainTabs.TabIndex = 0
        '
        'EntryTab
        '
        Me.EntryTab.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EntryTab.Controls.Add(Me.ResultLabel)
        Me.EntryTab.Controls.Add(Me.OutPlusButton)
        Me.EntryTab.Controls.Add(Me.InPlusButton)
        Me.EntryTab.Controls.Add(Me.OutMinusButton)
        Me.EntryTab.Controls.Add(Me.InMinusButton)
        Me.EntryTab.Controls.Add(Me.InBox)
        Me.EntryTab.Controls.Add(Me.OutBox)
        Me.EntryTab.Controls.Add(Me.SelectionButton)
        Me.EntryTab.Controls.Add(Me.PickerButton)
        Me.EntryTab.Controls.Add(Me.ClearButton)
        Me.EntryTab.Controls.Add(Me.SaveButton)
        Me.EntryTab.Controls.Add(Me.ChangeBox)
        Me.EntryTab.Controls.Add(Me.ChangeLabel)
        Me.EntryTab.Controls.Add(Me.PaymentBox)
        Me.EntryTab.Controls.Add(Me.PaymentLabel)
        Me.EntryTab.Controls.Add(Me.ProductComboBox)
        Me.EntryTab.Controls.Add(Me.ProductLabel)
        Me.EntryTab.Controls.Add(Me.StockLabel)
        Me.EntryTab.Controls.Add(Me.TotalBox)
        Me.EntryTab.Controls.Add(Me.TotalLabel)
        Me.EntryTab.Controls.Add(Me.CustomerLabel)
        Me.EntryTab.Controls.Add(Me.DaysBox)
        Me.EntryTab.Controls.Add(Me.DaysLabel)
        Me.EntryTab.Controls.Add(Me.DateBox)
        Me.EntryTab.Controls.Add(Me.DateLabel)
        Me.EntryTab.Controls.Add(Me.DueDatePicker)
        Me.EntryTab.Controls.Add(Me.DueDateLabel)
        Me.EntryTab.Controls.Add(Me.PriceBox)
        Me.EntryTab.Controls.Add(Me.PriceLabel)
        Me.EntryTab.Controls.Add(Me.DescriptionBox)
        Me.EntryTab.Controls.Add(Me.DescriptionLabel)
        Me.EntryTab.Controls.Add(Me.CodeBox)
        Me.EntryTab.Controls.Add(Me.CodeLabel)
        Me.EntryTab.Controls.Add(Me.NameBox)
        Me.EntryTab.Controls.Add(Me.NameLabel)
        Me.EntryTab.Controls.Add(Me.NumberBox)
        Me.EntryTab.Controls.Add(Me.NumberLabel)
        Me.EntryTab.Controls.Add(Me.TitleLabel)
        Me.EntryTab.Controls.Add(Me.ShapeContainer1)
        Me.EntryTab.Location = New System.Drawing.Point(10, 48)
        Me.EntryTab.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EntryTab.Name = "EntryTab"
        Me.EntryTab.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EntryTab.Size = New System.Drawing.Size(1969, 891)
        Me.EntryTab.TabIndex = 0
        Me.EntryTab.Text = "Riadkovanie"
        '
        'ResultLabel
        '
        Me.ResultLabel.AutoSize = True
        Me.ResultLabel.ForeColor = System.Drawing.Color.Red
        Me.ResultLabel.Location = New System.Drawing.Point(1296, 587)
        Me.ResultLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(0, 32)
        Me.ResultLabel.TabIndex = 74
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutPlusButton
        '
        Me.OutPlusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutPlusButton.Location = New System.Drawing.Point(1771, 281)
        Me.OutPlusButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.OutPlusButton.Name = "OutPlusButton"
        Me.OutPlusButton.Size = New System.Drawing.Size(61, 60)
        Me.OutPlusButton.TabIndex = 73
        Me.OutPlusButton.Text = "+"
        Me.OutPlusButton.UseVisualStyleBackColor = True
        '
        'InPlusButton
        '
        Me.InPlusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InPlusButton.Location = New System.Drawing.Point(1771, 210)
        Me.InPlusButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.InPlusButton.Name = "InPlusButton"
        Me.InPlusButton.Size = New System.Drawing.Size(61, 60)
        Me.InPlusButton.TabIndex = 72
        Me.InPlusButton.Text = "+"
        Me.InPlusButton.UseVisualStyleBackColor = True
        '
        'OutMinusButton
        '
        Me.OutMinusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutMinusButton.Location = New System.Drawing.Point(1709, 279)
        Me.OutMinusButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.OutMinusButton.Name = "OutMinusButton"
        Me.OutMinusButton.Size = New System.Drawing.Size(61, 60)
        Me.OutMinusButton.TabIndex = 71
        Me.OutMinusButton.Text = "-"
        Me.OutMinusButton.UseVisualStyleBackColor = True
        '
        'InMinusButton
        '
        Me.InMinusButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InMinusButton.Location = New System.Drawing.Point(1709, 207)
        Me.InMinusButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.InMinusButton.Name = "InMinusButton"
        Me.InMinusButton.Size = New System.Drawing.Size(61, 60)
        Me.InMinusButton.TabIndex = 70
        Me.InMinusButton.Text = "-"
        Me.InMinusButton.UseVisualStyleBackColor = True
        '
        'InBox
        '
        Me.InBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.InBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InBox.Location = New System.Drawing.Point(1549, 210)
        Me.InBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.InBox.Multiline = True
        Me.InBox.Name = "InBox"
        Me.InBox.ReadOnly = True
        Me.InBox.Size = New System.Drawing.Size(129, 54)
        Me.InBox.TabIndex = 69
        Me.InBox.Text = "0"
        Me.InBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OutBox
        '
        Me.OutBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.OutBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutBox.Location = New System.Drawing.Point(1549, 284)
        Me.OutBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.OutBox.Multiline = True
        Me.OutBox.Name = "OutBox"
        Me.OutBox.ReadOnly = True
        Me.OutBox.Size = New System.Drawing.Size(129, 54)
        Me.OutBox.TabIndex = 68
        Me.OutBox.Text = "0"
        Me.OutBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SelectionButton
        '
        Me.SelectionButton.Location = New System.Drawing.Point(747, 293)
        Me.SelectionButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.SelectionButton.Name = "SelectionButton"
        Me.SelectionButton.Size = New System.Drawing.Size(80, 62)
        Me.SelectionButton.TabIndex = 67
        Me.SelectionButton.Text = "..."
        Me.SelectionButton.UseVisualStyleBackColor = True
        '
        'PickerButton
        '
        Me.PickerButton.Location = New System.Drawing.Point(1000, 217)
        Me.PickerButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PickerButton.Name = "PickerButton"
        Me.PickerButton.Size = New System.Drawing.Size(80, 62)
        Me.PickerButton.TabIndex = 66
        Me.PickerButton.Text = "..."
        Me.PickerButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(1571, 742)
        Me.ClearButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(301, 83)
        Me.ClearButton.TabIndex = 65
        Me.ClearButton.Text = "Hislopianum"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(1251, 742)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(301, 83)
        Me.SaveButton.TabIndex = 64
        Me.SaveButton.Text = "Uložit"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ChangeBox
        '
        Me.ChangeBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ChangeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeBox.Location = New System.Drawing.Point(1552, 641)
        Me.ChangeBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ChangeBox.Multiline = True
        Me.ChangeBox.Name = "ChangeBox"
        Me.ChangeBox.ReadOnly = True
        Me.ChangeBox.Size = New System.Drawing.Size(313, 54)
        Me.ChangeBox.TabIndex = 53
        Me.ChangeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChangeLabel
        '
        Me.ChangeLabel.AutoSize = True
        Me.ChangeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeLabel.Location = New System.Drawing.Point(1197, 649)
        Me.ChangeLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ChangeLabel.Name = "ChangeLabel"
        Me.ChangeLabel.Size = New System.Drawing.Size(216, 38)
        Me.ChangeLabel.TabIndex = 63
        Me.ChangeLabel.Text = "Pôvodný Vsyp"
        '
        'PaymentBox
        '
        Me.PaymentBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentBox.Location = New System.Drawing.Point(1552, 510)
        Me.PaymentBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PaymentBox.Multiline = True
        Me.PaymentBox.Name = "PaymentBox"
        Me.PaymentBox.Size = New System.Drawing.Size(313, 54)
        Me.PaymentBox.TabIndex = 52
        Me.PaymentBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PaymentLabel
        '
        Me.PaymentLabel.AutoSize = True
        Me.PaymentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentLabel.Location = New System.Drawing.Point(1197, 517)
        Me.PaymentLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.PaymentLabel.Name = "PaymentLabel"
        Me.PaymentLabel.Size = New System.Drawing.Size(283, 38)
        Me.PaymentLabel.TabIndex = 62
        Me.PaymentLabel.Text = ResourceStringCache.GetString(2082114665)
        '
        'ProductComboBox
        '
        Me.ProductComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProductComboBox.FormattingEnabled = True
        Me.ProductComboBox.Location = New System.Drawing.Point(1552, 367)
        Me.ProductComboBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ProductComboBox.Name = "ProductComboBox"
        Me.ProductComboBox.Size = New System.Drawing.Size(311, 39)
        Me.ProductComboBox.TabIndex = 51
        '
        'ProductLabel
        '
        Me.ProductLabel.AutoSize = True
        Me.ProductLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductLabel.Location = New System.Drawing.Point(1197, 370)
        Me.ProductLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.Size = New System.Drawing.Size(227, 38)
        Me.ProductLabel.TabIndex = 61
        Me.ProductLabel.Text = "Kód Riadok (1-6)"
        '
        'StockLabel
        '
        Me.StockLabel.AutoSize = True
        Me.StockLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockLabel.Location = New System.Drawing.Point(1197, 289)
        Me.StockLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.StockLabel.Name = "StockLabel"
        Me.StockLabel.Size = New System.Drawing.Size(242, 38)
        Me.StockLabel.TabIndex = 60
        Me.StockLabel.Text = "Číslo riadkovania"
        '
        'TotalBox
        '
        Me.TotalBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TotalBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBox.Location = New System.Drawing.Point(1552, 434)
        Me.TotalBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.TotalBox.Multiline = True
        Me.TotalBox.Name = "TotalBox"
        Me.TotalBox.ReadOnly = True
        Me.TotalBox.Size = New System.Drawing.Size(313, 54)
        Me.TotalBox.TabIndex = 49
        Me.TotalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(1197, 441)
        Me.TotalLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(156, 38)
        Me.TotalLabel.TabIndex = 59
        Me.TotalLabel.Text = "Cash up (Kg)"
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerLabel.Location = New System.Drawing.Point(1197, 217)
        Me.CustomerLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(212, 38)
        Me.CustomerLabel.TabIndex = 58
        Me.CustomerLabel.Text = "Spinner (Kod 1-6)"
        '
        'DaysBox
        '
        Me.DaysBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DaysBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysBox.Location = New System.Drawing.Point(424, 653)
        Me.DaysBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.DaysBox.Multiline = True
        Me.DaysBox.Name = "DaysBox"
        Me.DaysBox.ReadOnly = True
        Me.DaysBox.Size = New System.Drawing.Size(300, 54)
        Me.DaysBox.TabIndex = 44
        Me.DaysBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysLabel
        '
        Me.DaysLabel.AutoSize = True
        Me.DaysLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysLabel.Location = New System.Drawing.Point(101, 663)
        Me.DaysLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DaysLabel.Name = "DaysLabel"
        Me.DaysLabel.Size = New System.Drawing.Size(197, 38)
        Me.DaysLabel.TabIndex = 57
        Me.DaysLabel.Text = ResourceStringCache.GetString(2082113685)
        '
        'DateBox
        '
        Me.DateBox.BackColor = System.Drawing.Color.White
        Me.DateBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBox.Location = New System.Drawing.Point(424, 513)
        Me.DateBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.DateBox.Multiline = True
        Me.DateBox.Name = "DateBox"
        Me.DateBox.ReadOnly = True
        Me.DateBox.Size = New System.Drawing.Size(307, 60)
        Me.DateBox.TabIndex = 56
        Me.DateBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(101, 522)
        Me.DateLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(224, 38)
        Me.DateLabel.TabIndex = 55
        Me.DateLabel.Text = "Celkom Vyrobky"
        '
        'DueDatePicker
        '
        Me.DueDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DueDatePicker.Location = New System.Drawing.Point(424, 587)
        Me.DueDatePicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.DueDatePicker.Name = "DueDatePicker"
        Me.DueDatePicker.Size = New System.Drawing.Size(300, 44)
        Me.DueDatePicker.TabIndex = 43
        '
        'DueDateLabel
        '
        Me.DueDateLabel.AutoSize = True
        Me.DueDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueDateLabel.Location = New System.Drawing.Point(101, 591)
        Me.DueDateLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DueDateLabel.Name = "DueDateLabel"
        Me.DueDateLabel.Size = New System.Drawing.Size(251, 38)
        Me.DueDateLabel.TabIndex = 54
        Me.DueDateLabel.Text = "Nakladač vsypu"
        '
        'PriceBox
        '
        Me.PriceBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PriceBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceBox.Location = New System.Drawing.Point(424, 441)
        Me.PriceBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PriceBox.Multiline = True
        Me.PriceBox.Name = "PriceBox"
        Me.PriceBox.ReadOnly = True
        Me.PriceBox.Size = New System.Drawing.Size(300, 54)
        Me.PriceBox.TabIndex = 42
        Me.PriceBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriceLabel
        '
        Me.PriceLabel.AutoSize = True
        Me.PriceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.Location = New System.Drawing.Point(101, 453)
        Me.PriceLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Size = New System.Drawing.Size(182, 38)
        Me.PriceLabel.TabIndex = 50
        Me.PriceLabel.Text = "Spinner (Kg)"
        '
        'DescriptionBox
        '
        Me.DescriptionBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(424, 367)
        Me.DescriptionBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.DescriptionBox.Multiline = True
        Me.DescriptionBox.Name = "DescriptionBox"
        Me.DescriptionBox.ReadOnly = True
        Me.DescriptionBox.Size = New System.Drawing.Size(553, 54)
        Me.DescriptionBox.TabIndex = 40
        Me.DescriptionBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(101, 379)
        Me.DescriptionLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(186, 38)
        Me.DescriptionLabel.TabIndex = 47
        Me.DescriptionLabel.Text = "Vsyp Zmetky"
        '
        'CodeBox
        '
        Me.CodeBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CodeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBox.Location = New System.Drawing.Point(424, 293)
        Me.CodeBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.CodeBox.Multiline = True
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.ReadOnly = True
        Me.CodeBox.Size = New System.Drawing.Size(300, 54)
        Me.CodeBox.TabIndex = 38
        Me.CodeBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(101, 305)
        Me.CodeLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(229, 38)
        Me.CodeLabel.TabIndex = 45
        Me.CodeLabel.Text = "Datum ukončenia:"
        '
        'NameBox
        '
        Me.NameBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(424, 219)
        Me.NameBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.NameBox.Multiline = True
        Me.NameBox.Name = "NameBox"
        Me.NameBox.ReadOnly = True
        Me.NameBox.Size = New System.Drawing.Size(553, 54)
        Me.NameBox.TabIndex = 35
        Me.NameBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(101, 231)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(201, 38)
        Me.NameLabel.TabIndex = 41
        Me.NameLabel.Text = ResourceStringCache.GetString(2082115550)
        '
        'NumberBox
        '
        Me.NumberBox.BackColor = System.Drawing.Color.White
        Me.NumberBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumberBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberBox.ForeColor = System.Drawing.Color.DarkRed
        Me.NumberBox.Location = New System.Drawing.Point(424, 145)
        Me.NumberBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.NumberBox.Multiline = True
        Me.NumberBox.Name = "NumberBox"
        Me.NumberBox.ReadOnly = True
        Me.NumberBox.Size = New System.Drawing.Size(307, 60)
        Me.NumberBox.TabIndex = 39
        '
        'NumberLabel
        '
        Me.NumberLabel.AutoSize = True
        Me.NumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(101, 157)
        Me.NumberLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(229, 38)
        Me.NumberLabel.TabIndex = 37
        Me.NumberLabel.Text = "Datum vypracovania:"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoEllipsis = True
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(27, 57)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(352, 55)
        Me.TitleLabel.TabIndex = 36
        Me.TitleLabel.Text = "Riadkovanie"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(8, 7)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1953, 877)
        Me.ShapeContainer1.TabIndex = 75
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.SystemColors.MenuText
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 11
        Me.LineShape7.X2 = 715
        Me.LineShape7.Y1 = 46
        Me.LineShape7.Y2 = 46
        '
        'ListTab
        '
        Me.ListTab.Controls.Add(Me.EndDatePicker)
        Me.ListTab.Controls.Add(Me.StartDatePicker)
        Me.ListTab.Controls.Add(Me.HeaderLabel)
        Me.ListTab.Controls.Add(Me.RecordList)
        Me.ListTab.Location = New System.Drawing.Point(10, 48)
        Me.ListTab.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ListTab.Name = "ListTab"
        Me.ListTab.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ListTab.Size = New System.Drawing.Size(1969, 891)
        Me.ListTab.TabIndex = 1
        Me.ListTab.Text = "Evidencia"
        Me.ListTab.UseVisualStyleBackColor = True
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(307, 796)
        Me.EndDatePicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EndDatePicker.Name = "EndDatePicker"
        Me.EndDatePicker.Size = New System.Drawing.Size(271, 38)
        Me.EndDatePicker.TabIndex = 39
        Me.EndDatePicker.Visible = False
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(40, 796)
        Me.StartDatePicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(244, 38)
        Me.StartDatePicker.TabIndex = 38
        Me.StartDatePicker.Visible = False
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoEllipsis = True
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(27, 57)
        Me.HeaderLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(314, 55)
        Me.HeaderLabel.TabIndex = 37
        Me.HeaderLabel.Text = "Evidencia"
        '
        'RecordList
        '
        Me.RecordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IdColumn, Me.NameColumn, Me.CategoryColumn, Me.PriceColumn, Me.QuantityColumn, Me.DiscountColumn, Me.TaxColumn, Me.StatusColumn, Me.DateColumn, Me.PaidColumn, Me.BalanceColumn})
        Me.RecordList.FullRowSelect = True
        Me.RecordList.GridLines = True
        Me.RecordList.HideSelection = False
        Me.RecordList.Location = New System.Drawing.Point(32, 122)
        Me.RecordList.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.RecordList.Name = "RecordList"
        Me.RecordList.Size = New System.Drawing.Size(1892, 638)
        Me.RecordList.TabIndex = 0
        Me.RecordList.UseCompatibleStateImageBehavior = False
        Me.RecordList.View = System.Windows.Forms.View.Details
        '
        'IdColumn
        '
        Me.IdColumn.Text = ResourceStringCache.GetString(2082115560)
        Me.IdColumn.Width = 100
        '
        'NameColumn
        '
        Me.NameColumn.Text = ResourceStringCache.GetString(2082115550)
        Me.NameColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NameColumn.Width = 200
        '
        'CategoryColumn
        '
        Me.CategoryColumn.Text = "Dátum od"
        Me.CategoryColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriceColumn
        '
        Me.PriceColumn.Text = "Dátum do"
        Me.PriceColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PriceColumn.Width = 100
        '
        'QuantityColumn
        '
        Me.QuantityColumn.Text = "Počet"
        Me.QuantityColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QuantityColumn.Width = 100
        '
        'DiscountColumn
        '
        Me.DiscountColumn.Text = "Hodiny"
        Me.DiscountColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DiscountColumn.Width = 80
        '
        'TaxColumn
        '
        Me.TaxColumn.Text = "Rýchlosť"
        Me.TaxColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatusColumn
        '
        Me.StatusColumn.Text = "End"
        Me.StatusColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateColumn
        '
        Me.DateColumn.Text = ResourceStringCache.GetString(2082114665)
        Me.DateColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateColumn.Width = 120
        '
        'PaidColumn
        '
        Me.PaidColumn.Text = "Kod"
        Me.PaidColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PaidColumn.Width = 80
        '
        'BalanceColumn
        '
        Me.BalanceColumn.Text = ResourceStringCache.GetString(2082114614)
        Me.BalanceColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BalanceColumn.Width = 80
        '
        'MaxCountLabel
        '
        Me.MaxCountLabel.AutoSize = True
        Me.MaxCountLabel.Location = New System.Drawing.Point(19, 1116)
        Me.MaxCountLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.MaxCountLabel.Name = "MaxCountLabel"
        Me.MaxCountLabel.Size = New System.Drawing.Size(223, 32)
        Me.MaxCountLabel.TabIndex = 1
        Me.MaxCountLabel.Text = "0"
        Me.MaxCountLabel.Visible = False
        '
        'RecordIdLabel
        '
        Me.RecordIdLabel.AutoSize = True
        Me.RecordIdLabel.Location = New System.Drawing.Point(19, 1064)
        Me.RecordIdLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.RecordIdLabel.Name = "RecordIdLabel"
        Me.RecordIdLabel.Size = New System.Drawing.Size(118, 32)
        Me.RecordIdLabel.TabIndex = 2
        Me.RecordIdLabel.Text = "Dostupne"
        Me.RecordIdLabel.Visible = False
        '
        'UnitPriceLabel
        '
        Me.UnitPriceLabel.AutoSize = True
        Me.UnitPriceLabel.Location = New System.Drawing.Point(19, 1173)
        Me.UnitPriceLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.UnitPriceLabel.Name = "UnitPriceLabel"
        Me.UnitPriceLabel.Size = New System.Drawing.Size(153, 32)
        Me.UnitPriceLabel.TabIndex = 3
        Me.UnitPriceLabel.Text = "VP Surovina"
        Me.UnitPriceLabel.Visible = False
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Location = New System.Drawing.Point(389, 1064)
        Me.DiscountLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DiscountLabel.Name = "DiscountLabel"
        Me.DiscountLabel.Size = New System.Drawing.Size(186, 32)
        Me.DiscountLabel.TabIndex = 4
        Me.DiscountLabel.Text = ResourceStringCache.GetString(2082114126)
        Me.DiscountLabel.Visible = False
        '
        'SubtotalLabel
        '
        Me.SubtotalLabel.AutoSize = True
        Me.SubtotalLabel.Location = New System.Drawing.Point(408, 1118)
        Me.SubtotalLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.SubtotalLabel.Name = "SubtotalLabel"
        Me.SubtotalLabel.Size = New System.Drawing.Size(79, 32)
        Me.SubtotalLabel.TabIndex = 5
        Me.SubtotalLabel.Text = ResourceStringCache.GetString(2082114614)
        Me.SubtotalLabel.Visible = False
        '
        'SalesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2048, 1009)
        Me.Controls.Add(Me.SubtotalLabel)
        Me.Controls.Add(Me.DiscountLabel)
        Me.Controls.Add(Me.UnitPriceLabel)
        Me.Controls.Add(Me.RecordIdLabel)
        Me.Controls.Add(Me.MaxCountLabel)
        Me.Controls.Add(Me.MainTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Name = "SalesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStringCache.GetString(2082115056)
        Me.MainTabs.ResumeLayout(False)
        Me.EntryTab.ResumeLayout(False)
        Me.EntryTab.PerformLayout()
        Me.ListTab.ResumeLayout(False)
        Me.ListTab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainTabs As TabControl
    Friend WithEvents EntryTab As TabPage
    Friend WithEvents SelectionButton As Button
    Friend WithEvents PickerButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents ChangeBox As TextBox
    Friend WithEvents ChangeLabel As Label
    Friend WithEvents PaymentBox As TextBox
    Friend WithEvents PaymentLabel As Label
    Friend WithEvents ProductComboBox As ComboBox
    Friend WithEvents ProductLabel As Label
    Friend WithEvents StockLabel As Label
    Friend WithEvents TotalBox As TextBox
    Friend WithEvents TotalLabel As Label
    Friend WithEvents CustomerLabel As Label
    Friend WithEvents DaysBox As TextBox
    Friend WithEvents DaysLabel As Label
    Friend WithEvents DateBox As TextBox
    Friend WithEvents DateLabel As Label
    Friend WithEvents DueDatePicker As DateTimePicker
    Friend WithEvents DueDateLabel As Label
    Friend WithEvents PriceBox As TextBox
    Friend WithEvents PriceLabel As Label
    Friend WithEvents DescriptionBox As TextBox
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents CodeBox As TextBox
    Friend WithEvents CodeLabel As Label
    Friend WithEvents NameBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents NumberBox As TextBox
    Friend WithEvents NumberLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ListTab As TabPage
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents RecordList As ListView
    Friend WithEvents MaxCountLabel As Label
    Friend WithEvents RecordIdLabel As Label
    Friend WithEvents InBox As TextBox
    Friend WithEvents OutBox As TextBox
    Friend WithEvents OutMinusButton As Button
    Friend WithEvents InMinusButton As Button
    Friend WithEvents OutPlusButton As Button
    Friend WithEvents InPlusButton As Button
    Friend WithEvents UnitPriceLabel As Label
    Friend WithEvents DiscountLabel As Label
    Friend WithEvents ResultLabel As Label
    Friend WithEvents SubtotalLabel As Label
    Friend WithEvents IdColumn As ColumnHeader
    Friend WithEvents NameColumn As ColumnHeader
    Friend WithEvents CategoryColumn As ColumnHeader
    Friend WithEvents PriceColumn As ColumnHeader
    Friend WithEvents QuantityColumn As ColumnHeader
    Friend WithEvents DiscountColumn As ColumnHeader
    Friend WithEvents TaxColumn As ColumnHeader
    Friend WithEvents StatusColumn As ColumnHeader
    Friend WithEvents DateColumn As ColumnHeader
    Friend WithEvents PaidColumn As ColumnHeader
    Friend WithEvents BalanceColumn As ColumnHeader
    Friend WithEvents EndDatePicker As DateTimePicker
    Friend WithEvents StartDatePicker As DateTimePicker
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
