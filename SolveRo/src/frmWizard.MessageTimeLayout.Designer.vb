Partial Class frmWizard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizard))
        Me.chkEnableScreenShot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableScreenShot.Location = New System.Drawing.Point(13, 126)
        Me.chkEnableScreenShot.Name = "chkEnableScreenShot"
        Me.chkEnableScreenShot.Size = New System.Drawing.Size(151, 19)
        Me.chkEnableScreenShot.TabIndex = 64
        Me.chkEnableScreenShot.Text = "Take 24/7 Screenshot(s)"
        Me.chkEnableScreenShot.UseVisualStyleBackColor = True
        '
        'gbMessage
        '
        Me.gbMessage.Controls.Add(Me.ghAupSettings)
        Me.gbMessage.Controls.Add(Me.ghMessageWarningSetting)
        Me.gbMessage.Controls.Add(Me.Label16)
        Me.gbMessage.Controls.Add(Me.chkAUP)
        Me.gbMessage.Location = New System.Drawing.Point(7, -2)
        Me.gbMessage.Name = "gbMessage"
        Me.gbMessage.Size = New System.Drawing.Size(621, 468)
        Me.gbMessage.TabIndex = 53
        Me.gbMessage.TabStop = False
        '
        'ghAupSettings
        '
        Me.ghAupSettings.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghAupSettingsButton})
        Me.ghAupSettings.HeaderVisibleSecondary = False
        Me.ghAupSettings.Location = New System.Drawing.Point(12, 41)
        Me.ghAupSettings.Name = "ghAupSettings"
        '
        'ghAupSettings.Panel
        '
        Me.ghAupSettings.Panel.Controls.Add(Me.lblAup2)
        Me.ghAupSettings.Panel.Controls.Add(Me.lblAup1)
        Me.ghAupSettings.Panel.Controls.Add(Me.txtAupNewMsg)
        Me.ghAupSettings.Panel.Controls.Add(Me.txtAupCuMsg)
        Me.ghAupSettings.Panel.Controls.Add(Me.Label44)
        Me.ghAupSettings.Panel.Controls.Add(Me.chkAUPStartup)
        Me.ghAupSettings.Panel.Controls.Add(Me.chkAUPBroOpen)
        Me.ghAupSettings.Size = New System.Drawing.Size(175, 22)
        Me.ghAupSettings.StateCommon.Back.Color1 = System.Drawing.Color.WhiteSmoke
        Me.ghAupSettings.StateCommon.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghAupSettings.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghAupSettings.TabIndex = 66
        Me.ghAupSettings.Text = "Advanced AUP Settings"
        Me.ghAupSettings.ValuesPrimary.Description = ""
        Me.ghAupSettings.ValuesPrimary.Heading = "Advanced AUP Settings"
        Me.ghAupSettings.ValuesPrimary.Image = Nothing
        Me.ghAupSettings.ValuesSecondary.Description = ""
        Me.ghAupSettings.ValuesSecondary.Heading = "Description"
        Me.ghAupSettings.ValuesSecondary.Image = Nothing
        '
        'ghAupSettingsButton
        '
        Me.ghAupSettingsButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ghAupSettingsButton.ExtraText = ""
        Me.ghAupSettingsButton.Image = Nothing
        Me.ghAupSettingsButton.Text = ""
        Me.ghAupSettingsButton.ToolTipImage = Nothing
        Me.ghAupSettingsButton.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ghAupSettingsButton.UniqueName = "9829D5F27BC148CD9829D5F27BC148CD"
        '
        'lblAup2
        '
        Me.lblAup2.AutoSize = True
        Me.lblAup2.Location = New System.Drawing.Point(8, 223)
        Me.lblAup2.Name = "lblAup2"
        Me.lblAup2.Size = New System.Drawing.Size(102, 13)
        Me.lblAup2.TabIndex = 66
        Me.lblAup2.Text = "New AUP Message"
        '
        'lblAup1
        '
        Me.lblAup1.AutoSize = True
        Me.lblAup1.Location = New System.Drawing.Point(6, 145)
        Me.lblAup1.Name = "lblAup1"
        Me.lblAup1.Size = New System.Drawing.Size(118, 13)
        Me.lblAup1.TabIndex = 65
        Me.lblAup1.Text = "Current AUP Message"
        '
        'txtAupNewMsg
        '
        Me.txtAupNewMsg.Location = New System.Drawing.Point(24, 240)
        Me.txtAupNewMsg.Multiline = True
        Me.txtAupNewMsg.Name = "txtAupNewMsg"
        Me.txtAupNewMsg.Size = New System.Drawing.Size(435, 53)
        Me.txtAupNewMsg.TabIndex = 64
        '
        'txtAupCuMsg
        '
        Me.txtAupCuMsg.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtAupCuMsg.Enabled = False
        Me.txtAupCuMsg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAupCuMsg.Location = New System.Drawing.Point(24, 161)
        Me.txtAupCuMsg.Multiline = True
        Me.txtAupCuMsg.Name = "txtAupCuMsg"
        Me.txtAupCuMsg.ReadOnly = True
        Me.txtAupCuMsg.Size = New System.Drawing.Size(435, 53)
        Me.txtAupCuMsg.TabIndex = 63
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(5, 4)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(454, 89)
        Me.Label44.TabIndex = 62
        Me.Label44.Text = resources.GetString("Label44.Text")
        '
        'chkAUPStartup
        '
        Me.chkAUPStartup.AutoSize = True
        Me.chkAUPStartup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAUPStartup.Location = New System.Drawing.Point(10, 97)
        Me.chkAUPStartup.Name = "chkAUPStartup"
        Me.chkAUPStartup.Size = New System.Drawing.Size(147, 19)
        Me.chkAUPStartup.TabIndex = 61
        Me.chkAUPStartup.Text = "Display AUP at Startup."
        Me.chkAUPStartup.UseVisualStyleBackColor = True
        '
        'chkAUPBroOpen
        '
        Me.chkAUPBroOpen.AutoSize = True
        Me.chkAUPBroOpen.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAUPBroOpen.Location = New System.Drawing.Point(10, 119)
        Me.chkAUPBroOpen.Name = "chkAUPBroOpen"
        Me.chkAUPBroOpen.Size = New System.Drawing.Size(233, 19)
        Me.chkAUPBroOpen.TabIndex = 60
        Me.chkAUPBroOpen.Text = "Display AUP when a browser is opened."
        Me.chkAUPBroOpen.UseVisualStyleBackColor = True
        '
        'ghMessageWarningSetting
        '
        Me.ghMessageWarningSetting.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghMessageWarningSettingButton})
        Me.ghMessageWarningSetting.HeaderVisibleSecondary = False
        Me.ghMessageWarningSetting.Location = New System.Drawing.Point(14, 93)
        Me.ghMessageWarningSetting.Name = "ghMessageWarningSetting"
        '
        'ghMessageWarningSetting.Panel
        '
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.cmdPreview)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.tlpAup)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.lblAupMess)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.chkPlayMediaBlock)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.cmdPlay)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.Label52)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.Label51)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.Label50)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.txtParentMess)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.chkPlayWebPageBlock)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.chkPlayProgramBlock)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.chkPlayChatBlock)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.chkPlayGameBlock)
        Me.ghMessageWarningSetting.Panel.Controls.Add(Me.chkPlayP2PBlock)
        Me.ghMessageWarningSetting.Size = New System.Drawing.Size(582, 367)
        Me.ghMessageWarningSetting.StateCommon.Back.Color1 = System.Drawing.Color.WhiteSmoke
        Me.ghMessageWarningSetting.StateCommon.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghMessageWarningSetting.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghMessageWarningSetting.TabIndex = 68
        Me.ghMessageWarningSetting.Text = "Custom Message Settings"
        Me.ghMessageWarningSetting.ValuesPrimary.Description = ""
        Me.ghMessageWarningSetting.ValuesPrimary.Heading = "Custom Message Settings"
        Me.ghMessageWarningSetting.ValuesPrimary.Image = Nothing
        Me.ghMessageWarningSetting.ValuesSecondary.Description = ""
        Me.ghMessageWarningSetting.ValuesSecondary.Heading = "Description"
        Me.ghMessageWarningSetting.ValuesSecondary.Image = Nothing
        '
        'ghMessageWarningSettingButton
        '
        Me.ghMessageWarningSettingButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ghMessageWarningSettingButton.ExtraText = ""
        Me.ghMessageWarningSettingButton.Image = Nothing
        Me.ghMessageWarningSettingButton.Text = ""
        Me.ghMessageWarningSettingButton.ToolTipImage = Nothing
        Me.ghMessageWarningSettingButton.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ghMessageWarningSettingButton.UniqueName = "9829D5F27BC148CD9829D5F27BC148CD"
        '
        'cmdPreview
        '
        Me.cmdPreview.BackgroundImage = CType(resources.GetObject("cmdPreview.BackgroundImage"), System.Drawing.Image)
        Me.cmdPreview.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPreview.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreview.ForeColor = System.Drawing.Color.White
        Me.cmdPreview.Location = New System.Drawing.Point(241, 115)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(114, 24)
        Me.cmdPreview.TabIndex = 77
        Me.cmdPreview.Text = "Preview Message"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'tlpAup
        '
        Me.tlpAup.ColumnCount = 1
        Me.tlpAup.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpAup.Controls.Add(Me.rbBlock_Mess_Nothing, 0, 2)
        Me.tlpAup.Controls.Add(Me.rbBlock_Mess_You, 0, 1)
        Me.tlpAup.Controls.Add(Me.rbBlock_Mess_RS, 0, 0)
        Me.tlpAup.Location = New System.Drawing.Point(21, 115)
        Me.tlpAup.Name = "tlpAup"
        Me.tlpAup.RowCount = 3
        Me.tlpAup.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpAup.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpAup.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpAup.Size = New System.Drawing.Size(211, 75)
        Me.tlpAup.TabIndex = 76
        '
        'rbBlock_Mess_Nothing
        '
        Me.rbBlock_Mess_Nothing.AutoSize = True
        Me.rbBlock_Mess_Nothing.Location = New System.Drawing.Point(3, 47)
        Me.rbBlock_Mess_Nothing.Name = "rbBlock_Mess_Nothing"
        Me.rbBlock_Mess_Nothing.Size = New System.Drawing.Size(68, 17)
        Me.rbBlock_Mess_Nothing.TabIndex = 56
        Me.rbBlock_Mess_Nothing.Text = "Nothing"
        Me.rbBlock_Mess_Nothing.UseVisualStyleBackColor = True
        '
        'rbBlock_Mess_You
        '
        Me.rbBlock_Mess_You.AutoSize = True
        Me.rbBlock_Mess_You.Location = New System.Drawing.Point(3, 25)
        Me.rbBlock_Mess_You.Name = "rbBlock_Mess_You"
        Me.rbBlock_Mess_You.Size = New System.Drawing.Size(144, 16)
        Me.rbBlock_Mess_You.TabIndex = 55
        Me.rbBlock_Mess_You.Text = "You are not allow to....."
        Me.rbBlock_Mess_You.UseVisualStyleBackColor = True
        '
        'rbBlock_Mess_RS
        '
        Me.rbBlock_Mess_RS.AutoSize = True
        Me.rbBlock_Mess_RS.Checked = True
        Me.rbBlock_Mess_RS.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Mess_RS.Name = "rbBlock_Mess_RS"
        Me.rbBlock_Mess_RS.Size = New System.Drawing.Size(188, 16)
        Me.rbBlock_Mess_RS.TabIndex = 54
        Me.rbBlock_Mess_RS.TabStop = True
        Me.rbBlock_Mess_RS.Text = "Blocked by Responsible Surfing"
        Me.rbBlock_Mess_RS.UseVisualStyleBackColor = True
        '
        'lblAupMess
        '
        Me.lblAupMess.AutoSize = True
        Me.lblAupMess.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAupMess.Location = New System.Drawing.Point(18, 95)
        Me.lblAupMess.Name = "lblAupMess"
        Me.lblAupMess.Size = New System.Drawing.Size(511, 17)
        Me.lblAupMess.TabIndex = 75
        Me.lblAupMess.Text = "How to you want to show blocking message (both applications and websites blocking)" & _
            ""
        '
        'chkPlayMediaBlock
        '
        Me.chkPlayMediaBlock.AutoSize = True
        Me.chkPlayMediaBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlayMediaBlock.Location = New System.Drawing.Point(22, 321)
        Me.chkPlayMediaBlock.Name = "chkPlayMediaBlock"
        Me.chkPlayMediaBlock.Size = New System.Drawing.Size(227, 19)
        Me.chkPlayMediaBlock.TabIndex = 74
        Me.chkPlayMediaBlock.Text = "When Media Player Application block."
        Me.chkPlayMediaBlock.UseVisualStyleBackColor = True
        '
        'cmdPlay
        '
        Me.cmdPlay.BackgroundImage = CType(resources.GetObject("cmdPlay.BackgroundImage"), System.Drawing.Image)
        Me.cmdPlay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPlay.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlay.ForeColor = System.Drawing.Color.White
        Me.cmdPlay.Location = New System.Drawing.Point(184, 202)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(74, 24)
        Me.cmdPlay.TabIndex = 73
        Me.cmdPlay.Text = "Play Sound"
        Me.cmdPlay.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(7, 204)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(174, 17)
        Me.Label52.TabIndex = 72
        Me.Label52.Text = "Warning Message (in Audio)"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(7, 4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(164, 17)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "Warning Message (in Text)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(15, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(538, 13)
        Me.Label50.TabIndex = 70
        Me.Label50.Text = "Users will see this message when User try to open Block Website from Administrato" & _
            "r Block Website List."
        '
        'txtParentMess
        '
        Me.txtParentMess.Location = New System.Drawing.Point(18, 39)
        Me.txtParentMess.Multiline = True
        Me.txtParentMess.Name = "txtParentMess"
        Me.txtParentMess.Size = New System.Drawing.Size(530, 53)
        Me.txtParentMess.TabIndex = 69
        '
        'chkPlayWebPageBlock
        '
        Me.chkPlayWebPageBlock.AutoSize = True
        Me.chkPlayWebPageBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlayWebPageBlock.Location = New System.Drawing.Point(22, 226)
        Me.chkPlayWebPageBlock.Name = "chkPlayWebPageBlock"
        Me.chkPlayWebPageBlock.Size = New System.Drawing.Size(137, 19)
        Me.chkPlayWebPageBlock.TabIndex = 68
        Me.chkPlayWebPageBlock.Text = "When Website block."
        Me.chkPlayWebPageBlock.UseVisualStyleBackColor = True
        '
        'chkPlayProgramBlock
        '
        Me.chkPlayProgramBlock.AutoSize = True
        Me.chkPlayProgramBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlayProgramBlock.Location = New System.Drawing.Point(22, 245)
        Me.chkPlayProgramBlock.Name = "chkPlayProgramBlock"
        Me.chkPlayProgramBlock.Size = New System.Drawing.Size(154, 19)
        Me.chkPlayProgramBlock.TabIndex = 67
        Me.chkPlayProgramBlock.Text = "When Program(s) block."
        Me.chkPlayProgramBlock.UseVisualStyleBackColor = True
        '
        'chkPlayChatBlock
        '
        Me.chkPlayChatBlock.AutoSize = True
        Me.chkPlayChatBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlayChatBlock.Location = New System.Drawing.Point(22, 264)
        Me.chkPlayChatBlock.Name = "chkPlayChatBlock"
        Me.chkPlayChatBlock.Size = New System.Drawing.Size(184, 19)
        Me.chkPlayChatBlock.TabIndex = 66
        Me.chkPlayChatBlock.Text = "When Chat Application block."
        Me.chkPlayChatBlock.UseVisualStyleBackColor = True
        '
        'chkPlayGameBlock
        '
        Me.chkPlayGameBlock.AutoSize = True
        Me.chkPlayGameBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlayGameBlock.Location = New System.Drawing.Point(22, 302)
        Me.chkPlayGameBlock.Name = "chkPlayGameBlock"
        Me.chkPlayGameBlock.Size = New System.Drawing.Size(190, 19)
        Me.chkPlayGameBlock.TabIndex = 65
        Me.chkPlayGameBlock.Text = "When Game Application block."
        Me.chkPlayGameBlock.UseVisualStyleBackColor = True
        '
        'chkPlayP2PBlock
        '
        Me.chkPlayP2PBlock.AutoSize = True
        Me.chkPlayP2PBlock.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlayP2PBlock.Location = New System.Drawing.Point(22, 283)
        Me.chkPlayP2PBlock.Name = "chkPlayP2PBlock"
        Me.chkPlayP2PBlock.Size = New System.Drawing.Size(179, 19)
        Me.chkPlayP2PBlock.TabIndex = 64
        Me.chkPlayP2PBlock.Text = "When P2P Application block."
        Me.chkPlayP2PBlock.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 74)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 15)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Warning Message"
        '
        'chkAUP
        '
        Me.chkAUP.AutoSize = True
        Me.chkAUP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAUP.Location = New System.Drawing.Point(12, 19)
        Me.chkAUP.Name = "chkAUP"
        Me.chkAUP.Size = New System.Drawing.Size(452, 19)
        Me.chkAUP.TabIndex = 55
        Me.chkAUP.Text = "User(s) of this computer must agree with my stated Acceptable Use Policy (AUP)."
        Me.chkAUP.UseVisualStyleBackColor = True
        '
        'gbTimeManagement
        '
        Me.gbTimeManagement.Controls.Add(Me.ghTime)
        Me.gbTimeManagement.Controls.Add(Me.lblTime2)
        Me.gbTimeManagement.Controls.Add(Me.nudTimeReminder)
        Me.gbTimeManagement.Controls.Add(Me.nudMaxAllowMonth)
        Me.gbTimeManagement.Controls.Add(Me.nudMaxAllowWEEK)
        Me.gbTimeManagement.Controls.Add(Me.chkRemainTimeReminder)
        Me.gbTimeManagement.Controls.Add(Me.chkMaxAllowMonth)
        Me.gbTimeManagement.Controls.Add(Me.chkMaxAllowWeek)
        Me.gbTimeManagement.Controls.Add(Me.dtShutDownTimeTo)
        Me.gbTimeManagement.Controls.Add(Me.dtShutDownTimeFrom)
        Me.gbTimeManagement.Controls.Add(Me.chkShutDown)
        Me.gbTimeManagement.Controls.Add(Me.chkEnableTime)
        Me.gbTimeManagement.Controls.Add(Me.List2)
        Me.gbTimeManagement.Location = New System.Drawing.Point(7, -2)
        Me.gbTimeManagement.Name = "gbTimeManagement"
        Me.gbTimeManagement.Size = New System.Drawing.Size(621, 468)
        Me.gbTimeManagement.TabIndex = 7
        Me.gbTimeManagement.TabStop = False
        Me.gbTimeManagement.Tag = "13"
        '
        'ghTime
        '
        Me.ghTime.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ghTimeButton})
        Me.ghTime.HeaderVisibleSecondary = False
        Me.ghTime.Location = New System.Drawing.Point(15, 69)
        Me.ghTime.Name = "ghTime"
        '
        'ghTime.Panel
        '
        Me.ghTime.Panel.Controls.Add(Me.lblTime1)
        Me.ghTime.Panel.Controls.Add(Me.Label33)
        Me.ghTime.Panel.Controls.Add(Me.cmdTimeAllow)
        Me.ghTime.Panel.Controls.Add(Me.cmdTimeBlock)
        Me.ghTime.Panel.Controls.Add(Me.gbTimeManagementChield)
        Me.ghTime.Size = New System.Drawing.Size(165, 22)
        Me.ghTime.StateCommon.Back.Color1 = System.Drawing.Color.WhiteSmoke
        Me.ghTime.StateCommon.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghTime.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ghTime.TabIndex = 64
        Me.ghTime.Text = "Advanced Time Settings"
        Me.ghTime.ValuesPrimary.Description = ""
        Me.ghTime.ValuesPrimary.Heading = "Advanced Time Settings"
        Me.ghTime.ValuesPrimary.Image = Nothing
        Me.ghTime.ValuesSecondary.Description = ""
        Me.ghTime.ValuesSecondary.Heading = "Description"
        Me.ghTime.ValuesSecondary.Image = Nothing
        '
        'ghTimeButton
        '
        Me.ghTimeButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ghTimeButton.ExtraText = ""
        Me.ghTimeButton.Image = Nothing
        Me.ghTimeButton.Text = ""
        Me.ghTimeButton.ToolTipImage = Nothing
        Me.ghTimeButton.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ghTimeButton.UniqueName = "9829D5F27BC148CD9829D5F27BC148CD"
        '
        'lblTime1
        '
        Me.lblTime1.AutoSize = True
        Me.lblTime1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime1.Location = New System.Drawing.Point(69, 228)
        Me.lblTime1.Name = "lblTime1"
        Me.lblTime1.Size = New System.Drawing.Size(414, 15)
        Me.lblTime1.TabIndex = 32
        Me.lblTime1.Text = "Click or drag on Hours for which you want to Block and Allow Internet usage."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(7, 204)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(171, 15)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Note: Block all internet activity."
        '
        'cmdTimeAllow
        '
        Me.cmdTimeAllow.BackColor = System.Drawing.Color.YellowGreen
        Me.cmdTimeAllow.BackgroundImage = My.Resources.Resources.Green
        Me.cmdTimeAllow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTimeAllow.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTimeAllow.ForeColor = System.Drawing.Color.White
        Me.cmdTimeAllow.Location = New System.Drawing.Point(341, 201)
        Me.cmdTimeAllow.Name = "cmdTimeAllow"
        Me.cmdTimeAllow.Size = New System.Drawing.Size(100, 24)
        Me.cmdTimeAllow.TabIndex = 5
        Me.cmdTimeAllow.Text = "Allow All Time"
        Me.cmdTimeAllow.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdTimeAllow.UseVisualStyleBackColor = False
        '
        'cmdTimeBlock
        '
        Me.cmdTimeBlock.BackColor = System.Drawing.Color.OrangeRed
        Me.cmdTimeBlock.BackgroundImage = CType(resources.GetObject("cmdTimeBlock.BackgroundImage"), System.Drawing.Image)
        Me.cmdTimeBlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTimeBlock.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTimeBlock.ForeColor = System.Drawing.Color.White
        Me.cmdTimeBlock.Location = New System.Drawing.Point(448, 201)
        Me.cmdTimeBlock.Name = "cmdTimeBlock"
        Me.cmdTimeBlock.Size = New System.Drawing.Size(100, 24)
        Me.cmdTimeBlock.TabIndex = 6
        Me.cmdTimeBlock.Text = "Block All Time"
        Me.cmdTimeBlock.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdTimeBlock.UseVisualStyleBackColor = False
        '
        'gbTimeManagementChield
        '
        Me.gbTimeManagementChield.Controls.Add(Me.Label25)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY7)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY6)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY5)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY4)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY3)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY2)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY1)
        Me.gbTimeManagementChield.Controls.Add(Me.msTimeGrid)
        Me.gbTimeManagementChield.Location = New System.Drawing.Point(6, -1)
        Me.gbTimeManagementChield.Name = "gbTimeManagementChield"
        Me.gbTimeManagementChield.Size = New System.Drawing.Size(547, 198)
        Me.gbTimeManagementChield.TabIndex = 22
        Me.gbTimeManagementChield.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(3, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 15)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Daily Limit"
        '
        'nudMaxAllowDAY7
        '
        Me.nudMaxAllowDAY7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY7.Location = New System.Drawing.Point(6, 169)
        Me.nudMaxAllowDAY7.Name = "nudMaxAllowDAY7"
        Me.nudMaxAllowDAY7.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY7.TabIndex = 7
        Me.nudMaxAllowDAY7.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'nudMaxAllowDAY6
        '
        Me.nudMaxAllowDAY6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY6.Location = New System.Drawing.Point(6, 146)
        Me.nudMaxAllowDAY6.Name = "nudMaxAllowDAY6"
        Me.nudMaxAllowDAY6.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY6.TabIndex = 6
        Me.nudMaxAllowDAY6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY5
        '
        Me.nudMaxAllowDAY5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY5.Location = New System.Drawing.Point(6, 123)
        Me.nudMaxAllowDAY5.Name = "nudMaxAllowDAY5"
        Me.nudMaxAllowDAY5.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY5.TabIndex = 5
        Me.nudMaxAllowDAY5.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY4
        '
        Me.nudMaxAllowDAY4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY4.Location = New System.Drawing.Point(6, 100)
        Me.nudMaxAllowDAY4.Name = "nudMaxAllowDAY4"
        Me.nudMaxAllowDAY4.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY4.TabIndex = 4
        Me.nudMaxAllowDAY4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY3
        '
        Me.nudMaxAllowDAY3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY3.Location = New System.Drawing.Point(6, 77)
        Me.nudMaxAllowDAY3.Name = "nudMaxAllowDAY3"
        Me.nudMaxAllowDAY3.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY3.TabIndex = 3
        Me.nudMaxAllowDAY3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY2
        '
        Me.nudMaxAllowDAY2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY2.Location = New System.Drawing.Point(6, 54)
        Me.nudMaxAllowDAY2.Name = "nudMaxAllowDAY2"
        Me.nudMaxAllowDAY2.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY2.TabIndex = 2
        Me.nudMaxAllowDAY2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY1
        '
        Me.nudMaxAllowDAY1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY1.Location = New System.Drawing.Point(6, 31)
        Me.nudMaxAllowDAY1.Name = "nudMaxAllowDAY1"
        Me.nudMaxAllowDAY1.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY1.TabIndex = 1
        Me.nudMaxAllowDAY1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'msTimeGrid
        '
        Me.msTimeGrid.Location = New System.Drawing.Point(46, 17)
        Me.msTimeGrid.Name = "msTimeGrid"
        Me.msTimeGrid.OcxState = CType(resources.GetObject("msTimeGrid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.msTimeGrid.Size = New System.Drawing.Size(495, 178)
        Me.msTimeGrid.TabIndex = 0
        '
        'lblTime2
        '
        Me.lblTime2.AutoSize = True
        Me.lblTime2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime2.Location = New System.Drawing.Point(165, 144)
        Me.lblTime2.Name = "lblTime2"
        Me.lblTime2.Size = New System.Drawing.Size(225, 15)
        Me.lblTime2.TabIndex = 29
        Me.lblTime2.Text = "minutes prior to blocking internet access."
        '
        'nudTimeReminder
        '
        Me.nudTimeReminder.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTimeReminder.Location = New System.Drawing.Point(128, 142)
        Me.nudTimeReminder.Name = "nudTimeReminder"
        Me.nudTimeReminder.Size = New System.Drawing.Size(35, 22)
        Me.nudTimeReminder.TabIndex = 28
        Me.nudTimeReminder.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'nudMaxAllowMonth
        '
        Me.nudMaxAllowMonth.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowMonth.Location = New System.Drawing.Point(395, 121)
        Me.nudMaxAllowMonth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudMaxAllowMonth.Name = "nudMaxAllowMonth"
        Me.nudMaxAllowMonth.Size = New System.Drawing.Size(46, 22)
        Me.nudMaxAllowMonth.TabIndex = 27
        Me.nudMaxAllowMonth.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudMaxAllowWEEK
        '
        Me.nudMaxAllowWEEK.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowWEEK.Location = New System.Drawing.Point(395, 98)
        Me.nudMaxAllowWEEK.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nudMaxAllowWEEK.Name = "nudMaxAllowWEEK"
        Me.nudMaxAllowWEEK.Size = New System.Drawing.Size(46, 22)
        Me.nudMaxAllowWEEK.TabIndex = 26
        Me.nudMaxAllowWEEK.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'chkRemainTimeReminder
        '
        Me.chkRemainTimeReminder.AutoSize = True
        Me.chkRemainTimeReminder.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRemainTimeReminder.Location = New System.Drawing.Point(15, 143)
        Me.chkRemainTimeReminder.Name = "chkRemainTimeReminder"
        Me.chkRemainTimeReminder.Size = New System.Drawing.Size(112, 19)
        Me.chkRemainTimeReminder.TabIndex = 25
        Me.chkRemainTimeReminder.Text = "Remind the user"
        Me.chkRemainTimeReminder.UseVisualStyleBackColor = True
        '
        'chkMaxAllowMonth
        '
        Me.chkMaxAllowMonth.AutoSize = True
        Me.chkMaxAllowMonth.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMaxAllowMonth.Location = New System.Drawing.Point(15, 122)
        Me.chkMaxAllowMonth.Name = "chkMaxAllowMonth"
        Me.chkMaxAllowMonth.Size = New System.Drawing.Size(372, 19)
        Me.chkMaxAllowMonth.TabIndex = 24
        Me.chkMaxAllowMonth.Text = "Maximum allowable time for internet access per Month (in hours)"
        Me.chkMaxAllowMonth.UseVisualStyleBackColor = True
        '
        'chkMaxAllowWeek
        '
        Me.chkMaxAllowWeek.AutoSize = True
        Me.chkMaxAllowWeek.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMaxAllowWeek.Location = New System.Drawing.Point(15, 101)
        Me.chkMaxAllowWeek.Name = "chkMaxAllowWeek"
        Me.chkMaxAllowWeek.Size = New System.Drawing.Size(365, 19)
        Me.chkMaxAllowWeek.TabIndex = 23
        Me.chkMaxAllowWeek.Text = "Maximum allowable time for internet access per Week (in hours)"
        Me.chkMaxAllowWeek.UseVisualStyleBackColor = True
        '
        'dtShutDownTimeTo
        '
        Me.dtShutDownTimeTo.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtShutDownTimeTo.Location = New System.Drawing.Point(332, 22)
        Me.dtShutDownTimeTo.Name = "dtShutDownTimeTo"
        Me.dtShutDownTimeTo.ShowUpDown = True
        Me.dtShutDownTimeTo.Size = New System.Drawing.Size(88, 22)
        Me.dtShutDownTimeTo.TabIndex = 20
        '
        'dtShutDownTimeFrom
        '
        Me.dtShutDownTimeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtShutDownTimeFrom.Location = New System.Drawing.Point(212, 22)
        Me.dtShutDownTimeFrom.Name = "dtShutDownTimeFrom"
        Me.dtShutDownTimeFrom.ShowUpDown = True
        Me.dtShutDownTimeFrom.Size = New System.Drawing.Size(88, 22)
        Me.dtShutDownTimeFrom.TabIndex = 19
        '
        'chkShutDown
        '
        Me.chkShutDown.AutoSize = True
        Me.chkShutDown.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShutDown.Location = New System.Drawing.Point(16, 23)
        Me.chkShutDown.Name = "chkShutDown"
        Me.chkShutDown.Size = New System.Drawing.Size(317, 19)
        Me.chkShutDown.TabIndex = 18
        Me.chkShutDown.Text = "System ""SHUT DOWN""  between                                 and"
        Me.chkShutDown.UseVisualStyleBackColor = True
        '
        'chkEnableTime
        '
        Me.chkEnableTime.AutoSize = True
        Me.chkEnableTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableTime.Location = New System.Drawing.Point(15, 47)
        Me.chkEnableTime.Name = "chkEnableTime"
        Me.chkEnableTime.Size = New System.Drawing.Size(165, 19)
        Me.chkEnableTime.TabIndex = 10
        Me.chkEnableTime.Text = "Enable Time Management"
        Me.chkEnableTime.UseVisualStyleBackColor = True
        '
        'List2
        '
        Me.List2.FormattingEnabled = True
        Me.List2.Location = New System.Drawing.Point(490, 31)
        Me.List2.Name = "List2"
        Me.List2.Size = New System.Drawing.Size(33, 17)
        Me.List2.TabIndex = 30
        Me.List2.Visible = False
        '
        'gbSummary
        '
        Me.gbSummary.BackColor = System.Drawing.Color.Transparent
        Me.gbSummary.Controls.Add(Me.lblKeyStrokeVal)
        Me.gbSummary.Controls.Add(Me.lblClipboardVal)
        Me.gbSummary.Controls.Add(Me.lblPrinterVal)
        Me.gbSummary.Controls.Add(Me.lblProgramRecodingVal)
        Me.gbSummary.Controls.Add(Me.lblFileVal)
        Me.gbSummary.Controls.Add(Me.lblTimeVal)
        Me.gbSummary.Controls.Add(Me.lblFolderRestrictVal)
        Me.gbSummary.Controls.Add(Me.lblEmailSendReciVal)
        Me.gbSummary.Controls.Add(Me.lblWebMailVal)
        Me.gbSummary.Controls.Add(Me.lblCreditCardVal)
        Me.gbSummary.Controls.Add(Me.lblGamblingVal)
        Me.gbSummary.Controls.Add(Me.lblKeyStroke)
        Me.gbSummary.Controls.Add(Me.lblClipboard)
        Me.gbSummary.Controls.Add(Me.lblPrinter)
        Me.gbSummary.Controls.Add(Me.lblProgramRecoding)
        Me.gbSummary.Controls.Add(Me.lblFile)
        Me.gbSummary.Controls.Add(Me.lblTime)
        Me.gbSummary.Controls.Add(Me.lblFolderRestrict)
        Me.gbSummary.Controls.Add(Me.lblEmailSendReci)
        Me.gbSummary.Controls.Add(Me.lblWebMail)
        Me.gbSummary.Controls.Add(Me.lblCreditCard)
        Me.gbSummary.Controls.Add(Me.lblGambling)
        Me.gbSummary.Controls.Add(Me.lblMediaBlockingVal)
        Me.gbSummary.Controls.Add(Me.lblImageBlockVal)
        Me.gbSummary.Controls.Add(Me.lblP2PBlockingVal)
        Me.gbSummary.Controls.Add(Me.lblGameBlockingVal)
        Me.gbSummary.Controls.Add(Me.lblWatchWebSiteVal)
        Me.gbSummary.Controls.Add(Me.lblPrivacyVal)
        Me.gbSummary.Controls.Add(Me.lblDynamicVal)
        Me.gbSummary.Controls.Add(Me.lblPopupVal)
        Me.gbSummary.Controls.Add(Me.lblEmailBlockVal)
        Me.gbSummary.Controls.Add(Me.lblGameVal)
        Me.gbSummary.Controls.Add(Me.lblBlockRemoteVal)
        Me.gbSummary.Controls.Add(Me.lblAllowRemoteVal)
        Me.gbSummary.Controls.Add(Me.lblMediaBlocking)
        Me.gbSummary.Controls.Add(Me.lblImageBlock)
        Me.gbSummary.Controls.Add(Me.lblP2PBlocking)
        Me.gbSummary.Controls.Add(Me.lblGameBlocking)
        Me.gbSummary.Controls.Add(Me.lblWatchWebSite)
        Me.gbSummary.Controls.Add(Me.lblPrivacyMana)
        Me.gbSummary.Controls.Add(Me.lblDynamic)
        Me.gbSummary.Controls.Add(Me.lblPopup)
        Me.gbSummary.Controls.Add(Me.lblEmailBlock)
        Me.gbSummary.Controls.Add(Me.lblGame)
        Me.gbSummary.Controls.Add(Me.lblBlockRemote)
        Me.gbSummary.Controls.Add(Me.lblAllowRemote)
        Me.gbSummary.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.gbSummary.Location = New System.Drawing.Point(7, -2)
        Me.gbSummary.Name = "gbSummary"
        Me.gbSummary.Size = New System.Drawing.Size(621, 468)
        Me.gbSummary.TabIndex = 50
        Me.gbSummary.TabStop = False
        '
        'lblKeyStrokeVal
        '
        Me.lblKeyStrokeVal.BackColor = System.Drawing.Color.Transparent
        Me.lblKeyStrokeVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKeyStrokeVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyStrokeVal.ForeColor = System.Drawing.Color.White
        Me.lblKeyStrokeVal.Image = CType(resources.GetObject("lblKeyStrokeVal.Image"), System.Drawing.Image)
        Me.lblKeyStrokeVal.Location = New System.Drawing.Point(336, 276)
        Me.lblKeyStrokeVal.Name = "lblKeyStrokeVal"
        Me.lblKeyStrokeVal.Size = New System.Drawing.Size(38, 21)
        Me.lblKeyStrokeVal.TabIndex = 179
        Me.lblKeyStrokeVal.Text = "OFF"
        Me.lblKeyStrokeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClipboardVal
        '
        Me.lblClipboardVal.BackColor = System.Drawing.Color.Transparent
        Me.lblClipboardVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClipboardVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClipboardVal.ForeColor = System.Drawing.Color.White
        Me.lblClipboardVal.Image = CType(resources.GetObject("lblClipboardVal.Image"), System.Drawing.Image)
        Me.lblClipboardVal.Location = New System.Drawing.Point(336, 243)
        Me.lblClipboardVal.Name = "lblClipboardVal"
        Me.lblClipboardVal.Size = New System.Drawing.Size(38, 21)
        Me.lblClipboardVal.TabIndex = 178
        Me.lblClipboardVal.Text = "OFF"
        Me.lblClipboardVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrinterVal
        '
        Me.lblPrinterVal.BackColor = System.Drawing.Color.Transparent
        Me.lblPrinterVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrinterVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrinterVal.ForeColor = System.Drawing.Color.White
        Me.lblPrinterVal.Image = CType(resources.GetObject("lblPrinterVal.Image"), System.Drawing.Image)
        Me.lblPrinterVal.Location = New System.Drawing.Point(336, 210)
        Me.lblPrinterVal.Name = "lblPrinterVal"
        Me.lblPrinterVal.Size = New System.Drawing.Size(38, 21)
        Me.lblPrinterVal.TabIndex = 177
        Me.lblPrinterVal.Text = "OFF"
        Me.lblPrinterVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProgramRecodingVal
        '
        Me.lblProgramRecodingVal.BackColor = System.Drawing.Color.Transparent
        Me.lblProgramRecodingVal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblProgramRecodingVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramRecodingVal.ForeColor = System.Drawing.Color.White
        Me.lblProgramRecodingVal.Image = CType(resources.GetObject("lblProgramRecodingVal.Image"), System.Drawing.Image)
        Me.lblProgramRecodingVal.Location = New System.Drawing.Point(336, 78)
        Me.lblProgramRecodingVal.Name = "lblProgramRecodingVal"
        Me.lblProgramRecodingVal.Size = New System.Drawing.Size(38, 21)
        Me.lblProgramRecodingVal.TabIndex = 176
        Me.lblProgramRecodingVal.Text = "OFF"
        Me.lblProgramRecodingVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFileVal
        '
        Me.lblFileVal.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
