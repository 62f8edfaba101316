''' <summary>
''' Runs the ping window against loopback and unresolvable hosts and pins down its row arithmetic.
''' In row one, TextBox1 counts passes, TextBox31 counts failures and TextBox61 holds the pass
''' percent. TextBox150 holds the latest reply time and TextBox193 the average. Row two starts at
''' TextBox2 and TextBox62. The pass and fail methods are also called directly on a window that is
''' never shown, with chosen counts.
''' </summary>
Public Class MonitorTests

    <Fact>
    Public Sub LoadFillsNamesAndHostsFromServerList()
        ' Each line splits at @ into a name and a host, and both lists keep the file's order.
        Dim form = Open("First@127.0.0.1", "Second@localhost")
        Assert.Equal({"First", "Second"}, form.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"127.0.0.1", "localhost"}, form.ListBox2.Items.Cast(Of String)())
        form.Close()
    End Sub

    <Fact>
    Public Sub StartPingsLoopbackIntoRowOneAndStopEndsIt()
        Dim form = Open("Loop@127.0.0.1")
        form.Button1.PerformClick()
        ' Waits for three passes and for Label2, which the test treats as a seconds count, to
        ' reach 1.
        Assert.True(WaitFor(Function() Count(form.TextBox1) >= 3 AndAlso form.Label2.Text = "1"))
        Assert.Equal("100", form.TextBox61.Text)
        Assert.Equal("0", form.TextBox31.Text)
        Assert.Equal(Color.LightGreen, form.TextBox1.BackColor)
        Assert.NotEqual("", form.TextBox210.Text)

        form.Button1.PerformClick()
        Assert.Equal("Start", form.Button1.Text)
        Assert.False(form.Timer2.Enabled)
        ' An always-false condition just pumps messages. The 0.3 s lets queued updates land, and
        ' then 1.5 s with no change shows the worker has stopped.
        WaitFor(Function() False, 0.3)
        Dim pings = form.TextBox1.Text
        Dim seconds = form.Label2.Text
        WaitFor(Function() False, 1.5)
        Assert.Equal(pings, form.TextBox1.Text)
        Assert.Equal(seconds, form.Label2.Text)
        Assert.Equal(0, form.ProgressBar1.Value)
        form.Close()
    End Sub

    <Fact>
    Public Sub AHostThatDoesNotResolveFailsItsRowAndTheOthersGoOn()
        Dim form = Open("Bad@no-such-host.invalid", "Loop@127.0.0.1")
        form.Button1.PerformClick()
        ' Row one piles up failures for the unresolved host while row two keeps passing, so one
        ' bad host does not hold up the others.
        Assert.True(WaitFor(Function() Count(form.TextBox31) >= 2 AndAlso Count(form.TextBox2) >= 2))
        form.Button1.PerformClick()
        Assert.Equal({"0", "0", "Red"}, {form.TextBox1.Text, form.TextBox61.Text, form.TextBox1.BackColor.Name})
        Assert.Equal("100", form.TextBox62.Text)
        form.Close()
    End Sub

    <Theory>
    <InlineData(True, "", "", "1", "0", "100", "LightGreen")>
    <InlineData(False, "3", "0", "3", "1", "75", "YellowGreen")>
    <InlineData(False, "37", "12", "37", "13", "74", "Yellow")>
    <InlineData(True, "0", "1", "1", "1", "50", "LightSalmon")>
    <InlineData(False, "7", "12", "7", "13", "35", "Red")>
    Public Sub PassAndFailCountAndColourTheRowByPercent(passed As Boolean, s As String, f As String, counted As String, failed As String, percent As String, colour As String)
        Dim form As New frmPing()
        Dim row = {form.TextBox1, form.TextBox31, form.TextBox61, form.TextBox150, form.TextBox133, form.TextBox210, form.TextBox193}
        form.TextBox1.Text = s
        form.TextBox31.Text = f
        If passed Then
            ' pass adds to TextBox1 and fail adds to TextBox31. The percent is passes over passes
            ' plus failures: 3 and 1 give 75, 37 and 13 give 74, and 7 and 13 give 35. Every box
            ' in the row takes the colour for that percent.
            form.pass(row(0), row(1), row(2), row(3), row(4), row(5), row(6))
        Else
            form.fail(row(0), row(1), row(2), row(3), row(4), row(5), row(6))
        End If
        Assert.Equal({counted, failed, percent}, {form.TextBox1.Text, form.TextBox31.Text, form.TextBox61.Text})
        Assert.All(row, Sub(box) Assert.Equal(Color.FromName(colour), box.BackColor))
    End Sub

    <Fact>
    Public Sub EachReplyFoldsItsTimeIntoTheRunningAverage()
        Dim form = Open("Loop@127.0.0.1")
        form.TextBox1.Text = "2"
        form.TextBox193.Text = "20"
        Dim seen As String = Nothing
        ' Captures the row at the first change of the average, when the pass count must already
        ' read 3.
        AddHandler form.TextBox193.TextChanged, Sub() If seen Is Nothing Then seen = form.TextBox1.Text & " " & form.TextBox150.Text & " " & form.TextBox193.Text
        form.Button1.PerformClick()
        Assert.True(WaitFor(Function() seen IsNot Nothing))
        form.Button1.PerformClick()
        Dim parts = seen.Split(" "c)
        Assert.Equal("3", parts(0))
        ' The old average is weighted by the two earlier passes. For a reply time of 1 this is
        ' (20*2+1)/3 = 41/3, compared as text.
        Assert.Equal(CStr((20 * 2 + CInt(parts(1))) / 3), parts(2))
        form.Close()
    End Sub

    <Fact>
    Public Sub ScreenShotSavesAPictureOfTheWindow()
        Dim form = Open("Loop@127.0.0.1")
        Dim file = Path.Combine(Application.StartupPath, "ScreenShot.png")
        ' Deleted first, so the image read below can only come from this click.
        IO.File.Delete(file)
        form.GetScreenShot.PerformClick()
        Using picture = Image.FromFile(file)
            ' The picture is the whole window, borders included, so its size equals the form's
            ' outer size.
            Assert.Equal(form.Size, picture.Size)
        End Using
        form.Close()
    End Sub

    <Fact>
    Public Sub RoundKeepsTheGivenDecimals()
        ' Called on the type, so no window is needed; 2.567 kept to two places gives 2.57.
        Assert.Equal(2.57D, frmPing.Round(2.567D, 2))
    End Sub
End Class
