Partial Class frmWizardNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbIMBrowser = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rbSkypeMonitor = New System.Windows.Forms.RadioButton()
        Me.rbSkypeBlock = New System.Windows.Forms.RadioButton()
        Me.rbSkypeNothing = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rbGoogleMonitor = New System.Windows.Forms.RadioButton()
        Me.rbGoogleBlock = New System.Windows.Forms.RadioButton()
        Me.rbGoogleNothing = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rbYahooMonitor = New System.Windows.Forms.RadioButton()
        Me.rbYahooBlock = New System.Windows.Forms.RadioButton()
        Me.rbYahooNothing = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rbTrillainMonitor = New System.Windows.Forms.RadioButton()
        Me.rbTrillianBlock = New System.Windows.Forms.RadioButton()
        Me.rbTrillianNothing = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.rbMSNMonitor = New System.Windows.Forms.RadioButton()
        Me.rbMSNBlock = New System.Windows.Forms.RadioButton()
        Me.rbMSNNothing = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rbJabberMonitor = New System.Windows.Forms.RadioButton()
        Me.rbJabbarBlock = New System.Windows.Forms.RadioButton()
        Me.rbJabberNothing = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rbICQMonitor = New System.Windows.Forms.RadioButton()
        Me.rbICQBlock = New System.Windows.Forms.RadioButton()
        Me.rbICQNothing = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rbAOLMonitor = New System.Windows.Forms.RadioButton()
        Me.rbAolBlock = New System.Windows.Forms.RadioButton()
        Me.rbAolNothing = New System.Windows.Forms.RadioButton()
        Me.chkIE = New System.Windows.Forms.CheckBox()
        Me.chkOpera = New System.Windows.Forms.CheckBox()
        Me.chkNetscape = New System.Windows.Forms.CheckBox()
        Me.chkFieFox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fbdFileChooser = New System.Windows.Forms.OpenFileDialog()
        Me.gbTimeManagement = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbPCShut_Down_N = New System.Windows.Forms.RadioButton()
        Me.rbPCShut_Down_Y = New System.Windows.Forms.RadioButton()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbEnable_InterNet_N = New System.Windows.Forms.RadioButton()
        Me.rbEnable_InterNet_Y = New System.Windows.Forms.RadioButton()
        Me.dtShutDownTimeTo = New System.Windows.Forms.DateTimePicker()
        Me.dtShutDownTimeFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.List2 = New System.Windows.Forms.ListBox()
        Me.gbTimeManagementChield = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Internet_Fotify_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Internet_Fotify_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMax_Month_time_N = New System.Windows.Forms.RadioButton()
        Me.rbMax_Month_time_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMax_week_time_N = New System.Windows.Forms.RadioButton()
        Me.rbMax_week_time_Y = New System.Windows.Forms.RadioButton()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.cmdClosegbTimeManagementChield = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmdTimeBlock = New System.Windows.Forms.Button()
        Me.nudTimeReminder = New System.Windows.Forms.NumericUpDown()
        Me.cmdTimeAllow = New System.Windows.Forms.Button()
        Me.nudMaxAllowMonth = New System.Windows.Forms.NumericUpDown()
        Me.lblTime1 = New System.Windows.Forms.Label()
        Me.nudMaxAllowWEEK = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.nudMaxAllowDAY7 = New System.Windows.Forms.NumericUpDown()
        Me.nudMaxAllowDAY6 = New System.Windows.Forms.NumericUpDown()
        Me.nudMaxAllowDAY5 = New System.Windows.Forms.NumericUpDown()
        Me.nudMaxAllowDAY4 = New System.Windows.Forms.NumericUpDown()
        Me.nudMaxAllowDAY3 = New System.Windows.Forms.NumericUpDown()
        Me.nudMaxAllowDAY2 = New System.Windows.Forms.NumericUpDown()
        Me.nudMaxAllowDAY1 = New System.Windows.Forms.NumericUpDown()
        Me.msTimeGrid = New AxMSFlexGridLib.AxMSFlexGrid()
        Me.gbPrivacyWatchWeb = New System.Windows.Forms.GroupBox()
        Me.lblWatchWeb = New System.Windows.Forms.Label()
        Me.gbWatch = New System.Windows.Forms.GroupBox()
        Me.lvWatchWebsiteList = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdWatchWebsite = New System.Windows.Forms.Button()
        Me.cmdRemoveWatchWebsite = New System.Windows.Forms.Button()
        Me.gbPrivacy = New System.Windows.Forms.GroupBox()
        Me.chkTakeWordScreenshotWord = New System.Windows.Forms.CheckBox()
        Me.lvBlockWordList = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdAddBlockWord = New System.Windows.Forms.Button()
        Me.cmdRemoveBlockWord = New System.Windows.Forms.Button()
        Me.tlpWatch = New System.Windows.Forms.TableLayoutPanel()
        Me.rbWatch_N = New System.Windows.Forms.RadioButton()
        Me.rbWatch_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbPrivacy_N = New System.Windows.Forms.RadioButton()
        Me.rbPrivacy_Y = New System.Windows.Forms.RadioButton()
        Me.chkWatchWebsite = New System.Windows.Forms.CheckBox()
        Me.llblPrivacyManager = New System.Windows.Forms.LinkLabel()
        Me.chkMonitorWord = New System.Windows.Forms.CheckBox()
        Me.lblPrivacy = New System.Windows.Forms.Label()
        Me.gbBlockSettings = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Games_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Games_Y = New System.Windows.Forms.RadioButton()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_web_List_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_web_List_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_CreditCard_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_CreditCard_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Pic_Vedio_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Pic_Vedio_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_P2P_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_P2P_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Chat_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Chat_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Dynamic_Content_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Dynamic_Content_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Webpages_N = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Webpages_Y = New System.Windows.Forms.RadioButton()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.gbWebsiteList = New System.Windows.Forms.GroupBox()
        Me.cmdClosegbWebsiteList = New System.Windows.Forms.Button()
        Me.cmdRemoveAllowWebsite = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lvBlockWebsite = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdRemoveBlockWebsite = New System.Windows.Forms.Button()
        Me.cmdWebBlock = New System.Windows.Forms.Button()
        Me.cmdWebAllow = New System.Windows.Forms.Button()
        Me.lvAllowWebsite = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbMonitoring = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_File_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_File_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_Printer_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_Printer_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_ScreenShots_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_ScreenShots_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_ClipBoard_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_ClipBoard_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_Email_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_Email_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_AppActivity_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_AppActivity_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_WebVisit_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_WebVisit_Y = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMNR_Key_N = New System.Windows.Forms.RadioButton()
        Me.rbMNR_Key_Y = New System.Windows.Forms.RadioButton()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.nuDeleteRecMonitorDatainDay = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.gbAUP = New System.Windows.Forms.GroupBox()
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.gbAupFrame = New System.Windows.Forms.GroupBox()
        Me.lblAup2 = New System.Windows.Forms.Label()
        Me.lblAup1 = New System.Windows.Forms.Label()
        Me.txtAupNewMsg = New System.Windows.Forms.TextBox()
        Me.txtAupCuMsg = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.chkAUPStartup = New System.Windows.Forms.CheckBox()
        Me.chkAUPBroOpen = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbAup_N = New System.Windows.Forms.RadioButton()
        Me.rbAUP_Y = New System.Windows.Forms.RadioButton()
        Me.tlpAup = New System.Windows.Forms.TableLayoutPanel()
        Me.rbBlock_Mess_Nothing = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Mess_You = New System.Windows.Forms.RadioButton()
        Me.rbBlock_Mess_RS = New System.Windows.Forms.RadioButton()
        Me.lblAupMess = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.chkAUP = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.gbGroupSelection = New System.Windows.Forms.GroupBox()
        Me.cbGroupName = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.gbSelectGroupChield = New System.Windows.Forms.GroupBox()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.AxMSFlexGrid1 = New AxMSFlexGridLib.AxMSFlexGrid()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdSkipFinish = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.gbIMBrowser.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gbTimeManagement.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.gbTimeManagementChield.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        CType(Me.nudTimeReminder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowWEEK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAllowDAY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msTimeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPrivacyWatchWeb.SuspendLayout()
        Me.gbWatch.SuspendLayout()
        Me.gbPrivacy.SuspendLayout()
        Me.tlpWatch.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.gbBlockSettings.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbWebsiteList.SuspendLayout()
        Me.gbMonitoring.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.nuDeleteRecMonitorDatainDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAUP.SuspendLayout()
        Me.gbAupFrame.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.tlpAup.SuspendLayout()
        Me.gbGroupSelection.SuspendLayout()
        Me.gbSelectGroupChield.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMSFlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbIMBrowser
        '
        Me.gbIMBrowser.Controls.Add(Me.Panel10)
        Me.gbIMBrowser.Controls.Add(Me.Panel8)
        Me.gbIMBrowser.Controls.Add(Me.Panel9)
        Me.gbIMBrowser.Controls.Add(Me.Panel6)
        Me.gbIMBrowser.Controls.Add(Me.Panel7)
        Me.gbIMBrowser.Controls.Add(Me.Panel5)
        Me.gbIMBrowser.Controls.Add(Me.Panel4)
        Me.gbIMBrowser.Controls.Add(Me.Panel3)
        Me.gbIMBrowser.Controls.Add(Me.Panel2)
        Me.gbIMBrowser.Controls.Add(Me.chkIE)
        Me.gbIMBrowser.Controls.Add(Me.chkOpera)
        Me.gbIMBrowser.Controls.Add(Me.chkNetscape)
        Me.gbIMBrowser.Controls.Add(Me.chkFieFox)
        Me.gbIMBrowser.Controls.Add(Me.Label4)
        Me.gbIMBrowser.Controls.Add(Me.Label6)
        Me.gbIMBrowser.Location = New System.Drawing.Point(5, 0)
        Me.gbIMBrowser.Name = "gbIMBrowser"
        Me.gbIMBrowser.Size = New System.Drawing.Size(600, 430)
        Me.gbIMBrowser.TabIndex = 3
        Me.gbIMBrowser.TabStop = False
        Me.gbIMBrowser.Tag = "7"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label16)
        Me.Panel10.Controls.Add(Me.rbSkypeMonitor)
        Me.Panel10.Controls.Add(Me.rbSkypeBlock)
        Me.Panel10.Controls.Add(Me.rbSkypeNothing)
        Me.Panel10.Location = New System.Drawing.Point(36, 243)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(284, 24)
        Me.Panel10.TabIndex = 47
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(171, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Skype"
        '
        'rbSkypeMonitor
        '
        Me.rbSkypeMonitor.AutoSize = True
        Me.rbSkypeMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbSkypeMonitor.Name = "rbSkypeMonitor"
        Me.rbSkypeMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbSkypeMonitor.TabIndex = 31
        Me.rbSkypeMonitor.UseVisualStyleBackColor = True
        '
        'rbSkypeBlock
        '
        Me.rbSkypeBlock.AutoSize = True
        Me.rbSkypeBlock.Checked = True
        Me.rbSkypeBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbSkypeBlock.Name = "rbSkypeBlock"
        Me.rbSkypeBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbSkypeBlock.TabIndex = 30
        Me.rbSkypeBlock.TabStop = True
        Me.rbSkypeBlock.UseVisualStyleBackColor = True
        '
        'rbSkypeNothing
        '
        Me.rbSkypeNothing.AutoSize = True
        Me.rbSkypeNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbSkypeNothing.Name = "rbSkypeNothing"
        Me.rbSkypeNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbSkypeNothing.TabIndex = 33
        Me.rbSkypeNothing.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.rbGoogleMonitor)
        Me.Panel8.Controls.Add(Me.rbGoogleBlock)
        Me.Panel8.Controls.Add(Me.rbGoogleNothing)
        Me.Panel8.Location = New System.Drawing.Point(36, 218)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(284, 24)
        Me.Panel8.TabIndex = 46
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(171, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Google Talk"
        '
        'rbGoogleMonitor
        '
        Me.rbGoogleMonitor.AutoSize = True
        Me.rbGoogleMonitor.Checked = True
        Me.rbGoogleMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbGoogleMonitor.Name = "rbGoogleMonitor"
        Me.rbGoogleMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbGoogleMonitor.TabIndex = 30
        Me.rbGoogleMonitor.TabStop = True
        Me.rbGoogleMonitor.UseVisualStyleBackColor = True
        '
        'rbGoogleBlock
        '
        Me.rbGoogleBlock.AutoSize = True
        Me.rbGoogleBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbGoogleBlock.Name = "rbGoogleBlock"
        Me.rbGoogleBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbGoogleBlock.TabIndex = 29
        Me.rbGoogleBlock.UseVisualStyleBackColor = True
        '
        'rbGoogleNothing
        '
        Me.rbGoogleNothing.AutoSize = True
        Me.rbGoogleNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbGoogleNothing.Name = "rbGoogleNothing"
        Me.rbGoogleNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbGoogleNothing.TabIndex = 32
        Me.rbGoogleNothing.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Me.rbYahooMonitor)
        Me.Panel9.Controls.Add(Me.rbYahooBlock)
        Me.Panel9.Controls.Add(Me.rbYahooNothing)
        Me.Panel9.Location = New System.Drawing.Point(36, 193)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(284, 24)
        Me.Panel9.TabIndex = 45
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(171, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Yahoo Messenger"
        '
        'rbYahooMonitor
        '
        Me.rbYahooMonitor.AutoSize = True
        Me.rbYahooMonitor.Checked = True
        Me.rbYahooMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbYahooMonitor.Name = "rbYahooMonitor"
        Me.rbYahooMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbYahooMonitor.TabIndex = 29
        Me.rbYahooMonitor.TabStop = True
        Me.rbYahooMonitor.UseVisualStyleBackColor = True
        '
        'rbYahooBlock
        '
        Me.rbYahooBlock.AutoSize = True
        Me.rbYahooBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbYahooBlock.Name = "rbYahooBlock"
        Me.rbYahooBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbYahooBlock.TabIndex = 28
        Me.rbYahooBlock.UseVisualStyleBackColor = True
        '
        'rbYahooNothing
        '
        Me.rbYahooNothing.AutoSize = True
        Me.rbYahooNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbYahooNothing.Name = "rbYahooNothing"
        Me.rbYahooNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbYahooNothing.TabIndex = 31
        Me.rbYahooNothing.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.rbTrillainMonitor)
        Me.Panel6.Controls.Add(Me.rbTrillianBlock)
        Me.Panel6.Controls.Add(Me.rbTrillianNothing)
        Me.Panel6.Location = New System.Drawing.Point(36, 168)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(284, 24)
        Me.Panel6.TabIndex = 44
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(171, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Trillian Messenger"
        '
        'rbTrillainMonitor
        '
        Me.rbTrillainMonitor.AutoSize = True
        Me.rbTrillainMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbTrillainMonitor.Name = "rbTrillainMonitor"
        Me.rbTrillainMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbTrillainMonitor.TabIndex = 28
        Me.rbTrillainMonitor.UseVisualStyleBackColor = True
        '
        'rbTrillianBlock
        '
        Me.rbTrillianBlock.AutoSize = True
        Me.rbTrillianBlock.Checked = True
        Me.rbTrillianBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbTrillianBlock.Name = "rbTrillianBlock"
        Me.rbTrillianBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbTrillianBlock.TabIndex = 27
        Me.rbTrillianBlock.TabStop = True
        Me.rbTrillianBlock.UseVisualStyleBackColor = True
        '
        'rbTrillianNothing
        '
        Me.rbTrillianNothing.AutoSize = True
        Me.rbTrillianNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbTrillianNothing.Name = "rbTrillianNothing"
        Me.rbTrillianNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbTrillianNothing.TabIndex = 30
        Me.rbTrillianNothing.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.rbMSNMonitor)
        Me.Panel7.Controls.Add(Me.rbMSNBlock)
        Me.Panel7.Controls.Add(Me.rbMSNNothing)
        Me.Panel7.Location = New System.Drawing.Point(36, 143)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(284, 24)
        Me.Panel7.TabIndex = 43
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(171, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "MSN Messenger"
        '
        'rbMSNMonitor
        '
        Me.rbMSNMonitor.AutoSize = True
        Me.rbMSNMonitor.Checked = True
        Me.rbMSNMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbMSNMonitor.Name = "rbMSNMonitor"
        Me.rbMSNMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbMSNMonitor.TabIndex = 27
        Me.rbMSNMonitor.TabStop = True
        Me.rbMSNMonitor.UseVisualStyleBackColor = True
        '
        'rbMSNBlock
        '
        Me.rbMSNBlock.AutoSize = True
        Me.rbMSNBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbMSNBlock.Name = "rbMSNBlock"
        Me.rbMSNBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbMSNBlock.TabIndex = 26
        Me.rbMSNBlock.UseVisualStyleBackColor = True
        '
        'rbMSNNothing
        '
        Me.rbMSNNothing.AutoSize = True
        Me.rbMSNNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbMSNNothing.Name = "rbMSNNothing"
        Me.rbMSNNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbMSNNothing.TabIndex = 29
        Me.rbMSNNothing.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.rbJabberMonitor)
        Me.Panel5.Controls.Add(Me.rbJabbarBlock)
        Me.Panel5.Controls.Add(Me.rbJabberNothing)
        Me.Panel5.Location = New System.Drawing.Point(36, 118)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(284, 24)
        Me.Panel5.TabIndex = 42
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(171, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Jabber Messenger"
        '
        'rbJabberMonitor
        '
        Me.rbJabberMonitor.AutoSize = True
        Me.rbJabberMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbJabberMonitor.Name = "rbJabberMonitor"
        Me.rbJabberMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbJabberMonitor.TabIndex = 26
        Me.rbJabberMonitor.UseVisualStyleBackColor = True
        '
        'rbJabbarBlock
        '
        Me.rbJabbarBlock.AutoSize = True
        Me.rbJabbarBlock.Checked = True
        Me.rbJabbarBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbJabbarBlock.Name = "rbJabbarBlock"
        Me.rbJabbarBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbJabbarBlock.TabIndex = 25
        Me.rbJabbarBlock.TabStop = True
        Me.rbJabbarBlock.UseVisualStyleBackColor = True
        '
        'rbJabberNothing
        '
        Me.rbJabberNothing.AutoSize = True
        Me.rbJabberNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbJabberNothing.Name = "rbJabberNothing"
        Me.rbJabberNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbJabberNothing.TabIndex = 28
        Me.rbJabberNothing.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.rbICQMonitor)
        Me.Panel4.Controls.Add(Me.rbICQBlock)
        Me.Panel4.Controls.Add(Me.rbICQNothing)
        Me.Panel4.Location = New System.Drawing.Point(36, 93)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(284, 24)
        Me.Panel4.TabIndex = 41
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(171, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "ICQ Messenger"
        '
        'rbICQMonitor
        '
        Me.rbICQMonitor.AutoSize = True
        Me.rbICQMonitor.Checked = True
        Me.rbICQMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbICQMonitor.Name = "rbICQMonitor"
        Me.rbICQMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbICQMonitor.TabIndex = 24
        Me.rbICQMonitor.TabStop = True
        Me.rbICQMonitor.UseVisualStyleBackColor = True
        '
        'rbICQBlock
        '
        Me.rbICQBlock.AutoSize = True
        Me.rbICQBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbICQBlock.Name = "rbICQBlock"
        Me.rbICQBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbICQBlock.TabIndex = 25
        Me.rbICQBlock.UseVisualStyleBackColor = True
        '
        'rbICQNothing
        '
        Me.rbICQNothing.AutoSize = True
        Me.rbICQNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbICQNothing.Name = "rbICQNothing"
        Me.rbICQNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbICQNothing.TabIndex = 27
        Me.rbICQNothing.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label75)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(36, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(459, 25)
        Me.Panel3.TabIndex = 40
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(203, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(245, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "(YAHOO, MSN, GOOGLE TALK, AOL, ICQ, SKYPE)"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(112, 5)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(71, 15)
        Me.Label75.TabIndex = 22
        Me.Label75.Text = "Do Nothing"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(51, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Monitor"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 15)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Block"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.rbAOLMonitor)
        Me.Panel2.Controls.Add(Me.rbAolBlock)
        Me.Panel2.Controls.Add(Me.rbAolNothing)
        Me.Panel2.Location = New System.Drawing.Point(36, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(284, 24)
        Me.Panel2.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(171, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "AOL Messenger"
        '
        'rbAOLMonitor
        '
        Me.rbAOLMonitor.AutoSize = True
        Me.rbAOLMonitor.Checked = True
        Me.rbAOLMonitor.Location = New System.Drawing.Point(66, 6)
        Me.rbAOLMonitor.Name = "rbAOLMonitor"
        Me.rbAOLMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbAOLMonitor.TabIndex = 24
        Me.rbAOLMonitor.TabStop = True
        Me.rbAOLMonitor.UseVisualStyleBackColor = True
        '
        'rbAolBlock
        '
        Me.rbAolBlock.AutoSize = True
        Me.rbAolBlock.Location = New System.Drawing.Point(11, 6)
        Me.rbAolBlock.Name = "rbAolBlock"
        Me.rbAolBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbAolBlock.TabIndex = 23
        Me.rbAolBlock.UseVisualStyleBackColor = True
        '
        'rbAolNothing
        '
        Me.rbAolNothing.AutoSize = True
        Me.rbAolNothing.Location = New System.Drawing.Point(120, 6)
        Me.rbAolNothing.Name = "rbAolNothing"
        Me.rbAolNothing.Size = New System.Drawing.Size(14, 13)
        Me.rbAolNothing.TabIndex = 25
        Me.rbAolNothing.UseVisualStyleBackColor = True
        '
        'chkIE
        '
        Me.chkIE.AutoSize = True
        Me.chkIE.Location = New System.Drawing.Point(43, 359)
        Me.chkIE.Name = "chkIE"
        Me.chkIE.Size = New System.Drawing.Size(130, 17)
        Me.chkIE.TabIndex = 29
        Me.chkIE.Text = "Internet Explorer (IE)"
        Me.chkIE.UseVisualStyleBackColor = True
        '
        'chkOpera
        '
        Me.chkOpera.AutoSize = True
        Me.chkOpera.Location = New System.Drawing.Point(43, 342)
        Me.chkOpera.Name = "chkOpera"
        Me.chkOpera.Size = New System.Drawing.Size(58, 17)
        Me.chkOpera.TabIndex = 28
        Me.chkOpera.Text = "Opera"
        Me.chkOpera.UseVisualStyleBackColor = True
        '
        'chkNetscape
        '
        Me.chkNetscape.AutoSize = True
        Me.chkNetscape.Location = New System.Drawing.Point(43, 324)
        Me.chkNetscape.Name = "chkNetscape"
        Me.chkNetscape.Size = New System.Drawing.Size(73, 17)
        Me.chkNetscape.TabIndex = 27
        Me.chkNetscape.Text = "Netscape"
        Me.chkNetscape.UseVisualStyleBackColor = True
        '
        'chkFieFox
        '
        Me.chkFieFox.AutoSize = True
        Me.chkFieFox.Location = New System.Drawing.Point(43, 306)
        Me.chkFieFox.Name = "chkFieFox"
        Me.chkFieFox.Size = New System.Drawing.Size(63, 17)
        Me.chkFieFox.TabIndex = 26
        Me.chkFieFox.Text = "FireFox"
        Me.chkFieFox.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 278)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(173, 21)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Block Internet Browsers"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(17, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 21)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Instant Messenger/Chat"
        '
        'fbdFileChooser
        '
        Me.fbdFileChooser.FileName = "OpenFileDialog1"
        '
        'gbTimeManagement
        '
        Me.gbTimeManagement.Controls.Add(Me.TableLayoutPanel25)
        Me.gbTimeManagement.Controls.Add(Me.Label101)
        Me.gbTimeManagement.Controls.Add(Me.Label100)
        Me.gbTimeManagement.Controls.Add(Me.Label99)
        Me.gbTimeManagement.Controls.Add(Me.Label95)
        Me.gbTimeManagement.Controls.Add(Me.TableLayoutPanel20)
        Me.gbTimeManagement.Controls.Add(Me.dtShutDownTimeTo)
        Me.gbTimeManagement.Controls.Add(Me.dtShutDownTimeFrom)
        Me.gbTimeManagement.Controls.Add(Me.Label26)
        Me.gbTimeManagement.Controls.Add(Me.List2)
        Me.gbTimeManagement.Controls.Add(Me.gbTimeManagementChield)
        Me.gbTimeManagement.Location = New System.Drawing.Point(6, 1)
        Me.gbTimeManagement.Name = "gbTimeManagement"
        Me.gbTimeManagement.Size = New System.Drawing.Size(600, 430)
        Me.gbTimeManagement.TabIndex = 7
        Me.gbTimeManagement.TabStop = False
        Me.gbTimeManagement.Tag = "13"
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.rbPCShut_Down_N, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.rbPCShut_Down_Y, 0, 0)
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(313, 34)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(106, 23)
        Me.TableLayoutPanel25.TabIndex = 67
        '
        'rbPCShut_Down_N
        '
        Me.rbPCShut_Down_N.AutoSize = True
        Me.rbPCShut_Down_N.Location = New System.Drawing.Point(56, 3)
        Me.rbPCShut_Down_N.Name = "rbPCShut_Down_N"
        Me.rbPCShut_Down_N.Size = New System.Drawing.Size(40, 17)
        Me.rbPCShut_Down_N.TabIndex = 1
        Me.rbPCShut_Down_N.TabStop = True
        Me.rbPCShut_Down_N.Text = "No"
        Me.rbPCShut_Down_N.UseVisualStyleBackColor = True
        '
        'rbPCShut_Down_Y
        '
        Me.rbPCShut_Down_Y.AutoSize = True
        Me.rbPCShut_Down_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbPCShut_Down_Y.Checked = True
        Me.rbPCShut_Down_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbPCShut_Down_Y.Name = "rbPCShut_Down_Y"
        Me.rbPCShut_Down_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbPCShut_Down_Y.TabIndex = 0
        Me.rbPCShut_Down_Y.TabStop = True
        Me.rbPCShut_Down_Y.Text = "Yes"
        Me.rbPCShut_Down_Y.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(29, 62)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(35, 15)
        Me.Label101.TabIndex = 66
        Me.Label101.Text = "From"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(159, 62)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(21, 15)
        Me.Label100.TabIndex = 65
        Me.Label100.Text = "To"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(26, 38)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(241, 15)
        Me.Label99.TabIndex = 64
        Me.Label99.Text = "Do you want to whole system to shut down?"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(26, 89)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(278, 15)
        Me.Label95.TabIndex = 60
        Me.Label95.Text = "Do you want to enable time control of internet use?"
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 2
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.rbEnable_InterNet_N, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.rbEnable_InterNet_Y, 0, 0)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(313, 83)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(106, 23)
        Me.TableLayoutPanel20.TabIndex = 59
        '
        'rbEnable_InterNet_N
        '
        Me.rbEnable_InterNet_N.AutoSize = True
        Me.rbEnable_InterNet_N.Checked = True
        Me.rbEnable_InterNet_N.Location = New System.Drawing.Point(56, 3)
        Me.rbEnable_InterNet_N.Name = "rbEnable_InterNet_N"
        Me.rbEnable_InterNet_N.Size = New System.Drawing.Size(40, 17)
        Me.rbEnable_InterNet_N.TabIndex = 1
        Me.rbEnable_InterNet_N.TabStop = True
        Me.rbEnable_InterNet_N.Text = "No"
        Me.rbEnable_InterNet_N.UseVisualStyleBackColor = True
        '
        'rbEnable_InterNet_Y
        '
        Me.rbEnable_InterNet_Y.AutoSize = True
        Me.rbEnable_InterNet_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbEnable_InterNet_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbEnable_InterNet_Y.Name = "rbEnable_InterNet_Y"
        Me.rbEnable_InterNet_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbEnable_InterNet_Y.TabIndex = 0
        Me.rbEnable_InterNet_Y.Text = "Yes"
        Me.rbEnable_InterNet_Y.UseVisualStyleBackColor = True
        '
        'dtShutDownTimeTo
        '
        Me.dtShutDownTimeTo.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtShutDownTimeTo.Location = New System.Drawing.Point(181, 58)
        Me.dtShutDownTimeTo.Name = "dtShutDownTimeTo"
        Me.dtShutDownTimeTo.ShowUpDown = True
        Me.dtShutDownTimeTo.Size = New System.Drawing.Size(88, 22)
        Me.dtShutDownTimeTo.TabIndex = 20
        '
        'dtShutDownTimeFrom
        '
        Me.dtShutDownTimeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtShutDownTimeFrom.Location = New System.Drawing.Point(66, 59)
        Me.dtShutDownTimeFrom.Name = "dtShutDownTimeFrom"
        Me.dtShutDownTimeFrom.ShowUpDown = True
        Me.dtShutDownTimeFrom.Size = New System.Drawing.Size(88, 22)
        Me.dtShutDownTimeFrom.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.AutoSize = True
            Call InitializeComponentPart2()
            Call InitializeComponentPart3()
            Call InitializeComponentPart4()
            Call InitializeComponentPart5()
    End Sub
End Class
