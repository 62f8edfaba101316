Imports System.Net.Mail
Imports System.Net.Mime
Imports System.Net.NetworkInformation

Partial Public Class frmPing
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pings every host listed in ListBox2 in turn and writes each result into that host's row of
    ''' seven text boxes. It never returns on its own: the Do loop has no exit, so only an exception
    ''' ends it, and the declared result is never set.
    ''' </summary>
    Function PingLabel()

        ' Each pass of this loop walks the whole list once, so a host added to or removed from
        ' ListBox2 shows up on the following pass.
        Do
            ' y is the one-based row number of the current host. It is recreated as 0 at the top
            ' of every pass, so row 1 always belongs to the first list item.
            Dim y As Integer = 0
            ' Rows exist only for positions 1 to 30. A host at position 31 or later is still
            ' pinged, but no branch matches its y, so nothing is shown for it.
            For Each i In ListBox2.Items
                y = y + 1
                Dim pingSender As New Ping()
                ' Send blocks until a reply arrives or the default timeout of 5000 ms runs out.
                ' One silent host can therefore hold back the rest of the list by about five
                ' seconds. The entry's ToString is the host name or address that is pinged. A name
                ' that doesn't resolve, or a network error, leaves reply Nothing: a failed ping.
                Dim reply As PingReply = Nothing
                Try
                    reply = pingSender.Send(i.ToString)
                Catch ex As PingException
                Catch ex As Net.Sockets.SocketException
                Finally
                    pingSender.Dispose()
                End Try
                ' The rest of this host's pass writes the boxes, so it runs on the form's thread.
                Invoke(Sub()
                ' No reply, or any status other than Success, including TimedOut, goes to the fail
                ' branch for the same row.
                If reply IsNot Nothing AndAlso reply.Status = IPStatus.Success Then
                    ' Refresh repaints the form at once, so values written for earlier rows appear
                    ' while this loop is still running.
                    Refresh()
                    If y = 1 Then
                        ' The last four boxes handed over are the ones filled below: reply time,
                        ' buffer length, TTL and running average. The first box is read below as
                        ' the sample count, so it must already include this reply by the time the
                        ' average is computed.
                        pass(Me.TextBox1, Me.TextBox31, Me.TextBox61, Me.TextBox150, Me.TextBox133, Me.TextBox210, Me.TextBox193)
                        ' RoundtripTime is in milliseconds. The average below reads it back from
                        ' this box, so it must be written before the average line runs.
                        Me.TextBox150.Text = reply.RoundtripTime
                        ' This is the length of the data echoed back in the reply, not the size of
                        ' the whole packet.
                        Me.TextBox133.Text = reply.Buffer.Length.ToString
                        ' An IPv6 reply carries no options, so its TTL box stays empty.
                        Me.TextBox210.Text = reply.Options?.Ttl.ToString
                        ' Only an empty box is reset to 0 here. Any other non-numeric text in it
                        ' goes straight to CInt below.
                        If Me.TextBox193.Text = "" Then Me.TextBox193.Text = 0
                        ' Incremental mean: new = (old * (n - 1) + rtt) / n, with n taken from the
                        ' row's first box. For old 20, n 3 and rtt 35 this gives (40 + 35) / 3 =
                        ' 25. With n = 1 the result is just rtt. n must be at least 1, or the
                        ' quotient is not a finite number. The quotient is a Double, but CInt
                        ' rounds the stored text to a whole number on the next reply, so 23.333 is
                        ' read back as 23.
                        Me.TextBox193.Text = (CInt(Me.TextBox193.Text) * (CInt(Me.TextBox1.Text) - 1) + CInt(Me.TextBox150.Text)) / CInt(Me.TextBox1.Text)
                    End If
                    Refresh()
                    If y = 2 Then
                        pass(Me.TextBox2, Me.TextBox32, Me.TextBox62, Me.TextBox149, Me.TextBox134, Me.TextBox209, Me.TextBox194)
                        Me.TextBox149.Text = reply.RoundtripTime
                        Me.TextBox134.Text = reply.Buffer.Length.ToString
                        Me.TextBox209.Text = reply.Options?.Ttl.ToString
                        ' Row 2 tests IsNumeric instead of emptiness, so any non-numeric text is
                        ' reset to 0, not only an empty box. Rows 13 and 14 do the same.
                        If Not IsNumeric(Me.TextBox194.Text) Then Me.TextBox194.Text = 0
                        Me.TextBox194.Text = (CInt(Me.TextBox194.Text) * (CInt(Me.TextBox2.Text) - 1) + CInt(Me.TextBox149.Text)) / CInt(Me.TextBox2.Text)
                    End If
                    Refresh()
                    If y = 3 Then
                        pass(Me.TextBox3, Me.TextBox33, Me.TextBox63, Me.TextBox148, Me.TextBox111, Me.TextBox208, Me.TextBox171)
                        Me.TextBox148.Text = reply.RoundtripTime
                        Me.TextBox111.Text = reply.Buffer.Length.ToString
                        Me.TextBox208.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox171.Text = "" Then Me.TextBox171.Text = 0
                        Me.TextBox171.Text = (CInt(Me.TextBox171.Text) * (CInt(Me.TextBox3.Text) - 1) + CInt(Me.TextBox148.Text)) / CInt(Me.TextBox3.Text)
                    End If
                    Refresh()
                    If y = 4 Then
                        pass(Me.TextBox4, Me.TextBox34, Me.TextBox64, Me.TextBox147, Me.TextBox112, Me.TextBox207, Me.TextBox172)
                        Me.TextBox147.Text = reply.RoundtripTime
                        Me.TextBox112.Text = reply.Buffer.Length.ToString
                        Me.TextBox207.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox172.Text = "" Then Me.TextBox172.Text = 0
                        Me.TextBox172.Text = (CInt(Me.TextBox172.Text) * (CInt(Me.TextBox4.Text) - 1) + CInt(Me.TextBox147.Text)) / CInt(Me.TextBox4.Text)
                    End If
                    Refresh()
                    If y = 5 Then
                        pass(Me.TextBox5, Me.TextBox35, Me.TextBox65, Me.TextBox143, Me.TextBox113, Me.TextBox203, Me.TextBox173)
                        Me.TextBox143.Text = reply.RoundtripTime
                        Me.TextBox113.Text = reply.Buffer.Length.ToString
                        Me.TextBox203.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox173.Text = "" Then Me.TextBox173.Text = 0
                        Me.TextBox173.Text = (CInt(Me.TextBox173.Text) * (CInt(Me.TextBox5.Text) - 1) + CInt(Me.TextBox143.Text)) / CInt(Me.TextBox5.Text)
                    End If
                    If y = 6 Then
                        pass(Me.TextBox6, Me.TextBox36, Me.TextBox66, Me.TextBox144, Me.TextBox114, Me.TextBox204, Me.TextBox174)
                        Me.TextBox144.Text = reply.RoundtripTime
                        Me.TextBox114.Text = reply.Buffer.Length.ToString
                        Me.TextBox204.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox174.Text = "" Then Me.TextBox174.Text = 0
                        Me.TextBox174.Text = (CInt(Me.TextBox174.Text) * (CInt(Me.TextBox6.Text) - 1) + CInt(Me.TextBox144.Text)) / CInt(Me.TextBox6.Text)
                    End If
                    If y = 7 Then
                        pass(Me.TextBox7, Me.TextBox37, Me.TextBox67, Me.TextBox145, Me.TextBox115, Me.TextBox205, Me.TextBox175)
                        Me.TextBox145.Text = reply.RoundtripTime
                        Me.TextBox115.Text = reply.Buffer.Length.ToString
                        Me.TextBox205.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox175.Text = "" Then Me.TextBox175.Text = 0
                        Me.TextBox175.Text = (CInt(Me.TextBox175.Text) * (CInt(Me.TextBox7.Text) - 1) + CInt(Me.TextBox145.Text)) / CInt(Me.TextBox7.Text)
                    End If
                    If y = 8 Then
                        pass(Me.TextBox8, Me.TextBox38, Me.TextBox68, Me.TextBox146, Me.TextBox116, Me.TextBox206, Me.TextBox176)
                        Me.TextBox146.Text = reply.RoundtripTime
                        Me.TextBox116.Text = reply.Buffer.Length.ToString
                        Me.TextBox206.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox176.Text = "" Then Me.TextBox176.Text = 0
                        Me.TextBox176.Text = (CInt(Me.TextBox176.Text) * (CInt(Me.TextBox8.Text) - 1) + CInt(Me.TextBox146.Text)) / CInt(Me.TextBox8.Text)
                    End If
                    If y = 9 Then
                        pass(Me.TextBox9, Me.TextBox39, Me.TextBox69, Me.TextBox139, Me.TextBox117, Me.TextBox199, Me.TextBox177)
                        Me.TextBox139.Text = reply.RoundtripTime
                        Me.TextBox117.Text = reply.Buffer.Length.ToString
                        Me.TextBox199.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox177.Text = "" Then Me.TextBox177.Text = 0
                        Me.TextBox177.Text = (CInt(Me.TextBox177.Text) * (CInt(Me.TextBox9.Text) - 1) + CInt(Me.TextBox139.Text)) / CInt(Me.TextBox9.Text)
                    End If
                    If y = 10 Then
                        pass(Me.TextBox10, Me.TextBox40, Me.TextBox70, Me.TextBox140, Me.TextBox118, Me.TextBox200, Me.TextBox178)
                        Me.TextBox140.Text = reply.RoundtripTime
                        Me.TextBox118.Text = reply.Buffer.Length.ToString
                        Me.TextBox200.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox178.Text = "" Then Me.TextBox178.Text = 0
                        Me.TextBox178.Text = (CInt(Me.TextBox178.Text) * (CInt(Me.TextBox10.Text) - 1) + CInt(Me.TextBox140.Text)) / CInt(Me.TextBox10.Text)
                    End If
                    If y = 11 Then
                        pass(Me.TextBox11, Me.TextBox41, Me.TextBox71, Me.TextBox141, Me.TextBox91, Me.TextBox201, Me.TextBox151)
                        Me.TextBox141.Text = reply.RoundtripTime
                        Me.TextBox91.Text = reply.Buffer.Length.ToString
                        Me.TextBox201.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox151.Text = "" Then Me.TextBox151.Text = 0
                        Me.TextBox151.Text = (CInt(Me.TextBox151.Text) * (CInt(Me.TextBox11.Text) - 1) + CInt(Me.TextBox141.Text)) / CInt(Me.TextBox11.Text)
                    End If
                    If y = 12 Then
                        pass(Me.TextBox12, Me.TextBox42, Me.TextBox72, Me.TextBox142, Me.TextBox92, Me.TextBox202, Me.TextBox152)
                        Me.TextBox142.Text = reply.RoundtripTime
                        Me.TextBox92.Text = reply.Buffer.Length.ToString
                        Me.TextBox202.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox152.Text = "" Then Me.TextBox152.Text = 0
                        Me.TextBox152.Text = (CInt(Me.TextBox152.Text) * (CInt(Me.TextBox12.Text) - 1) + CInt(Me.TextBox142.Text)) / CInt(Me.TextBox12.Text)
                    End If
                    ' Row 13 uses TextBox14 as its first box, and row 14 uses TextBox13. The fail
                    ' branch keeps the same crossing, so a change to either branch must keep the
                    ' two matching.
                    If y = 13 Then
                        pass(Me.TextBox14, Me.TextBox43, Me.TextBox73, Me.TextBox136, Me.TextBox93, Me.TextBox196, Me.TextBox153)
                        Me.TextBox136.Text = reply.RoundtripTime
                        Me.TextBox93.Text = reply.Buffer.Length.ToString
                        Me.TextBox196.Text = reply.Options?.Ttl.ToString
                        If Not IsNumeric(Me.TextBox153.Text) Then Me.TextBox153.Text = 0
                        Me.TextBox153.Text = ((CInt(Me.TextBox153.Text) * (CInt(Me.TextBox14.Text) - 1) + CInt(Me.TextBox136.Text)) / CInt(Me.TextBox14.Text)).ToString
                    End If
                    If y = 14 Then
                        ' Crossed with row 13; see the note on row 13.
                        pass(Me.TextBox13, Me.TextBox44, Me.TextBox74, Me.TextBox135, Me.TextBox94, Me.TextBox195, Me.TextBox154)
                        Me.TextBox135.Text = reply.RoundtripTime
                        Me.TextBox94.Text = reply.Buffer.Length.ToString
                        Me.TextBox195.Text = reply.Options?.Ttl.ToString
                        If Not IsNumeric(Me.TextBox154.Text) Then Me.TextBox154.Text = 0
                        Me.TextBox154.Text = (CInt(Me.TextBox154.Text) * (CInt(Me.TextBox13.Text) - 1) + CInt(Me.TextBox135.Text)) / CInt(Me.TextBox13.Text)
                    End If
                    If y = 15 Then
                        pass(Me.TextBox15, Me.TextBox45, Me.TextBox75, Me.TextBox137, Me.TextBox95, Me.TextBox197, Me.TextBox155)
                        Me.TextBox137.Text = reply.RoundtripTime
                        Me.TextBox95.Text = reply.Buffer.Length.ToString
                        Me.TextBox197.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox155.Text = "" Then Me.TextBox155.Text = 0
                        Me.TextBox155.Text = (CInt(Me.TextBox155.Text) * (CInt(Me.TextBox15.Text) - 1) + CInt(Me.TextBox137.Text)) / CInt(Me.TextBox15.Text)
                    End If
                    Refresh()
                    If y = 16 Then
                        pass(Me.TextBox16, Me.TextBox46, Me.TextBox76, Me.TextBox138, Me.TextBox96, Me.TextBox198, Me.TextBox156)
                        Me.TextBox138.Text = reply.RoundtripTime
                        Me.TextBox96.Text = reply.Buffer.Length.ToString
                        Me.TextBox198.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox156.Text = "" Then Me.TextBox156.Text = 0
                        Me.TextBox156.Text = (CInt(Me.TextBox156.Text) * (CInt(Me.TextBox16.Text) - 1) + CInt(Me.TextBox138.Text)) / CInt(Me.TextBox16.Text)
                    End If
                    If y = 17 Then
                        pass(Me.TextBox17, Me.TextBox47, Me.TextBox77, Me.TextBox119, Me.TextBox97, Me.TextBox179, Me.TextBox157)
                        Me.TextBox119.Text = reply.RoundtripTime
                        Me.TextBox97.Text = reply.Buffer.Length.ToString
                        Me.TextBox179.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox157.Text = "" Then Me.TextBox157.Text = 0
                        Me.TextBox157.Text = (CInt(Me.TextBox157.Text) * (CInt(Me.TextBox17.Text) - 1) + CInt(Me.TextBox119.Text)) / CInt(Me.TextBox17.Text)
                    End If
                    If y = 18 Then
                        pass(Me.TextBox18, Me.TextBox48, Me.TextBox78, Me.TextBox120, Me.TextBox98, Me.TextBox180, Me.TextBox158)
                        Me.TextBox120.Text = reply.RoundtripTime
                        Me.TextBox98.Text = reply.Buffer.Length.ToString
                        Me.TextBox180.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox158.Text = "" Then Me.TextBox158.Text = 0
                        Me.TextBox158.Text = (CInt(Me.TextBox158.Text) * (CInt(Me.TextBox18.Text) - 1) + CInt(Me.TextBox120.Text)) / CInt(Me.TextBox18.Text)
                    End If
                    If y = 19 Then
                        pass(Me.TextBox19, Me.TextBox49, Me.TextBox79, Me.TextBox121, Me.TextBox99, Me.TextBox181, Me.TextBox159)
                        Me.TextBox121.Text = reply.RoundtripTime
                        Me.TextBox99.Text = reply.Buffer.Length.ToString
                        Me.TextBox181.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox159.Text = "" Then Me.TextBox159.Text = 0
                        Me.TextBox159.Text = (CInt(Me.TextBox159.Text) * (CInt(Me.TextBox19.Text) - 1) + CInt(Me.TextBox121.Text)) / CInt(Me.TextBox19.Text)
                    End If
                    If y = 20 Then
                        pass(Me.TextBox20, Me.TextBox50, Me.TextBox80, Me.TextBox122, Me.TextBox100, Me.TextBox182, Me.TextBox160)
                        Me.TextBox122.Text = reply.RoundtripTime
                        Me.TextBox100.Text = reply.Buffer.Length.ToString
                        Me.TextBox182.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox160.Text = "" Then Me.TextBox160.Text = 0
                        Me.TextBox160.Text = (CInt(Me.TextBox160.Text) * (CInt(Me.TextBox20.Text) - 1) + CInt(Me.TextBox122.Text)) / CInt(Me.TextBox20.Text)
                    End If
                    If y = 21 Then
                        pass(Me.TextBox21, Me.TextBox51, Me.TextBox81, Me.TextBox123, Me.TextBox101, Me.TextBox183, Me.TextBox161)
                        Me.TextBox123.Text = reply.RoundtripTime
                        Me.TextBox101.Text = reply.Buffer.Length.ToString
                        Me.TextBox183.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox161.Text = "" Then Me.TextBox161.Text = 0
                        Me.TextBox161.Text = (CInt(Me.TextBox161.Text) * (CInt(Me.TextBox21.Text) - 1) + CInt(Me.TextBox123.Text)) / CInt(Me.TextBox21.Text)
                    End If
                    If y = 22 Then
                        pass(Me.TextBox22, Me.TextBox52, Me.TextBox82, Me.TextBox124, Me.TextBox102, Me.TextBox184, Me.TextBox162)
                        Me.TextBox124.Text = reply.RoundtripTime
                        Me.TextBox102.Text = reply.Buffer.Length.ToString
                        Me.TextBox184.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox162.Text = "" Then Me.TextBox162.Text = 0
                        Me.TextBox162.Text = (CInt(Me.TextBox162.Text) * (CInt(Me.TextBox22.Text) - 1) + CInt(Me.TextBox124.Text)) / CInt(Me.TextBox22.Text)
                    End If
                    If y = 23 Then
                        pass(Me.TextBox23, Me.TextBox53, Me.TextBox83, Me.TextBox125, Me.TextBox103, Me.TextBox185, Me.TextBox163)
                        Me.TextBox125.Text = reply.RoundtripTime
                        Me.TextBox103.Text = reply.Buffer.Length.ToString
                        Me.TextBox185.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox163.Text = "" Then Me.TextBox163.Text = 0
                        Me.TextBox163.Text = (CInt(Me.TextBox163.Text) * (CInt(Me.TextBox23.Text) - 1) + CInt(Me.TextBox125.Text)) / CInt(Me.TextBox23.Text)
                    End If
                    If y = 24 Then
                        pass(Me.TextBox24, Me.TextBox54, Me.TextBox84, Me.TextBox126, Me.TextBox104, Me.TextBox186, Me.TextBox164)
                        Me.TextBox126.Text = reply.RoundtripTime
                        Me.TextBox104.Text = reply.Buffer.Length.ToString
                        Me.TextBox186.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox164.Text = "" Then Me.TextBox164.Text = 0
                        Me.TextBox164.Text = (CInt(Me.TextBox164.Text) * (CInt(Me.TextBox24.Text) - 1) + CInt(Me.TextBox126.Text)) / CInt(Me.TextBox24.Text)
                    End If
                    If y = 25 Then
                        pass(Me.TextBox25, Me.TextBox55, Me.TextBox85, Me.TextBox127, Me.TextBox105, Me.TextBox187, Me.TextBox165)
                        Refresh()
                        Me.TextBox127.Text = reply.RoundtripTime
                        Me.TextBox105.Text = reply.Buffer.Length.ToString
                        Me.TextBox187.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox165.Text = "" Then Me.TextBox165.Text = 0
                        Me.TextBox165.Text = (CInt(Me.TextBox165.Text) * (CInt(Me.TextBox25.Text) - 1) + CInt(Me.TextBox127.Text)) / CInt(Me.TextBox25.Text)
                    End If
                    If y = 26 Then
                        pass(Me.TextBox26, Me.TextBox56, Me.TextBox86, Me.TextBox128, Me.TextBox106, Me.TextBox188, Me.TextBox166)
                        Me.TextBox128.Text = reply.RoundtripTime
                        Me.TextBox106.Text = reply.Buffer.Length.ToString
                        Me.TextBox188.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox166.Text = "" Then Me.TextBox166.Text = 0
                        Me.TextBox166.Text = (CInt(Me.TextBox166.Text) * (CInt(Me.TextBox26.Text) - 1) + CInt(Me.TextBox128.Text)) / CInt(Me.TextBox26.Text)
                    End If
                    If y = 27 Then
                        pass(Me.TextBox27, Me.TextBox57, Me.TextBox87, Me.TextBox129, Me.TextBox107, Me.TextBox189, Me.TextBox167)
                        Me.TextBox129.Text = reply.RoundtripTime
                        Me.TextBox107.Text = reply.Buffer.Length.ToString
                        Me.TextBox189.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox167.Text = "" Then Me.TextBox167.Text = 0
                        Me.TextBox167.Text = (CInt(Me.TextBox167.Text) * (CInt(Me.TextBox27.Text) - 1) + CInt(Me.TextBox129.Text)) / CInt(Me.TextBox27.Text)
                    End If
                    If y = 28 Then
                        pass(Me.TextBox28, Me.TextBox58, Me.TextBox88, Me.TextBox130, Me.TextBox108, Me.TextBox190, Me.TextBox168)
                        Me.TextBox130.Text = reply.RoundtripTime
                        Me.TextBox108.Text = reply.Buffer.Length.ToString
                        Me.TextBox190.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox168.Text = "" Then Me.TextBox168.Text = 0
                        Me.TextBox168.Text = (CInt(Me.TextBox168.Text) * (CInt(Me.TextBox28.Text) - 1) + CInt(Me.TextBox130.Text)) / CInt(Me.TextBox28.Text)
                    End If
                    If y = 29 Then
                        pass(Me.TextBox29, Me.TextBox59, Me.TextBox89, Me.TextBox131, Me.TextBox109, Me.TextBox191, Me.TextBox169)
                        Me.TextBox131.Text = reply.RoundtripTime
                        Me.TextBox109.Text = reply.Buffer.Length.ToString
                        Me.TextBox191.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox169.Text = "" Then Me.TextBox169.Text = 0
                        Me.TextBox169.Text = (CInt(Me.TextBox169.Text) * (CInt(Me.TextBox29.Text) - 1) + CInt(Me.TextBox131.Text)) / CInt(Me.TextBox29.Text)
                    End If
                    If y = 30 Then
                        pass(Me.TextBox30, Me.TextBox60, Me.TextBox90, Me.TextBox132, Me.TextBox110, Me.TextBox192, Me.TextBox170)
                        Me.TextBox132.Text = reply.RoundtripTime
                        Me.TextBox110.Text = reply.Buffer.Length.ToString
                        Me.TextBox192.Text = reply.Options?.Ttl.ToString
                        If Me.TextBox170.Text = "" Then Me.TextBox170.Text = 0
                        Me.TextBox170.Text = (CInt(Me.TextBox170.Text) * (CInt(Me.TextBox30.Text) - 1) + CInt(Me.TextBox132.Text)) / CInt(Me.TextBox30.Text)
                    End If
                Else
                    ' No average or sample count is computed in this branch. Only the row's boxes
                    ' are passed to fail.
                    Refresh()
                    ' Each row's fail call must get exactly the boxes that its success branch
                    ' passes to pass, in the same order.
                    If y = 1 Then fail(Me.TextBox1, Me.TextBox31, Me.TextBox61, Me.TextBox150, Me.TextBox133, Me.TextBox210, Me.TextBox193)
                    Refresh()
                    If y = 2 Then fail(Me.TextBox2, Me.TextBox32, Me.TextBox62, Me.TextBox149, Me.TextBox134, Me.TextBox209, Me.TextBox194)
                    Refresh()
                    If y = 3 Then fail(Me.TextBox3, Me.TextBox33, Me.TextBox63, Me.TextBox148, Me.TextBox111, Me.TextBox208, Me.TextBox171)
                    Refresh()
                    If y = 4 Then fail(Me.TextBox4, Me.TextBox34, Me.TextBox64, Me.TextBox147, Me.TextBox112, Me.TextBox207, Me.TextBox172)
                    Refresh()
                    If y = 5 Then fail(Me.TextBox5, Me.TextBox35, Me.TextBox65, Me.TextBox143, Me.TextBox113, Me.TextBox203, Me.TextBox173)
                    If y = 6 Then fail(Me.TextBox6, Me.TextBox36, Me.TextBox66, Me.TextBox144, Me.TextBox114, Me.TextBox204, Me.TextBox174)
                    If y = 7 Then fail(Me.TextBox7, Me.TextBox37, Me.TextBox67, Me.TextBox145, Me.TextBox115, Me.TextBox205, Me.TextBox175)
                    If y = 8 Then fail(Me.TextBox8, Me.TextBox38, Me.TextBox68, Me.TextBox146, Me.TextBox116, Me.TextBox206, Me.TextBox176)
                    If y = 9 Then fail(Me.TextBox9, Me.TextBox39, Me.TextBox69, Me.TextBox139, Me.TextBox117, Me.TextBox199, Me.TextBox177)
                    If y = 10 Then fail(Me.TextBox10, Me.TextBox40, Me.TextBox70, Me.TextBox140, Me.TextBox118, Me.TextBox200, Me.TextBox178)
                    If y = 11 Then fail(Me.TextBox11, Me.TextBox41, Me.TextBox71, Me.TextBox141, Me.TextBox91, Me.TextBox201, Me.TextBox151)
                    If y = 12 Then fail(Me.TextBox12, Me.TextBox42, Me.TextBox72, Me.TextBox142, Me.TextBox92, Me.TextBox202, Me.TextBox152)
                    ' Row 13 keeps the same TextBox14 and TextBox13 crossing as in the success
                    ' branch.
                    If y = 13 Then fail(Me.TextBox14, Me.TextBox43, Me.TextBox73, Me.TextBox136, Me.TextBox93, Me.TextBox196, Me.TextBox153)
                    If y = 14 Then fail(Me.TextBox13, Me.TextBox44, Me.TextBox74, Me.TextBox135, Me.TextBox94, Me.TextBox195, Me.TextBox154)
                    If y = 15 Then fail(Me.TextBox15, Me.TextBox45, Me.TextBox75, Me.TextBox137, Me.TextBox95, Me.TextBox197, Me.TextBox155)
                    Refresh()
                    If y = 16 Then fail(Me.TextBox16, Me.TextBox46, Me.TextBox76, Me.TextBox138, Me.TextBox96, Me.TextBox198, Me.TextBox156)
                    If y = 17 Then fail(Me.TextBox17, Me.TextBox47, Me.TextBox77, Me.TextBox119, Me.TextBox97, Me.TextBox179, Me.TextBox157)
                    If y = 18 Then fail(Me.TextBox18, Me.TextBox48, Me.TextBox78, Me.TextBox120, Me.TextBox98, Me.TextBox180, Me.TextBox158)
                    If y = 19 Then fail(Me.TextBox19, Me.TextBox49, Me.TextBox79, Me.TextBox121, Me.TextBox99, Me.TextBox181, Me.TextBox159)
                    If y = 20 Then fail(Me.TextBox20, Me.TextBox50, Me.TextBox80, Me.TextBox122, Me.TextBox100, Me.TextBox182, Me.TextBox160)
                    If y = 21 Then fail(Me.TextBox21, Me.TextBox51, Me.TextBox81, Me.TextBox123, Me.TextBox101, Me.TextBox183, Me.TextBox161)
                    If y = 22 Then fail(Me.TextBox22, Me.TextBox52, Me.TextBox82, Me.TextBox124, Me.TextBox102, Me.TextBox184, Me.TextBox162)
                    If y = 23 Then fail(Me.TextBox23, Me.TextBox53, Me.TextBox83, Me.TextBox125, Me.TextBox103, Me.TextBox185, Me.TextBox163)
                    If y = 24 Then fail(Me.TextBox24, Me.TextBox54, Me.TextBox84, Me.TextBox126, Me.TextBox104, Me.TextBox186, Me.TextBox164)
                    If y = 25 Then fail(Me.TextBox25, Me.TextBox55, Me.TextBox85, Me.TextBox127, Me.TextBox105, Me.TextBox187, Me.TextBox165)
                    If y = 26 Then fail(Me.TextBox26, Me.TextBox56, Me.TextBox86, Me.TextBox128, Me.TextBox106, Me.TextBox188, Me.TextBox166)
                    If y = 27 Then fail(Me.TextBox27, Me.TextBox57, Me.TextBox87, Me.TextBox129, Me.TextBox107, Me.TextBox189, Me.TextBox167)
                    If y = 28 Then fail(Me.TextBox28, Me.TextBox58, Me.TextBox88, Me.TextBox130, Me.TextBox108, Me.TextBox190, Me.TextBox168)
                    If y = 29 Then fail(Me.TextBox29, Me.TextBox59, Me.TextBox89, Me.TextBox131, Me.TextBox109, Me.TextBox191, Me.TextBox169)
                    If y = 30 Then fail(Me.TextBox30, Me.TextBox60, Me.TextBox90, Me.TextBox132, Me.TextBox110, Me.TextBox192, Me.TextBox170)
                End If
                ' Repaints once more for the row just written, before the next host is pinged.
                Refresh()
                       End Sub)
            Next
            y = 0
        Loop

    End Function

    ''' <summary>
    ''' Mails a fresh screen shot to My.Settings.stremail, through the smtp settings of the program's
    ''' .config file (system.net/mailSettings/smtp).
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Getss()
        Using mail As New MailMessage(), client As New SmtpClient()
            mail.To.Add(My.Settings.stremail)
            mail.Subject = Text
            mail.Body = Text
            mail.Attachments.Add(New Attachment(IO.Path.Combine(Application.StartupPath, "ScreenShot.png"), New ContentType("image/png")))
            Try
                client.Send(mail)
            Catch ex As SmtpException
                MsgBox(ex.Message)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The scheduled alert: sends the Email button's mail when My.Settings.strstatus is "Enabled".
    ''' </summary>
    Private Sub Evttmr_Tick(sender As Object, e As EventArgs) Handles Evttmr.Tick, Button6.Click
        If My.Settings.strstatus = "Enabled" Then Button4_Click(sender, e)
    End Sub

End Class
