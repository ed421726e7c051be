Public NotInheritable Class SalesFormTests
    Public Shared Sub OpensWithNextNumberAndDates()
        Ui.InDialog(Of SalesForm)(AddressOf Ui.Main.ToolbarButtonAk.PerformClick,
            Sub(form)
                Ui.Check("FR0001", form.NumberBox.Text, "next number")
                Ui.Check(Date.Today.ToString("dd.MM.yyyy"), form.DateBox.Text, "date")
                Ui.Check(Date.Today.AddDays(1), form.DueDatePicker.Value.Date, "due date")
                Ui.Check(0, form.ProductComboBox.Items.Count, "products")
                Ui.Check(0, form.RecordList.Items.Count, "records")
            End Sub)
    End Sub

    Public Shared Sub PickerListsStatementsAndFillsTheForm()
        Ui.InDialog(Of SalesForm)(AddressOf Ui.Main.ToolbarButtonAk.PerformClick,
            Sub(form)
                Dim shown As String() = Nothing
                Ui.WhenShown(Of PickerForm)(Function(f) True,
                    Sub(picker)
                        shown = Ui.Rows(picker.SelectionList)
                        Ui.DoubleClick(picker.SelectionList, 1)
                    End Sub)
                form.ItemsButton.PerformClick()
                Ui.Check("1|Izvod 1|10|7 2|Izvod 2|15|9", String.Join(" ", shown), "statements")
                Ui.Check("2", form.RecordIdLabel.Text, "picked id")
                Ui.Check("Izvod 2,15,9", form.NameBox.Text, "picked statement")
                Ui.Check("2", BookingForm.GetInstance()._bookingIdLabel.Text, "picked id in BookingForm")
            End Sub)
    End Sub
End Class
