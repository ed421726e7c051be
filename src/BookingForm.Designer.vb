<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BookingForm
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
        Me._mainTabs = New System.Windows.Forms.TabControl()
        Me._roomsTab = New System.Windows.Forms.TabPage()
        Me._arrivalPicker = New System.Windows.Forms.DateTimePicker()
        Me._alertLabel = New System.Windows.Forms.Label()
        Me._plusChildButton = New System.Windows.Forms.Button()
        Me._plusAdultButton = New System.Windows.Forms.Button()
        Me._minusChildButton = New System.Windows.Forms.Button()
        Me._minusAdultButton = New System.Windows.Forms.Button()
        Me._adultCountBox = New System.Windows.Forms.TextBox()
        Me._childCountBox = New System.Windows.Forms.TextBox()
        Me._pickRoomButton = New System.Windows.Forms.Button()
        Me._pickGuestButton = New System.Windows.Forms.Button()
        Me._closeButton = New System.Windows.Forms.Button()
        Me._saveButton = New System.Windows.Forms.Button()
        Me._balanceBox = New System.Windows.Forms.TextBox()
        Me._balanceLabel = New System.Windows.Forms.Label()
        Me._paidBox = New System.Windows.Forms.TextBox()
        Me._paidLabel = New System.Windows.Forms.Label()
        Me._clientCombo = New System.Windows.Forms.ComboBox()
        Me._clientLabel = New System.Windows.Forms.Label()
        Me._childrenLabel = New System.Windows.Forms.Label()
        Me._totalBox = New System.Windows.Forms.TextBox()
        Me._totalLabel = New System.Windows.Forms.Label()
        Me._adultsLabel = New System.Windows.Forms.Label()
        Me._nightsBox = New System.Windows.Forms.TextBox()
        Me._nightsLabel = New System.Windows.Forms.Label()
        Me._arrivalLabel = New System.Windows.Forms.Label()
        Me._departurePicker = New System.Windows.Forms.DateTimePicker()
        Me._departureLabel = New System.Windows.Forms.Label()
        Me._roomRateBox = New System.Windows.Forms.TextBox()
        Me._roomRateLabel = New System.Windows.Forms.Label()
        Me._roomDescriptionBox = New System.Windows.Forms.TextBox()
        Me._roomDescriptionLabel = New System.Windows.Forms.Label()
        Me._roomNumberBox = New System.Windows.Forms.TextBox()
        Me._roomNumberLabel = New System.Windows.Forms.Label()
        Me._guestNameBox = New System.Windows.Forms.TextBox()
        Me._guestNameLabel = New System.Windows.Forms.Label()
        Me._bookingNumberBox = New System.Windows.Forms.TextBox()
        Me._bookingNumberLabel = New System.Windows.Forms.Label()
        Me._titleLabel = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._bookingsTab = New System.Windows.Forms.TabPage()
        Me._removeBookingButton = New System.Windows.Forms.Button()
        Me._editRecordButton = New System.Windows.Forms.Button()
        Me._checkOutPicker = New System.Windows.Forms.DateTimePicker()
        Me._checkInPicker = New System.Windows.Forms.DateTimePicker()
        Me._bookingsTitleLabel = New System.Windows.Forms.Label()
        Me._bookingsList = New System.Windows.Forms.ListView()
        Me._codeColumn = New System.Windows.Forms.ColumnHeader()
        Me._nameColumn = New System.Windows.Forms.ColumnHeader()
        Me._phoneColumn = New System.Windows.Forms.ColumnHeader()
        Me._arrivalColumn = New System.Windows.Forms.ColumnHeader()
        Me._departureColumn = New System.Windows.Forms.ColumnHeader()
        Me._nightsColumn = New System.Windows.Forms.ColumnHeader()
        Me._rateColumn = New System.Windows.Forms.ColumnHeader()
        Me._adultsColumn = New System.Windows.Forms.ColumnHeader()
        Me._totalColumn = New System.Windows.Forms.ColumnHeader()
        Me._paidColumn = New System.Windows.Forms.ColumnHeader()
        Me._balanceColumn = New System.Windows.Forms.ColumnHeader()
        Me._roomTypeColumn = New System.Windows.Forms.ColumnHeader()
        Me._grossTotalLabel = New System.Windows.Forms.Label()
        Me._discountRateLabel = New System.Windows.Forms.Label()
        Me._roomCodeLabel = New System.Windows.Forms.Label()
        Me._bookingIdLabel = New System.Windows.Forms.Label()
        Me._capacityLabel = New System.Windows.Forms.Label()
        Me._todayLabel = New System.Windows.Forms.Label()
        Me._mainTabs.SuspendLayout()
        Me._roomsTab.SuspendLayout()
        Me._bookingsTab.SuspendLayout()
        Me.SuspendLayout()
        '
        '_mainTabs
        '
        Me._mainTabs.Controls.Add(Me._roomsTab)
        Me._mainTabs.Controls.Add(Me._bookingsTab)
        Me._mainTabs.Location = New System.Drawing.Point(32, 29)
        Me._mainTabs.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._mainTabs.Name = "tbADisplay"
        Me._mainTabs.SelectedIndex = 0
        Me._mainTabs.Size = New System.Drawing.Size(1989, 949)
        Me._mainTabs.TabIndex = 1
        '
        '_roomsTab
        '
        Me._roomsTab.Controls.Add(Me._arrivalPicker)
        Me._roomsTab.Controls.Add(Me._alertLabel)
        Me._roomsTab.Controls.Add(Me._plusChildButton)
        Me._roomsTab.Controls.Add(Me._plusAdultButton)
        Me._roomsTab.Controls.Add(Me._minusChildButton)
        Me._roomsTab.Controls.Add(Me._minusAdultButton)
        Me._roomsTab.Controls.Add(Me._adultCountBox)
        Me._roomsTab.Controls.Add(Me._childCountBox)
        Me._roomsTab.Controls.Add(Me._pickRoomButton)
        Me._roomsTab.Controls.Add(Me._pickGuestButton)
        Me._roomsTab.Controls.Add(Me._closeButton)
        Me._roomsTab.Controls.Add(Me._saveButton)
        Me._roomsTab.Controls.Add(Me._balanceBox)
        Me._roomsTab.Controls.Add(Me._balanceLabel)
        Me._roomsTab.Controls.Add(Me._paidBox)
        Me._roomsTab.Controls.Add(Me._paidLabel)
        Me._roomsTab.Controls.Add(Me._clientCombo)
        Me._roomsTab.Controls.Add(Me._clientLabel)
        Me._roomsTab.Controls.Add(Me._childrenLabel)
        Me._roomsTab.Controls.Add(Me._totalBox)
        Me._roomsTab.Controls.Add(Me._totalLabel)
        Me._roomsTab.Controls.Add(Me._adultsLabel)
        Me._roomsTab.Controls.Add(Me._nightsBox)
        Me._roomsTab.Controls.Add(Me._nightsLabel)
        Me._roomsTab.Controls.Add(Me._arrivalLabel)
        Me._roomsTab.Controls.Add(Me._departurePicker)
        Me._roomsTab.Controls.Add(Me._departureLabel)
        Me._roomsTab.Controls.Add(Me._roomRateBox)
        Me._roomsTab.Controls.Add(Me._roomRateLabel)
        Me._roomsTab.Controls.Add(Me._roomDescriptionBox)
        Me._roomsTab.Controls.Add(Me._roomDescriptionLabel)
        Me._roomsTab.Controls.Add(Me._roomNumberBox)
        Me._roomsTab.Controls.Add(Me._roomNumberLabel)
        Me._roomsTab.Controls.Add(Me._guestNameBox)
        Me._roomsTab.Controls.Add(Me._guestNameLabel)
        Me._roomsTab.Controls.Add(Me._bookingNumberBox)
        Me._roomsTab.Controls.Add(Me._bookingNumberLabel)
        Me._roomsTab.Controls.Add(Me._titleLabel)
        Me._roomsTab.Controls.Add(Me.ShapeContainer1)
        Me._roomsTab.Location = New System.Drawing.Point(10, 48)
        Me._roomsTab.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._roomsTab.Name = "tpNewRes"
        Me._roomsTab.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._roomsTab.Size = New System.Drawing.Size(1969, 891)
        Me._roomsTab.TabIndex = 0
        Me._roomsTab.Text = "Příjem"
        Me._roomsTab.UseVisualStyleBackColor = True
        '
        '_arrivalPicker
        '
        Me._arrivalPicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._arrivalPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._arrivalPicker.Location = New System.Drawing.Point(424, 517)
        Me._arrivalPicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._arrivalPicker.Name = "dpOdKdy"
        Me._arrivalPicker.Size = New System.Drawing.Size(300, 44)
        Me._arrivalPicker.TabIndex = 75
        '
        '_alertLabel
        '
        Me._alertLabel.AutoSize = True
        Me._alertLabel.ForeColor = System.Drawing.Color.Red
        Me._alertLabel.Location = New System.Drawing.Point(1296, 587)
        Me._alertLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._alertLabel.Name = "lblPocetBendPostele"
        Me._alertLabel.Size = New System.Drawing.Size(0, 32)
        Me._alertLabel.TabIndex = 74
        Me._alertLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_plusChildButton
        '
        Me._plusChildButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._plusChildButton.Location = New System.Drawing.Point(1771, 281)
        Me._plusChildButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._plusChildButton.Name = "btnPlusUp"
        Me._plusChildButton.Size = New System.Drawing.Size(61, 60)
        Me._plusChildButton.TabIndex = 73
        Me._plusChildButton.Text = "+"
        Me._plusChildButton.UseVisualStyleBackColor = True
        '
        '_plusAdultButton
        '
        Me._plusAdultButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._plusAdultButton.Location = New System.Drawing.Point(1771, 210)
        Me._plusAdultButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._plusAdultButton.Name = "btnPlusDown"
        Me._plusAdultButton.Size = New System.Drawing.Size(61, 60)
        Me._plusAdultButton.TabIndex = 72
        Me._plusAdultButton.Text = "+"
        Me._plusAdultButton.UseVisualStyleBackColor = True
        '
        '_minusChildButton
        '
        Me._minusChildButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._minusChildButton.Location = New System.Drawing.Point(1709, 279)
        Me._minusChildButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._minusChildButton.Name = "btnKidsPlus"
        Me._minusChildButton.Size = New System.Drawing.Size(61, 60)
        Me._minusChildButton.TabIndex = 71
        Me._minusChildButton.Text = "-"
        Me._minusChildButton.UseVisualStyleBackColor = True
        '
        '_minusAdultButton
        '
        Me._minusAdultButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._minusAdultButton.Location = New System.Drawing.Point(1709, 207)
        Me._minusAdultButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._minusAdultButton.Name = "btnKidsMin"
        Me._minusAdultButton.Size = New System.Drawing.Size(61, 60)
        Me._minusAdultButton.TabIndex = 70
        Me._minusAdultButton.Text = "-"
        Me._minusAdultButton.UseVisualStyleBackColor = True
        '
        '_adultCountBox
        '
        Me._adultCountBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._adultCountBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._adultCountBox.Location = New System.Drawing.Point(1549, 210)
        Me._adultCountBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._adultCountBox.Multiline = True
        Me._adultCountBox.Name = "txtKidsRes"
        Me._adultCountBox.ReadOnly = True
        Me._adultCountBox.Size = New System.Drawing.Size(129, 54)
        Me._adultCountBox.TabIndex = 69
        Me._adultCountBox.Text = "0"
        Me._adultCountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_childCountBox
        '
        Me._childCountBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._childCountBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._childCountBox.Location = New System.Drawing.Point(1549, 284)
        Me._childCountBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._childCountBox.Multiline = True
        Me._childCountBox.Name = "txtBonsUnit"
        Me._childCountBox.ReadOnly = True
        Me._childCountBox.Size = New System.Drawing.Size(129, 54)
        Me._childCountBox.TabIndex = 68
        Me._childCountBox.Text = "0"
        Me._childCountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_pickRoomButton
        '
        Me._pickRoomButton.Location = New System.Drawing.Point(747, 293)
        Me._pickRoomButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._pickRoomButton.Name = "btnAddKids"
        Me._pickRoomButton.Size = New System.Drawing.Size(80, 62)
        Me._pickRoomButton.TabIndex = 67
        Me._pickRoomButton.Text = "Přidat"
        Me._pickRoomButton.UseVisualStyleBackColor = True
        '
        '_pickGuestButton
        '
        Me._pickGuestButton.Location = New System.Drawing.Point(1000, 217)
        Me._pickGuestButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._pickGuestButton.Name = "btnAddAd"
        Me._pickGuestButton.Size = New System.Drawing.Size(80, 62)
        Me._pickGuestButton.TabIndex = 66
        Me._pickGuestButton.Text = "Přidat"
        Me._pickGuestButton.UseVisualStyleBackColor = True
        '
        '_closeButton
        '
        Me._closeButton.Location = New System.Drawing.Point(1571, 742)
        Me._closeButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._closeButton.Name = "btnPropBonusText"
        Me._closeButton.Size = New System.Drawing.Size(301, 83)
        Me._closeButton.TabIndex = 65
        Me._closeButton.Text = "Zapsat bonusy "
        Me._closeButton.UseVisualStyleBackColor = True
        '
        '_saveButton
        '
        Me._saveButton.Location = New System.Drawing.Point(1251, 742)
        Me._saveButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._saveButton.Name = "btnProlong"
        Me._saveButton.Size = New System.Drawing.Size(301, 83)
        Me._saveButton.TabIndex = 64
        Me._saveButton.Text = "Uložení rezervace"
        Me._saveButton.UseVisualStyleBackColor = True
        '
        '_balanceBox
        '
        Me._balanceBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._balanceBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._balanceBox.Location = New System.Drawing.Point(1552, 641)
        Me._balanceBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._balanceBox.Multiline = True
        Me._balanceBox.Name = "txtProlong"
        Me._balanceBox.ReadOnly = True
        Me._balanceBox.Size = New System.Drawing.Size(313, 54)
        Me._balanceBox.TabIndex = 53
        Me._balanceBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_balanceLabel
        '
        Me._balanceLabel.AutoSize = True
        Me._balanceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._balanceLabel.Location = New System.Drawing.Point(1197, 649)
        Me._balanceLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._balanceLabel.Name = "lblProl"
        Me._balanceLabel.Size = New System.Drawing.Size(89, 38)
        Me._balanceLabel.TabIndex = 63
        Me._balanceLabel.Text = "Storno"
        '
        '_paidBox
        '
        Me._paidBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._paidBox.Location = New System.Drawing.Point(1552, 510)
        Me._paidBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._paidBox.Multiline = True
        Me._paidBox.Name = "txtAddRes"
        Me._paidBox.Size = New System.Drawing.Size(313, 54)
        Me._paidBox.TabIndex = 52
        Me._paidBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_paidLabel
        '
        Me._paidLabel.AutoSize = True
        Me._paidLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._paidLabel.Location = New System.Drawing.Point(1197, 517)
        Me._paidLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._paidLabel.Name = "lblAdRess"
        Me._paidLabel.Size = New System.Drawing.Size(283, 38)
        Me._paidLabel.TabIndex = 62
        Me._paidLabel.Text = "Dodatečná rezervace"
        '
        '_clientCombo
        '
        Me._clientCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._clientCombo.FormattingEnabled = True
        Me._clientCombo.Location = New System.Drawing.Point(1552, 367)
        Me._clientCombo.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._clientCombo.Name = "cbClient"
        Me._clientCombo.Size = New System.Drawing.Size(311, 39)
        Me._clientCombo.TabIndex = 51
        '
        '_clientLabel
        '
        Me._clientLabel.AutoSize = True
        Me._clientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._clientLabel.Location = New System.Drawing.Point(1197, 370)
        Me._clientLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._clientLabel.Name = "lblSelClient"
        Me._clientLabel.Size = New System.Drawing.Size(227, 38)
        Me._clientLabel.TabIndex = 61
        Me._clientLabel.Text = "Vyberte klienta"
        '
        '_childrenLabel
        '
        Me._childrenLabel.AutoSize = True
        Me._childrenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._childrenLabel.Location = New System.Drawing.Point(1197, 289)
        Me._childrenLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._childrenLabel.Name = "lblUnit"
        Me._childrenLabel.Size = New System.Drawing.Size(242, 38)
        Me._childrenLabel.TabIndex = 60
        Me._childrenLabel.Text = "Ubytovací jednotka"
        '
        '_totalBox
        '
        Me._totalBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._totalBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._totalBox.Location = New System.Drawing.Point(1552, 434)
        Me._totalBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._totalBox.Multiline = True
        Me._totalBox.Name = "txtPost"
        Me._totalBox.ReadOnly = True
        Me._totalBox.Size = New System.Drawing.Size(313, 54)
        Me._totalBox.TabIndex = 49
        Me._totalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_totalLabel
        '
        Me._totalLabel.AutoSize = True
        Me._totalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._totalLabel.Location = New System.Drawing.Point(1197, 441)
        Me._totalLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._totalLabel.Name = "lblPost"
        Me._totalLabel.Size = New System.Drawing.Size(156, 38)
        Me._totalLabel.TabIndex = 59
        Me._totalLabel.Text = "Povlečení"
        '
        '_adultsLabel
        '
        Me._adultsLabel.AutoSize = True
        Me._adultsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._adultsLabel.Location = New System.Drawing.Point(1197, 217)
        Me._adultsLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._adultsLabel.Name = ResourceStringCache.GetString(2082113770)
        Me._adultsLabel.Size = New System.Drawing.Size(212, 38)
        Me._adultsLabel.TabIndex = 58
        Me._adultsLabel.Text = ResourceStringCache.GetString(2082113752)
        '
        '_nightsBox
        '
        Me._nightsBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._nightsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nightsBox.Location = New System.Drawing.Point(424, 653)
        Me._nightsBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._nightsBox.Multiline = True
        Me._nightsBox.Name = "txtKidCost"
        Me._nightsBox.ReadOnly = True
        Me._nightsBox.Size = New System.Drawing.Size(300, 54)
        Me._nightsBox.TabIndex = 44
        Me._nightsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_nightsLabel
        '
        Me._nightsLabel.AutoSize = True
        Me._nightsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nightsLabel.Location = New System.Drawing.Point(101, 663)
        Me._nightsLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._nightsLabel.Name = "lblKidCost"
        Me._nightsLabel.Size = New System.Drawing.Size(197, 38)
        Me._nightsLabel.TabIndex = 57
        Me._nightsLabel.Text = "Cena za osobu:"
        '
        '_arrivalLabel
        '
        Me._arrivalLabel.AutoSize = True
        Me._arrivalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._arrivalLabel.Location = New System.Drawing.Point(101, 522)
        Me._arrivalLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._arrivalLabel.Name = ResourceStringCache.GetString(2082113916)
        Me._arrivalLabel.Size = New System.Drawing.Size(224, 38)
        Me._arrivalLabel.TabIndex = 55
        Me._arrivalLabel.Text = ResourceStringCache.GetString(2082113889)
        '
        '_departurePicker
        '
        Me._departurePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._departurePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._departurePicker.Location = New System.Drawing.Point(424, 587)
        Me._departurePicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._departurePicker.Name = "dpDayTo"
        Me._departurePicker.Size = New System.Drawing.Size(300, 44)
        Me._departurePicker.TabIndex = 43
        '
        '_departureLabel
        '
        Me._departureLabel.AutoSize = True
        Me._departureLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._departureLabel.Location = New System.Drawing.Point(101, 591)
        Me._departureLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._departureLabel.Name = "lblDayTo"
        Me._departureLabel.Size = New System.Drawing.Size(251, 38)
        Me._departureLabel.TabIndex = 54
        Me._departureLabel.Text = "Rezervace do kdy"
        '
        '_roomRateBox
        '
        Me._roomRateBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._roomRateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._roomRateBox.Location = New System.Drawing.Point(424, 441)
        Me._roomRateBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._roomRateBox.Multiline = True
        Me._roomRateBox.Name = "txtAdCost"
        Me._roomRateBox.ReadOnly = True
        Me._roomRateBox.Size = New System.Drawing.Size(300, 54)
        Me._roomRateBox.TabIndex = 42
        Me._roomRateBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_roomRateLabel
        '
        Me._roomRateLabel.AutoSize = True
        Me._roomRateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._roomRateLabel.Location = New System.Drawing.Point(101, 453)
        Me._roomRateLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._roomRateLabel.Name = "lblAdCost"
        Me._roomRateLabel.Size = New System.Drawing.Size(182, 38)
        Me._roomRateLabel.TabIndex = 50
        Me._roomRateLabel.Text = "Cena celkem"
        '
        '_roomDescriptionBox
        '
        Me._roomDescriptionBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._roomDescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._roomDescriptionBox.Location = New System.Drawing.Point(424, 367)
        Me._roomDescriptionBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._roomDescriptionBox.Multiline = True
        Me._roomDescriptionBox.Name = "txtDayCost"
        Me._roomDescriptionBox.ReadOnly = True
        Me._roomDescriptionBox.Size = New System.Drawing.Size(553, 54)
        Me._roomDescriptionBox.TabIndex = 40
        Me._roomDescriptionBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_roomDescriptionLabel
        '
        Me._roomDescriptionLabel.AutoSize = True
        Me._roomDescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._roomDescriptionLabel.Location = New System.Drawing.Point(101, 379)
        Me._roomDescriptionLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._roomDescriptionLabel.Name = "lblDayCost"
        Me._roomDescriptionLabel.Size = New System.Drawing.Size(186, 38)
        Me._roomDescriptionLabel.TabIndex = 47
        Me._roomDescriptionLabel.Text = "Cena na den "
        '
        '_roomNumberBox
        '
        Me._roomNumberBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._roomNumberBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._roomNumberBox.Location = New System.Drawing.Point(424, 293)
        Me._roomNumberBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._roomNumberBox.Multiline = True
        Me._roomNumberBox.Name = "txtTrvDays"
        Me._roomNumberBox.ReadOnly = True
        Me._roomNumberBox.Size = New System.Drawing.Size(300, 54)
        Me._roomNumberBox.TabIndex = 38
        Me._roomNumberBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_roomNumberLabel
        '
        Me._roomNumberLabel.AutoSize = True
        Me._roomNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._roomNumberLabel.Location = New System.Drawing.Point(101, 305)
        Me._roomNumberLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._roomNumberLabel.Name = "lblDayCount"
        Me._roomNumberLabel.Size = New System.Drawing.Size(229, 38)
        Me._roomNumberLabel.TabIndex = 45
        Me._roomNumberLabel.Text = "Počet nocí celkem"
        '
        '_guestNameBox
        '
        Me._guestNameBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me._guestNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._guestNameBox.Location = New System.Drawing.Point(424, 219)
        Me._guestNameBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._guestNameBox.Multiline = True
        Me._guestNameBox.Name = "dpDayFrom"
        Me._guestNameBox.ReadOnly = True
        Me._guestNameBox.Size = New System.Drawing.Size(553, 54)
        Me._guestNameBox.TabIndex = 35
        Me._guestNameBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_guestNameLabel
        '
        Me._guestNameLabel.AutoSize = True
        Me._guestNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._guestNameLabel.Location = New System.Drawing.Point(101, 231)
        Me._guestNameLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._guestNameLabel.Name = "lblDayFrom"
        Me._guestNameLabel.Size = New System.Drawing.Size(201, 38)
        Me._guestNameLabel.TabIndex = 41
        Me._guestNameLabel.Text = "Rezervace od kdy"
        '
        '_bookingNumberBox
        '
        Me._bookingNumberBox.BackColor = System.Drawing.Color.White
        Me._bookingNumberBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._bookingNumberBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._bookingNumberBox.ForeColor = System.Drawing.Color.DarkRed
        Me._bookingNumberBox.Location = New System.Drawing.Point(424, 145)
        Me._bookingNumberBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._bookingNumberBox.Multiline = True
        Me._bookingNumberBox.Name = "txtBonUnitD"
        Me._bookingNumberBox.ReadOnly = True
        Me._bookingNumberBox.Size = New System.Drawing.Size(307, 60)
        Me._bookingNumberBox.TabIndex = 39
        '
        '_bookingNumberLabel
        '
        Me._bookingNumberLabel.AutoSize = True
        Me._bookingNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._bookingNumberLabel.Location = New System.Drawing.Point(101, 157)
        Me._bookingNumberLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._bookingNumberLabel.Name = "lblBonusUnitD"
        Me._bookingNumberLabel.Size = New System.Drawing.Size(229, 38)
        Me._bookingNumberLabel.TabIndex = 37
        Me._bookingNumberLabel.Text = "Bonus za objekt"
        '
        '_titleLabel
        '
        Me._titleLabel.AutoEllipsis = True
        Me._titleLabel.AutoSize = True
        Me._titleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._titleLabel.Location = New System.Drawing.Point(27, 57)
        Me._titleLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._titleLabel.Name = "txtTravCost"
        Me._titleLabel.Size = New System.Drawing.Size(422, 55)
        Me._titleLabel.TabIndex = 36
        Me._titleLabel.Text = "Příjem"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(8, 7)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1953, 877)
        Me.ShapeContainer1.TabIndex = 76
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.MenuText
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 11
        Me.LineShape1.X2 = 715
        Me.LineShape1.Y1 = 47
        Me.LineShape1.Y2 = 47
        '
        '_bookingsTab
        '
        Me._bookingsTab.Controls.Add(Me._removeBookingButton)
        Me._bookingsTab.Controls.Add(Me._editRecordButton)
        Me._bookingsTab.Controls.Add(Me._checkOutPicker)
        Me._bookingsTab.Controls.Add(Me._checkInPicker)
        Me._bookingsTab.Controls.Add(Me._bookingsTitleLabel)
        Me._bookingsTab.Controls.Add(Me._bookingsList)
        Me._bookingsTab.Location = New System.Drawing.Point(10, 48)
        Me._bookingsTab.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._bookingsTab.Name = "tpSeznam"
        Me._bookingsTab.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._bookingsTab.Size = New System.Drawing.Size(1969, 891)
        Me._bookingsTab.TabIndex = 1
        Me._bookingsTab.Text = "Seznam příjmů"
        Me._bookingsTab.UseVisualStyleBackColor = True
        '
        '_removeBookingButton
        '
        Me._removeBookingButton.Location = New System.Drawing.Point(1315, 789)
        Me._removeBookingButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._removeBookingButton.Name = "btnDel"
        Me._removeBookingButton.Size = New System.Drawing.Size(251, 72)
        Me._removeBookingButton.TabIndex = 41
        Me._removeBookingButton.Text = "Smazat příjem"
        Me._removeBookingButton.UseVisualStyleBackColor = True
        '
        '_editRecordButton
        '
        Me._editRecordButton.Location = New System.Drawing.Point(1581, 787)
        Me._editRecordButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._editRecordButton.Name = "btnUpload"
        Me._editRecordButton.Size = New System.Drawing.Size(347, 72)
        Me._editRecordButton.TabIndex = 40
        Me._editRecordButton.Text = "Úprava záznamu"
        Me._editRecordButton.UseVisualStyleBackColor = True
        '
        '_checkOutPicker
        '
        Me._checkOutPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._checkOutPicker.Location = New System.Drawing.Point(307, 796)
        Me._checkOutPicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._checkOutPicker.Name = "rsDateTo"
        Me._checkOutPicker.Size = New System.Drawing.Size(271, 38)
        Me._checkOutPicker.TabIndex = 39
        Me._checkOutPicker.Visible = False
        '
        '_checkInPicker
        '
        Me._checkInPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me._checkInPicker.Location = New System.Drawing.Point(40, 796)
        Me._checkInPicker.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._checkInPicker.Name = "dsDateT"
        Me._checkInPicker.Size = New System.Drawing.Size(244, 38)
        Me._checkInPicker.TabIndex = 38
        Me._checkInPicker.Visible = False
        '
        '_bookingsTitleLabel
        '
        Me._bookingsTitleLabel.AutoEllipsis = True
        Me._bookingsTitleLabel.AutoSize = True
        Me._bookingsTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._bookingsTitleLabel.Location = New System.Drawing.Point(27, 57)
        Me._bookingsTitleLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._bookingsTitleLabel.Name = "LblResData"
        Me._bookingsTitleLabel.Size = New System.Drawing.Size(384, 55)
        Me._bookingsTitleLabel.TabIndex = 37
        Me._bookingsTitleLabel.Text = "Seznam příjmů"
        '
        '_bookingsList
        '
        Me._bookingsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._codeColumn, Me._nameColumn, Me._phoneColumn, Me._arrivalColumn, Me._departureColumn, Me._nightsColumn, Me._rateColumn, Me._adultsColumn, Me._totalColumn, Me._paidColumn, Me._balanceColumn, Me._roomTypeColumn})
        Me._bookingsList.FullRowSelect = True
        Me._bookingsList.GridLines = True
        Me._bookingsList.HideSelection = False
        Me._bookingsList.Location = New System.Drawing.Point(32, 122)
        Me._bookingsList.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me._bookingsList.Name = "lvSeznamRes"
        Me._bookingsList.Size = New System.Drawing.Size(1892, 638)
        Me._bookingsList.TabIndex = 0
        Me._bookingsList.UseCompatibleStateImageBehavior = False
        Me._bookingsList.View = System.Windows.Forms.View.Details
        '
        '_codeColumn
        '
        Me._codeColumn.Text = "IDRezervace"
        Me._codeColumn.Width = 100
        '
        '_nameColumn
        '
        Me._nameColumn.Text = "Rezervace od kdy"
        Me._nameColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._nameColumn.Width = 200
        '
        '_phoneColumn
        '
        Me._phoneColumn.Text = "Klient"
        Me._phoneColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_arrivalColumn
        '
        Me._arrivalColumn.DisplayIndex = 4
        Me._arrivalColumn.Text = ResourceStringCache.GetString(2082115516)
        Me._arrivalColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._arrivalColumn.Width = 100
        '
        '_departureColumn
        '
        Me._departureColumn.DisplayIndex = 5
        Me._departureColumn.Text = "Počet osob"
        Me._departureColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._departureColumn.Width = 100
        '
        '_nightsColumn
        '
        Me._nightsColumn.DisplayIndex = 6
        Me._nightsColumn.Text = "od"
        Me._nightsColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._nightsColumn.Width = 80
        '
        '_rateColumn
        '
        Me._rateColumn.DisplayIndex = 7
        Me._rateColumn.Text = "do"
        Me._rateColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_adultsColumn
        '
        Me._adultsColumn.DisplayIndex = 8
        Me._adultsColumn.Text = "Počet nocí"
        Me._adultsColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_totalColumn
        '
        Me._totalColumn.DisplayIndex = 9
        Me._totalColumn.Text = "Dodatečná rezervace"
        Me._totalColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._totalColumn.Width = 120
        '
        '_paidColumn
        '
        Me._paidColumn.DisplayIndex = 10
        Me._paidColumn.Text = "Bonus celkem"
        Me._paidColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._paidColumn.Width = 80
        '
        '_balanceColumn
        '
        Me._balanceColumn.DisplayIndex = 11
        Me._balanceColumn.Text = "Storno"
        Me._balanceColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._balanceColumn.Width = 80
        '
        '_roomTypeColumn
        '
        Me._roomTypeColumn.DisplayIndex = 3
        Me._roomTypeColumn.Text = "Cena na osobu"
        Me._roomTypeColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._roomTypeColumn.Width = 100
        '
        '_grossTotalLabel
        '
        Me._grossTotalLabel.AutoSize = True
        Me._grossTotalLabel.Location = New System.Drawing.Point(419, 1099)
        Me._grossTotalLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._grossTotalLabel.Name = "lblCd"
        Me._grossTotalLabel.Size = New System.Drawing.Size(79, 32)
        Me._grossTotalLabel.TabIndex = 10
        Me._grossTotalLabel.Text = "Storno"
        Me._grossTotalLabel.Visible = False
        '
        '_discountRateLabel
        '
        Me._discountRateLabel.AutoSize = True
        Me._discountRateLabel.Location = New System.Drawing.Point(400, 1044)
        Me._discountRateLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._discountRateLabel.Name = "lblTroutCost"
        Me._discountRateLabel.Size = New System.Drawing.Size(186, 32)
        Me._discountRateLabel.TabIndex = 9
        Me._discountRateLabel.Text = "Bonus"
        Me._discountRateLabel.Visible = False
        '
        '_roomCodeLabel
        '
        Me._roomCodeLabel.AutoSize = True
        Me._roomCodeLabel.Location = New System.Drawing.Point(29, 1154)
        Me._roomCodeLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._roomCodeLabel.Name = "lblDTravel"
        Me._roomCodeLabel.Size = New System.Drawing.Size(153, 32)
        Me._roomCodeLabel.TabIndex = 8
        Me._roomCodeLabel.Text = "lblDtravel"
        Me._roomCodeLabel.Visible = False
        '
        '_bookingIdLabel
        '
        Me._bookingIdLabel.AutoSize = True
        Me._bookingIdLabel.Location = New System.Drawing.Point(29, 1044)
        Me._bookingIdLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._bookingIdLabel.Name = "lblDayKids"
        Me._bookingIdLabel.Size = New System.Drawing.Size(118, 32)
        Me._bookingIdLabel.TabIndex = 7
        Me._bookingIdLabel.Text = ResourceStringCache.GetString(2082113169)
        Me._bookingIdLabel.Visible = False
        '
        '_capacityLabel
        '
        Me._capacityLabel.AutoSize = True
        Me._capacityLabel.Location = New System.Drawing.Point(29, 1097)
        Me._capacityLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._capacityLabel.Name = "lblDaysNum"
        Me._capacityLabel.Size = New System.Drawing.Size(223, 32)
        Me._capacityLabel.TabIndex = 6
        Me._capacityLabel.Text = "lblDeysInProlong"
        Me._capacityLabel.Visible = False
        '
        '_todayLabel
        '
        Me._todayLabel.AutoSize = True
        Me._todayLabel.Location = New System.Drawing.Point(413, 1157)
        Me._todayLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me._todayLabel.Name = "lblCurrentDate"
        Me._todayLabel.Size = New System.Drawing.Size(127, 32)
        Me._todayLabel.TabIndex = 11
        Me._todayLabel.Text = "Label13"
        '
        'BookingForm
        '
        Me.AcceptButton = Me._saveButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2045, 1023)
        Me.Controls.Add(Me._todayLabel)
        Me.Controls.Add(Me._grossTotalLabel)
        Me.Controls.Add(Me._discountRateLabel)
        Me.Controls.Add(Me._roomCodeLabel)
        Me.Controls.Add(Me._bookingIdLabel)
        Me.Controls.Add(Me._capacityLabel)
        Me.Controls.Add(Me._mainTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Name = "frmPrijem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me._mainTabs.ResumeLayout(False)
        Me._roomsTab.ResumeLayout(False)
        Me._roomsTab.PerformLayout()
        Me._bookingsTab.ResumeLayout(False)
        Me._bookingsTab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _mainTabs As System.Windows.Forms.TabControl
    Friend WithEvents _roomsTab As System.Windows.Forms.TabPage
    Friend WithEvents _alertLabel As System.Windows.Forms.Label
    Friend WithEvents _plusChildButton As System.Windows.Forms.Button
    Friend WithEvents _plusAdultButton As System.Windows.Forms.Button
    Friend WithEvents _minusChildButton As System.Windows.Forms.Button
    Friend WithEvents _minusAdultButton As System.Windows.Forms.Button
    Friend WithEvents _adultCountBox As System.Windows.Forms.TextBox
    Friend WithEvents _childCountBox As System.Windows.Forms.TextBox
    Friend WithEvents _pickRoomButton As System.Windows.Forms.Button
    Friend WithEvents _pickGuestButton As System.Windows.Forms.Button
    Friend WithEvents _closeButton As System.Windows.Forms.Button
    Friend WithEvents _saveButton As System.Windows.Forms.Button
    Friend WithEvents _balanceBox As System.Windows.Forms.TextBox
    Friend WithEvents _balanceLabel As System.Windows.Forms.Label
    Friend WithEvents _paidBox As System.Windows.Forms.TextBox
    Friend WithEvents _paidLabel As System.Windows.Forms.Label
    Friend WithEvents _clientCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _clientLabel As System.Windows.Forms.Label
    Friend WithEvents _childrenLabel As System.Windows.Forms.Label
    Friend WithEvents _totalBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalLabel As System.Windows.Forms.Label
    Friend WithEvents _adultsLabel As System.Windows.Forms.Label
    Friend WithEvents _nightsBox As System.Windows.Forms.TextBox
    Friend WithEvents _nightsLabel As System.Windows.Forms.Label
    Friend WithEvents _arrivalLabel As System.Windows.Forms.Label
    Friend WithEvents _departurePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _departureLabel As System.Windows.Forms.Label
    Friend WithEvents _roomRateBox As System.Windows.Forms.TextBox
    Friend WithEvents _roomRateLabel As System.Windows.Forms.Label
    Friend WithEvents _roomDescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents _roomDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _roomNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _roomNumberLabel As System.Windows.Forms.Label
    Friend WithEvents _guestNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _guestNameLabel As System.Windows.Forms.Label
    Friend WithEvents _bookingNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _bookingNumberLabel As System.Windows.Forms.Label
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _bookingsTab As System.Windows.Forms.TabPage
    Friend WithEvents _checkOutPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _checkInPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _bookingsTitleLabel As System.Windows.Forms.Label
    Friend WithEvents _bookingsList As System.Windows.Forms.ListView
    Friend WithEvents _codeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _nameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _phoneColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _arrivalColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _departureColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _nightsColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _rateColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _adultsColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _totalColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _paidColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _balanceColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _roomTypeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents _arrivalPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _grossTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _discountRateLabel As System.Windows.Forms.Label
    Friend WithEvents _roomCodeLabel As System.Windows.Forms.Label
    Friend WithEvents _bookingIdLabel As System.Windows.Forms.Label
    Friend WithEvents _capacityLabel As System.Windows.Forms.Label
    Friend WithEvents _removeBookingButton As System.Windows.Forms.Button
    Friend WithEvents _editRecordButton As System.Windows.Forms.Button
    Friend WithEvents _todayLabel As System.Windows.Forms.Label
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
