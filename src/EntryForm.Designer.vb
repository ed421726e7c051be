<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryForm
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
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.SummaryBox = New System.Windows.Forms.TextBox()
        Me.SummaryLabel = New System.Windows.Forms.Label()
        Me.CodeBox = New System.Windows.Forms.TextBox()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.LookupBox = New System.Windows.Forms.TextBox()
        Me.LookupLabel = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.AmountBox = New System.Windows.Forms.TextBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.QuantityBox = New System.Windows.Forms.TextBox()
        Me.QuantityLabel = New System.Windows.Forms.Label()
        Me.UnitPriceBox = New System.Windows.Forms.TextBox()
        Me.UnitPriceLabel = New System.Windows.Forms.Label()
        Me.DiscountBox = New System.Windows.Forms.TextBox()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.ReferenceBox = New System.Windows.Forms.TextBox()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.ContactBox = New System.Windows.Forms.TextBox()
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.PaidBox = New System.Windows.Forms.TextBox()
        Me.PaidLabel = New System.Windows.Forms.Label()
        Me.TotalBox = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.BalanceBox = New System.Windows.Forms.TextBox()
        Me.BalanceLabel = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.RecordLabel = New System.Windows.Forms.Label()
        Me.NoteBox = New System.Windows.Forms.TextBox()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoEllipsis = True
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TitleLabel.Location = New System.Drawing.Point(29, 38)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TitleLabel.Name = "Label17"
        Me.TitleLabel.Size = New System.Drawing.Size(407, 55)
        Me.TitleLabel.TabIndex = 37
        Me.TitleLabel.Text = "Б) НАПРАВЛЕНИЕ ЖАЛОБЫ"
        '
        'OpenButton
        '
        Me.OpenButton.Location = New System.Drawing.Point(965, 222)
        Me.OpenButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.OpenButton.Name = "Button7"
        Me.OpenButton.Size = New System.Drawing.Size(80, 62)
        Me.OpenButton.TabIndex = 71
        Me.OpenButton.Text = "-"
        Me.OpenButton.UseVisualStyleBackColor = True
        '
        'SummaryBox
        '
        Me.SummaryBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SummaryBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryBox.Location = New System.Drawing.Point(389, 224)
        Me.SummaryBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.SummaryBox.Multiline = True
        Me.SummaryBox.Name = "TextBox10"
        Me.SummaryBox.ReadOnly = True
        Me.SummaryBox.Size = New System.Drawing.Size(553, 54)
        Me.SummaryBox.TabIndex = 67
        Me.SummaryBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SummaryLabel
        '
        Me.SummaryLabel.AutoSize = True
        Me.SummaryLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryLabel.Location = New System.Drawing.Point(53, 236)
        Me.SummaryLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.SummaryLabel.Name = "Label16"
        Me.SummaryLabel.Size = New System.Drawing.Size(201, 38)
        Me.SummaryLabel.TabIndex = 70
        Me.SummaryLabel.Text = "ДАТА ПРИБЫТИЯ:"
        '
        'CodeBox
        '
        Me.CodeBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CodeBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CodeBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBox.ForeColor = System.Drawing.Color.DarkRed
        Me.CodeBox.Location = New System.Drawing.Point(389, 150)
        Me.CodeBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.CodeBox.Multiline = True
        Me.CodeBox.Name = "TextBox9"
        Me.CodeBox.ReadOnly = True
        Me.CodeBox.Size = New System.Drawing.Size(307, 60)
        Me.CodeBox.TabIndex = 69
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(53, 162)
        Me.CodeLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.CodeLabel.Name = "Label15"
        Me.CodeLabel.Size = New System.Drawing.Size(229, 38)
        Me.CodeLabel.TabIndex = 68
        Me.CodeLabel.Text = "НОМЕР ДЕЛА:"
        '
        'LookupBox
        '
        Me.LookupBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LookupBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookupBox.Location = New System.Drawing.Point(389, 298)
        Me.LookupBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.LookupBox.Multiline = True
        Me.LookupBox.Name = "TextBox12"
        Me.LookupBox.ReadOnly = True
        Me.LookupBox.Size = New System.Drawing.Size(220, 54)
        Me.LookupBox.TabIndex = 72
        Me.LookupBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LookupLabel
        '
        Me.LookupLabel.AutoSize = True
        Me.LookupLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookupLabel.Location = New System.Drawing.Point(53, 310)
        Me.LookupLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LookupLabel.Name = "Label14"
        Me.LookupLabel.Size = New System.Drawing.Size(229, 38)
        Me.LookupLabel.TabIndex = 75
        Me.LookupLabel.Text = "АДРЕС ЗАЯВИТЕЛЯ:"
        '
        'NameBox
        '
        Me.NameBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NameBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(389, 372)
        Me.NameBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.NameBox.Multiline = True
        Me.NameBox.Name = "TextBox11"
        Me.NameBox.ReadOnly = True
        Me.NameBox.Size = New System.Drawing.Size(300, 54)
        Me.NameBox.TabIndex = 76
        Me.NameBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(53, 384)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.NameLabel.Name = "Label11"
        Me.NameLabel.Size = New System.Drawing.Size(186, 38)
        Me.NameLabel.TabIndex = 77
        Me.NameLabel.Text = "ПРОИСХОЖДЕНИЕ:"
        '
        'AmountBox
        '
        Me.AmountBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AmountBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBox.Location = New System.Drawing.Point(389, 446)
        Me.AmountBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.AmountBox.Multiline = True
        Me.AmountBox.Name = "TextBox8"
        Me.AmountBox.ReadOnly = True
        Me.AmountBox.Size = New System.Drawing.Size(220, 54)
        Me.AmountBox.TabIndex = 78
        Me.AmountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(53, 458)
        Me.AmountLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.AmountLabel.Name = "Label10"
        Me.AmountLabel.Size = New System.Drawing.Size(182, 38)
        Me.AmountLabel.TabIndex = 79
        Me.AmountLabel.Text = "ОБЪЕКТ ЖАЛОБЫ:"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1960, 1059)
        Me.ShapeContainer2.TabIndex = 80
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.MenuText
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 13
        Me.LineShape1.X2 = 717
        Me.LineShape1.Y1 = 42
        Me.LineShape1.Y2 = 42
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.DarkGray
        Me.RectangleShape1.Location = New System.Drawing.Point(18, 328)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(697, 96)
        '
        'QuantityBox
        '
        Me.QuantityBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.QuantityBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityBox.Location = New System.Drawing.Point(389, 520)
        Me.QuantityBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.QuantityBox.Multiline = True
        Me.QuantityBox.Name = "TextBox13"
        Me.QuantityBox.ReadOnly = True
        Me.QuantityBox.Size = New System.Drawing.Size(300, 54)
        Me.QuantityBox.TabIndex = 81
        Me.QuantityBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QuantityLabel
        '
        Me.QuantityLabel.AutoSize = True
        Me.QuantityLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityLabel.Location = New System.Drawing.Point(53, 532)
        Me.QuantityLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.QuantityLabel.Name = "Label18"
        Me.QuantityLabel.Size = New System.Drawing.Size(214, 38)
        Me.QuantityLabel.TabIndex = 82
        Me.QuantityLabel.Text = "ПОВТОРНАЯ ЖАЛОБА:"
        '
        'UnitPriceBox
        '
        Me.UnitPriceBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.UnitPriceBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPriceBox.Location = New System.Drawing.Point(389, 594)
        Me.UnitPriceBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.UnitPriceBox.Multiline = True
        Me.UnitPriceBox.Name = "TextBox14"
        Me.UnitPriceBox.ReadOnly = True
        Me.UnitPriceBox.Size = New System.Drawing.Size(300, 54)
        Me.UnitPriceBox.TabIndex = 83
        Me.UnitPriceBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnitPriceLabel
        '
        Me.UnitPriceLabel.AutoSize = True
        Me.UnitPriceLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPriceLabel.Location = New System.Drawing.Point(53, 606)
        Me.UnitPriceLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.UnitPriceLabel.Name = "Label19"
        Me.UnitPriceLabel.Size = New System.Drawing.Size(234, 38)
        Me.UnitPriceLabel.TabIndex = 84
        Me.UnitPriceLabel.Text = "ВЫЕЗД НА МЕСТО:"
        '
        'DiscountBox
        '
        Me.DiscountBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DiscountBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountBox.Location = New System.Drawing.Point(389, 668)
        Me.DiscountBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.DiscountBox.Multiline = True
        Me.DiscountBox.Name = "TextBox15"
        Me.DiscountBox.ReadOnly = True
        Me.DiscountBox.Size = New System.Drawing.Size(148, 54)
        Me.DiscountBox.TabIndex = 85
        Me.DiscountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountLabel.Location = New System.Drawing.Point(53, 680)
        Me.DiscountLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DiscountLabel.Name = "Label20"
        Me.DiscountLabel.Size = New System.Drawing.Size(197, 38)
        Me.DiscountLabel.TabIndex = 86
        Me.DiscountLabel.Text = "ЖАЛОБ В ГОД:"
        '
        'ReferenceBox
        '
        Me.ReferenceBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ReferenceBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceBox.Location = New System.Drawing.Point(1565, 212)
        Me.ReferenceBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ReferenceBox.Multiline = True
        Me.ReferenceBox.Name = "TextBox16"
        Me.ReferenceBox.ReadOnly = True
        Me.ReferenceBox.Size = New System.Drawing.Size(137, 54)
        Me.ReferenceBox.TabIndex = 87
        Me.ReferenceBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.Location = New System.Drawing.Point(1216, 224)
        Me.ReferenceLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ReferenceLabel.Name = "Label21"
        Me.ReferenceLabel.Size = New System.Drawing.Size(242, 38)
        Me.ReferenceLabel.TabIndex = 88
        Me.ReferenceLabel.Text = "ПРИЧИНА ЖАЛОБЫ:"
        '
        'ContactBox
        '
        Me.ContactBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ContactBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactBox.Location = New System.Drawing.Point(1565, 286)
        Me.ContactBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ContactBox.Multiline = True
        Me.ContactBox.Name = "TextBox17"
        Me.ContactBox.ReadOnly = True
        Me.ContactBox.Size = New System.Drawing.Size(137, 54)
        Me.ContactBox.TabIndex = 89
        Me.ContactBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContactLabel
        '
        Me.ContactLabel.AutoSize = True
        Me.ContactLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLabel.Location = New System.Drawing.Point(1216, 298)
        Me.ContactLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ContactLabel.Name = "Label22"
        Me.ContactLabel.Size = New System.Drawing.Size(212, 38)
        Me.ContactLabel.TabIndex = 90
        Me.ContactLabel.Text = "ВИД ЖАЛОБЫ:"
        '
        'PhoneBox
        '
        Me.PhoneBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PhoneBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.Location = New System.Drawing.Point(1565, 360)
        Me.PhoneBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PhoneBox.Multiline = True
        Me.PhoneBox.Name = "TextBox18"
        Me.PhoneBox.ReadOnly = True
        Me.PhoneBox.Size = New System.Drawing.Size(324, 54)
        Me.PhoneBox.TabIndex = 91
        Me.PhoneBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(1216, 372)
        Me.PhoneLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.PhoneLabel.Name = "Label23"
        Me.PhoneLabel.Size = New System.Drawing.Size(227, 38)
        Me.PhoneLabel.TabIndex = 92
        Me.PhoneLabel.Text = "СРЕДА ОБИТАНИЯ:"
        '
        'EmailBox
        '
        Me.EmailBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.EmailBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBox.Location = New System.Drawing.Point(1565, 508)
        Me.EmailBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EmailBox.Multiline = True
        Me.EmailBox.Name = "TextBox19"
        Me.EmailBox.ReadOnly = True
        Me.EmailBox.Size = New System.Drawing.Size(220, 54)
        Me.EmailBox.TabIndex = 93
        Me.EmailBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(1216, 520)
        Me.EmailLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.EmailLabel.Name = "Label24"
        Me.EmailLabel.Size = New System.Drawing.Size(283, 38)
        Me.EmailLabel.TabIndex = 94
        Me.EmailLabel.Text = "ВИД ХОЗЯЙСТВУЮЩЕГО:"
        '
        'PaidBox
        '
        Me.PaidBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PaidBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidBox.Location = New System.Drawing.Point(1565, 582)
        Me.PaidBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.PaidBox.Multiline = True
        Me.PaidBox.Name = "TextBox20"
        Me.PaidBox.ReadOnly = True
        Me.PaidBox.Size = New System.Drawing.Size(220, 54)
        Me.PaidBox.TabIndex = 95
        Me.PaidBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PaidLabel
        '
        Me.PaidLabel.AutoSize = True
        Me.PaidLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidLabel.Location = New System.Drawing.Point(1216, 594)
        Me.PaidLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.PaidLabel.Name = "Label25"
        Me.PaidLabel.Size = New System.Drawing.Size(216, 38)
        Me.PaidLabel.TabIndex = 96
        Me.PaidLabel.Text = "ВСЕГО ОВЕЦ:"
        '
        'TotalBox
        '
        Me.TotalBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TotalBox.Font = New System.Drawing.Font("Palatino Linotype", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBox.ForeColor = System.Drawing.Color.Red
        Me.TotalBox.Location = New System.Drawing.Point(328, 854)
        Me.TotalBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.TotalBox.Multiline = True
        Me.TotalBox.Name = "TextBox21"
        Me.TotalBox.Size = New System.Drawing.Size(375, 85)
        Me.TotalBox.TabIndex = 97
        Me.TotalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Font = New System.Drawing.Font("Palatino Linotype", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(93, 870)
        Me.TotalLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TotalLabel.Name = "Label26"
        Me.TotalLabel.Size = New System.Drawing.Size(218, 69)
        Me.TotalLabel.TabIndex = 98
        Me.TotalLabel.Text = "ИЗЬЯТИЕ:"
        '
        'BalanceBox
        '
        Me.BalanceBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BalanceBox.Font = New System.Drawing.Font("Palatino Linotype", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceBox.ForeColor = System.Drawing.Color.Red
        Me.BalanceBox.Location = New System.Drawing.Point(1048, 854)
        Me.BalanceBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.BalanceBox.Multiline = True
        Me.BalanceBox.Name = "TextBox22"
        Me.BalanceBox.ReadOnly = True
        Me.BalanceBox.Size = New System.Drawing.Size(375, 85)
        Me.BalanceBox.TabIndex = 99
        Me.BalanceBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BalanceLabel
        '
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Font = New System.Drawing.Font("Palatino Linotype", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceLabel.Location = New System.Drawing.Point(712, 870)
        Me.BalanceLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.BalanceLabel.Name = "Label27"
        Me.BalanceLabel.Size = New System.Drawing.Size(310, 69)
        Me.BalanceLabel.TabIndex = 100
        Me.BalanceLabel.Text = "ОСТАТКИ:"
        '
        'SaveButton
        '
        Me.SaveButton.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(1523, 839)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.SaveButton.Name = "Button8"
        Me.SaveButton.Size = New System.Drawing.Size(341, 119)
        Me.SaveButton.TabIndex = 101
        Me.SaveButton.Text = "Сохранить"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.AutoSize = True
        Me.DateCaptionLabel.Location = New System.Drawing.Point(37, 1185)
        Me.DateCaptionLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DateCaptionLabel.Name = "Label33"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(118, 32)
        Me.DateCaptionLabel.TabIndex = 102
        Me.DateCaptionLabel.Text = "ОТ ДАТЫ:"
        '
        'RecordLabel
        '
        Me.RecordLabel.AutoSize = True
        Me.RecordLabel.Location = New System.Drawing.Point(40, 1233)
        Me.RecordLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.RecordLabel.Name = "Label12"
        Me.RecordLabel.Size = New System.Drawing.Size(105, 32)
        Me.RecordLabel.TabIndex = 103
        Me.RecordLabel.Text = "ДО ДАТЕ:"
        '
        'NoteBox
        '
        Me.NoteBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NoteBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteBox.Location = New System.Drawing.Point(1565, 434)
        Me.NoteBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.NoteBox.Multiline = True
        Me.NoteBox.Name = "TextBox23"
        Me.NoteBox.ReadOnly = True
        Me.NoteBox.Size = New System.Drawing.Size(220, 54)
        Me.NoteBox.TabIndex = 104
        Me.NoteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(1216, 446)
        Me.NoteLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.NoteLabel.Name = "Label28"
        Me.NoteLabel.Size = New System.Drawing.Size(156, 38)
        Me.NoteLabel.TabIndex = 105
        Me.NoteLabel.Text = "ВИД ЛИЦА:"
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(269, 1185)
        Me.StartDatePicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.StartDatePicker.Name = "DateTimePicker1"
        Me.StartDatePicker.Size = New System.Drawing.Size(241, 38)
        Me.StartDatePicker.TabIndex = 106
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(533, 1185)
        Me.EndDatePicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EndDatePicker.Name = "DateTimePicker2"
        Me.EndDatePicker.Size = New System.Drawing.Size(265, 38)
        Me.EndDatePicker.TabIndex = 107
        '
        'EntryForm
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1960, 1059)
        Me.Controls.Add(Me.SummaryBox)
        Me.Controls.Add(Me.EndDatePicker)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.RecordLabel)
        Me.Controls.Add(Me.DateCaptionLabel)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.BalanceBox)
        Me.Controls.Add(Me.BalanceLabel)
        Me.Controls.Add(Me.TotalBox)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.PaidBox)
        Me.Controls.Add(Me.PaidLabel)
        Me.Controls.Add(Me.EmailBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.ContactBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.ReferenceBox)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.DiscountBox)
        Me.Controls.Add(Me.DiscountLabel)
        Me.Controls.Add(Me.UnitPriceBox)
        Me.Controls.Add(Me.UnitPriceLabel)
        Me.Controls.Add(Me.QuantityBox)
        Me.Controls.Add(Me.QuantityLabel)
        Me.Controls.Add(Me.AmountBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.LookupBox)
        Me.Controls.Add(Me.LookupLabel)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.SummaryLabel)
        Me.Controls.Add(Me.CodeBox)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Создание нового заявителя"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents SummaryBox As System.Windows.Forms.TextBox
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents LookupBox As System.Windows.Forms.TextBox
    Friend WithEvents LookupLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents UnitPriceBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ContactBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents PaidBox As System.Windows.Forms.TextBox
    Friend WithEvents PaidLabel As System.Windows.Forms.Label
    Friend WithEvents TotalBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents BalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents BalanceLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents RecordLabel As System.Windows.Forms.Label
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Private ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
