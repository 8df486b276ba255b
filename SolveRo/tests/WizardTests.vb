''' <summary>The group settings wizard, driven through its own buttons on a fresh database.</summary>
Public Class WizardTests
    Implements IDisposable

    Private ReadOnly f As frmWizard

    Public Sub New()
        UseFreshDatabase()
        f = SolveRo.My.MyProject.Forms.frmWizard
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not f.IsDisposed Then f.Close()
    End Sub

    ''' <summary>Clicks a check box as the user does (it has no PerformClick).</summary>
    Private Sub ClickBox(ByVal chk As CheckBox)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(chk, {EventArgs.Empty})
    End Sub

    ''' <summary>Chooses the group at Index and moves on to its settings.</summary>
    Private Sub OpenGroup(ByVal Index As Integer)
        f.cbGroupName.SelectedIndex = Index
        f.cmdNext.PerformClick()
    End Sub

    Private Function Rows(ByVal Sql As String) As Integer
        Dim rs As New ADODB.Recordset
        rs.Open(Sql, RSSqlConn)
        Return rs.RecordCount
    End Function

    <Fact>
    Public Sub EveryControlIsPlacedInAContainer()
        Assert.Empty(UnplacedControls(f))
    End Sub

    <Fact>
    Public Sub SavedSettingsComeBackPerGroupAndSectionsAndSummaryFollow()
        RSSqlConn.Execute("INSERT INTO tblPC_Group (GroupName) VALUES ('Group2')")
        f.Close()
        Dim values() As Boolean = {True, False}
        For g = 0 To 1
            Dim w = SolveRo.My.MyProject.Forms.frmWizard
            w.Show()
            w.cbGroupName.SelectedIndex = g
            w.cmdNext.PerformClick()
            w.chkIE.Checked = values(g)
            w.nudMaxAllowDAY3.Value = 5 + g
            w.rbSkypeBlock.Checked = values(g)
            w.rbSkypeNothing.Checked = Not values(g)
            w.txtParentMess.Text = "group " & g
            w.cmdSave.PerformClick()
            w.Close()
        Next
        For g = 0 To 1
            Dim w = SolveRo.My.MyProject.Forms.frmWizard
            w.Show()
            w.cbGroupName.SelectedIndex = g
            w.cmdNext.PerformClick()
            Assert.Equal("Group : Group" & (g + 1), w.kpheadMain.ValuesPrimary.Heading)
            Assert.Equal(values(g), w.chkIE.Checked)
            Assert.Equal(5 + g, CInt(w.nudMaxAllowDAY3.Value))
            Assert.Equal(values(g), w.rbSkypeBlock.Checked)
            Assert.Equal(Not values(g), w.rbSkypeNothing.Checked)
            Assert.Equal("group " & g, w.txtParentMess.Text)
            If g = 1 Then
                ' A section button shows its box alone; the summary follows the controls.
                w.cmdTime.PerformClick()
                Assert.Equal("Time Management", w.kpheadMain.ValuesSecondary.Heading)
                Assert.Same(w.gbTimeManagement, w.KryptonPanel1.Controls.Cast(Of Control).Single(Function(c) c.Visible))
                w.chkKeyStrokMonitor.Checked = False
                w.cmdSummary.PerformClick()
                Assert.Equal("OFF", w.lblKeyStrokeVal.Text)
                w.chkKeyStrokMonitor.Checked = True
                w.cmdSummary.PerformClick()
                Assert.Equal("ON", w.lblKeyStrokeVal.Text)
            End If
            w.Close()
        Next
    End Sub

    <Fact>
    Public Sub NextWithNoGroupChosenStaysOnTheChoice()
        f.cmdNext.PerformClick()
        Assert.True(f.gbMainGroupSelection.Visible)
        Assert.False(f.gbGroupSelection.Visible)
    End Sub

    <Fact>
    Public Sub ListEntriesAreAddedAndRemovedPerGroupAndGlobally()
        OpenGroup(0)
        f.cmdBlocking.PerformClick()
        f.cmdAddRemoveWebList.PerformClick()
        ' Per group: the row carries the group's id as PROID.
        AnswerEntryDialog("www.allowed.test")
        f.cmdWebAllow.PerformClick()
        Assert.Equal("WWW.ALLOWED.TEST", f.lvAllowWebsite.Items.Cast(Of ListViewItem).Single().Text)
        Assert.Equal(1, Rows("Select * from tblUAllow_URL where PROID=1 and U_Allowed_URL='www.allowed.test'"))
        Assert.Contains("[www.allowed.test];", UALLOW_SITE_URL)
        f.cmdRemoveAllowWebsite.PerformClick()
        Assert.Equal(1, f.lvAllowWebsite.Items.Count)
        f.lvAllowWebsite.Items(0).Selected = True
        f.cmdRemoveAllowWebsite.PerformClick()
        Assert.Equal(0, f.lvAllowWebsite.Items.Count)
        Assert.Equal(0, Rows("Select * from tblUAllow_URL"))
        ' An untouched box adds nothing.
        AnswerEntryDialog(Nothing)
        f.cmdWebBlock.PerformClick()
        Assert.Equal(0, Rows("Select * from tblUBlock_URL"))
        ' Global: a P2P program asks for its name, then its exe.
        Dim before = f.lvP2PList.Items.Count
        AnswerEntryDialog("Test Share")
        f.BeginInvoke(Sub() AnswerEntryDialog("testshare.exe"))
        f.cmdAddP2P.PerformClick()
        Assert.Equal(before + 1, f.lvP2PList.Items.Count)
        Dim item = f.lvP2PList.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "TEST SHARE")
        Assert.Equal(1, Rows("Select * from tblMP2P_Application where App_Name='Test Share' and App_ExeName='testshare.exe'"))
        item.Selected = True
        f.cmdRemoveP2P.PerformClick()
        Assert.Equal(before, f.lvP2PList.Items.Count)
        Assert.Equal(0, Rows("Select * from tblMP2P_Application where App_Name='Test Share'"))
    End Sub

    <Fact>
    Public Sub KeywordsAreMaskedAndTheFilterEnablesItsControls()
        OpenGroup(0)
        f.cmdBlocking.PerformClick()
        f.chkMaskKeywords.Checked = False
        ClickBox(f.chkMaskKeywords)
        Assert.True(f.chkMaskKeywords.Checked)
        Assert.Equal("A************", f.lvFilterKeywordList.Items(0).Text)
        ClickBox(f.chkMaskKeywords)
        Assert.Equal("ADOLPH HITLER", f.lvFilterKeywordList.Items(0).Text)
        f.chkEnableFilter.Checked = True
        ClickBox(f.chkEnableFilter)
        Assert.False(f.gbKeywordFilterChield1.Enabled)
        ClickBox(f.chkEnableFilter)
        Assert.True(f.gbKeywordFilterChield1.Enabled)
    End Sub

    <Fact>
    Public Sub TimeGridMarksRoundTripThroughTheTimeString()
        OpenGroup(0)
        f.cmdTime.PerformClick()
        Dim g = f.msTimeGrid
        Fill_TimeGrid(g, "Day0,Day1:8:9,Day2,Day3,Day4,Day5,Day6:23,")
        Assert.Equal("Day0,Day1:8:9,Day2,Day3,Day4,Day5,Day6:23,", Get_TimeString(g))
        ' Tuesday and Wednesday, 10 to 12 o'clock, blocked; Monday 9 allowed again.
        g.Row = 3 : g.Col = 11 : g.RowSel = 4 : g.ColSel = 12
        f.cmdTimeBlock.PerformClick()
        g.Row = 2 : g.Col = 10
        f.cmdTimeAllow.PerformClick()
        Assert.Equal("Day0,Day1:8,Day2:10:11,Day3:10:11,Day4,Day5,Day6:23,", Get_TimeString(g))
        f.cmdSave.PerformClick()
        f.Close()
        Dim w = SolveRo.My.MyProject.Forms.frmWizard
        w.Show()
        w.cbGroupName.SelectedIndex = 0
        w.cmdNext.PerformClick()
        Assert.Equal("Day0,Day1:8,Day2:10:11,Day3:10:11,Day4,Day5,Day6:23,", Get_TimeString(w.msTimeGrid))
        w.Close()
    End Sub
End Class
