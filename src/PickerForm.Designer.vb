<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PickerForm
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
        Me.SelectionList = New System.Windows.Forms.ListView
        AddHandler Me.Load, AddressOf Me.OnFormLoad
        AddHandler Me.SelectionList.DoubleClick, AddressOf Me.OnListDoubleClick
        Me.IdColumn = New System.Windows.Forms.ColumnHeader
        Me.DescriptionColumn = New System.Windows.Forms.ColumnHeader
        Me.DetailsColumn = New System.Windows.Forms.ColumnHeader
        Me.TotalColumn = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'SelectionList
        '
        Me.SelectionList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IdColumn, Me.DescriptionColumn, Me.DetailsColumn, Me.TotalColumn})
        Me.SelectionList.FullRowSelect = True
        Me.SelectionList.GridLines = True
        Me.SelectionList.Location = New System.Drawing.Point(12, 22)
        Me.SelectionList.Name = ("SelectionList")
        Me.SelectionList.Size = New System.Drawing.Size(459, 211)
        Me.SelectionList.TabIndex = 60
        Me.SelectionList.UseCompatibleStateImageBehavior = False
        Me.SelectionList.View = System.Windows.Forms.View.Details
        '
        'IdColumn
        '
        Me.IdColumn.Text = "Id"
        Me.IdColumn.Width = 40
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.Text = "Naziv izvoda"
        Me.DescriptionColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DescriptionColumn.Width = 150
        '
        'DetailsColumn
        '
        Me.DetailsColumn.Text = "Iznos procenata"
        Me.DetailsColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DetailsColumn.Width = 150
        '
        'TotalColumn
        '
        Me.TotalColumn.Text = ("Broj naloga za isp.")
        Me.TotalColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalColumn.Width = 110
        '
        'PickerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 257)
        Me.Controls.Add(Me.SelectionList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = ("PickerForm")
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ("Izvodi")
        Me.ResumeLayout(False)

    End Sub
    Friend SelectionList As System.Windows.Forms.ListView
    Friend IdColumn As System.Windows.Forms.ColumnHeader
    Friend DescriptionColumn As System.Windows.Forms.ColumnHeader
    Friend DetailsColumn As System.Windows.Forms.ColumnHeader
    Friend TotalColumn As System.Windows.Forms.ColumnHeader
End Class
