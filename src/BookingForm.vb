''' <summary>
''' Booking entry form kept as a single shared instance, working against the shared `Database`
''' connection and adapter through OleDb. On load it clears the inputs, proposes the next booking
''' number, fills the client combo and builds the bookings list. The arrival and departure pickers
''' drive the nights count and the totals, and choosing a client applies that client's discount to
''' the total. Saving runs several statements and then reloads the number and the list. Clicking a
''' booking stores three ids in fields, which the delete and edit handlers then use, so a booking
''' must be clicked before either of them.
''' </summary>
Public NotInheritable Class BookingForm
    ''' <summary>
    ''' Reset to Nothing when the form closes, so the next `GetInstance` builds a new form rather
    ''' than handing back the closed one.
    ''' </summary>
    Private Shared _formInstance As BookingForm
    ''' <summary>
    ''' Creates the form on first use and attaches `FormClosed` once per instance; later calls
    ''' return the same object until it closes.
    ''' </summary>
    Public Shared Function GetInstance() As BookingForm
        If _formInstance Is Nothing Then
            _formInstance = New BookingForm
            AddHandler _formInstance.FormClosed, AddressOf _FormClosed
        End If
        Return _formInstance
    End Function

    ''' <summary>
    ''' Shared handler attached in `GetInstance`; clearing the field here is what allows a fresh
    ''' instance to be created later.
    ''' </summary>
    Private Shared Sub _FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        _formInstance = Nothing
    End Sub

    ''' <summary>
    ''' Also runs when departure is changed by `OnArrivalChanged` or `clearRes`. Nights are whole
    ''' days between the pickers: arrival 10th and departure 13th, both at midnight, give 3; a rate
    ''' of 500 then gives 1500 in both gross and total.
    ''' </summary>
    Public Sub RecalculateTotals(ByVal sender As Object, ByVal e As System.EventArgs) Handles _departurePicker.ValueChanged
        'Prepocet dni a cena
        Dim travDays As TimeSpan = _departurePicker.Value - _arrivalPicker.Value
        ' Same-day or earlier departure is pushed to the day after arrival; setting the value
        ' raises `ValueChanged` again, so this handler re-enters before this call writes "1".
        If travDays.Days < 1 Then
            _departurePicker.Value = _arrivalPicker.Value.Date.AddDays(1)
            _nightsBox.Text = "1"
        Else
            _nightsBox.Text = travDays.Days.ToString
        End If

        ' `Val` returns 0 for blank or non-numeric text, so an empty rate yields 0 instead of an
        ' exception. Total starts equal to gross until `OnClientChanged` discounts it.
        _grossTotalLabel.Text = Convert.ToString(Val(_roomRateBox.Text) * Val(_nightsBox.Text))
        _totalBox.Text = Convert.ToString(Val(_roomRateBox.Text) * Val(_nightsBox.Text))

        ' This label's text is one of the values concatenated into the insert in `OnSaveClick`.
        _todayLabel.Text = DateTime.Now.Date.ToString

    End Sub
    Public Sub OnPickGuestClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _pickGuestButton.Click
        ' `ShowDialog` keeps this form blocked until the dialog is closed.
        PickerForm.GetInstance.ShowDialog()
    End Sub
    Public Sub OnPickRoomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _pickRoomButton.Click
        SelectionForm.GetInstance.ShowDialog()
    End Sub

    Public Sub OnCloseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _closeButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles every close path, including `OnCloseClick` and the window's close box. No cancels
    ''' the close; Yes empties the inputs through `clearRes` before the form goes away.
    ''' </summary>
    Public Sub ConfirmClose(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim answer As MsgBoxResult = MsgBox("Opravdu chcete zavřít formulář? Změny nebudou uloženy." _
                                                       , vbYesNo + vbQuestion, "Zavřít?")

        If answer = MsgBoxResult.No Then
            e.Cancel = True
            Exit Sub
        Else
            clearRes()
        End If

    End Sub

    ''' <summary>
    ''' Restores default inputs. Setting the pickers raises their `ValueChanged` handlers, so
    ''' `OnArrivalChanged` and `RecalculateTotals` run during the reset; with the rate cleared,
    ''' totals come out 0. Capacity "0" with counts "0" makes both plus buttons stop until
    ''' `_capacityLabel` gets another value.
    ''' </summary>
    Private Sub clearRes()
        _guestNameBox.Clear()
        _roomNumberBox.Clear()
        _roomDescriptionBox.Clear()
        _roomRateBox.Clear()
        _childCountBox.Text = "0"
        _adultCountBox.Text = "0"
        _clientCombo.Refresh()
        _paidBox.Clear()
        _totalBox.Clear()
        _balanceBox.Clear()
        _roomCodeLabel.Text = String.Empty
        _discountRateLabel.Text = String.Empty
        _bookingIdLabel.Text = String.Empty
        _alertLabel.Text = String.Empty
        _capacityLabel.Text = "0"
        _arrivalPicker.Value = Date.Now.Date
        ' The string round trip keeps the current time of day, unlike the arrival line, which uses
        ' `.Date`.
        _departurePicker.Value = Convert.ToDateTime(Convert.ToString(Date.Now.AddDays(1)))
    End Sub

    ''' <summary>
    ''' `clearRes` runs first, then the pickers are set again. Each of the three loaders relies on
    ''' the connection being closed when it starts.
    ''' </summary>
    Public Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearRes()
        _arrivalPicker.Value = Date.Now.Date
        _departurePicker.Value = _arrivalPicker.Value.Date.AddDays(1)
        _todayLabel.Text = DateTime.Now.Date.ToString
        LoadNextBookingNumber()
        upldCbClient()
        upldLvRes()
    End Sub
    ''' <summary>
    ''' Sorting by `IDRezervace` descending puts the highest id in row 0, and the proposal is that
    ''' id plus one: highest 41 gives "Res-0042". An empty table gives "RES-0". It opens and closes
    ''' the shared connection itself, so callers must have closed it first, or `Open` throws.
    ''' </summary>
    Public Sub LoadNextBookingNumber()
        Database.Connection.Open()
        Dim dt As New DataTable("Rezervace")
        Database.Adapter = New OleDb.OleDbDataAdapter("select * from Rezervace order by IDRezervace desc", Database.Connection)
        Database.Adapter.Fill(dt)

        If dt.Rows.Count = 0 Then
            _bookingNumberBox.Text = "RES-0"
        Else
            Dim lbl As Integer = CInt(Fix(Val(dt.Rows(0)("IDRezervace"))))
            lbl += 1
            _bookingNumberBox.Text = "Res-" & lbl.ToString("0000")
        End If
        Database.Adapter.Dispose()
        Database.Connection.Close()
    End Sub

    ''' <summary>
    ''' Never opens the connection; `Fill` opens a closed connection and closes it again. The combo
    ''' is cleared first, so repeated calls do not duplicate clients.
    ''' </summary>
    Private Sub upldCbClient()
        Dim dt As New DataTable
        Database.Adapter = New OleDb.OleDbDataAdapter("select * from tblClient", Database.Connection)

        Database.Adapter.Fill(dt)
        _clientCombo.Items.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1 Step 1
            _clientCombo.Items.Add(dt.Rows(i)("Firma"))
        Next

        Database.Adapter.Dispose()
    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch with a local adapter rather than `Database.Adapter`; `Fill`
    ''' opens the connection as needed.
    ''' </summary>
    Private Sub upldLvRes()
        Dim dt As New DataTable("viewrezervace")
        Dim da As OleDb.OleDbDataAdapter = Nothing
        da = New OleDb.OleDbDataAdapter("select* from viewrezervace", Database.Connection)
        da.Fill(dt)
        Dim i As Integer = 0
        _bookingsList.Items.Clear()
        For i = 0 To dt.Rows.Count - 1
            Dim lv As New ListViewItem
            Dim days As New TimeSpan
            Dim numOfPeople As Integer = 0
            Dim bonDay As Integer = 0
            Dim bonTrav As Integer = 0
            Dim numOFDays As Integer = 0
            Dim ID As Integer = CInt(Fix(Val(dt.Rows(i)("IDRezervace"))))
            ' `OnBookingSelected` compares against this exact "Res-" plus four digits text to find
            ' the row again.
            lv.Text = "Res-" & ID.ToString("0000")
            lv.SubItems.Add(dt.Rows(i)("Nazev")?.ToString & " " & dt.Rows(i)("TypPokoje")?.ToString)
            lv.SubItems.Add((dt.Rows(i)(ResourceStringCache.GetString(2082115049)).ToString))
            numOfPeople = Convert.ToInt32(dt.Rows(i)("Pocet_osob"))
            lv.SubItems.Add(dt.Rows(i)("Obsazen_od").ToString)
            lv.SubItems.Add(dt.Rows(i)("Obsazeny_do").ToString)


            ' The two pickers serve as scratch for the stay length: check-in receives the end date
            ' and check-out the start date, so their difference is end minus start. After the loop
            ' they hold the last row's dates.
            _checkInPicker.Value = Convert.ToDateTime(dt.Rows(i)("Obsazeny_do"))
            _checkOutPicker.Value = Convert.ToDateTime(dt.Rows(i)("Obsazen_od"))

            days = _checkInPicker.Value - _checkOutPicker.Value

            numOFDays = (days.Days)

            lv.SubItems.Add(numOFDays.ToString)
            lv.SubItems.Add(dt.Rows(i)(ResourceStringCache.GetString(2082114987)).ToString)
            lv.SubItems.Add(dt.Rows(i)(ResourceStringCache.GetString(2082114971)).ToString)
            lv.SubItems.Add(dt.Rows(i)("Bonus_noc").ToString)
            lv.SubItems.Add(dt.Rows(i)("Firma").ToString)

            Dim bonusRate As Double = Val(dt.Rows(i)("Bonus"))

            ' `Fix` truncates toward zero: 3 nights times 2 people is 6, and a bonus of 0.1 gives
            ' 6 - 0.6 = 5.4, so 5. With `Bonus_noc` at 2, the shown value is 3.
            bonDay = CInt(Fix((numOFDays * numOfPeople) - ((numOFDays * numOfPeople) * bonusRate)))
            bonTrav = CInt(Fix(bonDay - Val(dt.Rows(i)("Bonus_noc"))))


            lv.SubItems.Add(bonTrav.ToString)

            _bookingsList.Items.Add(lv)

        Next i

        da.Dispose()
    End Sub

    ''' <summary>
    ''' Saving needs `_bookingIdLabel` to be non-empty and different from one cached string, and
    ''' `_roomNumberBox` to be filled; otherwise only an info box appears.
    ''' </summary>
    Public Sub OnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _saveButton.Click
        Dim presetValue As String = ResourceStringCache.GetString(2082118127)
        Dim presetValue2 As String = ResourceStringCache.GetString(2082113429)
        If _bookingIdLabel.Text = ResourceStringCache.GetString(2082113169) OrElse _bookingIdLabel.Text = "" OrElse _roomNumberBox.Text = "" Then
            MsgBox(ResourceStringCache.GetString(2082113434), vbInformation, ResourceStringCache.GetString(2082112639))
        Else
            Dim confirmation As MsgBoxResult = MsgBox(ResourceStringCache.GetString(2082115980), vbYesNo + vbQuestion, ResourceStringCache.GetString(2082118141))
            If confirmation = MsgBoxResult.Yes Then
                Database.Connection.Open()
                Try
                    ' Statement text is assembled from `ResourceStringCache` pieces with the form
                    ' values placed between them, in this fixed order.
                    Dim insertCommand As New OleDb.OleDbCommand(ResourceStringCache.GetString(2082123371) & _bookingIdLabel.Text &
                                                                ResourceStringCache.GetString(2082112656) & _roomNumberBox.Text &
                                                                ResourceStringCache.GetString(2082112656) & _arrivalPicker.Text &
                                                                ResourceStringCache.GetString(2082112656) & _departurePicker.Text &
                                                                ResourceStringCache.GetString(2082112656) & _todayLabel.Text &
                                                                ResourceStringCache.GetString(2082112656) & _childCountBox.Text &
                                                                ResourceStringCache.GetString(2082112656) & _adultCountBox.Text &
                                                                ResourceStringCache.GetString(2082112656) & _paidBox.Text &
                                                                ResourceStringCache.GetString(2082112656) & _roomCodeLabel.Text &
                                                                ResourceStringCache.GetString(2082112656) & presetValue &
                                                                ResourceStringCache.GetString(2082112656) & presetValue2 &
                                                                ResourceStringCache.GetString(2082112666), Database.Connection)
                    insertCommand.ExecuteNonQuery()
                    ' The two follow-up statements also come from `ResourceStringCache`, completed
                    ' by appending the booking id and the room number respectively.
                    Dim bookingCommand As New OleDb.OleDbCommand(ResourceStringCache.GetString(2082123445) & _bookingIdLabel.Text, Database.Connection)
                    bookingCommand.ExecuteNonQuery()
                    Dim roomCommand As New OleDb.OleDbCommand(ResourceStringCache.GetString(2082123407) & _roomNumberBox.Text, Database.Connection)
                    roomCommand.ExecuteNonQuery()
                    MsgBox(ResourceStringCache.GetString(2082123599), vbInformation, ResourceStringCache.GetString(2082118141))
                    clearRes()
                Finally
                    ' Closes the connection even when a statement throws; the exception then
                    ' leaves the method, skipping the reloads below.
                    Database.Connection.Close()
                End Try
                ' Runs only after the connection is closed, since `LoadNextBookingNumber` opens it
                ' again.
                LoadNextBookingNumber()
                upldLvRes()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A past arrival is snapped to today, which raises this event again and takes the `Else`
    ''' branch. Otherwise departure moves to the next day, which triggers `RecalculateTotals`.
    ''' </summary>
    Public Sub OnArrivalChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _arrivalPicker.ValueChanged

        If _arrivalPicker.Value.Date < DateTime.Now.Date Then
            _arrivalPicker.Value = DateTime.Now.Date
        Else
            _departurePicker.Value = _arrivalPicker.Value.Date.AddDays(1)
        End If

    End Sub

#Region "+/-dětí"
    ''' <summary>
    ''' Adding stops only when adults plus children equal the capacity exactly: with capacity 4 and
    ''' 2+2, nothing changes.
    ''' </summary>
    Public Sub OnPlusAdultClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _plusAdultButton.Click
        Dim sum As Integer = CInt(Fix(Val(_adultCountBox.Text) + Val(_childCountBox.Text)))

        If sum = Val(_capacityLabel.Text) Then
            Exit Sub
        Else
            _adultCountBox.Text = Convert.ToString(Val(_adultCountBox.Text) + 1)
        End If
    End Sub

    Public Sub OnPlusChildClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _plusChildButton.Click


        Dim sum As Integer = CInt(Fix(Val(_adultCountBox.Text) + Val(_childCountBox.Text)))
        If sum = Val(_capacityLabel.Text) Then
            Exit Sub
        Else
            _childCountBox.Text = Convert.ToString(Val(_childCountBox.Text) + 1)
        End If
    End Sub

    ''' <summary>
    ''' At zero the count is rewritten through `Val`, so blank text becomes "0" and the count never
    ''' goes below zero.
    ''' </summary>
    Public Sub OnMinusAdultClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _minusAdultButton.Click

        If Val(_adultCountBox.Text) = 0 Then
            _adultCountBox.Text = Convert.ToString(Val(_adultCountBox.Text))
        Else
            _adultCountBox.Text = Convert.ToString(Val(_adultCountBox.Text) - 1)
        End If
    End Sub

    Public Sub OnMinusChildClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _minusChildButton.Click
        If Val(_childCountBox.Text) = 0 Then
            _childCountBox.Text = Convert.ToString(Val(_childCountBox.Text))
        Else
            _childCountBox.Text = Convert.ToString(Val(_childCountBox.Text) - 1)
        End If
    End Sub

    ''' <summary>
    ''' `ID` is matched against the combo text, and newest bookings come first, so row 0 supplies
    ''' the room code and discount. With no rows, both labels keep their previous values.
    ''' </summary>
    Public Sub OnClientChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _clientCombo.SelectedIndexChanged
        Database.Connection.Open()
        Dim Dt As New DataTable
        Database.Adapter = New OleDb.OleDbDataAdapter("Select * from viewAddRes where ID=? order by IDRezervace DESC", Database.Connection)
        ' OleDb binds `?` placeholders by position; the "@ID" name is not used for matching.
        Database.Adapter.SelectCommand.Parameters.AddWithValue("@ID", _clientCombo.Text)
        Try
            Database.Adapter.Fill(Dt)
            If Dt.Rows.Count > 0 Then
                ' `DirectCast` requires the column to already hold a `String`; any other type
                ' throws here.
                _roomCodeLabel.Text = DirectCast(Dt.Rows(0)("Cena_Ubyt_jedn"), String)
                _discountRateLabel.Text = DirectCast(Dt.Rows(0)("Bonus"), String)
            End If

            ' Gross 1500 with discount 0.1 gives 1500 - 150 = 1350. The alert then shows half of
            ' that, 675.
            _totalBox.Text = Convert.ToString(Val(_grossTotalLabel.Text) - (Val(_grossTotalLabel.Text) * Val(_discountRateLabel.Text)))

            _alertLabel.Text = "Počet událostí " & (Val(_totalBox.Text) * 0.5).ToString
        Finally
            Database.Adapter.Dispose()
            Database.Connection.Close()
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Allows digits, backspace and '.'; pasted text bypasses this filter. `Val` later reads only
    ''' up to the first invalid character, so "12.5.3" counts as 12.5.
    ''' </summary>
    Public Sub AllowOnlyNumericKeys(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _paidBox.KeyPress

        If (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If

    End Sub

    Public Sub OnPaidChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _paidBox.TextChanged
        ' Total 1350 minus 1000 paid gives 350. The balance is recalculated only when the paid
        ' text changes, not when the total does.
        _balanceBox.Text = Convert.ToString(Val(_totalBox.Text) - Val(_paidBox.Text))
    End Sub

    Public Sub OnRoomRateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _roomRateBox.TextChanged
        ' Total is reset to the undiscounted gross, so a discount applied earlier by
        ' `OnClientChanged` is lost when the rate changes afterwards.
        _grossTotalLabel.Text = Convert.ToString(Val(_roomRateBox.Text) * Val(_nightsBox.Text))
        _totalBox.Text = Convert.ToString(Val(_roomRateBox.Text) * Val(_nightsBox.Text))
    End Sub


    ''' <summary>
    ''' Set by `OnBookingSelected` and read by the delete and edit handlers. They stay 0 until a
    ''' booking is clicked and keep the last match afterwards.
    ''' </summary>
    Dim currVal As String
    Dim idRes As Integer
    Dim idRecv As Integer
    Dim idKid As Integer
    ''' <summary>
    ''' `SelectedItems.Item(0)` throws when nothing is selected. The view is re-read and each row's
    ''' "Res-" text is rebuilt to find the clicked booking. If no row matches, the fields keep their
    ''' earlier values.
    ''' </summary>
    Public Sub OnBookingSelected(ByVal sender As Object, ByVal e As System.EventArgs) Handles _bookingsList.Click
        currVal = _bookingsList.SelectedItems.Item(0).Text
        Database.Connection.Open()
        Dim dt As New DataTable("Rezervace")
        Database.Adapter = New OleDb.OleDbDataAdapter("Select * from viewrezervace", Database.Connection)
        Database.Adapter.Fill(dt)
        Dim i As Integer = 0
        For i = 0 To dt.Rows.Count - 1 Step 1
            If currVal = "Res-" & Val(dt.Rows(i)("IDRezervace")).ToString("0000") Then
                idRecv = Convert.ToInt32(dt.Rows(i)(ResourceStringCache.GetString(2082113169)))
                idKid = Convert.ToInt32(dt.Rows(i)(ResourceStringCache.GetString(2082115049)))
                idRes = Convert.ToInt32(dt.Rows(i)("IDRezervace"))
                Exit For
            End If
        Next i
        Database.Adapter.Dispose()
        Database.Connection.Close()

    End Sub


    Public Sub OnRemoveBookingClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _removeBookingButton.Click
        Dim confirmation As MsgBoxResult = MsgBox("Opravdu chcete smazat rezervaci?" _
                                                       , vbYesNo + vbQuestion, "Smazat?")
        If confirmation = MsgBoxResult.Yes Then
            Database.Connection.Open()
            ' Each delete uses its own id field, all captured from the same row in
            ' `OnBookingSelected`.
            Dim del As New OleDb.OleDbCommand("DELETE from Rezervace where IDRezervace=" & idRes.ToString, Database.Connection)
            del.ExecuteNonQuery()
            Dim del1 As New OleDb.OleDbCommand("DELETE from VBPostelem where IDRezervace=" & idRecv.ToString, Database.Connection)
            del1.ExecuteNonQuery()
            Dim del2 As New OleDb.OleDbCommand("DELETE from Pocet_osob where IDRezervace=" & idKid.ToString, Database.Connection)
            del2.ExecuteNonQuery()
            Database.Connection.Close()
            ' Runs after the connection is closed, so the list reload can open it again through
            ' `Fill`.
            upldLvRes()
            MsgBox("Rezervace smazána", vbInformation, "Smazat?")
        End If
    End Sub

    Public Sub OnEditRecordClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _editRecordButton.Click
        Dim confirmation As MsgBoxResult = MsgBox("Upravit data?", vbYesNo + vbQuestion, "Zavřít?")
        If confirmation = MsgBoxResult.Yes Then
            Database.Connection.Open()
            Try
                ' Statement texts come from `ResourceStringCache`, each completed by appending one
                ' of the stored ids. The reload and message run only if all three succeed.
                Dim upload As New OleDb.OleDbCommand(ResourceStringCache.GetString(2082122872) & idRes.ToString, Database.Connection)
                upload.ExecuteNonQuery()
                Dim upload1 As New OleDb.OleDbCommand(ResourceStringCache.GetString(2082119297) & idRecv.ToString, Database.Connection)
                upload1.ExecuteNonQuery()
                Dim upload2 As New OleDb.OleDbCommand(ResourceStringCache.GetString(2082119493) & idKid.ToString, Database.Connection)
                upload2.ExecuteNonQuery()
            Finally
                Database.Connection.Close()
            End Try
            upldLvRes()
            MsgBox("Událost upravena", vbInformation, "Zavřít?")
        End If
    End Sub

    ''' <summary>
    ''' Empty; selection is handled by `OnBookingSelected` on `Click`.
    ''' </summary>
    Public Sub OnSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _bookingsList.SelectedIndexChanged

    End Sub
End Class
