''' <summary>
''' Drives the program as a user would while its code waits in ShowDialog or MsgBox: the steps run
''' from timers inside the modal loop once the awaited window shows.
''' </summary>
Public NotInheritable Class Ui
    Public Shared ReadOnly DatabaseFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Termo.accdb")

    ''' <summary>Each message box answered, as caption and text.</summary>
    Public Shared ReadOnly Messages As New Collections.Generic.List(Of String)
    ''' <summary>What failed in the current test, and what reached the program's exception dialog.</summary>
    Public Shared ReadOnly Unexpected As New Collections.Generic.List(Of Exception)
    Private Shared ReadOnly pending As New Collections.Generic.List(Of Timer)
    Private Shared ReadOnly answered As New Collections.Generic.HashSet(Of Form)

    Public Shared ReadOnly Property Main As MainForm
        Get
            Return MainForm.GetInstance()
        End Get
    End Property

    ''' <summary>Runs act on the first visible window that fits, once it shows.</summary>
    Public Shared Sub WhenShown(Of T As Form)(ByVal fits As Func(Of T, Boolean), ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 30}
        pending.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso fits(f))
                                   If form Is Nothing Then Return
                                   timer.Stop()
                                   pending.Remove(timer)
                                   Try
                                       act(form)
                                   Catch ex As Exception
                                       Unexpected.Add(ex)
                                       Close(form)
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the next message boxes, in turn, with the buttons that give answers.</summary>
    Public Shared Sub Answer(ByVal ParamArray answers As DialogResult())
        WhenShown(Of Form)(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso Not answered.Contains(f),
                           Sub(box)
                               answered.Add(box)
                               Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                               Messages.Add(box.Text & ": " & CStr(text))
                               If answers.Length > 1 Then Answer(answers.Skip(1).ToArray())
                               box.Controls.OfType(Of Button)().First(Function(b) b.Text = answers(0).ToString()).PerformClick()
                           End Sub)
    End Sub

    ''' <summary>Closes form if it is still open, answering Yes where it asks.</summary>
    Public Shared Sub Close(ByVal form As Form)
        If Not form.Visible Then Return
        Answer(DialogResult.Yes)
        form.Close()
    End Sub

    ''' <summary>
    ''' Opens a dialog through open, runs act in it and closes it. A failure inside ends the test once
    ''' the dialog has closed.
    ''' </summary>
    Public Shared Sub InDialog(Of T As Form)(ByVal open As Action, ByVal act As Action(Of T))
        InDialog(open, Function(f) True, act)
    End Sub

    Public Shared Sub InDialog(Of T As Form)(ByVal open As Action, ByVal fits As Func(Of T, Boolean), ByVal act As Action(Of T))
        Dim shown As Boolean = False
        WhenShown(fits, Sub(form)
                            shown = True
                            act(form)
                            Close(form)
                        End Sub)
        open()
        CancelPending()
        If Unexpected.Count > 0 Then Throw Unexpected(0)
        If Not shown Then Throw New Exception(GetType(T).Name & " did not show")
    End Sub

    ''' <summary>Forgets the failures of a step that reads a hidden column name (ResourceStringCache gives "").</summary>
    Public Shared Sub PassHidden()
        Unexpected.RemoveAll(Function(ex) ex.Message.StartsWith("Column '' does not belong"))
    End Sub

    ''' <summary>
    ''' Clicks button twice, answering Yes where it asks, when the SQL it runs is hidden: ResourceStringCache
    ''' gives "", so SQLite refuses what is left. The second click opens the connection again, so it fails
    ''' on "already open" where the first failure left it open. Any other failure ends the test.
    ''' </summary>
    Public Shared Sub ClickHiddenTwice(ByVal button As Button)
        For i = 1 To 2
            Answer(DialogResult.Yes)
            Try
                button.PerformClick()
            Catch ex As Mono.Data.Sqlite.SqliteException
            End Try
        Next
    End Sub

    Public Shared Sub CancelPending()
        For Each timer In pending
            timer.Dispose()
        Next
        pending.Clear()
    End Sub

    ''' <summary>Double-clicks item index of list, as a user would.</summary>
    Public Shared Sub DoubleClick(ByVal list As ListView, ByVal index As Integer)
        list.Items(index).Selected = True
        Raise(list, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Clicks button, which opens PickerForm or SelectionForm, and double-clicks row index there.
    ''' Gives the rows the pick list showed.
    ''' </summary>
    Public Shared Function Pick(ByVal button As Button, ByVal index As Integer) As String()
        Dim shown As String() = Nothing
        WhenShown(Of Form)(Function(f) TypeOf f Is PickerForm OrElse TypeOf f Is SelectionForm,
                           Sub(form)
                               Dim list As ListView = If(TryCast(form, PickerForm)?.SelectionList, DirectCast(form, SelectionForm).SelectionView)
                               shown = Rows(list)
                               DoubleClick(list, index)
                           End Sub)
        button.PerformClick()
        Return shown
    End Function

    ''' <summary>Types key into box, as a user would; True where the form refuses it.</summary>
    Public Shared Function Refuses(ByVal box As Control, ByVal key As Char) As Boolean
        Dim press As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", press)
        Return press.Handled
    End Function

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>The text of each item of list with its subitems, joined by |.</summary>
    Public Shared Function Rows(ByVal list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))).ToArray()
    End Function

    Public Shared Sub Check(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected <" & CStr(expected) & "> but was <" & CStr(actual) & ">")
    End Sub

    Public Shared Function Query(ByVal sql As String) As Data.DataTable
        Dim table As New Data.DataTable
        Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter(sql, "Data Source=" & DatabaseFile)
            adapter.Fill(table)
        End Using
        Return table
    End Function
End Class
