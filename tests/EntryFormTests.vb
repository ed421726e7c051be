''' <summary>
''' Checks the first entry form. Its picker lists both statements, and the balance follows total
''' minus paid. Save refuses a missing applicant number and a total below the paid amount, and only
''' then is a correct save tried twice.
''' </summary>
Public NotInheritable Class EntryFormTests
    Private Shared Sub InEntryForm(ByVal act As Action(Of EntryForm))
        Ui.InDialog(AddressOf Ui.Main.ToolbarEntryButton.PerformClick, act)
    End Sub

    Public Shared Sub PickerOpensAndBalanceFollowsTotal()
        InEntryForm(Sub(form)
                        Ui.InDialog(Of PickerForm)(AddressOf form.OpenButton.PerformClick, Sub(picker) Ui.Check(2, picker.SelectionList.Items.Count, "statements"))
                        form.PaidBox.Text = "100"
                        form.TotalBox.Text = "150"
                        ' 150 − 100 = 50. With a total of 50 below the 100 paid, the box shows a
                        ' fixed text instead of a negative number.
                        Ui.Check("50", form.BalanceBox.Text, "balance")
                        form.TotalBox.Text = "50"
                        Ui.Check("О, Боже мой...", form.BalanceBox.Text, "total below paid")
                        Ui.Check("False|False|True", String.Join("|", Ui.Refuses(form.TotalBox, "7"c), Ui.Refuses(form.TotalBox, "."c), Ui.Refuses(form.TotalBox, "a"c)), "keys refused")
                    End Sub)
    End Sub

    Public Shared Sub SaveRefusesItsMistakesAndReleasesTheConnection()
        InEntryForm(Sub(form)
                        Ui.Messages.Clear()
                        Ui.Answer(DialogResult.OK)
                        ' The first save has no code. The second has code 7 but pays 100 against a
                        ' total of 50, which gives the second message.
                        form.SaveButton.PerformClick()
                        form.CodeBox.Text = "7"
                        form.PaidBox.Text = "100"
                        form.TotalBox.Text = "50"
                        Ui.Answer(DialogResult.OK)
                        form.SaveButton.PerformClick()
                        Ui.Check("Ошибка!: ВЫ НЕ УКАЗАЛИ № ЗАЯВИТЕЛЯ!|Ошибка!: Внимание! Недостаточно остатков для изъятия, пожалуйста, ВВЕДИТЕ КОЛИЧЕСТВО ИЗЪЯТИЯ ЕЩЕ РАЗ!",
                                 String.Join("|", Ui.Messages), "messages")
                        form.TotalBox.Text = "150"
                        Ui.ClickHiddenTwice(form.SaveButton) ' a failed update leaves the connection free for the next try
                    End Sub)
    End Sub
End Class
