Public Class MainWindowTests
    Private Function OpenMainWindow() As frmMain
        UseFreshDatabase()
        Dim frm = SolveRo.My.MyProject.Forms.frmMain
        frm.Show()
        Return frm
    End Function

    Private Function Scalar(ByVal strSQL As String) As Object
        Dim rs As New ADODB.Recordset
        rs.Open(strSQL, RSSqlConn)
        Return rs.Fields(0).Value
    End Function

    <Fact>
    Public Sub Splash_ShowsTitleVersionAndCopyrightOfTheAssembly()
        Dim frm As New frmSplashScreen
        frm.Show()
        Assert.Equal("Version 1.05", frm.Version.Text)
        Assert.Equal("Copyright © 2026", frm.Copyright.Text)
        Assert.Contains("Server", frm.ApplicationTitle.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub MainWindow_PlacesEveryControl()
        Dim frm = OpenMainWindow()
        Assert.Empty(UnplacedControls(frm))
        Assert.Equal("Group1", frm.tvMain.Nodes(0).Text)
        Assert.Same(frm.CMenuWorkstation, frm.lvComputer.ContextMenuStrip)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AddGroup_AddWorkstation_AndGroupIt()
        Dim frm = OpenMainWindow()
        AnswerEntryDialog("Library")
        frm.AddNewGroupToolStripMenuItem.PerformClick()
        Assert.Equal({"Group1", "Library"}, frm.tvMain.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        AnswerEntryDialog(Nothing)
        frm.AddGroupToolStripMenuItem.PerformClick()
        Assert.Equal(2, frm.tvMain.Nodes.Count)

        frm.tvMain.SelectedNode = frm.tvMain.Nodes(0)
        AnswerEntryDialog("PC-LAB1", "10.1.1.7")
        frm.AddWorkstationToolStripMenuItem.PerformClick()
        Assert.Equal("PC-LAB1|10.1.1.7|Group1", String.Join("|", frm.lvComputer.Items(0).Text, frm.lvComputer.Items(0).SubItems(1).Text, frm.lvComputer.Items(0).SubItems(3).Text))

        frm.tvMain.SelectedNode = frm.tvMain.Nodes(1)
        frm.lvComputer.Items(0).Selected = True
        frm.GroupWorkstationToolStripMenuItem.PerformClick()
        Assert.Equal("Library", frm.lvComputer.Items(0).SubItems(3).Text)
        Assert.Equal(2, CInt(Scalar("Select CGID from tblComputer where PC_Name = 'PC-LAB1'")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub EmailAlert_SavesWhatItShowsAndLoadsItBack()
        UseFreshDatabase()
        Dim dlg As New frmEmailAlert
        dlg.Show()
        dlg.txtEmail1.Text = "parent@school.test"
        dlg.chkSendReportOnStartup.Checked = True
        dlg.dtReportsSendTime.Value = Today.AddHours(7.5)
        dlg.chkAlertWordDetacte.Checked = False
        dlg.cmdSave.PerformClick()
        Dim objSettings As New clsSettings
        objSettings.LOAD_AlertSettings()
        Assert.Equal("parent@school.test", objSettings.m_strTxtEmail1)
        Assert.True(objSettings.m_bSendReportOnStartup)
        Assert.Equal(New TimeSpan(7, 30, 0), objSettings.m_dReportsSendTime.TimeOfDay)
        Assert.False(objSettings.m_bAlertWordDetacte)
        dlg = New frmEmailAlert
        dlg.Show()
        Assert.Equal("parent@school.test", dlg.txtEmail1.Text)
        Assert.False(dlg.chkAlertWordDetacte.Checked)
        dlg.Close()
    End Sub
End Class
