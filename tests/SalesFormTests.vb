''' <summary>
''' Drives the sales form from the toolbar and checks its numbering and dates, both pickers, the in
''' and out counters, the day and payment arithmetic, and the checks save makes before writing. A
''' statement picked here also reaches the BookingForm instance, whose id label takes the same id.
''' </summary>
Public NotInheritable Class SalesFormTests
    Private Shared Sub InSalesForm(ByVal act As Action(Of SalesForm))
        Ui.InDialog(AddressOf Ui.Main.ToolbarSalesButton.PerformClick, act)
    End Sub

    Public Shared Sub OpensWithNextNumberAndDates()
        InSalesForm(Sub(form)
                        ' With no sales saved, the number starts at FR0001, the date is today in
                        ' dd.MM.yyyy, and the due date is tomorrow.
                        Ui.Check("FR0001", form.NumberBox.Text, "next number")
                        Ui.Check(Date.Today.ToString("dd.MM.yyyy"), form.DateBox.Text, "date")
                        Ui.Check(Date.Today.AddDays(1), form.DueDatePicker.Value.Date, "due date")
                        Ui.Check(0, form.ProductComboBox.Items.Count, "products")
                        Ui.Check(0, form.RecordList.Items.Count, "records")
                    End Sub)
    End Sub

    Public Shared Sub PickerListsStatementsAndFillsTheForm()
        InSalesForm(Sub(form)
                        ' Statement index 1 fills the id label with 2 and the name box with its
                        ' fields joined by commas.
                        Dim shown As String() = Ui.Pick(form.PickerButton, 1)
                        Ui.Check("1|Izvod 1|10|7 2|Izvod 2|15|9", String.Join(" ", shown), "statements")
                        Ui.Check("2", form.RecordIdLabel.Text, "picked id")
                        Ui.Check("Izvod 2,15,9", form.NameBox.Text, "picked statement")
                        Ui.Check("2", BookingForm.GetInstance()._bookingIdLabel.Text, "picked id in BookingForm")
                    End Sub)
    End Sub

    Public Shared Sub CountersDaysAndPayment()
        InSalesForm(Sub(form)
                        Ui.Pick(form.SelectionButton, 1)
                        Ui.Check("Petr|Novák|120|3", String.Join("|", form.CodeBox.Text, form.DescriptionBox.Text, form.PriceBox.Text, form.MaxCountLabel.Text), "picked inspector")
                        ' Petr's maximum of 3 holds the in counter at 3 after three presses, and
                        ' the out press leaves out at 0.
                        For i = 1 To 3
                            form.InPlusButton.PerformClick()
                        Next
                        form.OutPlusButton.PerformClick()
                        Ui.Check("3|0", form.InBox.Text & "|" & form.OutBox.Text, "counters stop at the maximum")
                        ' After in drops to 2, one out press and two out-minus presses still leave
                        ' out at 0, never below it.
                        form.InMinusButton.PerformClick()
                        form.OutPlusButton.PerformClick()
                        form.OutMinusButton.PerformClick()
                        form.OutMinusButton.PerformClick()
                        Ui.Check("2|0", form.InBox.Text & "|" & form.OutBox.Text, "counters stop at 0")

                        ' Moving the due date from tomorrow to today + 3 gives 3 days, so 3 × 120
                        ' = 360. Paying 100 leaves 360 − 100 = 260.
                        form.DueDatePicker.Value = form.DueDatePicker.Value.AddDays(2)
                        Ui.Check("3|360|360", String.Join("|", form.DaysBox.Text, form.SubtotalLabel.Text, form.TotalBox.Text), "days and totals")
                        form.PaymentBox.Text = "100"
                        Ui.Check("260", form.ChangeBox.Text, "change")
                        Ui.Check("False|False|True", String.Join("|", Ui.Refuses(form.PaymentBox, "7"c), Ui.Refuses(form.PaymentBox, "."c), Ui.Refuses(form.PaymentBox, "a"c)), "keys refused")
                    End Sub)
    End Sub

    Public Shared Sub SaveRefusesNothingPickedAndLowPayment()
        InSalesForm(Sub(form)
                        Ui.Messages.Clear()
                        Ui.Answer(DialogResult.OK)
                        ' With nothing picked, save shows a single message built from hidden
                        ' strings.
                        form.SaveButton.PerformClick()
                        Ui.Check(": ", Ui.Messages.Single(), "nothing picked: the code's message (hidden)")

                        Ui.Pick(form.PickerButton, 0)
                        Ui.Pick(form.SelectionButton, 1)
                        ' The total is 360 again. A payment of 179 is under half and is refused
                        ' with a second message, while 180 is exactly half and passes that check.
                        form.DueDatePicker.Value = form.DueDatePicker.Value.AddDays(2)
                        form.PaymentBox.Text = "179"
                        Ui.Answer(DialogResult.OK)
                        form.SaveButton.PerformClick()
                        Ui.Check(": Nemôžete vyhodiť viac vsypu zo skladu ak vyrobenie vyrobku je menj ako 50% z celkového vsypu.", Ui.Messages.Last(), "payment under half the total")
                        Ui.Check(2, Ui.Messages.Count, "messages")
                        form.PaymentBox.Text = "180"
                        Ui.ClickHiddenTwice(form.SaveButton) ' a failed insert leaves the connection free for the next try
                    End Sub)
    End Sub

    Public Shared Sub ClearEmptiesTheFormAndClosingAsks()
        InSalesForm(Sub(form)
                        ' Clear empties the code and price boxes and resets both the in counter
                        ' and the maximum to 0. Closing with the answer No keeps the form open.
                        Ui.Pick(form.SelectionButton, 0)
                        form.InPlusButton.PerformClick()
                        form.ClearButton.PerformClick()
                        Ui.Check("||0|0", String.Join("|", form.CodeBox.Text, form.PriceBox.Text, form.InBox.Text, form.MaxCountLabel.Text), "cleared")
                        Ui.Messages.Clear()
                        Ui.Answer(DialogResult.No)
                        form.Close()
                        Ui.Check("Riadkovanie: Naozaj chcete zatvoriť formulár?", Ui.Messages.Single(), "closing asks")
                        Ui.Check(True, form.Visible, "No keeps the form")
                    End Sub)
    End Sub
End Class
