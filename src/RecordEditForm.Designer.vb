<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordEditForm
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
        Me.RecordList = New System.Windows.Forms.ListView
        AddHandler Me.Load, AddressOf Me.OnFormLoad
        AddHandler Me.RecordList.DoubleClick, AddressOf Me.EditSelectedRecord
        Me.IdColumn = New System.Windows.Forms.ColumnHeader
        Me.NameColumn = New System.Windows.Forms.ColumnHeader
        Me.AmountColumn = New System.Windows.Forms.ColumnHeader
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.AmountBox = New System.Windows.Forms.TextBox
        AddHandler Me.AmountBox.KeyPress, AddressOf Me.OnAmountKeyPress
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.SaveButton = New System.Windows.Forms.Button
        AddHandler Me.SaveButton.Click, AddressOf Me.OnSaveClick
        Me.CancelButton = New System.Windows.Forms.Button
        AddHandler Me.CancelButton.Click, AddressOf Me.OnCancelClick
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'RecordList
        '
        Me.RecordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IdColumn, Me.NameColumn, Me.AmountColumn})
        Me.RecordList.FullRowSelect = True
        Me.RecordList.GridLines = True
        Me.RecordList.Location = New System.Drawing.Point(305, 59)
        Me.RecordList.Name = ("ListView1")
        Me.RecordList.Size = New System.Drawing.Size(201, 159)
        Me.RecordList.TabIndex = 0
        Me.RecordList.UseCompatibleStateImageBehavior = False
        Me.RecordList.View = System.Windows.Forms.View.Details
        '
        'IdColumn
        '
        Me.IdColumn.Text = ("Id")
        Me.IdColumn.Width = 30
        '
        'NameColumn
        '
        Me.NameColumn.Text = ("Datum")
        Me.NameColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NameColumn.Width = 100
        '
        'AmountColumn
        '
        Me.AmountColumn.Text = ("Uplata")
        Me.AmountColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NameBox
        '
        Me.NameBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NameBox.Font = New System.Drawing.Font(("Arial"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(138, 85)
        Me.NameBox.Multiline = True
        Me.NameBox.Name = ("NameBox")
        Me.NameBox.ReadOnly = True
        Me.NameBox.Size = New System.Drawing.Size(146, 25)
        Me.NameBox.TabIndex = 76
        Me.NameBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font(("Arial"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(12, 90)
        Me.NameLabel.Name = ("NameLabel")
        Me.NameLabel.Size = New System.Drawing.Size(95, 16)
        Me.NameLabel.TabIndex = 77
        Me.NameLabel.Text = ("Naziv izvoda")
        '
        'AmountBox
        '
        Me.AmountBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AmountBox.Font = New System.Drawing.Font(("Arial"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBox.Location = New System.Drawing.Point(138, 116)
        Me.AmountBox.Multiline = True
        Me.AmountBox.Name = ("AmountBox")
        Me.AmountBox.ReadOnly = True
        Me.AmountBox.Size = New System.Drawing.Size(66, 25)
        Me.AmountBox.TabIndex = 78
        Me.AmountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Font = New System.Drawing.Font(("Arial"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(12, 121)
        Me.AmountLabel.Name = ("AmountLabel")
        Me.AmountLabel.Size = New System.Drawing.Size(115, 16)
        Me.AmountLabel.TabIndex = 79
        Me.AmountLabel.Text = ("Broj naloga za isp.")
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(108, 174)
        Me.SaveButton.Name = ("SaveButton")
        Me.SaveButton.Size = New System.Drawing.Size(85, 29)
        Me.SaveButton.TabIndex = 80
        Me.SaveButton.Text = ("Dodaj")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(199, 174)
        Me.CancelButton.Name = ("CancelButton")
        Me.CancelButton.Size = New System.Drawing.Size(85, 29)
        Me.CancelButton.TabIndex = 81
        Me.CancelButton.Text = ("Otkaži")
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font(("Arial"), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 21)
        Me.TitleLabel.Name = ("TitleLabel")
        Me.TitleLabel.Size = New System.Drawing.Size(101, 24)
        Me.TitleLabel.TabIndex = 82
        Me.TitleLabel.Text = ("Izvodi banke")
        '
        'RecordEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 237)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.AmountBox)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.RecordList)
        Me.Name = ("RecordEditForm")
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend RecordList As System.Windows.Forms.ListView
    Friend NameBox As System.Windows.Forms.TextBox
    Friend NameLabel As System.Windows.Forms.Label
    Friend AmountBox As System.Windows.Forms.TextBox
    Friend AmountLabel As System.Windows.Forms.Label
    Friend IdColumn As System.Windows.Forms.ColumnHeader
    Friend NameColumn As System.Windows.Forms.ColumnHeader
    Friend AmountColumn As System.Windows.Forms.ColumnHeader
    Friend SaveButton As System.Windows.Forms.Button
    Friend CancelButton As System.Windows.Forms.Button
    Friend TitleLabel As System.Windows.Forms.Label
End Class
