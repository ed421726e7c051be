<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryForm2
    Inherits System.Windows.Forms.Form

    'Form reference override z Dispose to clean up the modul seznam.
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

    'Vyžadováno Návrhářem Windows Forms
    Private components As System.ComponentModel.Container = Nothing

    'Poznámka: následující procedura je vyžadována modulem Návrháře Windows Forms.
    'Je možné ji upravit pomocí modulu Návrháře Windows Forms.  
    'Neupravovat pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.EntryTab = New System.Windows.Forms.TabPage()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SubjectBox = New System.Windows.Forms.TextBox()
        Me.SubjectLabel = New System.Windows.Forms.Label()
        Me.ChoiceCombo = New System.Windows.Forms.ComboBox()
        Me.ChoiceLabel = New System.Windows.Forms.Label()
        Me.ReceiverBox = New System.Windows.Forms.TextBox()
        Me.ReceiverLabel = New System.Windows.Forms.Label()
        Me.InspectorBox = New System.Windows.Forms.TextBox()
        Me.InspectorLabel = New System.Windows.Forms.Label()
        Me.InspectedIdBox = New System.Windows.Forms.TextBox()
        Me.InspectedIdLabel = New System.Windows.Forms.Label()
        Me.EducationBox = New System.Windows.Forms.TextBox()
        Me.EducationLabel = New System.Windows.Forms.Label()
        Me.InspectedBox = New System.Windows.Forms.TextBox()
        Me.InspectedLabel = New System.Windows.Forms.Label()
        Me.ListTab = New System.Windows.Forms.TabPage()
        Me.RecordsView = New System.Windows.Forms.ListView()
        Me.ListTitleLabel = New System.Windows.Forms.Label()
        Me.RecordColumnOne = New System.Windows.Forms.ColumnHeader()
        Me.RecordColumnTwo = New System.Windows.Forms.ColumnHeader()
        Me.RecordColumnThree = New System.Windows.Forms.ColumnHeader()
        Me.RecordColumnFour = New System.Windows.Forms.ColumnHeader()
        Me.RecordColumnFive = New System.Windows.Forms.ColumnHeader()
        Me.RecordColumnSix = New System.Windows.Forms.ColumnHeader()
        Me.RecordColumnSeven = New System.Windows.Forms.ColumnHeader()
        Me.MainTabs.SuspendLayout()
        Me.EntryTab.SuspendLayout()
        Me.ListTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.EntryTab)
        Me.MainTabs.Controls.Add(Me.ListTab)
        Me.MainTabs.Location = New System.Drawing.Point(10, 13)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(679, 381)
        Me.MainTabs.TabIndex = 0
        '
        'EntryTab
        '
        Me.EntryTab.Controls.Add(Me.ClearButton)
        Me.EntryTab.Controls.Add(Me.SaveButton)
        Me.EntryTab.Controls.Add(Me.TitleLabel)
        Me.EntryTab.Controls.Add(Me.SubjectBox)
        Me.EntryTab.Controls.Add(Me.SubjectLabel)
        Me.EntryTab.Controls.Add(Me.ChoiceCombo)
        Me.EntryTab.Controls.Add(Me.ChoiceLabel)
        Me.EntryTab.Controls.Add(Me.ReceiverBox)
        Me.EntryTab.Controls.Add(Me.ReceiverLabel)
        Me.EntryTab.Controls.Add(Me.InspectorBox)
        Me.EntryTab.Controls.Add(Me.InspectorLabel)
        Me.EntryTab.Controls.Add(Me.InspectedIdBox)
        Me.EntryTab.Controls.Add(Me.InspectedIdLabel)
        Me.EntryTab.Controls.Add(Me.EducationBox)
        Me.EntryTab.Controls.Add(Me.EducationLabel)
        Me.EntryTab.Controls.Add(Me.InspectedBox)
        Me.EntryTab.Controls.Add(Me.InspectedLabel)
        Me.EntryTab.Location = New System.Drawing.Point(4, 22)
        Me.EntryTab.Name = "EntryTab"
        Me.EntryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.EntryTab.Size = New System.Drawing.Size(671, 355)
        Me.EntryTab.TabIndex = 0
        Me.EntryTab.Text = "Zápis kontroly"
        Me.EntryTab.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(544, 301)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(100, 31)
        Me.ClearButton.TabIndex = 59
        Me.ClearButton.Text = "Hotovo"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(438, 301)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(100, 31)
        Me.SaveButton.TabIndex = 58
        Me.SaveButton.Text = "Uložit"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(20, 27)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(167, 24)
        Me.TitleLabel.TabIndex = 57
        Me.TitleLabel.Text = "Zápis kontroly"
        '
        'SubjectBox
        '
        Me.SubjectBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubjectBox.Location = New System.Drawing.Point(157, 250)
        Me.SubjectBox.Multiline = True
        Me.SubjectBox.Name = "SubjectBox"
        Me.SubjectBox.Size = New System.Drawing.Size(210, 25)
        Me.SubjectBox.TabIndex = 55
        '
        'SubjectLabel
        '
        Me.SubjectLabel.AutoSize = True
        Me.SubjectLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubjectLabel.Location = New System.Drawing.Point(40, 256)
        Me.SubjectLabel.Name = "SubjectLabel"
        Me.SubjectLabel.Size = New System.Drawing.Size(96, 16)
        Me.SubjectLabel.TabIndex = 56
        Me.SubjectLabel.Text = "Předmět kontroly"
        '
        'ChoiceCombo
        '
        Me.ChoiceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChoiceCombo.FormattingEnabled = True
        Me.ChoiceCombo.Items.AddRange(New Object() {"CZP", "DEP"})
        Me.ChoiceCombo.Location = New System.Drawing.Point(157, 223)
        Me.ChoiceCombo.Name = "ChoiceCombo"
        Me.ChoiceCombo.Size = New System.Drawing.Size(147, 21)
        Me.ChoiceCombo.TabIndex = 54
        '
        'ChoiceLabel
        '
        Me.ChoiceLabel.AutoSize = True
        Me.ChoiceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceLabel.Location = New System.Drawing.Point(40, 224)
        Me.ChoiceLabel.Name = "ChoiceLabel"
        Me.ChoiceLabel.Size = New System.Drawing.Size(53, 16)
        Me.ChoiceLabel.TabIndex = 53
        Me.ChoiceLabel.Text = "Oddělení"
        '
        'ReceiverBox
        '
        Me.ReceiverBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiverBox.Location = New System.Drawing.Point(157, 190)
        Me.ReceiverBox.Multiline = True
        Me.ReceiverBox.Name = "ReceiverBox"
        Me.ReceiverBox.Size = New System.Drawing.Size(210, 25)
        Me.ReceiverBox.TabIndex = 50
        '
        'ReceiverLabel
        '
        Me.ReceiverLabel.AutoSize = True
        Me.ReceiverLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiverLabel.Location = New System.Drawing.Point(40, 196)
        Me.ReceiverLabel.Name = "ReceiverLabel"
        Me.ReceiverLabel.Size = New System.Drawing.Size(104, 16)
        Me.ReceiverLabel.TabIndex = 51
        Me.ReceiverLabel.Text = "Přebírající předání"
        '
        'InspectorBox
        '
        Me.InspectorBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InspectorBox.Location = New System.Drawing.Point(157, 159)
        Me.InspectorBox.Multiline = True
        Me.InspectorBox.Name = "InspectorBox"
        Me.InspectorBox.Size = New System.Drawing.Size(210, 25)
        Me.InspectorBox.TabIndex = 48
        '
        'InspectorLabel
        '
        Me.InspectorLabel.AutoSize = True
        Me.InspectorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InspectorLabel.Location = New System.Drawing.Point(40, 165)
        Me.InspectorLabel.Name = "InspectorLabel"
        Me.InspectorLabel.Size = New System.Drawing.Size(59, 16)
        Me.InspectorLabel.TabIndex = 49
        Me.InspectorLabel.Text = "Kontrolor"
        '
        'InspectedIdBox
        '
        Me.InspectedIdBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InspectedIdBox.Location = New System.Drawing.Point(157, 128)
        Me.InspectedIdBox.Multiline = True
        Me.InspectedIdBox.Name = "InspectedIdBox"
        Me.InspectedIdBox.Size = New System.Drawing.Size(210, 25)
        Me.InspectedIdBox.TabIndex = 46
        '
        'InspectedIdLabel
        '
        Me.InspectedIdLabel.AutoSize = True
        Me.InspectedIdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InspectedIdLabel.Location = New System.Drawing.Point(40, 134)
        Me.InspectedIdLabel.Name = "InspectedIdLabel"
        Me.InspectedIdLabel.Size = New System.Drawing.Size(89, 16)
        Me.InspectedIdLabel.TabIndex = 47
        Me.InspectedIdLabel.Text = "ID kontrolovaného"
        '
        'EducationBox
        '
        Me.EducationBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EducationBox.Location = New System.Drawing.Point(157, 97)
        Me.EducationBox.Multiline = True
        Me.EducationBox.Name = "EducationBox"
        Me.EducationBox.Size = New System.Drawing.Size(210, 25)
        Me.EducationBox.TabIndex = 44
        '
        'EducationLabel
        '
        Me.EducationLabel.AutoSize = True
        Me.EducationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EducationLabel.Location = New System.Drawing.Point(40, 103)
        Me.EducationLabel.Name = "EducationLabel"
        Me.EducationLabel.Size = New System.Drawing.Size(73, 16)
        Me.EducationLabel.TabIndex = 45
        Me.EducationLabel.Text = "Vzdělání"
        '
        'InspectedBox
        '
        Me.InspectedBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InspectedBox.Location = New System.Drawing.Point(157, 66)
        Me.InspectedBox.Multiline = True
        Me.InspectedBox.Name = "InspectedBox"
        Me.InspectedBox.Size = New System.Drawing.Size(210, 25)
        Me.InspectedBox.TabIndex = 42
        '
        'InspectedLabel
        '
        Me.InspectedLabel.AutoSize = True
        Me.InspectedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InspectedLabel.Location = New System.Drawing.Point(40, 72)
        Me.InspectedLabel.Name = "InspectedLabel"
        Me.InspectedLabel.Size = New System.Drawing.Size(73, 16)
        Me.InspectedLabel.TabIndex = 43
        Me.InspectedLabel.Text = "Kontrolovaný"
        '
        'ListTab
        '
        Me.ListTab.Controls.Add(Me.RecordsView)
        Me.ListTab.Controls.Add(Me.ListTitleLabel)
        Me.ListTab.Location = New System.Drawing.Point(4, 22)
        Me.ListTab.Name = "ListTab"
        Me.ListTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ListTab.Size = New System.Drawing.Size(671, 355)
        Me.ListTab.TabIndex = 1
        Me.ListTab.Text = "Přehled kontrol"
        Me.ListTab.UseVisualStyleBackColor = True
        '
        'RecordsView
        '
        Me.RecordsView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.RecordColumnOne, Me.RecordColumnTwo, Me.RecordColumnThree, Me.RecordColumnFour, Me.RecordColumnFive, Me.RecordColumnSix, Me.RecordColumnSeven})
        Me.RecordsView.FullRowSelect = True
        Me.RecordsView.GridLines = True
        Me.RecordsView.Location = New System.Drawing.Point(24, 61)
        Me.RecordsView.Name = "RecordsView"
        Me.RecordsView.Size = New System.Drawing.Size(623, 241)
        Me.RecordsView.TabIndex = 59
        Me.RecordsView.UseCompatibleStateImageBehavior = False
        Me.RecordsView.View = System.Windows.Forms.View.Details
        '
        'ListTitleLabel
        '
        Me.ListTitleLabel.AutoSize = True
        Me.ListTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListTitleLabel.Location = New System.Drawing.Point(20, 27)
        Me.ListTitleLabel.Name = "ListTitleLabel"
        Me.ListTitleLabel.Size = New System.Drawing.Size(101, 24)
        Me.ListTitleLabel.TabIndex = 58
        Me.ListTitleLabel.Text = "Přehled kontrol"
        '
        'RecordColumnOne
        '
        Me.RecordColumnOne.Text = "Poř. číslo"
        '
        'RecordColumnTwo
        '
        Me.RecordColumnTwo.Text = "Kontrolovaný"
        Me.RecordColumnTwo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RecordColumnTwo.Width = 150
        '
        'RecordColumnThree
        '
        Me.RecordColumnThree.Text = "Příjmení"
        Me.RecordColumnThree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RecordColumnThree.Width = 150
        '
        'RecordColumnFour
        '
        Me.RecordColumnFour.Text = "Vzdělání"
        Me.RecordColumnFour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RecordColumnFour.Width = 150
        '
        'RecordColumnFive
        '
        Me.RecordColumnFive.Text = "Datum"
        Me.RecordColumnFive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RecordColumnFive.Width = 150
        '
        'RecordColumnSix
        '
        Me.RecordColumnSix.Text = "Stav"
        Me.RecordColumnSix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RecordColumnSix.Width = 100
        '
        'RecordColumnSeven
        '
        Me.RecordColumnSeven.Text = "Kontrolor"
        Me.RecordColumnSeven.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RecordColumnSeven.Width = 80
        '
        'EntryForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 408)
        Me.Controls.Add(Me.MainTabs)
        Me.Name = "EntryForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Záznam kontroly"
        Me.MainTabs.ResumeLayout(False)
        Me.EntryTab.ResumeLayout(False)
        Me.EntryTab.PerformLayout()
        Me.ListTab.ResumeLayout(False)
        Me.ListTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents EntryTab As System.Windows.Forms.TabPage
    Friend WithEvents ListTab As System.Windows.Forms.TabPage
    Friend WithEvents EducationBox As System.Windows.Forms.TextBox
    Friend WithEvents EducationLabel As System.Windows.Forms.Label
    Friend WithEvents InspectedBox As System.Windows.Forms.TextBox
    Friend WithEvents InspectedLabel As System.Windows.Forms.Label
    Friend WithEvents InspectedIdBox As System.Windows.Forms.TextBox
    Friend WithEvents InspectedIdLabel As System.Windows.Forms.Label
    Friend WithEvents SubjectBox As System.Windows.Forms.TextBox
    Friend WithEvents SubjectLabel As System.Windows.Forms.Label
    Friend WithEvents ChoiceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ChoiceLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiverBox As System.Windows.Forms.TextBox
    Friend WithEvents ReceiverLabel As System.Windows.Forms.Label
    Friend WithEvents InspectorBox As System.Windows.Forms.TextBox
    Friend WithEvents InspectorLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ListTitleLabel As System.Windows.Forms.Label
    Friend WithEvents RecordsView As System.Windows.Forms.ListView
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents RecordColumnOne As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordColumnTwo As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordColumnThree As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordColumnFour As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordColumnFive As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordColumnSix As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecordColumnSeven As System.Windows.Forms.ColumnHeader
End Class
