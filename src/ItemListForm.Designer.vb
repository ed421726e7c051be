<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemListForm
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
        Me.ItemListView = New System.Windows.Forms.ListView()
        Me.ItemColumnOne = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumnTwo = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumnThree = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumnFour = New System.Windows.Forms.ColumnHeader()
        Me.ItemColumnFive = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'ItemListView
        '
        Me.ItemListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ItemColumnOne, Me.ItemColumnTwo, Me.ItemColumnThree, Me.ItemColumnFour, Me.ItemColumnFive})
        Me.ItemListView.FullRowSelect = True
        Me.ItemListView.GridLines = True
        Me.ItemListView.Location = New System.Drawing.Point(12, 24)
        Me.ItemListView.Name = "ItemListView"
        Me.ItemListView.Size = New System.Drawing.Size(526, 212)
        Me.ItemListView.TabIndex = 62
        Me.ItemListView.UseCompatibleStateImageBehavior = False
        Me.ItemListView.View = System.Windows.Forms.View.Details
        '
        'ItemColumnOne
        '
        Me.ItemColumnOne.Text = "ID"
        Me.ItemColumnOne.Width = 85
        '
        'ItemColumnTwo
        '
        Me.ItemColumnTwo.Text = "Jméno"
        Me.ItemColumnTwo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumnTwo.Width = 150
        '
        'ItemColumnThree
        '
        Me.ItemColumnThree.Text = "Kontroly"
        Me.ItemColumnThree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumnThree.Width = 80
        '
        'ItemColumnFour
        '
        Me.ItemColumnFour.Text = "Vymezení kontoly"
        Me.ItemColumnFour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumnFour.Width = 105
        '
        'ItemColumnFive
        '
        Me.ItemColumnFive.Text = "Kontrola zdrav."
        Me.ItemColumnFive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemColumnFive.Width = 100
        '
        'ItemListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 247)
        Me.Controls.Add(Me.ItemListView)
        Me.Name = "ItemListForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Přehled kontrol"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ItemListView As System.Windows.Forms.ListView
    Friend WithEvents ItemColumnOne As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemColumnTwo As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemColumnThree As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemColumnFour As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemColumnFive As System.Windows.Forms.ColumnHeader
End Class
