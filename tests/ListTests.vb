''' <summary>
''' Checks the rows the sales list and the hires list show, column by column.
''' </summary>
Public NotInheritable Class ListTests
    Public Shared Sub SalesListComputesDaysAndProfit()
        ' Row 3 runs from 01.12 to 04.12, so its day column reads 3, while rows 1 and 2 read 4 and
        ' 2. Ids are padded to eight digits.
        Ui.Query("INSERT INTO Sales VALUES (3, 'Ivan', 'Malý', 'K3', 10, '01.12.2026', '04.12.2026', '5', 'áno', 20, '0.15')")
        Ui.InDialog(Of RecordListForm)(AddressOf Ui.Main.ViewMenuRecordListItem.PerformClick,
            Sub(form)
                Ui.Check("00000001|Ján Kováč|K1|01.12.2026|05.12.2026|4|12|áno|ks  20,00|0.25|ks  10,00 " &
                         "00000002|Eva Horváthová|K2|02.12.2026|04.12.2026|2|8|nie|ks  10,00|0|Vypredali ste sa! " &
                         "00000003|Ivan Malý|K3|01.12.2026|04.12.2026|3|5|áno|ks  20,00|0.15|ks  5,50",
                         String.Join(" ", Ui.Rows(form.ItemList)), "sales")
            End Sub)
    End Sub

    Public Shared Sub HiresListShowsTheRows()
        Ui.InDialog(Of RecordManagerForm)(AddressOf Ui.Main.ToolbarRecordManagerButton.PerformClick,
            Sub(form) Ui.Check("1|Október|12|2|10 2|November|8|1|7", String.Join(" ", Ui.Rows(form.RecordList)), "hires"))
    End Sub
End Class
