''' <summary>
''' Drives the booking form from the main toolbar and checks its numbering, both pickers, price and
''' balance arithmetic, date and guest limits, and its save, delete and close questions. Every check
''' runs inside the InBookingForm callback while the dialog is open. Rows a test inserts are deleted
''' again before it ends, because the next-number test expects an empty reservation table and other
''' tests expect the original companies, inspectors and statements.
''' </summary>
Public NotInheritable Class BookingFormTests
    Private Shared Sub InBookingForm(ByVal act As Action(Of BookingForm))
        Ui.InDialog(AddressOf Ui.Main.ToolbarBookingButton.PerformClick, act)
    End Sub

    ''' <summary>
    ''' With no reservations, the number box reads RES-0. Once rows 3 and 1 exist, reloading gives
    ''' the highest id plus one, 3 + 1 = 4, padded to four digits as Res-0004. The rows are deleted
    ''' before the check so the table is empty again for later tests.
    ''' </summary>
    Public Shared Sub OpensWithNextNumberAndCompanies()
        InBookingForm(Sub(form)
                          Ui.Check("RES-0", form._bookingNumberBox.Text, "next number")
                          Ui.Check("Agro Trade|Bystrica Metal", String.Join("|", form._clientCombo.Items.Cast(Of Object)), "companies")
                          Ui.Check(0, form._bookingsList.Items.Count, "reservations")
                          Ui.Query("INSERT INTO Rezervace (IDRezervace) VALUES (3), (1)")
                          form.LoadNextBookingNumber()
                          Ui.Query("DELETE FROM Rezervace")
                          Ui.Check("Res-0004", form._bookingNumberBox.Text, "number after the highest")
                      End Sub)
    End Sub

    ''' <summary>
    ''' Inspectors are listed by first name, so Jana comes before Petr and index 1 picks Petr. His
    ''' rate of 120 and capacity of 3 fill the room boxes. The same pick also reaches the SalesForm
    ''' instance, whose code box takes the first name.
    ''' </summary>
    Public Shared Sub SelectionListsInspectorsAndFillsTheForm()
        InBookingForm(Sub(form)
                          Dim shown As String() = Ui.Pick(form._pickRoomButton, 1)
                          Ui.Check("Jana|Dvořáková|80|2 Petr|Novák|120|3", String.Join(" ", shown), "inspectors by first name")
                          Ui.Check("Petr|Novák|120|3", String.Join("|", form._roomNumberBox.Text, form._roomDescriptionBox.Text, form._roomRateBox.Text, form._capacityLabel.Text), "picked inspector")
                          Ui.Check("Petr", SalesForm.GetInstance().CodeBox.Text, "picked inspector in SalesForm")
                      End Sub)
    End Sub

    ''' <summary>
    ''' Statement index 0 fills the id label with 1 and the guest box with its fields joined by
    ''' commas. Worked total: Petr's rate of 120 over 3 nights is 360, and the second company's
    ''' discount of 0.25 leaves 360 × 0.75 = 270. Paying 100 then leaves 270 − 100 = 170.
    ''' </summary>
    Public Shared Sub CompanySetsPriceCodeDiscountAndTotal()
        InBookingForm(Sub(form)
                          Ui.Pick(form._pickGuestButton, 0)
                          Ui.Check("1|Izvod 1,10,7", form._bookingIdLabel.Text & "|" & form._guestNameBox.Text, "picked statement")
                          Ui.Pick(form._pickRoomButton, 1)
                          form._departurePicker.Value = form._arrivalPicker.Value.AddDays(3)
                          form._clientCombo.SelectedIndex = 1
                          Ui.Check("B2|0.25|270|Počet událostí 135", String.Join("|", form._roomCodeLabel.Text, form._discountRateLabel.Text, form._totalBox.Text, form._alertLabel.Text), "company terms")
                          form._paidBox.Text = "100"
                          Ui.Check("170", form._balanceBox.Text, "balance of the discounted total")
                      End Sub)
    End Sub

    ''' <summary>
    ''' Jana's room costs 80 a night and holds 2 guests, and these figures drive every number below.
    ''' </summary>
    Public Shared Sub DatesCountersAndPaid()
        InBookingForm(Sub(form)
                          Ui.Pick(form._pickRoomButton, 0)
                          ' An arrival set in the past is pulled back to today.
                          form._arrivalPicker.Value = Date.Today.AddDays(-2)
                          Ui.Check(Date.Today, form._arrivalPicker.Value.Date, "arrival never before today")
                          ' Moving arrival to today + 2 pushes departure to the day after it,
                          ' today + 3.
                          form._arrivalPicker.Value = Date.Today.AddDays(2)
                          Ui.Check(Date.Today.AddDays(3), form._departurePicker.Value.Date, "departure follows arrival")
                          ' Departure on today + 6 gives 6 − 2 = 4 nights, so 4 × 80 = 320. No
                          ' company discount applies, so the gross total and the total match.
                          form._departurePicker.Value = Date.Today.AddDays(6)
                          Ui.Check("4|320|320", String.Join("|", form._nightsBox.Text, form._grossTotalLabel.Text, form._totalBox.Text), "nights and totals")
                          ' A departure before arrival is refused: it returns to today + 3, and
                          ' the night count drops to 1.
                          form._departurePicker.Value = Date.Today.AddDays(1)
                          Ui.Check("1|" & Date.Today.AddDays(3).ToString("d"), form._nightsBox.Text & "|" & form._departurePicker.Value.ToString("d"), "departure never before arrival")

                          ' Adults and children share the capacity of 2. After one adult and one
                          ' child, the second adult press changes nothing.
                          form._plusAdultButton.PerformClick()
                          form._plusChildButton.PerformClick()
                          form._plusAdultButton.PerformClick()
                          Ui.Check("1|1", form._adultCountBox.Text & "|" & form._childCountBox.Text, "guests stop at the capacity")
                          form._minusChildButton.PerformClick()
                          form._minusChildButton.PerformClick()
                          Ui.Check("0", form._childCountBox.Text, "children stop at 0")

                          ' One night at 80 minus 30 paid leaves 50. The paid box lets digits and
                          ' the decimal point through but refuses a letter.
                          form._paidBox.Text = "30"
                          Ui.Check("50", form._balanceBox.Text, "balance")
                          Ui.Check("False|False|True", String.Join("|", Ui.Refuses(form._paidBox, "7"c), Ui.Refuses(form._paidBox, "."c), Ui.Refuses(form._paidBox, "a"c)), "keys refused")
                      End Sub)
    End Sub

    ''' <summary>
    ''' Saving with a statement picked but no room stops at a single message, whose caption and text
    ''' come from hidden strings.
    ''' </summary>
    Public Shared Sub SaveRefusesNothingPicked()
        InBookingForm(Sub(form)
                          Ui.Pick(form._pickGuestButton, 0)
                          Ui.Messages.Clear()
                          Ui.Answer(DialogResult.OK)
                          form._saveButton.PerformClick()
                          Ui.Check(": ", Ui.Messages.Single(), "no room picked: the code's message (hidden)")
                          Ui.Pick(form._pickRoomButton, 0)
                          Ui.ClickHiddenTwice(form._saveButton) ' a failed insert leaves the connection free for the next try
                      End Sub)
    End Sub

    ''' <summary>
    ''' Reservation 0 gets one row in each of three tables. Answering Yes to the question and OK to
    ''' the confirmation must leave all three empty, which the summed count checks. SQLite returns
    ''' counts as Long, hence 0L.
    ''' </summary>
    Public Shared Sub DeleteRunsItsDeletesAndClosingAsks()
        InBookingForm(Sub(form)
                          Ui.Query("INSERT INTO Rezervace (IDRezervace) VALUES (0); INSERT INTO VBPostelem VALUES (0); INSERT INTO Pocet_osob VALUES (0, 2)")
                          form._mainTabs.SelectedTab = form._bookingsTab
                          Ui.Messages.Clear()
                          Ui.Answer(DialogResult.Yes, DialogResult.OK)
                          form._removeBookingButton.PerformClick()
                          Ui.Check("Smazat?: Opravdu chcete smazat rezervaci?|Smazat?: Rezervace smazána", String.Join("|", Ui.Messages), "delete asks and confirms")
                          Ui.Check(0L, Ui.Query("SELECT (SELECT count(*) FROM Rezervace) + (SELECT count(*) FROM VBPostelem) + (SELECT count(*) FROM Pocet_osob)").Rows(0)(0), "rows left")
                          Ui.ClickHiddenTwice(form._editRecordButton) ' "Úprava záznamu": a failed update leaves the connection free

                          ' Answering No to the close question keeps the form open.
                          Ui.Answer(DialogResult.No)
                          form.Close()
                          Ui.Check("Zavřít?: Opravdu chcete zavřít formulář? Změny nebudou uloženy.", Ui.Messages.Last(), "closing asks")
                          Ui.Check(True, form.Visible, "No keeps the form")
                      End Sub)
    End Sub
End Class
