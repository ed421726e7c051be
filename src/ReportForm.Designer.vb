<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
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
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
        AddHandler Me.Load, AddressOf Me.OnFormLoad
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.ReportList = New System.Windows.Forms.ListView
        Me.IdColumn = New System.Windows.Forms.ColumnHeader
        Me.NameColumn = New System.Windows.Forms.ColumnHeader
        Me.CodeColumn = New System.Windows.Forms.ColumnHeader
        Me.QuantityColumn = New System.Windows.Forms.ColumnHeader
        Me.PriceColumn = New System.Windows.Forms.ColumnHeader
        Me.UnitColumn = New System.Windows.Forms.ColumnHeader
        Me.StartDateColumn = New System.Windows.Forms.ColumnHeader
        Me.EndDateColumn = New System.Windows.Forms.ColumnHeader
        Me.TotalColumn = New System.Windows.Forms.ColumnHeader
        Me.StatusColumn = New System.Windows.Forms.ColumnHeader
        Me.NoteColumn = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(123, 479)
        Me.EndDatePicker.Name = ("EndDatePicker")
        Me.EndDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.EndDatePicker.TabIndex = 45
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(23, 479)
        Me.StartDatePicker.Name = ("StartDatePicker")
        Me.StartDatePicker.Size = New System.Drawing.Size(94, 20)
        Me.StartDatePicker.TabIndex = 44
        '
        'ReportList
        '
        Me.ReportList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IdColumn, Me.NameColumn, Me.CodeColumn, Me.QuantityColumn, Me.PriceColumn, Me.UnitColumn, Me.StartDateColumn, Me.EndDateColumn, Me.TotalColumn, Me.StatusColumn, Me.NoteColumn})
        Me.ReportList.FullRowSelect = True
        Me.ReportList.GridLines = True
        Me.ReportList.Location = New System.Drawing.Point(12, 21)
        Me.ReportList.Name = ("ReportList")
        Me.ReportList.Size = New System.Drawing.Size(801, 349)
        Me.ReportList.TabIndex = 46
        Me.ReportList.UseCompatibleStateImageBehavior = False
        Me.ReportList.View = System.Windows.Forms.View.Details
        '
        'IdColumn
        '
        Me.IdColumn.Text = ("ID")
        Me.IdColumn.Width = 100
        '
        'NameColumn
        '
        Me.NameColumn.Text = "Naziv izvoda"
        Me.NameColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NameColumn.Width = 200
        '
        'CodeColumn
        '
        Me.CodeColumn.Text = "Iznos"
        Me.CodeColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QuantityColumn
        '
        Me.QuantityColumn.Text = "Broj fiskalnog računa"
        Me.QuantityColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.QuantityColumn.Width = 100
        '
        'PriceColumn
        '
        Me.PriceColumn.Text = "Broj izvoda"
        Me.PriceColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PriceColumn.Width = 100
        '
        'UnitColumn
        '
        Me.UnitColumn.Text = "Iznos dana"
        Me.UnitColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UnitColumn.Width = 80
        '
        'StartDateColumn
        '
        Me.StartDateColumn.Text = "Valuta"
        Me.StartDateColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EndDateColumn
        '
        Me.EndDateColumn.Text = "Kurs"
        Me.EndDateColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalColumn
        '
        Me.TotalColumn.Text = "Iznos koji podlježe obaveznom osiguranju"
        Me.TotalColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalColumn.Width = 120
        '
        'StatusColumn
        '
        Me.StatusColumn.Text = ResourceStringCache.GetString(2082114631)
        Me.StatusColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusColumn.Width = 80
        '
        'NoteColumn
        '
        Me.NoteColumn.Text = "Procenti"
        Me.NoteColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NoteColumn.Width = 80
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 387)
        Me.Controls.Add(Me.ReportList)
        Me.Controls.Add(Me.EndDatePicker)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Name = ("ReportForm")
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ("Platne stavke")
        Me.ResumeLayout(False)

    End Sub
    Friend EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend ReportList As System.Windows.Forms.ListView
    Friend IdColumn As System.Windows.Forms.ColumnHeader
    Friend NameColumn As System.Windows.Forms.ColumnHeader
    Friend CodeColumn As System.Windows.Forms.ColumnHeader
    Friend QuantityColumn As System.Windows.Forms.ColumnHeader
    Friend PriceColumn As System.Windows.Forms.ColumnHeader
    Friend UnitColumn As System.Windows.Forms.ColumnHeader
    Friend StartDateColumn As System.Windows.Forms.ColumnHeader
    Friend EndDateColumn As System.Windows.Forms.ColumnHeader
    Friend TotalColumn As System.Windows.Forms.ColumnHeader
    Friend StatusColumn As System.Windows.Forms.ColumnHeader
    Friend NoteColumn As System.Windows.Forms.ColumnHeader
End Class
