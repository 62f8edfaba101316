<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real window on a server list the test writes, and runs its message loop while a test waits.
''' </summary>
Module Ui

    Function Open(ParamArray lines() As String) As frmPing
        File.WriteAllLines(Path.Combine(Application.StartupPath, "ServerList.txt"), lines)
        Dim form As New frmPing()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Runs the thread's message loop, as the program does, until done is true or the time is up.
    ''' </summary>
    Function WaitFor(done As Func(Of Boolean), Optional seconds As Double = 10) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Dim waiting As New ApplicationContext()
        Using check As New Windows.Forms.Timer With {.Interval = 10, .Enabled = True}
            AddHandler check.Tick, Sub() If done() OrElse watch.Elapsed.TotalSeconds > seconds Then waiting.ExitThread()
            Application.Run(waiting)
        End Using
        Return done()
    End Function

    Function Count(box As TextBox) As Integer
        Return If(box.Text = "", 0, CInt(box.Text))
    End Function
End Module
