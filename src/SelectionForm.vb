''' <summary>
''' Lists kontrolori rows sorted by jmeno in a picker window cached by GetInstance. A double-click
''' copies the chosen row into fields on SalesForm and BookingForm, then closes the window. The
''' column order built in NactiSeznam (jmeno, prijmeni, obor, ID_kont) fixes the SubItems indexes
''' that CopySelectionAndClose reads.
''' </summary>
Public NotInheritable Class SelectionForm
    Private Shared STATIC_FORM_REF As SelectionForm

    Public Shared Function GetInstance() As SelectionForm
        If STATIC_FORM_REF Is Nothing Then
            STATIC_FORM_REF = New SelectionForm()
            AddHandler STATIC_FORM_REF.FormClosed, AddressOf Me_FormClosed
        End If

        Return STATIC_FORM_REF
    End Function

    Private Shared Sub Me_FormClosed(sender As Object, e As FormClosedEventArgs)
        STATIC_FORM_REF = Nothing
    End Sub

    Public Sub OnLoadForm(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        NactiSeznam()

    End Sub

    Private Sub NactiSeznam()

        Database.MyDBconnection.Open()

        Dim tblKontrolori As New DataTable("kontrolori")
        Dim DataAdapterKontrolori As OleDb.OleDbDataAdapter = Nothing

        ' Naplnění datové tabulky daty z tabulky
        DataAdapterKontrolori = New OleDb.OleDbDataAdapter("SELECT * FROM kontrolori ORDER BY kontrolori.jmeno asc", Database.MyDBconnection)
        Try
            DataAdapterKontrolori.Fill(tblKontrolori)

            Dim iRG As Integer = 0
            Dim itmRG As ListViewItem

            ' Naplnění položek Listview
            SelectionView.Items.Clear()
            For iRG = 0 To tblKontrolori.Rows.Count - 1
                itmRG = New ListViewItem()
                ' DirectCast needs jmeno to hold a String. Unlike the ToString calls used for the
                ' other columns, a DBNull value here throws InvalidCastException.
                itmRG.Text = DirectCast(tblKontrolori.Rows(iRG).Item("jmeno"), String)
                itmRG.SubItems.Add(tblKontrolori.Rows(iRG).Item("prijmeni").ToString)
                itmRG.SubItems.Add(tblKontrolori.Rows(iRG).Item("obor").ToString)
                itmRG.SubItems.Add(tblKontrolori.Rows(iRG).Item("ID_kont").ToString)
                SelectionView.Items.Add(itmRG)
            Next

        Finally
            DataAdapterKontrolori.Dispose()

            Database.MyDBconnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' This reads SelectedItems(0), so at least one item must be selected when it runs.
    ''' </summary>
    Public Sub CopySelectionAndClose(sender As System.Object, e As System.EventArgs) Handles SelectionView.DoubleClick

        ' SubItems(0) is the item text itself, so SubItems(1) is prijmeni, SubItems(2) obor and
        ' SubItems(3) ID_kont. Here jmeno goes to CodeBox and prijmeni to DescriptionBox.
        SalesForm.GetInstance().CodeBox.Text = SelectionView.SelectedItems(0).Text
        SalesForm.GetInstance().DescriptionBox.Text = SelectionView.SelectedItems(0).SubItems(1).Text
        SalesForm.GetInstance().PriceBox.Text = SelectionView.SelectedItems(0).SubItems(2).Text
        SalesForm.GetInstance().MaxCountLabel.Text = SelectionView.SelectedItems(0).SubItems(3).Text
        ' The same four values are also written into BookingForm, whichever form opened the
        ' picker.
        BookingForm.GetInstance()._roomNumberBox.Text = SelectionView.SelectedItems(0).Text
        BookingForm.GetInstance()._roomDescriptionBox.Text = SelectionView.SelectedItems(0).SubItems(1).Text
        BookingForm.GetInstance()._roomRateBox.Text = SelectionView.SelectedItems(0).SubItems(2).Text
        BookingForm.GetInstance()._capacityLabel.Text = SelectionView.SelectedItems(0).SubItems(3).Text
        ' Closing raises FormClosed, which clears the cached reference, so the next GetInstance
        ' builds a fresh picker and reloads the list.
        Close()

    End Sub

    Public Sub OnSelectionChanged(sender As System.Object, e As System.EventArgs) Handles SelectionView.SelectedIndexChanged

    End Sub

End Class
