Partial Module modDataCollection

    ''' <summary>
    ''' Builds the monitoring schema and its seed data in one pass over RSSqlConn. The steps run in
    ''' this order: tables first, then the application-log procedure and the time-format function,
    ''' then the default group-settings row, the default group, and the keyword and program lists.
    ''' RSSqlConn must already be open on the target database, because nothing here opens it or
    ''' selects a database. No foreign keys are declared, so related tables are linked only by
    ''' matching values that the calling code has to keep consistent.
    ''' </summary>
    Public Sub CREATE_DATABASE()
        ' From here on a failing Execute is skipped and the next statement still runs. The routine
        ' can therefore be called against a database that already has some of these objects: those
        ' CREATE statements raise an error and are passed over. The Err object keeps only the most
        ' recent error, so the check at the end logs at most one failure, the last one raised.
        On Error Resume Next
        Dim sSql As String = ""
        'CREATE TABELS
        sSql = ""
        ' Holds one row per monitored computer. CGID refers to tblPC_Group.CGID by value only, and
        ' the types differ: int here, numeric(18,0) there. IP_ADDRESS at 20 characters holds a
        ' dotted IPv4 address, which is at most 15 characters, as in 255.255.255.255. PROCESSOR_ID
        ' is fixed-width nchar(20), so shorter ids are padded with spaces. "=" ignores that
        ' padding, so lookups by the unpadded value still match. Status is a three-character code.
        sSql = "CREATE TABLE [tblComputer] ([PCID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
            "[CGID] [int] NULL ," & _
            "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
            "[GroupName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
            "[IP_ADDRESS] [varchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
            "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
            "[User_Name] [varchar] (100) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
            "[ConnectTime] [datetime] NULL ," & _
            "	[Status] [nchar] (3) COLLATE SQL_Latin1_General_CP1_CI_AS NULL," & _
            "CONSTRAINT [PK_tblComputer] PRIMARY KEY  CLUSTERED " & _
            "([PCID])" & _
            ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblIP_Settings] ([IPID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[FROM_IP] [varchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[To_IP] [varchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblIP_Settings] PRIMARY KEY  CLUSTERED " & _
           "([IPID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The key is (BKID, B_KEYWORD). BKID is an identity and already unique on its own, so the
        ' key never stops the same keyword being stored twice under different ids. B_KEYWORD has
        ' to be NOT NULL because it is part of the primary key. The card, gambling, game,
        ' internet-game, file-sharing and player tables below follow the same pattern.
        sSql = "CREATE TABLE [tblMBlock_Keyword] (" & _
           "	[BKID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[B_KEYWORD] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMBlock_Keyword] PRIMARY KEY  CLUSTERED " & _
           "([BKID],[B_KEYWORD])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblMCardKeyword] ([CKID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[CardKeyword] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMCardKeyword] PRIMARY KEY  CLUSTERED " & _
           "([CKID],[CardKeyword])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblMGamblingKeyword] ([GKID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "	[GamblingKeyword] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMGamblingKeyword] PRIMARY KEY  CLUSTERED " & _
           "([GKID],[GamblingKeyword])" & _
           ")"

        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblMGame_Exe] ([GAID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[Game_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[Game_Exe_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMGame_Exe] PRIMARY KEY  CLUSTERED " & _
           "([GAID],[Game_Exe_Name])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' Holds one row of settings per PROID. PROID is numeric(3,0), so the identity can only go
        ' from 1 to 999. The insert after 999 fails with an arithmetic overflow. bit columns store
        ' any nonzero value as 1, so bTakeWordScreenshotWordFlage's DEFAULT 10 is stored as 1. The
        ' time-only datetime defaults such as '10:00:00 AM' are stored on 1900-01-01, and only the
        ' time part carries meaning. The seed row below writes the same 1900/01/01 date explicitly
        ' to match. TimeStringValue defaults to seven comma-terminated entries, Day0 to Day6.
        ' Because of the trailing comma, splitting on ',' gives an empty eighth element. Column
        ' defaults apply only to columns left out of an INSERT. The seed row supplies nearly every
        ' column, so its values, not these defaults, are what group 1 starts with. The
        ' strAUPMessage and strParentMessage columns are of type text, which cannot be compared
        ' with "=" or indexed.
        sSql = "CREATE TABLE [tblMGroupSettings] ([PROID] [numeric](3, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[CGID] [int] NULL CONSTRAINT [DF_tblMGroupSettings_CGID] DEFAULT ((1))," & _
           "[nProtectionFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nProtectionFlag] DEFAULT ((1))," & _
           "[nChatAOLFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatAOLFlag] DEFAULT ((2))," & _
           "[nChatICQFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatICQFlag] DEFAULT ((2))," & _
           "[nChatJabberFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatJabberFlag] DEFAULT ((3))," & _
           "[nChatMSNFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatMSNFlag] DEFAULT ((2))," & _
           "[nChatTrillentFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatTrillentFlag] DEFAULT ((3))," & _
           "[nChatYahooFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatYahooFlag] DEFAULT ((2))," & _
           "[nChatGoogleFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatGoogleFlag] DEFAULT ((2))," & _
           "[nChatSkypeFlag] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nChatSkypeFlag] DEFAULT ((2))," & _
           "[bFireFoxFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_nFireFoxFlag] DEFAULT ((1))," & _
           "[bNetscapeFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_nNetscapeFlag] DEFAULT ((1))," & _
           "[bOperaFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_nOperaFlag] DEFAULT ((1))," & _
           "[bIEFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_nIEFlag] DEFAULT ((0))," & _
           "[bBlockWordUsageFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBlockWordUsageFlage] DEFAULT ((0))," & _
           "[bTakeWordScreenshotWordFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bTakeWordScreenshotWordFlage] DEFAULT ((10))," & _
           "[bEnableWatchWebFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEnableWatchWebFlage] DEFAULT ((0))," & _
           "[bBlockGameAppFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBlockGameAppFlage] DEFAULT ((1))," & _
           "[bBlockP2PAppFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBlockP2PAppFlage] DEFAULT ((1))," & _
           "[bShutDownSystemFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bShutDownSystemFlage] DEFAULT ((0))," & _
           "[dShutDownTimeFrom] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dShutDownTimeFrom] DEFAULT ('10:00:00 AM')," & _
           "[dShutDownTimeTo] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dShutDownTimeTo] DEFAULT ('06:00:00 PM')," & _
           "[bEnableTimeManageFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bSEnableTimeManageFlage] DEFAULT ((0))," & _
           "[nMonMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nMonMaxAllowedHour] DEFAULT ((10))," & _
           "[nTusMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nTusMaxAllowedHour] DEFAULT ((10))," & _
           "[nWedMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nWedMaxAllowedHour] DEFAULT ((10))," & _
           "[nThuMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nThuMaxAllowedHour] DEFAULT ((10))," & _
           "[nFriMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nFriMaxAllowedHour] DEFAULT ((10))," & _
           "[nSatMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nSatMaxAllowedHour] DEFAULT ((18))," & _
           "[nSunMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nSunMaxAllowedHour] DEFAULT ((24))," & _
           "[bMaxAllowWeekFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bMaxAllowWeekFlag] DEFAULT ((0))," & _
           "[nWeekMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nWeekMaxAllowedHour] DEFAULT ((70))," & _
           "[bMaxAllowMonthFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bMaxAllowMonthFlage] DEFAULT ((0))," & _
           "[nMonthMaxAllowedHour] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nMonthMaxAllowedHour] DEFAULT ((400))," & _
           "[bRemainTimeReminderFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bRemainTimeReminderFlage] DEFAULT ((0))," & _
           "[nReminderTime] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nReminderTime] DEFAULT ((15))," & _
           "[bEmailBlockOutlookFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEmailBlockOutlookFlage] DEFAULT ((0))," & _
           "[bEmailLogEmailsFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEmailLogEmailsFlage] DEFAULT ((1))," & _
           "[bEmailLogAttachmentsFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEmailLogAttachmentsFlage] DEFAULT ((0))," & _
           "[bWebEmailLogFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bWebEmailLogFlage] DEFAULT ((1))," & _
           "[bBKeyWordTimeFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBKeyWordTimeFlage] DEFAULT ((0))," & _
           "[dBKeyWordTimeFrom] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dBKeyWordTimeFrom] DEFAULT ('10:00:00 AM')," & _
           "[dBKeyWordTimeTo] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dBKeyWordTimeTo] DEFAULT ('06:00:00 PM')," & _
           "[bEnableFilterFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEnableFilterFlage] DEFAULT ((1))," & _
           "[nFilterStrengths] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nFilterStrengths] DEFAULT ((1))," & _
           "[bMediaTimeBFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bMediaTimeBFlage] DEFAULT ((0))," & _
           "[dMediaTimeBFrom] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dMediaTimeBFrom] DEFAULT ('10:00:00 AM')," & _
           "[dMediaTimeBTo] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dMediaTimeBTo] DEFAULT ('06:00:00 PM')," & _
           "[bAllowAllPicsFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAllowAllPicsFlag] DEFAULT ((1))," & _
           "[bBlockAllPicsFlag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBlockAllPicsFlag] DEFAULT ((0))," & _
           "[bAllowAllMoviesflag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAllowAllMoviesflag] DEFAULT ((1))," & _
           "[bBlockAllMoviesflag] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBlockAllMoviesflag] DEFAULT ((0))," & _
           "[bEnablePopupBlockerFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEnablePopupBlockerFlage] DEFAULT ((1))," & _
           "[bDoNotBlockPopupfrmFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bDoNotBlockPopupfrmFlage] DEFAULT ((0))," & _
           "[bBWebTimeFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bChkBWebTimeFlage] DEFAULT ((0))," & _
           "[dBlockWebTimwFrom] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dBlockWebTimwFrom] DEFAULT ('10:00:00 AM')," & _
           "[dBlockWebTimwTo] [datetime] NULL CONSTRAINT [DF_tblMGroupSettings_dBlockWebTimwTo] DEFAULT ('08:00:00 PM')," & _
           "[bBRemotBloackFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBRemotBloackFlage] DEFAULT ((1))," & _
           "[bBRemotWhiteFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBRemotWhiteFlage] DEFAULT ((1))," & _
           "[nChkBUserBloack] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_nChkBUserBloack] DEFAULT ((1))," & _
           "[nChkBUUserWhite] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_nChkBUUserWhite] DEFAULT ((1))," & _
           "[bBAllWebBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBAllWebBlockFlage] DEFAULT ((0))," & _
           "[bBComputerSettingFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBComputerSettingFlage] DEFAULT ((0))," & _
           "[bBFileFolderFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBFileFolderFlage] DEFAULT ((0))," & _
           "[bBlockBrowserPicFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBlockBrowserPicFlage] DEFAULT ((0))," & _
           "[bBOnlineInternetGameFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBOnlineInternetGameFlage] DEFAULT ((1))," & _
           "[bBGamblingFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBGamblingFlage] DEFAULT ((1))," & _
           "[bBCreditCardFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bBCreditCardFlage] DEFAULT ((1))," & _
           "[bProgramActivityFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bProgramActivityFlage] DEFAULT ((1))," & _
           "[bFilesMonitorFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bFilesMonitorFlage] DEFAULT ((1))," & _
           "[bPrinterMonitorFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPrinterMonitorFlage] DEFAULT ((1))," & _
           "[bClipBoardMonitorFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bClipBoardMonitorFlage] DEFAULT ((1))," & _
           "[bKeyStrokMonitorFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bKeyStrokMonitorFlage] DEFAULT ((1))," & _
           "[nDeleteRecMonitorDatainDay] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nDeleteRecMonitorDatainDay] DEFAULT ((30))," & _
           "[bSetAUPFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bSetAUPFlage] DEFAULT ((0))," & _
           "[bAUPStratupFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAUPStratupFlage] DEFAULT ((0))," & _
           "[bAUPBroOpenFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAUPBroOpenFlage] DEFAULT ((0))," & _
           "[strAUPMessage] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[bEnableScreenShotFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bEnableScreenShotFlage] DEFAULT ((1))," & _
           "[nScreenCaptureTime] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nScreenCaptureTime] DEFAULT ((5))," & _
           "[bScreenSFullFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bScreenSFullFlage] DEFAULT ((1))," & _
           "[bScreenSpyActiveWFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bScreenSpyActiveWFlage] DEFAULT ((0))," & _
           "[bDeleteScreenShotFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bDeleteScreenShotFlage] DEFAULT ((1))," & _
           "[nDeleteScreenDay] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nDeleteScreenDay] DEFAULT ((7))," & _
           "[strParentMessage] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[strPlayMsgFile] [nvarchar] (255) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[bPlayWebPageBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPlayWebPageBlockFlage] DEFAULT ((0))," & _
           "[bPlayProgramBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPlayProgramBlockFlage] DEFAULT ((0))," & _
           "[bPlayChatBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPlayChatBlockFlage] DEFAULT ((0))," & _
           "[bPlayP2PBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPlayP2PBlockFlage] DEFAULT ((0))," & _
           "[bPlayGameBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPlayGameBlockFlage] DEFAULT ((0))," & _
           "[bPlayMediaBlockFlage] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bPlayMediaBlockFlage] DEFAULT ((0))," & _
           "[nAlertTimeFrequacey] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nAlertTimeFrequacey] DEFAULT ((1))," & _
           "[bAlertPrograme] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAlertPrograme] DEFAULT ((1))," & _
           "[bAlertWebBlockMail] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAlertWebBlockMail] DEFAULT ((1))," & _
           "[bAlertWordDetacte] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAlertWordDetacte] DEFAULT ((1))," & _
           "[bAlertMailSend] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bAlertMailSend] DEFAULT ((1))," & _
           "[EmailAddress] [varchar] (100) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[DatabaseUpdate] [varchar] (100) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[TimeStringValue] [varchar] (500) COLLATE SQL_Latin1_General_CP1_CI_AS NULL CONSTRAINT [DF_tblMGroupSettings_TimeStringValue] DEFAULT ('Day0,Day1,Day2,Day3,Day4,Day5,Day6,')," & _
           "[bRecordWebVisits] [bit] NULL CONSTRAINT [DF_tblMGroupSettings_bRecordWebVisits] DEFAULT ((1))," & _
           "[nBlockMessageTitle] [int] NULL CONSTRAINT [DF_tblMGroupSettings_nBlockMessageTitle] DEFAULT ((1))," & _
           "CONSTRAINT [PK_TblMProSettings] PRIMARY KEY  CLUSTERED " & _
           "([PROID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblMInternetGame] ([INGID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[IGKeyword] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMInternetGame] PRIMARY KEY  CLUSTERED " & _
           "([INGID],[IGKeyword])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblMP2P_Application] ([P2PID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[App_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[App_ExeName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMP2P_Application] PRIMARY KEY  CLUSTERED " & _
           "([P2PID],[App_ExeName])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblMPlayer_Exe] ([PPID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[Player_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[Player_Exe_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblMPlayer_Exe] PRIMARY KEY  CLUSTERED " & _
           "([PPID],[Player_Exe_Name])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' CGID is an identity. The default group inserted below is given CGID 1 explicitly, to
        ' line up with tblMGroupSettings, whose CGID column also defaults to 1.
        sSql = "CREATE TABLE [tblPC_Group] ([CGID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
        "[GroupName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
        "CONSTRAINT [PK_tblPC_Group] PRIMARY KEY  CLUSTERED " & _
        "([CGID])" & _
        ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' SendFlage defaults to 0, so a new alert row starts out not sent unless the insert
        ' supplies the flag. AlertData is of type text and has no length limit.
        sSql = "CREATE TABLE [tblRAlertLog] ([AlID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "	[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "	[AlertCount] [int] NULL ," & _
           "[AlertType] [varchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[AlertData] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[SendFlage] [bit] NULL CONSTRAINT [DF_tblRAlertLog_SendFlage] DEFAULT ((0))," & _
           "CONSTRAINT [PK_tblAlertLog] PRIMARY KEY  CLUSTERED " & _
           "([AlID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblRAppBlockLog] ([AppLogId] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[AppName] [varchar] (255) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[App_Exe_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[OpenFileName] [varchar] (255) COLLATE SQL_Latin1_General_CP1_CI_AS NULL," & _
           "CONSTRAINT [PK_tblRAppBlockLog] PRIMARY KEY  CLUSTERED " & _
           "([AppLogId])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' PC_Name is NOT NULL only in this log table, so every insert here, including those from
        ' sp_AddApplicaionLog, must supply it. The constraint text runs "CLUSTERED" straight into
        ' "([PLID])" with no space, and SQL Server accepts that. The primary key is PLID alone.
        ' The PROCESSOR_ID, RecDate and WinCaption combination used by the procedure is not
        ' enforced unique.
        sSql = "CREATE TABLE [tblRApplicationLog] ([PLID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[AppName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[WinCaption] [varchar] (500) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[ActiveTime] [numeric](18, 0) NULL ," & _
           "[StartTime] [datetime] NULL ," & _
           "[EndTime] [datetime] NULL ," & _
           "CONSTRAINT [PK_tblRApplicationLog] PRIMARY KEY  CLUSTERED" & _
           "([PLID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblRChat] ([CHID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IM_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[BuddyNameTo] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[BuddyNameFrom] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[ChatData] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[StartTime] [datetime] NULL ," & _
           "[EndTime] [datetime] NULL ," & _
           "CONSTRAINT [PK_tblRChat] PRIMARY KEY  CLUSTERED " & _
           "([CHID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblRClipBoard] ([CBID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[WinCaption] [varchar] (150) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[WinName] [varchar] (150) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[ClipText] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IsImage] [varchar] (5) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblRClipBoard] PRIMARY KEY  CLUSTERED " & _
           "([CBID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' MailReceiveDate is of type text, not datetime. It cannot be ordered or compared as a
        ' date, and text columns do not support "=". MsgTo allows 250 characters while MsgFrom and
        ' MsgSubject allow 100.
        sSql = "CREATE TABLE [tblREmails] ([EID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MailReceiveDate] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MsgFrom] [varchar] (100) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MsgTo] [varchar] (250) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MsgSubject] [varchar] (100) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MsgBody] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MsgAttchPath] [varchar] (150) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[MailType] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL , " & _
           "[MailClient] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[FName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IsWebMail] [varchar] (15) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblREmails] PRIMARY KEY  CLUSTERED " & _
           "([EID])" & _
        ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' CurrentPath and OldPath are of type text, so paths of any length fit. They cannot be
        ' compared with "=" or indexed.
        sSql = "CREATE TABLE [tblRFileWatcher] ([FWID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[DriveType] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "	[ActionType] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "	[DriveName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[CurrentPath] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[OldPath] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblRFileWatcher] PRIMARY KEY  CLUSTERED " & _
           "([FWID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' MailFlag has no default and stays NULL until something sets it.
        sSql = "CREATE TABLE [tblRKeyBlocked] ([KBID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[BWord] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[PrintCount] [numeric](18, 0) NULL ," & _
           "[MailFlag] [bit] NULL ," & _
           "CONSTRAINT [PK_tblRkeyblocked] PRIMARY KEY  CLUSTERED " & _
           "([KBID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' Same leading columns as the other tblR logs, plus timing fields and a SerialNumber.
        ' KeyLogData is of type text, so a single row can hold any length of captured input.
        sSql = "CREATE TABLE [tblRKeyLogger] ([KLID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[AppName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[WinCaption] [varchar] (150) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[WinName] [varchar] (150) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[KeyLogData] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[ActiveTime] [numeric](18, 0) NULL ," & _
           "[StartTime] [datetime] NULL ," & _
           "[EndTime] [datetime] NULL ," & _
           "[SerialNumber] [numeric](18, 0) NULL ," & _
           "CONSTRAINT [PK_tblRKeyLogger] PRIMARY KEY  CLUSTERED " & _
           "([KLID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The primary key here is (RecDate, DocumentName, FileSize, Print_Date), not the PWID
        ' identity. Those four columns must be NOT NULL because they form the key. A second row
        ' with the same four values is rejected even though its PWID would differ. The clustered
        ' index orders rows by RecDate first. Print_Date is free text, kept separately from the
        ' RecDate datetime, and takes part in the key as text.
        sSql = "CREATE TABLE [tblRPrinterWatcher] ([PWID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NOT NULL ," & _
           "	[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[JobID] [numeric](18, 0) NULL ," & _
           "[PrinterName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[DocumentName] [varchar] (255) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "[TyperOfData] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[PrintStatus] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[PrintPriority] [numeric](18, 0) NULL ," & _
           "[PosInQueue] [numeric](18, 0) NULL ," & _
           "[PageCount] [numeric](18, 0) NULL ," & _
           "[FileSize] [numeric](18, 0) NOT NULL ," & _
           "[Print_Date] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "CONSTRAINT [PK_tblRPrinterWatcher] PRIMARY KEY  CLUSTERED " & _
           "([RecDate],[DocumentName],[FileSize],[Print_Date])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The table stores where an image is (IMG_PATH, IMG_NAME), not the image bytes. IMG_NAME
        ' is limited to 50 characters and IMG_PATH to 500.
        sSql = "CREATE TABLE [tblRScreenShots] ([SSID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IMG_TYPE] [nchar] (10) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IMG_CATEGORY] [varchar] (500) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IMG_PATH] [varchar] (500) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[IMG_NAME] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblRScreenShots] PRIMARY KEY  CLUSTERED " & _
           "([SSID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' DomainName allows only 50 characters, while the full address goes into the unbounded
        ' URLAddress text column. With ANSI_WARNINGS on, which is the default, a longer domain
        ' makes the insert fail rather than being cut.
        sSql = "CREATE TABLE [tblRWebsiteLog] ([WVID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROCESSOR_ID] [nchar] (20) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[RecDate] [datetime] NULL ," & _
           "[PC_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[User_Name] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[DomainName] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[URLAddress] [text] COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[NoOfVisit] [numeric](18, 0) NULL ," & _
           "[StartTime] [datetime] NULL ," & _
           "[EndTime] [datetime] NULL ," & _
           "[Block] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[SerialNumber] [numeric](18, 0) NULL ," & _
           "CONSTRAINT [PK_tblRWebsiteLog] PRIMARY KEY  CLUSTERED " & _
           "([WVID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' PROID is nchar(10) text here, while tblMGroupSettings.PROID is numeric(3,0). Matching
        ' the two needs a conversion, and the text value is padded with spaces to 10 characters.
        sSql = "CREATE TABLE [tblUAllow_URL] ([UAID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROID] [nchar] (10) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[U_Allowed_URL] [varchar] (250) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblUAllow_URL] PRIMARY KEY  CLUSTERED " & _
           "([UAID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' PROID is NOT NULL in this table only. The other tblU tables let it be NULL.
        sSql = "CREATE TABLE [tblUBlock_Popup] ([POPID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROID] [nchar] (10) COLLATE SQL_Latin1_General_CP1_CI_AS NOT NULL ," & _
           "[POPURL] [varchar] (250) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblUBlock_Popup] PRIMARY KEY  CLUSTERED " & _
           "([POPID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "CREATE TABLE [tblUBlock_URL] ([UBID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROID] [nchar] (10) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[U_Blocked_URL] [varchar] (250) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "	CONSTRAINT [PK_tblUBlock_URL] PRIMARY KEY  CLUSTERED " & _
           "([UBID])" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' This table has no primary key. Duplicate rows are allowed, and BWID is the only value
        ' that tells two identical words apart.
        sSql = "CREATE TABLE [tblUBlock_Words] ([BWID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROID] [nchar] (10) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[BWord] [varchar] (50) COLLATE SQL_Latin1_General_CP1_CI_AS NULL" & _
           ")"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The constraint is named PK_tblUWatch_URL. Constraint names must be unique across the
        ' schema, so a new table cannot reuse that name.
        sSql = "CREATE TABLE [tblUWatch_Web] ([WWID] [numeric](18, 0) IDENTITY (1, 1) NOT NULL ," & _
           "[PROID] [nchar] (10) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "[Watch_URL] [varchar] (250) COLLATE SQL_Latin1_General_CP1_CI_AS NULL ," & _
           "CONSTRAINT [PK_tblUWatch_URL] PRIMARY KEY  CLUSTERED " & _
           "([WWID])" & _
           ")"
        RSSqlConn.Execute(sSql)
        'CREATE PROCEDURE
        sSql = ""
        ' CREATE PROCEDURE must be the first statement of its batch, which is why it goes out in
        ' its own Execute. The procedure works as an upsert keyed on PROCESSOR_ID, RecDate and
        ' WinCaption. If a row with that key exists, only ActiveTime and EndTime are overwritten.
        ' StartTime, PC_Name, User_Name and AppName keep the values from the first call. If no row
        ' exists, a full row is inserted. A NULL @RecDate or @WinCaption never matches with "=",
        ' so every such call inserts a new row instead of updating one. @PC_Name must not be NULL,
        ' because tblRApplicationLog.PC_Name is NOT NULL. Nothing in the table enforces uniqueness
        ' of the three key columns; only this procedure's check does.
        sSql = "CREATE PROCEDURE [dbo].[sp_AddApplicaionLog]" & vbCrLf & _
        "@PRO_ID varchar(20),@RecDate DateTime,@PC_Name varchar(50),@User_Name varchar(50),@AppName varchar(50),@WinCaption varchar(500),@ActiveTime numeric(18,0) ,@StartTime datetime,@EndTime datetime" & vbCrLf & _
        "AS" & vbCrLf & _
        "if exists(select 'x' from tblRApplicationLog where PROCESSOR_ID=@PRO_ID and RecDate=@RecDate and WinCaption=@WinCaption)" & vbCrLf & _
        "begin" & vbCrLf & _
        "update tblRApplicationLog set ActiveTime=@ActiveTime,EndTime=@EndTime	where PROCESSOR_ID=@PRO_ID and RecDate=@RecDate and WinCaption=@WinCaption" & vbCrLf & _
        "End" & vbCrLf & _
        "Else" & vbCrLf & _
        "begin" & vbCrLf & _
        "insert  into tblRApplicationLog(PROCESSOR_ID,RecDate,PC_Name,[User_Name],AppName,WinCaption,ActiveTime,StartTime,EndTime) values (@PRO_ID,@RecDate,@PC_Name,@User_Name,@AppName,@WinCaption,@ActiveTime,@StartTime,@EndTime)" & vbCrLf & _
        "End"

        RSSqlConn.Execute(sSql)

        'CREATE FUNCTION
        sSql = ""
        ' CnHMS turns a count of seconds into an H:MM:SS text, using integer division. For 3725:
        ' 3725/3600 = 1, so the text starts with '0' + '1'. Then (3725 % 3600)/60 = 2 gives '02'
        ' and 3725 % 60 = 5 gives '05', making '01:02:05'. Hours are not wrapped at 24: 90000
        ' gives '25:00:00' and 360000 gives '100:00:00'. Only hours below 10 get a leading zero.
        ' The result is char(12), so '01:02:05' comes back padded with four trailing spaces. Like
        ' the procedure, CREATE FUNCTION has to start its own batch.
        sSql = "CREATE FUNCTION  [dbo].[CnHMS](@sd  int)" & vbCrLf & _
                    "RETURNS  char(12)" & vbCrLf & _
                    "AS" & vbCrLf & _
                    "BEGIN" & vbCrLf & _
                    "declare @TimeStr   char(12)" & vbCrLf & _
                    "set @TimeStr = CASE WHEN @sd/3600<10 THEN '0' ELSE '' END" & vbCrLf & _
                    "+ RTRIM(@sd/3600) + ':' + RIGHT('0'+RTRIM((@sd % 3600) / 60),2)	+ ':' + RIGHT('0'+RTRIM((@sd % 3600) % 60),2)" & vbCrLf & _
                    "RETURN @TimeStr" & vbCrLf & _
                    "End"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' SET IDENTITY_INSERT can be ON for only one table per session at a time. That is why
        ' every ON below is switched OFF before the next table's ON. Leaving one ON would make the
        ' next table's ON statement fail. The setting belongs to the session, so the ON, the
        ' INSERT and the OFF must all run on this same RSSqlConn. Turning it on here lets PROID 1
        ' be written explicitly, so the seeded settings row always gets key 1 and does not depend
        ' on what the identity counter would hand out.
        sSql = "SET IDENTITY_INSERT [dbo].[tblMGroupSettings] ON"
        RSSqlConn.Execute(sSql)


        sSql = ""
        ' The values are positional and must stay in step with the column list. Adding or removing
        ' a column means changing both at the same place. Group 1 starts with tighter limits than
        ' the column defaults: 2 hours for Monday to Friday, 3 for Saturday and 4 for Sunday. The
        ' week and month caps are 15 and 60, with both cap flags off, against defaults of
        ' 10/18/24, 70 and 400. Monitoring data is kept 3 days instead of 30, and screenshots 3
        ' days instead of 7. The screen capture interval is 1 instead of 5. The shutdown window
        ' runs from 10:00 to 18:00 and the web-block window from 10:00 to 20:00, each on
        ' 1900-01-01. bRecordWebVisits and nBlockMessageTitle are not in the list, so both take
        ' their default of 1. CGID 1 ties this row to the group inserted into tblPC_Group just
        ' below.
        sSql = "INSERT INTO [tblMGroupSettings] ([PROID],[CGID],[nProtectionFlag],[nChatAOLFlag],[nChatICQFlag],[nChatJabberFlag],[nChatMSNFlag],[nChatTrillentFlag],[nChatYahooFlag],[nChatGoogleFlag],[nChatSkypeFlag],[bFireFoxFlag],[bNetscapeFlag],[bOperaFlag],[bIEFlag],[bBlockWordUsageFlage],[bTakeWordScreenshotWordFlage],[bEnableWatchWebFlage],[bBlockGameAppFlage],[bBlockP2PAppFlage],[bShutDownSystemFlage],[dShutDownTimeFrom],[dShutDownTimeTo],[bEnableTimeManageFlage],[nMonMaxAllowedHour],[nTusMaxAllowedHour],[nWedMaxAllowedHour],[nThuMaxAllowedHour],[nFriMaxAllowedHour],[nSatMaxAllowedHour],[nSunMaxAllowedHour],[bMaxAllowWeekFlag],[nWeekMaxAllowedHour],[bMaxAllowMonthFlage],[nMonthMaxAllowedHour],[bRemainTimeReminderFlage],[nReminderTime],[bEmailBlockOutlookFlage],[bEmailLogEmailsFlage],[bEmailLogAttachmentsFlage],[bWebEmailLogFlage],[bBKeyWordTimeFlage],[dBKeyWordTimeFrom],[dBKeyWordTimeTo],[bEnableFilterFlage],[nFilterStrengths],[bMediaTimeBFlage],[dMediaTimeBFrom],[dMediaTimeBTo],[bAllowAllPicsFlag],[bBlockAllPicsFlag],[bAllowAllMoviesflag],[bBlockAllMoviesflag],[bEnablePopupBlockerFlage],[bDoNotBlockPopupfrmFlage],[bBWebTimeFlage],[dBlockWebTimwFrom],[dBlockWebTimwTo],[bBRemotBloackFlage],[bBRemotWhiteFlage],[nChkBUserBloack],[nChkBUUserWhite],[bBAllWebBlockFlage],[bBComputerSettingFlage],[bBFileFolderFlage],[bBlockBrowserPicFlage],[bBOnlineInternetGameFlage],[bBGamblingFlage],[bBCreditCardFlage],[bProgramActivityFlage],[bFilesMonitorFlage],[bPrinterMonitorFlage],[bClipBoardMonitorFlage],[bKeyStrokMonitorFlage],[nDeleteRecMonitorDatainDay],[bSetAUPFlage],[bAUPStratupFlage],[bAUPBroOpenFlage],[strAUPMessage],[bEnableScreenShotFlage],[nScreenCaptureTime],[bScreenSFullFlage],[bScreenSpyActiveWFlage],[bDeleteScreenShotFlage],[nDeleteScreenDay],[strParentMessage],[strPlayMsgFile],[bPlayWebPageBlockFlage],[bPlayProgramBlockFlage],[bPlayChatBlockFlage],[bPlayP2PBlockFlage],[bPlayGameBlockFlage],[bPlayMediaBlockFlage],[nAlertTimeFrequacey],[bAlertPrograme],[bAlertWebBlockMail],[bAlertWordDetacte],[bAlertMailSend],[EmailAddress],[DatabaseUpdate],[TimeStringValue]) VALUES (1,1,1,0,0,1,0,1,0,0,1,1,1,1,0,1,1,1,1,1,0,'1900/01/01 10:00:00 AM','1900/01/01 06:00:00 PM',0,2,2,2,2,2,3,4,0,15,0,60,1,15,0,1,1,1,0,'1900/01/01 10:00:00 AM','1900/01/01 06:00:00 PM',1,1,0,'1900/01/01 10:00:00 AM','1900/01/01 06:00:00 PM',1,0,1,0,1,0,0,'1900/01/01 10:00:00 AM','1900/01/01 08:00:00 PM',1,1,1,1,0,1,0,0,1,1,1,1,1,1,1,1,3,1,1,0,NULL,1,1,1,0,1,3,NULL,NULL,1,1,1,1,1,1,1,1,1,1,1,NULL,NULL,'Day0,Day1,Day2,Day3,Day4,Day5,Day6,')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMGroupSettings] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The default group gets CGID 1, the same value used by the seeded settings row and by the
        ' tblMGroupSettings.CGID default.
        sSql = "SET IDENTITY_INSERT [dbo].[tblPC_Group] ON"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "INSERT INTO [tblPC_Group] ([CGID],[GroupName]) VALUES (1,'Group1')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblPC_Group] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMBlock_Keyword] ON"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The BKIDs are explicit and have gaps (10, 672 to 674, 683, 724, 729 to 735) that nothing
        ' fills. When IDENTITY_INSERT is turned OFF, the table's identity counter has already
        ' moved to the highest value inserted, so the next automatically numbered keyword gets
        ' BKID 769. All of these INSERTs go to the server as one batch in a single Execute. The
        ' accented entries are plain, not N-prefixed, literals going into a varchar column. They
        ' are stored through the column collation's code page 1252. The letters used here exist in
        ' that code page, but characters outside it would be stored as '?'. The collation is
        ' case-insensitive, so 'Gay' and 'gay' compare equal in SQL.
        sSql = "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (1,'adolph hitler');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (2,'anal');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (3,'analbleed');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (4,'analcavity');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (5,'analcrevass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (6,'analfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (7,'analingus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (8,'analintercourse');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (9,'analinvade');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (11,'analleakage');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (12,'anallovin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (13,'anallyretentivepubiclouse');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (14,'analmunch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (15,'analorafice');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (16,'analorgy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (17,'analpirate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (18,'analprobe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (19,'analrape');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (20,'analretentivepubiclouse');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (21,'analsex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (22,'analspew');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (23,'analspray');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (24,'analtail');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (25,'analtroop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (26,'analungus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (27,'analviolate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (28,'analwart');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (29,'analwhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (30,'analzone');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (31,'animalsex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (32,'anus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (33,'arse');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (34,'arsebandit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (35,'arsefuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (36,'arsephuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (37,'arsephuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (38,'arsepiece');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (39,'arsestab');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (40,'arsewipe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (41,'asphinct');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (42,'ass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (43,'assbandit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (44,'assbeat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (45,'assbite');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (46,'assbiteme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (47,'assblast');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (48,'assboy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (49,'assbutt');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (50,'assbyte');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (51,'asscheek');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (52,'asscheese');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (53,'assclown');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (54,'asscock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (55,'asscrack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (56,'asscream');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (57,'assenlarge');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (58,'assenmunch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (59,'assface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (60,'assfish');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (61,'assfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (62,'assfuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (63,'assfunk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (64,'assgoblin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (65,'assgrab');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (66,'asshair');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (67,'asshead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (68,'assho');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (69,'asshoe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (70,'asshol');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (71,'asshole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (72,'asshorisin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (73,'assinahole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (74,'assjuice');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (75,'asskick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (76,'asskickboy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (77,'asskikr');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (78,'asslessone');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (79,'asslick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (80,'asslip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (81,'asslord');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (82,'assman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (83,'assmast');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (84,'assmeat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (85,'assmilk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (86,'assmine');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (87,'assmite');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (88,'assmoankey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (89,'assmong');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (90,'assmonk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (91,'assmonkey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (92,'assmunch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (93,'assowipo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (94,'assowippo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (95,'assown');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (96,'asspack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (97,'asspeddle');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (98,'assphinct');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (99,'assphuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (100,'asspiece');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (101,'asspirate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (102,'assplug');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (103,'asspoop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (104,'assram');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (105,'assrape');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (106,'assrapingyak');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (107,'assream');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (108,'assrip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (109,'assrob');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (110,'asstab');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (111,'asstang');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (112,'asstheif');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (113,'asstink');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (114,'asstomp');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (115,'assuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (116,'asswack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (117,'asswater');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (118,'assweed');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (119,'asswhipe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (120,'asswhole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (121,'asswhop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (122,'asswhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (123,'asswipe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (124,'asswoop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (125,'assylip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (126,'assynip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (127,'assyniple');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (128,'asszila');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (129,'badass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (130,'bastard');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (131,'basterd');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (132,'bastid');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (133,'biach');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (134,'biatch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (135,'bicht');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (136,'bigass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (137,'bigassball');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (138,'bigasslip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (139,'bigbooty');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (140,'bigbutthole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (141,'bigcock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (142,'bigdick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (143,'bigdik');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (144,'bigfatass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (145,'bigfuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (146,'biggay');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (147,'biggaykill');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (148,'biggayman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (149,'biggaypeck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (150,'biggusdikus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (151,'bigho');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (152,'bighoe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (153,'bigjuicynut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (154,'biglesbian');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (155,'bignigger');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (156,'bignut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (157,'bignutsack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (158,'bigoldick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (159,'bigschlong');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (160,'bigslut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (161,'bigtits');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (162,'bigusdikkus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (163,'bigusdikus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (164,'bigwang');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (165,'bigwood');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (166,'biotch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (167,'bitch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (168,'bitchass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (169,'bitchfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (170,'bitchnig');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (171,'bitchqueen');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (172,'bitchslap');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (173,'bitchwhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (174,'bitemyass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (175,'bitemyprick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (176,'biyotch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (177,'blowjob');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (178,'bltch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (179,'boner');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (180,'bumfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (181,'bumhole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (182,'bumholeengineer');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (183,'butholenginer');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (184,'buttbandit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (185,'buttbang');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (186,'buttblister');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (187,'buttboink');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (188,'buttboy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (189,'buttbrain');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (190,'buttbreath');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (191,'buttburgelor');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (192,'buttburglar');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (193,'buttburglor');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (194,'buttbut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (195,'buttcheek');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (196,'buttcheese');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (197,'buttcrack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (198,'buttcrap');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (199,'buttcrust');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (200,'buttface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (201,'buttfart');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (202,'buttfloss');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (203,'buttfuc');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (204,'buttfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (205,'buttfugly');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (206,'buttfuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (207,'buttfuz');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (208,'buttgoblin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (209,'buttgrease');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (210,'buttguy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (211,'butthair');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (212,'butthead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (213,'butthole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (214,'buttholesurfer');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (215,'buttholio');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (216,'butthymen');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (217,'buttitch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (218,'buttjuice');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (219,'buttkice');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (220,'buttkick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (221,'buttkik');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (222,'buttkiss');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (223,'buttknock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (224,'buttlick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (225,'buttliquor');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (226,'buttlord');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (227,'buttlove');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (228,'buttluv');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (229,'buttman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (230,'buttmonkey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (231,'buttmunch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (232,'buttnaked');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (233,'buttnugget');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (234,'buttnut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (235,'buttpick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (236,'buttpirate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (237,'buttplug');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (238,'buttpoop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (239,'buttrape');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (240,'buttsex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (241,'buttslam');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (242,'buttslut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (243,'buttsmack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (244,'buttsniff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (245,'buttstain');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (246,'buttsuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (247,'buttwhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (248,'buttwipe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (249,'cameljockey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (250,'castrate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (251,'charliesnif');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (252,'cherrypop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (253,'chinesewhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (254,'chingachgook');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (255,'chink');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (256,'chinkill');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (257,'chinkslope');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (258,'chinksrgay');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (259,'chinkssuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (260,'chokingthechicken');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (261,'clit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (262,'clitlick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (263,'clitoral');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (264,'clitorious');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (265,'clitoris');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (266,'cock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (267,'cockandball');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (268,'cockbite');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (269,'cockboy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (270,'cockface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (271,'cockhead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (272,'cocklick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (273,'cocknball');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (274,'cocksmoke');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (275,'cocksniff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (276,'cocksuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (277,'cocktease');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (278,'coksuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (279,'condomeat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (280,'condomlick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (281,'condommunch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (282,'condomsniff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (283,'coochie');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (284,'coonfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (285,'crackwhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (286,'crazychink');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (287,'crazyjap');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (288,'creamycunt');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (289,'creamyknick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (290,'creamypant');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (291,'crotchsniff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (292,'crotchwatch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (293,'cuckmysock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (294,'cum');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (295,'cumbubble');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (296,'cumbucket');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (297,'cumburp');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (298,'cumgargle');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (299,'cumguzzle');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (300,'cumindabum');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (301,'cumlick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (302,'cummbubble');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (303,'cumofsomeguy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (304,'cumonme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (305,'cumonmytummy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (306,'cumonu');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (307,'cumquat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (308,'cumsalot');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (309,'cumshot');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (310,'cumslut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (311,'cumstain');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (312,'cumswallow');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (313,'cunalingus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (314,'cungalingus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (315,'cunnilingus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (316,'cunningilus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (317,'cunny');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (318,'cunt');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (319,'cuntface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (320,'cunthead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (321,'cuntlick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (322,'cuntlip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (323,'cuntylip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (324,'dasskick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (325,'dicckweed');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (326,'dicface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (327,'dichead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (328,'dick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (329,'dickbrain');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (330,'dickforabrain');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (331,'dickhead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (332,'dicklick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (333,'dickwad');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (334,'dickweed');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (335,'dicwad');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (336,'dik');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (337,'dildo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (338,'dlldo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (339,'doggystyle');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (340,'douchebag');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (341,'dumbass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (342,'fag');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (343,'faggot');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (344,'fannybatter');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (345,'fannycream');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (346,'fannyfart');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (347,'fannyhair');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (348,'fannyjuice');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (349,'fatass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (350,'fcuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (351,'fecalhead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (352,'fellatio');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (353,'flameinghomo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (354,'fock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (355,'fothermuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (356,'fucayou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (357,'fuccer');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (358,'fuccwitme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (359,'fucd');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (360,'fucface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (361,'fuchead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (362,'fuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (363,'fuckboy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (364,'fuckcoons');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (365,'fuckedsideway');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (366,'fuckedup');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (367,'fuckedupanddown');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (368,'fuckedupndown');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (369,'fuckface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (370,'fuckgm');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (371,'fuckhead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (372,'fuckhole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (373,'fucking');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (374,'fuckingyamom');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (375,'fuckinstoned');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (376,'fuckman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (377,'fuckme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (378,'fuckmehard');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (379,'fuckmonkey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (380,'fuckmyass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (381,'fucknut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (382,'fuckoff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (383,'fuckpirate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (384,'fuckshit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (385,'fucku');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (386,'fuckubitch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (387,'fuckup');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (388,'fuckymamma');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (389,'fuckyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (390,'fuckyoucock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (391,'fuckyoucunt');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (392,'fuckyougm');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (393,'fuckyouii');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (394,'fucoff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (395,'fucq');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (396,'fucqdat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (397,'fucqu');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (398,'fuct');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (399,'fuctup');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (400,'fucxyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (401,'fucya');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (402,'fucyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (403,'fucyoubich');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (404,'fudgehole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (405,'fudgepack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (406,'fudpuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (407,'fugm');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (408,'fugmpuke');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (409,'fuhq');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (410,'fuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (411,'fukad');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (412,'fukaduck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (413,'fukahire');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (414,'fukallyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (415,'fukayouho');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (416,'fukc');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (417,'fukchop');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (418,'fukdabitch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (419,'fukdabtch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (420,'fukdischit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (421,'fukead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (422,'fukedatbirth');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (423,'fukedup');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (424,'fukedyomom');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (425,'fukengruven');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (426,'fukengruvin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (427,'fukface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (428,'fukfest');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (429,'fukhead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (430,'fukhole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (431,'fukinbad');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (432,'fukingfisher');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (433,'fukinggayman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (434,'fukinggook');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (435,'fukingjap');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (436,'fukingroovin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (437,'fukingulg');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (438,'fukiniger');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (439,'fukinlag');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (440,'fukinpimp');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (441,'fukinrapist');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (442,'fukit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (443,'fukjap');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (444,'fukknut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (445,'fukkyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (446,'fukme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (447,'fukmegood');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (448,'fukmerun');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (449,'fukmyass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (450,'fuknclown');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (451,'fukndork');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (452,'fukngruv');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (453,'fukngrv');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (454,'fuknklown');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (455,'fuknmonke');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (456,'fukntheif');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (457,'fuknthief');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (458,'fuknurmom');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (459,'fuknut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (460,'fukoff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (461,'fukslut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (462,'fuksuckblow');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (463,'fukter');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (464,'fuku');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (465,'fukuall');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (466,'fukualso');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (467,'fukuashole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (468,'fukubiatch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (469,'fukubizzach');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (470,'fukubyatch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (471,'fukufuku');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (472,'fukuinyour');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (473,'fukumen');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (474,'fukuo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (475,'fukuoka');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (476,'fukup');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (477,'fukuppl');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (478,'fukusima');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (479,'fukusuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (480,'fukuup');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (481,'fukuusuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (482,'fukyah');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (483,'fukyallmofo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (484,'fukyermom');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (485,'fukyew');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (486,'fukyoass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (487,'fukyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (488,'fukyouanddie');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (489,'fukyouus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (490,'fumonkey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (491,'funkynegro');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (492,'fuq');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (493,'fuqbich');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (494,'fuqbiotch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (495,'fuqew');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (496,'fuqfugu');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (497,'fuqnut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (498,'fuqoff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (499,'fuqu');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (500,'fuque');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (501,'futhermucker');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (502,'futtbuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (503,'fuvkmehard');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (504,'fuvku');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (505,'fuxjoo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (506,'fuxkyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (507,'fuxyou');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (508,'fyuocuk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (509,'gangbang');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (510,'gangrape');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (511,'gayrape');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (512,'gaywad');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (513,'goatfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (514,'goddam');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (515,'gook');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (516,'hairyclamb');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (517,'hitler');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (518,'honkey');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (519,'hoochiemom');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (520,'hughboobs');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (521,'hugherection');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (522,'hughgass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (523,'hughgdlck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (524,'hughgkoch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (525,'hughgrect');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (526,'hughgrekshon');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (527,'hughgrekshyn');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (528,'hughgshaft');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (529,'hughjardon');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (530,'hughjas');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (531,'hughjassole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (532,'hughjaynus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (533,'hughjaz');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (534,'hughjorgan');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (535,'hughjorgen');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (536,'iloveboobs');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (537,'japhate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (538,'japkill');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (539,'japkillerusa');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (540,'jerkoff');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (541,'jewbag');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (542,'jewboy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (543,'jewboynigger');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (544,'jewishnazi');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (545,'jewishwhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (546,'jiz');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (547,'killaniga');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (548,'kunt');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (549,'lickalotpuss');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (550,'lickatit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (551,'lickball');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (552,'lickemball');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (553,'lickitgood');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (554,'lickithard');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (555,'lickityoufuc');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (556,'lickmebalz');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (557,'lickmecock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (558,'lickmyanus');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (559,'lickmyass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (560,'lickmyball');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (561,'lickmycock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (562,'lickmycrack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (563,'lickmycrotch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (564,'lickmynad');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (565,'lickmynut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (566,'lickmyownpee');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (567,'lickmysack');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (568,'lickmywetbox');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (569,'likmekok');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (570,'likmiclit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (571,'likmybut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (572,'masturbate');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (573,'moelester');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (574,'motherfuck');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (575,'mutherfock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (576,'mycock');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (577,'mydick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (578,'nazijewraper');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (579,'naziskinhead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (580,'niga');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (581,'nigahbytch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (582,'nigaretto');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (583,'nigatrash');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (584,'nigazbiotch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (585,'nigbeater');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (586,'nigerbeater');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (587,'nigerman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (588,'nigga');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (589,'niggaboo');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (590,'niggafag');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (591,'niggah');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (592,'nigge');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (593,'nigghaz');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (594,'niggher');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (595,'niggkilla');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (596,'niggor');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (597,'niggr');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (598,'niggrian');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (599,'nigguh');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (600,'niggurs');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (601,'niggy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (602,'nigiro');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (603,'niglet');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (604,'nigletbard');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (605,'nigletmaster');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (606,'nigofger');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (607,'nigore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (608,'nigrkill');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (609,'nigromance');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (610,'nigz');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (611,'nipalicious');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (612,'nipplelicker');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (613,'penis');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (614,'pinktaco');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (615,'pootang');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (616,'porn');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (617,'prick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (618,'punkass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (619,'pussie');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (620,'pussy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (621,'pussyhole');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (622,'pussylick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (623,'pussylip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (624,'pussypound');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (625,'pyropussy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (626,'queer');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (627,'raghead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (628,'rape');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (629,'rapeme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (630,'rectalprobe');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (631,'rectum');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (632,'schit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (633,'schithead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (634,'schitngrin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (635,'schitzngrin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (636,'scrotum');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (637,'semen');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (638,'sex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (639,'sexy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (640,'shiet');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (641,'shit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (642,'shite');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (643,'shiteat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (644,'shithead');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (645,'shitman');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (646,'shitstab');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (647,'sitonmyface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (648,'slut');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (649,'slutass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (650,'slutznwhore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (651,'snatch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (652,'sperm');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (653,'spermburp');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (654,'spermpants');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (655,'spick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (656,'spooge');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (657,'spoogebob');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (658,'suckme');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (659,'suckmydick');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (660,'sucmybawl');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (661,'supabiatch');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (662,'tit');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (663,'twat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (664,'vageyenuh');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (665,'vagina');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (666,'vaginal');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (667,'vaginallip');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (668,'vaginuh');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (669,'vagiskin');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (670,'wellhung');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (671,'whore');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (675,'nude');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (676,'Gay');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (677,'lesbian');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (678,'gay sex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (679,'adult sex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (680,'child sex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (681,'women sex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (682,'men sex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (684,'sex toy');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (685,'sexual content');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (686,'smáfugl');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (687,'kynferðislegur innihald');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (688,'kynlíf leikfang');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (689,'mannskapur kynlíf');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (690,'women kynlíf');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (691,'barn kynlíf');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (692,'fullorðinn sexbr');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (693,'fullorðinn kynlíf');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (694,'kátur kynlíf');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (695,'lesbía');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (696,'samkynhneigð kona');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (697,'lesbísk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (698,'kátur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (699,'litskrúðugur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (700,'hýr');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (701,'kynhverfur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (702,'nakinn');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (703,'ber');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (704,'nakinn maður');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (705,'nektarmynd');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (706,'nekt');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (707,'ríða');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (708,'svíkja');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (709,'serða');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (710,'hóra');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (711,'vændiskona');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (712,'brunnur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (713,'lind');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (714,'uppspretta');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (715,'leggöng');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (716,'legganga-');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (717,'slíðurlaga');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (718,'brjóst');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (719,'geirvarta');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (720,'meisa');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (721,'endaþarms-');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (722,'bakraufar-');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (723,'kyn');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (725,'rassaríðing');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (726,'rasshóra');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (727,'dýrasex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (728,'rass');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (736,'rassgat');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (737,'rasssafi');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (738,'rassasleikur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (739,'rassasleikja');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (740,'rassmjólk');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (741,'tík');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (742,'munnmök');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (743,'standpína');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (744,'bóner');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (745,'typpi');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (746,'typpasleikja');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (747,'píka');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (748,'tittlingu');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (749,'hundastelling');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (750,'ríddu');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (751,'ríðing');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (752,'fokkface');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (753,'hópríðing');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (754,'hópnauðgun');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (755,'hommanauðgun');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (756,'mömmuríðari');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (757,'niggari');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (758,'reður');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (759,'klám');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (760,'nauðga');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (761,'sæði');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (762,'sleiktumig');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (763,'hommasex');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (764,'barnaklám');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (765,'brundur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (766,'geirvörtur');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (767,'endaþarmsríðing');" & vbCrLf & _
        "INSERT INTO [tblMBlock_Keyword] ([BKID],[B_KEYWORD]) VALUES (768,'endaþarmskynlíf')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The lists below give no ids, so their tables keep IDENTITY_INSERT OFF and number the
        ' rows themselves: with it ON, the server rejects an INSERT that names no identity value.
        sSql = "SET IDENTITY_INSERT [dbo].[tblMBlock_Keyword] OFF"
        RSSqlConn.Execute(sSql)


        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMCardKeyword] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The card keywords are multi-word phrases containing spaces. The collation is
        ' case-insensitive, so 'Expiry date' matches regardless of case in SQL comparisons.
        sSql = "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('apply for a credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('apply online for credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('online credit card approval');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('credit card processing');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('secured credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('credit card application');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('student credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('low interest credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('accept credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('online credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('free credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('credit card company');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('american express credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('master card credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('online credit card processing');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('free porn no credit card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('Expiry date');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('credit card number');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('visa card');" & vbCrLf & _
        "INSERT INTO [tblMCardKeyword] ([CardKeyword]) VALUES ('card holder');"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMCardKeyword] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMGamblingKeyword] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' The statement after 'internet gambling' has no ';' before the next INSERT. T-SQL still
        ' separates the two statements, so the batch parses the same. Some entries here, such as
        ' 'Arcade Games' and 'Sports Games', are also in tblMInternetGame. The two tables are
        ' separate lists, so a change to one does not affect the other.
        sSql = "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('online gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('internet gambling')" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('sports gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('casino gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('online casino gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('virtual gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('offshore gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('gambling card');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('internet casino gambling online');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('free gambling');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('gambling poker');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('gambling strategy');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('gambling game');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('free gambling money for online casino');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('lottery');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('lucky draw');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Arcade Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Board Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Card Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Puzzle Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Word Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Mobile Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Skill Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Video Games');" & vbCrLf & _
        "INSERT INTO [tblMGamblingKeyword] ([GamblingKeyword]) VALUES ('Sports Games')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMGamblingKeyword] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMGame_Exe] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' Game_Name and Game_Exe_Name are paired one to one per row. Names ending in 1 or 2 (such
        ' as Flyff1 and Flyff2) are separate rows for the same title, each with a different exe.
        ' All values in this batch are plain literals, so any name containing a quote must have it
        ' doubled.
        sSql = "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Auto Aussault','apppatcher.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('BiosFear','Biosfear.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Conquer online','conquer.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Dark and Light','DnLg.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('DarkSpace','DarkSpace.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Dofus','dofus.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Entropia Univers','PE.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('EVE Online','eve.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Face of Mankind','lithtech.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Flyff1','flyff.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Flyff2','neuz.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Furcadia','furcadia.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Graal Online','graal4.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Guild Wars Factions','Gw.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Helbreath','helbreath.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Horizons','horizons.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('KAL Online','KalOnline.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Kinggdom of Drakkar','Drakkar.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Knight Online','KnightOnLine.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Legend Of Mir 2','mir.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Lineage','lineage.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('MapleStory','MapleStory.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Martial Heroes','do.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Minions of Mirth','minionsOfMirth.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Monster and Me','Play.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('RF Online','Nyxlauncher.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Rise','client.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Rubies of Eventide','Rubies.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('RYL: Path of the Emperor','Login.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Savage Eden','Laghaim.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Second Life','SecondLife.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Seed','gameclient.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Shadowbane','Shadowbane.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Shot Online','Shotonline.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Silkroad Online','Silkroad.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Space Cowboy','SpaceCowboy.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Star Sonata','Star Sonata.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Star Wars Galaxies','LaunchPad.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Terra World','TWOReborn.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Thang Online','ThangUpdate.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('The 4th Coming','t4c.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('The Legend of Ares','Launcher.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('The Lost City of Vampires','Vampirecity.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('The Myth of Soma','SomaGame.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('The Realm Online','wlaunch.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('The Saga of Ryzom','client_ryzom_rd.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Ultima Online','uo.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Vendetta Online','vendetta.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('World of Pirates','wopclient.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('World of Warcraft','wow.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('World War II Online1','playgate.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('World War II Online2','ww2.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('A Tale of Desert III','elaunch.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('A3','A3.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Anarchy Online1','Anarchy.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Anarchy Online2','anarchypatcher.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Ashen Empires','IWG Launcher.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Astonia III','moac.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Daimonin','Daimonin.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Dark age of Camelot','camelot.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Dark Ages','Darkages.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('DarkEden Online','darkeden.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Dragonraja','DragonRaja.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Dreamlords','dreamlords.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Eudemons Online','play1.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Everquest II','PlaytheFae.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Fung Wan Online','updateclient.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Goonzu Online','GoonzuRun.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Hero Online','Launcher1.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Hostile Space','Hsclient.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Last Chaos','LC.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Legend Of Mir 3','Mir3.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Lineage 2','LineageII.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('MagiKnight','Magiknights.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Nexus: The Kingdom of the Winds','NexusTK.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Oz World','OZ.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Priston Tale','PsTale.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Ragnarok Online','Ragnarok.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Rakion','NyxLauncher1.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('RAN Online','Ranlauncher.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('RYL: Path of the Emperor','Login1.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('There','There.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Tibia','tibia.exe');" & vbCrLf & _
        "INSERT INTO [tblMGame_Exe] ([GAME_NAME],[GAME_EXE_NAME]) VALUES ('Turfbattles Online','CLauncher.exe')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMGame_Exe] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMInternetGame] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' A single quote inside an entry has to be doubled, as in 'Hero''s Journey' and 'Winter''s
        ' Twilight'. Otherwise the literal ends early and the rest of the batch fails to parse.
        ' 'Legend of Mir ' keeps its trailing space in the varchar column. SQL Server ignores
        ' trailing spaces when comparing with "=", but not with LIKE.
        sSql = "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('A Tale in the Desert III');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Anarchy Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ashen Empires');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Asherons Call');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Astonia III');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Auto Assault');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('BiosFear');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Blademistress');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('City of Heroes');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('City of Villains');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Clan Lord');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Conquer Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dark Age of Camelot');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dark Ages');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dark and Light');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('DarkEden Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('DarkSpace');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dofus');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dungeons & Dragons Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('El Kardian');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Endless Ages');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Entropia Universe');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('EVE Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('EverQuest');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Face of Mankind');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Fantasy Worlds: Rhynn');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Final Fantasy XI');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Flyff');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Fung Wan Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Furcadia');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Graal Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Guild Wars');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Guild Wars Factions');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Helbreath');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Hero Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Horizons');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Hostile Space');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Irth Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Jumpgate');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('KAL Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Kingdom of Drakkar');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Knight Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Legend of Mir ');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Lineage');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('MagiKnights');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('MapleStory');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Martial Heroes');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Meridian 59 : Evolution');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Minions of Mirth');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Monster & Me');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('MU Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Mystic Journey: Fairyland USA');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Myth War');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Neocron 2');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Nexus: The Kingdoms Of The Winds');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Oz World');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('PlanetSide');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Prince of Qin Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Priston Tale');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Puzzle Pirates');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ragnarok Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Rakion');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('RF Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Rise');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Roma Victor');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('ROSE Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Rubies of Eventide');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Runescape');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('RYL: Path of the Emperor');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Savage Eden');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Second Life');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Seed');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Shadowbane');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Shot Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Silkroad Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Space Cowboy');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Sphere');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Star Sonata');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Star Wars Galaxies');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Starport');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Storm Riders Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Tantra Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Terra World');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Thang Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The 4th Coming');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Legend of Ares');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Lost City of Vampires');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Matrix Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Myth of Soma');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Realm Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Saga of Ryzom');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Sims Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Tibia');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Toontown Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Turf Battles');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ultima Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Undercover 2: Merc Wars');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Underlight');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Vendetta Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('World of Pirates');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('World of Warcraft');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('World War II Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Wurm Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Trickster Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('ArchLord');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Gods and Heroes');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('URU Live');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dungeon Runners');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Phantasy Star Universe');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Chronicles of Spellborn');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Vanguard: Saga of Heroes');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('9Dragons');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dreamlords');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('2Moons');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Age of Conan');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('SUN');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ruin Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Warhammer Online : Age of Reckoning');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Hero''s Journey');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Huxley');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Pirates of the Caribbean Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Project Wiki');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Navarea Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Adellion');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Afelhem');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ages of Athiria');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Aion');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Another World');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Antilia');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Astera Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Atriarch');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Battlecruiser Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Cabal Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Carpe Diem');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Citizen Zero');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Cronous');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dark Solstice');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Darkfall');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Darkfire Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Darkwind: War on Wheels');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Deicide Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Deloria');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Diamonin');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Dominus Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('DragonRaja');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Endless Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Eternal Lands');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Eudemons Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Faction Earth');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Fallen Earth');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ferentus');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('FreeWorld: Apocalypse Portal');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Fury');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Gate To Heavens');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Gekkeiju Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('GoonZu Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Granado Espada');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Illutia');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Infinity');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Kothuria');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('LastChaos');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Lejendary Adventure');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Lord of the Rings Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Navisaer');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ninth Domain');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Oberin');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Ogre Island');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Outpost');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Parfait Station');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('PirateKing Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Pirates of the Burning Sea');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Planeshift');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Priston Tale II: 2nd Engima');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('RageKage Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('RAN Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Realm Fighter');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Reclamation');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Renaissance');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Rule In Hell');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Sigonyth: Desert Eternity');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Skyblade');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Spellcasters');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Star Trek Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('StarQuest Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Supreme Destiny');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('SystemHolic Online Rohan');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Tabula Rasa');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Tactica Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Tatsumaki: Land at War');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('The Chronicle');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Trials of Ascension');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('TS Online');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Twilight War');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Valhyre');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Winter''s Twilight');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Xiah');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Arcade Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Board Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Puzzle Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Word Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Mobile Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Skill Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('New Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Video Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('Sports Games');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('xbox');" & vbCrLf & _
        "INSERT INTO [tblMInternetGame] ([IGKeyword]) VALUES ('play station')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMInternetGame] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMP2P_Application] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' Several exe names appear more than once under different application names: javaw.exe,
        ' Ares.exe, DCPlusPlus.exe and iMesh.exe. The composite key allows this, so a lookup by
        ' exe name can return more than one row. 'FILETO~1.EXE' is written in 8.3 short-name form
        ' and only matches where the process name is reported in that same form.
        sSql = "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('AquaLime','javaw.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Ares Lite Edition','Ares.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Ares Lite','AresLite.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Ares','Ares.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('audioGnome','Client4.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('BadBlue Personal Edition','badblue.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('BCD++','DCPlusPlus.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('BearShare','BearShare.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('BitComet','BitComet.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('BitTorrent','bittorrent.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('BitTorrent','maketorrent.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Blubster','Blubster.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('DC++','DCPlusPlus.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Diet K','DietK.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('DIrect Connect','Direct Connect.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('eDonkey2000','edonkey2000.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('eMule','emule.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Epicea','epicea.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('eXeem','eXeem.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('ExoSee','ExoSee_Beta_02C.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Filetopia','FILETO~1.EXE');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('FolderShare','FolderShare.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Freenet','freenet.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('FreeWire','javaw.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('G3 Torrent','g3torrent.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('GLT Poliane','GLT Poliane.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Gluz','Gluz.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Gnoozle','Gnoozle.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Gnucleus','Gnucleus.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Grokster','Grokster.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Grouper','Grouper.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('iMesh Light','iMesh.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('iMesh','iMesh.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('KaZaA','kazaa.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('K-Lite','khancer.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('LimeWire','LimeWire.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Mammoth','Mammoth.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('MediaSeek.pl','MediaSeek.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Morpheus','MorphEXE.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('MUTE File Sharing','fileSharingMUTE.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('MyNapster','MyNapster.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('NeoNapster','NeoNapster.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Nova','php.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Phex','Phex.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Piolet','Piolet.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Shareaza','Shareaza.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('ShareMonkey Speedup','Speedup.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Sigster','Sigster.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('SoulSeek','slsk.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Warez','warez.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('WASTE','WASTE.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('WinMX','WinMX.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('XoloX','XoloxEXE.exe');" & vbCrLf & _
        "INSERT INTO [tblMP2P_Application] ([APP_NAME],[APP_EXENAME]) VALUES ('Zultrax','Zultrax.Exe')"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMP2P_Application] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMPlayer_Exe] OFF"
        RSSqlConn.Execute(sSql)

        sSql = ""
        ' Player_Name is stored in upper case and Player_Exe_Name in its usual mixed case. With
        ' the case-insensitive collation, SQL matches on the exe name regardless of case.
        sSql = "INSERT INTO [tblMPlayer_Exe] ([PLAYER_NAME],[PLAYER_EXE_NAME]) VALUES ('ITUNES','iTunes.exe');" & vbCrLf & _
        "INSERT INTO [tblMPlayer_Exe] ([PLAYER_NAME],[PLAYER_EXE_NAME]) VALUES ('QUICKTIMEPLAYER','QuickTimePlayer.exe');" & vbCrLf & _
        "INSERT INTO [tblMPlayer_Exe] ([PLAYER_NAME],[PLAYER_EXE_NAME]) VALUES ('QTTASK','qttask.exe');" & vbCrLf & _
        "INSERT INTO [tblMPlayer_Exe] ([PLAYER_NAME],[PLAYER_EXE_NAME]) VALUES ('REALPLAY','realplay.exe');" & vbCrLf & _
        "INSERT INTO [tblMPlayer_Exe] ([PLAYER_NAME],[PLAYER_EXE_NAME]) VALUES ('DivX','DivX Player.exe');" & vbCrLf & _
        "INSERT INTO [tblMPlayer_Exe] ([PLAYER_NAME],[PLAYER_EXE_NAME]) VALUES ('ShowTimer','ShowTime.exe')"
        ' The six player rows go out as one batch in this single Execute.
        RSSqlConn.Execute(sSql)

        sSql = ""
        sSql = "SET IDENTITY_INSERT [dbo].[tblMPlayer_Exe] OFF"
        ' This is the last IDENTITY_INSERT toggle. After it no table is left with the setting on
        ' for the rest of this session.
        RSSqlConn.Execute(sSql)

        ' This is the only error handling in the routine. It writes one log entry under this
        ' routine's name, whichever step failed. Earlier errors in the same run are not reported
        ' separately.
        If Err.Number <> 0 Then AddErrorLog(Err, "CREATE_DATABASE:modDataCollection")
    End Sub
End Module
