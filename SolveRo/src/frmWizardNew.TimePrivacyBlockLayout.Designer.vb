Partial Class frmWizardNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizardNew))
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(198, 21)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Internet Time Management"
        '
        'List2
        '
        Me.List2.FormattingEnabled = True
        Me.List2.Location = New System.Drawing.Point(540, 18)
        Me.List2.Name = "List2"
        Me.List2.Size = New System.Drawing.Size(33, 17)
        Me.List2.TabIndex = 30
        Me.List2.Visible = False
        '
        'gbTimeManagementChield
        '
        Me.gbTimeManagementChield.Controls.Add(Me.TableLayoutPanel24)
        Me.gbTimeManagementChield.Controls.Add(Me.TableLayoutPanel23)
        Me.gbTimeManagementChield.Controls.Add(Me.TableLayoutPanel22)
        Me.gbTimeManagementChield.Controls.Add(Me.Label98)
        Me.gbTimeManagementChield.Controls.Add(Me.Label97)
        Me.gbTimeManagementChield.Controls.Add(Me.Label96)
        Me.gbTimeManagementChield.Controls.Add(Me.cmdClosegbTimeManagementChield)
        Me.gbTimeManagementChield.Controls.Add(Me.Label33)
        Me.gbTimeManagementChield.Controls.Add(Me.cmdTimeBlock)
        Me.gbTimeManagementChield.Controls.Add(Me.nudTimeReminder)
        Me.gbTimeManagementChield.Controls.Add(Me.cmdTimeAllow)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowMonth)
        Me.gbTimeManagementChield.Controls.Add(Me.lblTime1)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowWEEK)
        Me.gbTimeManagementChield.Controls.Add(Me.Label25)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY7)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY6)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY5)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY4)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY3)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY2)
        Me.gbTimeManagementChield.Controls.Add(Me.nudMaxAllowDAY1)
        Me.gbTimeManagementChield.Controls.Add(Me.msTimeGrid)
        Me.gbTimeManagementChield.Location = New System.Drawing.Point(37, 105)
        Me.gbTimeManagementChield.Name = "gbTimeManagementChield"
        Me.gbTimeManagementChield.Size = New System.Drawing.Size(547, 318)
        Me.gbTimeManagementChield.TabIndex = 22
        Me.gbTimeManagementChield.TabStop = False
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.rbBlock_Internet_Fotify_N, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.rbBlock_Internet_Fotify_Y, 0, 0)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(380, 290)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(106, 23)
        Me.TableLayoutPanel24.TabIndex = 69
        '
        'rbBlock_Internet_Fotify_N
        '
        Me.rbBlock_Internet_Fotify_N.AutoSize = True
        Me.rbBlock_Internet_Fotify_N.Checked = True
        Me.rbBlock_Internet_Fotify_N.Location = New System.Drawing.Point(56, 3)
        Me.rbBlock_Internet_Fotify_N.Name = "rbBlock_Internet_Fotify_N"
        Me.rbBlock_Internet_Fotify_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_Internet_Fotify_N.TabIndex = 1
        Me.rbBlock_Internet_Fotify_N.TabStop = True
        Me.rbBlock_Internet_Fotify_N.Text = "No"
        Me.rbBlock_Internet_Fotify_N.UseVisualStyleBackColor = True
        '
        'rbBlock_Internet_Fotify_Y
        '
        Me.rbBlock_Internet_Fotify_Y.AutoSize = True
        Me.rbBlock_Internet_Fotify_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbBlock_Internet_Fotify_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Internet_Fotify_Y.Name = "rbBlock_Internet_Fotify_Y"
        Me.rbBlock_Internet_Fotify_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_Internet_Fotify_Y.TabIndex = 0
        Me.rbBlock_Internet_Fotify_Y.Text = "Yes"
        Me.rbBlock_Internet_Fotify_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.rbMax_Month_time_N, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.rbMax_Month_time_Y, 0, 0)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(380, 267)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(106, 23)
        Me.TableLayoutPanel23.TabIndex = 68
        '
        'rbMax_Month_time_N
        '
        Me.rbMax_Month_time_N.AutoSize = True
        Me.rbMax_Month_time_N.Checked = True
        Me.rbMax_Month_time_N.Location = New System.Drawing.Point(56, 3)
        Me.rbMax_Month_time_N.Name = "rbMax_Month_time_N"
        Me.rbMax_Month_time_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMax_Month_time_N.TabIndex = 1
        Me.rbMax_Month_time_N.TabStop = True
        Me.rbMax_Month_time_N.Text = "No"
        Me.rbMax_Month_time_N.UseVisualStyleBackColor = True
        '
        'rbMax_Month_time_Y
        '
        Me.rbMax_Month_time_Y.AutoSize = True
        Me.rbMax_Month_time_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbMax_Month_time_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMax_Month_time_Y.Name = "rbMax_Month_time_Y"
        Me.rbMax_Month_time_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMax_Month_time_Y.TabIndex = 0
        Me.rbMax_Month_time_Y.Text = "Yes"
        Me.rbMax_Month_time_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 2
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.rbMax_week_time_N, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.rbMax_week_time_Y, 0, 0)
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(380, 244)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(106, 23)
        Me.TableLayoutPanel22.TabIndex = 67
        '
        'rbMax_week_time_N
        '
        Me.rbMax_week_time_N.AutoSize = True
        Me.rbMax_week_time_N.Checked = True
        Me.rbMax_week_time_N.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.rbMax_week_time_N.Location = New System.Drawing.Point(56, 3)
        Me.rbMax_week_time_N.Name = "rbMax_week_time_N"
        Me.rbMax_week_time_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMax_week_time_N.TabIndex = 1
        Me.rbMax_week_time_N.TabStop = True
        Me.rbMax_week_time_N.Text = "No"
        Me.rbMax_week_time_N.UseVisualStyleBackColor = True
        '
        'rbMax_week_time_Y
        '
        Me.rbMax_week_time_Y.AutoSize = True
        Me.rbMax_week_time_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbMax_week_time_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMax_week_time_Y.Name = "rbMax_week_time_Y"
        Me.rbMax_week_time_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMax_week_time_Y.TabIndex = 0
        Me.rbMax_week_time_Y.Text = "Yes"
        Me.rbMax_week_time_Y.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(14, 295)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(311, 15)
        Me.Label98.TabIndex = 66
        Me.Label98.Text = "Do you want to notify user the time limit is soon expiring?"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(14, 273)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(216, 15)
        Me.Label97.TabIndex = 65
        Me.Label97.Text = "Set maximun time per Month (in hours)"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(14, 251)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(209, 15)
        Me.Label96.TabIndex = 64
        Me.Label96.Text = "Set maximun time per Week (in hours)"
        '
        'cmdClosegbTimeManagementChield
        '
        Me.cmdClosegbTimeManagementChield.BackgroundImage = CType(resources.GetObject("cmdClosegbTimeManagementChield.BackgroundImage"), System.Drawing.Image)
        Me.cmdClosegbTimeManagementChield.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClosegbTimeManagementChield.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClosegbTimeManagementChield.ForeColor = System.Drawing.Color.White
        Me.cmdClosegbTimeManagementChield.Location = New System.Drawing.Point(518, 14)
        Me.cmdClosegbTimeManagementChield.Name = "cmdClosegbTimeManagementChield"
        Me.cmdClosegbTimeManagementChield.Size = New System.Drawing.Size(22, 22)
        Me.cmdClosegbTimeManagementChield.TabIndex = 32
        Me.cmdClosegbTimeManagementChield.Text = "X"
        Me.cmdClosegbTimeManagementChield.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(290, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(171, 15)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Note: Block all internet activity."
        '
        'cmdTimeBlock
        '
        Me.cmdTimeBlock.BackColor = System.Drawing.Color.OrangeRed
        Me.cmdTimeBlock.BackgroundImage = CType(resources.GetObject("cmdTimeBlock.BackgroundImage"), System.Drawing.Image)
        Me.cmdTimeBlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTimeBlock.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTimeBlock.ForeColor = System.Drawing.Color.White
        Me.cmdTimeBlock.Location = New System.Drawing.Point(178, 12)
        Me.cmdTimeBlock.Name = "cmdTimeBlock"
        Me.cmdTimeBlock.Size = New System.Drawing.Size(100, 23)
        Me.cmdTimeBlock.TabIndex = 26
        Me.cmdTimeBlock.Text = "Block All Time"
        Me.cmdTimeBlock.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdTimeBlock.UseVisualStyleBackColor = False
        '
        'nudTimeReminder
        '
        Me.nudTimeReminder.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTimeReminder.Location = New System.Drawing.Point(334, 292)
        Me.nudTimeReminder.Name = "nudTimeReminder"
        Me.nudTimeReminder.Size = New System.Drawing.Size(42, 22)
        Me.nudTimeReminder.TabIndex = 28
        Me.nudTimeReminder.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cmdTimeAllow
        '
        Me.cmdTimeAllow.BackColor = System.Drawing.Color.YellowGreen
        Me.cmdTimeAllow.BackgroundImage = Global.SolveRo.My.Resources.Resources.Green
        Me.cmdTimeAllow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTimeAllow.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTimeAllow.ForeColor = System.Drawing.Color.White
        Me.cmdTimeAllow.Location = New System.Drawing.Point(71, 12)
        Me.cmdTimeAllow.Name = "cmdTimeAllow"
        Me.cmdTimeAllow.Size = New System.Drawing.Size(100, 23)
        Me.cmdTimeAllow.TabIndex = 25
        Me.cmdTimeAllow.Text = "Allow All Time"
        Me.cmdTimeAllow.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdTimeAllow.UseVisualStyleBackColor = False
        '
        'nudMaxAllowMonth
        '
        Me.nudMaxAllowMonth.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowMonth.Location = New System.Drawing.Point(334, 268)
        Me.nudMaxAllowMonth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudMaxAllowMonth.Name = "nudMaxAllowMonth"
        Me.nudMaxAllowMonth.Size = New System.Drawing.Size(42, 22)
        Me.nudMaxAllowMonth.TabIndex = 27
        Me.nudMaxAllowMonth.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'lblTime1
        '
        Me.lblTime1.AutoSize = True
        Me.lblTime1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime1.Location = New System.Drawing.Point(65, 225)
        Me.lblTime1.Name = "lblTime1"
        Me.lblTime1.Size = New System.Drawing.Size(414, 15)
        Me.lblTime1.TabIndex = 24
        Me.lblTime1.Text = "Click or drag on Hours for which you want to Block and Allow Internet usage."
        '
        'nudMaxAllowWEEK
        '
        Me.nudMaxAllowWEEK.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowWEEK.Location = New System.Drawing.Point(334, 244)
        Me.nudMaxAllowWEEK.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nudMaxAllowWEEK.Name = "nudMaxAllowWEEK"
        Me.nudMaxAllowWEEK.Size = New System.Drawing.Size(42, 22)
        Me.nudMaxAllowWEEK.TabIndex = 26
        Me.nudMaxAllowWEEK.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(3, 39)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 15)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Daily Limit"
        '
        'nudMaxAllowDAY7
        '
        Me.nudMaxAllowDAY7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY7.Location = New System.Drawing.Point(6, 197)
        Me.nudMaxAllowDAY7.Name = "nudMaxAllowDAY7"
        Me.nudMaxAllowDAY7.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY7.TabIndex = 7
        Me.nudMaxAllowDAY7.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'nudMaxAllowDAY6
        '
        Me.nudMaxAllowDAY6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY6.Location = New System.Drawing.Point(6, 174)
        Me.nudMaxAllowDAY6.Name = "nudMaxAllowDAY6"
        Me.nudMaxAllowDAY6.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY6.TabIndex = 6
        Me.nudMaxAllowDAY6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY5
        '
        Me.nudMaxAllowDAY5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY5.Location = New System.Drawing.Point(6, 151)
        Me.nudMaxAllowDAY5.Name = "nudMaxAllowDAY5"
        Me.nudMaxAllowDAY5.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY5.TabIndex = 5
        Me.nudMaxAllowDAY5.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY4
        '
        Me.nudMaxAllowDAY4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY4.Location = New System.Drawing.Point(6, 128)
        Me.nudMaxAllowDAY4.Name = "nudMaxAllowDAY4"
        Me.nudMaxAllowDAY4.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY4.TabIndex = 4
        Me.nudMaxAllowDAY4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY3
        '
        Me.nudMaxAllowDAY3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY3.Location = New System.Drawing.Point(6, 105)
        Me.nudMaxAllowDAY3.Name = "nudMaxAllowDAY3"
        Me.nudMaxAllowDAY3.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY3.TabIndex = 3
        Me.nudMaxAllowDAY3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY2
        '
        Me.nudMaxAllowDAY2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY2.Location = New System.Drawing.Point(6, 82)
        Me.nudMaxAllowDAY2.Name = "nudMaxAllowDAY2"
        Me.nudMaxAllowDAY2.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY2.TabIndex = 2
        Me.nudMaxAllowDAY2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nudMaxAllowDAY1
        '
        Me.nudMaxAllowDAY1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMaxAllowDAY1.Location = New System.Drawing.Point(6, 59)
        Me.nudMaxAllowDAY1.Name = "nudMaxAllowDAY1"
        Me.nudMaxAllowDAY1.Size = New System.Drawing.Size(36, 22)
        Me.nudMaxAllowDAY1.TabIndex = 1
        Me.nudMaxAllowDAY1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'msTimeGrid
        '
        Me.msTimeGrid.Location = New System.Drawing.Point(46, 41)
        Me.msTimeGrid.Name = "msTimeGrid"
        Me.msTimeGrid.OcxState = CType(resources.GetObject("msTimeGrid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.msTimeGrid.Size = New System.Drawing.Size(495, 178)
        Me.msTimeGrid.TabIndex = 0
        '
        'gbPrivacyWatchWeb
        '
        Me.gbPrivacyWatchWeb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gbPrivacyWatchWeb.Controls.Add(Me.lblWatchWeb)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.gbWatch)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.gbPrivacy)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.tlpWatch)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.TableLayoutPanel29)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.chkWatchWebsite)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.llblPrivacyManager)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.chkMonitorWord)
        Me.gbPrivacyWatchWeb.Controls.Add(Me.lblPrivacy)
        Me.gbPrivacyWatchWeb.Location = New System.Drawing.Point(5, 2)
        Me.gbPrivacyWatchWeb.Name = "gbPrivacyWatchWeb"
        Me.gbPrivacyWatchWeb.Size = New System.Drawing.Size(600, 430)
        Me.gbPrivacyWatchWeb.TabIndex = 8
        Me.gbPrivacyWatchWeb.TabStop = False
        Me.gbPrivacyWatchWeb.Tag = "9"
        '
        'lblWatchWeb
        '
        Me.lblWatchWeb.AutoSize = True
        Me.lblWatchWeb.Location = New System.Drawing.Point(7, 43)
        Me.lblWatchWeb.Name = "lblWatchWeb"
        Me.lblWatchWeb.Size = New System.Drawing.Size(486, 13)
        Me.lblWatchWeb.TabIndex = 11
        Me.lblWatchWeb.Text = "Do you want Take a screenshot, if the certain website from the following list vis" & _
            "ited by user(s)"
        '
        'gbWatch
        '
        Me.gbWatch.Controls.Add(Me.lvWatchWebsiteList)
        Me.gbWatch.Controls.Add(Me.cmdWatchWebsite)
        Me.gbWatch.Controls.Add(Me.cmdRemoveWatchWebsite)
        Me.gbWatch.Location = New System.Drawing.Point(11, 262)
        Me.gbWatch.Name = "gbWatch"
        Me.gbWatch.Size = New System.Drawing.Size(400, 158)
        Me.gbWatch.TabIndex = 71
        Me.gbWatch.TabStop = False
        Me.gbWatch.Visible = False
        '
        'lvWatchWebsiteList
        '
        Me.lvWatchWebsiteList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7})
        Me.lvWatchWebsiteList.FullRowSelect = True
        Me.lvWatchWebsiteList.GridLines = True
        Me.lvWatchWebsiteList.Location = New System.Drawing.Point(7, 14)
        Me.lvWatchWebsiteList.Name = "lvWatchWebsiteList"
        Me.lvWatchWebsiteList.Size = New System.Drawing.Size(234, 136)
        Me.lvWatchWebsiteList.TabIndex = 8
        Me.lvWatchWebsiteList.UseCompatibleStateImageBehavior = False
        Me.lvWatchWebsiteList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Website Address"
        Me.ColumnHeader7.Width = 230
        '
        'cmdWatchWebsite
        '
        Me.cmdWatchWebsite.BackgroundImage = CType(resources.GetObject("cmdWatchWebsite.BackgroundImage"), System.Drawing.Image)
        Me.cmdWatchWebsite.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdWatchWebsite.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWatchWebsite.ForeColor = System.Drawing.Color.White
        Me.cmdWatchWebsite.Location = New System.Drawing.Point(246, 15)
        Me.cmdWatchWebsite.Name = "cmdWatchWebsite"
        Me.cmdWatchWebsite.Size = New System.Drawing.Size(86, 22)
        Me.cmdWatchWebsite.TabIndex = 6
        Me.cmdWatchWebsite.Text = "Add Website"
        Me.cmdWatchWebsite.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdWatchWebsite.UseVisualStyleBackColor = True
        '
        'cmdRemoveWatchWebsite
        '
        Me.cmdRemoveWatchWebsite.BackgroundImage = CType(resources.GetObject("cmdRemoveWatchWebsite.BackgroundImage"), System.Drawing.Image)
        Me.cmdRemoveWatchWebsite.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRemoveWatchWebsite.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveWatchWebsite.ForeColor = System.Drawing.Color.White
        Me.cmdRemoveWatchWebsite.Location = New System.Drawing.Point(246, 43)
        Me.cmdRemoveWatchWebsite.Name = "cmdRemoveWatchWebsite"
        Me.cmdRemoveWatchWebsite.Size = New System.Drawing.Size(86, 22)
        Me.cmdRemoveWatchWebsite.TabIndex = 18
        Me.cmdRemoveWatchWebsite.Text = "Remove"
        Me.cmdRemoveWatchWebsite.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdRemoveWatchWebsite.UseVisualStyleBackColor = True
        '
        'gbPrivacy
        '
        Me.gbPrivacy.Controls.Add(Me.chkTakeWordScreenshotWord)
        Me.gbPrivacy.Controls.Add(Me.lvBlockWordList)
        Me.gbPrivacy.Controls.Add(Me.cmdAddBlockWord)
        Me.gbPrivacy.Controls.Add(Me.cmdRemoveBlockWord)
        Me.gbPrivacy.Location = New System.Drawing.Point(11, 33)
        Me.gbPrivacy.Name = "gbPrivacy"
        Me.gbPrivacy.Size = New System.Drawing.Size(400, 176)
        Me.gbPrivacy.TabIndex = 70
        Me.gbPrivacy.TabStop = False
        Me.gbPrivacy.Visible = False
        '
        'chkTakeWordScreenshotWord
        '
        Me.chkTakeWordScreenshotWord.AutoSize = True
        Me.chkTakeWordScreenshotWord.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTakeWordScreenshotWord.ForeColor = System.Drawing.Color.Red
        Me.chkTakeWordScreenshotWord.Location = New System.Drawing.Point(8, 13)
        Me.chkTakeWordScreenshotWord.Name = "chkTakeWordScreenshotWord"
        Me.chkTakeWordScreenshotWord.Size = New System.Drawing.Size(387, 17)
        Me.chkTakeWordScreenshotWord.TabIndex = 14
        Me.chkTakeWordScreenshotWord.Text = "Take a screenshot, when user typing words or phrases from above list."
        Me.chkTakeWordScreenshotWord.UseVisualStyleBackColor = True
        '
        'lvBlockWordList
        '
        Me.lvBlockWordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8})
        Me.lvBlockWordList.FullRowSelect = True
        Me.lvBlockWordList.GridLines = True
        Me.lvBlockWordList.Location = New System.Drawing.Point(8, 33)
        Me.lvBlockWordList.Name = "lvBlockWordList"
        Me.lvBlockWordList.Size = New System.Drawing.Size(234, 136)
        Me.lvBlockWordList.TabIndex = 2
        Me.lvBlockWordList.UseCompatibleStateImageBehavior = False
        Me.lvBlockWordList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Keyword "
        Me.ColumnHeader8.Width = 230
        '
        'cmdAddBlockWord
        '
        Me.cmdAddBlockWord.BackgroundImage = CType(resources.GetObject("cmdAddBlockWord.BackgroundImage"), System.Drawing.Image)
        Me.cmdAddBlockWord.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAddBlockWord.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddBlockWord.ForeColor = System.Drawing.Color.White
        Me.cmdAddBlockWord.Location = New System.Drawing.Point(247, 35)
        Me.cmdAddBlockWord.Name = "cmdAddBlockWord"
        Me.cmdAddBlockWord.Size = New System.Drawing.Size(86, 22)
        Me.cmdAddBlockWord.TabIndex = 5
        Me.cmdAddBlockWord.Text = "Add Word"
        Me.cmdAddBlockWord.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAddBlockWord.UseVisualStyleBackColor = True
        '
        'cmdRemoveBlockWord
        '
        Me.cmdRemoveBlockWord.BackgroundImage = CType(resources.GetObject("cmdRemoveBlockWord.BackgroundImage"), System.Drawing.Image)
        Me.cmdRemoveBlockWord.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRemoveBlockWord.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveBlockWord.ForeColor = System.Drawing.Color.White
        Me.cmdRemoveBlockWord.Location = New System.Drawing.Point(247, 62)
        Me.cmdRemoveBlockWord.Name = "cmdRemoveBlockWord"
        Me.cmdRemoveBlockWord.Size = New System.Drawing.Size(86, 22)
        Me.cmdRemoveBlockWord.TabIndex = 7
        Me.cmdRemoveBlockWord.Text = "Remove"
        Me.cmdRemoveBlockWord.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdRemoveBlockWord.UseVisualStyleBackColor = True
        '
        'tlpWatch
        '
        Me.tlpWatch.ColumnCount = 2
        Me.tlpWatch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWatch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWatch.Controls.Add(Me.rbWatch_N, 1, 0)
        Me.tlpWatch.Controls.Add(Me.rbWatch_Y, 0, 0)
        Me.tlpWatch.Location = New System.Drawing.Point(495, 39)
        Me.tlpWatch.Name = "tlpWatch"
        Me.tlpWatch.RowCount = 1
        Me.tlpWatch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpWatch.Size = New System.Drawing.Size(102, 23)
        Me.tlpWatch.TabIndex = 69
        '
        'rbWatch_N
        '
        Me.rbWatch_N.AutoSize = True
        Me.rbWatch_N.Location = New System.Drawing.Point(54, 3)
        Me.rbWatch_N.Name = "rbWatch_N"
        Me.rbWatch_N.Size = New System.Drawing.Size(40, 17)
        Me.rbWatch_N.TabIndex = 1
        Me.rbWatch_N.TabStop = True
        Me.rbWatch_N.Text = "No"
        Me.rbWatch_N.UseVisualStyleBackColor = True
        '
        'rbWatch_Y
        '
        Me.rbWatch_Y.AutoSize = True
        Me.rbWatch_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbWatch_Y.Checked = True
        Me.rbWatch_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbWatch_Y.Name = "rbWatch_Y"
        Me.rbWatch_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbWatch_Y.TabIndex = 0
        Me.rbWatch_Y.TabStop = True
        Me.rbWatch_Y.Text = "Yes"
        Me.rbWatch_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.rbPrivacy_N, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.rbPrivacy_Y, 0, 0)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(495, 14)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 1
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(102, 23)
        Me.TableLayoutPanel29.TabIndex = 68
        '
        'rbPrivacy_N
        '
        Me.rbPrivacy_N.AutoSize = True
        Me.rbPrivacy_N.Location = New System.Drawing.Point(54, 3)
        Me.rbPrivacy_N.Name = "rbPrivacy_N"
        Me.rbPrivacy_N.Size = New System.Drawing.Size(40, 17)
        Me.rbPrivacy_N.TabIndex = 1
        Me.rbPrivacy_N.TabStop = True
        Me.rbPrivacy_N.Text = "No"
        Me.rbPrivacy_N.UseVisualStyleBackColor = True
        '
        'rbPrivacy_Y
        '
        Me.rbPrivacy_Y.AutoSize = True
        Me.rbPrivacy_Y.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rbPrivacy_Y.Checked = True
        Me.rbPrivacy_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbPrivacy_Y.Name = "rbPrivacy_Y"
        Me.rbPrivacy_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbPrivacy_Y.TabIndex = 0
        Me.rbPrivacy_Y.TabStop = True
        Me.rbPrivacy_Y.Text = "Yes"
        Me.rbPrivacy_Y.UseVisualStyleBackColor = True
        '
        'chkWatchWebsite
        '
        Me.chkWatchWebsite.AutoSize = True
        Me.chkWatchWebsite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWatchWebsite.Location = New System.Drawing.Point(530, 402)
        Me.chkWatchWebsite.Name = "chkWatchWebsite"
        Me.chkWatchWebsite.Size = New System.Drawing.Size(60, 19)
        Me.chkWatchWebsite.TabIndex = 17
        Me.chkWatchWebsite.Text = "Watch"
        Me.chkWatchWebsite.UseVisualStyleBackColor = True
        Me.chkWatchWebsite.Visible = False
        '
        'llblPrivacyManager
        '
        Me.llblPrivacyManager.AutoSize = True
        Me.llblPrivacyManager.Location = New System.Drawing.Point(458, 70)
        Me.llblPrivacyManager.Name = "llblPrivacyManager"
        Me.llblPrivacyManager.Size = New System.Drawing.Size(137, 13)
        Me.llblPrivacyManager.TabIndex = 15
        Me.llblPrivacyManager.TabStop = True
        Me.llblPrivacyManager.Text = " What's Privacy Manager?"
        '
        'chkMonitorWord
        '
        Me.chkMonitorWord.AutoSize = True
        Me.chkMonitorWord.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMonitorWord.Location = New System.Drawing.Point(481, 403)
        Me.chkMonitorWord.Name = "chkMonitorWord"
        Me.chkMonitorWord.Size = New System.Drawing.Size(43, 19)
        Me.chkMonitorWord.TabIndex = 12
        Me.chkMonitorWord.Text = "PRi"
        Me.chkMonitorWord.UseVisualStyleBackColor = True
        Me.chkMonitorWord.Visible = False
        '
        'lblPrivacy
        '
        Me.lblPrivacy.AutoSize = True
        Me.lblPrivacy.Location = New System.Drawing.Point(7, 18)
        Me.lblPrivacy.Name = "lblPrivacy"
        Me.lblPrivacy.Size = New System.Drawing.Size(408, 13)
        Me.lblPrivacy.TabIndex = 1
        Me.lblPrivacy.Text = "Do you want to block private information, when user typing words or phrases"
        '
        'gbBlockSettings
        '
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel26)
        Me.gbBlockSettings.Controls.Add(Me.Label102)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel7)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel6)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel5)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel4)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel3)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel2)
        Me.gbBlockSettings.Controls.Add(Me.TableLayoutPanel1)
        Me.gbBlockSettings.Controls.Add(Me.Label82)
        Me.gbBlockSettings.Controls.Add(Me.Label81)
        Me.gbBlockSettings.Controls.Add(Me.Label80)
        Me.gbBlockSettings.Controls.Add(Me.Label79)
        Me.gbBlockSettings.Controls.Add(Me.Label78)
        Me.gbBlockSettings.Controls.Add(Me.Label77)
        Me.gbBlockSettings.Controls.Add(Me.Label76)
        Me.gbBlockSettings.Controls.Add(Me.Label46)
        Me.gbBlockSettings.Location = New System.Drawing.Point(5, 1)
        Me.gbBlockSettings.Name = "gbBlockSettings"
        Me.gbBlockSettings.Size = New System.Drawing.Size(600, 430)
        Me.gbBlockSettings.TabIndex = 13
        Me.gbBlockSettings.TabStop = False
        Me.gbBlockSettings.Tag = "2"
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.rbBlock_Games_N, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.rbBlock_Games_Y, 0, 0)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(484, 142)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel26.TabIndex = 66
        '
        'rbBlock_Games_N
        '
        Me.rbBlock_Games_N.AutoSize = True
        Me.rbBlock_Games_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_Games_N.Name = "rbBlock_Games_N"
        Me.rbBlock_Games_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_Games_N.TabIndex = 1
        Me.rbBlock_Games_N.Text = "No"
        Me.rbBlock_Games_N.UseVisualStyleBackColor = True
        '
        'rbBlock_Games_Y
        '
        Me.rbBlock_Games_Y.AutoSize = True
        Me.rbBlock_Games_Y.Checked = True
        Me.rbBlock_Games_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Games_Y.Name = "rbBlock_Games_Y"
        Me.rbBlock_Games_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_Games_Y.TabIndex = 0
        Me.rbBlock_Games_Y.TabStop = True
        Me.rbBlock_Games_Y.Text = "Yes"
        Me.rbBlock_Games_Y.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(25, 148)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(217, 15)
        Me.Label102.TabIndex = 65
        Me.Label102.Text = "Do you want block Games Application ?"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.rbBlock_web_List_N, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rbBlock_web_List_Y, 0, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(484, 258)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel7.TabIndex = 64
        '
        'rbBlock_web_List_N
        '
        Me.rbBlock_web_List_N.AutoSize = True
        Me.rbBlock_web_List_N.Checked = True
        Me.rbBlock_web_List_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_web_List_N.Name = "rbBlock_web_List_N"
        Me.rbBlock_web_List_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_web_List_N.TabIndex = 1
        Me.rbBlock_web_List_N.TabStop = True
        Me.rbBlock_web_List_N.Text = "No"
        Me.rbBlock_web_List_N.UseVisualStyleBackColor = True
        '
        'rbBlock_web_List_Y
        '
        Me.rbBlock_web_List_Y.AutoSize = True
        Me.rbBlock_web_List_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_web_List_Y.Name = "rbBlock_web_List_Y"
        Me.rbBlock_web_List_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_web_List_Y.TabIndex = 0
        Me.rbBlock_web_List_Y.TabStop = True
        Me.rbBlock_web_List_Y.Text = "Yes"
        Me.rbBlock_web_List_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.rbBlock_CreditCard_N, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbBlock_CreditCard_Y, 0, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(484, 229)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel6.TabIndex = 63
        '
        'rbBlock_CreditCard_N
        '
        Me.rbBlock_CreditCard_N.AutoSize = True
        Me.rbBlock_CreditCard_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_CreditCard_N.Name = "rbBlock_CreditCard_N"
        Me.rbBlock_CreditCard_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_CreditCard_N.TabIndex = 1
        Me.rbBlock_CreditCard_N.TabStop = True
        Me.rbBlock_CreditCard_N.Text = "No"
        Me.rbBlock_CreditCard_N.UseVisualStyleBackColor = True
        '
        'rbBlock_CreditCard_Y
        '
        Me.rbBlock_CreditCard_Y.AutoSize = True
        Me.rbBlock_CreditCard_Y.Checked = True
        Me.rbBlock_CreditCard_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_CreditCard_Y.Name = "rbBlock_CreditCard_Y"
        Me.rbBlock_CreditCard_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_CreditCard_Y.TabIndex = 0
        Me.rbBlock_CreditCard_Y.TabStop = True
        Me.rbBlock_CreditCard_Y.Text = "Yes"
        Me.rbBlock_CreditCard_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.rbBlock_Pic_Vedio_N, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.rbBlock_Pic_Vedio_Y, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(484, 200)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel5.TabIndex = 62
        '
        'rbBlock_Pic_Vedio_N
        '
        Me.rbBlock_Pic_Vedio_N.AutoSize = True
        Me.rbBlock_Pic_Vedio_N.Checked = True
        Me.rbBlock_Pic_Vedio_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_Pic_Vedio_N.Name = "rbBlock_Pic_Vedio_N"
        Me.rbBlock_Pic_Vedio_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_Pic_Vedio_N.TabIndex = 1
        Me.rbBlock_Pic_Vedio_N.TabStop = True
        Me.rbBlock_Pic_Vedio_N.Text = "No"
        Me.rbBlock_Pic_Vedio_N.UseVisualStyleBackColor = True
        '
        'rbBlock_Pic_Vedio_Y
        '
        Me.rbBlock_Pic_Vedio_Y.AutoSize = True
        Me.rbBlock_Pic_Vedio_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Pic_Vedio_Y.Name = "rbBlock_Pic_Vedio_Y"
        Me.rbBlock_Pic_Vedio_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_Pic_Vedio_Y.TabIndex = 0
        Me.rbBlock_Pic_Vedio_Y.TabStop = True
        Me.rbBlock_Pic_Vedio_Y.Text = "Yes"
        Me.rbBlock_Pic_Vedio_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.rbBlock_P2P_N, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.rbBlock_P2P_Y, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(484, 171)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel4.TabIndex = 61
        '
        'rbBlock_P2P_N
        '
        Me.rbBlock_P2P_N.AutoSize = True
        Me.rbBlock_P2P_N.Checked = True
        Me.rbBlock_P2P_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_P2P_N.Name = "rbBlock_P2P_N"
        Me.rbBlock_P2P_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_P2P_N.TabIndex = 1
        Me.rbBlock_P2P_N.TabStop = True
        Me.rbBlock_P2P_N.Text = "No"
        Me.rbBlock_P2P_N.UseVisualStyleBackColor = True
        '
        'rbBlock_P2P_Y
        '
        Me.rbBlock_P2P_Y.AutoSize = True
        Me.rbBlock_P2P_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_P2P_Y.Name = "rbBlock_P2P_Y"
        Me.rbBlock_P2P_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_P2P_Y.TabIndex = 0
        Me.rbBlock_P2P_Y.TabStop = True
        Me.rbBlock_P2P_Y.Text = "Yes"
        Me.rbBlock_P2P_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.rbBlock_Chat_N, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbBlock_Chat_Y, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(484, 113)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel3.TabIndex = 60
        '
        'rbBlock_Chat_N
        '
        Me.rbBlock_Chat_N.AutoSize = True
        Me.rbBlock_Chat_N.Checked = True
        Me.rbBlock_Chat_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_Chat_N.Name = "rbBlock_Chat_N"
        Me.rbBlock_Chat_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_Chat_N.TabIndex = 1
        Me.rbBlock_Chat_N.TabStop = True
        Me.rbBlock_Chat_N.Text = "No"
        Me.rbBlock_Chat_N.UseVisualStyleBackColor = True
        '
        'rbBlock_Chat_Y
        '
        Me.rbBlock_Chat_Y.AutoSize = True
        Me.rbBlock_Chat_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Chat_Y.Name = "rbBlock_Chat_Y"
        Me.rbBlock_Chat_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_Chat_Y.TabIndex = 0
        Me.rbBlock_Chat_Y.Text = "Yes"
        Me.rbBlock_Chat_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.rbBlock_Dynamic_Content_N, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rbBlock_Dynamic_Content_Y, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(484, 84)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel2.TabIndex = 59
        '
        'rbBlock_Dynamic_Content_N
        '
        Me.rbBlock_Dynamic_Content_N.AutoSize = True
        Me.rbBlock_Dynamic_Content_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_Dynamic_Content_N.Name = "rbBlock_Dynamic_Content_N"
        Me.rbBlock_Dynamic_Content_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_Dynamic_Content_N.TabIndex = 1
        Me.rbBlock_Dynamic_Content_N.TabStop = True
        Me.rbBlock_Dynamic_Content_N.Text = "No"
        Me.rbBlock_Dynamic_Content_N.UseVisualStyleBackColor = True
        '
        'rbBlock_Dynamic_Content_Y
        '
        Me.rbBlock_Dynamic_Content_Y.AutoSize = True
        Me.rbBlock_Dynamic_Content_Y.Checked = True
        Me.rbBlock_Dynamic_Content_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Dynamic_Content_Y.Name = "rbBlock_Dynamic_Content_Y"
        Me.rbBlock_Dynamic_Content_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_Dynamic_Content_Y.TabIndex = 0
        Me.rbBlock_Dynamic_Content_Y.TabStop = True
        Me.rbBlock_Dynamic_Content_Y.Text = "Yes"

    End Sub
End Class
