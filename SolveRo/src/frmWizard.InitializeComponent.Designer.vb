Partial Public Class frmWizard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizard))
        Me.fbdFileChooser = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.gbBlocking = New System.Windows.Forms.GroupBox
        Me.ghBlockChatSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghBlockChatSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.hgBlockWebsiteSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.hgBlockWebsiteSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.cmdAddRemoveWebList = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkBRemotWhite = New System.Windows.Forms.CheckBox
        Me.chkBRemotBloack = New System.Windows.Forms.CheckBox
        Me.chkBAllWebBlock = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ghBlockBrowserSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghBlockBrowserSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkIE = New System.Windows.Forms.CheckBox
        Me.chkOpera = New System.Windows.Forms.CheckBox
        Me.chkNetscape = New System.Windows.Forms.CheckBox
        Me.chkFieFox = New System.Windows.Forms.CheckBox
        Me.ghBlockMediaSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghBlockMediaSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.cmdRemovePlayer = New System.Windows.Forms.Button
        Me.cmdAddPlayer = New System.Windows.Forms.Button
        Me.lvMediaPlayerList = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.chkBlockBrowserPic = New System.Windows.Forms.CheckBox
        Me.gbMediaChield1 = New System.Windows.Forms.GroupBox
        Me.rbBlockAllPics = New System.Windows.Forms.RadioButton
        Me.rbAllowAllPics = New System.Windows.Forms.RadioButton
        Me.gbMediaChield2 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.rbBlockAllMovies = New System.Windows.Forms.RadioButton
        Me.rbAllowAllMovies = New System.Windows.Forms.RadioButton
        Me.ghContentTimeSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghContentTimeSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.chkBKeyWordTime = New System.Windows.Forms.CheckBox
        Me.dtBKeyWordTimeTo = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.dtBKeyWordTimeFrom = New System.Windows.Forms.DateTimePicker
        Me.cmdContentTime = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdMediaTime = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdWebTime = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chkBCreditCard = New System.Windows.Forms.CheckBox
        Me.chkBGambling = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ghBlockGameSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghBlockGameSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.chkBInternetGame = New System.Windows.Forms.CheckBox
        Me.cmdRemoveGame = New System.Windows.Forms.Button
        Me.cmdAddGame = New System.Windows.Forms.Button
        Me.lvGameList = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ghBlockPopupSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghBlockPopupSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.cmdRemovePopUrl = New System.Windows.Forms.Button
        Me.cmdAddPopUrl = New System.Windows.Forms.Button
        Me.lvAddPopupSiteList = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.chkDoNotBlockPopup = New System.Windows.Forms.CheckBox
        Me.hgBlockP2PSetting = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.hgBlockP2PSettingButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.cmdRemoveP2P = New System.Windows.Forms.Button
        Me.lvP2PList = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.cmdAddP2P = New System.Windows.Forms.Button
        Me.ghBlockDynamicContentSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghBlockDynamicContentSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.gbKeywordFilterChield1 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblKeywordsCount = New System.Windows.Forms.Label
        Me.chkMaskKeywords = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.cmdRemoveKeyword = New System.Windows.Forms.Button
        Me.cmdAddKeyword = New System.Windows.Forms.Button
        Me.lvFilterKeywordList = New System.Windows.Forms.ListView
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.tbkeywordFilterStrength = New System.Windows.Forms.TrackBar
        Me.chkEnableFilter = New System.Windows.Forms.CheckBox
        Me.ghMediaTimeSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghMediaTimeSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.dtMediaTimeBFrom = New System.Windows.Forms.DateTimePicker
        Me.chkBMediaTime = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.dtMediaTimeBTo = New System.Windows.Forms.DateTimePicker
        Me.ghWebsiteTimeSetting = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghWebsiteTimeSettingButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.Label11 = New System.Windows.Forms.Label
        Me.dtBlockWebTimwFrom = New System.Windows.Forms.DateTimePicker
        Me.chkBWebTime = New System.Windows.Forms.CheckBox
        Me.dtBlockWebTimwTo = New System.Windows.Forms.DateTimePicker
        Me.chkEnablePopupBlocker = New System.Windows.Forms.CheckBox
        Me.chkBlockGame = New System.Windows.Forms.CheckBox
        Me.chkBlockP2P = New System.Windows.Forms.CheckBox
        Me.gbPrivacyWatchWeb = New System.Windows.Forms.GroupBox
        Me.ghPrivacySettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghPrivacySettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.cmdAddBlockWord = New System.Windows.Forms.Button
        Me.cmdRemoveBlockWord = New System.Windows.Forms.Button
        Me.chkTakeWordScreenshotWord = New System.Windows.Forms.CheckBox
        Me.llblPrivacyManager = New System.Windows.Forms.LinkLabel
        Me.lvBlockWordList = New System.Windows.Forms.ListView
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ghWatchWebSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghWatchWebSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.lvWatchWebsiteList = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.cmdWatchWebsite = New System.Windows.Forms.Button
        Me.cmdRemoveWatchWebsite = New System.Windows.Forms.Button
        Me.chkWatchWebsite = New System.Windows.Forms.CheckBox
        Me.lblWatchWeb = New System.Windows.Forms.Label
        Me.chkMonitorWord = New System.Windows.Forms.CheckBox
        Me.lblPrivacy = New System.Windows.Forms.Label
        Me.gbMonitore = New System.Windows.Forms.GroupBox
        Me.ghRcordingChatSetting = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghRcordingChatSettingButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.ghScreenShotSetting = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghScreenShotSettingButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.lblScreen2 = New System.Windows.Forms.Label
        Me.nuScreenCaptureTime = New System.Windows.Forms.NumericUpDown
        Me.lblScreen1 = New System.Windows.Forms.Label
        Me.nuDeleteScreenDay = New System.Windows.Forms.NumericUpDown
        Me.lblScreenShot = New System.Windows.Forms.Label
        Me.optScreenSpyActiveW = New System.Windows.Forms.RadioButton
        Me.optScreenSFull = New System.Windows.Forms.RadioButton
        Me.lblScreen3 = New System.Windows.Forms.Label
        Me.ghRecordEmailSetting = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghRecordEmailSettingButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.chkWebEmailLog = New System.Windows.Forms.CheckBox
        Me.chkEmailLogAttachments = New System.Windows.Forms.CheckBox
        Me.chkMonitorEmailApp = New System.Windows.Forms.CheckBox
        Me.chkEmailBlockOutlook = New System.Windows.Forms.CheckBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.nuDeleteRecMonitorDatainDay = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.chkProgramActivity = New System.Windows.Forms.CheckBox
        Me.chkFilesMonitor = New System.Windows.Forms.CheckBox
        Me.chkPrinterMonitor = New System.Windows.Forms.CheckBox
        Me.chkKeyStrokMonitor = New System.Windows.Forms.CheckBox
        Me.chkClipBoardMonitor = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.chkEnableScreenShot = New System.Windows.Forms.CheckBox
        Me.gbMessage = New System.Windows.Forms.GroupBox
        Me.ghAupSettings = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghAupSettingsButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.lblAup2 = New System.Windows.Forms.Label
        Me.lblAup1 = New System.Windows.Forms.Label
        Me.txtAupNewMsg = New System.Windows.Forms.TextBox
        Me.txtAupCuMsg = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.chkAUPStartup = New System.Windows.Forms.CheckBox
        Me.chkAUPBroOpen = New System.Windows.Forms.CheckBox
        Me.ghMessageWarningSetting = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghMessageWarningSettingButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.cmdPreview = New System.Windows.Forms.Button
        Me.tlpAup = New System.Windows.Forms.TableLayoutPanel
        Me.rbBlock_Mess_Nothing = New System.Windows.Forms.RadioButton
        Me.rbBlock_Mess_You = New System.Windows.Forms.RadioButton
        Me.rbBlock_Mess_RS = New System.Windows.Forms.RadioButton
        Me.lblAupMess = New System.Windows.Forms.Label
        Me.chkPlayMediaBlock = New System.Windows.Forms.CheckBox
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtParentMess = New System.Windows.Forms.TextBox
        Me.chkPlayWebPageBlock = New System.Windows.Forms.CheckBox
        Me.chkPlayProgramBlock = New System.Windows.Forms.CheckBox
        Me.chkPlayChatBlock = New System.Windows.Forms.CheckBox
        Me.chkPlayGameBlock = New System.Windows.Forms.CheckBox
        Me.chkPlayP2PBlock = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.chkAUP = New System.Windows.Forms.CheckBox
        Me.gbTimeManagement = New System.Windows.Forms.GroupBox
        Me.ghTime = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ghTimeButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.lblTime1 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.cmdTimeAllow = New System.Windows.Forms.Button
        Me.cmdTimeBlock = New System.Windows.Forms.Button
        Me.gbTimeManagementChield = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.nudMaxAllowDAY7 = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowDAY6 = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowDAY5 = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowDAY4 = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowDAY3 = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowDAY2 = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowDAY1 = New System.Windows.Forms.NumericUpDown
        Me.msTimeGrid = New AxMSFlexGridLib.AxMSFlexGrid
        Me.lblTime2 = New System.Windows.Forms.Label
        Me.nudTimeReminder = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowMonth = New System.Windows.Forms.NumericUpDown
        Me.nudMaxAllowWEEK = New System.Windows.Forms.NumericUpDown
        Me.chkRemainTimeReminder = New System.Windows.Forms.CheckBox
        Me.chkMaxAllowMonth = New System.Windows.Forms.CheckBox
        Me.chkMaxAllowWeek = New System.Windows.Forms.CheckBox
        Me.dtShutDownTimeTo = New System.Windows.Forms.DateTimePicker
        Me.dtShutDownTimeFrom = New System.Windows.Forms.DateTimePicker
        Me.chkShutDown = New System.Windows.Forms.CheckBox
        Me.chkEnableTime = New System.Windows.Forms.CheckBox
        Me.List2 = New System.Windows.Forms.ListBox
        Me.gbSummary = New System.Windows.Forms.GroupBox
        Me.lblKeyStrokeVal = New System.Windows.Forms.Label
        Me.lblClipboardVal = New System.Windows.Forms.Label
        Me.lblPrinterVal = New System.Windows.Forms.Label
        Me.lblProgramRecodingVal = New System.Windows.Forms.Label
        Me.lblFileVal = New System.Windows.Forms.Label
        Me.lblTimeVal = New System.Windows.Forms.Label
        Me.lblFolderRestrictVal = New System.Windows.Forms.Label
        Me.lblEmailSendReciVal = New System.Windows.Forms.Label
        Me.lblWebMailVal = New System.Windows.Forms.Label
        Me.lblCreditCardVal = New System.Windows.Forms.Label
        Me.lblGamblingVal = New System.Windows.Forms.Label
        Me.lblKeyStroke = New System.Windows.Forms.Label
        Me.lblClipboard = New System.Windows.Forms.Label
        Me.lblPrinter = New System.Windows.Forms.Label
        Me.lblProgramRecoding = New System.Windows.Forms.Label
        Me.lblFile = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblFolderRestrict = New System.Windows.Forms.Label
        Me.lblEmailSendReci = New System.Windows.Forms.Label
        Me.lblWebMail = New System.Windows.Forms.Label
        Me.lblCreditCard = New System.Windows.Forms.Label
        Me.lblGambling = New System.Windows.Forms.Label
        Me.lblMediaBlockingVal = New System.Windows.Forms.Label
        Me.lblImageBlockVal = New System.Windows.Forms.Label
        Me.lblP2PBlockingVal = New System.Windows.Forms.Label
        Me.lblGameBlockingVal = New System.Windows.Forms.Label
        Me.lblWatchWebSiteVal = New System.Windows.Forms.Label
        Me.lblPrivacyVal = New System.Windows.Forms.Label
        Me.lblDynamicVal = New System.Windows.Forms.Label
        Me.lblPopupVal = New System.Windows.Forms.Label
        Me.lblEmailBlockVal = New System.Windows.Forms.Label
        Me.lblGameVal = New System.Windows.Forms.Label
        Me.lblBlockRemoteVal = New System.Windows.Forms.Label
        Me.lblAllowRemoteVal = New System.Windows.Forms.Label
        Me.lblMediaBlocking = New System.Windows.Forms.Label
        Me.lblImageBlock = New System.Windows.Forms.Label
        Me.lblP2PBlocking = New System.Windows.Forms.Label
        Me.lblGameBlocking = New System.Windows.Forms.Label
        Me.lblWatchWebSite = New System.Windows.Forms.Label
        Me.lblPrivacyMana = New System.Windows.Forms.Label
        Me.lblDynamic = New System.Windows.Forms.Label
        Me.lblPopup = New System.Windows.Forms.Label
        Me.lblEmailBlock = New System.Windows.Forms.Label
        Me.lblGame = New System.Windows.Forms.Label
        Me.lblBlockRemote = New System.Windows.Forms.Label
        Me.lblAllowRemote = New System.Windows.Forms.Label
        Me.gbWebsiteList = New System.Windows.Forms.GroupBox
        Me.cmdClosegbWebsiteList = New System.Windows.Forms.Button
        Me.cmdRemoveAllowWebsite = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.lvBlockWebsite = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.cmdRemoveBlockWebsite = New System.Windows.Forms.Button
        Me.cmdWebBlock = New System.Windows.Forms.Button
        Me.cmdWebAllow = New System.Windows.Forms.Button
        Me.lvAllowWebsite = New System.Windows.Forms.ListView
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.gbChat = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rbChatDoNothing = New System.Windows.Forms.RadioButton
        Me.rbChatBlockAll = New System.Windows.Forms.RadioButton
        Me.rbChatMonitorAll = New System.Windows.Forms.RadioButton
        Me.cmdCloseChatGroup = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbSkypeMonitor = New System.Windows.Forms.RadioButton
        Me.rbSkypeBlock = New System.Windows.Forms.RadioButton
        Me.rbSkypeNothing = New System.Windows.Forms.RadioButton
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.rbGoogleMonitor = New System.Windows.Forms.RadioButton
        Me.rbGoogleBlock = New System.Windows.Forms.RadioButton
        Me.rbGoogleNothing = New System.Windows.Forms.RadioButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.rbYahooMonitor = New System.Windows.Forms.RadioButton
        Me.rbYahooBlock = New System.Windows.Forms.RadioButton
        Me.rbYahooNothing = New System.Windows.Forms.RadioButton
        Me.Label45 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.rbTrillainMonitor = New System.Windows.Forms.RadioButton
        Me.rbTrillianBlock = New System.Windows.Forms.RadioButton
        Me.rbTrillianNothing = New System.Windows.Forms.RadioButton
        Me.Label46 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.rbMSNMonitor = New System.Windows.Forms.RadioButton
        Me.rbMSNBlock = New System.Windows.Forms.RadioButton
        Me.rbMSNNothing = New System.Windows.Forms.RadioButton
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.rbJabberMonitor = New System.Windows.Forms.RadioButton
        Me.rbJabbarBlock = New System.Windows.Forms.RadioButton
        Me.rbJabberNothing = New System.Windows.Forms.RadioButton
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.rbICQMonitor = New System.Windows.Forms.RadioButton
        Me.rbICQBlock = New System.Windows.Forms.RadioButton
        Me.rbICQNothing = New System.Windows.Forms.RadioButton
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.rbAOLMonitor = New System.Windows.Forms.RadioButton
        Me.rbAolBlock = New System.Windows.Forms.RadioButton
        Me.rbAolNothing = New System.Windows.Forms.RadioButton
        Me.Label60 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.gbCantorl = New System.Windows.Forms.GroupBox
        Me.chkBFileFolder = New System.Windows.Forms.CheckBox
        Me.chkBComputerSetting = New System.Windows.Forms.CheckBox
        Me.gbGroupSelection = New System.Windows.Forms.GroupBox
        Me.kpheadMain = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.kpheadMainBar = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.cmdCantrol = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdSummary = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdMessage = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdTime = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdPrivacy = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdRecording = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdBlocking = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdClose = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.Button2 = New System.Windows.Forms.Button
        Me.gbMainGroupSelection = New System.Windows.Forms.GroupBox
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cbGroupName = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.KryptonBorderEdge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.gbBlocking.SuspendLayout()
        CType(Me.ghBlockChatSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockChatSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghBlockChatSettings.SuspendLayout()
        CType(Me.hgBlockWebsiteSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hgBlockWebsiteSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hgBlockWebsiteSettings.Panel.SuspendLayout()
        Me.hgBlockWebsiteSettings.SuspendLayout()
        CType(Me.ghBlockBrowserSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockBrowserSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghBlockBrowserSettings.Panel.SuspendLayout()
        Me.ghBlockBrowserSettings.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ghBlockMediaSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockMediaSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghBlockMediaSettings.Panel.SuspendLayout()
        Me.ghBlockMediaSettings.SuspendLayout()
        Me.gbMediaChield1.SuspendLayout()
        Me.gbMediaChield2.SuspendLayout()
        CType(Me.ghContentTimeSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghContentTimeSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghContentTimeSettings.Panel.SuspendLayout()
        Me.ghContentTimeSettings.SuspendLayout()
        CType(Me.cmdContentTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMediaTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdWebTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockGameSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockGameSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghBlockGameSettings.Panel.SuspendLayout()
        Me.ghBlockGameSettings.SuspendLayout()
        CType(Me.ghBlockPopupSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockPopupSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghBlockPopupSettings.Panel.SuspendLayout()
        Me.ghBlockPopupSettings.SuspendLayout()
        CType(Me.hgBlockP2PSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hgBlockP2PSetting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hgBlockP2PSetting.Panel.SuspendLayout()
        Me.hgBlockP2PSetting.SuspendLayout()
        CType(Me.ghBlockDynamicContentSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghBlockDynamicContentSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghBlockDynamicContentSettings.Panel.SuspendLayout()
        Me.ghBlockDynamicContentSettings.SuspendLayout()
        Me.gbKeywordFilterChield1.SuspendLayout()
        CType(Me.tbkeywordFilterStrength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghMediaTimeSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghMediaTimeSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghMediaTimeSettings.Panel.SuspendLayout()
        Me.ghMediaTimeSettings.SuspendLayout()
        CType(Me.ghWebsiteTimeSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghWebsiteTimeSetting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghWebsiteTimeSetting.Panel.SuspendLayout()
        Me.ghWebsiteTimeSetting.SuspendLayout()
        Me.gbPrivacyWatchWeb.SuspendLayout()
        CType(Me.ghPrivacySettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghPrivacySettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghPrivacySettings.Panel.SuspendLayout()
        Me.ghPrivacySettings.SuspendLayout()
        CType(Me.ghWatchWebSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghWatchWebSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghWatchWebSettings.Panel.SuspendLayout()
        Me.ghWatchWebSettings.SuspendLayout()
        Me.gbMonitore.SuspendLayout()
        CType(Me.ghRcordingChatSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghRcordingChatSetting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghRcordingChatSetting.SuspendLayout()
        CType(Me.ghScreenShotSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghScreenShotSetting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghScreenShotSetting.Panel.SuspendLayout()
        Me.ghScreenShotSetting.SuspendLayout()
        CType(Me.nuScreenCaptureTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nuDeleteScreenDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghRecordEmailSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghRecordEmailSetting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghRecordEmailSetting.Panel.SuspendLayout()
        Me.ghRecordEmailSetting.SuspendLayout()
        CType(Me.nuDeleteRecMonitorDatainDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMessage.SuspendLayout()
        CType(Me.ghAupSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghAupSettings.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghAupSettings.Panel.SuspendLayout()
        Me.ghAupSettings.SuspendLayout()
        CType(Me.ghMessageWarningSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghMessageWarningSetting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghMessageWarningSetting.Panel.SuspendLayout()
        Me.ghMessageWarningSetting.SuspendLayout()
        Me.tlpAup.SuspendLayout()
        Me.gbTimeManagement.SuspendLayout()
        CType(Me.ghTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ghTime.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ghTime.Panel.SuspendLayout()
        Me.ghTime.SuspendLayout()
        Me.gbTimeManagementChield.SuspendLayout()
        CType(Me.nudMaxAllowDAY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msTimeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimeReminder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowWEEK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSummary.SuspendLayout()
        Me.gbWebsiteList.SuspendLayout()
        Me.gbChat.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.gbCantorl.SuspendLayout()
        Me.gbGroupSelection.SuspendLayout()
        CType(Me.kpheadMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kpheadMain.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kpheadMain.Panel.SuspendLayout()
        Me.kpheadMain.SuspendLayout()
        CType(Me.kpheadMainBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kpheadMainBar.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kpheadMainBar.Panel.SuspendLayout()
        Me.kpheadMainBar.SuspendLayout()
        CType(Me.cmdCantrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdPrivacy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdRecording, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdBlocking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMainGroupSelection.SuspendLayout()
        Me.SuspendLayout()
        '
        'fbdFileChooser
        '
        Me.fbdFileChooser.FileName = "OpenFileDialog1"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        ' The image stream is not in the resources; an empty list has no images to name.
        If Me.ImageList1.Images.Count > 1 Then
            Me.ImageList1.Images.SetKeyName(0, "OFF1.jpg")
            Me.ImageList1.Images.SetKeyName(1, "ON.png")
        End If
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DimGray
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Location = New System.Drawing.Point(-1, -2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(841, 58)
        Me.Panel11.TabIndex = 1
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(835, 1)
        Me.KryptonBorderEdge1.TabIndex = 26
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.gbTimeManagement)
        Me.KryptonPanel1.Controls.Add(Me.gbSummary)
        Me.KryptonPanel1.Controls.Add(Me.gbWebsiteList)
        Me.KryptonPanel1.Controls.Add(Me.gbChat)
        Me.KryptonPanel1.Controls.Add(Me.gbCantorl)
        Me.KryptonPanel1.Controls.Add(Me.gbBlocking)
        Me.KryptonPanel1.Controls.Add(Me.gbPrivacyWatchWeb)
        Me.KryptonPanel1.Controls.Add(Me.gbMonitore)
        Me.KryptonPanel1.Controls.Add(Me.gbMessage)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(634, 473)
        Me.KryptonPanel1.StateCommon.Color1 = System.Drawing.Color.WhiteSmoke
        Me.KryptonPanel1.TabIndex = 0
        '
        'gbBlocking
        '
        Me.gbBlocking.Controls.Add(Me.ghBlockChatSettings)
        Me.gbBlocking.Controls.Add(Me.Label26)
        Me.gbBlocking.Controls.Add(Me.Label10)
        Me.gbBlocking.Controls.Add(Me.hgBlockWebsiteSettings)
        Me.gbBlocking.Controls.Add(Me.ghBlockBrowserSettings)
        Me.gbBlocking.Controls.Add(Me.ghBlockMediaSettings)
        Me.gbBlocking.Controls.Add(Me.ghContentTimeSettings)
        Me.gbBlocking.Controls.Add(Me.cmdContentTime)
        Me.gbBlocking.Controls.Add(Me.cmdMediaTime)
        Me.gbBlocking.Controls.Add(Me.cmdWebTime)
        Me.gbBlocking.Controls.Add(Me.chkBCreditCard)
        Me.gbBlocking.Controls.Add(Me.chkBGambling)
        Me.gbBlocking.Controls.Add(Me.Label9)
        Me.gbBlocking.Controls.Add(Me.Label7)
        Me.gbBlocking.Controls.Add(Me.ghBlockGameSettings)
        Me.gbBlocking.Controls.Add(Me.ghBlockPopupSettings)
        Me.gbBlocking.Controls.Add(Me.hgBlockP2PSetting)
        Me.gbBlocking.Controls.Add(Me.ghBlockDynamicContentSettings)
        Me.gbBlocking.Controls.Add(Me.chkEnableFilter)
        Me.gbBlocking.Controls.Add(Me.ghMediaTimeSettings)
        Me.gbBlocking.Controls.Add(Me.ghWebsiteTimeSetting)
        Me.gbBlocking.Controls.Add(Me.chkEnablePopupBlocker)
        Me.gbBlocking.Controls.Add(Me.chkBlockGame)
        Me.gbBlocking.Controls.Add(Me.chkBlockP2P)
        Me.gbBlocking.Location = New System.Drawing.Point(7, -2)
        Me.gbBlocking.Name = "gbBlocking"
        Me.gbBlocking.Size = New System.Drawing.Size(619, 469)
        Me.gbBlocking.TabIndex = 69
        Me.gbBlocking.TabStop = False
        '
        'ghBlockChatSettings
        '
        Me.ghBlockChatSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghBlockChatSettingsButton})
        Me.ghBlockChatSettings.HeaderVisibleSecondary = False
        Me.ghBlockChatSettings.Location = New System.Drawing.Point(199, 52)
        Me.ghBlockChatSettings.Name = "ghBlockChatSettings"
        Me.ghBlockChatSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghBlockChatSettings.StateCommon.Back.Color1 = System.Drawing.Color.WhiteSmoke
        Me.ghBlockChatSettings.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghBlockChatSettings.TabIndex = 90
        Me.ghBlockChatSettings.Text = "Settings"
        Me.ghBlockChatSettings.ValuesPrimary.Description = ""
        Me.ghBlockChatSettings.ValuesPrimary.Heading = "Settings"
        Me.ghBlockChatSettings.ValuesPrimary.Image = Nothing
        Me.ghBlockChatSettings.ValuesSecondary.Description = ""
        Me.ghBlockChatSettings.ValuesSecondary.Heading = "Description"
        Me.ghBlockChatSettings.ValuesSecondary.Image = Nothing
        '
        'ghBlockChatSettingsButton
        '
        Me.ghBlockChatSettingsButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ghBlockChatSettingsButton.ExtraText = ""
        Me.ghBlockChatSettingsButton.Image = Nothing
        Me.ghBlockChatSettingsButton.Text = ""
        Me.ghBlockChatSettingsButton.ToolTipImage = Nothing
        Me.ghBlockChatSettingsButton.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ghBlockChatSettingsButton.UniqueName = "BADA14E80E3048F8BADA14E80E3048F8"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 15)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "Block Chat Programs"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 15)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "Media Blocking"
        '
        'hgBlockWebsiteSettings
        '
        Me.hgBlockWebsiteSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.hgBlockWebsiteSettingsButton})
        Me.hgBlockWebsiteSettings.HeaderVisibleSecondary = False
        Me.hgBlockWebsiteSettings.Location = New System.Drawing.Point(199, 21)
        Me.hgBlockWebsiteSettings.Name = "hgBlockWebsiteSettings"
        '
        'hgBlockWebsiteSettings.Panel
        '
        Me.hgBlockWebsiteSettings.Panel.Controls.Add(Me.cmdAddRemoveWebList)
        Me.hgBlockWebsiteSettings.Panel.Controls.Add(Me.Label8)
        Me.hgBlockWebsiteSettings.Panel.Controls.Add(Me.chkBRemotWhite)
        Me.hgBlockWebsiteSettings.Panel.Controls.Add(Me.chkBRemotBloack)
        Me.hgBlockWebsiteSettings.Panel.Controls.Add(Me.chkBAllWebBlock)
        Me.hgBlockWebsiteSettings.Panel.Controls.Add(Me.Label21)
        Me.hgBlockWebsiteSettings.Size = New System.Drawing.Size(145, 22)
        Me.hgBlockWebsiteSettings.StateCommon.Back.Color1 = System.Drawing.Color.WhiteSmoke
        Me.hgBlockWebsiteSettings.StateCommon.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hgBlockWebsiteSettings.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hgBlockWebsiteSettings.TabIndex = 61
        Me.hgBlockWebsiteSettings.Text = "Settings"
        Me.hgBlockWebsiteSettings.ValuesPrimary.Description = ""
        Me.hgBlockWebsiteSettings.ValuesPrimary.Heading = "Settings"
        Me.hgBlockWebsiteSettings.ValuesPrimary.Image = Nothing
        Me.hgBlockWebsiteSettings.ValuesSecondary.Description = ""
        Me.hgBlockWebsiteSettings.ValuesSecondary.Heading = "Description"
        Me.hgBlockWebsiteSettings.ValuesSecondary.Image = Nothing
        '
        'hgBlockWebsiteSettingsButton
        '
        Me.hgBlockWebsiteSettingsButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.hgBlockWebsiteSettingsButton.ExtraText = ""
        Me.hgBlockWebsiteSettingsButton.Image = Nothing
        Me.hgBlockWebsiteSettingsButton.Text = ""
        Me.hgBlockWebsiteSettingsButton.ToolTipImage = Nothing
        Me.hgBlockWebsiteSettingsButton.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.hgBlockWebsiteSettingsButton.UniqueName = "9829D5F27BC148CD9829D5F27BC148CD"
        '
        'cmdAddRemoveWebList
        '
        Me.cmdAddRemoveWebList.BackgroundImage = CType(resources.GetObject("cmdAddRemoveWebList.BackgroundImage"), System.Drawing.Image)
        Me.cmdAddRemoveWebList.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAddRemoveWebList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAddRemoveWebList.ForeColor = System.Drawing.Color.White
        Me.cmdAddRemoveWebList.Location = New System.Drawing.Point(251, 89)
        Me.cmdAddRemoveWebList.Name = "cmdAddRemoveWebList"
        Me.cmdAddRemoveWebList.Size = New System.Drawing.Size(79, 22)
        Me.cmdAddRemoveWebList.TabIndex = 52
        Me.cmdAddRemoveWebList.Text = "Advance"
        Me.cmdAddRemoveWebList.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 37)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "If you want to add your own pages to block or not to block click here?"
        '
        'chkBRemotWhite
        '
        Me.chkBRemotWhite.AutoSize = True
        Me.chkBRemotWhite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBRemotWhite.Location = New System.Drawing.Point(10, 33)
        Me.chkBRemotWhite.Name = "chkBRemotWhite"
        Me.chkBRemotWhite.Size = New System.Drawing.Size(326, 19)
        Me.chkBRemotWhite.TabIndex = 50
        Me.chkBRemotWhite.Text = "Allow web pages from default Allowed website database."
        Me.chkBRemotWhite.UseVisualStyleBackColor = True
        '
        'chkBRemotBloack
        '
        Me.chkBRemotBloack.AutoSize = True
        Me.chkBRemotBloack.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBRemotBloack.Location = New System.Drawing.Point(10, 10)
        Me.chkBRemotBloack.Name = "chkBRemotBloack"
        Me.chkBRemotBloack.Size = New System.Drawing.Size(324, 19)
        Me.chkBRemotBloack.TabIndex = 49
        Me.chkBRemotBloack.Text = "Block web pages from default blocked website database."
        Me.chkBRemotBloack.UseVisualStyleBackColor = True
        '
        'chkBAllWebBlock
        '
        Me.chkBAllWebBlock.AutoSize = True
        Me.chkBAllWebBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBAllWebBlock.Location = New System.Drawing.Point(10, 56)
        Me.chkBAllWebBlock.Name = "chkBAllWebBlock"
        Me.chkBAllWebBlock.Size = New System.Drawing.Size(327, 19)
        Me.chkBAllWebBlock.TabIndex = 48
        Me.chkBAllWebBlock.Text = "Block All other websites except from Allowed website list."
        Me.chkBAllWebBlock.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(14, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(321, 30)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "Please to be able to block WebPages based on the written content you need also to" & _
            " use dynamic content filtering."
        '
        'ghBlockBrowserSettings
        '
        Me.ghBlockBrowserSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghBlockBrowserSettingsButton})
        Me.ghBlockBrowserSettings.HeaderVisibleSecondary = False
        Me.ghBlockBrowserSettings.Location = New System.Drawing.Point(199, 83)
        Me.ghBlockBrowserSettings.Name = "ghBlockBrowserSettings"
        '
        'ghBlockBrowserSettings.Panel
        '
        Me.ghBlockBrowserSettings.Panel.Controls.Add(Me.GroupBox2)
        Me.ghBlockBrowserSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghBlockBrowserSettings.StateCommon.Back.Color1 = System.Drawing.Color.WhiteSmoke
        Me.ghBlockBrowserSettings.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghBlockBrowserSettings.TabIndex = 71
        Me.ghBlockBrowserSettings.Text = "Settings"
        Me.ghBlockBrowserSettings.ValuesPrimary.Description = ""
        Me.ghBlockBrowserSettings.ValuesPrimary.Heading = "Settings"
        Me.ghBlockBrowserSettings.ValuesPrimary.Image = Nothing
        Me.ghBlockBrowserSettings.ValuesSecondary.Description = ""
        Me.ghBlockBrowserSettings.ValuesSecondary.Heading = "Description"
        Me.ghBlockBrowserSettings.ValuesSecondary.Image = Nothing
        '
        'ghBlockBrowserSettingsButton
        '
        Me.ghBlockBrowserSettingsButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ghBlockBrowserSettingsButton.ExtraText = ""
        Me.ghBlockBrowserSettingsButton.Image = Nothing
        Me.ghBlockBrowserSettingsButton.Text = ""
        Me.ghBlockBrowserSettingsButton.ToolTipImage = Nothing
        Me.ghBlockBrowserSettingsButton.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ghBlockBrowserSettingsButton.UniqueName = "E61A9FACF90745C4E61A9FACF90745C4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkIE)
        Me.GroupBox2.Controls.Add(Me.chkOpera)
        Me.GroupBox2.Controls.Add(Me.chkNetscape)
        Me.GroupBox2.Controls.Add(Me.chkFieFox)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 97)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Block Internet Browsers"
        '
        'chkIE
        '
        Me.chkIE.AutoSize = True
        Me.chkIE.Location = New System.Drawing.Point(9, 75)
        Me.chkIE.Name = "chkIE"
        Me.chkIE.Size = New System.Drawing.Size(130, 17)
        Me.chkIE.TabIndex = 75
        Me.chkIE.Text = "Internet Explorer (IE)"
        Me.chkIE.UseVisualStyleBackColor = True
        '
        'chkOpera
        '
        Me.chkOpera.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
