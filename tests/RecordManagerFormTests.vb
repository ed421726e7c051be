''' <summary>
''' Checks the form that edits the monthly hires rows. It covers editing row 2 from the list, adding
''' a row once the form has refused missing fields and a month that already exists, and the menu
''' item that opens the form on its list tab. The added row is deleted afterwards so the other tests
''' keep their two rows.
''' </summary>
Public NotInheritable Class RecordManagerFormTests
    Private Shared Sub InRecordManager(ByVal act As Action(Of RecordManagerForm))
        Ui.InDialog(AddressOf Ui.Main.ToolbarRecordManagerButton.PerformClick, act)
    End Sub

    ''' <summary>
    ''' Joins the four input boxes so a test can compare them as one string.
    ''' </summary>
    Private Shared Function Boxes(ByVal form As RecordManagerForm) As String
        Return String.Join("|", form.NameBox.Text, form.CodeBox.Text, form.AmountBox.Text, form.DescriptionBox.Text)
    End Function

    ''' <summary>
    ''' Double-clicking list row 1 and answering Yes loads row id 2 into the boxes. It also renames
    ''' the save button to &amp;Aktualizovat and switches to tab 0.
    ''' </summary>
    Public Shared Sub EditUpdatesTheRowAndTheList()
        InRecordManager(Sub(form)
                            form.MainTabs.SelectTab(1)
                            Ui.Messages.Clear()
                            Ui.Answer(DialogResult.Yes)
                            Ui.DoubleClick(form.RecordList, 1)
                            Ui.Check("Upozornenie: Ste si naozaj istý, že chcete upravovať?", Ui.Messages.Single(), "edit asks")
                            Ui.Check("November|8|1|7|&Aktualizovat|0", Boxes(form) & "|" & form.SaveButton.Text & "|" & form.MainTabs.SelectedIndex, "row in the boxes")
                            ' Only the code changes, from 8 to 9. The update writes it to id 2,
                            ' leaves Oddelenie at Zapad, and resets the boxes and the button to
                            ' &Pridaj.
                            form.CodeBox.Text = "9"
                            Ui.Answer(DialogResult.OK)
                            form.SaveButton.PerformClick()
                            Ui.Check("Upozornenie: Pôvodné dáta boli aktualizované!", Ui.Messages.Last(), "updated")
                            Ui.Check("2|November|9|1|7", Ui.Rows(form.RecordList)(1), "list")
                            Ui.Check("Zapad|November|9|1|7", String.Join("|", Ui.Query("SELECT Oddelenie, Mesiac, Kagáry, Odpochylené, [Aktualne na oddelenì] FROM hires WHERE id = 2").Rows(0).ItemArray), "row")
                            Ui.Check("||||&Pridaj", Boxes(form) & "|" & form.SaveButton.Text, "boxes cleared")
                        End Sub)
    End Sub

    Public Shared Sub AddChecksItsFieldsAndInsertsTheRow()
        InRecordManager(Sub(form)
                            ' Three saves follow: one without a code, one with November, a month
                            ' already present, and one with December. Each gives one message, in
                            ' that order.
                            Ui.Messages.Clear()
                            form.NameBox.Text = "December"
                            form.AmountBox.Text = "1"
                            form.DescriptionBox.Text = "5"
                            Ui.Answer(DialogResult.OK)
                            form.SaveButton.PerformClick()
                            form.CodeBox.Text = "6"
                            form.NameBox.Text = "November"
                            Ui.Answer(DialogResult.OK)
                            form.SaveButton.PerformClick()
                            form.NameBox.Text = "December"
                            Ui.Answer(DialogResult.OK)
                            form.SaveButton.PerformClick()
                            Ui.Check("Upozornenie: Prosím vyplňte všetky potrebné políčka!|Upozornenie: Takéto mesačné zapatie už existuje|Upozornenie: Dáta boli úspešne zapísané!", String.Join("|", Ui.Messages), "messages")
                            ' The new row takes id 3 and Oddelenie Vychod, a value that none of
                            ' the boxes sets.
                            Ui.Check("Vychod|December|6|1|5", String.Join("|", Ui.Query("SELECT Oddelenie, Mesiac, Kagáry, Odpochylené, [Aktualne na oddelenì] FROM hires WHERE id = 3").Rows(0).ItemArray), "row")
                            Ui.Check("3|December|6|1|5", Ui.Rows(form.RecordList).Last(), "list")
                            Ui.Check("||||&Pridaj", Boxes(form) & "|" & form.SaveButton.Text, "boxes cleared")
                            ' Opusť also clears a box typed into after the last save.
                            form.NameBox.Text = "Január"
                            form.ClearButton.PerformClick()
                            Ui.Check("||||&Pridaj", Boxes(form) & "|" & form.SaveButton.Text, "Opusť clears")
                        End Sub)
        ' Removes the added row so the hires list keeps its two original rows.
        Ui.Query("DELETE FROM hires WHERE id = 3")
    End Sub

    Public Shared Sub InvoiceMenuOpensOnTheList()
        Ui.InDialog(Of RecordManagerForm)(AddressOf Ui.Main.HelpMenuRecordManagerItem.PerformClick, Sub(form) Ui.Check(1, form.MainTabs.SelectedIndex, "list tab"))
    End Sub
End Class
