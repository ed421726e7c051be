<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionForm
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
        Me.SelectionView = New System.Windows.Forms.ListView()
        Me.SelectionColumnOne = New System.Windows.Forms.ColumnHeader()
        Me.SelectionColumnTwo = New System.Windows.Forms.ColumnHeader()
        Me.SelectionColumnThree = New System.Windows.Forms.ColumnHeader()
        Me.SelectionColumnFour = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'SelectionView
        '
        Me.SelectionView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SelectionColumnOne, Me.SelectionColumnTwo, Me.SelectionColumnThree, Me.SelectionColumnFour})
        Me.SelectionView.FullRowSelect = True
        Me.SelectionView.GridLines = True
        Me.SelectionView.Location = New System.Drawing.Point(12, 28)
        Me.SelectionView.Name = "SelectionView"
        Me.SelectionView.Size = New System.Drawing.Size(429, 212)
        Me.SelectionView.TabIndex = 62
        Me.SelectionView.UseCompatibleStateImageBehavior = False
        Me.SelectionView.View = System.Windows.Forms.View.Details
        '
        'SelectionColumnOne
        '
        Me.SelectionColumnOne.Text = "ID"
        Me.SelectionColumnOne.Width = 85
        '
        'SelectionColumnTwo
        '
        Me.SelectionColumnTwo.Text = "Jméno"
        Me.SelectionColumnTwo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SelectionColumnTwo.Width = 150
        '
        'SelectionColumnThree
        '
        Me.SelectionColumnThree.Text = "Kontroly"
        Me.SelectionColumnThree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SelectionColumnThree.Width = 80
        '
        'SelectionColumnFour
        '
        Me.SelectionColumnFour.Text = "Vymezení kontoly"
        Me.SelectionColumnFour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SelectionColumnFour.Width = 100
        '
        'SelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 259)
        Me.Controls.Add(Me.SelectionView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SelectionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Výběr"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SelectionView As System.Windows.Forms.ListView
    Friend WithEvents SelectionColumnOne As System.Windows.Forms.ColumnHeader
    Friend WithEvents SelectionColumnTwo As System.Windows.Forms.ColumnHeader
    Friend WithEvents SelectionColumnThree As System.Windows.Forms.ColumnHeader
    Friend WithEvents SelectionColumnFour As System.Windows.Forms.ColumnHeader
End Class
