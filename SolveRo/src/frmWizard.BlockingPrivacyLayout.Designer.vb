Partial Class frmWizard
    Inherits System.Windows.Forms.Form

    ' The rest of gbBlocking: the browser boxes, the media, dynamic content, popup, game and P2P rows with
    ' their settings header groups, and the three time-window header groups with the buttons that open
    ' them. A header group is laid out closed (its heading only); its header button opens its panel.
    Private Sub InitializeComponentPart2()
        Me.chkOpera.Location = New System.Drawing.Point(9, 56)
        Me.chkOpera.Name = "chkOpera"
        Me.chkOpera.Text = "Opera"
        '
        'chkNetscape
        '
        Me.chkNetscape.AutoSize = True
        Me.chkNetscape.Location = New System.Drawing.Point(9, 37)
        Me.chkNetscape.Name = "chkNetscape"
        Me.chkNetscape.Text = "Netscape"
        '
        'chkFieFox
        '
        Me.chkFieFox.AutoSize = True
        Me.chkFieFox.Location = New System.Drawing.Point(9, 18)
        Me.chkFieFox.Name = "chkFieFox"
        Me.chkFieFox.Text = "FireFox"
        '
        'ghBlockChatSettings.Panel: the earlier chat rows and P2P list that no present part places; the
        'header button of this group opens gbChat, so they stay out of the way.
        '
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label2)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton1)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton2)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton3)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label3)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton4)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton5)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton6)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label18)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton7)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton8)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton9)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label19)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton10)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton11)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton12)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label20)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton13)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton14)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton15)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label22)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton16)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton17)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton18)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label23)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton19)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton20)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton21)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label24)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label27)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label28)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label31)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Label35)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton22)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton23)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.RadioButton24)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Button1)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.CheckBox1)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.ListView1)
        Me.ghBlockChatSettings.Panel.Controls.Add(Me.Button2)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Block Website(s)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Block Internet Browsers"
        '
        'ghBlockMediaSettings
        '
        Me.ghBlockMediaSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghBlockMediaSettingsButton})
        Me.ghBlockMediaSettings.HeaderVisibleSecondary = False
        Me.ghBlockMediaSettings.Location = New System.Drawing.Point(199, 114)
        Me.ghBlockMediaSettings.Name = "ghBlockMediaSettings"
        Me.ghBlockMediaSettings.Panel.Controls.Add(Me.chkBlockBrowserPic)
        Me.ghBlockMediaSettings.Panel.Controls.Add(Me.gbMediaChield1)
        Me.ghBlockMediaSettings.Panel.Controls.Add(Me.gbMediaChield2)
        Me.ghBlockMediaSettings.Panel.Controls.Add(Me.lvMediaPlayerList)
        Me.ghBlockMediaSettings.Panel.Controls.Add(Me.cmdAddPlayer)
        Me.ghBlockMediaSettings.Panel.Controls.Add(Me.cmdRemovePlayer)
        Me.ghBlockMediaSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghBlockMediaSettings.ValuesPrimary.Heading = "Settings"
        Me.chkBlockBrowserPic.AutoSize = True
        Me.chkBlockBrowserPic.Location = New System.Drawing.Point(10, 8)
        Me.chkBlockBrowserPic.Name = "chkBlockBrowserPic"
        Me.chkBlockBrowserPic.Text = "Block pictures in web browsers"
        Me.gbMediaChield1.Controls.Add(Me.rbAllowAllPics)
        Me.gbMediaChield1.Controls.Add(Me.rbBlockAllPics)
        Me.gbMediaChield1.Location = New System.Drawing.Point(10, 32)
        Me.gbMediaChield1.Name = "gbMediaChield1"
        Me.gbMediaChield1.Size = New System.Drawing.Size(160, 78)
        Me.gbMediaChield1.Text = "Pictures"
        Me.rbAllowAllPics.AutoSize = True
        Me.rbAllowAllPics.Location = New System.Drawing.Point(10, 22)
        Me.rbAllowAllPics.Name = "rbAllowAllPics"
        Me.rbAllowAllPics.Text = "Allow all pictures"
        Me.rbBlockAllPics.AutoSize = True
        Me.rbBlockAllPics.Location = New System.Drawing.Point(10, 46)
        Me.rbBlockAllPics.Name = "rbBlockAllPics"
        Me.rbBlockAllPics.Text = "Block all pictures"
        Me.gbMediaChield2.Controls.Add(Me.Label17)
        Me.gbMediaChield2.Controls.Add(Me.rbAllowAllMovies)
        Me.gbMediaChield2.Controls.Add(Me.rbBlockAllMovies)
        Me.gbMediaChield2.Location = New System.Drawing.Point(180, 32)
        Me.gbMediaChield2.Name = "gbMediaChield2"
        Me.gbMediaChield2.Size = New System.Drawing.Size(160, 78)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Movies (Audio/Video)"
        Me.rbAllowAllMovies.AutoSize = True
        Me.rbAllowAllMovies.Location = New System.Drawing.Point(10, 22)
        Me.rbAllowAllMovies.Name = "rbAllowAllMovies"
        Me.rbAllowAllMovies.Text = "Allow all movies"
        Me.rbBlockAllMovies.AutoSize = True
        Me.rbBlockAllMovies.Location = New System.Drawing.Point(10, 46)
        Me.rbBlockAllMovies.Name = "rbBlockAllMovies"
        Me.rbBlockAllMovies.Text = "Block all movies"
        Me.lvMediaPlayerList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvMediaPlayerList.FullRowSelect = True
        Me.lvMediaPlayerList.GridLines = True
        Me.lvMediaPlayerList.Location = New System.Drawing.Point(10, 118)
        Me.lvMediaPlayerList.Name = "lvMediaPlayerList"
        Me.lvMediaPlayerList.Size = New System.Drawing.Size(245, 110)
        Me.lvMediaPlayerList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader4.Text = "Media Player(s)"
        Me.ColumnHeader4.Width = 240
        Me.cmdAddPlayer.Location = New System.Drawing.Point(262, 118)
        Me.cmdAddPlayer.Name = "cmdAddPlayer"
        Me.cmdAddPlayer.Size = New System.Drawing.Size(78, 24)
        Me.cmdAddPlayer.Text = "Add Player"
        Me.cmdRemovePlayer.Location = New System.Drawing.Point(262, 146)
        Me.cmdRemovePlayer.Name = "cmdRemovePlayer"
        Me.cmdRemovePlayer.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemovePlayer.Text = "Remove"
        '
        'ghBlockDynamicContentSettings
        '
        Me.chkEnableFilter.AutoSize = True
        Me.chkEnableFilter.Location = New System.Drawing.Point(10, 147)
        Me.chkEnableFilter.Name = "chkEnableFilter"
        Me.chkEnableFilter.Text = "Dynamic Content Filtering"
        Me.ghBlockDynamicContentSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghBlockDynamicContentSettingsButton})
        Me.ghBlockDynamicContentSettings.HeaderVisibleSecondary = False
        Me.ghBlockDynamicContentSettings.Location = New System.Drawing.Point(199, 145)
        Me.ghBlockDynamicContentSettings.Name = "ghBlockDynamicContentSettings"
        Me.ghBlockDynamicContentSettings.Panel.Controls.Add(Me.gbKeywordFilterChield1)
        Me.ghBlockDynamicContentSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghBlockDynamicContentSettings.ValuesPrimary.Heading = "Settings"
        Me.gbKeywordFilterChield1.Controls.Add(Me.Label34)
        Me.gbKeywordFilterChield1.Controls.Add(Me.tbkeywordFilterStrength)
        Me.gbKeywordFilterChield1.Controls.Add(Me.Label38)
        Me.gbKeywordFilterChield1.Controls.Add(Me.Label39)
        Me.gbKeywordFilterChield1.Controls.Add(Me.Label40)
        Me.gbKeywordFilterChield1.Controls.Add(Me.Label56)
        Me.gbKeywordFilterChield1.Controls.Add(Me.lblKeywordsCount)
        Me.gbKeywordFilterChield1.Controls.Add(Me.lvFilterKeywordList)
        Me.gbKeywordFilterChield1.Controls.Add(Me.cmdAddKeyword)
        Me.gbKeywordFilterChield1.Controls.Add(Me.cmdRemoveKeyword)
        Me.gbKeywordFilterChield1.Controls.Add(Me.chkMaskKeywords)
        Me.gbKeywordFilterChield1.Location = New System.Drawing.Point(5, 2)
        Me.gbKeywordFilterChield1.Name = "gbKeywordFilterChield1"
        Me.gbKeywordFilterChield1.Size = New System.Drawing.Size(340, 262)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Filter Strength"
        Me.tbkeywordFilterStrength.Location = New System.Drawing.Point(8, 34)
        Me.tbkeywordFilterStrength.Maximum = 3
        Me.tbkeywordFilterStrength.Minimum = 1
        Me.tbkeywordFilterStrength.Name = "tbkeywordFilterStrength"
        Me.tbkeywordFilterStrength.Size = New System.Drawing.Size(200, 45)
        Me.tbkeywordFilterStrength.Value = 2
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 76)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Low"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(88, 76)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Medium"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(180, 76)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "High"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(8, 100)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Blocked Keyword(s)"
        Me.lblKeywordsCount.AutoSize = True
        Me.lblKeywordsCount.Location = New System.Drawing.Point(150, 100)
        Me.lblKeywordsCount.Name = "lblKeywordsCount"
        Me.lblKeywordsCount.Text = "0 Entries"
        Me.lvFilterKeywordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9})
        Me.lvFilterKeywordList.FullRowSelect = True
        Me.lvFilterKeywordList.GridLines = True
        Me.lvFilterKeywordList.Location = New System.Drawing.Point(8, 118)
        Me.lvFilterKeywordList.Name = "lvFilterKeywordList"
        Me.lvFilterKeywordList.Size = New System.Drawing.Size(240, 136)
        Me.lvFilterKeywordList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader9.Text = "Keyword "
        Me.ColumnHeader9.Width = 215
        Me.cmdAddKeyword.Location = New System.Drawing.Point(255, 118)
        Me.cmdAddKeyword.Name = "cmdAddKeyword"
        Me.cmdAddKeyword.Size = New System.Drawing.Size(78, 24)
        Me.cmdAddKeyword.Text = "Add Word"
        Me.cmdRemoveKeyword.Location = New System.Drawing.Point(255, 146)
        Me.cmdRemoveKeyword.Name = "cmdRemoveKeyword"
        Me.cmdRemoveKeyword.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemoveKeyword.Text = "Remove"
        Me.chkMaskKeywords.AutoSize = True
        Me.chkMaskKeywords.Location = New System.Drawing.Point(255, 178)
        Me.chkMaskKeywords.Name = "chkMaskKeywords"
        Me.chkMaskKeywords.Text = "Mask"
        '
        'ghBlockPopupSettings
        '
        Me.chkEnablePopupBlocker.AutoSize = True
        Me.chkEnablePopupBlocker.Location = New System.Drawing.Point(10, 178)
        Me.chkEnablePopupBlocker.Name = "chkEnablePopupBlocker"
        Me.chkEnablePopupBlocker.Text = "Popup Blocker"
        Me.ghBlockPopupSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghBlockPopupSettingsButton})
        Me.ghBlockPopupSettings.HeaderVisibleSecondary = False
        Me.ghBlockPopupSettings.Location = New System.Drawing.Point(199, 176)
        Me.ghBlockPopupSettings.Name = "ghBlockPopupSettings"
        Me.ghBlockPopupSettings.Panel.Controls.Add(Me.chkDoNotBlockPopup)
        Me.ghBlockPopupSettings.Panel.Controls.Add(Me.lvAddPopupSiteList)
        Me.ghBlockPopupSettings.Panel.Controls.Add(Me.cmdAddPopUrl)
        Me.ghBlockPopupSettings.Panel.Controls.Add(Me.cmdRemovePopUrl)
        Me.ghBlockPopupSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghBlockPopupSettings.ValuesPrimary.Heading = "Settings"
        Me.chkDoNotBlockPopup.AutoSize = True
        Me.chkDoNotBlockPopup.Location = New System.Drawing.Point(10, 8)
        Me.chkDoNotBlockPopup.Name = "chkDoNotBlockPopup"
        Me.chkDoNotBlockPopup.Text = "Do not block popups from the website(s) below"
        Me.lvAddPopupSiteList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lvAddPopupSiteList.FullRowSelect = True
        Me.lvAddPopupSiteList.GridLines = True
        Me.lvAddPopupSiteList.Location = New System.Drawing.Point(10, 32)
        Me.lvAddPopupSiteList.Name = "lvAddPopupSiteList"
        Me.lvAddPopupSiteList.Size = New System.Drawing.Size(245, 130)
        Me.lvAddPopupSiteList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader3.Text = "Website Address"
        Me.ColumnHeader3.Width = 240
        Me.cmdAddPopUrl.Location = New System.Drawing.Point(262, 32)
        Me.cmdAddPopUrl.Name = "cmdAddPopUrl"
        Me.cmdAddPopUrl.Size = New System.Drawing.Size(78, 24)
        Me.cmdAddPopUrl.Text = "Add Website"
        Me.cmdRemovePopUrl.Location = New System.Drawing.Point(262, 60)
        Me.cmdRemovePopUrl.Name = "cmdRemovePopUrl"
        Me.cmdRemovePopUrl.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemovePopUrl.Text = "Remove"
        '
        'ghBlockGameSettings
        '
        Me.chkBlockGame.AutoSize = True
        Me.chkBlockGame.Location = New System.Drawing.Point(10, 209)
        Me.chkBlockGame.Name = "chkBlockGame"
        Me.chkBlockGame.Text = "Game application(s) Blocking"
        Me.ghBlockGameSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghBlockGameSettingsButton})
        Me.ghBlockGameSettings.HeaderVisibleSecondary = False
        Me.ghBlockGameSettings.Location = New System.Drawing.Point(199, 207)
        Me.ghBlockGameSettings.Name = "ghBlockGameSettings"
        Me.ghBlockGameSettings.Panel.Controls.Add(Me.chkBInternetGame)
        Me.ghBlockGameSettings.Panel.Controls.Add(Me.lvGameList)
        Me.ghBlockGameSettings.Panel.Controls.Add(Me.cmdAddGame)
        Me.ghBlockGameSettings.Panel.Controls.Add(Me.cmdRemoveGame)
        Me.ghBlockGameSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghBlockGameSettings.ValuesPrimary.Heading = "Settings"
        Me.chkBInternetGame.AutoSize = True
        Me.chkBInternetGame.Location = New System.Drawing.Point(10, 8)
        Me.chkBInternetGame.Name = "chkBInternetGame"
        Me.chkBInternetGame.Text = "Blocking of Gaming Website(s)"
        Me.lvGameList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6})
        Me.lvGameList.FullRowSelect = True
        Me.lvGameList.GridLines = True
        Me.lvGameList.Location = New System.Drawing.Point(10, 32)
        Me.lvGameList.Name = "lvGameList"
        Me.lvGameList.Size = New System.Drawing.Size(245, 130)
        Me.lvGameList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader6.Text = "Game(s) Application"
        Me.ColumnHeader6.Width = 240
        Me.cmdAddGame.Location = New System.Drawing.Point(262, 32)
        Me.cmdAddGame.Name = "cmdAddGame"
        Me.cmdAddGame.Size = New System.Drawing.Size(78, 24)
        Me.cmdAddGame.Text = "Add Game"
        Me.cmdRemoveGame.Location = New System.Drawing.Point(262, 60)
        Me.cmdRemoveGame.Name = "cmdRemoveGame"
        Me.cmdRemoveGame.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemoveGame.Text = "Remove"
        '
        'hgBlockP2PSetting
        '
        Me.chkBlockP2P.AutoSize = True
        Me.chkBlockP2P.Location = New System.Drawing.Point(10, 240)
        Me.chkBlockP2P.Name = "chkBlockP2P"
        Me.chkBlockP2P.Text = "P2P Application(s) Blocking"
        Me.hgBlockP2PSetting.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.hgBlockP2PSettingButton})
        Me.hgBlockP2PSetting.HeaderVisibleSecondary = False
        Me.hgBlockP2PSetting.Location = New System.Drawing.Point(199, 238)
        Me.hgBlockP2PSetting.Name = "hgBlockP2PSetting"
        Me.hgBlockP2PSetting.Panel.Controls.Add(Me.lvP2PList)
        Me.hgBlockP2PSetting.Panel.Controls.Add(Me.cmdAddP2P)
        Me.hgBlockP2PSetting.Panel.Controls.Add(Me.cmdRemoveP2P)
        Me.hgBlockP2PSetting.Size = New System.Drawing.Size(145, 22)
        Me.hgBlockP2PSetting.ValuesPrimary.Heading = "Settings"
        Me.lvP2PList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lvP2PList.FullRowSelect = True
        Me.lvP2PList.GridLines = True
        Me.lvP2PList.Location = New System.Drawing.Point(10, 8)
        Me.lvP2PList.Name = "lvP2PList"
        Me.lvP2PList.Size = New System.Drawing.Size(245, 150)
        Me.lvP2PList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader5.Text = "P2P(s) Application"
        Me.ColumnHeader5.Width = 240
        Me.cmdAddP2P.Location = New System.Drawing.Point(262, 8)
        Me.cmdAddP2P.Name = "cmdAddP2P"
        Me.cmdAddP2P.Size = New System.Drawing.Size(78, 24)
        Me.cmdAddP2P.Text = "Add P2P"
        Me.cmdRemoveP2P.Location = New System.Drawing.Point(262, 36)
        Me.cmdRemoveP2P.Name = "cmdRemoveP2P"
        Me.cmdRemoveP2P.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemoveP2P.Text = "Remove"
        '
        'chkBGambling, chkBCreditCard
        '
        Me.chkBGambling.AutoSize = True
        Me.chkBGambling.Location = New System.Drawing.Point(10, 271)
        Me.chkBGambling.Name = "chkBGambling"
        Me.chkBGambling.Text = "Blocking of Gambling Website(s)"
        Me.chkBCreditCard.AutoSize = True
        Me.chkBCreditCard.Location = New System.Drawing.Point(10, 302)
        Me.chkBCreditCard.Name = "chkBCreditCard"
        Me.chkBCreditCard.Text = "Restrict Credit Card Usage (Buy Online)"
        '
        'cmdWebTime, ghWebsiteTimeSetting
        '
        Me.cmdWebTime.Location = New System.Drawing.Point(343, 21)
        Me.cmdWebTime.Name = "cmdWebTime"
        Me.cmdWebTime.Size = New System.Drawing.Size(58, 22)
        Me.cmdWebTime.Values.Text = "Time"
        Me.ghWebsiteTimeSetting.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghWebsiteTimeSettingButton})
        Me.ghWebsiteTimeSetting.HeaderVisibleSecondary = False
        Me.ghWebsiteTimeSetting.Location = New System.Drawing.Point(405, 21)
        Me.ghWebsiteTimeSetting.Name = "ghWebsiteTimeSetting"
        Me.ghWebsiteTimeSetting.Panel.Controls.Add(Me.chkBWebTime)
        Me.ghWebsiteTimeSetting.Panel.Controls.Add(Me.dtBlockWebTimwFrom)
        Me.ghWebsiteTimeSetting.Panel.Controls.Add(Me.Label11)
        Me.ghWebsiteTimeSetting.Panel.Controls.Add(Me.dtBlockWebTimwTo)
        Me.ghWebsiteTimeSetting.Size = New System.Drawing.Size(145, 22)
        Me.ghWebsiteTimeSetting.ValuesPrimary.Heading = "Time Settings"
        Me.chkBWebTime.AutoSize = True
        Me.chkBWebTime.Location = New System.Drawing.Point(6, 6)
        Me.chkBWebTime.Name = "chkBWebTime"
        Me.chkBWebTime.Text = "Block only between"
        Me.dtBlockWebTimwFrom.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtBlockWebTimwFrom.Location = New System.Drawing.Point(6, 30)
        Me.dtBlockWebTimwFrom.Name = "dtBlockWebTimwFrom"
        Me.dtBlockWebTimwFrom.ShowUpDown = True
        Me.dtBlockWebTimwFrom.Size = New System.Drawing.Size(80, 22)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(88, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "and"
        Me.dtBlockWebTimwTo.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtBlockWebTimwTo.Location = New System.Drawing.Point(112, 30)
        Me.dtBlockWebTimwTo.Name = "dtBlockWebTimwTo"
        Me.dtBlockWebTimwTo.ShowUpDown = True
        Me.dtBlockWebTimwTo.Size = New System.Drawing.Size(80, 22)
        '
        'cmdMediaTime, ghMediaTimeSettings
        '
        Me.cmdMediaTime.Location = New System.Drawing.Point(343, 114)
        Me.cmdMediaTime.Name = "cmdMediaTime"
        Me.cmdMediaTime.Size = New System.Drawing.Size(58, 22)
        Me.cmdMediaTime.Values.Text = "Time"
        Me.ghMediaTimeSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghMediaTimeSettingsButton})
        Me.ghMediaTimeSettings.HeaderVisibleSecondary = False
        Me.ghMediaTimeSettings.Location = New System.Drawing.Point(405, 114)
        Me.ghMediaTimeSettings.Name = "ghMediaTimeSettings"
        Me.ghMediaTimeSettings.Panel.Controls.Add(Me.chkBMediaTime)
        Me.ghMediaTimeSettings.Panel.Controls.Add(Me.dtMediaTimeBFrom)
        Me.ghMediaTimeSettings.Panel.Controls.Add(Me.Label12)
        Me.ghMediaTimeSettings.Panel.Controls.Add(Me.dtMediaTimeBTo)
        Me.ghMediaTimeSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghMediaTimeSettings.ValuesPrimary.Heading = "Time Settings"
        Me.chkBMediaTime.AutoSize = True
        Me.chkBMediaTime.Location = New System.Drawing.Point(6, 6)
        Me.chkBMediaTime.Name = "chkBMediaTime"
        Me.chkBMediaTime.Text = "Block only between"
        Me.dtMediaTimeBFrom.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtMediaTimeBFrom.Location = New System.Drawing.Point(6, 30)
        Me.dtMediaTimeBFrom.Name = "dtMediaTimeBFrom"
        Me.dtMediaTimeBFrom.ShowUpDown = True
        Me.dtMediaTimeBFrom.Size = New System.Drawing.Size(80, 22)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "and"
        Me.dtMediaTimeBTo.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtMediaTimeBTo.Location = New System.Drawing.Point(112, 30)
        Me.dtMediaTimeBTo.Name = "dtMediaTimeBTo"
        Me.dtMediaTimeBTo.ShowUpDown = True
        Me.dtMediaTimeBTo.Size = New System.Drawing.Size(80, 22)
        '
        'cmdContentTime, ghContentTimeSettings
        '
        Me.cmdContentTime.Location = New System.Drawing.Point(343, 145)
        Me.cmdContentTime.Name = "cmdContentTime"
        Me.cmdContentTime.Size = New System.Drawing.Size(58, 22)
        Me.cmdContentTime.Values.Text = "Time"
        Me.ghContentTimeSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghContentTimeSettingsButton})
        Me.ghContentTimeSettings.HeaderVisibleSecondary = False
        Me.ghContentTimeSettings.Location = New System.Drawing.Point(405, 145)
        Me.ghContentTimeSettings.Name = "ghContentTimeSettings"
        Me.ghContentTimeSettings.Panel.Controls.Add(Me.chkBKeyWordTime)
        Me.ghContentTimeSettings.Panel.Controls.Add(Me.dtBKeyWordTimeFrom)
        Me.ghContentTimeSettings.Panel.Controls.Add(Me.Label13)
        Me.ghContentTimeSettings.Panel.Controls.Add(Me.dtBKeyWordTimeTo)
        Me.ghContentTimeSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghContentTimeSettings.ValuesPrimary.Heading = "Time Settings"
        Me.chkBKeyWordTime.AutoSize = True
        Me.chkBKeyWordTime.Location = New System.Drawing.Point(6, 6)
        Me.chkBKeyWordTime.Name = "chkBKeyWordTime"
        Me.chkBKeyWordTime.Text = "Filter only between"
        Me.dtBKeyWordTimeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtBKeyWordTimeFrom.Location = New System.Drawing.Point(6, 30)
        Me.dtBKeyWordTimeFrom.Name = "dtBKeyWordTimeFrom"
        Me.dtBKeyWordTimeFrom.ShowUpDown = True
        Me.dtBKeyWordTimeFrom.Size = New System.Drawing.Size(80, 22)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(88, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "and"
        Me.dtBKeyWordTimeTo.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtBKeyWordTimeTo.Location = New System.Drawing.Point(112, 30)
        Me.dtBKeyWordTimeTo.Name = "dtBKeyWordTimeTo"
        Me.dtBKeyWordTimeTo.ShowUpDown = True
        Me.dtBKeyWordTimeTo.Size = New System.Drawing.Size(80, 22)
    End Sub

    ' gbPrivacyWatchWeb and gbMonitore with their header groups.
    Private Sub InitializeComponentPart3()
        Me.gbPrivacyWatchWeb.Controls.Add(Me.chkMonitorWord)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.ghPrivacySettings)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.lblPrivacy)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.chkWatchWebsite)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.ghWatchWebSettings)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.lblWatchWeb)
        Me.gbPrivacyWatchWeb.Location = New System.Drawing.Point(7, -2)
        Me.gbPrivacyWatchWeb.Name = "gbPrivacyWatchWeb"
        Me.gbPrivacyWatchWeb.Size = New System.Drawing.Size(621, 468)
        Me.chkMonitorWord.AutoSize = True
        Me.chkMonitorWord.Location = New System.Drawing.Point(13, 18)
        Me.chkMonitorWord.Name = "chkMonitorWord"
        Me.chkMonitorWord.Text = "Privacy Manager Protection"
        Me.lblPrivacy.Location = New System.Drawing.Point(30, 42)
        Me.lblPrivacy.Name = "lblPrivacy"
        Me.lblPrivacy.Size = New System.Drawing.Size(560, 15)
        Me.lblPrivacy.Text = "Do you want to block private information, when user typing words or phrases"
        Me.ghPrivacySettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghPrivacySettingsButton})
        Me.ghPrivacySettings.HeaderVisibleSecondary = False
        Me.ghPrivacySettings.Location = New System.Drawing.Point(250, 16)
        Me.ghPrivacySettings.Name = "ghPrivacySettings"
        Me.ghPrivacySettings.Panel.Controls.Add(Me.lvBlockWordList)
        Me.ghPrivacySettings.Panel.Controls.Add(Me.cmdAddBlockWord)
        Me.ghPrivacySettings.Panel.Controls.Add(Me.cmdRemoveBlockWord)
        Me.ghPrivacySettings.Panel.Controls.Add(Me.chkTakeWordScreenshotWord)
        Me.ghPrivacySettings.Panel.Controls.Add(Me.llblPrivacyManager)
        Me.ghPrivacySettings.Size = New System.Drawing.Size(145, 22)
        Me.ghPrivacySettings.ValuesPrimary.Heading = "Settings"
        Me.lvBlockWordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8})
        Me.lvBlockWordList.FullRowSelect = True
        Me.lvBlockWordList.GridLines = True
        Me.lvBlockWordList.Location = New System.Drawing.Point(10, 8)
        Me.lvBlockWordList.Name = "lvBlockWordList"
        Me.lvBlockWordList.Size = New System.Drawing.Size(245, 130)
        Me.lvBlockWordList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader8.Text = "Keyword "
        Me.ColumnHeader8.Width = 240
        Me.cmdAddBlockWord.Location = New System.Drawing.Point(262, 8)
        Me.cmdAddBlockWord.Name = "cmdAddBlockWord"
        Me.cmdAddBlockWord.Size = New System.Drawing.Size(78, 24)
        Me.cmdAddBlockWord.Text = "Add Word"
        Me.cmdRemoveBlockWord.Location = New System.Drawing.Point(262, 36)
        Me.cmdRemoveBlockWord.Name = "cmdRemoveBlockWord"
        Me.cmdRemoveBlockWord.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemoveBlockWord.Text = "Remove"
        Me.chkTakeWordScreenshotWord.Location = New System.Drawing.Point(10, 144)
        Me.chkTakeWordScreenshotWord.Name = "chkTakeWordScreenshotWord"
        Me.chkTakeWordScreenshotWord.Size = New System.Drawing.Size(330, 32)
        Me.chkTakeWordScreenshotWord.Text = "Take a screenshot, when user typing words or phrases from above list."
        Me.llblPrivacyManager.AutoSize = True
        Me.llblPrivacyManager.Location = New System.Drawing.Point(10, 180)
        Me.llblPrivacyManager.Name = "llblPrivacyManager"
        Me.llblPrivacyManager.Text = " What's Privacy Manager?"
        Me.chkWatchWebsite.AutoSize = True
        Me.chkWatchWebsite.Location = New System.Drawing.Point(13, 80)
        Me.chkWatchWebsite.Name = "chkWatchWebsite"
        Me.chkWatchWebsite.Text = "Watch Website (Take a Sceenshot)"
        Me.lblWatchWeb.Location = New System.Drawing.Point(30, 104)
        Me.lblWatchWeb.Name = "lblWatchWeb"
        Me.lblWatchWeb.Size = New System.Drawing.Size(560, 15)
        Me.lblWatchWeb.Text = "Do you want Take a screenshot, if the certain website from the following list visited by user(s)"
        Me.ghWatchWebSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghWatchWebSettingsButton})
        Me.ghWatchWebSettings.HeaderVisibleSecondary = False
        Me.ghWatchWebSettings.Location = New System.Drawing.Point(250, 78)
        Me.ghWatchWebSettings.Name = "ghWatchWebSettings"
        Me.ghWatchWebSettings.Panel.Controls.Add(Me.lvWatchWebsiteList)
        Me.ghWatchWebSettings.Panel.Controls.Add(Me.cmdWatchWebsite)
        Me.ghWatchWebSettings.Panel.Controls.Add(Me.cmdRemoveWatchWebsite)
        Me.ghWatchWebSettings.Size = New System.Drawing.Size(145, 22)
        Me.ghWatchWebSettings.ValuesPrimary.Heading = "Settings"
        Me.lvWatchWebsiteList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7})
        Me.lvWatchWebsiteList.FullRowSelect = True
        Me.lvWatchWebsiteList.GridLines = True
        Me.lvWatchWebsiteList.Location = New System.Drawing.Point(10, 8)
        Me.lvWatchWebsiteList.Name = "lvWatchWebsiteList"
        Me.lvWatchWebsiteList.Size = New System.Drawing.Size(245, 130)
        Me.lvWatchWebsiteList.View = System.Windows.Forms.View.Details
        Me.ColumnHeader7.Text = "Website Address"
        Me.ColumnHeader7.Width = 240
        Me.cmdWatchWebsite.Location = New System.Drawing.Point(262, 8)
        Me.cmdWatchWebsite.Name = "cmdWatchWebsite"
        Me.cmdWatchWebsite.Size = New System.Drawing.Size(78, 24)
        Me.cmdWatchWebsite.Text = "Add Website"
        Me.cmdRemoveWatchWebsite.Location = New System.Drawing.Point(262, 36)
        Me.cmdRemoveWatchWebsite.Name = "cmdRemoveWatchWebsite"
        Me.cmdRemoveWatchWebsite.Size = New System.Drawing.Size(78, 24)
        Me.cmdRemoveWatchWebsite.Text = "Remove"
        '
        'gbMonitore
        '
        Me.gbMonitore.Controls.Add(Me.chkKeyStrokMonitor)
        Me.gbMonitore.Controls.Add(Me.chkClipBoardMonitor)
        Me.gbMonitore.Controls.Add(Me.chkPrinterMonitor)
        Me.gbMonitore.Controls.Add(Me.chkFilesMonitor)
        Me.gbMonitore.Controls.Add(Me.chkProgramActivity)
        Me.gbMonitore.Controls.Add(Me.ghScreenShotSetting)
        Me.gbMonitore.Controls.Add(Me.chkEnableScreenShot)
        Me.gbMonitore.Controls.Add(Me.ghRecordEmailSetting)
        Me.gbMonitore.Controls.Add(Me.Label14)
        Me.gbMonitore.Controls.Add(Me.ghRcordingChatSetting)
        Me.gbMonitore.Controls.Add(Me.Label15)
        Me.gbMonitore.Controls.Add(Me.Label53)
        Me.gbMonitore.Controls.Add(Me.nuDeleteRecMonitorDatainDay)
        Me.gbMonitore.Controls.Add(Me.Label54)
        Me.gbMonitore.Controls.Add(Me.Label55)
        Me.gbMonitore.Location = New System.Drawing.Point(7, -2)
        Me.gbMonitore.Name = "gbMonitore"
        Me.gbMonitore.Size = New System.Drawing.Size(621, 468)
        Me.chkKeyStrokMonitor.AutoSize = True
        Me.chkKeyStrokMonitor.Location = New System.Drawing.Point(13, 16)
        Me.chkKeyStrokMonitor.Name = "chkKeyStrokMonitor"
        Me.chkKeyStrokMonitor.Text = "Keystrokes Recording (Key Logger)"
        Me.chkClipBoardMonitor.AutoSize = True
        Me.chkClipBoardMonitor.Location = New System.Drawing.Point(13, 38)
        Me.chkClipBoardMonitor.Name = "chkClipBoardMonitor"
        Me.chkClipBoardMonitor.Text = "Clipboard Usage Recording"
        Me.chkPrinterMonitor.AutoSize = True
        Me.chkPrinterMonitor.Location = New System.Drawing.Point(13, 60)
        Me.chkPrinterMonitor.Name = "chkPrinterMonitor"
        Me.chkPrinterMonitor.Text = "Printer Usage Recording"
        Me.chkFilesMonitor.AutoSize = True
        Me.chkFilesMonitor.Location = New System.Drawing.Point(13, 82)
        Me.chkFilesMonitor.Name = "chkFilesMonitor"
        Me.chkFilesMonitor.Text = "File(s) Usage Recording"
        Me.chkProgramActivity.AutoSize = True
        Me.chkProgramActivity.Location = New System.Drawing.Point(13, 104)
        Me.chkProgramActivity.Name = "chkProgramActivity"
        Me.chkProgramActivity.Text = "Program Usage Recording"
        Me.ghScreenShotSetting.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghScreenShotSettingButton})
        Me.ghScreenShotSetting.HeaderVisibleSecondary = False
        Me.ghScreenShotSetting.Location = New System.Drawing.Point(250, 124)
        Me.ghScreenShotSetting.Name = "ghScreenShotSetting"
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.lblScreenShot)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.nuScreenCaptureTime)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.lblScreen1)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.optScreenSFull)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.optScreenSpyActiveW)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.lblScreen3)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.nuDeleteScreenDay)
        Me.ghScreenShotSetting.Panel.Controls.Add(Me.lblScreen2)
        Me.ghScreenShotSetting.Size = New System.Drawing.Size(145, 22)
        Me.ghScreenShotSetting.ValuesPrimary.Heading = "Settings"
        Me.lblScreenShot.AutoSize = True
        Me.lblScreenShot.Location = New System.Drawing.Point(6, 9)
        Me.lblScreenShot.Name = "lblScreenShot"
        Me.lblScreenShot.Text = "Take a screenshot every"
        Me.nuScreenCaptureTime.Location = New System.Drawing.Point(160, 6)
        Me.nuScreenCaptureTime.Name = "nuScreenCaptureTime"
        Me.nuScreenCaptureTime.Size = New System.Drawing.Size(45, 22)
        Me.lblScreen1.AutoSize = True
        Me.lblScreen1.Location = New System.Drawing.Point(210, 9)
        Me.lblScreen1.Name = "lblScreen1"
        Me.lblScreen1.Text = "minute(s)"
        Me.optScreenSFull.AutoSize = True
        Me.optScreenSFull.Location = New System.Drawing.Point(6, 34)
        Me.optScreenSFull.Name = "optScreenSFull"
        Me.optScreenSFull.Text = "Full screen"
        Me.optScreenSpyActiveW.AutoSize = True
        Me.optScreenSpyActiveW.Location = New System.Drawing.Point(120, 34)
        Me.optScreenSpyActiveW.Name = "optScreenSpyActiveW"
        Me.optScreenSpyActiveW.Text = "Active window only"
        Me.lblScreen3.AutoSize = True
        Me.lblScreen3.Location = New System.Drawing.Point(6, 63)
        Me.lblScreen3.Name = "lblScreen3"
        Me.lblScreen3.Text = "Delete screenshots after"
        Me.nuDeleteScreenDay.Location = New System.Drawing.Point(160, 60)
        Me.nuDeleteScreenDay.Name = "nuDeleteScreenDay"
        Me.nuDeleteScreenDay.Size = New System.Drawing.Size(45, 22)
        Me.lblScreen2.AutoSize = True
        Me.lblScreen2.Location = New System.Drawing.Point(210, 63)
        Me.lblScreen2.Name = "lblScreen2"
        Me.lblScreen2.Text = "day(s)"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 154)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Email Sent/Received Recording"
        Me.ghRecordEmailSetting.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghRecordEmailSettingButton})
        Me.ghRecordEmailSetting.HeaderVisibleSecondary = False
        Me.ghRecordEmailSetting.Location = New System.Drawing.Point(250, 152)
        Me.ghRecordEmailSetting.Name = "ghRecordEmailSetting"
        Me.ghRecordEmailSetting.Panel.Controls.Add(Me.chkMonitorEmailApp)
        Me.ghRecordEmailSetting.Panel.Controls.Add(Me.chkEmailLogAttachments)
        Me.ghRecordEmailSetting.Panel.Controls.Add(Me.chkWebEmailLog)
        Me.ghRecordEmailSetting.Panel.Controls.Add(Me.chkEmailBlockOutlook)
        Me.ghRecordEmailSetting.Size = New System.Drawing.Size(145, 22)
        Me.ghRecordEmailSetting.ValuesPrimary.Heading = "Settings"
        Me.chkMonitorEmailApp.AutoSize = True
        Me.chkMonitorEmailApp.Location = New System.Drawing.Point(6, 6)
        Me.chkMonitorEmailApp.Name = "chkMonitorEmailApp"
        Me.chkMonitorEmailApp.Text = "Email Sent/Received Recording"
        Me.chkEmailLogAttachments.AutoSize = True
        Me.chkEmailLogAttachments.Location = New System.Drawing.Point(6, 28)
        Me.chkEmailLogAttachments.Name = "chkEmailLogAttachments"
        Me.chkEmailLogAttachments.Text = "Record the attachments too"
        Me.chkWebEmailLog.AutoSize = True
        Me.chkWebEmailLog.Location = New System.Drawing.Point(6, 50)
        Me.chkWebEmailLog.Name = "chkWebEmailLog"
        Me.chkWebEmailLog.Text = "Recieved Web Mail(s) Recording"
        Me.chkEmailBlockOutlook.AutoSize = True
        Me.chkEmailBlockOutlook.Location = New System.Drawing.Point(6, 72)
        Me.chkEmailBlockOutlook.Name = "chkEmailBlockOutlook"
        Me.chkEmailBlockOutlook.Text = "Email Application usage Blocking"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 182)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Instant Messenger/Chat"
        Me.ghRcordingChatSetting.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghRcordingChatSettingButton})
        Me.ghRcordingChatSetting.HeaderVisibleSecondary = False
        Me.ghRcordingChatSetting.Location = New System.Drawing.Point(250, 180)
        Me.ghRcordingChatSetting.Name = "ghRcordingChatSetting"
        Me.ghRcordingChatSetting.Size = New System.Drawing.Size(145, 22)
        Me.ghRcordingChatSetting.ValuesPrimary.Heading = "Settings"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(13, 214)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Delete the recorded data after"
        Me.nuDeleteRecMonitorDatainDay.Location = New System.Drawing.Point(200, 211)
        Me.nuDeleteRecMonitorDatainDay.Name = "nuDeleteRecMonitorDatainDay"
        Me.nuDeleteRecMonitorDatainDay.Size = New System.Drawing.Size(45, 22)
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(250, 214)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "day(s)"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(13, 238)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Note: The screenshots keep their own number of days."
        '
        'chkEnableScreenShot
        '
        Me.chkEnableScreenShot.AutoSize = True
    End Sub

    ' The rest of gbSummary, then gbWebsiteList and gbChat with its chat rows (Panel2, Panel1, Panel12 to
    ' Panel19).
    Private Sub InitializeComponentPart5()
        Me.lblFileVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFileVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileVal.ForeColor = System.Drawing.Color.White
        Me.lblFileVal.Location = New System.Drawing.Point(336, 111)
        Me.lblFileVal.Name = "lblFileVal"
        Me.lblFileVal.Size = New System.Drawing.Size(38, 21)
        Me.lblFileVal.Text = "OFF"
        Me.lblFileVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTime.Location = New System.Drawing.Point(15, 15)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(318, 15)
        Me.lblTime.Text = "Internet Time Management"
        '
        'lblTimeVal
        '
        Me.lblTimeVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTimeVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeVal.ForeColor = System.Drawing.Color.White
        Me.lblTimeVal.Location = New System.Drawing.Point(336, 12)
        Me.lblTimeVal.Name = "lblTimeVal"
        Me.lblTimeVal.Size = New System.Drawing.Size(38, 21)
        Me.lblTimeVal.Text = "OFF"
        Me.lblTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFolderRestrict
        '
        Me.lblFolderRestrict.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFolderRestrict.Location = New System.Drawing.Point(15, 48)
        Me.lblFolderRestrict.Name = "lblFolderRestrict"
        Me.lblFolderRestrict.Size = New System.Drawing.Size(318, 15)
        Me.lblFolderRestrict.Text = "Folder Acess Restrictions"
        '
        'lblFolderRestrictVal
        '
        Me.lblFolderRestrictVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFolderRestrictVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolderRestrictVal.ForeColor = System.Drawing.Color.White
        Me.lblFolderRestrictVal.Location = New System.Drawing.Point(336, 45)
        Me.lblFolderRestrictVal.Name = "lblFolderRestrictVal"
        Me.lblFolderRestrictVal.Size = New System.Drawing.Size(38, 21)
        Me.lblFolderRestrictVal.Text = "OFF"
        Me.lblFolderRestrictVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProgramRecoding
        '
        Me.lblProgramRecoding.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblProgramRecoding.Location = New System.Drawing.Point(15, 81)
        Me.lblProgramRecoding.Name = "lblProgramRecoding"
        Me.lblProgramRecoding.Size = New System.Drawing.Size(318, 15)
        Me.lblProgramRecoding.Text = "Program Usage Recording"
        '
        'lblFile
        '
        Me.lblFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFile.Location = New System.Drawing.Point(15, 114)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(318, 15)
        Me.lblFile.Text = "File(s) Usage Recording"
        '
        'lblEmailSendReci
        '
        Me.lblEmailSendReci.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmailSendReci.Location = New System.Drawing.Point(15, 147)
        Me.lblEmailSendReci.Name = "lblEmailSendReci"
        Me.lblEmailSendReci.Size = New System.Drawing.Size(318, 15)
        Me.lblEmailSendReci.Text = "Email Sent/Received Recording"
        '
        'lblEmailSendReciVal
        '
        Me.lblEmailSendReciVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmailSendReciVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailSendReciVal.ForeColor = System.Drawing.Color.White
        Me.lblEmailSendReciVal.Location = New System.Drawing.Point(336, 144)
        Me.lblEmailSendReciVal.Name = "lblEmailSendReciVal"
        Me.lblEmailSendReciVal.Size = New System.Drawing.Size(38, 21)
        Me.lblEmailSendReciVal.Text = "OFF"
        Me.lblEmailSendReciVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWebMail
        '
        Me.lblWebMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebMail.Location = New System.Drawing.Point(15, 180)
        Me.lblWebMail.Name = "lblWebMail"
        Me.lblWebMail.Size = New System.Drawing.Size(318, 15)
        Me.lblWebMail.Text = "Recieved Web Mail(s) Recording"
        '
        'lblWebMailVal
        '
        Me.lblWebMailVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebMailVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebMailVal.ForeColor = System.Drawing.Color.White
        Me.lblWebMailVal.Location = New System.Drawing.Point(336, 177)
        Me.lblWebMailVal.Name = "lblWebMailVal"
        Me.lblWebMailVal.Size = New System.Drawing.Size(38, 21)
        Me.lblWebMailVal.Text = "OFF"
        Me.lblWebMailVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrinter
        '
        Me.lblPrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrinter.Location = New System.Drawing.Point(15, 213)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(318, 15)
        Me.lblPrinter.Text = "Printer Usage Recording"
        '
        'lblClipboard
        '
        Me.lblClipboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClipboard.Location = New System.Drawing.Point(15, 246)
        Me.lblClipboard.Name = "lblClipboard"
        Me.lblClipboard.Size = New System.Drawing.Size(318, 15)
        Me.lblClipboard.Text = "Clipboard Usage Recording"
        '
        'lblKeyStroke
        '
        Me.lblKeyStroke.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKeyStroke.Location = New System.Drawing.Point(15, 279)
        Me.lblKeyStroke.Name = "lblKeyStroke"
        Me.lblKeyStroke.Size = New System.Drawing.Size(318, 15)
        Me.lblKeyStroke.Text = "Keystrokes Recording (Key Logger)"
        '
        'lblCreditCard
        '
        Me.lblCreditCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCreditCard.Location = New System.Drawing.Point(15, 312)
        Me.lblCreditCard.Name = "lblCreditCard"
        Me.lblCreditCard.Size = New System.Drawing.Size(318, 15)
        Me.lblCreditCard.Text = "Restrict Credit Card Usage (Buy Online)"
        '
        'lblCreditCardVal
        '
        Me.lblCreditCardVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCreditCardVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditCardVal.ForeColor = System.Drawing.Color.White
        Me.lblCreditCardVal.Location = New System.Drawing.Point(336, 309)
        Me.lblCreditCardVal.Name = "lblCreditCardVal"
        Me.lblCreditCardVal.Size = New System.Drawing.Size(38, 21)
        Me.lblCreditCardVal.Text = "OFF"
        Me.lblCreditCardVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGambling
        '
        Me.lblGambling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGambling.Location = New System.Drawing.Point(15, 345)
        Me.lblGambling.Name = "lblGambling"
        Me.lblGambling.Size = New System.Drawing.Size(318, 15)
        Me.lblGambling.Text = "Blocking of Gambling Website(s)"
        '
        'lblGamblingVal
        '
        Me.lblGamblingVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGamblingVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamblingVal.ForeColor = System.Drawing.Color.White
        Me.lblGamblingVal.Location = New System.Drawing.Point(336, 342)
        Me.lblGamblingVal.Name = "lblGamblingVal"
        Me.lblGamblingVal.Size = New System.Drawing.Size(38, 21)
        Me.lblGamblingVal.Text = "OFF"
        Me.lblGamblingVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBlockRemote
        '
        Me.lblBlockRemote.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBlockRemote.Location = New System.Drawing.Point(378, 15)
        Me.lblBlockRemote.Name = "lblBlockRemote"
        Me.lblBlockRemote.Size = New System.Drawing.Size(198, 15)
        Me.lblBlockRemote.Text = "Block Website(s) from Administrator List"
        '
        'lblBlockRemoteVal
        '
        Me.lblBlockRemoteVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBlockRemoteVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlockRemoteVal.ForeColor = System.Drawing.Color.White
        Me.lblBlockRemoteVal.Location = New System.Drawing.Point(579, 12)
        Me.lblBlockRemoteVal.Name = "lblBlockRemoteVal"
        Me.lblBlockRemoteVal.Size = New System.Drawing.Size(38, 21)
        Me.lblBlockRemoteVal.Text = "OFF"
        Me.lblBlockRemoteVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAllowRemote
        '
        Me.lblAllowRemote.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAllowRemote.Location = New System.Drawing.Point(378, 48)
        Me.lblAllowRemote.Name = "lblAllowRemote"
        Me.lblAllowRemote.Size = New System.Drawing.Size(198, 15)
        Me.lblAllowRemote.Text = "Allow website(s) from Administrator List"
        '
        'lblAllowRemoteVal
        '
        Me.lblAllowRemoteVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAllowRemoteVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllowRemoteVal.ForeColor = System.Drawing.Color.White
        Me.lblAllowRemoteVal.Location = New System.Drawing.Point(579, 45)
        Me.lblAllowRemoteVal.Name = "lblAllowRemoteVal"
        Me.lblAllowRemoteVal.Size = New System.Drawing.Size(38, 21)
        Me.lblAllowRemoteVal.Text = "OFF"
        Me.lblAllowRemoteVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDynamic
        '
        Me.lblDynamic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDynamic.Location = New System.Drawing.Point(378, 81)
        Me.lblDynamic.Name = "lblDynamic"
        Me.lblDynamic.Size = New System.Drawing.Size(198, 15)
        Me.lblDynamic.Text = "Dynamic Content Filtering/ Analysis"
        '
        'lblDynamicVal
        '
        Me.lblDynamicVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDynamicVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDynamicVal.ForeColor = System.Drawing.Color.White
        Me.lblDynamicVal.Location = New System.Drawing.Point(579, 78)
        Me.lblDynamicVal.Name = "lblDynamicVal"
        Me.lblDynamicVal.Size = New System.Drawing.Size(38, 21)
        Me.lblDynamicVal.Text = "OFF"
        Me.lblDynamicVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPopup
        '
        Me.lblPopup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPopup.Location = New System.Drawing.Point(378, 114)
        Me.lblPopup.Name = "lblPopup"
        Me.lblPopup.Size = New System.Drawing.Size(198, 15)
        Me.lblPopup.Text = "Popup Blocker"
        '
        'lblPopupVal
        '
        Me.lblPopupVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPopupVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopupVal.ForeColor = System.Drawing.Color.White
        Me.lblPopupVal.Location = New System.Drawing.Point(579, 111)
        Me.lblPopupVal.Name = "lblPopupVal"
        Me.lblPopupVal.Size = New System.Drawing.Size(38, 21)
        Me.lblPopupVal.Text = "OFF"
        Me.lblPopupVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblImageBlock
        '
        Me.lblImageBlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblImageBlock.Location = New System.Drawing.Point(378, 147)
        Me.lblImageBlock.Name = "lblImageBlock"
        Me.lblImageBlock.Size = New System.Drawing.Size(198, 15)
        Me.lblImageBlock.Text = "Block viewing Image(s)"
        '
        'lblImageBlockVal
        '
        Me.lblImageBlockVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblImageBlockVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImageBlockVal.ForeColor = System.Drawing.Color.White
        Me.lblImageBlockVal.Location = New System.Drawing.Point(579, 144)
        Me.lblImageBlockVal.Name = "lblImageBlockVal"
        Me.lblImageBlockVal.Size = New System.Drawing.Size(38, 21)
        Me.lblImageBlockVal.Text = "OFF"
        Me.lblImageBlockVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMediaBlocking
        '
        Me.lblMediaBlocking.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMediaBlocking.Location = New System.Drawing.Point(378, 180)
        Me.lblMediaBlocking.Name = "lblMediaBlocking"
        Me.lblMediaBlocking.Size = New System.Drawing.Size(198, 15)
        Me.lblMediaBlocking.Text = "Media Player Blocking (Audio/Video)"
        '
        'lblMediaBlockingVal
        '
        Me.lblMediaBlockingVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMediaBlockingVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMediaBlockingVal.ForeColor = System.Drawing.Color.White
        Me.lblMediaBlockingVal.Location = New System.Drawing.Point(579, 177)
        Me.lblMediaBlockingVal.Name = "lblMediaBlockingVal"
        Me.lblMediaBlockingVal.Size = New System.Drawing.Size(38, 21)
        Me.lblMediaBlockingVal.Text = "OFF"
        Me.lblMediaBlockingVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGameBlocking
        '
        Me.lblGameBlocking.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGameBlocking.Location = New System.Drawing.Point(378, 213)
        Me.lblGameBlocking.Name = "lblGameBlocking"
        Me.lblGameBlocking.Size = New System.Drawing.Size(198, 15)
        Me.lblGameBlocking.Text = "Game application(s) Blocking"
        '
        'lblGameBlockingVal
        '
        Me.lblGameBlockingVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGameBlockingVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameBlockingVal.ForeColor = System.Drawing.Color.White
        Me.lblGameBlockingVal.Location = New System.Drawing.Point(579, 210)
        Me.lblGameBlockingVal.Name = "lblGameBlockingVal"
        Me.lblGameBlockingVal.Size = New System.Drawing.Size(38, 21)
        Me.lblGameBlockingVal.Text = "OFF"
        Me.lblGameBlockingVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGame
        '
        Me.lblGame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGame.Location = New System.Drawing.Point(378, 246)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(198, 15)
        Me.lblGame.Text = "Blocking of Gaming Website(s)"
        '
        'lblGameVal
        '
        Me.lblGameVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGameVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameVal.ForeColor = System.Drawing.Color.White
        Me.lblGameVal.Location = New System.Drawing.Point(579, 243)
        Me.lblGameVal.Name = "lblGameVal"
        Me.lblGameVal.Size = New System.Drawing.Size(38, 21)
        Me.lblGameVal.Text = "OFF"
        Me.lblGameVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP2PBlocking
        '
        Me.lblP2PBlocking.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblP2PBlocking.Location = New System.Drawing.Point(378, 279)
        Me.lblP2PBlocking.Name = "lblP2PBlocking"
        Me.lblP2PBlocking.Size = New System.Drawing.Size(198, 15)
        Me.lblP2PBlocking.Text = "P2P Application(s) Blocking"
        '
        'lblP2PBlockingVal
        '
        Me.lblP2PBlockingVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblP2PBlockingVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2PBlockingVal.ForeColor = System.Drawing.Color.White
        Me.lblP2PBlockingVal.Location = New System.Drawing.Point(579, 276)
        Me.lblP2PBlockingVal.Name = "lblP2PBlockingVal"
        Me.lblP2PBlockingVal.Size = New System.Drawing.Size(38, 21)
        Me.lblP2PBlockingVal.Text = "OFF"
        Me.lblP2PBlockingVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEmailBlock
        '
        Me.lblEmailBlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmailBlock.Location = New System.Drawing.Point(378, 312)
        Me.lblEmailBlock.Name = "lblEmailBlock"
        Me.lblEmailBlock.Size = New System.Drawing.Size(198, 15)
        Me.lblEmailBlock.Text = "Email Application usage Blocking"
        '
        'lblEmailBlockVal
        '
        Me.lblEmailBlockVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmailBlockVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailBlockVal.ForeColor = System.Drawing.Color.White
        Me.lblEmailBlockVal.Location = New System.Drawing.Point(579, 309)
        Me.lblEmailBlockVal.Name = "lblEmailBlockVal"
        Me.lblEmailBlockVal.Size = New System.Drawing.Size(38, 21)
        Me.lblEmailBlockVal.Text = "OFF"
        Me.lblEmailBlockVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrivacyMana
        '
        Me.lblPrivacyMana.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrivacyMana.Location = New System.Drawing.Point(378, 345)
        Me.lblPrivacyMana.Name = "lblPrivacyMana"
        Me.lblPrivacyMana.Size = New System.Drawing.Size(198, 15)
        Me.lblPrivacyMana.Text = "Privacy Manager Protection"
        '
        'lblPrivacyVal
        '
        Me.lblPrivacyVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrivacyVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrivacyVal.ForeColor = System.Drawing.Color.White
        Me.lblPrivacyVal.Location = New System.Drawing.Point(579, 342)
        Me.lblPrivacyVal.Name = "lblPrivacyVal"
        Me.lblPrivacyVal.Size = New System.Drawing.Size(38, 21)
        Me.lblPrivacyVal.Text = "OFF"
        Me.lblPrivacyVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWatchWebSite
        '
        Me.lblWatchWebSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWatchWebSite.Location = New System.Drawing.Point(378, 378)
        Me.lblWatchWebSite.Name = "lblWatchWebSite"
        Me.lblWatchWebSite.Size = New System.Drawing.Size(198, 15)
        Me.lblWatchWebSite.Text = "Watch Website (Take a Sceenshot)"
        '
        'lblWatchWebSiteVal
        '
        Me.lblWatchWebSiteVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWatchWebSiteVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWatchWebSiteVal.ForeColor = System.Drawing.Color.White
        Me.lblWatchWebSiteVal.Location = New System.Drawing.Point(579, 375)
        Me.lblWatchWebSiteVal.Name = "lblWatchWebSiteVal"
        Me.lblWatchWebSiteVal.Size = New System.Drawing.Size(38, 21)
        Me.lblWatchWebSiteVal.Text = "OFF"
        Me.lblWatchWebSiteVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbWebsiteList
        '
        Me.gbWebsiteList.Controls.Add(Me.Label6)
        Me.gbWebsiteList.Controls.Add(Me.Label5)
        Me.gbWebsiteList.Controls.Add(Me.lvAllowWebsite)
        Me.gbWebsiteList.Controls.Add(Me.cmdWebAllow)
        Me.gbWebsiteList.Controls.Add(Me.cmdRemoveAllowWebsite)
        Me.gbWebsiteList.Controls.Add(Me.Label4)
        Me.gbWebsiteList.Controls.Add(Me.lvBlockWebsite)
        Me.gbWebsiteList.Controls.Add(Me.cmdWebBlock)
        Me.gbWebsiteList.Controls.Add(Me.cmdRemoveBlockWebsite)
        Me.gbWebsiteList.Controls.Add(Me.cmdClosegbWebsiteList)
        Me.gbWebsiteList.Location = New System.Drawing.Point(7, -2)
        Me.gbWebsiteList.Name = "gbWebsiteList"
        Me.gbWebsiteList.Size = New System.Drawing.Size(621, 468)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Your own pages to block or not to block"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Allowed Website(s)"
        Me.lvAllowWebsite.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10})
        Me.lvAllowWebsite.FullRowSelect = True
        Me.lvAllowWebsite.GridLines = True
        Me.lvAllowWebsite.Location = New System.Drawing.Point(13, 68)
        Me.lvAllowWebsite.Name = "lvAllowWebsite"
        Me.lvAllowWebsite.Size = New System.Drawing.Size(285, 320)
        Me.lvAllowWebsite.View = System.Windows.Forms.View.Details
        Me.ColumnHeader10.Text = "Website Address"
        Me.ColumnHeader10.Width = 280
        Me.cmdWebAllow.Location = New System.Drawing.Point(13, 394)
        Me.cmdWebAllow.Name = "cmdWebAllow"
        Me.cmdWebAllow.Size = New System.Drawing.Size(86, 25)
        Me.cmdWebAllow.Text = "Add Website"
        Me.cmdRemoveAllowWebsite.Location = New System.Drawing.Point(105, 394)
        Me.cmdRemoveAllowWebsite.Name = "cmdRemoveAllowWebsite"
        Me.cmdRemoveAllowWebsite.Size = New System.Drawing.Size(86, 25)
        Me.cmdRemoveAllowWebsite.Text = "Remove"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(320, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Blocked Website(s)"
        Me.lvBlockWebsite.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvBlockWebsite.FullRowSelect = True
        Me.lvBlockWebsite.GridLines = True
        Me.lvBlockWebsite.Location = New System.Drawing.Point(320, 68)
        Me.lvBlockWebsite.Name = "lvBlockWebsite"
        Me.lvBlockWebsite.Size = New System.Drawing.Size(285, 320)
        Me.lvBlockWebsite.View = System.Windows.Forms.View.Details
        Me.ColumnHeader2.Text = "Website Address"
        Me.ColumnHeader2.Width = 280
        Me.cmdWebBlock.Location = New System.Drawing.Point(320, 394)
        Me.cmdWebBlock.Name = "cmdWebBlock"
        Me.cmdWebBlock.Size = New System.Drawing.Size(86, 25)
        Me.cmdWebBlock.Text = "Add Website"
        Me.cmdRemoveBlockWebsite.Location = New System.Drawing.Point(412, 394)
        Me.cmdRemoveBlockWebsite.Name = "cmdRemoveBlockWebsite"
        Me.cmdRemoveBlockWebsite.Size = New System.Drawing.Size(86, 25)
        Me.cmdRemoveBlockWebsite.Text = "Remove"
        Me.cmdClosegbWebsiteList.Location = New System.Drawing.Point(519, 432)
        Me.cmdClosegbWebsiteList.Name = "cmdClosegbWebsiteList"
        Me.cmdClosegbWebsiteList.Size = New System.Drawing.Size(86, 25)
        Me.cmdClosegbWebsiteList.Text = "Close"
        '
        'gbChat
        '
        Me.gbChat.Controls.Add(Me.Label42)
        Me.gbChat.Controls.Add(Me.Panel2)
        Me.gbChat.Controls.Add(Me.Panel18)
        Me.gbChat.Controls.Add(Me.Panel19)
        Me.gbChat.Controls.Add(Me.Panel17)
        Me.gbChat.Controls.Add(Me.Panel16)
        Me.gbChat.Controls.Add(Me.Panel15)
        Me.gbChat.Controls.Add(Me.Panel14)
        Me.gbChat.Controls.Add(Me.Panel13)
        Me.gbChat.Controls.Add(Me.Panel12)
        Me.gbChat.Controls.Add(Me.Panel1)
        Me.gbChat.Controls.Add(Me.cmdCloseChatGroup)
        Me.gbChat.Controls.Add(Me.ShapeContainer1)
        Me.gbChat.Location = New System.Drawing.Point(7, -2)
        Me.gbChat.Name = "gbChat"
        Me.gbChat.Size = New System.Drawing.Size(621, 468)
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(172, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Instant Messenger/Chat (YAHOO, MSN, GOOGLE TALK, AOL, ICQ, SKYPE)"
        Me.Panel2.Controls.Add(Me.rbChatBlockAll)
        Me.Panel2.Controls.Add(Me.rbChatMonitorAll)
        Me.Panel2.Controls.Add(Me.rbChatDoNothing)
        Me.Panel2.Location = New System.Drawing.Point(175, 70)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(284, 23)
        Me.rbChatBlockAll.AutoSize = True
        Me.rbChatBlockAll.Location = New System.Drawing.Point(3, 3)
        Me.rbChatBlockAll.Name = "rbChatBlockAll"
        Me.rbChatBlockAll.Size = New System.Drawing.Size(88, 17)
        Me.rbChatBlockAll.Text = "Block All"
        Me.rbChatMonitorAll.AutoSize = True
        Me.rbChatMonitorAll.Location = New System.Drawing.Point(95, 3)
        Me.rbChatMonitorAll.Name = "rbChatMonitorAll"
        Me.rbChatMonitorAll.Size = New System.Drawing.Size(88, 17)
        Me.rbChatMonitorAll.Text = "Monitor All"
        Me.rbChatDoNothing.AutoSize = True
        Me.rbChatDoNothing.Location = New System.Drawing.Point(190, 3)
        Me.rbChatDoNothing.Name = "rbChatDoNothing"
        Me.rbChatDoNothing.Size = New System.Drawing.Size(88, 17)
        Me.rbChatDoNothing.Text = "Do Nothing"
        Me.cmdCloseChatGroup.Location = New System.Drawing.Point(519, 432)
        Me.cmdCloseChatGroup.Name = "cmdCloseChatGroup"
        Me.cmdCloseChatGroup.Size = New System.Drawing.Size(86, 25)
        Me.cmdCloseChatGroup.Text = "Close"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.rbTrillianBlock)
        Me.Panel14.Controls.Add(Me.rbTrillainMonitor)
        Me.Panel14.Controls.Add(Me.rbTrillianNothing)
        Me.Panel14.Controls.Add(Me.Label46)
        Me.Panel14.Location = New System.Drawing.Point(175, 267)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(284, 23)
        Me.rbTrillianBlock.AutoSize = True
        Me.rbTrillianBlock.Location = New System.Drawing.Point(11, 4)
        Me.rbTrillianBlock.Name = "rbTrillianBlock"
        Me.rbTrillianBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbTrillainMonitor.AutoSize = True
        Me.rbTrillainMonitor.Location = New System.Drawing.Point(66, 4)
        Me.rbTrillainMonitor.Name = "rbTrillainMonitor"
        Me.rbTrillainMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbTrillianNothing.AutoSize = True
        Me.rbTrillianNothing.Location = New System.Drawing.Point(120, 4)
        Me.rbTrillianNothing.Name = "rbTrillianNothing"
        Me.rbTrillianNothing.Size = New System.Drawing.Size(14, 13)
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.rbYahooBlock)
        Me.Panel13.Controls.Add(Me.rbYahooMonitor)
        Me.Panel13.Controls.Add(Me.rbYahooNothing)
        Me.Panel13.Controls.Add(Me.Label45)
        Me.Panel13.Location = New System.Drawing.Point(175, 293)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(284, 23)
        Me.rbYahooBlock.AutoSize = True
        Me.rbYahooBlock.Location = New System.Drawing.Point(11, 4)
        Me.rbYahooBlock.Name = "rbYahooBlock"
        Me.rbYahooBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbYahooMonitor.AutoSize = True
        Me.rbYahooMonitor.Location = New System.Drawing.Point(66, 4)
        Me.rbYahooMonitor.Name = "rbYahooMonitor"
        Me.rbYahooMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbYahooNothing.AutoSize = True
        Me.rbYahooNothing.Location = New System.Drawing.Point(120, 4)
        Me.rbYahooNothing.Name = "rbYahooNothing"
        Me.rbYahooNothing.Size = New System.Drawing.Size(14, 13)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(171, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Yahoo Messenger"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.rbGoogleBlock)
        Me.Panel12.Controls.Add(Me.rbGoogleMonitor)
        Me.Panel12.Controls.Add(Me.rbGoogleNothing)
        Me.Panel12.Controls.Add(Me.Label37)
        Me.Panel12.Location = New System.Drawing.Point(175, 319)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(284, 23)
        Me.rbGoogleBlock.AutoSize = True
        Me.rbGoogleBlock.Location = New System.Drawing.Point(11, 4)
        Me.rbGoogleBlock.Name = "rbGoogleBlock"
        Me.rbGoogleBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbGoogleMonitor.AutoSize = True
        Me.rbGoogleMonitor.Location = New System.Drawing.Point(66, 4)
        Me.rbGoogleMonitor.Name = "rbGoogleMonitor"
        Me.rbGoogleMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbGoogleNothing.AutoSize = True
        Me.rbGoogleNothing.Location = New System.Drawing.Point(120, 4)
        Me.rbGoogleNothing.Name = "rbGoogleNothing"
        Me.rbGoogleNothing.Size = New System.Drawing.Size(14, 13)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(171, 5)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Google Talk"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbSkypeBlock)
        Me.Panel1.Controls.Add(Me.rbSkypeMonitor)
        Me.Panel1.Controls.Add(Me.rbSkypeNothing)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Location = New System.Drawing.Point(175, 345)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 23)
        Me.rbSkypeBlock.AutoSize = True
        Me.rbSkypeBlock.Location = New System.Drawing.Point(11, 4)
        Me.rbSkypeBlock.Name = "rbSkypeBlock"
        Me.rbSkypeBlock.Size = New System.Drawing.Size(14, 13)
        Me.rbSkypeMonitor.AutoSize = True
        Me.rbSkypeMonitor.Location = New System.Drawing.Point(66, 4)
        Me.rbSkypeMonitor.Name = "rbSkypeMonitor"
        Me.rbSkypeMonitor.Size = New System.Drawing.Size(14, 13)
        Me.rbSkypeNothing.AutoSize = True
        Me.rbSkypeNothing.Location = New System.Drawing.Point(120, 4)
        Me.rbSkypeNothing.Name = "rbSkypeNothing"
        Me.rbSkypeNothing.Size = New System.Drawing.Size(14, 13)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(171, 5)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Skype"
    End Sub
End Class
