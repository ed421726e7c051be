''' <summary>
''' Checks the main window as the program starts it: its title, menus, toolbar, clock and exit
''' question, and that each menu and toolbar item opens its form. The same window stays open across
''' all tests, so a test that hides it shows it again before moving on.
''' </summary>
Public NotInheritable Class MainWindowTests
    Public Shared Sub OpensWithItsMenusAndToolbar()
        Ui.Check(True, Ui.Main.Visible, "main window shown")
        Ui.Check("Термо", Ui.Main.Text, "title")
        Ui.Check("Файл|Управление |Сервис", String.Join("|", Ui.Main.MainMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text)), "menus")
        Dim buttons = Ui.Main.MainToolStrip.Items.OfType(Of ToolStripButton)().ToList()
        Ui.Check(7, buttons.Count, "toolbar buttons")
        Ui.Check(True, buttons.All(Function(b) b.Image IsNot Nothing), "toolbar images")
    End Sub

    ''' <summary>
    ''' The clock label changes only when timer ticks are handled, so the loop keeps pumping window
    ''' messages for 1.5 seconds instead of sleeping in one block. The shown time may lag the
    ''' current time by up to 3 seconds.
    ''' </summary>
    Public Shared Sub ClockShowsTheCurrentTimeAfterATick()
        Dim until As Date = Date.Now.AddSeconds(1.5)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Dim shown As String = Ui.Main.ClockLabel.Text
        Dim day As String = "Текущее время " & Date.Now.ToString("dd.MM.yyyy") & " "
        Ui.Check(True, shown.StartsWith(day), "clock date in " & shown)
        Dim time As TimeSpan = TimeSpan.Parse(shown.Substring(day.Length))
        Ui.Check(True, Math.Abs((Date.Now.TimeOfDay - time).TotalSeconds) < 3, "clock time in " & shown)
    End Sub

    Public Shared Sub LeavingAnsweredNoKeepsTheWindow()
        ' Close, exit and both hide items ask the same question exactly once each, and answering
        ' No leaves the window shown.
        For Each item As ToolStripItem In {Ui.Main.FileMenuCloseItem, Ui.Main.ToolbarExitButton, Ui.Main.ToolbarHideButton, Ui.Main.FileMenuHideItem}
            Ui.Messages.Clear()
            Ui.Answer(DialogResult.No)
            item.PerformClick()
            Ui.Check("Выход: Хотите выйти?", Ui.Messages.Single(), item.Text & " asks")
            Ui.Check(True, Ui.Main.Visible, item.Text & " answered No keeps the window")
        Next
    End Sub

    Public Shared Sub HideAnsweredYesHidesTheWindow()
        For Each item As ToolStripItem In {Ui.Main.ToolbarHideButton, Ui.Main.FileMenuHideItem}
            Ui.Answer(DialogResult.Yes)
            item.PerformClick()
            Ui.Check(False, Ui.Main.Visible, item.Text & " answered Yes hides the window")
            ' Shows the window again so the next item starts from a visible window.
            Ui.Main.Show()
        Next
    End Sub

    Public Shared Sub EachMenuAndToolbarItemReachesItsForm()
        Dim main = Ui.Main
        ' Several forms can be reached from two items, and RecordManagerForm from three, so every
        ' entry point is tried.
        Dim targets As New Collections.Generic.Dictionary(Of ToolStripItem, Type) From {
            {main.ToolbarSalesButton, GetType(SalesForm)}, {main.FileMenuSalesItem, GetType(SalesForm)},
            {main.ToolbarEntryButton, GetType(EntryForm)},
            {main.ToolbarBookingButton, GetType(BookingForm)}, {main.FileMenuBookingItem, GetType(BookingForm)},
            {main.ToolbarRecordManagerButton, GetType(RecordManagerForm)}, {main.HelpMenuRecordManagerItem, GetType(RecordManagerForm)},
            {main.ToolbarEntry2Button, GetType(EntryForm2)}, {main.HelpMenuEntry2Item, GetType(EntryForm2)},
            {main.ViewMenuRecordListItem, GetType(RecordListForm)}, {main.ViewMenuRecordManagerItem, GetType(RecordManagerForm)},
            {main.ViewMenuReportItem, GetType(ReportForm)}, {main.ViewMenuItemListItem, GetType(ItemListForm)},
            {main.HelpMenuRecordEditItem, GetType(RecordEditForm)}}
        ' Each opened dialog must have the mapped type, so an item that opens the wrong form
        ' fails.
        For Each target In targets
            ' RecordEditForm's list reads a hidden column name from the shipped statements.
            Ui.InDialog(Of Form)(AddressOf target.Key.PerformClick, Function(f) f.GetType() Is target.Value, Sub(form) Ui.PassHidden())
        Next
    End Sub

    Public Shared Sub ListsThatFailToLoadReleaseTheConnection()
        ' Each list stops at a hidden column name; the next one opens the same connection again.
        Ui.Query("INSERT INTO Platne_stavke VALUES (1, 'Izvod 1', '7', 'F-1', 2, '01.12.2026', '05.12.2026', 150, '05.12.2026')")
        ' RecordEditForm opens twice, before and after ReportForm. Its second opening shows that
        ' the first failure gave the connection back.
        For Each item As ToolStripItem In {Ui.Main.HelpMenuRecordEditItem, Ui.Main.ViewMenuReportItem, Ui.Main.HelpMenuRecordEditItem}
            Ui.InDialog(Of Form)(AddressOf item.PerformClick, Function(f) TypeOf f Is RecordEditForm OrElse TypeOf f Is ReportForm, Sub(form) Ui.PassHidden())
        Next
        Ui.Query("DELETE FROM Platne_stavke")
    End Sub
End Class
