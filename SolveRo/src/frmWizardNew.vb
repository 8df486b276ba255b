' A step-by-step settings wizard for one group: it loads the chosen group's settings into the
' controls of a row of group boxes, shows one box at a time, and saves on Finish. Load builds the
' frame order, fills the group combo with GroupIDs kept in step with it, and loads the first
' group. Next and Back move FNO through Frames, and ShowFrame shows only that one frame. The group
' frame is both first and last, and each time it shows, GetSettings copies the controls into
' Settings before ShowSummary draws the ON/OFF labels. Leaving frame one reloads Settings only if
' the group changed, and Finish copies the controls once more before SAVE_SETTING for GroupID. The
' list buttons pass a table and key column to Add_ListEntry or Remove_ListEntry and refill their
' list when that returns True.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWizardNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbMonitoring As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents gbAUP As System.Windows.Forms.GroupBox
    Friend WithEvents chkAUP As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmdSkipFinish As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents nuDeleteRecMonitorDatainDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents chkWatchWebsite As System.Windows.Forms.CheckBox
    Friend WithEvents List2 As System.Windows.Forms.ListBox
    Friend WithEvents gbGroupSelection As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cbGroupName As System.Windows.Forms.ComboBox
    Friend WithEvents gbSelectGroupChield As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents cmdRemoveAllowWebsite As System.Windows.Forms.Button
    Friend WithEvents cmdRemoveWatchWebsite As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbAOLMonitor As System.Windows.Forms.RadioButton
    Friend WithEvents rbAolBlock As System.Windows.Forms.RadioButton
    Friend WithEvents rbAolNothing As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdPreview As Button

    ''' <summary>
    ''' One-based position of the shown frame in Frames, from 1 to Frames.Length (9). Frames(FNO -
    ''' 1) is the box on screen.
    ''' </summary>
    Public FNO As Integer
    ''' <summary>
    ''' Set by ShowFrame to the shown box's name. Because the group box is both first and last,
    ''' frame 1 and frame 9 give the same name.
    ''' </summary>
    Public LastViewFrameName As String
#Region "FOR MODULSE ADMISSION"

    Public LOADFormFlage As Boolean

#End Region

    ''' <summary>
    ''' The frames in the order the wizard walks them. The group frame comes back last as the summary
    ''' of what will be saved.
    ''' </summary>
    Private Frames() As GroupBox
    ''' <summary>
    ''' Kept in step with the items of cbGroupName, so index i of the combo maps to GroupIDs(i).
    ''' </summary>
    Private GroupIDs As New List(Of Integer)
    ''' <summary>
    ''' The group whose values Settings holds and whose lists are shown. The list buttons add and
    ''' remove for it, and Finish saves for it.
    ''' </summary>
    Private GroupID As Integer
    ''' <summary>
    ''' One instance reused for the whole session. Each LoadGroup overwrites its fields with the
    ''' chosen group's stored values.
    ''' </summary>
    Private Settings As New clsSettings

    Private Sub frmWizardNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing step is skipped and the rest still run. Err keeps the last error, which is
        ' logged once at the end.
        On Error Resume Next
        ' Nine entries, with gbGroupSelection at both index 0 and index 8. The wizard opens and
        ' ends on the same box, so frame 9 is the summary.
        Frames = New GroupBox() {gbGroupSelection, gbIMBrowser, gbBlockSettings, gbWebsiteList, gbPrivacyWatchWeb, gbTimeManagement, gbMonitoring, gbAUP, gbGroupSelection}
        Fill_GroupList(cbGroupName, GroupIDs)
        If cbGroupName.Items.Count > 0 Then
            cbGroupName.SelectedIndex = 0
            ' Loads before ShowFrame, so that the GetSettings call on frame 1 reads controls
            ' already filled from this group. With no groups, nothing is loaded and Settings keeps
            ' the values it was created with.
            LoadGroup(GroupIDs(0))
        End If
        FNO = 1
        ShowFrame()
        If Err.Number <> 0 Then AddErrorLog(Err, "frmWizardNew_Load:frmWizardNew")
    End Sub

    ''' <summary>Shows frame FNO alone; Back is off on the first frame and Next finishes on the last.</summary>
    Private Sub ShowFrame()
        Dim gb As GroupBox
        For Each gb In Frames
            gb.Visible = False
        Next
        ' Hiding every box first matters because the same box can be listed twice. Only the
        ' current one is left visible.
        Frames(FNO - 1).Visible = True
        LastViewFrameName = Frames(FNO - 1).Name
        cmdBack.Enabled = (FNO > 1)
        ' The combo can change only on frame 1. On frame 9 the same box shows with the combo
        ' locked, so the summary always belongs to GroupID.
        cbGroupName.Enabled = (FNO = 1)
        ' Example: with 9 frames, FNO = 9 gives "Finish" and FNO = 8 gives "Next".
        If FNO = Frames.Length Then cmdNext.Text = "Finish" Else cmdNext.Text = "Next"
        ' GetSettings runs first, so the summary shows the values now in the controls and not the
        ' stored ones. On frame 1 at load this copies back what SetControls has just set.
        If Frames(FNO - 1) Is gbGroupSelection Then GetSettings() : ShowSummary()
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        On Error Resume Next
        ' Only frame 1 has a group choice. Later clicks skip this step and keep the loaded group.
        If FNO = 1 Then
            ' Leaving the group frame loads the chosen group, unless it is the one loaded already.
            If cbGroupName.SelectedIndex < 0 Then Exit Sub
            ' If the user goes Back to frame 1 and picks another group, LoadGroup replaces
            ' Settings and every control, and unsaved edits on other frames are lost. If the same
            ' group is still chosen, the edits stay.
            If GroupIDs(cbGroupName.SelectedIndex) <> GroupID Then LoadGroup(GroupIDs(cbGroupName.SelectedIndex))
        End If
        ' On frame 9 the controls are read into Settings one last time, saved under GroupID, and
        ' the form closes. Every other frame just moves forward one step.
        If FNO = Frames.Length Then
            GetSettings()
            Settings.SAVE_SETTING(GroupID)
            Me.Close()
        Else
            FNO = FNO + 1
            ShowFrame()
        End If
        If Err.Number <> 0 Then AddErrorLog(Err, "cmdNext_Click:frmWizardNew")
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        ' Back has no error handler. The guard keeps FNO at 1 or above, so Frames(FNO - 1) stays
        ' in range.
        If FNO > 1 Then
            FNO = FNO - 1
            ShowFrame()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Closes without GetSettings or SAVE_SETTING, so changes made in the frames' controls are
        ' not passed to SAVE_SETTING.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order matters: Settings must be loaded before SetControls reads it, and before
    ''' Fill_TimeGrid uses its m_strTimeString. The four lists are filled straight from the group
    ''' ID.
    ''' </summary>
    Private Sub LoadGroup(ByVal CGID As Integer)
        GroupID = CGID
        Settings.LOAD_SETTING(CGID)
        SetControls()
        Fill_WebAllowList(CGID, lvAllowWebsite)
        Fill_WebBlockList(CGID, lvBlockWebsite)
        Fill_BlockWord(CGID, lvBlockWordList)
        Fill_WatchWebSite(CGID, lvWatchWebsiteList)
        Fill_TimeGrid(msTimeGrid, Settings.m_strTimeString)
    End Sub

    ''' <summary>
    ''' Puts the loaded settings into the frames' controls. A chat flag is 1 for Block, 0 for Monitor
    ''' and 2 for Do Nothing.
    ''' </summary>
    Private Sub SetControls()
        ' If one control refuses a value, only that line is skipped. For example, a NumericUpDown
        ' rejects a Value outside its Minimum and Maximum, and keeps the value shown before.
        On Error Resume Next
        With Settings
            ShowChat(.m_nChatAOLFlag, rbAOLMonitor, rbAolBlock, rbAolNothing)
            ShowChat(.m_nChatICQFlag, rbICQMonitor, rbICQBlock, rbICQNothing)
            ShowChat(.m_nChatJabberFlag, rbJabberMonitor, rbJabbarBlock, rbJabberNothing)
            ShowChat(.m_nChatMSNFlag, rbMSNMonitor, rbMSNBlock, rbMSNNothing)
            ShowChat(.m_nChatTrillentFlag, rbTrillainMonitor, rbTrillianBlock, rbTrillianNothing)
            ShowChat(.m_nChatYahooFlag, rbYahooMonitor, rbYahooBlock, rbYahooNothing)
            ShowChat(.m_nChatGoogleFlag, rbGoogleMonitor, rbGoogleBlock, rbGoogleNothing)
            ShowChat(.m_nChatSkypeFlag, rbSkypeMonitor, rbSkypeBlock, rbSkypeNothing)
            chkFieFox.Checked = .m_bFireFoxFlag
            chkNetscape.Checked = .m_bNetscapeFlag
            chkOpera.Checked = .m_bOperaFlag
            chkIE.Checked = .m_bIEFlag
            ' Yes only when the stored value is exactly 1. GetSettings writes back 1 or 0, so a
            ' stored 2 comes back as 0 after a save.
            SetYesNo(rbBlock_Webpages_Y, rbBlock_Webpages_N, .m_nProtectionFlag = 1)
            SetYesNo(rbBlock_Dynamic_Content_Y, rbBlock_Dynamic_Content_N, .m_bEnableFilterFlage)
            SetYesNo(rbBlock_Games_Y, rbBlock_Games_N, .m_bBlockGameAppFlage)
            SetYesNo(rbBlock_P2P_Y, rbBlock_P2P_N, .m_bBlockP2PAppFlage)
            SetYesNo(rbBlock_Pic_Vedio_Y, rbBlock_Pic_Vedio_N, .m_bBlockBrowserPicFlage)
            SetYesNo(rbBlock_CreditCard_Y, rbBlock_CreditCard_N, .m_bBCreditCardFlage)
            SetYesNo(rbBlock_web_List_Y, rbBlock_web_List_N, .m_bBRemotBloackFlage)
            SetYesNo(rbPrivacy_Y, rbPrivacy_N, .m_bBlockWordUsageFlage)
            chkTakeWordScreenshotWord.Checked = .m_bTakeWordScreenshotWordFlage
            SetYesNo(rbWatch_Y, rbWatch_N, .m_bEnableWatchWebFlage)
            ' Shows or hides the word and watch boxes the same way rbPrivacyWatch_Click does for a
            ' user click.
            gbPrivacy.Visible = rbPrivacy_Y.Checked
            gbWatch.Visible = rbWatch_Y.Checked
            SetYesNo(rbPCShut_Down_Y, rbPCShut_Down_N, .m_bShutDownSystemFlage)
            ' The stored times carry no day; the pickers take today's.
            dtShutDownTimeFrom.Value = Today.Add(.m_dShutDownTimeFrom.TimeOfDay)
            dtShutDownTimeTo.Value = Today.Add(.m_dShutDownTimeTo.TimeOfDay)
            SetYesNo(rbEnable_InterNet_Y, rbEnable_InterNet_N, .m_bEnableTimeManageFlage)
            ' Day boxes 1 to 7 run from Sunday to Saturday, going by the field names. GetSettings
            ' reads them back in the same order.
            nudMaxAllowDAY1.Value = .m_nSunMaxAllowedHour
            nudMaxAllowDAY2.Value = .m_nMonMaxAllowedHour
            nudMaxAllowDAY3.Value = .m_nTusMaxAllowedHour
            nudMaxAllowDAY4.Value = .m_nWedMaxAllowedHour
            nudMaxAllowDAY5.Value = .m_nThuMaxAllowedHour
            nudMaxAllowDAY6.Value = .m_nFriMaxAllowedHour
            nudMaxAllowDAY7.Value = .m_nSatMaxAllowedHour
            SetYesNo(rbMax_week_time_Y, rbMax_week_time_N, .m_bMaxAllowWeekFlag)
            nudMaxAllowWEEK.Value = .m_nWeekMaxAllowedHour
            SetYesNo(rbMax_Month_time_Y, rbMax_Month_time_N, .m_bMaxAllowMonthFlage)
            nudMaxAllowMonth.Value = .m_nMonthMaxAllowedHour
            SetYesNo(rbBlock_Internet_Fotify_Y, rbBlock_Internet_Fotify_N, .m_bRemainTimeReminderFlage)
            nudTimeReminder.Value = .m_nReminderTime
            SetYesNo(rbMNR_Key_Y, rbMNR_Key_N, .m_bKeyStrokMonitorFlage)
            SetYesNo(rbMNR_AppActivity_Y, rbMNR_AppActivity_N, .m_bProgramActivityFlage)
            SetYesNo(rbMNR_Email_Y, rbMNR_Email_N, .m_bEmailLogEmailsFlage)
            SetYesNo(rbMNR_File_Y, rbMNR_File_N, .m_bFilesMonitorFlage)
            SetYesNo(rbMNR_Printer_Y, rbMNR_Printer_N, .m_bPrinterMonitorFlage)
            SetYesNo(rbMNR_ScreenShots_Y, rbMNR_ScreenShots_N, .m_bEnableScreenShotFlage)
            SetYesNo(rbMNR_ClipBoard_Y, rbMNR_ClipBoard_N, .m_bClipBoardMonitorFlage)
            nuDeleteRecMonitorDatainDay.Value = .m_nDeleteRecMonitorDatainDay
            SetYesNo(rbAUP_Y, rbAup_N, .m_bSetAUPFlage)
            chkAUPStartup.Checked = .m_bAUPStratupFlage
            chkAUPBroOpen.Checked = .m_bAUPBroOpenFlage
            txtAupCuMsg.Text = .m_strAUPMessage
            ' The new-message box starts empty for each group. GetSettings then keeps the current
            ' AUP message unless the user types a new one.
            txtAupNewMsg.Text = ""
        End With
        ' These handlers are wired only to Click. They are called here directly so the web-list
        ' and time controls are enabled to match the loaded Yes/No values.
        rbBlock_web_List_Y_Click(rbBlock_web_List_Y, EventArgs.Empty)
        rbEnable_InterNet_Y_Click(rbEnable_InterNet_Y, EventArgs.Empty)
        If Err.Number <> 0 Then AddErrorLog(Err, "SetControls:frmWizardNew")
    End Sub

    ''' <summary>Takes the frames' controls back into the settings, as SetControls put them.</summary>
    Private Sub GetSettings()
        On Error Resume Next
        With Settings
            .m_nChatAOLFlag = ChatFlag(rbAolBlock, rbAolNothing)
            .m_nChatICQFlag = ChatFlag(rbICQBlock, rbICQNothing)
            .m_nChatJabberFlag = ChatFlag(rbJabbarBlock, rbJabberNothing)
            .m_nChatMSNFlag = ChatFlag(rbMSNBlock, rbMSNNothing)
            .m_nChatTrillentFlag = ChatFlag(rbTrillianBlock, rbTrillianNothing)
            .m_nChatYahooFlag = ChatFlag(rbYahooBlock, rbYahooNothing)
            .m_nChatGoogleFlag = ChatFlag(rbGoogleBlock, rbGoogleNothing)
            .m_nChatSkypeFlag = ChatFlag(rbSkypeBlock, rbSkypeNothing)
            .m_bFireFoxFlag = chkFieFox.Checked
            .m_bNetscapeFlag = chkNetscape.Checked
            .m_bOperaFlag = chkOpera.Checked
            .m_bIEFlag = chkIE.Checked
            ' Stored as an integer flag and not a Boolean: 1 for Yes, 0 for No.
            .m_nProtectionFlag = IIf(rbBlock_Webpages_Y.Checked, 1, 0)
            .m_bEnableFilterFlage = rbBlock_Dynamic_Content_Y.Checked
            .m_bBlockGameAppFlage = rbBlock_Games_Y.Checked
            .m_bBlockP2PAppFlage = rbBlock_P2P_Y.Checked
            .m_bBlockBrowserPicFlage = rbBlock_Pic_Vedio_Y.Checked
            .m_bBCreditCardFlage = rbBlock_CreditCard_Y.Checked
            .m_bBRemotBloackFlage = rbBlock_web_List_Y.Checked
            .m_bBlockWordUsageFlage = rbPrivacy_Y.Checked
            .m_bTakeWordScreenshotWordFlage = chkTakeWordScreenshotWord.Checked
            .m_bEnableWatchWebFlage = rbWatch_Y.Checked
            .m_bShutDownSystemFlage = rbPCShut_Down_Y.Checked
            ' Keeps only the picked time of day, as ticks from zero, so the date part is the
            ' earliest Date value. SetControls later adds that time to today again.
            .m_dShutDownTimeFrom = New Date(dtShutDownTimeFrom.Value.TimeOfDay.Ticks)
            .m_dShutDownTimeTo = New Date(dtShutDownTimeTo.Value.TimeOfDay.Ticks)
            .m_bEnableTimeManageFlage = rbEnable_InterNet_Y.Checked
            ' Each day value is read from the NumericUpDown, in the same Sunday-to-Saturday order
            ' SetControls used.
            .m_nSunMaxAllowedHour = nudMaxAllowDAY1.Value
            .m_nMonMaxAllowedHour = nudMaxAllowDAY2.Value
            .m_nTusMaxAllowedHour = nudMaxAllowDAY3.Value
            .m_nWedMaxAllowedHour = nudMaxAllowDAY4.Value
            .m_nThuMaxAllowedHour = nudMaxAllowDAY5.Value
            .m_nFriMaxAllowedHour = nudMaxAllowDAY6.Value
            .m_nSatMaxAllowedHour = nudMaxAllowDAY7.Value
            .m_bMaxAllowWeekFlag = rbMax_week_time_Y.Checked
            .m_nWeekMaxAllowedHour = nudMaxAllowWEEK.Value
            .m_bMaxAllowMonthFlage = rbMax_Month_time_Y.Checked
            .m_nMonthMaxAllowedHour = nudMaxAllowMonth.Value
            .m_bRemainTimeReminderFlage = rbBlock_Internet_Fotify_Y.Checked
            .m_nReminderTime = nudTimeReminder.Value
            .m_bKeyStrokMonitorFlage = rbMNR_Key_Y.Checked
            .m_bProgramActivityFlage = rbMNR_AppActivity_Y.Checked
            .m_bEmailLogEmailsFlage = rbMNR_Email_Y.Checked
            .m_bFilesMonitorFlage = rbMNR_File_Y.Checked
            .m_bPrinterMonitorFlage = rbMNR_Printer_Y.Checked
            .m_bEnableScreenShotFlage = rbMNR_ScreenShots_Y.Checked
            .m_bClipBoardMonitorFlage = rbMNR_ClipBoard_Y.Checked
            .m_nDeleteRecMonitorDatainDay = nuDeleteRecMonitorDatainDay.Value
            .m_bSetAUPFlage = rbAUP_Y.Checked
            .m_bAUPStratupFlage = chkAUPStartup.Checked
            .m_bAUPBroOpenFlage = chkAUPBroOpen.Checked
            ' A new AUP message replaces the current one; an empty box keeps it.
            If txtAupNewMsg.Text <> "" Then .m_strAUPMessage = txtAupNewMsg.Text
            ' The allowed and blocked hours are read from the grid into a string. Fill_TimeGrid
            ' draws that string back on the next load.
            .m_strTimeString = Get_TimeString(msTimeGrid)
        End With
        If Err.Number <> 0 Then AddErrorLog(Err, "GetSettings:frmWizardNew")
    End Sub

    ''' <summary>
    ''' Both buttons are set, so that a pair can never show both or neither checked after a group
    ''' with the opposite value.
    ''' </summary>
    Private Sub SetYesNo(ByVal rbYes As RadioButton, ByVal rbNo As RadioButton, ByVal bYes As Boolean)
        rbYes.Checked = bYes
        rbNo.Checked = Not bYes
    End Sub

    ''' <summary>Shows each summary line ON or OFF from the settings.</summary>
    Private Sub ShowSummary()
        ' Several labels show flags this wizard never writes: lbl1, lbl3, lbl4, lbl6, lbl12,
        ' lbl15, lbl22 and lbl23. Those always show the values loaded for the group.
        With Settings
            SetOnOff(lbl1, .m_bBRemotWhiteFlage)
            SetOnOff(lbl2, .m_bBRemotBloackFlage)
            SetOnOff(lbl3, .m_bBOnlineInternetGameFlage)
            SetOnOff(lbl4, .m_bEmailBlockOutlookFlage)
            SetOnOff(lbl5, .m_bBlockBrowserPicFlage)
            SetOnOff(lbl6, .m_bEnablePopupBlockerFlage)
            SetOnOff(lbl7, .m_bEnableFilterFlage)
            SetOnOff(lbl8, .m_bBlockWordUsageFlage)
            SetOnOff(lbl9, .m_bEnableWatchWebFlage)
            SetOnOff(lbl10, .m_bBlockGameAppFlage)
            SetOnOff(lbl11, .m_bBlockP2PAppFlage)
            SetOnOff(lbl12, .m_bBlockAllMoviesflag)
            SetOnOff(lbl13, .m_bEmailLogEmailsFlage)
            SetOnOff(lbl14, .m_bProgramActivityFlage)
            SetOnOff(lbl15, .m_bWebEmailLogFlage)
            SetOnOff(lbl16, .m_bEnableTimeManageFlage)
            SetOnOff(lbl17, .m_bFilesMonitorFlage)
            SetOnOff(lbl18, .m_bPrinterMonitorFlage)
            SetOnOff(lbl19, .m_bClipBoardMonitorFlage)
            SetOnOff(lbl20, .m_bKeyStrokMonitorFlage)
            SetOnOff(lbl21, .m_bBCreditCardFlage)
            SetOnOff(lbl22, .m_bBFileFolderFlage)
            SetOnOff(lbl23, .m_bBGamblingFlage)
        End With
    End Sub

    Private Sub SetOnOff(ByVal lbl As Label, ByVal bOn As Boolean)
        ' In a single-line If, each group of colon-joined statements belongs wholly to its branch.
        ' True gives green "ON", and False gives red "OFF".
        If bOn Then lbl.Text = "ON" : lbl.ForeColor = Color.DarkGreen Else lbl.Text = "OFF" : lbl.ForeColor = Color.Red
    End Sub

    ''' <summary>Yes turns the web-list controls on; No turns them off.</summary>
    Private Sub rbBlock_web_List_Y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBlock_web_List_Y.Click, rbBlock_web_List_N.Click
        ' Handles both the Y and N clicks, but reads only rbBlock_web_List_Y.Checked, so the
        ' result does not depend on which button raised the event.
        Dim c As Control
        For Each c In gbWebsiteList.Controls
            ' The close button is left enabled, so the box can still be dismissed while its other
            ' controls are off.
            If c IsNot cmdClosegbWebsiteList Then c.Enabled = rbBlock_web_List_Y.Checked
        Next
    End Sub

    ''' <summary>Yes turns the internet-time controls on (and opens their box again); No turns them off.</summary>
    Private Sub rbEnable_InterNet_Y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbEnable_InterNet_Y.Click, rbEnable_InterNet_N.Click
        ' This handler only ever makes the box visible, never hides it. The box is hidden only by
        ' its close button, and a Yes click opens it again.
        gbTimeManagementChield.Enabled = rbEnable_InterNet_Y.Checked
        If rbEnable_InterNet_Y.Checked Then gbTimeManagementChield.Visible = True
    End Sub

    Private Sub cmdClosegbWebsiteList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClosegbWebsiteList.Click
        ' gbWebsiteList is also one of the wizard frames. ShowFrame makes it visible again the
        ' next time navigation lands on it.
        gbWebsiteList.Visible = False
    End Sub

    Private Sub cmdClosegbTimeManagementChield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClosegbTimeManagementChield.Click
        gbTimeManagementChield.Visible = False
    End Sub

    ''' <summary>Yes shows the box of blocked words, or of watched websites, that the question is about.</summary>
    Private Sub rbPrivacyWatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPrivacy_Y.Click, rbPrivacy_N.Click, rbWatch_Y.Click, rbWatch_N.Click
        ' Handles all four buttons and resets both boxes each time, so one click also keeps the
        ' other question's box in line.
        gbPrivacy.Visible = rbPrivacy_Y.Checked
        gbWatch.Visible = rbWatch_Y.Checked
    End Sub

    Private Sub cmdWebAllow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebAllow.Click
        ' The list for GroupID is refilled only when Add_ListEntry returns True. The prompt text
        ' is what the user is asked for.
        If Add_ListEntry("tblUAllow_URL", "U_Allowed_URL", "Website to allow", GroupID) Then Fill_WebAllowList(GroupID, lvAllowWebsite)
    End Sub

    Private Sub cmdRemoveAllowWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveAllowWebsite.Click
        ' The third argument is the key column of the table, used with the row chosen in
        ' lvAllowWebsite. The list is refilled only when Remove_ListEntry returns True.
        If Remove_ListEntry(lvAllowWebsite, "tblUAllow_URL", "UAID") Then Fill_WebAllowList(GroupID, lvAllowWebsite)
    End Sub

    Private Sub cmdWebBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebBlock.Click
        If Add_ListEntry("tblUBlock_URL", "U_Blocked_URL", "Website to block", GroupID) Then Fill_WebBlockList(GroupID, lvBlockWebsite)
    End Sub

    Private Sub cmdRemoveBlockWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveBlockWebsite.Click
        ' Same pattern as the allow list, with the block table and its UBID key.
        If Remove_ListEntry(lvBlockWebsite, "tblUBlock_URL", "UBID") Then Fill_WebBlockList(GroupID, lvBlockWebsite)
    End Sub

    Private Sub cmdAddBlockWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddBlockWord.Click
        If Add_ListEntry("tblUBlock_Words", "BWord", "Word or phrase to block", GroupID) Then Fill_BlockWord(GroupID, lvBlockWordList)
    End Sub

    Private Sub cmdRemoveBlockWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveBlockWord.Click
        ' Same pattern for the blocked-word list, with the BWID key.
        If Remove_ListEntry(lvBlockWordList, "tblUBlock_Words", "BWID") Then Fill_BlockWord(GroupID, lvBlockWordList)
    End Sub

    Private Sub cmdWatchWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWatchWebsite.Click
        If Add_ListEntry("tblUWatch_Web", "Watch_URL", "Website to watch", GroupID) Then Fill_WatchWebSite(GroupID, lvWatchWebsiteList)
    End Sub

    Private Sub cmdRemoveWatchWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveWatchWebsite.Click
        ' Same pattern for the watched-site list, with the WWID key.
        If Remove_ListEntry(lvWatchWebsiteList, "tblUWatch_Web", "WWID") Then Fill_WatchWebSite(GroupID, lvWatchWebsiteList)
    End Sub

    Private Sub cmdTimeAllow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTimeAllow.Click
        ' False marks the chosen grid cells as allowed. The grid is read into m_strTimeString only
        ' when GetSettings runs.
        Mark_TimeGrid(msTimeGrid, False)
    End Sub

    Private Sub cmdTimeBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTimeBlock.Click
        ' True marks the chosen cells as blocked. This uses the same grid that GetSettings turns
        ' into the saved time string.
        Mark_TimeGrid(msTimeGrid, True)
    End Sub

End Class
