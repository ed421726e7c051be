<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordManagerForm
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
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.DescriptionBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.AmountBox = New System.Windows.Forms.TextBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.CodeBox = New System.Windows.Forms.TextBox()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ListTab = New System.Windows.Forms.TabPage()
        Me.RecordList = New System.Windows.Forms.ListView()
        Me.IdColumn = New System.Windows.Forms.ColumnHeader()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.CodeColumn = New System.Windows.Forms.ColumnHeader()
        Me.AmountColumn = New System.Windows.Forms.ColumnHeader()
        Me.DescriptionColumn = New System.Windows.Forms.ColumnHeader()
        Me.ListTitleLabel = New System.Windows.Forms.Label()
        Me.MainTabs.SuspendLayout()
        Me.EntryTab.SuspendLayout()
        Me.ListTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.EntryTab)
        Me.MainTabs.Controls.Add(Me.ListTab)
        Me.MainTabs.Location = New System.Drawing.Point(40, 33)
        Me.MainTabs.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.MainTabs.Name = "TabControl1"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(1283, 749)
        Me.MainTabs.TabIndex = 0
        '
        'EntryTab
        '
        Me.EntryTab.Controls.Add(Me.ClearButton)
        Me.EntryTab.Controls.Add(Me.SaveButton)
        Me.EntryTab.Controls.Add(Me.DescriptionBox)
        Me.EntryTab.Controls.Add(Me.DescriptionLabel)
        Me.EntryTab.Controls.Add(Me.AmountBox)
        Me.EntryTab.Controls.Add(Me.AmountLabel)
        Me.EntryTab.Controls.Add(Me.CodeBox)
        Me.EntryTab.Controls.Add(Me.CodeLabel)
        Me.EntryTab.Controls.Add(Me.NameBox)
        Me.EntryTab.Controls.Add(Me.NameLabel)
        Me.EntryTab.Controls.Add(Me.TitleLabel)
        Me.EntryTab.Location = New System.Drawing.Point(10, 48)
        Me.EntryTab.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EntryTab.Name = "tab_input"
        Me.EntryTab.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.EntryTab.Size = New System.Drawing.Size(1263, 691)
        Me.EntryTab.TabIndex = 0
        Me.EntryTab.Text = "Pridaj najatia"
        Me.EntryTab.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(941, 568)
        Me.ClearButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ClearButton.Name = "btnbtnCancel2"
        Me.ClearButton.Size = New System.Drawing.Size(267, 74)
        Me.ClearButton.TabIndex = 69
        Me.ClearButton.Text = "Opusť"
        Me.ClearButton.UseVisualStyleBackColor = True
        AddHandler Me.ClearButton.Click, AddressOf Me.ClearInputs
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(659, 568)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.SaveButton.Name = "btnbtnSaveNew"
        Me.SaveButton.Size = New System.Drawing.Size(267, 74)
        Me.SaveButton.TabIndex = 68
        Me.SaveButton.Text = "&Pridaj"
        Me.SaveButton.UseVisualStyleBackColor = True
        AddHandler Me.SaveButton.Click, AddressOf Me.SaveRecord
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(453, 436)
        Me.DescriptionBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.DescriptionBox.Multiline = True
        Me.DescriptionBox.Name = "txtaktual"
        Me.DescriptionBox.Size = New System.Drawing.Size(191, 54)
        Me.DescriptionBox.TabIndex = 66
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(61, 444)
        Me.DescriptionLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DescriptionLabel.Name = "lblaktual"
        Me.DescriptionLabel.Size = New System.Drawing.Size(344, 38)
        Me.DescriptionLabel.TabIndex = 67
        Me.DescriptionLabel.Text = "Aktuálny počet kagárov:"
        '
        'AmountBox
        '
        Me.AmountBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBox.Location = New System.Drawing.Point(453, 336)
        Me.AmountBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.AmountBox.Multiline = True
        Me.AmountBox.Name = "txtodpochil"
        Me.AmountBox.Size = New System.Drawing.Size(191, 54)
        Me.AmountBox.TabIndex = 64
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(61, 343)
        Me.AmountLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.AmountLabel.Name = "lblodpochil"
        Me.AmountLabel.Size = New System.Drawing.Size(182, 38)
        Me.AmountLabel.TabIndex = 65
        Me.AmountLabel.Text = "Odpochylené"
        '
        'CodeBox
        '
        Me.CodeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBox.Location = New System.Drawing.Point(453, 238)
        Me.CodeBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.CodeBox.Multiline = True
        Me.CodeBox.Name = "txtkagary1"
        Me.CodeBox.Size = New System.Drawing.Size(447, 54)
        Me.CodeBox.TabIndex = 62
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(61, 246)
        Me.CodeLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.CodeLabel.Name = "lblkagary1"
        Me.CodeLabel.Size = New System.Drawing.Size(186, 38)
        Me.CodeLabel.TabIndex = 63
        Me.CodeLabel.Text = "Počet kagárov"
        '
        'NameBox
        '
        Me.NameBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(453, 143)
        Me.NameBox.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.NameBox.Multiline = True
        Me.NameBox.Name = "txtmesiac"
        Me.NameBox.Size = New System.Drawing.Size(191, 54)
        Me.NameBox.TabIndex = 60
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(61, 150)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.NameLabel.Name = "lblmesiac"
        Me.NameLabel.Size = New System.Drawing.Size(229, 38)
        Me.NameLabel.TabIndex = 61
        Me.NameLabel.Text = "Mesiac najatia"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(51, 52)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TitleLabel.Name = "lblOddelenie"
        Me.TitleLabel.Size = New System.Drawing.Size(271, 55)
        Me.TitleLabel.TabIndex = 59
        Me.TitleLabel.Text = "Pridaj najatia"
        '
        'ListTab
        '
        Me.ListTab.Controls.Add(Me.RecordList)
        Me.ListTab.Controls.Add(Me.ListTitleLabel)
        Me.ListTab.Location = New System.Drawing.Point(10, 48)
        Me.ListTab.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ListTab.Name = "tab_list"
        Me.ListTab.Padding = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.ListTab.Size = New System.Drawing.Size(1263, 691)
        Me.ListTab.TabIndex = 1
        Me.ListTab.Text = "Zoznam najatí"
        Me.ListTab.UseVisualStyleBackColor = True
        '
        'RecordList
        '
        Me.RecordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IdColumn, Me.NameColumn, Me.CodeColumn, Me.AmountColumn, Me.DescriptionColumn})
        Me.RecordList.FullRowSelect = True
        Me.RecordList.GridLines = True
        Me.RecordList.HideSelection = False
        Me.RecordList.Location = New System.Drawing.Point(61, 131)
        Me.RecordList.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.RecordList.Name = "lvHires"
        Me.RecordList.Size = New System.Drawing.Size(1137, 500)
        Me.RecordList.TabIndex = 61
        Me.RecordList.UseCompatibleStateImageBehavior = False
        Me.RecordList.View = System.Windows.Forms.View.Details
        AddHandler Me.RecordList.SelectedIndexChanged, AddressOf Me.OnSelectionChanged
        AddHandler Me.RecordList.DoubleClick, AddressOf Me.EditSelectedRecord
        '
        'IdColumn
        '
        Me.IdColumn.Text = "id"
        Me.IdColumn.Width = 30
        '
        'NameColumn
        '
        Me.NameColumn.Text = "Mesiac najatia"
        Me.NameColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NameColumn.Width = 80
        '
        'CodeColumn
        '
        Me.CodeColumn.Text = "Počet kagárov"
        Me.CodeColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CodeColumn.Width = 130
        '
        'AmountColumn
        '
        Me.AmountColumn.Text = "Odpochylené"
        Me.AmountColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AmountColumn.Width = 80
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.Text = "Aktuálny počet"
        Me.DescriptionColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DescriptionColumn.Width = 100
        '
        'ListTitleLabel
        '
        Me.ListTitleLabel.AutoSize = True
        Me.ListTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListTitleLabel.Location = New System.Drawing.Point(51, 52)
        Me.ListTitleLabel.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ListTitleLabel.Name = "lblZoznamPonuk"
        Me.ListTitleLabel.Size = New System.Drawing.Size(249, 55)
        Me.ListTitleLabel.TabIndex = 60
        Me.ListTitleLabel.Text = "Zoznam najatí"
        '
        'RecordManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1371, 820)
        Me.Controls.Add(Me.MainTabs)
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Name = "Hires"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Najatia"
        AddHandler Load, AddressOf Me.OnFormLoad
        Me.MainTabs.ResumeLayout(False)
        Me.EntryTab.ResumeLayout(False)
        Me.EntryTab.PerformLayout()
        Me.ListTab.ResumeLayout(False)
        Me.ListTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend MainTabs As System.Windows.Forms.TabControl
    Friend EntryTab As System.Windows.Forms.TabPage
    Friend ListTab As System.Windows.Forms.TabPage
    Friend TitleLabel As System.Windows.Forms.Label
    Friend NameBox As System.Windows.Forms.TextBox
    Friend NameLabel As System.Windows.Forms.Label
    Friend CodeBox As System.Windows.Forms.TextBox
    Friend CodeLabel As System.Windows.Forms.Label
    Friend DescriptionBox As System.Windows.Forms.TextBox
    Friend DescriptionLabel As System.Windows.Forms.Label
    Friend AmountBox As System.Windows.Forms.TextBox
    Friend AmountLabel As System.Windows.Forms.Label
    Friend ListTitleLabel As System.Windows.Forms.Label
    Friend RecordList As System.Windows.Forms.ListView
    Friend NameColumn As System.Windows.Forms.ColumnHeader
    Friend CodeColumn As System.Windows.Forms.ColumnHeader
    Friend AmountColumn As System.Windows.Forms.ColumnHeader
    Friend DescriptionColumn As System.Windows.Forms.ColumnHeader
    Friend ClearButton As System.Windows.Forms.Button
    Friend SaveButton As System.Windows.Forms.Button
    Friend IdColumn As System.Windows.Forms.ColumnHeader
End Class
