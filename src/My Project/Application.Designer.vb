Namespace My

    ''' <summary>
    ''' The start: the application framework opens MainForm and runs until it closes.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MainForm.GetInstance()
        End Sub
    End Class

End Namespace
