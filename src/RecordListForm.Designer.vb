<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordListForm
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
    Friend ItemList As System.Windows.Forms.ListView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container = Nothing

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ItemList = New System.Windows.Forms.ListView()
        AddHandler Load, AddressOf Me.LoadItems
        Me.ItemColumn1 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn2 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn3 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn4 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn5 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn6 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn7 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn8 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn9 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn10 = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumn11 = New System.Windows.Forms.ColumnHeader()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        '
        'ItemList
        '
        Me.ItemList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ItemColumn1, Me.ItemColumn2, Me.ItemColumn3, Me.ItemColumn4, Me.ItemColumn5, Me.ItemColumn6, Me.ItemColumn7, Me.ItemColumn8, Me.ItemColumn9, Me.ItemColumn10, Me.ItemColumn11})
        Me.ItemList.FullRowSelect = True
        Me.ItemList.GridLines = True
        Me.ItemList.Location = New System.Drawing.Point(12, 12)
        Me.ItemList.Name = "ListView1"
        Me.ItemList.Size = New System.Drawing.Size(801, 349)
        Me.ItemList.TabIndex = 2
        Me.ItemList.UseCompatibleStateImageBehavior = False
        Me.ItemList.View = System.Windows.Forms.View.Details
        '
        'ItemColumn1
        '
        Me.ItemColumn1.Text = "Číslo faktúry"
        Me.ItemColumn1.Width = 100
        '
        'ItemColumn2
        '
        Me.ItemColumn2.Text = "Zákazník"
        Me.ItemColumn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn2.Width = 200
        '
        'ItemColumn3
        '
        Me.ItemColumn3.Text = "Kagár"
        Me.ItemColumn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemColumn4
        '
        Me.ItemColumn4.Text = "Počet Kagárov"
        Me.ItemColumn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn4.Width = 100
        '
        'ItemColumn5
        '
        Me.ItemColumn5.Text = "Kagár od"
        Me.ItemColumn5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn5.Width = 100
        '
        'ItemColumn6
        '
        Me.ItemColumn6.Text = "Kagár do"
        Me.ItemColumn6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn6.Width = 80
        '
        'ItemColumn7
        '
        Me.ItemColumn7.Text = "Dní"
        Me.ItemColumn7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemColumn8
        '
        Me.ItemColumn8.Text = "Jedn. Cena"
        Me.ItemColumn8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemColumn9
        '
        Me.ItemColumn9.Text = "Celkové náklady"
        Me.ItemColumn9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn9.Width = 120
        '
        'ItemColumn10
        '
        Me.ItemColumn10.Text = "Zvolený Obal"
        Me.ItemColumn10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn10.Width = 80
        '
        'ItemColumn11
        '
        Me.ItemColumn11.Text = "Zisky"
        Me.ItemColumn11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumn11.Width = 80
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(118, 422)
        Me.EndDatePicker.Name = "DateTimePicker2"
        Me.EndDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.EndDatePicker.TabIndex = 43
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(18, 422)
        Me.StartDatePicker.Name = "DateTimePicker1"
        Me.StartDatePicker.Size = New System.Drawing.Size(94, 20)
        Me.StartDatePicker.TabIndex = 42
        '
        'RecordListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 380)
        Me.Controls.Add(Me.EndDatePicker)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Controls.Add(Me.ItemList)
        Me.Name = "SaleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Predaje tovaru"
        Me.ResumeLayout(False)

    End Sub
    Friend ItemColumn1 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn2 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn3 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn4 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn5 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn6 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn7 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn8 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn9 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn10 As System.Windows.Forms.ColumnHeader
    Friend ItemColumn11 As System.Windows.Forms.ColumnHeader
    Friend EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend StartDatePicker As System.Windows.Forms.DateTimePicker
End Class
