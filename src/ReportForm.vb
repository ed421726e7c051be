' On load, fills ReportList with one line per Platne_stavke row: a formatted id, name and order,
' dates, a day count and a computed amount. For each row, the Valuta and Iznos_dana dates pass
' through StartDatePicker and EndDatePicker to get a whole-day difference. That difference,
' combined with Broj_izvoda and a rate column, gives an amount that is compared against
' Iznos_koji_podliježe_obaveznom_osiguranju. The shared connection is opened here and closed in
' the Finally.
Imports System.Data.OleDb

Public NotInheritable Class ReportForm

#Region "Instantiating"
    'Form je Singleton
    Private Shared instance As ReportForm
    Public Shared Function GetInstance() As ReportForm
        If instance Is Nothing Then
            instance = New ReportForm
            AddHandler instance.FormClosed, AddressOf OnInstanceClosed
        End If
        Return instance
    End Function
    Private Shared Sub OnInstanceClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        instance = Nothing
    End Sub
#End Region

    Public Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs)
        '*******************************************
        Database.StatementConnection.Open()

        '********************
        Dim table As New DataTable("rev")
        '********************
        Database.StatementAdapter = New OleDbDataAdapter("select * from  Platne_stavke", Database.StatementConnection)

        Try
            Database.StatementAdapter.Fill(table)

            '***************************************
            Dim do1 As Integer = 0

            'clean LW
            ReportList.Items.Clear()

            For do1 = 0 To table.Rows.Count - 1

                Dim listeItemID As New ListViewItem()

                Dim a1 As System.TimeSpan
                a1 = New System.TimeSpan()
                Dim bdiz As Integer = 0
                Dim bd_sig As Integer = 0
                Dim res As Double = 0.0
                Dim resD As Double = 0.0
                Dim prop_out As Double = 0.0
                Dim proc_val As Double = 0.0
                Dim tempDv As Double

                ' Fix truncates toward zero, and the "0000" format pads to four digits. ID 7 shows
                ' as "PS - 0007", while 12345 stays "PS - 12345".
                Dim ii As Integer = CInt(Fix(Val(table.Rows(do1)("ID"))))
                'promijeni tekst Id-a
                listeItemID.Text = "PS - " + ii.ToString("0000")

                listeItemID.SubItems.Add(table.Rows(do1)("Naziv_izvoda")?.ToString() + "," + table.Rows(do1)("Broj_naloga_za_uplatu")?.ToString())

                listeItemID.SubItems.Add(table.Rows(do1)("Broj_fiskalnog_računa").ToString())

                ' Convert.ToInt32 throws on a DBNull Broj_izvoda, which ends the load; the Finally
                ' still closes the connection.
                bd_sig = Convert.ToInt32(table.Rows(do1)("Broj_izvoda"))

                listeItemID.SubItems.Add(table.Rows(do1)("Iznos_dana").ToString())
                listeItemID.SubItems.Add(table.Rows(do1)("Valuta").ToString())

                'Broj dana iz intervala
                StartDatePicker.Value = Convert.ToDateTime(table.Rows(do1)("Valuta"))
                ' Setting Value throws if a date lies outside the picker's MinDate/MaxDate range.
                EndDatePicker.Value = Convert.ToDateTime(table.Rows(do1)("Iznos_dana"))
                a1 = StartDatePicker.Value - EndDatePicker.Value
                ' Days keeps only whole days and keeps the sign. A gap of 9 days 18 hours gives 9,
                ' and a Valuta earlier than Iznos_dana gives a negative count.
                bdiz = a1.Days
                listeItemID.SubItems.Add(bdiz.ToString())

                listeItemID.SubItems.Add(table.Rows(do1)(ResourceStringCache.GetString(2082114987)).ToString())
                listeItemID.SubItems.Add(table.Rows(do1)(ResourceStringCache.GetString(2082114971)).ToString())

                'Iznos koji podlježe obaveznom osiguranju
                prop_out = Convert.ToDouble(table.Rows(do1)("Iznos_koji_podliježe_obaveznom_osiguranju"))
                listeItemID.SubItems.Add("KM " + prop_out.ToString("####0.00"))

                listeItemID.SubItems.Add(table.Rows(do1)("Datum").ToString())

                'kurs
                proc_val = Val(table.Rows(do1)(ResourceStringCache.GetString(2082114126)))

                'iznos
                res = bdiz * bd_sig - bdiz * bd_sig * proc_val

                tempDv = res - Val(table.Rows(do1)("Iznos_koji_podliježe_obaveznom_osiguranju"))

                'str
                resD = Double.Parse(tempDv.ToString("####0.00"))

                ' Only a result above the insured amount gets a KM value. An equal or lower
                ' result, such as res 100 against 100, shows Missing instead.
                If res > Val(table.Rows(do1)("Iznos_koji_podliježe_obaveznom_osiguranju")) Then
                    listeItemID.SubItems.Add("KM " + resD.ToString("####0.00"))
                Else
                    listeItemID.SubItems.Add("Missing")
                End If

                ReportList.Items.Add(listeItemID)

            Next
            ''****************************

        Finally
            'dispose db context
            Database.StatementAdapter.Dispose()
            Database.StatementConnection.Close()
        End Try

    End Sub

End Class
