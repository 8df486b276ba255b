Public Class WizardNewTests
    <Fact>
    Public Sub EveryControlIsPlacedInAContainer()
        UseFreshDatabase()
        Dim f = SolveRo.My.MyProject.Forms.frmWizardNew
        f.Show()
        Dim names = UnplacedControls(f)
        f.Close()
        Assert.Empty(names)
    End Sub

    <Fact>
    Public Sub NextAndBackWalkTheFramesOneAtATime()
        UseFreshDatabase()
        Dim f = SolveRo.My.MyProject.Forms.frmWizardNew
        f.Show()
        Try
            Assert.Equal(1, f.FNO)
            Assert.Equal("gbGroupSelection", f.LastViewFrameName)
            Assert.False(f.cmdBack.Enabled)
            Dim shown As New List(Of String)
            For i = 2 To 9
                f.cmdNext.PerformClick()
                Assert.Equal(i, f.FNO)
                shown.Add(f.LastViewFrameName)
                Assert.Equal(f.LastViewFrameName, f.Controls.OfType(Of GroupBox)().Single(Function(g) g.Visible).Name)
            Next
            Assert.Equal({"gbIMBrowser", "gbBlockSettings", "gbWebsiteList", "gbPrivacyWatchWeb", "gbTimeManagement", "gbMonitoring", "gbAUP", "gbGroupSelection"}, shown)
            f.cmdBack.PerformClick()
            Assert.Equal(8, f.FNO)
            Assert.Equal("gbAUP", f.LastViewFrameName)
            Assert.True(f.gbAUP.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheWizardShowsTheChosenGroupAndFinishingSavesWhatWasSet()
        UseFreshDatabase()
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = RSSqlConn
        cmd.CommandText = "INSERT INTO tblUAllow_URL (PROID, U_Allowed_URL) VALUES (?, ?)"
        cmd.Execute(, New Object() {1, "www.allowed.test"})
        Dim s As New clsSettings
        s.LOAD_SETTING(1)
        s.m_nWeekMaxAllowedHour = 9
        s.m_bBlockGameAppFlage = False
        s.m_nChatAOLFlag = 2
        s.SAVE_SETTING(1)

        Dim f = SolveRo.My.MyProject.Forms.frmWizardNew
        f.Show()
        Assert.Equal("Group1", f.cbGroupName.Text)
        f.cmdNext.PerformClick()
        Assert.Equal(9D, f.nudMaxAllowWEEK.Value)
        Assert.True(f.rbBlock_Games_N.Checked)
        Assert.True(f.rbAolNothing.Checked)
        Assert.Equal("WWW.ALLOWED.TEST", f.lvAllowWebsite.Items(0).Text)

        f.nudMaxAllowWEEK.Value = 21
        f.rbBlock_Games_Y.Checked = True
        f.rbAolBlock.Checked = True
        f.dtShutDownTimeFrom.Value = Today.AddHours(7.5)
        For i = 3 To 9
            f.cmdNext.PerformClick()
        Next
        Assert.False(f.IsDisposed)
        f.cmdNext.PerformClick()
        Assert.True(f.IsDisposed)

        s.LOAD_SETTING(1)
        Assert.Equal(21, s.m_nWeekMaxAllowedHour)
        Assert.True(s.m_bBlockGameAppFlage)
        Assert.Equal(1, s.m_nChatAOLFlag)
        Assert.Equal(TimeSpan.FromHours(7.5), s.m_dShutDownTimeFrom.TimeOfDay)
    End Sub

    <Fact>
    Public Sub TheYesNoPairsTurnTheirPartsOnAndTheBoxesClose()
        UseFreshDatabase()
        Dim f = SolveRo.My.MyProject.Forms.frmWizardNew
        f.Show()
        Try
            f.cmdNext.PerformClick()
            f.cmdNext.PerformClick()
            f.rbBlock_web_List_Y.PerformClick()
            Assert.True(f.lvAllowWebsite.Enabled And f.cmdWebBlock.Enabled)
            f.rbBlock_web_List_N.PerformClick()
            Assert.False(f.lvAllowWebsite.Enabled Or f.cmdWebBlock.Enabled)
            f.cmdNext.PerformClick()
            f.cmdClosegbWebsiteList.PerformClick()
            Assert.False(f.gbWebsiteList.Visible)
            f.cmdNext.PerformClick()
            f.cmdNext.PerformClick()
            f.rbEnable_InterNet_N.PerformClick()
            Assert.False(f.gbTimeManagementChield.Enabled)
            f.rbEnable_InterNet_Y.PerformClick()
            Assert.True(f.gbTimeManagementChield.Enabled)
            f.cmdClosegbTimeManagementChield.PerformClick()
            Assert.False(f.gbTimeManagementChield.Visible)
        Finally
            f.Close()
        End Try
    End Sub
    <Fact>
    Public Sub TheListsTakeAndDropEntriesAndTheGridKeepsItsMarks()
        UseFreshDatabase()
        Dim s As New clsSettings
        s.LOAD_SETTING(1)
        s.m_strTimeString = "Day0,Day1,Day2,Day3,Day4,Day5,Day6,"
        s.SAVE_SETTING(1)
        Dim f = SolveRo.My.MyProject.Forms.frmWizardNew
        f.Show()
        For i = 2 To 5
            f.cmdNext.PerformClick()
        Next
        f.rbPrivacy_Y.PerformClick()
        Assert.True(f.gbPrivacy.Visible)
        AnswerEntryDialog("secret")
        f.cmdAddBlockWord.PerformClick()
        Assert.Equal("SECRET", f.lvBlockWordList.Items(0).Text)
        Assert.Equal(";[secret]", BLOCK_KEYWORD)
        f.lvBlockWordList.Items(0).Selected = True
        f.cmdRemoveBlockWord.PerformClick()
        Assert.Empty(f.lvBlockWordList.Items)
        f.cmdNext.PerformClick()
        f.msTimeGrid.Row = 2
        f.msTimeGrid.Col = 9
        f.cmdTimeBlock.PerformClick()
        For i = 7 To 10
            f.cmdNext.PerformClick()
        Next
        s.LOAD_SETTING(1)
        Assert.Equal("Day0,Day1:8,Day2,Day3,Day4,Day5,Day6,", s.m_strTimeString)
    End Sub
End Class
