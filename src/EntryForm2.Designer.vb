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
        Me.Row6Box = New System.Windows.Forms.TextBox()
        Me.Row6Label = New System.Windows.Forms.Label()
        Me.ChoiceCombo = New System.Windows.Forms.ComboBox()
        Me.ChoiceLabel = New System.Windows.Forms.Label()
        Me.Row5Box = New System.Windows.Forms.TextBox()
        Me.Row5Label = New System.Windows.Forms.Label()
        Me.Row4Box = New System.Windows.Forms.TextBox()
        Me.Row4Label = New System.Windows.Forms.Label()
        Me.Row3Box = New System.Windows.Forms.TextBox()
        Me.Row3Label = New System.Windows.Forms.Label()
        Me.Row2Box = New System.Windows.Forms.TextBox()
        Me.Row2Label = New System.Windows.Forms.Label()
        Me.Row1Box = New System.Windows.Forms.TextBox()
        Me.Row1Label = New System.Windows.Forms.Label()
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
        Me.EntryTab.Controls.Add(Me.Row6Box)
        Me.EntryTab.Controls.Add(Me.Row6Label)
        Me.EntryTab.Controls.Add(Me.ChoiceCombo)
        Me.EntryTab.Controls.Add(Me.ChoiceLabel)
        Me.EntryTab.Controls.Add(Me.Row5Box)
        Me.EntryTab.Controls.Add(Me.Row5Label)
        Me.EntryTab.Controls.Add(Me.Row4Box)
        Me.EntryTab.Controls.Add(Me.Row4Label)
        Me.EntryTab.Controls.Add(Me.Row3Box)
        Me.EntryTab.Controls.Add(Me.Row3Label)
        Me.EntryTab.Controls.Add(Me.Row2Box)
        Me.EntryTab.Controls.Add(Me.Row2Label)
        Me.EntryTab.Controls.Add(Me.Row1Box)
        Me.EntryTab.Controls.Add(Me.Row1Label)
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
        'Row6Box
        '
        Me.Row6Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row6Box.Location = New System.Drawing.Point(157, 250)
        Me.Row6Box.Multiline = True
        Me.Row6Box.Name = "Row6Box"
        Me.Row6Box.Size = New System.Drawing.Size(210, 25)
        Me.Row6Box.TabIndex = 55
        '
        'Row6Label
        '
        Me.Row6Label.AutoSize = True
        Me.Row6Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row6Label.Location = New System.Drawing.Point(40, 256)
        Me.Row6Label.Name = "Row6Label"
        Me.Row6Label.Size = New System.Drawing.Size(96, 16)
        Me.Row6Label.TabIndex = 56
        Me.Row6Label.Text = "Předmět kontroly"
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
        'Row5Box
        '
        Me.Row5Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row5Box.Location = New System.Drawing.Point(157, 190)
        Me.Row5Box.Multiline = True
        Me.Row5Box.Name = "Row5Box"
        Me.Row5Box.Size = New System.Drawing.Size(210, 25)
        Me.Row5Box.TabIndex = 50
        '
        'Row5Label
        '
        Me.Row5Label.AutoSize = True
        Me.Row5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row5Label.Location = New System.Drawing.Point(40, 196)
        Me.Row5Label.Name = "Row5Label"
        Me.Row5Label.Size = New System.Drawing.Size(104, 16)
        Me.Row5Label.TabIndex = 51
        Me.Row5Label.Text = "Přebírající předání"
        '
        'Row4Box
        '
        Me.Row4Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row4Box.Location = New System.Drawing.Point(157, 159)
        Me.Row4Box.Multiline = True
        Me.Row4Box.Name = "Row4Box"
        Me.Row4Box.Size = New System.Drawing.Size(210, 25)
        Me.Row4Box.TabIndex = 48
        '
        'Row4Label
        '
        Me.Row4Label.AutoSize = True
        Me.Row4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row4Label.Location = New System.Drawing.Point(40, 165)
        Me.Row4Label.Name = "Row4Label"
        Me.Row4Label.Size = New System.Drawing.Size(59, 16)
        Me.Row4Label.TabIndex = 49
        Me.Row4Label.Text = "Kontrolor"
        '
        'Row3Box
        '
        Me.Row3Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row3Box.Location = New System.Drawing.Point(157, 128)
        Me.Row3Box.Multiline = True
        Me.Row3Box.Name = "Row3Box"
        Me.Row3Box.Size = New System.Drawing.Size(210, 25)
        Me.Row3Box.TabIndex = 46
        '
        'Row3Label
        '
        Me.Row3Label.AutoSize = True
        Me.Row3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row3Label.Location = New System.Drawing.Point(40, 134)
        Me.Row3Label.Name = "Row3Label"
        Me.Row3Label.Size = New System.Drawing.Size(89, 16)
        Me.Row3Label.TabIndex = 47
        Me.Row3Label.Text = "ID kontrolovaného"
        '
        'Row2Box
        '
        Me.Row2Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row2Box.Location = New System.Drawing.Point(157, 97)
        Me.Row2Box.Multiline = True
        Me.Row2Box.Name = "Row2Box"
        Me.Row2Box.Size = New System.Drawing.Size(210, 25)
        Me.Row2Box.TabIndex = 44
        '
        'Row2Label
        '
        Me.Row2Label.AutoSize = True
        Me.Row2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row2Label.Location = New System.Drawing.Point(40, 103)
        Me.Row2Label.Name = "Row2Label"
        Me.Row2Label.Size = New System.Drawing.Size(73, 16)
        Me.Row2Label.TabIndex = 45
        Me.Row2Label.Text = "Vzdělání"
        '
        'Row1Box
        '
        Me.Row1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row1Box.Location = New System.Drawing.Point(157, 66)
        Me.Row1Box.Multiline = True
        Me.Row1Box.Name = "Row1Box"
        Me.Row1Box.Size = New System.Drawing.Size(210, 25)
        Me.Row1Box.TabIndex = 42
        '
        'Row1Label
        '
        Me.Row1Label.AutoSize = True
        Me.Row1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row1Label.Location = New System.Drawing.Point(40, 72)
        Me.Row1Label.Name = "Row1Label"
        Me.Row1Label.Size = New System.Drawing.Size(73, 16)
        Me.Row1Label.TabIndex = 43
        Me.Row1Label.Text = "Kontrolovaný"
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
    Friend WithEvents Row2Box As System.Windows.Forms.TextBox
    Friend WithEvents Row2Label As System.Windows.Forms.Label
    Friend WithEvents Row1Box As System.Windows.Forms.TextBox
    Friend WithEvents Row1Label As System.Windows.Forms.Label
    Friend WithEvents Row3Box As System.Windows.Forms.TextBox
    Friend WithEvents Row3Label As System.Windows.Forms.Label
    Friend WithEvents Row6Box As System.Windows.Forms.TextBox
    Friend WithEvents Row6Label As System.Windows.Forms.Label
    Friend WithEvents ChoiceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ChoiceLabel As System.Windows.Forms.Label
    Friend WithEvents Row5Box As System.Windows.Forms.TextBox
    Friend WithEvents Row5Label As System.Windows.Forms.Label
    Friend WithEvents Row4Box As System.Windows.Forms.TextBox
    Friend WithEvents Row4Label As System.Windows.Forms.Label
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
