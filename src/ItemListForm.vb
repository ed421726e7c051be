''' <summary>
''' Shows every kontroly_guide row in ascending Id order as Id, jmeno, kontroly, vyme_kont and
''' kont_zdrav columns, in a window cached by GetInstance until FormClosed clears it. The list is
''' filled only on Load, so rows saved while this form stays open do not appear until a new instance
''' loads.
''' </summary>
Public NotInheritable Class ItemListForm
    Private Shared STATIC_FORM_REF As ItemListForm

    Public Shared Function GetInstance() As ItemListForm
        If STATIC_FORM_REF Is Nothing Then
            STATIC_FORM_REF = New ItemListForm()
            AddHandler STATIC_FORM_REF.FormClosed, AddressOf Me_FormClosed
        End If

        Return STATIC_FORM_REF
    End Function

    Private Shared Sub Me_FormClosed(sender As Object, e As FormClosedEventArgs)
        STATIC_FORM_REF = Nothing
    End Sub

    Public Sub LoadItems(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' This uses the same shared connection as the other forms, so it must be closed when Load
        ' runs.
        Database.MyDBconnection.Open()

        Dim tblGuiStavKont As New DataTable("stav_kontroly")
        Dim DataAdapterGuiStavKont As OleDb.OleDbDataAdapter = Nothing

        ' Naplnění datové tabulky daty z tabulky
        DataAdapterGuiStavKont = New OleDb.OleDbDataAdapter("SELECT * FROM kontroly_guide ORDER BY kontroly_guide.id asc", Database.MyDBconnection)
        Try
            DataAdapterGuiStavKont.Fill(tblGuiStavKont)

            Dim iRG As Integer = 0
            Dim itmRG As ListViewItem

            ' Naplnění položek Listview
            ItemListView.Items.Clear()
            For iRG = 0 To tblGuiStavKont.Rows.Count - 1
                itmRG = New ListViewItem()
                itmRG.Text = tblGuiStavKont.Rows(iRG).Item("Id").ToString
                itmRG.SubItems.Add(tblGuiStavKont.Rows(iRG).Item("jmeno").ToString)
                itmRG.SubItems.Add(tblGuiStavKont.Rows(iRG).Item("kontroly").ToString)
                itmRG.SubItems.Add(tblGuiStavKont.Rows(iRG).Item("vyme_kont").ToString)
                itmRG.SubItems.Add(tblGuiStavKont.Rows(iRG).Item("kont_zdrav").ToString)
                ItemListView.Items.Add(itmRG)
            Next

        Finally
            ' The Finally block releases the adapter and closes the connection even if Fill
            ' throws.
            DataAdapterGuiStavKont.Dispose()

            Database.MyDBconnection.Close()
        End Try

    End Sub

End Class
