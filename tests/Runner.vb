''' <summary>
''' Starts the program through its own start on this one thread, runs every Public Shared Sub of the
''' classes named *Tests once the main window is idle, prints a line per failure and the totals.
''' </summary>
Module Runner
    Private passed As Integer
    Private failed As Integer

    ''' <summary>
    ''' Ends the process without finalizers: on Environment.Exit Mono finalizes the dialogs that the
    ''' program leaves undisposed, and a form's finalizer can fail there.
    ''' </summary>
    Private Declare Sub ExitNow Lib "libc" Alias "_exit" (ByVal code As Integer)

    <STAThread>
    Sub Main()
        IO.File.Delete(Ui.DatabaseFile)
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        AddHandler Application.ThreadException, Sub(sender, e) Ui.Unexpected.Add(e.Exception)
        AddHandler Application.Idle, AddressOf RunAll
        My.MyApplication.Main(New String() {})
    End Sub

    Private Sub RunAll(sender As Object, e As EventArgs)
        RemoveHandler Application.Idle, AddressOf RunAll
        Dim tests = From type In GetType(Runner).Assembly.GetTypes()
                    Where type.Name.EndsWith("Tests")
                    From method In type.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.DeclaredOnly)
                    Select method
        For Each test In tests
            Dim name As String = test.DeclaringType.Name & "." & test.Name
            Ui.Unexpected.Clear()
            Try
                test.Invoke(Nothing, Nothing)
            Catch ex As Reflection.TargetInvocationException
                Ui.Unexpected.Add(ex.InnerException)
            End Try
            Ui.CancelPending()
            If Ui.Unexpected.Count = 0 Then
                passed += 1
            Else
                failed += 1
                Console.WriteLine("FAIL " & name & ": " & Ui.Unexpected(0).GetType().Name & ": " & Ui.Unexpected(0).Message.Replace(vbLf, " "))
            End If
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Console.Out.Flush()
        ExitNow(If(failed = 0, 0, 1))
    End Sub
End Module
