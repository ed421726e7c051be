' Loads every Bankovni_izvodi row into SelectionList when the form loads. A double-click copies
' the chosen row's Id and its other three shown columns into SalesForm and BookingForm, then
' closes the picker. GetInstance keeps at most one open instance: closing the form clears the
' cached field, so the next GetInstance after a pick builds a new form.
Imports System.Data.OleDb


Public NotInheritable Class PickerForm

#Region "Instantiating"
    'Form je Singleton
    Private Shared instance As PickerForm
    Public Shared Function GetInstance() As PickerForm
        If instance Is Nothing Then
            instance = New PickerForm
            ' The handler is attached only when a new instance is built, so each form gets exactly
            ' one FormClosed subscription.
            AddHandler instance.FormClosed, AddressOf OnInstanceClosed
        End If
        Return instance
    End Function
    Private Shared Sub OnInstanceClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        instance = Nothing
    End Sub
#End Region


    Public Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs)

        LoadRecords()

    End Sub

    Private Sub LoadRecords()

        ' Open throws if the shared connection is already open, so every other user of it must
        ' have closed it first. The Finally below closes it even when Fill fails.
        Database.StatementConnection.Open()


        Dim table As New DataTable("rev")
        Dim adapter As OleDbDataAdapter = Nothing

        adapter = New OleDbDataAdapter("select * from  Bankovni_izvodi", Database.StatementConnection)

        Try
            adapter.Fill(table)

            '***************************************
            Dim do1 As Integer = 0

            'clean LW
            SelectionList.Items.Clear()

            For do1 = 0 To table.Rows.Count - 1

                Dim listeItemID As New ListViewItem()

                listeItemID.Text = table.Rows(do1)("Id")

                ' The order of these subitems matters. OnListDoubleClick reads SubItems 1 to 3 as
                ' Naziv_izvoda, Iznos_procenata and Broj_naloga_za_uplatu.
                listeItemID.SubItems.Add(table.Rows(do1)("Naziv_izvoda").ToString())

                listeItemID.SubItems.Add(table.Rows(do1)("Iznos_procenata").ToString())

                listeItemID.SubItems.Add(table.Rows(do1)("Broj_naloga_za_uplatu").ToString())

                SelectionList.Items.Add(listeItemID)

            Next
            '****************************
        Finally
            adapter.Dispose()
            Database.StatementConnection.Close()
        End Try

    End Sub

    Public Sub OnListDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        'Popuni Tb objavljene na main form Izvodni nalog i LW

        SalesForm.GetInstance().RecordIdLabel.Text = SelectionList.SelectedItems(0).Text
        ' Joins the three columns with commas, so name A, percent 5 and order 12 become "A,5,12".
        ' SelectedItems(0) throws if no row is selected.
        SalesForm.GetInstance().NameBox.Text = SelectionList.SelectedItems(0).SubItems(1).Text + "," + SelectionList.SelectedItems(0).SubItems(2).Text + "," + SelectionList.SelectedItems(0).SubItems(3).Text

        BookingForm.GetInstance()._bookingIdLabel.Text = SelectionList.SelectedItems(0).Text
        BookingForm.GetInstance()._guestNameBox.Text = SelectionList.SelectedItems(0).SubItems(1).Text + "," + SelectionList.SelectedItems(0).SubItems(2).Text + "," + SelectionList.SelectedItems(0).SubItems(3).Text

        ' Closing raises FormClosed, and OnInstanceClosed then clears the cached instance.
        Me.Close()

    End Sub

End Class
