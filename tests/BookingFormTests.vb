Public NotInheritable Class BookingFormTests
    Public Shared Sub OpensWithNextNumberAndCompanies()
        Ui.InDialog(Of BookingForm)(AddressOf Ui.Main.ToolbarButtonAl.PerformClick,
            Sub(form)
                Ui.Check("RES-0", form._bookingNumberBox.Text, "next number")
                Ui.Check("Agro Trade|Bystrica Metal", String.Join("|", form._roomTypeCombo.Items.Cast(Of Object)), "companies")
                Ui.Check(0, form._bookingsList.Items.Count, "reservations")
            End Sub)
    End Sub

    Public Shared Sub SelectionListsInspectorsAndFillsTheForm()
        Ui.InDialog(Of BookingForm)(AddressOf Ui.Main.ToolbarButtonAl.PerformClick,
            Sub(form)
                Dim shown As String() = Nothing
                Ui.WhenShown(Of SelectionForm)(Function(f) True,
                    Sub(selection)
                        shown = Ui.Rows(selection.SelectionView)
                        Ui.DoubleClick(selection.SelectionView, 1)
                    End Sub)
                form._pickRoomButton.PerformClick()
                Ui.Check("Jana|Dvořáková|80|2 Petr|Novák|120|3", String.Join(" ", shown), "inspectors by first name")
                Ui.Check("Petr|Novák|120|3", String.Join("|", form._roomNumberBox.Text, form._roomDescriptionBox.Text, form._roomRateBox.Text, form._capacityLabel.Text), "picked inspector")
                Ui.Check("Petr", SalesForm.GetInstance().CodeBox.Text, "picked inspector in SalesForm")
            End Sub)
    End Sub
End Class
