Partial Public Class MainForm
    Private Shared instance As MainForm

    ''' <summary>
    ''' Returns the single cached window, creating it on first use or after the previous one has
    ''' closed.
    ''' </summary>
    Public Shared Function GetInstance() As MainForm
        If instance Is Nothing Then
            instance = New MainForm
            ' A closed form is disposed. Clearing the cache makes the next GetInstance build a new
            ' window rather than return the disposed one.
            AddHandler instance.FormClosed, AddressOf OnInstanceClosed
        End If
        Return instance
    End Function
    Private Shared Sub OnInstanceClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        instance = Nothing
    End Sub

    ''' <summary>
    ''' Any answer other than No runs End, which stops the process at once, so the FormClosed
    ''' handler that clears the cached instance never runs.
    ''' </summary>
    Sub OnFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim answer = Convert.ToString(CObj(MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")))
        If answer = MsgBoxResult.No.ToString Then
            e.Cancel = True
        Else
            End
        End If
    End Sub


    Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub OpenAkDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarButtonAk.Click
        SalesForm.GetInstance().ShowDialog()
    End Sub

    Sub OnExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarExitButton.Click
        Dim answer = Convert.ToString(CObj(MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")))
        ' End exits without raising FormClosing, so no second prompt appears.
        If answer = MsgBoxResult.Yes.ToString Then
            End
        End If
    End Sub

    Sub OnHideClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarHideButton.Click
        Dim answer = Convert.ToString(CObj(MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")))
        If answer = MsgBoxResult.Yes.ToString Then
            Database.cj.Close()
            ' Hiding keeps the form alive and cached, so a later GetInstance returns this same
            ' window.
            Me.Hide()
        End If

    End Sub

    Sub OpenZDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarButtonZ.Click
        EntryForm2.GetInstance().ShowDialog()
    End Sub

    Sub OpenJDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarButtonJ.Click
        RecordManagerForm.GetInstance().ShowDialog()
    End Sub


    Sub OpenAlDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarButtonAl.Click
        BookingForm.GetInstance().ShowDialog()
    End Sub

    Sub OpenAkDialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuAkItem.Click
        SalesForm.GetInstance().ShowDialog()
    End Sub

    Sub OpenAlDialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuAlItem.Click
        BookingForm.GetInstance().ShowDialog()
    End Sub


    Sub HideOnConfirm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuHideItem.Click
        Dim answer = Convert.ToString(CObj(MsgBox("Хотите выйти?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выход")))
        If answer = MsgBoxResult.Yes.ToString Then
            Me.Hide()
        End If
    End Sub

    Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenuCloseItem.Click
        ' Close raises FormClosing, which asks for confirmation and can cancel the close.
        Close()
    End Sub
    Sub OpenVDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarButtonV.Click
        EntryForm.GetInstance().ShowDialog()

    End Sub
    Sub OnViewMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenu.Click

    End Sub

    Sub OnFileMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileMenu.Click

    End Sub


    Sub OpenIDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuIItem.Click
        RecordListForm.GetInstance().ShowDialog()

    End Sub

    Sub OpenWDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuWItem.Click
        ItemListForm.GetInstance().ShowDialog()
    End Sub


    Sub OpenEDialog(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles ViewMenuEItem.Click
        RecordManagerForm.GetInstance().ShowDialog()

    End Sub
    Sub OpenAgDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuAgItem.Click
        ReportForm.GetInstance().ShowDialog()
    End Sub

    Sub UpdateStatusTime(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        Dim current As DateTime = DateTime.Now
        ' Items(2) is the third entry in StatusBar's AddRange order, so reordering those items
        ' moves where this text appears. ClockTimer ticks every 1000 ms.
        StatusBar.Items(2).Text = "Текущее время " + current.ToString("dd.MM.yyy") + " " + TimeOfDay.ToString("HH:mm:ss")
    End Sub

    Sub OpenAdDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuAdItem.Click
        RecordEditForm.GetInstance().ShowDialog()
    End Sub
    Sub OpenJDialogAndFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuJItem.Click
        ' Its Load selects the entry tab, so the list tab is chosen once the window shows.
        AddHandler RecordManagerForm.GetInstance().Shown, Sub() RecordManagerForm.GetInstance().MainTabs.SelectedTab = RecordManagerForm.GetInstance().ListTab
        RecordManagerForm.GetInstance().ShowDialog()
    End Sub
    Sub OpenZDialogFromMenu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuZItem.Click
        EntryForm2.GetInstance().ShowDialog()
    End Sub

    Private Sub OnLinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://developer.example/")
    End Sub
End Class
