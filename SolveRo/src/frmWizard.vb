' Edits one group's monitoring and blocking settings in a wizard form. Load fills the group combo
' and the shared lists. cmdNext_Click turns the chosen combo index into CGID, loads that group's
' lists and Settings, copies Settings into the controls and opens the summary. cmdSave_Click
' copies the controls back and saves under the same CGID. Sections are group boxes in
' KryptonPanel1 switched by ShowSection, and the settings panels are header groups that
' ShowHeaderGroup opens and closes. Saving and the per-group list buttons use CGID as
' cmdNext_Click set it; until then it holds the Integer default of zero.
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports ADODB
Partial Public Class frmWizard
	Inherits System.Windows.Forms.Form

#Region "Form Control"
	''' <summary>The chosen group's settings. Its id (tblPC_Group's CGID) is their department id and the PROID of the per-group lists.</summary>
	Private Settings As New clsSettings
	''' <summary>
	''' Id of the chosen group, set only in cmdNext_Click. It goes to LOAD_SETTING, SAVE_SETTING and
	''' every per-group list fill, add and refill, so all of them act on the same group.
	''' </summary>
	Private CGID As Integer
	''' <summary>
	''' Runs parallel to cbGroupName's items: combo index i maps to GroupIDs(i). Both are passed to
	''' Fill_GroupList together and must stay in the same order.
	''' </summary>
	Private GroupIDs As New List(Of Integer)

	''' <summary>Lists the groups and fills the global lists; the first view is the choice of a group.</summary>
	Private Sub frmWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' A failure in one fill does not stop the later ones. Err is checked once at the end, so
		' at most one error is logged per load.
		On Error Resume Next
		' The combo and GroupIDs are filled in one call so that a combo index can later be looked
		' up in GroupIDs.
		Fill_GroupList(cbGroupName, GroupIDs)
		' These four lists are filled with no group id, unlike the five lists that cmdNext_Click
		' loads with CGID, so they are the same whichever group is chosen.
		Fill_MediaList()
		Fill_FilterKeyword()
		Fill_Game()
		Fill_P2PList()
		' The form opens on the group picker. The settings view stays hidden until cmdNext_Click
		' swaps the two boxes.
		gbGroupSelection.Visible = False
		gbMainGroupSelection.Visible = True
		If Err.Number <> 0 Then AddErrorLog(Err, "frmWizard_Load:frmWizard")
	End Sub

	''' <summary>Loads the chosen group's lists and settings and shows its summary; with no group chosen it does nothing.</summary>
	Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
		On Error Resume Next
		' SelectedIndex is -1 when no group is chosen. Leaving here keeps the picker on screen and
		' avoids indexing GroupIDs with -1.
		If cbGroupName.SelectedIndex < 0 Then Exit Sub
		' For example, the third combo entry (index 2) gives CGID = GroupIDs(2).
		CGID = GroupIDs(cbGroupName.SelectedIndex)
		' These five lists are per group and are reloaded for each chosen CGID, so a list from an
		' earlier choice is replaced.
		Fill_WebAllowList(CGID)
		Fill_WebBlockList(CGID)
		Fill_PopupList(CGID)
		Fill_BlockWord(CGID)
		Fill_WatchWebSite(CGID)
		' Settings must be loaded before SettingsToControls, which only reads its fields.
		Settings.LOAD_SETTING(CGID)
		SettingsToControls()
		kpheadMain.ValuesPrimary.Heading = "Group : " & cbGroupName.Text
		gbMainGroupSelection.Visible = False
		gbGroupSelection.Visible = True
		' Passing gbSummary makes ShowSection call ShowSummary. That reads the controls, so it has
		' to come after SettingsToControls.
		ShowSection(gbSummary, "Summary")
		If Err.Number <> 0 Then AddErrorLog(Err, "cmdNext_Click:frmWizard")
	End Sub

	''' <summary>
	''' Close and Cancel share one handler. Neither writes Settings, so unsaved edits are dropped.
	''' </summary>
	Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click, cmdCancel.Click
		Me.Close()
	End Sub

	''' <summary>Writes the controls back into the settings and saves them under the group's id.</summary>
	Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
		On Error Resume Next
		' The controls are copied first so that SAVE_SETTING stores the edited values. Fields with
		' no control keep what LOAD_SETTING read.
		ControlsToSettings()
		Settings.SAVE_SETTING(CGID)
		' After a save the current-message box shows the stored message, which is the new one if
		' one was typed. Clearing the new-message box means the next save keeps it unless new text
		' is entered.
		txtAupCuMsg.Text = Settings.m_strAUPMessage
		txtAupNewMsg.Text = ""
		If Err.Number <> 0 Then AddErrorLog(Err, "cmdSave_Click:frmWizard")
	End Sub

	''' <summary>A time of day of the settings, on today's date, as a time picker holds it.</summary>
	Private Function TimeOnToday(ByVal dTime As Date) As Date
		' Settings times are kept on Date.MinValue, which is earlier than a DateTimePicker's
		' MinDate, so assigning them directly would raise. For example, 08:30 on Date.MinValue
		' becomes today at 08:30.
		Return Today.Add(dTime.TimeOfDay)
	End Function

	Private Sub SettingsToControls()
		' A value the control rejects, such as a number outside a NumericUpDown's Minimum or
		' Maximum, skips only that line. The control keeps its previous value and the rest still
		' load.
		On Error Resume Next
		With Settings
			' Each chat program passes its flag together with its monitor, block and nothing radio
			' buttons, in that order.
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
			chkMonitorWord.Checked = .m_bBlockWordUsageFlage
			chkTakeWordScreenshotWord.Checked = .m_bTakeWordScreenshotWordFlage
			chkWatchWebsite.Checked = .m_bEnableWatchWebFlage
			chkBlockGame.Checked = .m_bBlockGameAppFlage
			chkBlockP2P.Checked = .m_bBlockP2PAppFlage
			chkShutDown.Checked = .m_bShutDownSystemFlage
			' Every time picker on the form is loaded through TimeOnToday. ControlsToSettings
			' strips the date again.
			dtShutDownTimeFrom.Value = TimeOnToday(.m_dShutDownTimeFrom)
			dtShutDownTimeTo.Value = TimeOnToday(.m_dShutDownTimeTo)
			chkEnableTime.Checked = .m_bEnableTimeManageFlage
			' Sunday to Saturday map to DAY1 to DAY7 in order. ControlsToSettings uses the same
			' order.
			nudMaxAllowDAY1.Value = .m_nSunMaxAllowedHour
			nudMaxAllowDAY2.Value = .m_nMonMaxAllowedHour
			nudMaxAllowDAY3.Value = .m_nTusMaxAllowedHour
			nudMaxAllowDAY4.Value = .m_nWedMaxAllowedHour
			nudMaxAllowDAY5.Value = .m_nThuMaxAllowedHour
			nudMaxAllowDAY6.Value = .m_nFriMaxAllowedHour
			nudMaxAllowDAY7.Value = .m_nSatMaxAllowedHour
			' The time grid is built from m_strTimeString. Get_TimeString turns it back into the
			' string when saving.
			Fill_TimeGrid(msTimeGrid, .m_strTimeString)
			chkMaxAllowWeek.Checked = .m_bMaxAllowWeekFlag
			nudMaxAllowWEEK.Value = .m_nWeekMaxAllowedHour
			chkMaxAllowMonth.Checked = .m_bMaxAllowMonthFlage
			nudMaxAllowMonth.Value = .m_nMonthMaxAllowedHour
			chkRemainTimeReminder.Checked = .m_bRemainTimeReminderFlage
			nudTimeReminder.Value = .m_nReminderTime
			chkEmailBlockOutlook.Checked = .m_bEmailBlockOutlookFlage
			chkMonitorEmailApp.Checked = .m_bEmailLogEmailsFlage
			chkEmailLogAttachments.Checked = .m_bEmailLogAttachmentsFlage
			chkWebEmailLog.Checked = .m_bWebEmailLogFlage
			chkBKeyWordTime.Checked = .m_bBKeyWordTimeFlage
			dtBKeyWordTimeFrom.Value = TimeOnToday(.m_dBKeyWordTimeFrom)
			dtBKeyWordTimeTo.Value = TimeOnToday(.m_dBKeyWordTimeTo)
			chkEnableFilter.Checked = .m_bEnableFilterFlage
			' The filter's child box is enabled only while the filter flag is on.
			' chkEnableFilter_Click keeps it in step when the box is clicked.
			gbKeywordFilterChield1.Enabled = .m_bEnableFilterFlage
			tbkeywordFilterStrength.Value = .m_nFilterStrengths
			chkBMediaTime.Checked = .m_bMediaTimeBFlage
			dtMediaTimeBFrom.Value = TimeOnToday(.m_dMediaTimeBFrom)
			dtMediaTimeBTo.Value = TimeOnToday(.m_dMediaTimeBTo)
			' Both flags of each allow/block pair are read into radio buttons. If both are True
			' and the two buttons share a container, the later assignment leaves only the block
			' button checked.
			rbAllowAllPics.Checked = .m_bAllowAllPicsFlag
			rbBlockAllPics.Checked = .m_bBlockAllPicsFlag
			rbAllowAllMovies.Checked = .m_bAllowAllMoviesflag
			rbBlockAllMovies.Checked = .m_bBlockAllMoviesflag
			chkEnablePopupBlocker.Checked = .m_bEnablePopupBlockerFlage
			chkDoNotBlockPopup.Checked = .m_bDoNotBlockPopupfrmFlage
			chkBWebTime.Checked = .m_bBWebTimeFlage
			dtBlockWebTimwFrom.Value = TimeOnToday(.m_dBlockWebTimwFrom)
			dtBlockWebTimwTo.Value = TimeOnToday(.m_dBlockWebTimwTo)
			chkBAllWebBlock.Checked = .m_bBAllWebBlockFlage
			chkBRemotBloack.Checked = .m_bBRemotBloackFlage
			chkBRemotWhite.Checked = .m_bBRemotWhiteFlage
			chkBComputerSetting.Checked = .m_bBComputerSettingFlage
			chkBFileFolder.Checked = .m_bBFileFolderFlage
			chkBlockBrowserPic.Checked = .m_bBlockBrowserPicFlage
			chkBInternetGame.Checked = .m_bBOnlineInternetGameFlage
			chkBGambling.Checked = .m_bBGamblingFlage
			chkBCreditCard.Checked = .m_bBCreditCardFlage
			chkProgramActivity.Checked = .m_bProgramActivityFlage
			chkFilesMonitor.Checked = .m_bFilesMonitorFlage
			chkPrinterMonitor.Checked = .m_bPrinterMonitorFlage
			chkClipBoardMonitor.Checked = .m_bClipBoardMonitorFlage
			chkKeyStrokMonitor.Checked = .m_bKeyStrokMonitorFlage
			nuDeleteRecMonitorDatainDay.Value = .m_nDeleteRecMonitorDatainDay
			chkAUP.Checked = .m_bSetAUPFlage
			chkAUPStartup.Checked = .m_bAUPStratupFlage
			chkAUPBroOpen.Checked = .m_bAUPBroOpenFlage
			' The stored message goes only into the current-message box. The new-message box
			' starts empty and is read on save.
			txtAupCuMsg.Text = .m_strAUPMessage
			txtAupNewMsg.Text = ""
			chkEnableScreenShot.Checked = .m_bEnableScreenShotFlage
			nuScreenCaptureTime.Value = .m_nScreenCaptureTime
			' Full-screen and active-window capture are a radio pair, loaded the same way as the
			' picture and movie pairs.
			optScreenSFull.Checked = .m_bScreenSFullFlage
			optScreenSpyActiveW.Checked = .m_bScreenSpyActiveWFlage
			nuDeleteScreenDay.Value = .m_nDeleteScreenDay
			txtParentMess.Text = .m_strParentMessage
			chkPlayWebPageBlock.Checked = .m_bPlayWebPageBlockFlage
			chkPlayProgramBlock.Checked = .m_bPlayProgramBlockFlage
			chkPlayChatBlock.Checked = .m_bPlayChatBlockFlage
			chkPlayP2PBlock.Checked = .m_bPlayP2PBlockFlage
			chkPlayGameBlock.Checked = .m_bPlayGameBlockFlage
			chkPlayMediaBlock.Checked = .m_bPlayMediaBlockFlage
		End With
		If Err.Number <> 0 Then AddErrorLog(Err, "SettingsToControls:frmWizard")
	End Sub

	''' <summary>The fields with no control on this form keep the values they were loaded with.</summary>
	Private Sub ControlsToSettings()
		' A line that fails leaves its field holding the value it was loaded with, and the
		' remaining lines still run.
		On Error Resume Next
		With Settings
			' ChatFlag receives only the block and nothing buttons of each program; the monitor
			' button is not passed.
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
			.m_bBlockWordUsageFlage = chkMonitorWord.Checked
			.m_bTakeWordScreenshotWordFlage = chkTakeWordScreenshotWord.Checked
			.m_bEnableWatchWebFlage = chkWatchWebsite.Checked
			.m_bBlockGameAppFlage = chkBlockGame.Checked
			.m_bBlockP2PAppFlage = chkBlockP2P.Checked
			.m_bShutDownSystemFlage = chkShutDown.Checked
			' A time of day is kept without its date, as the defaults are.
			.m_dShutDownTimeFrom = Date.MinValue.Add(dtShutDownTimeFrom.Value.TimeOfDay)
			.m_dShutDownTimeTo = Date.MinValue.Add(dtShutDownTimeTo.Value.TimeOfDay)
			.m_bEnableTimeManageFlage = chkEnableTime.Checked
			' NumericUpDown.Value is a Decimal and is converted to the field's type when assigned.
			.m_nSunMaxAllowedHour = nudMaxAllowDAY1.Value
			.m_nMonMaxAllowedHour = nudMaxAllowDAY2.Value
			.m_nTusMaxAllowedHour = nudMaxAllowDAY3.Value
			.m_nWedMaxAllowedHour = nudMaxAllowDAY4.Value
			.m_nThuMaxAllowedHour = nudMaxAllowDAY5.Value
			.m_nFriMaxAllowedHour = nudMaxAllowDAY6.Value
			.m_nSatMaxAllowedHour = nudMaxAllowDAY7.Value
			' The grid, as marked by cmdTimeAllow and cmdTimeBlock, is turned back into the string
			' that SettingsToControls loaded.
			.m_strTimeString = Get_TimeString(msTimeGrid)
			.m_bMaxAllowWeekFlag = chkMaxAllowWeek.Checked
			.m_nWeekMaxAllowedHour = nudMaxAllowWEEK.Value
			.m_bMaxAllowMonthFlage = chkMaxAllowMonth.Checked
			.m_nMonthMaxAllowedHour = nudMaxAllowMonth.Value
			.m_bRemainTimeReminderFlage = chkRemainTimeReminder.Checked
			.m_nReminderTime = nudTimeReminder.Value
			.m_bEmailBlockOutlookFlage = chkEmailBlockOutlook.Checked
			.m_bEmailLogEmailsFlage = chkMonitorEmailApp.Checked
			.m_bEmailLogAttachmentsFlage = chkEmailLogAttachments.Checked
			.m_bWebEmailLogFlage = chkWebEmailLog.Checked
			.m_bBKeyWordTimeFlage = chkBKeyWordTime.Checked
			' Like the shutdown times, each From/To pair keeps only its time of day on
			' Date.MinValue.
			.m_dBKeyWordTimeFrom = Date.MinValue.Add(dtBKeyWordTimeFrom.Value.TimeOfDay)
			.m_dBKeyWordTimeTo = Date.MinValue.Add(dtBKeyWordTimeTo.Value.TimeOfDay)
			.m_bEnableFilterFlage = chkEnableFilter.Checked
			.m_nFilterStrengths = tbkeywordFilterStrength.Value
			.m_bMediaTimeBFlage = chkBMediaTime.Checked
			.m_dMediaTimeBFrom = Date.MinValue.Add(dtMediaTimeBFrom.Value.TimeOfDay)
			.m_dMediaTimeBTo = Date.MinValue.Add(dtMediaTimeBTo.Value.TimeOfDay)
			.m_bAllowAllPicsFlag = rbAllowAllPics.Checked
			' Both buttons of each pair are stored, so the two flags mirror the buttons exactly,
			' including both False when neither is checked.
			.m_bBlockAllPicsFlag = rbBlockAllPics.Checked
			.m_bAllowAllMoviesflag = rbAllowAllMovies.Checked
			.m_bBlockAllMoviesflag = rbBlockAllMovies.Checked
			.m_bEnablePopupBlockerFlage = chkEnablePopupBlocker.Checked
			.m_bDoNotBlockPopupfrmFlage = chkDoNotBlockPopup.Checked
			.m_bBWebTimeFlage = chkBWebTime.Checked
			.m_dBlockWebTimwFrom = Date.MinValue.Add(dtBlockWebTimwFrom.Value.TimeOfDay)
			.m_dBlockWebTimwTo = Date.MinValue.Add(dtBlockWebTimwTo.Value.TimeOfDay)
			.m_bBAllWebBlockFlage = chkBAllWebBlock.Checked
			.m_bBRemotBloackFlage = chkBRemotBloack.Checked
			.m_bBRemotWhiteFlage = chkBRemotWhite.Checked
			.m_bBComputerSettingFlage = chkBComputerSetting.Checked
			.m_bBFileFolderFlage = chkBFileFolder.Checked
			.m_bBlockBrowserPicFlage = chkBlockBrowserPic.Checked
			.m_bBOnlineInternetGameFlage = chkBInternetGame.Checked
			.m_bBGamblingFlage = chkBGambling.Checked
			.m_bBCreditCardFlage = chkBCreditCard.Checked
			.m_bProgramActivityFlage = chkProgramActivity.Checked
			.m_bFilesMonitorFlage = chkFilesMonitor.Checked
			.m_bPrinterMonitorFlage = chkPrinterMonitor.Checked
			.m_bClipBoardMonitorFlage = chkClipBoardMonitor.Checked
			.m_bKeyStrokMonitorFlage = chkKeyStrokMonitor.Checked
			.m_nDeleteRecMonitorDatainDay = nuDeleteRecMonitorDatainDay.Value
			.m_bSetAUPFlage = chkAUP.Checked
			.m_bAUPStratupFlage = chkAUPStartup.Checked
			.m_bAUPBroOpenFlage = chkAUPBroOpen.Checked
			' A new AUP message, when one is written, replaces the current one.
			If Trim(txtAupNewMsg.Text) <> "" Then .m_strAUPMessage = txtAupNewMsg.Text
			.m_bEnableScreenShotFlage = chkEnableScreenShot.Checked
			.m_nScreenCaptureTime = nuScreenCaptureTime.Value
			.m_bScreenSFullFlage = optScreenSFull.Checked
			.m_bScreenSpyActiveWFlage = optScreenSpyActiveW.Checked
			.m_nDeleteScreenDay = nuDeleteScreenDay.Value
			' The parent message is taken as it stands, even when empty. This differs from the AUP
			' message, which blank text does not replace.
			.m_strParentMessage = txtParentMess.Text
			.m_bPlayWebPageBlockFlage = chkPlayWebPageBlock.Checked
			.m_bPlayProgramBlockFlage = chkPlayProgramBlock.Checked
			.m_bPlayChatBlockFlage = chkPlayChatBlock.Checked
			.m_bPlayP2PBlockFlage = chkPlayP2PBlock.Checked
			.m_bPlayGameBlockFlage = chkPlayGameBlock.Checked
			.m_bPlayMediaBlockFlage = chkPlayMediaBlock.Checked
		End With
		' Only the error still in Err at this point is logged.
		If Err.Number <> 0 Then AddErrorLog(Err, "ControlsToSettings:frmWizard")
	End Sub

	''' <summary>Shows one section's group box, hides the others and the sub-panels, and names the section in the header.</summary>
	Private Sub ShowSection(ByVal gbSection As GroupBox, ByVal strName As String)
		' Is compares references, so only gbSection itself stays visible. Every other child of
		' KryptonPanel1 is hidden, including the website-list and chat panels if they lie in the
		' panel.
		For Each ctlSection As Control In KryptonPanel1.Controls
			ctlSection.Visible = (ctlSection Is gbSection)
		Next
		kpheadMain.ValuesSecondary.Heading = strName
		' The summary is rebuilt every time it is shown, from the controls rather than from the
		' saved Settings, so unsaved edits already appear in it.
		If gbSection Is gbSummary Then ShowSummary()
	End Sub

	Private Sub cmdSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBlocking.Click, cmdRecording.Click, cmdPrivacy.Click, cmdTime.Click, cmdMessage.Click, cmdSummary.Click, cmdCantrol.Click
		' The Ifs are independent, and a sender matches at most one of them.
		If sender Is cmdBlocking Then ShowSection(gbBlocking, "Blocking")
		If sender Is cmdRecording Then ShowSection(gbMonitore, "Recording")
		If sender Is cmdPrivacy Then ShowSection(gbPrivacyWatchWeb, "Privacy Protect")
		If sender Is cmdTime Then ShowSection(gbTimeManagement, "Time Management")
		If sender Is cmdMessage Then ShowSection(gbMessage, "Warning Message")
		If sender Is cmdSummary Then ShowSection(gbSummary, "Summary")
		If sender Is cmdCantrol Then ShowSection(gbCantorl, "Control")
	End Sub

	''' <summary>The ON and OFF pictures come from ImageList1 by their names; while they are absent, the colour tells.</summary>
	Private Sub ShowOnOff(ByVal lblVal As Label, ByVal bOn As Boolean)
		lblVal.Text = IIf(bOn, "ON", "OFF")
		lblVal.Image = ImageList1.Images(IIf(bOn, "ON.png", "OFF1.jpg"))
		' Green marks ON and Firebrick marks OFF. The colour still tells the state when ImageList1
		' lacks the named picture.
		lblVal.BackColor = IIf(bOn, Color.Green, Color.Firebrick)
	End Sub

	''' <summary>Shows in each …Val label of the summary whether its setting is on, as the controls now stand.</summary>
	Private Sub ShowSummary()
		' Each label reflects one control's Checked state. Other settings, such as chat or browser
		' choices, are not summarised.
		ShowOnOff(lblTimeVal, chkEnableTime.Checked)
		ShowOnOff(lblFolderRestrictVal, chkBFileFolder.Checked)
		ShowOnOff(lblProgramRecodingVal, chkProgramActivity.Checked)
		ShowOnOff(lblFileVal, chkFilesMonitor.Checked)
		ShowOnOff(lblEmailSendReciVal, chkMonitorEmailApp.Checked)
		ShowOnOff(lblWebMailVal, chkWebEmailLog.Checked)
		ShowOnOff(lblPrinterVal, chkPrinterMonitor.Checked)
		ShowOnOff(lblClipboardVal, chkClipBoardMonitor.Checked)
		ShowOnOff(lblKeyStrokeVal, chkKeyStrokMonitor.Checked)
		ShowOnOff(lblCreditCardVal, chkBCreditCard.Checked)
		ShowOnOff(lblGamblingVal, chkBGambling.Checked)
		ShowOnOff(lblBlockRemoteVal, chkBRemotBloack.Checked)
		ShowOnOff(lblAllowRemoteVal, chkBRemotWhite.Checked)
		ShowOnOff(lblDynamicVal, chkEnableFilter.Checked)
		ShowOnOff(lblPopupVal, chkEnablePopupBlocker.Checked)
		' Picture and movie blocking show the block radio button, so either "allow all" choice
		' reads as OFF.
		ShowOnOff(lblImageBlockVal, rbBlockAllPics.Checked)
		ShowOnOff(lblMediaBlockingVal, rbBlockAllMovies.Checked)
		ShowOnOff(lblGameBlockingVal, chkBlockGame.Checked)
		ShowOnOff(lblGameVal, chkBInternetGame.Checked)
		ShowOnOff(lblP2PBlockingVal, chkBlockP2P.Checked)
		ShowOnOff(lblEmailBlockVal, chkEmailBlockOutlook.Checked)
		' The privacy line follows chkMonitorWord.
		ShowOnOff(lblPrivacyVal, chkMonitorWord.Checked)
		ShowOnOff(lblWatchWebSiteVal, chkWatchWebsite.Checked)
	End Sub

	''' <summary>A summary label opens the section that holds its setting.</summary>
	Private Sub lblSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAllowRemote.Click, lblAllowRemoteVal.Click, lblBlockRemote.Click, lblBlockRemoteVal.Click, lblClipboard.Click, lblClipboardVal.Click, lblCreditCard.Click, lblCreditCardVal.Click, lblDynamic.Click, lblDynamicVal.Click, lblEmailBlock.Click, lblEmailBlockVal.Click, lblEmailSendReci.Click, lblEmailSendReciVal.Click, lblFile.Click, lblFileVal.Click, lblFolderRestrict.Click, lblFolderRestrictVal.Click, lblGambling.Click, lblGamblingVal.Click, lblGame.Click, lblGameBlocking.Click, lblGameBlockingVal.Click, lblGameVal.Click, lblImageBlock.Click, lblImageBlockVal.Click, lblKeyStroke.Click, lblKeyStrokeVal.Click, lblMediaBlocking.Click, lblMediaBlockingVal.Click, lblP2PBlocking.Click, lblP2PBlockingVal.Click, lblPopup.Click, lblPopupVal.Click, lblPrinter.Click, lblPrinterVal.Click, lblPrivacyMana.Click, lblPrivacyVal.Click, lblProgramRecoding.Click, lblProgramRecodingVal.Click, lblTime.Click, lblTimeVal.Click, lblWatchWebSite.Click, lblWatchWebSiteVal.Click, lblWebMail.Click, lblWebMailVal.Click
		' Removing "Val" makes a caption and its value label share one case; for example,
		' lblTimeVal becomes lblTime. Name is read late-bound from the Object sender.
		Select Case Replace(sender.Name, "Val", "")
			Case "lblKeyStroke", "lblClipboard", "lblPrinter", "lblProgramRecoding", "lblFile", "lblEmailSendReci", "lblWebMail", "lblEmailBlock"
				ShowSection(gbMonitore, "Recording")
			Case "lblTime"
				ShowSection(gbTimeManagement, "Time Management")
			Case "lblFolderRestrict"
				ShowSection(gbCantorl, "Control")
			' lblPrivacyMana is the caption of lblPrivacyVal, whose stripped name is lblPrivacy,
			' so both are listed.
			Case "lblPrivacy", "lblPrivacyMana", "lblWatchWebSite"
				ShowSection(gbPrivacyWatchWeb, "Privacy Protect")
			' Every name not matched above, such as credit card, gambling, remote, dynamic
			' content, popup, picture, media, game or P2P, opens Blocking.
			Case Else
				ShowSection(gbBlocking, "Blocking")
		End Select
	End Sub

	''' <summary>
	''' Opens a header group laid out closed (its heading alone) to show its panel, sized to what the
	''' panel holds and over its neighbours; bToggle closes an open one to its heading instead.
	''' </summary>
	Private Sub ShowHeaderGroup(ByVal ghGroup As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup, Optional ByVal bToggle As Boolean = False)
		Dim nWidth As Integer = 0
		Dim nHeight As Integer = 0
		' The heading's height is the part of the group outside its panel. The closed size uses it
		' alone.
		Dim nHeading As Integer = ghGroup.Height - ghGroup.Panel.Height
		' The width the group had on its first call is kept in Tag. Closing returns to that width
		' even after opening widened the group.
		If ghGroup.Tag Is Nothing Then ghGroup.Tag = ghGroup.Width
		For Each ctlChild As Control In ghGroup.Panel.Controls
			' Each extent adds an 8-pixel margin. For example, a child with Right 300 and Bottom
			' 120 gives nWidth 308 and nHeight 128.
			nWidth = Math.Max(nWidth, ctlChild.Right + 8)
			nHeight = Math.Max(nHeight, ctlChild.Bottom + 8)
		Next
		' Open, its panel shows all it holds.
		If bToggle And ghGroup.Panel.Height >= nHeight - 8 Then
			' The group counts as open when its panel is at least as tall as its lowest child. For
			' example, with nHeight 128 a panel of 120 or more closes on a toggle. An empty panel
			' gives nHeight 0, so a toggle always closes it.
			ghGroup.Size = New Size(ghGroup.Tag, nHeading)
		Else
			' Opening never narrows below the first width. For example, with Tag 250 and nWidth
			' 308 the width becomes 308, and with nWidth 200 it stays 250.
			ghGroup.Size = New Size(Math.Max(nWidth, ghGroup.Tag), nHeading + nHeight)
			' Bringing the group to the front lets it cover the neighbours it now overlaps.
			ghGroup.BringToFront()
		End If
	End Sub

	Private Sub ghSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ghBlockBrowserSettingsButton.Click, ghBlockDynamicContentSettingsButton.Click, ghBlockGameSettingsButton.Click, ghBlockMediaSettingsButton.Click, ghBlockPopupSettingsButton.Click, ghContentTimeSettingsButton.Click, ghMediaTimeSettingsButton.Click, ghPrivacySettingsButton.Click, ghWebsiteTimeSettingButton.Click, hgBlockP2PSettingButton.Click, hgBlockWebsiteSettingsButton.Click, ghWatchWebSettingsButton.Click, ghScreenShotSettingButton.Click, ghRecordEmailSettingButton.Click, ghAupSettingsButton.Click, ghMessageWarningSettingButton.Click, ghTimeButton.Click
		' Each handled button maps to its own header group; only one If can match a given sender.
		Dim ghGroup As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup = Nothing
		If sender Is ghBlockBrowserSettingsButton Then ghGroup = ghBlockBrowserSettings
		If sender Is ghBlockDynamicContentSettingsButton Then ghGroup = ghBlockDynamicContentSettings
		If sender Is ghBlockGameSettingsButton Then ghGroup = ghBlockGameSettings
		If sender Is ghBlockMediaSettingsButton Then ghGroup = ghBlockMediaSettings
		If sender Is ghBlockPopupSettingsButton Then ghGroup = ghBlockPopupSettings
		If sender Is ghContentTimeSettingsButton Then ghGroup = ghContentTimeSettings
		If sender Is ghMediaTimeSettingsButton Then ghGroup = ghMediaTimeSettings
		If sender Is ghPrivacySettingsButton Then ghGroup = ghPrivacySettings
		If sender Is ghWebsiteTimeSettingButton Then ghGroup = ghWebsiteTimeSetting
		If sender Is hgBlockP2PSettingButton Then ghGroup = hgBlockP2PSetting
		If sender Is hgBlockWebsiteSettingsButton Then ghGroup = hgBlockWebsiteSettings
		If sender Is ghWatchWebSettingsButton Then ghGroup = ghWatchWebSettings
		If sender Is ghScreenShotSettingButton Then ghGroup = ghScreenShotSetting
		If sender Is ghRecordEmailSettingButton Then ghGroup = ghRecordEmailSetting
		If sender Is ghAupSettingsButton Then ghGroup = ghAupSettings
		If sender Is ghMessageWarningSettingButton Then ghGroup = ghMessageWarningSetting
		If sender Is ghTimeButton Then ghGroup = ghTime
		' Toggle mode lets the same header button open the group and then close it.
		ShowHeaderGroup(ghGroup, True)
	End Sub

	Private Sub cmdTimeWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebTime.Click, cmdMediaTime.Click, cmdContentTime.Click
		' Without toggle these buttons only open their time group. Closing is left to that group's
		' own header button.
		If sender Is cmdWebTime Then ShowHeaderGroup(ghWebsiteTimeSetting)
		If sender Is cmdMediaTime Then ShowHeaderGroup(ghMediaTimeSettings)
		If sender Is cmdContentTime Then ShowHeaderGroup(ghContentTimeSettings)
	End Sub

	''' <summary>The website lists and the chat choices open over the section they belong to.</summary>
	Private Sub cmdAddRemoveWebList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRemoveWebList.Click
		' The button's DialogResult would end a wizard opened as a dialog.
		Me.DialogResult = Windows.Forms.DialogResult.None
		' Making the panel visible and bringing it to the front shows it on top of the section it
		' opens over.
		gbWebsiteList.Visible = True
		gbWebsiteList.BringToFront()
	End Sub

	Private Sub cmdClosegbWebsiteList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClosegbWebsiteList.Click
		' Hiding the panel returns to the section underneath, which was never hidden.
		gbWebsiteList.Visible = False
	End Sub

	Private Sub ghChatSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ghBlockChatSettingsButton.Click, ghRcordingChatSettingButton.Click
		' The buttons in both the blocking and the recording sections open the same chat panel, so
		' both edit the same radio buttons.
		gbChat.Visible = True
		gbChat.BringToFront()
	End Sub

	Private Sub cmdCloseChatGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloseChatGroup.Click
		gbChat.Visible = False
	End Sub

	Private Sub cmdAddKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddKeyword.Click
		' Each list is refilled only when Add_ListEntry returns True. Global lists pass no group
		' id, while per-group lists pass CGID as the fourth argument.
		If Add_ListEntry("tblMBlock_Keyword", "B_KEYWORD", "Keyword to filter") Then Fill_FilterKeyword()
	End Sub

	Private Sub cmdRemoveKeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveKeyword.Click
		' Remove_ListEntry is given the list view, its table and the id column, and the list is
		' refilled only on True.
		If Remove_ListEntry(lvFilterKeywordList, "tblMBlock_Keyword", "BKID") Then Fill_FilterKeyword()
	End Sub

	Private Sub cmdAddGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddGame.Click
		' Games leave the group argument empty, since the list is global, and pass a second column
		' for the executable name.
		If Add_ListEntry("tblMGame_Exe", "Game_Name", "Name of the game", , "Game_Exe_Name") Then Fill_Game()
	End Sub

	Private Sub cmdRemoveGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveGame.Click
		If Remove_ListEntry(lvGameList, "tblMGame_Exe", "GAID") Then Fill_Game()
	End Sub

	Private Sub cmdAddP2P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddP2P.Click
		' P2P entries follow the game pattern: no group id and a second column for the executable
		' name.
		If Add_ListEntry("tblMP2P_Application", "App_Name", "Name of the P2P application", , "App_ExeName") Then Fill_P2PList()
	End Sub

	Private Sub cmdRemoveP2P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveP2P.Click
		If Remove_ListEntry(lvP2PList, "tblMP2P_Application", "P2PID") Then Fill_P2PList()
	End Sub

	Private Sub cmdAddPopUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddPopUrl.Click
		' Popup exceptions belong to a group, so CGID is passed both to the add and to the refill.
		If Add_ListEntry("tblUBlock_Popup", "POPURL", "Website whose popups are not blocked", CGID) Then Fill_PopupList(CGID)
	End Sub

	Private Sub cmdRemovePopUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemovePopUrl.Click
		' The list is refilled for the same CGID so that it still shows only this group's entries.
		If Remove_ListEntry(lvAddPopupSiteList, "tblUBlock_Popup", "POPID") Then Fill_PopupList(CGID)
	End Sub

	Private Sub cmdWebAllow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebAllow.Click
		' Allowed websites are stored per group under CGID.
		If Add_ListEntry("tblUAllow_URL", "U_Allowed_URL", "Website to allow", CGID) Then Fill_WebAllowList(CGID)
	End Sub

	Private Sub cmdRemoveAllowWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveAllowWebsite.Click
		If Remove_ListEntry(lvAllowWebsite, "tblUAllow_URL", "UAID") Then Fill_WebAllowList(CGID)
	End Sub

	Private Sub cmdWebBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebBlock.Click
		' Blocked websites are stored per group, like allowed ones.
		If Add_ListEntry("tblUBlock_URL", "U_Blocked_URL", "Website to block", CGID) Then Fill_WebBlockList(CGID)
	End Sub

	Private Sub cmdRemoveBlockWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveBlockWebsite.Click
		If Remove_ListEntry(lvBlockWebsite, "tblUBlock_URL", "UBID") Then Fill_WebBlockList(CGID)
	End Sub

	Private Sub chkMaskKeywords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMaskKeywords.Click
		' Clicking the mask box reloads the keyword list; nothing else changes here.
		Fill_FilterKeyword()
	End Sub

	Private Sub chkEnableFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableFilter.Click
		' A CheckBox has already toggled Checked when Click is raised, so the child box follows
		' the new state, as SettingsToControls sets it on load.
		gbKeywordFilterChield1.Enabled = chkEnableFilter.Checked
	End Sub

	Private Sub cmdTimeAllow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTimeAllow.Click
		' False marks the chosen grid cells as allowed and True marks them as blocked. Neither is
		' stored until Save reads the grid through Get_TimeString.
		Mark_TimeGrid(msTimeGrid, False)
	End Sub

	Private Sub cmdTimeBlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTimeBlock.Click
		Mark_TimeGrid(msTimeGrid, True)
	End Sub
#End Region
End Class
