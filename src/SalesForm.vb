Imports System.Data.OleDb

''' <summary>
''' Data-entry form with one shared instance. It reads and writes through the shared Database
''' connection and keeps the on-screen totals in step as the user edits fields.
''' </summary>
Public NotInheritable Class SalesForm
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds the single live form. It is Nothing before the first GetInstance call and again once
    ''' the form has closed.
    ''' </summary>
    Private Shared SingletonHolder As SalesForm
    ''' <summary>
    ''' Number behind the FR#### text in NumberBox, set by LoadNextInvoiceNumber. SaveSale appends
    ''' it to its final update command.
    ''' </summary>
    Private nextNumber As Integer

    ''' <summary>
    ''' Creates the form on first use and otherwise returns the same object. The FormClosed handler
    ''' is attached only when the form is created, so each instance gets it once. Calling New
    ''' directly bypasses this sharing.
    ''' </summary>
    Public Shared Function GetInstance() As SalesForm
        If SingletonHolder Is Nothing Then
            SingletonHolder = New SalesForm()
            AddHandler SingletonHolder.FormClosed, AddressOf ClearInstance
        End If
        Return SingletonHolder
    End Function

    ''' <summary>
    ''' Drops the closed, disposed form so the next GetInstance call builds a new one instead of
    ''' returning a dead form.
    ''' </summary>
    Private Shared Sub ClearInstance(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        SingletonHolder = Nothing
    End Sub

    ''' <summary>
    ''' Answering No cancels the close. Answering Yes resets the fields and lets the close continue,
    ''' after which FormClosed runs ClearInstance.
    ''' </summary>
    Public Sub ConfirmClose(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim UserResponse As MsgBoxResult

        UserResponse = MsgBox("Naozaj chcete zatvoriť formulár?", vbQuestion + vbYesNo, "Riadkovanie")
        If UserResponse = vbNo Then
            e.Cancel = True
        Else
            Evidencia()
        End If
    End Sub

    Public Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Evidencia()

        Dim datum As DateTime = DateTime.Now
        DateBox.Text = datum.ToString("dd.MM.yyyy")
        ' The string round trip goes through the current culture and yields tomorrow at the
        ' current time of day. Changing Value raises ValueChanged, which runs UpdateDaysAndTotal.
        DueDatePicker.Value = Convert.ToDateTime(Convert.ToString(DateTime.Now.AddDays(1)))
        LoadNextInvoiceNumber()
        OtvorKodRiadky()
        DoplnitaslicDatagridview()

    End Sub

    ''' <summary>
    ''' Reads the first row of UlozCisloRiadkovanie, adds 1 and shows the result as FR plus at least
    ''' four digits. For example, a stored 41 gives FR0042 and nextNumber 42. An empty table, or a
    ''' non-numeric value (which Val reads as 0), gives FR0001. The shared connection must be closed
    ''' on entry, because it is opened here.
    ''' </summary>
    Public Sub LoadNextInvoiceNumber()
        Database.pripojeniedatabazy.Open()

        Dim dt As New System.Data.DataTable("UlozCislo")

        ' Replaces the adapter held in the shared Database field on each call.
        Database.AdapterProgramDatabaza = New OleDbDataAdapter("Select * From UlozCisloRiadkovanie", Database.pripojeniedatabazy)
        Database.AdapterProgramDatabaza.Fill(dt)

        If dt.Rows.Count = 0 Then
            NumberBox.Text = ("FR0001")
            nextNumber = 1
        Else
            Dim Naslednecislo As Integer = CInt(Fix(Val(dt.Rows(0).Item(ResourceStringCache.GetString(2082115560)))))
            Naslednecislo = Naslednecislo + 1
            NumberBox.Text = "FR" & Naslednecislo.ToString("0000")
            nextNumber = Naslednecislo
        End If
        Database.AdapterProgramDatabaza.Dispose()
        Database.pripojeniedatabazy.Close()

    End Sub

    ''' <summary>
    ''' Saves only when every check passes. RecordIdLabel must be non-empty and not "Dostupne",
    ''' CodeBox must be non-empty, and PaymentBox must be at least half of TotalBox. For example,
    ''' with Total 200, Payment 90 is refused and 100 is accepted. The user must then confirm before
    ''' any command runs.
    ''' </summary>
    Public Sub SaveSale(sender As Object, e As EventArgs) Handles SaveButton.Click

        Dim pocetOut As Integer = CInt(Fix(Val(OutBox.Text)))
        Dim pocetIn As Integer = CInt(Fix(Val(InBox.Text)))
        ' Q and R are sent, spaces included, as the last two values of the insert command.
        Dim Q As String = " skutocnost "
        Dim R As String = " sklad na VP"
        Dim neplatne As Boolean

        If Not (RecordIdLabel.Text = "Dostupne") AndAlso RecordIdLabel.Text <> "" AndAlso CodeBox.Text <> "" Then
            neplatne = False
        Else
            neplatne = True
        End If

        If neplatne Then
            MsgBox(ResourceStringCache.GetString(2082113434), MsgBoxStyle.Information, ResourceStringCache.GetString(2082112639))
        Else
            If Val(TotalBox.Text) * 0.5 > Val(PaymentBox.Text) Then
                MessageBox.Show("Nemôžete vyhodiť viac vsypu zo skladu ak vyrobenie vyrobku je menj ako 50% z celkového vsypu.")
            Else
                Dim UserResponse As MsgBoxResult

                UserResponse = MsgBox("Naozaj chcete odoslať dáta?", vbQuestion + vbYesNo, "Riadkovanie")
                If UserResponse = vbYes Then

                    ' The connection is opened before Try, so the Finally block closes it for any
                    ' failure inside the commands.
                    Database.pripojeniedatabazy.Open()
                    Try

                        ' Each field's text is wrapped in quotes and concatenated after the cached
                        ' command prefix, in this order: record id, code, date, due date, out, in,
                        ' payment, unit price, Q, R.
                        Dim OhldanDataset1 As New OleDbCommand(ResourceStringCache.GetString(2082112550) & RecordIdLabel.Text & "','" & CodeBox.Text & "','" & DateBox.Text & "','" & DueDatePicker.Text & "','" & OutBox.Text & "','" & InBox.Text & "','" & PaymentBox.Text & "','" & UnitPriceLabel.Text & "','" & Q & "','" & R & "')", Database.pripojeniedatabazy)
                        OhldanDataset1.ExecuteNonQuery()

                        ' The record id text is appended as the command's final operand. The next
                        ' command does the same with the CodeBox text.
                        Dim OdratanieVyrobkovVPSurovineSklad As New OleDbCommand(ResourceStringCache.GetString(2082112643) & RecordIdLabel.Text, Database.pripojeniedatabazy)
                        OdratanieVyrobkovVPSurovineSklad.ExecuteNonQuery()

                        Dim OdratanieVyrobkovSurovinySklad As New OleDbCommand(ResourceStringCache.GetString(2082112837) & CodeBox.Text, Database.pripojeniedatabazy)
                        OdratanieVyrobkovSurovinySklad.ExecuteNonQuery()

                        ' True when Payment is at least Total. For example, Total 150 and Payment
                        ' 180 shows 30.
                        If Val(TotalBox.Text) < Val(PaymentBox.Text) OrElse Val(TotalBox.Text) = Val(PaymentBox.Text) Then

                            MsgBox("Aktuálny vsyp skončí z " + (Val(PaymentBox.Text) - Val(TotalBox.Text)).ToString("0"), MsgBoxStyle.Information, "Riadkovanie")

                            Dim UserResponse2 As MsgBoxResult

                            UserResponse2 = MsgBox("Naozaj chcete odoslať dáta?", vbQuestion + vbYesNo, "Riadkovanie")
                            If UserResponse2 = vbYes Then

                                ' Runs only on the second Yes. Answering No here does not undo the
                                ' three commands that have already run.
                                Dim UpravitRiadkovanieDO As New OleDbCommand(ResourceStringCache.GetString(2082112943) & Val(TotalBox.Text).ToString() & ResourceStringCache.GetString(2082112121) & nextNumber.ToString(), Database.pripojeniedatabazy)
                                UpravitRiadkovanieDO.ExecuteNonQuery()

                            End If
                        Else

                            MsgBox(ResourceStringCache.GetString(2082112081), MsgBoxStyle.Information, "Riadkovanie")

                        End If

                        Evidencia()

                    Finally
                        Database.pripojeniedatabazy.Close()
                    End Try
                    ' These calls come after the Finally block because each of them opens the
                    ' shared connection itself. They are skipped if a command above throws.
                    LoadNextInvoiceNumber()
                    DoplnitaslicDatagridview()

                End If
            End If
        End If
    End Sub

    Public Sub OnClearClick(sender As Object, e As EventArgs) Handles ClearButton.Click
        Evidencia()
    End Sub

    ''' <summary>
    ''' TimeSpan.Days truncates toward zero. A date less than one full day ahead is reset to
    ''' tomorrow, and DaysBox then shows the cached text. Otherwise a date 2 days 3 hours ahead
    ''' gives Days 2, so DaysBox shows 3. Both results are then multiplied by PriceBox.
    ''' </summary>
    Public Sub UpdateDaysAndTotal(sender As Object, e As EventArgs) Handles DueDatePicker.ValueChanged
        Dim Rozdiel As TimeSpan = DueDatePicker.Value - DateTime.Now

        If Rozdiel.Days < 1 Then
            DueDatePicker.Value = Convert.ToDateTime(Convert.ToString(DateTime.Now.AddDays(1)))
            DaysBox.Text = ResourceStringCache.GetString(2082112051)
        Else
            DaysBox.Text = Convert.ToString(Rozdiel.Days + 1)
        End If
        SubtotalLabel.Text = Convert.ToString(Val(PriceBox.Text) * Val(DaysBox.Text))
        ' Unlike OnPriceChanged, this total is not rounded.
        TotalBox.Text = Convert.ToString(Val(PriceBox.Text) * Val(DaysBox.Text))
    End Sub

    Public Sub OpenPickerDialog(sender As Object, e As EventArgs) Handles PickerButton.Click
        ' Shows the form returned by PickerForm.GetInstance as a modal dialog, blocking this form
        ' until it closes.
        PickerForm.GetInstance().ShowDialog()
    End Sub

    Public Sub OpenSelectionDialog(sender As Object, e As EventArgs) Handles SelectionButton.Click
        SelectionForm.GetInstance().ShowDialog()
    End Sub

    Public Sub OnPriceChanged(sender As Object, e As EventArgs) Handles PriceBox.TextChanged
        SubtotalLabel.Text = Convert.ToString(Val(PriceBox.Text) * Val(DaysBox.Text))
        ' The total is rounded to a whole number, so 37.4 shows as 37 while SubtotalLabel keeps
        ' 37.4.
        TotalBox.Text = (Val(PriceBox.Text) * Val(DaysBox.Text)).ToString("0")
    End Sub

    ''' <summary>
    ''' In and Out share one cap in MaxCountLabel. The button adds one only while In+Out differs
    ''' from the cap, so Max 5 with In 2 and Out 3 changes nothing. After Evidencia sets the cap and
    ''' both counts to 0, neither plus button does anything.
    ''' </summary>
    Public Sub IncrementIn(sender As Object, e As EventArgs) Handles InPlusButton.Click
        Dim Sucet As Integer = CInt(Fix(Val(InBox.Text) + Val(OutBox.Text)))

        If Sucet = Val(MaxCountLabel.Text) Then

        Else
            InBox.Text = Convert.ToString(Val(InBox.Text) + 1)
        End If
    End Sub

    Public Sub IncrementOut(sender As Object, e As EventArgs) Handles OutPlusButton.Click
        Dim Sucet As Integer = CInt(Fix(Val(InBox.Text) + Val(OutBox.Text)))

        If Sucet = Val(MaxCountLabel.Text) Then

        Else
            OutBox.Text = Convert.ToString(Val(OutBox.Text) + 1)

        End If
    End Sub

    Public Sub DecrementIn(sender As Object, e As EventArgs) Handles InMinusButton.Click
        ' At zero the text is only normalized through Val, so an empty box or "abc" becomes "0".
        ' This means the count never goes below zero.
        If Val(InBox.Text) = 0 Then
            InBox.Text = Convert.ToString(Val(InBox.Text))
        Else
            InBox.Text = Convert.ToString(Val(InBox.Text) - 1)
        End If
    End Sub

    Public Sub DecrementOut(sender As Object, e As EventArgs) Handles OutMinusButton.Click

        If Val(OutBox.Text) = 0 Then
            OutBox.Text = Convert.ToString(Val(OutBox.Text))
        Else
            OutBox.Text = Convert.ToString(Val(OutBox.Text) - 1)
        End If
    End Sub

    ''' <summary>
    ''' Clears the list before filling it so that repeated loads do not duplicate entries.
    ''' </summary>
    Private Sub OtvorKodRiadky()
        Database.pripojeniedatabazy.Open()

        Dim SpinnerKod As New DataTable
        Database.AdapterProgramDatabaza = New OleDbDataAdapter("SELECT `SpinnerKodRiadok` FROM `pomocne`", Database.pripojeniedatabazy)
        Database.AdapterProgramDatabaza.Fill(SpinnerKod)

        ProductComboBox.Items.Clear()
        For I = 0 To SpinnerKod.Rows.Count - 1
            ProductComboBox.Items.Add(SpinnerKod.Rows(I)(ResourceStringCache.GetString(2082114131)))
        Next I
        Database.AdapterProgramDatabaza.Dispose()
        Database.pripojeniedatabazy.Close()

    End Sub

    ''' <summary>
    ''' Runs on every text change, including each keystroke. OleDb binds parameters by position, so
    ''' the "?" name does not matter. A matching row fills the two labels; DirectCast throws if
    ''' either value is not a String, and Finally still closes the connection.
    ''' </summary>
    Public Sub OnProductChanged(sender As Object, ByVal e As System.EventArgs) Handles ProductComboBox.TextChanged
        Database.pripojeniedatabazy.Open()

        Dim PoziadkTable As New DataTable
        Database.AdapterProgramDatabaza = New OleDbDataAdapter("SELECT PocetRoz1000 , PocetFR500, PocetNFR1000, PocetHala1000 ,SpinnerStratazmetka FROM `riadky` WHERE  Riadky = ?", Database.pripojeniedatabazy)
        Database.AdapterProgramDatabaza.SelectCommand.Parameters.AddWithValue("?", ProductComboBox.Text)
        Try
            Database.AdapterProgramDatabaza.Fill(PoziadkTable)

            If PoziadkTable.Rows.Count > 0 Then
                UnitPriceLabel.Text = DirectCast(PoziadkTable.Rows(0).Item("SpinnerStratazmetka"), String)
                DiscountLabel.Text = DirectCast(PoziadkTable.Rows(0).Item(ResourceStringCache.GetString(2082114126)), String)
            End If
            ' Runs even when no row matched, using whatever the labels already hold. For example,
            ' Subtotal 200 with discount 0.25 gives Total 150 and ResultLabel 75.
            TotalBox.Text = (Val(SubtotalLabel.Text) - Val(SubtotalLabel.Text) * Val(DiscountLabel.Text)).ToString("0")
            ResultLabel.Text = ResourceStringCache.GetString(2082112219) & (Val(TotalBox.Text) * 0.5).ToString("0")

        Finally
            Database.AdapterProgramDatabaza.Dispose()
            Database.pripojeniedatabazy.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Allows digits, Backspace and dots. More than one dot can be typed; Val stops at the second,
    ''' so "1.2.3" reads as 1.2. Pasted text does not pass through KeyPress.
    ''' </summary>
    Public Sub OnNumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles PaymentBox.KeyPress
        If (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso e.KeyChar <> ControlChars.Back AndAlso Not (e.KeyChar = "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the shortfall, so Total 200 with Payment 150 gives 50. This is recomputed only when
    ''' PaymentBox changes, not when TotalBox does.
    ''' </summary>
    Public Sub OnPaymentChanged(sender As Object, e As EventArgs) Handles PaymentBox.TextChanged
        If Val(TotalBox.Text) < Val(PaymentBox.Text) OrElse Val(TotalBox.Text) = Val(PaymentBox.Text) Then
            ChangeBox.Text = ResourceStringCache.GetString(2082112174)
        Else
            ChangeBox.Text = (Val(TotalBox.Text) - Val(PaymentBox.Text)).ToString("0")
        End If
    End Sub

    ''' <summary>
    ''' The clears run in a deliberate order. Clearing PriceBox and PaymentBox, when they held text,
    ''' triggers handlers that write into TotalBox and ChangeBox. TotalBox and ChangeBox are
    ''' therefore cleared after them, which leaves both empty.
    ''' </summary>
    Private Sub Evidencia()
        NameBox.Clear()
        CodeBox.Clear()
        DescriptionBox.Clear()
        PriceBox.Clear()
        OutBox.Text = "0"
        InBox.Text = "0"
        ' Refresh only repaints the control; the current text and selection stay.
        ProductComboBox.Refresh()
        PaymentBox.Clear()
        TotalBox.Clear()
        ChangeBox.Clear()
        UnitPriceLabel.Text = String.Empty
        DiscountLabel.Text = String.Empty
        RecordIdLabel.Text = String.Empty
        ResultLabel.Text = String.Empty
        MaxCountLabel.Text = "0"
        Dim datum As DateTime = DateTime.Now
        DateBox.Text = datum.ToString("dd.MM.yyyy")
        DueDatePicker.Value = Convert.ToDateTime(Convert.ToString(DateTime.Now.AddDays(1)))

    End Sub

    ''' <summary>
    ''' Rebuilds RecordList from every row of ulozecoodpad. A local adapter is used here, so the
    ''' shared Database adapter is left untouched.
    ''' </summary>
    Private Sub DoplnitaslicDatagridview()
        Database.pripojeniedatabazy.Open()
        Dim dt2 As New DataTable("Datagrid")
        Dim AdapterProgramDatabaza As OleDbDataAdapter = Nothing

        AdapterProgramDatabaza = New OleDbDataAdapter("select * FROM ulozecoodpad", Database.pripojeniedatabazy)

        AdapterProgramDatabaza.Fill(dt2)

        Dim Q As Integer = 0

        RecordList.Items.Clear()

        For Q = 0 To dt2.Rows.Count - 1

            Dim Listitem As New System.Windows.Forms.ListViewItem
            Dim TimeDelta As New TimeSpan
            Dim Hodiny As New Integer
            Dim Burgery As New Integer
            Dim Zahodene As New Integer
            Dim Tcrychlostvyroby As New Integer
            Dim Pomer As New Double

            Dim d As Integer = CInt(Fix(Val(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082115560)))))
            Listitem.Text = "FR" & d.ToString("0000")
            Listitem.SubItems.Add(dt2.Rows(Q).Item("Riadky")?.ToString() + ResourceStringCache.GetString(2082115056) + dt2.Rows(Q).Item("Vsyp")?.ToString())

            Listitem.SubItems.Add(dt2.Rows(Q).Item("Datum").ToString)

            Tcrychlostvyroby = Convert.ToInt32(dt2.Rows(Q).Item("PocetVyrobkov"))

            Listitem.SubItems.Add(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082115022)).ToString)
            Listitem.SubItems.Add(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082115000)).ToString)

            ' The two pickers serve as scratch values for the date difference. A date outside a
            ' picker's MinDate/MaxDate range throws.
            StartDatePicker.Value = Convert.ToDateTime(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082115000)))
            EndDatePicker.Value = Convert.ToDateTime(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082115022)))

            TimeDelta = StartDatePicker.Value - EndDatePicker.Value

            Hodiny = TimeDelta.Days

            Listitem.SubItems.Add(Hodiny.ToString)
            Listitem.SubItems.Add(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114987)).ToString)
            Listitem.SubItems.Add(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114971)).ToString)
            Listitem.SubItems.Add(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114955)).ToString)
            Listitem.SubItems.Add(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114131)).ToString)

            Pomer = Val(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114126)))
            ' Whole days times the row's PocetVyrobkov, reduced by the ratio and truncated. For
            ' example, 3 days, 100 and ratio 0.2 give 240.
            Burgery = CInt(Fix(Hodiny * Tcrychlostvyroby - Hodiny * Tcrychlostvyroby * Pomer))
            ' Formatting with "0" rounds the difference before conversion. It is shown only when
            ' positive: for example, 240 against 200 shows 40, while 240 against 250 shows 0.
            Zahodene = Convert.ToInt32((Burgery - Val(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114955)))).ToString("0"))

            If Burgery > Val(dt2.Rows(Q).Item(ResourceStringCache.GetString(2082114955))) Then
                Listitem.SubItems.Add(Zahodene.ToString)
            Else
                Listitem.SubItems.Add("0")
            End If
            RecordList.Items.Add(Listitem)

        Next

        AdapterProgramDatabaza.Dispose()
        Database.pripojeniedatabazy.Close()

    End Sub

    Public Sub OnProductSelectionChanged(sender As Object, e As EventArgs) Handles ProductComboBox.SelectedIndexChanged

    End Sub
End Class
