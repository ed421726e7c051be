Imports System.Data.OleDb

Public NotInheritable Class RecordListForm
    Private Shared _instance As RecordListForm

#Region "Ak chcem vidiet uz otvaranu formu, tak zase zavritu tu otvorenu"
    Public Shared Function GetInstance() As RecordListForm
        If (_instance Is Nothing) Then
            _instance = New RecordListForm
            AddHandler _instance.FormClosed, AddressOf _instance_FormClosed
        End If
        Return _instance
    End Function

    Private Shared Sub _instance_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        _instance = Nothing
    End Sub
#End Region

    Public Sub LoadItems(ByVal sender As Object, ByVal e As EventArgs)
        conAccess.Open()
        ' Natiahnem si databazu Sales
        Dim dt_Sales As New DataTable("Sales")

        dap = New OleDbDataAdapter("SELECT * FROM Sales", conAccess)
        dap.Fill(dt_Sales)

        Dim lj As Integer

        lj = 0
        ' Toto sluzi na vycistenie listboxu
        ItemList.Items.Clear()
        ' Tento cyklus pomocou FOR loop-e preletava data z databazy do zoznamu
        For lj = 0 To dt_Sales.Rows.Count - 1
            Dim lv_Item As New ListViewItem
            Dim liDnu As Integer

            Dim liKagaridoch As Integer
            Dim lnNakladovCelkovo As Double
            Dim lnZnizenacena As Double

            Dim lnZisk As Double
            Dim lnCenakagarkus As Double
            Dim lnJednotKagarPrePredaj As Double

            Dim bolo As Boolean
            ' Tu je defined pre rok mesiacdni
            Dim dnu As TimeSpan

            dnu = Nothing

            liDnu = 0

            liKagaridoch = 0
            lnNakladovCelkovo = 0
            lnZisk = 0
            lnCenakagarkus = 0
            lnZnizenacena = 0
            ' Tu zapisem z databazi do lb
            Dim Volba6 As Integer = CInt(Fix(Val(dt_Sales.Rows(lj)("Číslo faktúry"))))
            lv_Item.Text = "000" + Volba6.ToString("00000")
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Meno").ToString & " " & dt_Sales.Rows(lj)("Priezvisko").ToString)
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Kagár").ToString)
            liKagaridoch = Convert.ToInt32(dt_Sales.Rows(lj)("Kagáry"))
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Kagár od").ToString)
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Kagár do").ToString)
            StartDatePicker.Value = Convert.ToDateTime(dt_Sales.Rows(lj)("Kagár do"))
            EndDatePicker.Value = Convert.ToDateTime(dt_Sales.Rows(lj)("Kagár od"))
            ' Toto plati len pre datumy, nie pre datatime
            dnu = StartDatePicker.Value - EndDatePicker.Value
            liDnu = dnu.Days
            lv_Item.SubItems.Add(liDnu.ToString)
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Jednotková cena").ToString)
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Vybrané physic").ToString)


            lnCenakagarkus = Convert.ToDouble(dt_Sales.Rows(lj)("Počet Kagárov"))
            lv_Item.SubItems.Add("ks  " + lnCenakagarkus.ToString("0.00")) ' Toto je poz. num. des. number
            lv_Item.SubItems.Add(dt_Sales.Rows(lj)("Znížená cena").ToString)


            ' Toto je znizena cena vo vypocte!
            lnZnizenacena = Val(dt_Sales.Rows(lj)("Znížená cena"))
            ' Toto je nizsie ako cena co som zadal taze celkove naklady
            lnNakladovCelkovo = liDnu * liKagaridoch - liDnu * liKagaridoch * lnZnizenacena
            lnJednotKagarPrePredaj = lnNakladovCelkovo - Val(dt_Sales.Rows(lj)("Počet Kagárov"))
            lnZisk = Double.Parse(lnJednotKagarPrePredaj.ToString("0.00"))
            bolo = lnNakladovCelkovo > Val(dt_Sales.Rows(lj)("Počet Kagárov"))
            If bolo = True Then
                lv_Item.SubItems.Add("ks  " + lnZisk.ToString("0.00")) ' Toto je poz. num. des. number
            Else
                lv_Item.SubItems.Add("Vypredali ste sa!")
            End If

            ItemList.Items.Add(lv_Item)

        Next
        ' Toto zrusi ten adapter spravu medzi databazami
        dap.Dispose()

        conAccess.Close()
    End Sub

End Class
