''' <summary>
''' Drives the reset and exit buttons against one loopback server. It checks that reset blanks and
''' blackens all 210 boxes while pinging carries on from zero, and that exit disposes the window and
''' lets the ping thread end.
''' </summary>
Public Class ButtonTests

    <Fact>
    Public Sub ResetEmptiesCountedRowsAndCountingStartsAgain()
        Dim form = Open("Loop@127.0.0.1")
        form.Button1.PerformClick()
        ' Three passes first, so the reset has counts to clear.
        Assert.True(WaitFor(Function() Count(form.TextBox1) >= 3))
        Dim counts As New List(Of String)
        ' Hooked up only after the wait, so the first recorded change comes from the reset.
        AddHandler form.TextBox1.TextChanged, Sub() counts.Add(form.TextBox1.Text)
        form.Button3.PerformClick()
        For n = 1 To 210
            Assert.Equal("", form.Controls("TextBox" & n).Text)
            Assert.Equal(Color.Black, form.Controls("TextBox" & n).BackColor)
        Next
        Assert.True(WaitFor(Function() counts.Contains("1")))
        form.Button1.PerformClick()
        ' The row goes from blank through "0" to "1" without another start click.
        Assert.Equal({"", "0", "1"}, counts.Take(3))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExitEndsThePingWorkerAndClosesTheWindow()
        Dim form = Open("Loop@127.0.0.1")
        form.Button1.PerformClick()
        Assert.True(WaitFor(Function() Count(form.TextBox1) >= 1))
        ' The private thread is captured before exit so its end can be awaited afterwards.
        Dim worker = CType(GetType(frmPing).GetField("worker1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Thread)
        form.Button5.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.True(worker.Join(5000))
    End Sub
End Class
