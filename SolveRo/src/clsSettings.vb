''' <summary>
''' Holds one flat set of public fields for a policy profile and moves them to and from a keyed
''' settings store through My_GetSetting and My_SaveSetting under APP_KEY. LOAD_SETTING and
''' SAVE_SETTING handle the per-department fields, using the department number as the section name.
''' LOAD_AlertSettings and SAVE_AlertSettings handle the report and alert fields in one fixed
''' "Alert" section that all departments share. Each load call passes a default for a key with no
''' stored value, and each save call writes the field under the same key text the load reads.
''' Callers read and write the fields directly, so a load must come before any code relies on them,
''' and a save stores whatever the fields hold at that moment.
''' </summary>
Public Class clsSettings

    ''' <summary>
    ''' Integer flags for protection and each chat client. LOAD_SETTING defaults ProtectionFlag,
    ''' JABBER and TRILLEN to 1 and the other chat keys to 0. Nothing in this class limits them to 0
    ''' and 1.
    ''' </summary>
    Public m_nProtectionFlag As Integer
    Public m_nChatAOLFlag As Integer
    Public m_nChatICQFlag As Integer
    Public m_nChatJabberFlag As Integer
    Public m_nChatMSNFlag As Integer
    Public m_nChatTrillentFlag As Integer
    Public m_nChatYahooFlag As Integer
    Public m_nChatGoogleFlag As Integer
    Public m_nChatSkypeFlag As Integer

    ''' <summary>
    ''' Browser flags loaded from the keys FOX, NETSCAPE, OPERA and IE. The first three default to
    ''' True and IE defaults to False.
    ''' </summary>
    Public m_bFireFoxFlag As Boolean
    Public m_bNetscapeFlag As Boolean
    Public m_bOperaFlag As Boolean
    Public m_bIEFlag As Boolean

    ''' <summary>
    ''' Word, web, game and P2P feature switches. The P2P value is stored under "P2PBlock " with a
    ''' trailing space, so any new reader or writer must use that exact key text.
    ''' </summary>
    Public m_bBlockWordUsageFlage As Boolean
    Public m_bTakeWordScreenshotWordFlage As Boolean
    Public m_bEnableWatchWebFlage As Boolean
    Public m_bBlockGameAppFlage As Boolean
    Public m_bBlockP2PAppFlage As Boolean
    Public m_bShutDownSystemFlage As Boolean
    ''' <summary>
    ''' Shutdown window bounds. Before LOAD_SETTING runs they hold the Date default of midnight on 1
    ''' January 0001. Afterwards they hold either the stored value or the 10:00 AM to 06:00 PM
    ''' default text brought into a Date.
    ''' </summary>
    Public m_dShutDownTimeFrom As Date
    Public m_dShutDownTimeTo As Date

    ''' <summary>
    ''' Daily hour limits, one per weekday starting with Sunday. The defaults are 4 for Sunday, 2
    ''' for Monday through Friday and 3 for Saturday. These add up to 4 + 5 × 2 + 3 = 17 hours, more
    ''' than the weekly default of 7 held below.
    ''' </summary>
    Public m_bEnableTimeManageFlage As Boolean
    Public m_nSunMaxAllowedHour As Integer
    Public m_nMonMaxAllowedHour As Integer
    Public m_nTusMaxAllowedHour As Integer
    Public m_nWedMaxAllowedHour As Integer
    Public m_nThuMaxAllowedHour As Integer
    Public m_nFriMaxAllowedHour As Integer
    Public m_nSatMaxAllowedHour As Integer
    ''' <summary>
    ''' Kept as one comma-separated string rather than parsed. LOAD_SETTING and SAVE_SETTING only
    ''' copy it as text, and nothing in this class checks its format.
    ''' </summary>
    Public m_strTimeString As String

    ''' <summary>
    ''' The weekly and monthly caps each pair an on/off flag with an hour count, defaulting to
    ''' True/7 and True/28. The reminder pair is stored under "CheckReminder" and "ListDayReminder",
    ''' with 15 as the default count.
    ''' </summary>
    Public m_bMaxAllowWeekFlag As Boolean
    Public m_nWeekMaxAllowedHour As Integer
    Public m_bMaxAllowMonthFlage As Boolean
    Public m_nMonthMaxAllowedHour As Integer
    Public m_bRemainTimeReminderFlage As Boolean
    Public m_nReminderTime As Integer

    ''' <summary>
    ''' Email-client switches, all defaulting to False when no value is stored.
    ''' </summary>
    Public m_bEmailBlockOutlookFlage As Boolean
    Public m_bEmailLogEmailsFlage As Boolean
    Public m_bEmailLogAttachmentsFlage As Boolean
    Public m_bWebEmailLogFlage As Boolean

    ''' <summary>
    ''' Keyword time window flag and bounds. By default it is off, with a 10:00 AM to 08:00 PM
    ''' window.
    ''' </summary>
    Public m_bBKeyWordTimeFlage As Boolean
    Public m_dBKeyWordTimeFrom As Date
    Public m_dBKeyWordTimeTo As Date
    ''' <summary>
    ''' The value stored under the key "DisableFilter" is loaded into this field, and SAVE_SETTING
    ''' writes this field back to that same key, so load and save stay paired on it. The filter
    ''' strength defaults to 2.
    ''' </summary>
    Public m_bEnableFilterFlage As Boolean
    Public m_nFilterStrengths As Integer

    ''' <summary>
    ''' Media time window with the same default shape as the keyword window: off, from 10:00 AM to
    ''' 08:00 PM.
    ''' </summary>
    Public m_bMediaTimeBFlage As Boolean
    Public m_dMediaTimeBFrom As Date
    Public m_dMediaTimeBTo As Date

    ''' <summary>
    ''' The allow-all and block-all picture flags are stored as two independent keys, with defaults
    ''' True and False. Nothing in this class stops both from being True at once. The movie pair
    ''' below works the same way.
    ''' </summary>
    Public m_bAllowAllPicsFlag As Boolean
    Public m_bBlockAllPicsFlag As Boolean

    Public m_bAllowAllMoviesflag As Boolean
    Public m_bBlockAllMoviesflag As Boolean

    ''' <summary>
    ''' Popup switches. The exception flag is stored under "DoNotBlockPopupfrm " with a trailing
    ''' space, which SAVE_SETTING matches exactly.
    ''' </summary>
    Public m_bEnablePopupBlockerFlage As Boolean
    Public m_bDoNotBlockPopupfrmFlage As Boolean

    ''' <summary>
    ''' Web time window, off by default with a 10:00 AM to 08:00 PM window. It is followed by the
    ''' all-web, remote block-list and remote white-list switches; the two remote flags default to
    ''' True.
    ''' </summary>
    Public m_bBWebTimeFlage As Boolean
    Public m_dBlockWebTimwFrom As Date
    Public m_dBlockWebTimwTo As Date
    Public m_bBAllWebBlockFlage As Boolean
    Public m_bBRemotBloackFlage As Boolean
    Public m_bBRemotWhiteFlage As Boolean

    ''' <summary>
    ''' Block switches for settings, files, pictures, games, gambling and cards. Only the gambling
    ''' key, "BGambling " with a trailing space, defaults to True.
    ''' </summary>
    Public m_bBComputerSettingFlage As Boolean
    Public m_bBFileFolderFlage As Boolean
    Public m_bBlockBrowserPicFlage As Boolean
    Public m_bBOnlineInternetGameFlage As Boolean
    Public m_bBGamblingFlage As Boolean
    Public m_bBCreditCardFlage As Boolean

    ''' <summary>
    ''' Monitoring switches, each defaulting to True. The record retention count is stored as
    ''' "DeleteRecMonitorDatainDay" with a default of 3.
    ''' </summary>
    Public m_bProgramActivityFlage As Boolean
    Public m_bFilesMonitorFlage As Boolean
    Public m_bPrinterMonitorFlage As Boolean
    Public m_bClipBoardMonitorFlage As Boolean
    Public m_bKeyStrokMonitorFlage As Boolean
    Public m_nDeleteRecMonitorDatainDay As Integer

    ''' <summary>
    ''' Acceptable-use switches: SetAUP and AUPStratup default to True and AUPBroOpen defaults to
    ''' False. The message text defaults to an empty string.
    ''' </summary>
    Public m_bSetAUPFlage As Boolean
    Public m_bAUPStratupFlage As Boolean
    Public m_bAUPBroOpenFlage As Boolean
    Public m_strAUPMessage As String

    ''' <summary>
    ''' Screen capture settings. The capture interval is stored under "ScreenSpyTime" with a default
    ''' of 1, and the retention count under "DeleteScreenDay" with a default of 3.
    ''' </summary>
    Public m_bEnableScreenShotFlage As Boolean
    Public m_nScreenCaptureTime As Integer
    Public m_bScreenSFullFlage As Boolean
    Public m_bScreenSpyActiveWFlage As Boolean
    Public m_nDeleteScreenDay As Integer
    ''' <summary>
    ''' Free text stored as-is under "ParentMessage", with an empty default.
    ''' </summary>
    Public m_strParentMessage As String

    ''' <summary>
    ''' Six switches stored under keys that start with P (PWebBlock, PProgramBlock and so on), all
    ''' defaulting to False.
    ''' </summary>
    Public m_bPlayWebPageBlockFlage As Boolean
    Public m_bPlayProgramBlockFlage As Boolean
    Public m_bPlayChatBlockFlage As Boolean
    Public m_bPlayP2PBlockFlage As Boolean
    Public m_bPlayGameBlockFlage As Boolean
    Public m_bPlayMediaBlockFlage As Boolean

    ''' <summary>
    ''' Only the two Alert methods load and save these fields; LOAD_SETTING and SAVE_SETTING never
    ''' touch them. They are therefore shared across departments rather than kept per department.
    ''' </summary>
    Public m_bSendReportOnStartup As Boolean
    Public m_bSendReportOnTime As Boolean
    ''' <summary>
    ''' The default send time is 24-hour text, "13:00:00", unlike the AM/PM text used by the
    ''' per-department windows. The frequency defaults to 1.
    ''' </summary>
    Public m_dReportsSendTime As Date
    Public m_nAlertTimeFrequacey As Integer
    ''' <summary>
    ''' Three address slots, each paired by number with an enable flag below. Only the first flag
    ''' defaults to True, and all addresses default to empty strings.
    ''' </summary>
    Public m_strTxtEmail1 As String
    Public m_strTxtEmail2 As String
    Public m_strTxtEmail3 As String
    Public m_bEmailAddress1 As Boolean
    Public m_bEmailAddress2 As Boolean
    Public m_bEmailAddress3 As Boolean

    ''' <summary>
    ''' Alert-type switches, all defaulting to True.
    ''' </summary>
    Public m_bAlertMailSend As Boolean
    Public m_bAlertPrograme As Boolean
    Public m_bAlertWebBlockMail As Boolean
    Public m_bAlertWordDetacte As Boolean

    Public m_nBlockMessageTitle As Integer
    Public m_bRecordwebVisit As Boolean

    ''' <summary>
    ''' Fills the per-department fields from the section named by CStr(DepartmentID): department 5
    ''' reads section "5" and department -3 reads section "-3". CStr of an Integer gives only digits
    ''' and an optional minus sign, so these sections never collide with the fixed "Alert" section.
    ''' Fields are assigned one after another, so if a call throws, the fields before it already
    ''' hold new values and the rest keep their old ones.
    ''' </summary>
    Public Sub LOAD_SETTING(ByVal DepartmentID As Integer)
        ' Every call here rebuilds the section from CStr(DepartmentID). Any change to how the
        ' section name is built must be made identically in SAVE_SETTING, or load and save will
        ' address different sections.
        m_nProtectionFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "ProtectionFlag", 1)
        m_nChatAOLFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "AOL", 0)
        m_nChatICQFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "ICQ", 0)
        m_nChatJabberFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "JABBER", 1)
        m_nChatMSNFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "MSN", 0)
        m_nChatTrillentFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "TRILLEN", 1)
        m_nChatYahooFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "Yahoo", 0)
        m_nChatGoogleFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "GOOGLE", 0)
        m_nChatSkypeFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "SKYPE", 0)
        m_bFireFoxFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "FOX", True)
        m_bNetscapeFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "NETSCAPE", True)
        m_bOperaFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "OPERA", True)
        m_bIEFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "IE", False)
        m_bBlockWordUsageFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BlockWordUsage", True)
        m_bTakeWordScreenshotWordFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "TakeWordScreenshot", True)
        m_bEnableWatchWebFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "EnableWatchWeb", True)
        m_bBlockGameAppFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "GameBlock", False)
        ' The key text ends with a space, and SAVE_SETTING writes the same "P2PBlock " text.
        ' Trimming it on only one side would make load and save use different keys.
        m_bBlockP2PAppFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "P2PBlock ", True)
        m_bShutDownSystemFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "ShutDown", False)
        ' Time defaults are passed as text such as "10:00:00 AM" but land in a Date field, so any
        ' default written here must be text that converts to a time.
        m_dShutDownTimeFrom = My_GetSetting(APP_KEY, CStr(DepartmentID), "ShutDownTimeFrom", "10:00:00 AM")
        m_dShutDownTimeTo = My_GetSetting(APP_KEY, CStr(DepartmentID), "ShutDownTimeTo", "06:00:00 PM")
        ' The time-management switch is kept under the key "InternetAct", and load and save must
        ' both keep using that key.
        m_bEnableTimeManageFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "InternetAct", True)
        m_nSunMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "SunMaxAllowed", 4)
        m_nMonMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "MonMaxAllowed", 2)
        m_nTusMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "TusMaxAllowed", 2)
        m_nWedMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "WedMaxAllowed", 2)
        m_nThuMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "ThuMaxAllowed", 2)
        m_nFriMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "FriMaxAllowed", 2)
        m_nSatMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "SatMaxAllowed", 3)
        ' The hours blocked each day, in the form of tblMGroupSettings' TimeStringValue default.
        m_strTimeString = My_GetSetting(APP_KEY, CStr(DepartmentID), "TimeString", "Day0,Day1,Day2,Day3,Day4,Day5,Day6,")
        m_bMaxAllowWeekFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "MaxAllowWeek", True)
        m_nWeekMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "WeekMaxAllowed", 7)
        m_bMaxAllowMonthFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "MaxAllowMonth", True)
        m_nMonthMaxAllowedHour = My_GetSetting(APP_KEY, CStr(DepartmentID), "MonthMaxAllowed", 28)
        m_bRemainTimeReminderFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "CheckReminder", True)
        m_nReminderTime = My_GetSetting(APP_KEY, CStr(DepartmentID), "ListDayReminder", 15)
        m_bEmailBlockOutlookFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "EmailBlockOutlook", False)
        m_bEmailLogEmailsFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "EmailLogEmails", False)
        m_bEmailLogAttachmentsFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "EmailLogAttachments", False)
        m_bWebEmailLogFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "WebEmailLog", False)
        m_bBKeyWordTimeFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BKeyWordTime", False)
        m_dBKeyWordTimeFrom = My_GetSetting(APP_KEY, CStr(DepartmentID), "BKeyWordTimeFrom", "10:00:00 AM")
        m_dBKeyWordTimeTo = My_GetSetting(APP_KEY, CStr(DepartmentID), "BKeyWordTimeTo", "08:00:00 PM")
        m_bEnableFilterFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "DisableFilter", True)
        m_nFilterStrengths = My_GetSetting(APP_KEY, CStr(DepartmentID), "FilterStrengths", 2)
        m_bMediaTimeBFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "MediaTimeB", False)
        m_dMediaTimeBFrom = My_GetSetting(APP_KEY, CStr(DepartmentID), "MediaTimeBFrom", "10:00:00 AM")
        m_dMediaTimeBTo = My_GetSetting(APP_KEY, CStr(DepartmentID), "MediaTimeBTo", "08:00:00 PM")
        m_bAllowAllPicsFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "AllowAllPics", True)
        m_bBlockAllPicsFlag = My_GetSetting(APP_KEY, CStr(DepartmentID), "BlockAllPics", False)
        m_bAllowAllMoviesflag = My_GetSetting(APP_KEY, CStr(DepartmentID), "AllowAllMovies", True)
        m_bBlockAllMoviesflag = My_GetSetting(APP_KEY, CStr(DepartmentID), "BlockAllMovies", False)
        m_bEnablePopupBlockerFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "EnablePopupBlocker", True)
        m_bDoNotBlockPopupfrmFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "DoNotBlockPopupfrm ", False)
        m_bBWebTimeFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BWebTime", False)
        m_dBlockWebTimwFrom = My_GetSetting(APP_KEY, CStr(DepartmentID), "BlockWebTimwFrom", "10:00:00 AM")
        m_dBlockWebTimwTo = My_GetSetting(APP_KEY, CStr(DepartmentID), "BlockWebTimwTo", "08:00:00 PM")
        m_bBAllWebBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BAllWebBlock", False)
        m_bBRemotBloackFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BRemotBloack", True)
        m_bBRemotWhiteFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BRemotWhite", True)
        m_bBComputerSettingFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BComputerSetting", False)
        m_bBFileFolderFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BFileFolder", False)
        m_bBlockBrowserPicFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BlockBrowserPic", False)
        m_bBOnlineInternetGameFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BInternetGame", False)
        m_bBGamblingFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BGambling ", True)
        m_bBCreditCardFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "BCreditCard", False)
        m_bProgramActivityFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "CheckProgActivity", True)
        m_bFilesMonitorFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "FilesMonitor", True)
        m_bPrinterMonitorFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PrinterMonitor", True)
        m_bClipBoardMonitorFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "ClipBoardMonitor", True)
        m_bKeyStrokMonitorFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "KeyStrokMonitor", True)
        m_nDeleteRecMonitorDatainDay = My_GetSetting(APP_KEY, CStr(DepartmentID), "DeleteRecMonitorDatainDay", 3)
        m_bSetAUPFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "SetAUP", True)
        m_bAUPStratupFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "AUPStratup", True)
        m_bAUPBroOpenFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "AUPBroOpen", False)
        ' Key "AUPMessage " carries a trailing space, matched in SAVE_SETTING.
        m_strAUPMessage = My_GetSetting(APP_KEY, CStr(DepartmentID), "AUPMessage ", "")
        m_bEnableScreenShotFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "ScreenSpyFlag", True)
        m_nScreenCaptureTime = My_GetSetting(APP_KEY, CStr(DepartmentID), "ScreenSpyTime", 1)
        m_bScreenSFullFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "ScreenSFullW", True)
        m_bScreenSpyActiveWFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "ScreenSpyActiveW", True)
        m_nDeleteScreenDay = My_GetSetting(APP_KEY, CStr(DepartmentID), "DeleteScreenDay", 3)
        m_strParentMessage = My_GetSetting(APP_KEY, CStr(DepartmentID), "ParentMessage", "")
        m_bPlayWebPageBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PWebBlock", False)
        m_bPlayProgramBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PProgramBlock", False)
        m_bPlayChatBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PChatBlock", False)
        m_bPlayP2PBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PP2PBlock", False)
        m_bPlayGameBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PGameBlock", False)
        m_bPlayMediaBlockFlage = My_GetSetting(APP_KEY, CStr(DepartmentID), "PMediaBlock", False)

    End Sub

    ''' <summary>
    ''' Writes back each field that LOAD_SETTING fills, under the same section and key, one call per
    ''' field in the same order as the load. Every field is written unconditionally. Calling this on
    ''' a fresh instance without a prior load therefore stores 0, False, the 0001 date and empty
    ''' references over any existing values. Load first, change the fields, then save.
    ''' </summary>
    Public Sub SAVE_SETTING(ByVal DepartmentID As Integer)
        ' Integer fields are passed as they stand, with no range check here, so a chat flag of 7
        ' goes to My_SaveSetting as 7.
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ProtectionFlag", m_nProtectionFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "AOL", m_nChatAOLFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ICQ", m_nChatICQFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "JABBER", m_nChatJabberFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MSN", m_nChatMSNFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "TRILLEN", m_nChatTrillentFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "Yahoo", m_nChatYahooFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "GOOGLE", m_nChatGoogleFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "SKYPE", m_nChatSkypeFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "FOX", m_bFireFoxFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "NETSCAPE", m_bNetscapeFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "OPERA", m_bOperaFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "IE", m_bIEFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BlockWordUsage", m_bBlockWordUsageFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "TakeWordScreenshot", m_bTakeWordScreenshotWordFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "EnableWatchWeb", m_bEnableWatchWebFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "GameBlock", m_bBlockGameAppFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "P2PBlock ", m_bBlockP2PAppFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ShutDown", m_bShutDownSystemFlage)
        ' Date fields are passed to My_SaveSetting as Date values, while their load defaults are
        ' text. The stored form is whatever My_SaveSetting produces from a Date.
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ShutDownTimeFrom", m_dShutDownTimeFrom)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ShutDownTimeTo", m_dShutDownTimeTo)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "InternetAct", m_bEnableTimeManageFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "SunMaxAllowed", m_nSunMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MonMaxAllowed", m_nMonMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "TusMaxAllowed", m_nTusMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "WedMaxAllowed", m_nWedMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ThuMaxAllowed", m_nThuMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "FriMaxAllowed", m_nFriMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "SatMaxAllowed", m_nSatMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "TimeString", m_strTimeString)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MaxAllowWeek", m_bMaxAllowWeekFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "WeekMaxAllowed", m_nWeekMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MaxAllowMonth", m_bMaxAllowMonthFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MonthMaxAllowed", m_nMonthMaxAllowedHour)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "CheckReminder", m_bRemainTimeReminderFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ListDayReminder", m_nReminderTime)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "EmailBlockOutlook", m_bEmailBlockOutlookFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "EmailLogEmails", m_bEmailLogEmailsFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "EmailLogAttachments", m_bEmailLogAttachmentsFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "WebEmailLog", m_bWebEmailLogFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BKeyWordTime", m_bBKeyWordTimeFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BKeyWordTimeFrom", m_dBKeyWordTimeFrom)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BKeyWordTimeTo", m_dBKeyWordTimeTo)
        ' Uses the same "DisableFilter" key as the load, which keeps the pair intact.
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "DisableFilter", m_bEnableFilterFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "FilterStrengths", m_nFilterStrengths)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MediaTimeB", m_bMediaTimeBFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MediaTimeBFrom", m_dMediaTimeBFrom)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "MediaTimeBTo", m_dMediaTimeBTo)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "AllowAllPics", m_bAllowAllPicsFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BlockAllPics", m_bBlockAllPicsFlag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "AllowAllMovies", m_bAllowAllMoviesflag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BlockAllMovies", m_bBlockAllMoviesflag)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "EnablePopupBlocker", m_bEnablePopupBlockerFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "DoNotBlockPopupfrm ", m_bDoNotBlockPopupfrmFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BWebTime", m_bBWebTimeFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BlockWebTimwFrom", m_dBlockWebTimwFrom)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BlockWebTimwTo", m_dBlockWebTimwTo)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BAllWebBlock", m_bBAllWebBlockFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BRemotBloack", m_bBRemotBloackFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BRemotWhite", m_bBRemotWhiteFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BComputerSetting", m_bBComputerSettingFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BFileFolder", m_bBFileFolderFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BlockBrowserPic", m_bBlockBrowserPicFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BInternetGame", m_bBOnlineInternetGameFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BGambling ", m_bBGamblingFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "BCreditCard", m_bBCreditCardFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "CheckProgActivity", m_bProgramActivityFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "FilesMonitor", m_bFilesMonitorFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PrinterMonitor", m_bPrinterMonitorFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ClipBoardMonitor", m_bClipBoardMonitorFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "KeyStrokMonitor", m_bKeyStrokMonitorFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "DeleteRecMonitorDatainDay", m_nDeleteRecMonitorDatainDay)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "SetAUP", m_bSetAUPFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "AUPStratup", m_bAUPStratupFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "AUPBroOpen", m_bAUPBroOpenFlage)
        ' The trailing space matches LOAD_SETTING. Removing it here alone would make save and load
        ' use different key text.
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "AUPMessage ", m_strAUPMessage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ScreenSpyFlag", m_bEnableScreenShotFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ScreenSpyTime", m_nScreenCaptureTime)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ScreenSFullW", m_bScreenSFullFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ScreenSpyActiveW", m_bScreenSpyActiveWFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "DeleteScreenDay", m_nDeleteScreenDay)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "ParentMessage", m_strParentMessage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PWebBlock", m_bPlayWebPageBlockFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PProgramBlock", m_bPlayProgramBlockFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PChatBlock", m_bPlayChatBlockFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PP2PBlock", m_bPlayP2PBlockFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PGameBlock", m_bPlayGameBlockFlage)
        My_SaveSetting(APP_KEY, CStr(DepartmentID), "PMediaBlock", m_bPlayMediaBlockFlage)
    End Sub

    ''' <summary>
    ''' Fills the report and alert fields from the fixed "Alert" section, independent of any
    ''' department, so one call serves all departments. It can run before or after LOAD_SETTING
    ''' because the two methods touch separate sets of fields.
    ''' </summary>
    Public Sub LOAD_AlertSettings()
        m_bSendReportOnStartup = My_GetSetting(APP_KEY, "Alert", "SendReportOnStartup", False)
        m_bSendReportOnTime = My_GetSetting(APP_KEY, "Alert", "SendReportOnTime", True)
        ' The 24-hour default text is brought into a Date field, as the per-department window
        ' defaults are.
        m_dReportsSendTime = My_GetSetting(APP_KEY, "Alert", "ReportsSendTime", "13:00:00")
        m_nAlertTimeFrequacey = My_GetSetting(APP_KEY, "Alert", "AlertTimeFrequacey", 1)
        m_strTxtEmail1 = My_GetSetting(APP_KEY, "Alert", "TxtEmail1", "")
        m_strTxtEmail2 = My_GetSetting(APP_KEY, "Alert", "TxtEmail2", "")
        m_strTxtEmail3 = My_GetSetting(APP_KEY, "Alert", "TxtEmail3", "")
        ' By default only the first address slot is enabled and all three addresses are empty.
        ' With no stored values, no slot is both enabled and non-empty.
        m_bEmailAddress1 = My_GetSetting(APP_KEY, "Alert", "EmailAddress1", True)
        m_bEmailAddress2 = My_GetSetting(APP_KEY, "Alert", "EmailAddress2", False)
        m_bEmailAddress3 = My_GetSetting(APP_KEY, "Alert", "EmailAddress3", False)
        m_bAlertMailSend = My_GetSetting(APP_KEY, "Alert", "AlertMailSend", True)
        m_bAlertPrograme = My_GetSetting(APP_KEY, "Alert", "AlertPrograme", True)
        ' The field name and key text differ here. SAVE_AlertSettings uses the same
        ' "AlertBlockMail" key, and that shared key is what keeps load and save paired.
        m_bAlertWebBlockMail = My_GetSetting(APP_KEY, "Alert", "AlertBlockMail", True)
        m_bAlertWordDetacte = My_GetSetting(APP_KEY, "Alert", "AlertWordDetacte", True)

    End Sub

    ''' <summary>
    ''' Writes the alert fields back to the "Alert" section under the keys LOAD_AlertSettings reads,
    ''' in the same order. As with SAVE_SETTING, every alert field is written, so fields that were
    ''' never loaded overwrite stored values with language defaults.
    ''' </summary>
    Public Sub SAVE_AlertSettings()
        My_SaveSetting(APP_KEY, "Alert", "SendReportOnStartup", m_bSendReportOnStartup)
        My_SaveSetting(APP_KEY, "Alert", "SendReportOnTime", m_bSendReportOnTime)
        ' Saved as a Date value, not as the "13:00:00" text used for the load default.
        My_SaveSetting(APP_KEY, "Alert", "ReportsSendTime", m_dReportsSendTime)
        My_SaveSetting(APP_KEY, "Alert", "AlertTimeFrequacey", m_nAlertTimeFrequacey)
        My_SaveSetting(APP_KEY, "Alert", "TxtEmail1", m_strTxtEmail1)
        My_SaveSetting(APP_KEY, "Alert", "TxtEmail2", m_strTxtEmail2)
        My_SaveSetting(APP_KEY, "Alert", "TxtEmail3", m_strTxtEmail3)
        My_SaveSetting(APP_KEY, "Alert", "EmailAddress1", m_bEmailAddress1)
        My_SaveSetting(APP_KEY, "Alert", "EmailAddress2", m_bEmailAddress2)
        My_SaveSetting(APP_KEY, "Alert", "EmailAddress3", m_bEmailAddress3)
        My_SaveSetting(APP_KEY, "Alert", "AlertMailSend", m_bAlertMailSend)
        My_SaveSetting(APP_KEY, "Alert", "AlertPrograme", m_bAlertPrograme)
        My_SaveSetting(APP_KEY, "Alert", "AlertBlockMail", m_bAlertWebBlockMail)
        My_SaveSetting(APP_KEY, "Alert", "AlertWordDetacte", m_bAlertWordDetacte)
    End Sub
End Class
