' Main window of the application: its toolbar buttons and File, View and Help menu items each open
' another form modally through that form's GetInstance and ShowDialog, so control returns here
' only after the dialog closes. A shared field keeps at most one live MainForm, which GetInstance
' creates on demand and the FormClosed handler clears. Closing and exiting ask for confirmation
' first. Hiding leaves the form alive, and one hide path also closes Database.StatementConnection.
' A timer keeps the status clock current.
Partial Public Class MainForm
    ''' <summary>
    ''' Holds the live form, or Nothing once it has closed, so that GetInstance never hands back a
    ''' form that is already closed.
    ''' </summary>
    Private Shared instance As MainForm

    Public Shared Function GetInstance() As MainForm
        If instance Is Nothing Then
            instance = New MainForm
            ' The handler is attached only when a new form is built, so each instance registers it
            ' exactly once.
            AddHandler instance.FormClosed, AddressOf OnInstanceClosed
        End If
        Return instance
    End Function
    Private Shared Sub OnInstanceClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        instance = Nothing
    End Sub

    ''' <summary>
    ''' Answering No sets Cancel, which keeps the window open. Answering Yes runs End, which stops
    ''' the process at that point instead of letting the close continue.
    ''' </summary>
    Sub OnFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim answer = MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")
        If answer = MsgBoxResult.No Then
            e.Cancel = True
        Else
            End
        End If
    End Sub


    Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub OpenSalesDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarSalesButton.Click
        SalesForm.GetInstance().ShowDialog()
    End Sub

    ''' <summary>
    ''' Ends the program directly rather than calling Close, so the user sees only this prompt and
    ''' not the FormClosing prompt as well.
    ''' </summary>
    Sub OnExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarExitButton.Click
        Dim answer = MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")
        If answer = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Closes Database.StatementConnection before hiding. Hide does not close the form, so
    ''' FormClosed does not fire and the shared instance stays set.
    ''' </summary>
    Sub OnHideClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarHideButton.Click
        Dim answer = MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")
        If answer = MsgBoxResult.Yes Then
            Database.StatementConnection.Close()
            Me.Hide()
        End If

    End Sub

    Sub OpenEntry2Dialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarEntry2Button.Click
        EntryForm2.GetInstance().ShowDialog()
    End Sub

    Sub OpenRecordManagerDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarRecordManagerButton.Click
        RecordManagerForm.GetInstance().ShowDialog()
    End Sub


    Sub OpenBookingDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarBookingButton.Click
        BookingForm.GetInstance().ShowDialog()
    End Sub

    Sub OpenSalesDialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuSalesItem.Click
        SalesForm.GetInstance().ShowDialog()
    End Sub

    Sub OpenBookingDialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuBookingItem.Click
        BookingForm.GetInstance().ShowDialog()
    End Sub


    ''' <summary>
    ''' Unlike OnHideClick, this hides the form without closing Database.StatementConnection.
    ''' </summary>
    Sub HideOnConfirm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuHideItem.Click
        Dim answer = MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")
        If answer = MsgBoxResult.Yes Then
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so the user is asked to confirm through OnFormClosing.
    ''' </summary>
    Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuCloseItem.Click
        Close()
    End Sub
    Sub OpenEntryDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarEntryButton.Click
        EntryForm.GetInstance().ShowDialog()

    End Sub
    Sub OnViewMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenu.Click

    End Sub

    Sub OnFileMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenu.Click

    End Sub


    Sub OpenRecordListDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuRecordListItem.Click
        RecordListForm.GetInstance().ShowDialog()

    End Sub

    Sub OpenItemListDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuItemListItem.Click
        ItemListForm.GetInstance().ShowDialog()
    End Sub


    Sub OpenRecordManagerDialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuRecordManagerItem.Click
        RecordManagerForm.GetInstance().ShowDialog()

    End Sub
    Sub OpenReportDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuReportItem.Click
        ReportForm.GetInstance().ShowDialog()
    End Sub

    ''' <summary>
    ''' The date comes from DateTime.Now and the time from TimeOfDay. "yyy" prints at least three
    ''' year digits, so a four-digit year appears in full.
    ''' </summary>
    Sub UpdateStatusTime(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        Dim current As DateTime = DateTime.Now
        ' ClockTimer ticks every 1000 ms.
        ClockLabel.Text = "Текущее время " + current.ToString("dd.MM.yyy") + " " + TimeOfDay.ToString("HH:mm:ss")
    End Sub

    Sub OpenRecordEditDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuRecordEditItem.Click
        RecordEditForm.GetInstance().ShowDialog()
    End Sub
    Sub OpenRecordManagerDialogOnList(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuRecordManagerItem.Click
        ' Its Load selects the entry tab, so the list tab is chosen once the window shows.
        Dim form As RecordManagerForm = RecordManagerForm.GetInstance()
        ' The lambda runs once the dialog is shown, after its Load has run, so this tab choice
        ' overrides the one Load made.
        AddHandler form.Shown, Sub() form.MainTabs.SelectedTab = form.ListTab
        form.ShowDialog()
    End Sub
    Sub OpenEntry2DialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuEntry2Item.Click
        EntryForm2.GetInstance().ShowDialog()
    End Sub

    ''' <summary>
    ''' Passes a fixed web address to Process.Start.
    ''' </summary>
    Private Sub OnLinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://developer.example/")
    End Sub
End Class
