''' <summary>
''' The main window: the groups of tblPC_Group in tvMain (the group's CGID in each node's Tag), the
''' workstations of tblComputer in lvComputer (PCID in each item's Tag), and the commands of its menus and
''' tool bar. ClientToolStripMenuItem and MenuStrip1 only open their menus and RectangleShape1 is a
''' drawn frame, so none has a Click handler of its own.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Fill_GroupTree()
        Fill_ComputerList()
    End Sub

    Private Sub Fill_GroupTree()
        On Error Resume Next
        Dim rsGroup As New ADODB.Recordset
        Dim RI As Integer
        tvMain.Nodes.Clear()
        rsGroup.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rsGroup.Open("Select * from tblPC_Group", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        For RI = 0 To rsGroup.RecordCount - 1
            tvMain.Nodes.Add(rsGroup.Fields("GroupName").Value.ToString).Tag = CInt(rsGroup.Fields("CGID").Value)
            rsGroup.MoveNext()
        Next
        rsGroup.Close()
        If tvMain.Nodes.Count > 0 Then tvMain.SelectedNode = tvMain.Nodes(0)
        If Err.Number <> 0 Then AddErrorLog(Err, "Fill_GroupTree:frmMain")
    End Sub

    Private Sub Fill_ComputerList()
        On Error Resume Next
        Dim rsComputer As New ADODB.Recordset
        Dim RI As Integer
        lvComputer.Items.Clear()
        rsComputer.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rsComputer.Open("Select * from tblComputer", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        For RI = 0 To rsComputer.RecordCount - 1
            With lvComputer.Items.Add(rsComputer.Fields("PC_Name").Value.ToString)
                .SubItems.Add(rsComputer.Fields("IP_ADDRESS").Value.ToString)
                .SubItems.Add(rsComputer.Fields("User_Name").Value.ToString)
                .SubItems.Add(rsComputer.Fields("GroupName").Value.ToString)
                .SubItems.Add(rsComputer.Fields("Status").Value.ToString)
                .Tag = CInt(rsComputer.Fields("PCID").Value)
            End With
            rsComputer.MoveNext()
        Next
        rsComputer.Close()
        If Err.Number <> 0 Then AddErrorLog(Err, "Fill_ComputerList:frmMain")
    End Sub

    Private Sub AddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewGroupToolStripMenuItem.Click, AddGroupToolStripMenuItem.Click
        On Error Resume Next
        Dim strName As String = AddDataFormData("Add Group", "Group Name", "Enter the name of the new group.")
        If strName = "" Then Exit Sub
        ExecuteSQL("INSERT INTO tblPC_Group (GroupName) VALUES (?)", strName)
        Fill_GroupTree()
        If Err.Number <> 0 Then AddErrorLog(Err, "AddGroup_Click:frmMain")
    End Sub

    Private Sub AddWorkstationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddWorkstationToolStripMenuItem.Click
        On Error Resume Next
        If tvMain.SelectedNode Is Nothing Then Exit Sub
        Dim strName As String = AddDataFormData("Add Workstation", "Workstation Name", "Enter the workstation's computer name.")
        If strName = "" Then Exit Sub
        Dim strIP As String = AddDataFormData("Add Workstation", "IP Address", "Enter the IP address of " & strName & ".")
        If strIP = "" Then Exit Sub
        ExecuteSQL("INSERT INTO tblComputer (CGID, GroupName, PC_Name, IP_ADDRESS) VALUES (?, ?, ?, ?)", tvMain.SelectedNode.Tag, tvMain.SelectedNode.Text, strName, strIP)
        Fill_ComputerList()
        If Err.Number <> 0 Then AddErrorLog(Err, "AddWorkstationToolStripMenuItem_Click:frmMain")
    End Sub

    Private Sub GroupWorkstation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupComputerToolStripMenuItem.Click, GroupWorkstationToolStripMenuItem.Click
        On Error Resume Next
        If tvMain.SelectedNode Is Nothing Or lvComputer.SelectedItems.Count = 0 Then Exit Sub
        ExecuteSQL("UPDATE tblComputer SET CGID = ?, GroupName = ? WHERE PCID = ?", tvMain.SelectedNode.Tag, tvMain.SelectedNode.Text, lvComputer.SelectedItems(0).Tag)
        Fill_ComputerList()
        If Err.Number <> 0 Then AddErrorLog(Err, "GroupWorkstation_Click:frmMain")
    End Sub

    ''' <summary>Log Off, Turn Off and Stop go the way System Clean's HISTORY goes: the send window sends them.</summary>
    Private Sub WorkstationCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOffWorksatationToolStripMenuItem.Click, TurnOffWorksatationToolStripMenuItem.Click, StopToolStripMenuItem.Click
        On Error Resume Next
        If sender Is LogOffWorksatationToolStripMenuItem Then
            SEND_MESS_STRING = "LOGOFF;"
        ElseIf sender Is TurnOffWorksatationToolStripMenuItem Then
            SEND_MESS_STRING = "SHUTDOWN;"
        Else
            SEND_MESS_STRING = "STOP;"
        End If
        frmSendMessage.Show()
        If Err.Number <> 0 Then AddErrorLog(Err, "WorkstationCommand_Click:frmMain")
    End Sub

    Private Sub ToolStripButtonSystemClean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSystemClean.Click
        frmSystemClean.Show()
    End Sub

    Private Sub ManageGroupSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageGroupSettingsToolStripMenuItem.Click
        frmWizard.Show()
    End Sub

    Private Sub GroupConfigureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupConfigureToolStripMenuItem.Click
        frmWizardNew.Show()
    End Sub

    ''' <summary>The report of the selected workstation, or of all workstations from the tool bar.</summary>
    Private Sub Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowReportToolStripMenuItem.Click, ToolStripButtonReport.Click
        If sender Is ShowReportToolStripMenuItem Then
            If lvComputer.SelectedItems.Count = 0 Then Exit Sub
            frmReport.strPCName = lvComputer.SelectedItems(0).Text
        Else
            frmReport.strPCName = ""
        End If
        frmReport.Show()
    End Sub

    Private Sub ToolStripButtonEmailAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEmailAlert.Click
        frmEmailAlert.ShowDialog()
    End Sub

    ''' <summary>Shows the edition and trial days that aursc reports and opens the purchase page.</summary>
    Private Sub RegestraionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegestraionToolStripMenuItem.Click
        On Error Resume Next
        Dim objAppVari As New aursc.clsAppVari
        MsgBox("Edition: " & objAppVari.EditionName & vbCrLf & "Trial days left: " & objAppVari.TrialDaysLeft, MsgBoxStyle.Information, "Registration")
        Process.Start(objAppVari.get_App_URLs(aursc.clsAppVari.ProductURLEnum.URL_Purchase))
        If Err.Number <> 0 Then AddErrorLog(Err, "RegestraionToolStripMenuItem_Click:frmMain")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        On Error Resume Next
        Process.Start(ParentURL)
        If Err.Number <> 0 Then AddErrorLog(Err, "HelpToolStripMenuItem_Click:frmMain")
    End Sub

    Private Sub AboutMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMeToolStripMenuItem.Click
        With My.Application.Info
            MsgBox(.Title & vbCrLf & String.Format("Version {0}.{1:00}", .Version.Major, .Version.Minor) & vbCrLf & .Copyright, MsgBoxStyle.Information, "About")
        End With
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
End Class
