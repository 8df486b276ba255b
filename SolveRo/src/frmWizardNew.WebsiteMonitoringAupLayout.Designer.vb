Partial Class frmWizardNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizardNew))
        Me.rbBlock_Dynamic_Content_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.rbBlock_Webpages_N, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.rbBlock_Webpages_Y, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(484, 55)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel1.TabIndex = 58
        '
        'rbBlock_Webpages_N
        '
        Me.rbBlock_Webpages_N.AutoSize = True
        Me.rbBlock_Webpages_N.Location = New System.Drawing.Point(52, 3)
        Me.rbBlock_Webpages_N.Name = "rbBlock_Webpages_N"
        Me.rbBlock_Webpages_N.Size = New System.Drawing.Size(40, 17)
        Me.rbBlock_Webpages_N.TabIndex = 1
        Me.rbBlock_Webpages_N.Text = "No"
        Me.rbBlock_Webpages_N.UseVisualStyleBackColor = True
        '
        'rbBlock_Webpages_Y
        '
        Me.rbBlock_Webpages_Y.AutoSize = True
        Me.rbBlock_Webpages_Y.Checked = True
        Me.rbBlock_Webpages_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Webpages_Y.Name = "rbBlock_Webpages_Y"
        Me.rbBlock_Webpages_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbBlock_Webpages_Y.TabIndex = 0
        Me.rbBlock_Webpages_Y.TabStop = True
        Me.rbBlock_Webpages_Y.Text = "Yes"
        Me.rbBlock_Webpages_Y.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(25, 264)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(354, 15)
        Me.Label82.TabIndex = 57
        Me.Label82.Text = "Do you want to block or allow websites from your own lists?"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(25, 235)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(330, 15)
        Me.Label81.TabIndex = 56
        Me.Label81.Text = "Do you want to block credit card usage (buying online)?"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(25, 206)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(246, 15)
        Me.Label80.TabIndex = 55
        Me.Label80.Text = "Do you want to block pictures and videos?"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(25, 177)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(318, 15)
        Me.Label79.TabIndex = 54
        Me.Label79.Text = "Do you want to block P2P (file sharing) applications?"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(25, 119)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(282, 15)
        Me.Label78.TabIndex = 53
        Me.Label78.Text = "Do you want to block chat (Instant Messengers)?"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(25, 90)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(384, 15)
        Me.Label77.TabIndex = 52
        Me.Label77.Text = "Do you want to block dynamic content (analysis of page content)?"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(25, 61)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(270, 15)
        Me.Label76.TabIndex = 51
        Me.Label76.Text = "Do you want to block inappropriate web pages?"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(17, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 21)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Block Settings"
        '
        'gbWebsiteList
        '
        Me.gbWebsiteList.Controls.Add(Me.cmdClosegbWebsiteList)
        Me.gbWebsiteList.Controls.Add(Me.cmdRemoveAllowWebsite)
        Me.gbWebsiteList.Controls.Add(Me.Label3)
        Me.gbWebsiteList.Controls.Add(Me.lvBlockWebsite)
        Me.gbWebsiteList.Controls.Add(Me.cmdRemoveBlockWebsite)
        Me.gbWebsiteList.Controls.Add(Me.cmdWebBlock)
        Me.gbWebsiteList.Controls.Add(Me.cmdWebAllow)
        Me.gbWebsiteList.Controls.Add(Me.lvAllowWebsite)
        Me.gbWebsiteList.Controls.Add(Me.Label2)
        Me.gbWebsiteList.Controls.Add(Me.Label1)
        Me.gbWebsiteList.Location = New System.Drawing.Point(5, 0)
        Me.gbWebsiteList.Name = "gbWebsiteList"
        Me.gbWebsiteList.Size = New System.Drawing.Size(600, 430)
        Me.gbWebsiteList.TabIndex = 14
        Me.gbWebsiteList.TabStop = False
        '
        'cmdClosegbWebsiteList
        '
        Me.cmdClosegbWebsiteList.Location = New System.Drawing.Point(570, 12)
        Me.cmdClosegbWebsiteList.Name = "cmdClosegbWebsiteList"
        Me.cmdClosegbWebsiteList.Size = New System.Drawing.Size(22, 22)
        Me.cmdClosegbWebsiteList.TabIndex = 9
        Me.cmdClosegbWebsiteList.Text = "X"
        Me.cmdClosegbWebsiteList.UseVisualStyleBackColor = True
        '
        'cmdRemoveAllowWebsite
        '
        Me.cmdRemoveAllowWebsite.Location = New System.Drawing.Point(112, 388)
        Me.cmdRemoveAllowWebsite.Name = "cmdRemoveAllowWebsite"
        Me.cmdRemoveAllowWebsite.Size = New System.Drawing.Size(86, 24)
        Me.cmdRemoveAllowWebsite.TabIndex = 4
        Me.cmdRemoveAllowWebsite.Text = "Remove"
        Me.cmdRemoveAllowWebsite.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(310, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Blocked Website(s)"
        '
        'lvBlockWebsite
        '
        Me.lvBlockWebsite.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvBlockWebsite.FullRowSelect = True
        Me.lvBlockWebsite.GridLines = True
        Me.lvBlockWebsite.Location = New System.Drawing.Point(310, 72)
        Me.lvBlockWebsite.Name = "lvBlockWebsite"
        Me.lvBlockWebsite.Size = New System.Drawing.Size(260, 300)
        Me.lvBlockWebsite.TabIndex = 6
        Me.lvBlockWebsite.UseCompatibleStateImageBehavior = False
        Me.lvBlockWebsite.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Website Address"
        Me.ColumnHeader2.Width = 250
        '
        'cmdRemoveBlockWebsite
        '
        Me.cmdRemoveBlockWebsite.Location = New System.Drawing.Point(402, 388)
        Me.cmdRemoveBlockWebsite.Name = "cmdRemoveBlockWebsite"
        Me.cmdRemoveBlockWebsite.Size = New System.Drawing.Size(86, 24)
        Me.cmdRemoveBlockWebsite.TabIndex = 8
        Me.cmdRemoveBlockWebsite.Text = "Remove"
        Me.cmdRemoveBlockWebsite.UseVisualStyleBackColor = True
        '
        'cmdWebBlock
        '
        Me.cmdWebBlock.Location = New System.Drawing.Point(310, 388)
        Me.cmdWebBlock.Name = "cmdWebBlock"
        Me.cmdWebBlock.Size = New System.Drawing.Size(86, 24)
        Me.cmdWebBlock.TabIndex = 7
        Me.cmdWebBlock.Text = "Add Website"
        Me.cmdWebBlock.UseVisualStyleBackColor = True
        '
        'cmdWebAllow
        '
        Me.cmdWebAllow.Location = New System.Drawing.Point(20, 388)
        Me.cmdWebAllow.Name = "cmdWebAllow"
        Me.cmdWebAllow.Size = New System.Drawing.Size(86, 24)
        Me.cmdWebAllow.TabIndex = 3
        Me.cmdWebAllow.Text = "Add Website"
        Me.cmdWebAllow.UseVisualStyleBackColor = True
        '
        'lvAllowWebsite
        '
        Me.lvAllowWebsite.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvAllowWebsite.FullRowSelect = True
        Me.lvAllowWebsite.GridLines = True
        Me.lvAllowWebsite.Location = New System.Drawing.Point(20, 72)
        Me.lvAllowWebsite.Name = "lvAllowWebsite"
        Me.lvAllowWebsite.Size = New System.Drawing.Size(260, 300)
        Me.lvAllowWebsite.TabIndex = 2
        Me.lvAllowWebsite.UseCompatibleStateImageBehavior = False
        Me.lvAllowWebsite.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Website Address"
        Me.ColumnHeader1.Width = 250
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Allowed Website(s)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Allow and Block Website Lists"
        '
        'gbMonitoring
        '
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel16)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel17)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel18)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel19)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel11)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel10)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel9)
        Me.gbMonitoring.Controls.Add(Me.TableLayoutPanel8)
        Me.gbMonitoring.Controls.Add(Me.Label90)
        Me.gbMonitoring.Controls.Add(Me.Label89)
        Me.gbMonitoring.Controls.Add(Me.Label88)
        Me.gbMonitoring.Controls.Add(Me.Label87)
        Me.gbMonitoring.Controls.Add(Me.Label86)
        Me.gbMonitoring.Controls.Add(Me.Label85)
        Me.gbMonitoring.Controls.Add(Me.Label84)
        Me.gbMonitoring.Controls.Add(Me.Label83)
        Me.gbMonitoring.Controls.Add(Me.Label55)
        Me.gbMonitoring.Controls.Add(Me.Label54)
        Me.gbMonitoring.Controls.Add(Me.nuDeleteRecMonitorDatainDay)
        Me.gbMonitoring.Controls.Add(Me.Label53)
        Me.gbMonitoring.Controls.Add(Me.Label42)
        Me.gbMonitoring.Location = New System.Drawing.Point(5, 0)
        Me.gbMonitoring.Name = "gbMonitoring"
        Me.gbMonitoring.Size = New System.Drawing.Size(600, 430)
        Me.gbMonitoring.TabIndex = 15
        Me.gbMonitoring.TabStop = False
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.rbMNR_File_N, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.rbMNR_File_Y, 0, 0)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(484, 171)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel16.TabIndex = 20
        '
        'rbMNR_File_N
        '
        Me.rbMNR_File_N.AutoSize = True
        Me.rbMNR_File_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_File_N.Name = "rbMNR_File_N"
        Me.rbMNR_File_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_File_N.TabIndex = 1
        Me.rbMNR_File_N.Text = "No"
        Me.rbMNR_File_N.UseVisualStyleBackColor = True
        '
        'rbMNR_File_Y
        '
        Me.rbMNR_File_Y.AutoSize = True
        Me.rbMNR_File_Y.Checked = True
        Me.rbMNR_File_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_File_Y.Name = "rbMNR_File_Y"
        Me.rbMNR_File_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_File_Y.TabIndex = 0
        Me.rbMNR_File_Y.TabStop = True
        Me.rbMNR_File_Y.Text = "Yes"
        Me.rbMNR_File_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 2
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.rbMNR_Printer_N, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.rbMNR_Printer_Y, 0, 0)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(484, 200)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel17.TabIndex = 21
        '
        'rbMNR_Printer_N
        '
        Me.rbMNR_Printer_N.AutoSize = True
        Me.rbMNR_Printer_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_Printer_N.Name = "rbMNR_Printer_N"
        Me.rbMNR_Printer_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_Printer_N.TabIndex = 1
        Me.rbMNR_Printer_N.Text = "No"
        Me.rbMNR_Printer_N.UseVisualStyleBackColor = True
        '
        'rbMNR_Printer_Y
        '
        Me.rbMNR_Printer_Y.AutoSize = True
        Me.rbMNR_Printer_Y.Checked = True
        Me.rbMNR_Printer_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_Printer_Y.Name = "rbMNR_Printer_Y"
        Me.rbMNR_Printer_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_Printer_Y.TabIndex = 0
        Me.rbMNR_Printer_Y.TabStop = True
        Me.rbMNR_Printer_Y.Text = "Yes"
        Me.rbMNR_Printer_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.rbMNR_ScreenShots_N, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.rbMNR_ScreenShots_Y, 0, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(484, 229)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel18.TabIndex = 22
        '
        'rbMNR_ScreenShots_N
        '
        Me.rbMNR_ScreenShots_N.AutoSize = True
        Me.rbMNR_ScreenShots_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_ScreenShots_N.Name = "rbMNR_ScreenShots_N"
        Me.rbMNR_ScreenShots_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_ScreenShots_N.TabIndex = 1
        Me.rbMNR_ScreenShots_N.Text = "No"
        Me.rbMNR_ScreenShots_N.UseVisualStyleBackColor = True
        '
        'rbMNR_ScreenShots_Y
        '
        Me.rbMNR_ScreenShots_Y.AutoSize = True
        Me.rbMNR_ScreenShots_Y.Checked = True
        Me.rbMNR_ScreenShots_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_ScreenShots_Y.Name = "rbMNR_ScreenShots_Y"
        Me.rbMNR_ScreenShots_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_ScreenShots_Y.TabIndex = 0
        Me.rbMNR_ScreenShots_Y.TabStop = True
        Me.rbMNR_ScreenShots_Y.Text = "Yes"
        Me.rbMNR_ScreenShots_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.rbMNR_ClipBoard_N, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.rbMNR_ClipBoard_Y, 0, 0)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(484, 258)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel19.TabIndex = 23
        '
        'rbMNR_ClipBoard_N
        '
        Me.rbMNR_ClipBoard_N.AutoSize = True
        Me.rbMNR_ClipBoard_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_ClipBoard_N.Name = "rbMNR_ClipBoard_N"
        Me.rbMNR_ClipBoard_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_ClipBoard_N.TabIndex = 1
        Me.rbMNR_ClipBoard_N.Text = "No"
        Me.rbMNR_ClipBoard_N.UseVisualStyleBackColor = True
        '
        'rbMNR_ClipBoard_Y
        '
        Me.rbMNR_ClipBoard_Y.AutoSize = True
        Me.rbMNR_ClipBoard_Y.Checked = True
        Me.rbMNR_ClipBoard_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_ClipBoard_Y.Name = "rbMNR_ClipBoard_Y"
        Me.rbMNR_ClipBoard_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_ClipBoard_Y.TabIndex = 0
        Me.rbMNR_ClipBoard_Y.TabStop = True
        Me.rbMNR_ClipBoard_Y.Text = "Yes"
        Me.rbMNR_ClipBoard_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.rbMNR_Email_N, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.rbMNR_Email_Y, 0, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(484, 142)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel11.TabIndex = 24
        '
        'rbMNR_Email_N
        '
        Me.rbMNR_Email_N.AutoSize = True
        Me.rbMNR_Email_N.Checked = True
        Me.rbMNR_Email_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_Email_N.Name = "rbMNR_Email_N"
        Me.rbMNR_Email_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_Email_N.TabIndex = 1
        Me.rbMNR_Email_N.TabStop = True
        Me.rbMNR_Email_N.Text = "No"
        Me.rbMNR_Email_N.UseVisualStyleBackColor = True
        '
        'rbMNR_Email_Y
        '
        Me.rbMNR_Email_Y.AutoSize = True
        Me.rbMNR_Email_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_Email_Y.Name = "rbMNR_Email_Y"
        Me.rbMNR_Email_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_Email_Y.TabIndex = 0
        Me.rbMNR_Email_Y.Text = "Yes"
        Me.rbMNR_Email_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.rbMNR_AppActivity_N, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.rbMNR_AppActivity_Y, 0, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(484, 113)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel10.TabIndex = 25
        '
        'rbMNR_AppActivity_N
        '
        Me.rbMNR_AppActivity_N.AutoSize = True
        Me.rbMNR_AppActivity_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_AppActivity_N.Name = "rbMNR_AppActivity_N"
        Me.rbMNR_AppActivity_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_AppActivity_N.TabIndex = 1
        Me.rbMNR_AppActivity_N.Text = "No"
        Me.rbMNR_AppActivity_N.UseVisualStyleBackColor = True
        '
        'rbMNR_AppActivity_Y
        '
        Me.rbMNR_AppActivity_Y.AutoSize = True
        Me.rbMNR_AppActivity_Y.Checked = True
        Me.rbMNR_AppActivity_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_AppActivity_Y.Name = "rbMNR_AppActivity_Y"
        Me.rbMNR_AppActivity_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_AppActivity_Y.TabIndex = 0
        Me.rbMNR_AppActivity_Y.TabStop = True
        Me.rbMNR_AppActivity_Y.Text = "Yes"
        Me.rbMNR_AppActivity_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.rbMNR_WebVisit_N, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.rbMNR_WebVisit_Y, 0, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(484, 84)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel9.TabIndex = 26
        '
        'rbMNR_WebVisit_N
        '
        Me.rbMNR_WebVisit_N.AutoSize = True
        Me.rbMNR_WebVisit_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_WebVisit_N.Name = "rbMNR_WebVisit_N"
        Me.rbMNR_WebVisit_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_WebVisit_N.TabIndex = 1
        Me.rbMNR_WebVisit_N.Text = "No"
        Me.rbMNR_WebVisit_N.UseVisualStyleBackColor = True
        '
        'rbMNR_WebVisit_Y
        '
        Me.rbMNR_WebVisit_Y.AutoSize = True
        Me.rbMNR_WebVisit_Y.Checked = True
        Me.rbMNR_WebVisit_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_WebVisit_Y.Name = "rbMNR_WebVisit_Y"
        Me.rbMNR_WebVisit_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_WebVisit_Y.TabIndex = 0
        Me.rbMNR_WebVisit_Y.TabStop = True
        Me.rbMNR_WebVisit_Y.Text = "Yes"
        Me.rbMNR_WebVisit_Y.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.rbMNR_Key_N, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.rbMNR_Key_Y, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(484, 55)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel8.TabIndex = 27
        '
        'rbMNR_Key_N
        '
        Me.rbMNR_Key_N.AutoSize = True
        Me.rbMNR_Key_N.Location = New System.Drawing.Point(52, 3)
        Me.rbMNR_Key_N.Name = "rbMNR_Key_N"
        Me.rbMNR_Key_N.Size = New System.Drawing.Size(40, 17)
        Me.rbMNR_Key_N.TabIndex = 1
        Me.rbMNR_Key_N.Text = "No"
        Me.rbMNR_Key_N.UseVisualStyleBackColor = True
        '
        'rbMNR_Key_Y
        '
        Me.rbMNR_Key_Y.AutoSize = True
        Me.rbMNR_Key_Y.Checked = True
        Me.rbMNR_Key_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbMNR_Key_Y.Name = "rbMNR_Key_Y"
        Me.rbMNR_Key_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbMNR_Key_Y.TabIndex = 0
        Me.rbMNR_Key_Y.TabStop = True
        Me.rbMNR_Key_Y.Text = "Yes"
        Me.rbMNR_Key_Y.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(25, 264)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(228, 15)
        Me.Label90.TabIndex = 10
        Me.Label90.Text = "Do you want to record clipboard usage?"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(25, 235)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(318, 15)
        Me.Label89.TabIndex = 11
        Me.Label89.Text = "Do you want to take screenshots of the user's screen?"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(25, 206)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(216, 15)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "Do you want to record printer usage?"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(25, 177)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(198, 15)
        Me.Label87.TabIndex = 13
        Me.Label87.Text = "Do you want to record file usage?"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(25, 148)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(288, 15)
        Me.Label86.TabIndex = 14
        Me.Label86.Text = "Do you want to record e-mails sent and received?"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(25, 119)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(216, 15)
        Me.Label85.TabIndex = 15
        Me.Label85.Text = "Do you want to record programs used?"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(25, 90)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(234, 15)
        Me.Label84.TabIndex = 16
        Me.Label84.Text = "Do you want to record websites visited?"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(25, 61)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(276, 15)
        Me.Label83.TabIndex = 17
        Me.Label83.Text = "Do you want to record keystrokes (key logger)?"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(17, 300)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(110, 21)
        Me.Label55.TabIndex = 30
        Me.Label55.Text = "Recorded Data"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(318, 338)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 15)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "day(s)."
        '
        'nuDeleteRecMonitorDatainDay
        '
        Me.nuDeleteRecMonitorDatainDay.Location = New System.Drawing.Point(270, 335)
        Me.nuDeleteRecMonitorDatainDay.Name = "nuDeleteRecMonitorDatainDay"
        Me.nuDeleteRecMonitorDatainDay.Size = New System.Drawing.Size(42, 22)
        Me.nuDeleteRecMonitorDatainDay.TabIndex = 32
        Me.nuDeleteRecMonitorDatainDay.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(25, 338)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(240, 15)
        Me.Label53.TabIndex = 31
        Me.Label53.Text = "Delete the recorded monitoring data after"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(17, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(190, 21)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Monitoring and Recording"
        '
        'gbAUP
        '
        Me.gbAUP.Controls.Add(Me.cmdPreview)
        Me.gbAUP.Controls.Add(Me.gbAupFrame)
        Me.gbAUP.Controls.Add(Me.TableLayoutPanel28)
        Me.gbAUP.Controls.Add(Me.tlpAup)
        Me.gbAUP.Controls.Add(Me.lblAupMess)
        Me.gbAUP.Controls.Add(Me.Label103)
        Me.gbAUP.Controls.Add(Me.chkAUP)
        Me.gbAUP.Controls.Add(Me.Label43)
        Me.gbAUP.Location = New System.Drawing.Point(5, 0)
        Me.gbAUP.Name = "gbAUP"
        Me.gbAUP.Size = New System.Drawing.Size(600, 430)
        Me.gbAUP.TabIndex = 16
        Me.gbAUP.TabStop = False
        '
        'cmdPreview
        '
        Me.cmdPreview.Location = New System.Drawing.Point(250, 325)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(114, 24)
        Me.cmdPreview.TabIndex = 7
        Me.cmdPreview.Text = "Preview Message"
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'gbAupFrame
        '
        Me.gbAupFrame.Controls.Add(Me.lblAup2)
        Me.gbAupFrame.Controls.Add(Me.lblAup1)
        Me.gbAupFrame.Controls.Add(Me.txtAupNewMsg)
        Me.gbAupFrame.Controls.Add(Me.txtAupCuMsg)
        Me.gbAupFrame.Controls.Add(Me.Label44)
        Me.gbAupFrame.Controls.Add(Me.chkAUPStartup)
        Me.gbAupFrame.Controls.Add(Me.chkAUPBroOpen)
        Me.gbAupFrame.Location = New System.Drawing.Point(20, 80)
        Me.gbAupFrame.Name = "gbAupFrame"
        Me.gbAupFrame.Size = New System.Drawing.Size(560, 210)
        Me.gbAupFrame.TabIndex = 3
        Me.gbAupFrame.TabStop = False
        '
        'lblAup2
        '
        Me.lblAup2.AutoSize = True
        Me.lblAup2.Location = New System.Drawing.Point(6, 143)
        Me.lblAup2.Name = "lblAup2"
        Me.lblAup2.Size = New System.Drawing.Size(102, 13)
        Me.lblAup2.TabIndex = 6
        Me.lblAup2.Text = "New AUP Message"
        '
        'lblAup1
        '
        Me.lblAup1.AutoSize = True
        Me.lblAup1.Location = New System.Drawing.Point(6, 80)
        Me.lblAup1.Name = "lblAup1"
        Me.lblAup1.Size = New System.Drawing.Size(118, 13)
        Me.lblAup1.TabIndex = 4
        Me.lblAup1.Text = "Current AUP Message"
        '
        'txtAupNewMsg
        '
        Me.txtAupNewMsg.Location = New System.Drawing.Point(10, 159)
        Me.txtAupNewMsg.Multiline = True
        Me.txtAupNewMsg.Name = "txtAupNewMsg"
        Me.txtAupNewMsg.Size = New System.Drawing.Size(540, 42)
        Me.txtAupNewMsg.TabIndex = 7
        '
        'txtAupCuMsg
        '
        Me.txtAupCuMsg.Location = New System.Drawing.Point(10, 96)
        Me.txtAupCuMsg.Multiline = True
        Me.txtAupCuMsg.Name = "txtAupCuMsg"
        Me.txtAupCuMsg.ReadOnly = True
        Me.txtAupCuMsg.Size = New System.Drawing.Size(540, 42)
        Me.txtAupCuMsg.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(6, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(545, 40)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = resources.GetString("Label44.Text")
        '
        'chkAUPStartup
        '
        Me.chkAUPStartup.AutoSize = True
        Me.chkAUPStartup.Location = New System.Drawing.Point(10, 56)
        Me.chkAUPStartup.Name = "chkAUPStartup"
        Me.chkAUPStartup.Size = New System.Drawing.Size(147, 17)
        Me.chkAUPStartup.TabIndex = 1
        Me.chkAUPStartup.Text = "Display AUP at Startup."
        Me.chkAUPStartup.UseVisualStyleBackColor = True
        '
        'chkAUPBroOpen
        '
        Me.chkAUPBroOpen.AutoSize = True
        Me.chkAUPBroOpen.Location = New System.Drawing.Point(250, 56)
        Me.chkAUPBroOpen.Name = "chkAUPBroOpen"
        Me.chkAUPBroOpen.Size = New System.Drawing.Size(233, 17)
        Me.chkAUPBroOpen.TabIndex = 2
        Me.chkAUPBroOpen.Text = "Display AUP when a browser is opened."
        Me.chkAUPBroOpen.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.rbAup_N, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.rbAUP_Y, 0, 0)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(484, 49)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(98, 25)
        Me.TableLayoutPanel28.TabIndex = 2
        '
        'rbAup_N
        '
        Me.rbAup_N.AutoSize = True
        Me.rbAup_N.Location = New System.Drawing.Point(52, 3)
        Me.rbAup_N.Name = "rbAup_N"
        Me.rbAup_N.Size = New System.Drawing.Size(40, 17)
        Me.rbAup_N.TabIndex = 1
        Me.rbAup_N.Text = "No"
        Me.rbAup_N.UseVisualStyleBackColor = True
        '
        'rbAUP_Y
        '
        Me.rbAUP_Y.AutoSize = True
        Me.rbAUP_Y.Checked = True
        Me.rbAUP_Y.Location = New System.Drawing.Point(3, 3)
        Me.rbAUP_Y.Name = "rbAUP_Y"
        Me.rbAUP_Y.Size = New System.Drawing.Size(41, 17)
        Me.rbAUP_Y.TabIndex = 0
        Me.rbAUP_Y.TabStop = True
        Me.rbAUP_Y.Text = "Yes"
        Me.rbAUP_Y.UseVisualStyleBackColor = True
        '
        'tlpAup
        '
        Me.tlpAup.ColumnCount = 1
        Me.tlpAup.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAup.Controls.Add(Me.rbBlock_Mess_Nothing, 0, 2)
        Me.tlpAup.Controls.Add(Me.rbBlock_Mess_You, 0, 1)
        Me.tlpAup.Controls.Add(Me.rbBlock_Mess_RS, 0, 0)
        Me.tlpAup.Location = New System.Drawing.Point(20, 320)
        Me.tlpAup.Name = "tlpAup"
        Me.tlpAup.RowCount = 3
        Me.tlpAup.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.tlpAup.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.tlpAup.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.tlpAup.Size = New System.Drawing.Size(211, 75)
        Me.tlpAup.TabIndex = 6
        '
        'rbBlock_Mess_Nothing
        '
        Me.rbBlock_Mess_Nothing.AutoSize = True
        Me.rbBlock_Mess_Nothing.Location = New System.Drawing.Point(3, 53)
        Me.rbBlock_Mess_Nothing.Name = "rbBlock_Mess_Nothing"
        Me.rbBlock_Mess_Nothing.Size = New System.Drawing.Size(190, 17)
        Me.rbBlock_Mess_Nothing.TabIndex = 2
        Me.rbBlock_Mess_Nothing.Text = "Show no message"
        Me.rbBlock_Mess_Nothing.UseVisualStyleBackColor = True
        '
        'rbBlock_Mess_You
        '
        Me.rbBlock_Mess_You.AutoSize = True
        Me.rbBlock_Mess_You.Location = New System.Drawing.Point(3, 28)
        Me.rbBlock_Mess_You.Name = "rbBlock_Mess_You"
        Me.rbBlock_Mess_You.Size = New System.Drawing.Size(190, 17)
        Me.rbBlock_Mess_You.TabIndex = 1
        Me.rbBlock_Mess_You.Text = "You are not allowed to ..."
        Me.rbBlock_Mess_You.UseVisualStyleBackColor = True
        '
        'rbBlock_Mess_RS
        '
        Me.rbBlock_Mess_RS.AutoSize = True
        Me.rbBlock_Mess_RS.Checked = True
        Me.rbBlock_Mess_RS.Location = New System.Drawing.Point(3, 3)
        Me.rbBlock_Mess_RS.Name = "rbBlock_Mess_RS"
        Me.rbBlock_Mess_RS.Size = New System.Drawing.Size(190, 17)
        Me.rbBlock_Mess_RS.TabIndex = 0
        Me.rbBlock_Mess_RS.TabStop = True
        Me.rbBlock_Mess_RS.Text = "Blocked by the administrator"
        Me.rbBlock_Mess_RS.UseVisualStyleBackColor = True
        '
        'lblAupMess
        '
        Me.lblAupMess.AutoSize = True
        Me.lblAupMess.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAupMess.Location = New System.Drawing.Point(20, 300)
        Me.lblAupMess.Name = "lblAupMess"
        Me.lblAupMess.Size = New System.Drawing.Size(500, 15)
        Me.lblAupMess.TabIndex = 5
        Me.lblAupMess.Text = "How do you want to show the blocking message (both applications and websites blocking)?"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(25, 55)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(400, 15)
        Me.Label103.TabIndex = 1
        Me.Label103.Text = "Do you want user(s) to agree with your Acceptable Use Policy (AUP)?"
        '
        'chkAUP
        '
        Me.chkAUP.AutoSize = True
        Me.chkAUP.Location = New System.Drawing.Point(25, 403)
        Me.chkAUP.Name = "chkAUP"
        Me.chkAUP.Size = New System.Drawing.Size(452, 17)
        Me.chkAUP.TabIndex = 8
        Me.chkAUP.Text = "User(s) of this computer must agree with my stated Acceptable Use Policy (AUP)."
        Me.chkAUP.UseVisualStyleBackColor = True
        Me.chkAUP.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(17, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(210, 21)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Acceptable Use Policy (AUP)"
        '
        'gbGroupSelection
        '
        Me.gbGroupSelection.Controls.Add(Me.cbGroupName)
        Me.gbGroupSelection.Controls.Add(Me.Label21)
        Me.gbGroupSelection.Controls.Add(Me.Label27)
        Me.gbGroupSelection.Controls.Add(Me.gbSelectGroupChield)
        Me.gbGroupSelection.Controls.Add(Me.TableLayoutPanel12)
        Me.gbGroupSelection.Controls.Add(Me.TableLayoutPanel13)
        Me.gbGroupSelection.Controls.Add(Me.TableLayoutPanel14)
        Me.gbGroupSelection.Controls.Add(Me.TableLayoutPanel15)
        Me.gbGroupSelection.Controls.Add(Me.CheckBox1)
        Me.gbGroupSelection.Controls.Add(Me.CheckBox2)
        Me.gbGroupSelection.Controls.Add(Me.CheckBox3)
        Me.gbGroupSelection.Controls.Add(Me.NumericUpDown1)
        Me.gbGroupSelection.Controls.Add(Me.NumericUpDown2)
        Me.gbGroupSelection.Controls.Add(Me.NumericUpDown3)
        Me.gbGroupSelection.Controls.Add(Me.Label91)
        Me.gbGroupSelection.Controls.Add(Me.GroupBox1)
        Me.gbGroupSelection.Controls.Add(Me.TableLayoutPanel21)
        Me.gbGroupSelection.Location = New System.Drawing.Point(5, 0)
        Me.gbGroupSelection.Name = "gbGroupSelection"
        Me.gbGroupSelection.Size = New System.Drawing.Size(600, 430)
        Me.gbGroupSelection.TabIndex = 2
        Me.gbGroupSelection.TabStop = False
        '
        'cbGroupName
        '
        Me.cbGroupName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGroupName.FormattingEnabled = True
        Me.cbGroupName.Location = New System.Drawing.Point(270, 39)
        Me.cbGroupName.Name = "cbGroupName"
        Me.cbGroupName.Size = New System.Drawing.Size(198, 21)
        Me.cbGroupName.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(235, 15)
        Me.Label21.TabIndex = 0
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton30, 0, 0)
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton42, 0, 0)
    End Sub
End Class
