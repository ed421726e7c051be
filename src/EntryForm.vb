Imports System.Data.OleDb

Public NotInheritable Class EntryForm
    ''' <summary>
    ''' Lazily creates the single shared form and hooks its FormClosed event, so the next call after
    ''' a close builds a fresh form instead of returning the closed one.
    ''' </summary>
    Public Shared Function GetInstance() As EntryForm
        If instance Is Nothing Then
            instance = New EntryForm
            AddHandler instance.FormClosed, AddressOf InstanceClosed

        End If
        Return instance
    End Function
    Private Shared instance As EntryForm
    Private Shared Sub InstanceClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        ' Dropping the shared reference here is what lets GetInstance create a new form.
        instance = Nothing
    End Sub
    Sub OpenDialogClick(ByVal sender As Object, ByVal e As EventArgs) Handles OpenButton.Click
        ' Shown modally, so this handler does not return until the picker closes.
        PickerForm.GetInstance().ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke; empty text returns before the connection is opened, so clearing the
    ''' box (as Load and ClearAllFields do) never queries. Otherwise the typed text is appended to a
    ''' cached command prefix.
    ''' </summary>
    Sub LookupBoxChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LookupBox.TextChanged
        If String.IsNullOrEmpty(LookupBox.Text) Then
            Exit Sub
        End If
        Database.StatementConnection.Open()
        Dim ta As New DataTable("dt")
        Database.StatementAdapter = New OleDbDataAdapter(ResourceStringCache.GetString(2082119280) & LookupBox.Text, Database.StatementConnection)
        Try
            Database.StatementAdapter.Fill(ta)
            ' Only the first row is used; with no rows NameBox and AmountBox keep whatever the
            ' previous lookup put there.
            If ta.Rows.Count > 0 Then
                NameBox.Text = ta.Rows(0).Item(ResourceStringCache.GetString(2082119232))
                ' Val reads the leading number of the column value, which is then formatted with
                ' the same cached format string UpdateBalance uses.
                AmountBox.Text = Val(ta.Rows(0).Item(ResourceStringCache.GetString(2082115039))).ToString(ResourceStringCache.GetString(2082114155))
            End If
        Finally
            Database.StatementAdapter.Dispose()
            Database.StatementConnection.Close()
        End Try
    End Sub

    Sub AllowNumericKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TotalBox.KeyPress
        ' Digits, backspace and period pass; any other key is marked handled so it is not
        ' inserted. Several periods can still be typed.
        If ((e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub

    Sub UpdateBalance(ByVal sender As Object, ByVal e As EventArgs) Handles TotalBox.TextChanged
        ' Only TotalBox changes trigger this; PaidBox's handler is empty, so the balance refreshes
        ' only when the total is edited. Total 30 with paid 40 shows the fixed text instead of a
        ' number.
        If Val(TotalBox.Text) < Val(PaidBox.Text) Then
            BalanceBox.Text = "О, Боже мой..."
            Exit Sub
        End If
        ' Example: total 100 and paid 40 give 60, formatted. Val("12.5.1") reads as 12.5.
        BalanceBox.Text = (Val(TotalBox.Text) - Val(PaidBox.Text)).ToString(ResourceStringCache.GetString(2082114155))
    End Sub

    Sub SaveRecordClick(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        If String.IsNullOrEmpty(CodeBox.Text) Then
            MsgBox("ВЫ НЕ УКАЗАЛИ № ЗАЯВИТЕЛЯ!", MsgBoxStyle.Exclamation, "Ошибка!")
            Exit Sub
        End If
        ' Repeats the UpdateBalance comparison, so a save is refused whenever the balance box
        ' would show the fixed text.
        If Val(TotalBox.Text) < Val(PaidBox.Text) Then
            MsgBox("Внимание! Недостаточно остатков для изъятия, пожалуйста, ВВЕДИТЕ КОЛИЧЕСТВО ИЗЪЯТИЯ ЕЩЕ РАЗ!", MsgBoxStyle.Exclamation, "Ошибка!")
            Exit Sub
        End If
        Dim tb As MsgBoxResult = MsgBox("Вы уверены, что хотите УДАЛИТЬ ВСЕ ДАННЫЕ???", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ВНИМАНИЕ!")
        If tb = MsgBoxResult.Yes Then
            Database.StatementConnection.Open()
            Try
                ' The three commands run in order on one open connection; if one throws, the later
                ' ones are skipped, Finally still closes the connection, and the fields are not
                ' cleared.
                Dim tc As New OleDbCommand(ResourceStringCache.GetString(2082119387) & RecordLabel.Text, Database.StatementConnection)
                tc.ExecuteNonQuery()
                Dim td As New OleDbCommand(ResourceStringCache.GetString(2082119297) & DateCaptionLabel.Text, Database.StatementConnection)
                td.ExecuteNonQuery()
                Dim tf As New OleDbCommand(ResourceStringCache.GetString(2082119493) & LookupBox.Text, Database.StatementConnection)
                tf.ExecuteNonQuery()
                MsgBox("СОЗДАНО УСПЕШНО!", MsgBoxStyle.Information, "ВНИМАНИЕ!")
            Finally
                Database.StatementConnection.Close()
            End Try
            ClearAllFields()
        End If
    End Sub

    ''' <summary>
    ''' RecordLabel, DateCaptionLabel and EndDatePicker are left as they are.
    ''' </summary>
    Sub ClearAllFields()
        CodeBox.Clear()
        SummaryBox.Clear()
        LookupBox.Clear()
        AmountBox.Clear()
        NameBox.Clear()
        QuantityBox.Clear()
        UnitPriceBox.Clear()
        ReferenceBox.Clear()
        ContactBox.Clear()
        EmailBox.Clear()
        PhoneBox.Clear()
        PaidBox.Clear()
        NoteBox.Clear()
        DiscountBox.Clear()
        TotalBox.Clear()
        BalanceBox.Clear()
    End Sub

    Sub RecordLabelChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RecordLabel.TextChanged

    End Sub


    Sub ClearFieldsOnClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ClearAllFields()
    End Sub

    Sub EntryFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LookupBox.Clear()
        ' Clearing LookupBox raises its TextChanged, but the empty-text check stops any query.
        EndDatePicker.Value = Date.Now
    End Sub

    Sub PhoneBoxChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PhoneBox.TextChanged

    End Sub

    Sub EmailBoxChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EmailBox.TextChanged

    End Sub

    Sub PaidBoxChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PaidBox.TextChanged

    End Sub


End Class
