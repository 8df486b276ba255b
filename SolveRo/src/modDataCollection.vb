Option Strict Off
Option Explicit On
Partial Module modDataCollection
	''' <summary>
	''' Shows the shared entry dialog modally and returns what the operator typed. If the box still
	''' holds the "Enter Data Here" placeholder, the result is "", so callers treat an untouched box
	''' like an empty one.
	''' </summary>
	Public Function AddDataFormData(ByVal FormCption As Object, ByVal lblHeader As Object, ByVal lblNote As Object) As String
		On Error Resume Next
		frmMasterEntery.lblHeader.Text = lblHeader
		frmMasterEntery.lblNote.Text = lblNote
		frmMasterEntery.Text = FormCption
		frmMasterEntery.ShowDialog()
		If frmMasterEntery.TextBox1.Text <> "Enter Data Here" Then
			AddDataFormData = frmMasterEntery.TextBox1.Text
		Else
			AddDataFormData = ""
		End If
		' Errors do not stop the routine. A raised error leaves Err set, and it is logged here
		' once.
		If Err.Number <> 0 Then AddErrorLog(Err, "AddDataFormData:modDataCollection")
	End Function
	''' <summary>
	''' Loads the allowed sites for profile CGID into the wizard list and into UALLOW_SITE_URL.
	''' </summary>
	Public Sub Fill_WebAllowList(ByVal CGID As Integer, Optional ByVal lvList As System.Windows.Forms.ListView = Nothing)
		On Error Resume Next
		' The list is frmWizard's unless another form hands on its own.
		If lvList Is Nothing Then lvList = frmWizard.lvAllowWebsite
		Dim rsWebAllowList As ADODB.Recordset
		rsWebAllowList = New ADODB.Recordset
		Dim RI As Integer
		UALLOW_SITE_URL = "" 'Clear Previous Name List
		' The list must be cleared before the loop so that item RI is the row just added and gets
		' that row's Tag.
		lvList.Items.Clear()
		' A client-side cursor makes RecordCount the real row count, which the loop bound relies
		' on.
		rsWebAllowList.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsWebAllowList.Open("Select * from tblUAllow_URL where PROID=" & CGID, RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsWebAllowList.RecordCount > 0 Then
			For RI = 0 To rsWebAllowList.RecordCount - 1
				' Each entry is bracketed and followed by ";". For example, rows x.com and y.com
				' give "[x.com];[y.com];". An empty profile leaves the string "".
				If UALLOW_SITE_URL = "" Then
					UALLOW_SITE_URL = "[" & rsWebAllowList.Fields("U_Allowed_URL").Value.ToString & "];"
				Else
					UALLOW_SITE_URL = UALLOW_SITE_URL & "[" & rsWebAllowList.Fields("U_Allowed_URL").Value.ToString & "];"
				End If
				' Only the display is uppercased; the filter string keeps the stored case.
				lvList.Items.Add(UCase(rsWebAllowList.Fields("U_Allowed_URL").Value))
				lvList.Items.Item(RI).Tag = CInt(rsWebAllowList.Fields("UAID").Value)
				rsWebAllowList.MoveNext()
			Next
		End If
		rsWebAllowList.Close()
		rsWebAllowList = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_WebAllowList:modDataCollection")
	End Sub
	Public Sub Fill_WebBlockList(ByVal CGID As Integer, Optional ByVal lvList As System.Windows.Forms.ListView = Nothing)
		On Error Resume Next
		' The list is frmWizard's unless another form hands on its own.
		If lvList Is Nothing Then lvList = frmWizard.lvBlockWebsite
		Dim rsWebBlock As ADODB.Recordset
		rsWebBlock = New ADODB.Recordset
		Dim RI As Integer
		UBLOCK_SITE_URL = ""
		lvList.Items.Clear()
		rsWebBlock.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsWebBlock.Open("Select * from tblUBlock_URL where PROID=" & CGID, RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsWebBlock.RecordCount > 0 Then
			For RI = 0 To rsWebBlock.RecordCount - 1
				If UBLOCK_SITE_URL = "" Then
					UBLOCK_SITE_URL = "[" & rsWebBlock.Fields("U_Blocked_URL").Value.ToString & "];"
				Else
					UBLOCK_SITE_URL = UBLOCK_SITE_URL & "[" & rsWebBlock.Fields("U_Blocked_URL").Value.ToString & "];"
				End If
				lvList.Items.Add(UCase(rsWebBlock.Fields("U_Blocked_URL").Value.ToString))
				lvList.Items.Item(RI).Tag = CInt(rsWebBlock.Fields("UBID").Value)
				rsWebBlock.MoveNext()
			Next
		End If
		rsWebBlock.Close()
		rsWebBlock = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_WebBlockList:modDataCollection")
	End Sub
	Public Sub Fill_PopupList(ByVal CGID As Integer)
		On Error Resume Next
		Dim rsPopup As ADODB.Recordset
		rsPopup = New ADODB.Recordset
		Dim RI As Integer
		POPUP_SITE_URL = "" 'Clear Previous Name List
		frmWizard.lvAddPopupSiteList.Items.Clear()
		rsPopup.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsPopup.Open("Select * from tblUBlock_Popup where PROID=" & CGID, RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsPopup.RecordCount > 0 Then
			For RI = 0 To rsPopup.RecordCount - 1
				If POPUP_SITE_URL = "" Then
					POPUP_SITE_URL = "[" & rsPopup.Fields("POPURL").Value.ToString & "];"
				Else
					POPUP_SITE_URL = POPUP_SITE_URL & "[" & rsPopup.Fields("POPURL").Value.ToString & "];"
				End If
				frmWizard.lvAddPopupSiteList.Items.Add(UCase(rsPopup.Fields("POPURL").Value))
				frmWizard.lvAddPopupSiteList.Items.Item(RI).Tag = rsPopup.Fields("POPID").Value
				rsPopup.MoveNext()
			Next
		End If
		rsPopup.Close()
		rsPopup = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_PopupList:modDataCollection")
	End Sub
	''' <summary>
	''' The media player list is global, not per profile. The filter string holds executable names,
	''' while the list shows player names.
	''' </summary>
	Public Sub Fill_MediaList()
		On Error Resume Next
		Dim rsMediaList As ADODB.Recordset
		rsMediaList = New ADODB.Recordset
		Dim RI As Integer
		PLAYER_PROGRAM = "" 'Clear Previous Name List
		frmWizard.lvMediaPlayerList.Items.Clear()
		rsMediaList.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsMediaList.Open("Select * from tblMPlayer_Exe", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsMediaList.RecordCount > 0 Then
			For RI = 0 To rsMediaList.RecordCount - 1
				' Unlike the site lists, entries carry a leading ";". For example, a.exe and b.exe
				' give ";[a.exe];[b.exe]".
				PLAYER_PROGRAM = PLAYER_PROGRAM & ";[" & rsMediaList.Fields("Player_exe_Name").Value & "]"
				frmWizard.lvMediaPlayerList.Items.Add(UCase(rsMediaList.Fields("Player_Name").Value))
				frmWizard.lvMediaPlayerList.Items.Item(RI).Tag = rsMediaList.Fields("PPID").Value
				rsMediaList.MoveNext()
			Next
		End If
		rsMediaList.Close()
		rsMediaList = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_MediaList:modDataCollection")
	End Sub
	''' <summary>
	''' The filter keywords are global. SYS_KEYWORD always gets the full words, even when the
	''' display is masked.
	''' </summary>
	Public Sub Fill_FilterKeyword()
		On Error Resume Next
		Dim rsBlockList As ADODB.Recordset
		rsBlockList = New ADODB.Recordset
		Dim RI As Integer
		Dim KW As String
		SYS_KEYWORD = "" 'Clear Previous Name List
		frmWizard.lvFilterKeywordList.Items.Clear()
		rsBlockList.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsBlockList.Open("Select * from tblMBlock_Keyword", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsBlockList.RecordCount > 0 Then
			For RI = 0 To rsBlockList.RecordCount - 1
				SYS_KEYWORD = SYS_KEYWORD & ";[" & rsBlockList.Fields("B_KEYWORD").Value & "]"
				If frmWizard.chkMaskKeywords.Checked = True Then
					' Masking keeps the first letter and stars the rest. For example, "hello"
					' shows as "H****".
					KW = Left(rsBlockList.Fields("B_KEYWORD").Value, 1) & Space(Len(rsBlockList.Fields("B_KEYWORD").Value) - 1)
					KW = Replace(KW, " ", "*")
					frmWizard.lvFilterKeywordList.Items.Add(KW.ToUpper)
				Else
					frmWizard.lvFilterKeywordList.Items.Add(UCase(rsBlockList.Fields("B_KEYWORD").Value))
				End If
				frmWizard.lvFilterKeywordList.Items.Item(RI).Tag = rsBlockList.Fields("BKID").Value
				rsBlockList.MoveNext()
			Next
		End If
		' This runs even with no rows, so the label then reads "0 Entries".
		frmWizard.lblKeywordsCount.Text = rsBlockList.RecordCount & " Entries"
		rsBlockList.Close()
		rsBlockList = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_FilterKeyword:modDataCollection")
	End Sub
	''' <summary>
	''' Blocked words for profile CGID use the leading-";" format. For example, "x" and "y" give
	''' ";[x];[y]".
	''' </summary>
	Public Sub Fill_BlockWord(ByVal CGID As Integer, Optional ByVal lvList As System.Windows.Forms.ListView = Nothing)
		On Error Resume Next
		' The list is frmWizard's unless another form hands on its own.
		If lvList Is Nothing Then lvList = frmWizard.lvBlockWordList
		Dim rsBlockWord As ADODB.Recordset
		rsBlockWord = New ADODB.Recordset
		Dim RI As Integer
		BLOCK_KEYWORD = ""
		lvList.Items.Clear()
		rsBlockWord.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsBlockWord.Open("Select * from tblUBlock_Words where PROID=" & CGID, RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsBlockWord.RecordCount > 0 Then
			For RI = 0 To rsBlockWord.RecordCount - 1
				BLOCK_KEYWORD = BLOCK_KEYWORD & ";[" & rsBlockWord.Fields("BWORD").Value & "]"
				lvList.Items.Add(UCase(rsBlockWord.Fields("BWORD").Value))
				lvList.Items.Item(RI).Tag = rsBlockWord.Fields("BWID").Value
				rsBlockWord.MoveNext()
			Next
		End If
		rsBlockWord.Close()
		rsBlockWord = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_BlockWord:modDataCollection")
	End Sub
	''' <summary>
	''' Watched sites for profile CGID also use the leading-";" form, not the "[url];" form of the
	''' allow and block lists.
	''' </summary>
	Public Sub Fill_WatchWebSite(ByVal CGID As Integer, Optional ByVal lvList As System.Windows.Forms.ListView = Nothing)
		On Error Resume Next
		' The list is frmWizard's unless another form hands on its own.
		If lvList Is Nothing Then lvList = frmWizard.lvWatchWebsiteList
		Dim rsWatch As ADODB.Recordset
		rsWatch = New ADODB.Recordset
		Dim RI As Integer
		WATCH_WEBSITE = ""
		lvList.Items.Clear()
		rsWatch.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsWatch.Open("Select * from tblUWatch_Web where PROID=" & CGID, RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsWatch.RecordCount > 0 Then
			For RI = 0 To rsWatch.RecordCount - 1
				WATCH_WEBSITE = WATCH_WEBSITE & ";[" & rsWatch.Fields("Watch_URL").Value & "]"
				lvList.Items.Add(UCase(rsWatch.Fields("Watch_URL").Value))
				lvList.Items.Item(RI).Tag = rsWatch.Fields("WWID").Value
				rsWatch.MoveNext()
			Next
		End If
		rsWatch.Close()
		rsWatch = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_WatchWebSite:modDataCollection")
	End Sub
	''' <summary>
	''' The game list is global. GAME_PROGRAM holds executable names, while the list shows game
	''' names, with GAID as each item's Tag.
	''' </summary>
	Public Sub Fill_Game()
		On Error Resume Next
		Dim rsGameList As ADODB.Recordset
		rsGameList = New ADODB.Recordset
		Dim RI As Integer
		GAME_PROGRAM = "" 'Clear Previous Name List
		frmWizard.lvGameList.Items.Clear()
		rsGameList.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsGameList.Open("Select * from tblMGame_Exe", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsGameList.RecordCount > 0 Then
			For RI = 0 To rsGameList.RecordCount - 1
				GAME_PROGRAM = GAME_PROGRAM & ";[" & rsGameList.Fields("Game_Exe_Name").Value & "]"
				frmWizard.lvGameList.Items.Add(UCase(rsGameList.Fields("Game_Name").Value))
				frmWizard.lvGameList.Items.Item(RI).Tag = CInt(rsGameList.Fields("GAID").Value)
				rsGameList.MoveNext()
			Next
		End If
		rsGameList.Close()
		rsGameList = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_Game:modDataCollection")
	End Sub
	''' <summary>
	''' The P2P application list is global, like the game list: it shows the application names, with
	''' P2PID as each item's Tag.
	''' </summary>
	Public Sub Fill_P2PList()
		On Error Resume Next
		Dim rsP2PList As ADODB.Recordset
		rsP2PList = New ADODB.Recordset
		Dim RI As Integer
		frmWizard.lvP2PList.Items.Clear()
		rsP2PList.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsP2PList.Open("Select * from tblMP2P_Application", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		If rsP2PList.RecordCount > 0 Then
			For RI = 0 To rsP2PList.RecordCount - 1
				frmWizard.lvP2PList.Items.Add(UCase(rsP2PList.Fields("App_Name").Value))
				frmWizard.lvP2PList.Items.Item(RI).Tag = CInt(rsP2PList.Fields("P2PID").Value)
				rsP2PList.MoveNext()
			Next
		End If
		rsP2PList.Close()
		rsP2PList = Nothing
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_P2PList:modDataCollection")
	End Sub
	''' <summary>
	''' Asks through the entry dialog for one entry of a list and stores it in column strColumn of table
	''' strTable. A per-group list passes the group's id as CGID, stored as the row's PROID (group ids
	''' start at 1, so 0 means a global list). A program list passes its exe column as strExeColumn, and
	''' the dialog then asks for the exe too. An empty or untouched box stores nothing and gives False;
	''' the caller fills its list again when this gives True.
	''' </summary>
	Public Function Add_ListEntry(ByVal strTable As String, ByVal strColumn As String, ByVal strHeader As String, Optional ByVal CGID As Integer = 0, Optional ByVal strExeColumn As String = "") As Boolean
		On Error Resume Next
		Dim strEntry As String
		Dim strExe As String = ""
		strEntry = Trim(AddDataFormData("Add", strHeader, ""))
		If strEntry = "" Then Exit Function
		If strExeColumn <> "" Then
			strExe = Trim(AddDataFormData("Add", "Program file of " & strEntry, "For example: program.exe"))
			If strExe = "" Then Exit Function
		End If
		If strExeColumn <> "" Then
			ExecuteSQL("INSERT INTO " & strTable & " (" & strColumn & ", " & strExeColumn & ") VALUES (?, ?)", strEntry, strExe)
		ElseIf CGID <> 0 Then
			ExecuteSQL("INSERT INTO " & strTable & " (PROID, " & strColumn & ") VALUES (?, ?)", CGID, strEntry)
		Else
			ExecuteSQL("INSERT INTO " & strTable & " (" & strColumn & ") VALUES (?)", strEntry)
		End If
		Add_ListEntry = (Err.Number = 0)
		If Err.Number <> 0 Then AddErrorLog(Err, "Add_ListEntry:modDataCollection")
	End Function
	''' <summary>
	''' Deletes from strTable the row of lvList's selected item, whose Tag holds the row's id in column
	''' strIdColumn. With nothing selected it deletes nothing and gives False; the caller fills its list
	''' again when this gives True.
	''' </summary>
	Public Function Remove_ListEntry(ByVal lvList As System.Windows.Forms.ListView, ByVal strTable As String, ByVal strIdColumn As String) As Boolean
		On Error Resume Next
		If lvList.SelectedItems.Count = 0 Then Exit Function
		ExecuteSQL("DELETE FROM " & strTable & " WHERE " & strIdColumn & " = ?", lvList.SelectedItems(0).Tag)
		Remove_ListEntry = (Err.Number = 0)
		If Err.Number <> 0 Then AddErrorLog(Err, "Remove_ListEntry:modDataCollection")
	End Function
	''' <summary>
	''' Draws the week on msGrid: the hours 0 to 23 across, Sunday (Day0) to Saturday (Day6) down, an
	''' allowed hour green and a blocked one red. TimeString, as clsSettings.m_strTimeString keeps it,
	''' holds one entry a day, each ended by ",": "Day" and the day's number, then ":" and each blocked
	''' hour. For example, "Day0:8:9,Day1,Day2,Day3,Day4,Day5,Day6," blocks Sunday from 8 to 10 o'clock,
	''' and the default "Day0,Day1,Day2,Day3,Day4,Day5,Day6," blocks no hour.
	''' </summary>
	Public Sub Fill_TimeGrid(ByVal msGrid As AxMSFlexGridLib.AxMSFlexGrid, ByVal TimeString As String)
		On Error Resume Next
		Dim DI As Integer
		Dim HI As Integer
		Dim strDay() As String
		msGrid.Rows = 8
		msGrid.Cols = 25
		msGrid.set_ColWidth(0, 600)
		For HI = 0 To 23
			msGrid.set_ColWidth(HI + 1, 270)
			msGrid.set_TextMatrix(0, HI + 1, CStr(HI))
		Next
		For DI = 0 To 6
			msGrid.set_TextMatrix(DI + 1, 0, WeekdayName(DI + 1, True, FirstDayOfWeek.Sunday))
			For HI = 0 To 23
				msGrid.Row = DI + 1
				msGrid.Col = HI + 1
				msGrid.CellBackColor = Color.LimeGreen
			Next
		Next
		For Each strEntry As String In Split(TimeString, ",")
			strDay = Split(strEntry, ":")
			If strDay(0) Like "Day#" Then
				For HI = 1 To UBound(strDay)
					msGrid.Row = CInt(Mid(strDay(0), 4)) + 1
					msGrid.Col = CInt(strDay(HI)) + 1
					msGrid.CellBackColor = Color.Red
				Next
			End If
		Next
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_TimeGrid:modDataCollection")
	End Sub
	''' <summary>
	''' Marks the hours selected in msGrid (from Row/Col to RowSel/ColSel) blocked (red) or allowed
	''' (green); a selection that takes in the day names or the hour numbers marks the hours beside them.
	''' </summary>
	Public Sub Mark_TimeGrid(ByVal msGrid As AxMSFlexGridLib.AxMSFlexGrid, ByVal bBlock As Boolean)
		On Error Resume Next
		Dim RI As Integer
		Dim CI As Integer
		Dim R1 As Integer = Math.Max(1, Math.Min(msGrid.Row, msGrid.RowSel))
		Dim R2 As Integer = Math.Max(msGrid.Row, msGrid.RowSel)
		Dim C1 As Integer = Math.Max(1, Math.Min(msGrid.Col, msGrid.ColSel))
		Dim C2 As Integer = Math.Max(msGrid.Col, msGrid.ColSel)
		For RI = R1 To R2
			For CI = C1 To C2
				msGrid.Row = RI
				msGrid.Col = CI
				msGrid.CellBackColor = IIf(bBlock, Color.Red, Color.LimeGreen)
			Next
		Next
		If Err.Number <> 0 Then AddErrorLog(Err, "Mark_TimeGrid:modDataCollection")
	End Sub
	''' <summary>
	''' The marks of msGrid as a time string in the form Fill_TimeGrid reads.
	''' </summary>
	Public Function Get_TimeString(ByVal msGrid As AxMSFlexGridLib.AxMSFlexGrid) As String
		On Error Resume Next
		Dim DI As Integer
		Dim HI As Integer
		Get_TimeString = ""
		For DI = 0 To 6
			Get_TimeString = Get_TimeString & "Day" & DI
			For HI = 0 To 23
				msGrid.Row = DI + 1
				msGrid.Col = HI + 1
				If msGrid.CellBackColor = Color.Red Then Get_TimeString = Get_TimeString & ":" & HI
			Next
			Get_TimeString = Get_TimeString & ","
		Next
		If Err.Number <> 0 Then AddErrorLog(Err, "Get_TimeString:modDataCollection")
	End Function
	''' <summary>A chat flag is 0 to monitor, 1 to block and 2 to do nothing.</summary>
	Public Sub ShowChat(ByVal nFlag As Integer, ByVal rbMonitor As RadioButton, ByVal rbBlock As RadioButton, ByVal rbNothing As RadioButton)
		rbMonitor.Checked = (nFlag = 0)
		rbBlock.Checked = (nFlag = 1)
		rbNothing.Checked = (nFlag = 2)
	End Sub

	Public Function ChatFlag(ByVal rbBlock As RadioButton, ByVal rbNothing As RadioButton) As Integer
		If rbBlock.Checked Then Return 1
		If rbNothing.Checked Then Return 2
		Return 0
	End Function

	''' <summary>
	''' Lists the groups of tblPC_Group in cbGroup, with each group's CGID at the same index of GroupIDs.
	''' </summary>
	Public Sub Fill_GroupList(ByVal cbGroup As System.Windows.Forms.ComboBox, ByVal GroupIDs As List(Of Integer))
		On Error Resume Next
		Dim rsGroup As New ADODB.Recordset
		cbGroup.Items.Clear()
		GroupIDs.Clear()
		rsGroup.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsGroup.Open("Select * from tblPC_Group", RSSqlConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
		Do While Not rsGroup.EOF
			cbGroup.Items.Add(rsGroup.Fields("GroupName").Value.ToString)
			GroupIDs.Add(CInt(rsGroup.Fields("CGID").Value))
			rsGroup.MoveNext()
		Loop
		rsGroup.Close()
		If Err.Number <> 0 Then AddErrorLog(Err, "Fill_GroupList:modDataCollection")
	End Sub
End Module
