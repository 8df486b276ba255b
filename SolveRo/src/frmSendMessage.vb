''' <summary>
''' The send window: shows SEND_MESS_STRING, lists the workstations of tblComputer and sends the command
''' to each one ticked, over TCP to its IP address on the workstation port (setting WorkstationPort).
''' The workstation selected in the main window starts ticked.
''' </summary>
Public Class frmSendMessage
    Private Sub frmSendMessage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        Dim rsComputer As New ADODB.Recordset
        Dim RI As Integer
        lblCommand.Text = "Command: " & SEND_MESS_STRING
        lvWorkstation.Items.Clear()
        rsComputer.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rsComputer.Open("Select * from tblComputer", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        For RI = 0 To rsComputer.RecordCount - 1
            With lvWorkstation.Items.Add(rsComputer.Fields("PC_Name").Value.ToString)
                .SubItems.Add(rsComputer.Fields("IP_ADDRESS").Value.ToString)
                .SubItems.Add(rsComputer.Fields("GroupName").Value.ToString)
                .SubItems.Add("")
                .Tag = CInt(rsComputer.Fields("PCID").Value)
                If frmMain.lvComputer.SelectedItems.Count > 0 Then .Checked = (frmMain.lvComputer.SelectedItems(0).Tag = .Tag)
            End With
            rsComputer.MoveNext()
        Next
        rsComputer.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "frmSendMessage_Load:frmSendMessage")
    End Sub

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Dim nPort As Integer = CInt(My_GetSetting(APP_KEY, "Settings", "WorkstationPort", 7200))
        For Each itm As ListViewItem In lvWorkstation.CheckedItems
            itm.SubItems(3).Text = SendToWorkstation(itm.SubItems(1).Text, nPort)
        Next
    End Sub

    ''' <summary>Sends SEND_MESS_STRING to one workstation; one that does not answer is logged and reported.</summary>
    Private Function SendToWorkstation(ByVal strIP As String, ByVal nPort As Integer) As String
        Dim client As New Net.Sockets.TcpClient
        Try
            Dim ar As IAsyncResult = client.BeginConnect(strIP, nPort, Nothing, Nothing)
            If Not ar.AsyncWaitHandle.WaitOne(3000) Then Throw New TimeoutException("No answer from " & strIP & ":" & nPort)
            client.EndConnect(ar)
            Dim data() As Byte = System.Text.Encoding.ASCII.GetBytes(SEND_MESS_STRING)
            client.GetStream().Write(data, 0, data.Length)
            Return "Sent"
        Catch ex As Exception
            AddErrorLog(Err, "SendToWorkstation:frmSendMessage")
            Return "Not sent: " & ex.Message
        Finally
            client.Close()
        End Try
    End Function

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
