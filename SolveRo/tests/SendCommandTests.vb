Public Class SendCommandTests
    ''' <summary>Two workstations on this machine: one listening on the workstation port, one not.</summary>
    Private Function TwoWorkstations(ByVal listener As Net.Sockets.TcpListener) As frmMain
        UseFreshDatabase()
        My_SaveSetting(APP_KEY, "Settings", "WorkstationPort", CStr(CType(listener.LocalEndpoint, Net.IPEndPoint).Port))
        RSSqlConn.Execute("INSERT INTO tblComputer (CGID, GroupName, PC_Name, IP_ADDRESS) VALUES (1, 'Group1', 'PC-OFF', '127.0.0.2')")
        RSSqlConn.Execute("INSERT INTO tblComputer (CGID, GroupName, PC_Name, IP_ADDRESS) VALUES (1, 'Group1', 'PC-ON', '127.0.0.1')")
        Dim frm = SolveRo.My.MyProject.Forms.frmMain
        frm.Show()
        Return frm
    End Function

    Private Function Received(ByVal listener As Net.Sockets.TcpListener) As String
        Using client = listener.AcceptTcpClient(), reader As New IO.StreamReader(client.GetStream())
            Return reader.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub SystemClean_Apply_SendsHistoryWithTheTickedBoxes()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim frm = TwoWorkstations(listener)
        Dim clean = SolveRo.My.MyProject.Forms.frmSystemClean
        clean.Show()
        clean.chkAutoComplete.Checked = True
        clean.chkSystemCookies.Checked = True
        clean.cmdApply.PerformClick()
        Assert.Equal("HISTORY;True;False;False;False;True", SEND_MESS_STRING)
        Dim send = SolveRo.My.MyProject.Forms.frmSendMessage
        Assert.True(send.Visible)
        For Each itm As ListViewItem In send.lvWorkstation.Items
            itm.Checked = True
        Next
        send.cmdSend.PerformClick()
        Assert.StartsWith("Not sent", send.lvWorkstation.Items(0).SubItems(3).Text)
        Assert.Equal("Sent", send.lvWorkstation.Items(1).SubItems(3).Text)
        Assert.Equal("HISTORY;True;False;False;False;True", Received(listener))
        Assert.Contains("SendToWorkstation:frmSendMessage", IO.File.ReadAllText(IO.Path.Combine(APP_PATH, "ErrorLog.txt")))
        send.Close()
        frm.Close()
        listener.Stop()
    End Sub

    <Fact>
    Public Sub LogOff_GoesToTheSelectedWorkstation()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim frm = TwoWorkstations(listener)
        frm.lvComputer.Items(1).Selected = True
        frm.LogOffWorksatationToolStripMenuItem.PerformClick()
        Dim send = SolveRo.My.MyProject.Forms.frmSendMessage
        Assert.Equal({False, True}, send.lvWorkstation.Items.Cast(Of ListViewItem).Select(Function(i) i.Checked))
        send.cmdSend.PerformClick()
        Assert.Equal("LOGOFF;", Received(listener))
        send.Close()
        frm.Close()
        listener.Stop()
    End Sub
End Class
