Public Class DatabaseTests
    Private Function Rows(ByVal strSQL As String) As List(Of Object)
        Dim rs As New ADODB.Recordset, values As New List(Of Object)
        rs.Open(strSQL, RSSqlConn)
        Do Until rs.EOF
            values.Add(rs.Fields(0).Value)
            rs.MoveNext()
        Loop
        Return values
    End Function

    <Fact>
    Public Sub CreateDatabase_GivesTablesSeedRowsAndNumbersNewRows()
        UseFreshDatabase()
        Assert.Equal({"Group1"}, Rows("Select GroupName from tblPC_Group where CGID = 1"))
        Assert.Equal(755, Rows("Select BKID from tblMBlock_Keyword").Count)
        ' the keyword T-SQL takes without a ';' before it
        Assert.Single(Rows("Select GKID from tblMGamblingKeyword where GamblingKeyword = 'sports gambling'"))
        Assert.Equal({21, 84, 207, 54, 6}, {"tblMCardKeyword", "tblMGame_Exe", "tblMInternetGame", "tblMP2P_Application", "tblMPlayer_Exe"}.Select(Function(t) Rows("Select * from " & t).Count))
        For Each t In {"tblComputer", "tblIP_Settings", "tblRAlertLog", "tblRWebsiteLog", "tblUAllow_URL", "tblUBlock_Popup", "tblUBlock_URL", "tblUBlock_Words", "tblUWatch_Web"}
            Assert.Empty(Rows("Select * from " & t))
        Next
        RSSqlConn.Execute("INSERT INTO [dbo].[tblMBlock_Keyword] ([B_KEYWORD]) VALUES ('newword')")
        Assert.Equal(769, CInt(Rows("Select BKID from tblMBlock_Keyword where B_KEYWORD = 'NEWWORD'")(0)))
        Assert.Equal(#1/1/1900 6:00:00 PM#, Rows("Select dShutDownTimeTo from tblMGroupSettings where PROID = 1")(0))
        ' SQLite can't hold the T-SQL function: the failure is logged like any other
        Assert.Contains("near ""FUNCTION"": syntax error" & vbTab & "CREATE_DATABASE:modDataCollection", IO.File.ReadAllText(IO.Path.Combine(APP_PATH, "ErrorLog.txt")))
    End Sub

    <Fact>
    Public Sub StartUp_CreatesTheDatabaseOnceOnly()
        APP_PATH = IO.Path.Combine(IO.Path.GetTempPath(), "solvero-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(APP_PATH)
        My_SaveSetting(APP_KEY, "Settings", "ConnectionString", "Data Source=" & IO.Path.Combine(APP_PATH, "start.db"))
        RSSqlConn.Close()
        StartUp()
        RSSqlConn.Close()
        StartUp()
        Assert.Single(Rows("Select CGID from tblPC_Group"))
        Assert.Equal(6, Rows("Select PPID from tblMPlayer_Exe").Count)
        My_SaveSetting(APP_KEY, "Settings", "ConnectionString", "")
    End Sub

    <Fact>
    Public Sub FillLists_GiveTheirFilterStringsTagsAndMasking()
        UseFreshDatabase()
        RSSqlConn.Execute("INSERT INTO tblUAllow_URL (PROID, U_Allowed_URL) VALUES ('2', 'x.com');" & vbCrLf & "INSERT INTO tblUAllow_URL (PROID, U_Allowed_URL) VALUES ('2', 'Y.org');" & vbCrLf & "INSERT INTO tblUAllow_URL (PROID, U_Allowed_URL) VALUES ('3', 'z.net')")
        Dim frm = SolveRo.My.MyProject.Forms.frmWizard
        Fill_WebAllowList(2)
        Assert.Equal("[x.com];[Y.org];", UALLOW_SITE_URL)
        Assert.Equal({"X.COM", "Y.ORG"}, frm.lvAllowWebsite.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        Assert.Equal({1, 2}, frm.lvAllowWebsite.Items.Cast(Of ListViewItem).Select(Function(i) CInt(i.Tag)))
        frm.chkMaskKeywords.Checked = True
        Fill_FilterKeyword()
        Assert.Equal("A************", frm.lvFilterKeywordList.Items(0).Text)
        Assert.StartsWith(";[adolph hitler];[anal]", SYS_KEYWORD)
        Assert.Equal("755 Entries", frm.lblKeywordsCount.Text)
    End Sub
End Class
