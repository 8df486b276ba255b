Partial Class frmWizardNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWizardNew))
        '
        'Label21
        '
        Me.Label21.Text = "Please choose a Group to set control for :"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(186, 21)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Group Settings Summary"
        '
        'gbSelectGroupChield
        '
        Me.gbSelectGroupChield.Controls.Add(Me.lbl20)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl19)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl18)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl14)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl17)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl16)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl22)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl13)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl15)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl21)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl12)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl5)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl11)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl10)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl9)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl8)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl7)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl6)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl4)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl23)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl3)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl2)
        Me.gbSelectGroupChield.Controls.Add(Me.lbl1)
        Me.gbSelectGroupChield.Controls.Add(Me.Label74)
        Me.gbSelectGroupChield.Controls.Add(Me.Label73)
        Me.gbSelectGroupChield.Controls.Add(Me.Label72)
        Me.gbSelectGroupChield.Controls.Add(Me.Label58)
        Me.gbSelectGroupChield.Controls.Add(Me.Label28)
        Me.gbSelectGroupChield.Controls.Add(Me.Label71)
        Me.gbSelectGroupChield.Controls.Add(Me.Label70)
        Me.gbSelectGroupChield.Controls.Add(Me.Label69)
        Me.gbSelectGroupChield.Controls.Add(Me.Label68)
        Me.gbSelectGroupChield.Controls.Add(Me.Label67)
        Me.gbSelectGroupChield.Controls.Add(Me.Label66)
        Me.gbSelectGroupChield.Controls.Add(Me.Label65)
        Me.gbSelectGroupChield.Controls.Add(Me.Label64)
        Me.gbSelectGroupChield.Controls.Add(Me.Label63)
        Me.gbSelectGroupChield.Controls.Add(Me.Label62)
        Me.gbSelectGroupChield.Controls.Add(Me.Label61)
        Me.gbSelectGroupChield.Controls.Add(Me.Label60)
        Me.gbSelectGroupChield.Controls.Add(Me.Label59)
        Me.gbSelectGroupChield.Controls.Add(Me.Label57)
        Me.gbSelectGroupChield.Controls.Add(Me.Label47)
        Me.gbSelectGroupChield.Controls.Add(Me.Label45)
        Me.gbSelectGroupChield.Controls.Add(Me.Label35)
        Me.gbSelectGroupChield.Controls.Add(Me.Label31)
        Me.gbSelectGroupChield.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.gbSelectGroupChield.Location = New System.Drawing.Point(6, 63)
        Me.gbSelectGroupChield.Name = "gbSelectGroupChield"
        Me.gbSelectGroupChield.Size = New System.Drawing.Size(587, 360)
        Me.gbSelectGroupChield.TabIndex = 47
        Me.gbSelectGroupChield.TabStop = False
        '
        'lbl20
        '
        Me.lbl20.BackColor = System.Drawing.Color.White
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl20.Location = New System.Drawing.Point(326, 208)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(33, 17)
        Me.lbl20.TabIndex = 97
        Me.lbl20.Text = "ON"
        '
        'lbl19
        '
        Me.lbl19.BackColor = System.Drawing.Color.White
        Me.lbl19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl19.Location = New System.Drawing.Point(326, 183)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(33, 17)
        Me.lbl19.TabIndex = 96
        Me.lbl19.Text = "ON"
        '
        'lbl18
        '
        Me.lbl18.BackColor = System.Drawing.Color.White
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl18.Location = New System.Drawing.Point(326, 157)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(33, 17)
        Me.lbl18.TabIndex = 95
        Me.lbl18.Text = "ON"
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.White
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl14.Location = New System.Drawing.Point(326, 57)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(33, 17)
        Me.lbl14.TabIndex = 94
        Me.lbl14.Text = "ON"
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.White
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl17.Location = New System.Drawing.Point(326, 132)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(33, 17)
        Me.lbl17.TabIndex = 93
        Me.lbl17.Text = "ON"
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.White
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl16.Location = New System.Drawing.Point(326, 107)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(33, 17)
        Me.lbl16.TabIndex = 92
        Me.lbl16.Text = "ON"
        '
        'lbl22
        '
        Me.lbl22.BackColor = System.Drawing.Color.White
        Me.lbl22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl22.Location = New System.Drawing.Point(326, 258)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(33, 17)
        Me.lbl22.TabIndex = 91
        Me.lbl22.Text = "ON"
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.White
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl13.Location = New System.Drawing.Point(326, 32)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(33, 17)
        Me.lbl13.TabIndex = 90
        Me.lbl13.Text = "ON"
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.White
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl15.Location = New System.Drawing.Point(326, 82)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(33, 17)
        Me.lbl15.TabIndex = 89
        Me.lbl15.Text = "ON"
        '
        'lbl21
        '
        Me.lbl21.BackColor = System.Drawing.Color.White
        Me.lbl21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl21.Location = New System.Drawing.Point(326, 233)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(33, 17)
        Me.lbl21.TabIndex = 88
        Me.lbl21.Text = "ON"
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.White
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl12.Location = New System.Drawing.Point(45, 316)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(32, 17)
        Me.lbl12.TabIndex = 87
        Me.lbl12.Text = "ON"
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.White
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl5.Location = New System.Drawing.Point(45, 134)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(32, 17)
        Me.lbl5.TabIndex = 86
        Me.lbl5.Text = "ON"
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.White
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl11.Location = New System.Drawing.Point(45, 290)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(32, 17)
        Me.lbl11.TabIndex = 85
        Me.lbl11.Text = "ON"
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.White
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl10.Location = New System.Drawing.Point(45, 264)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(32, 17)
        Me.lbl10.TabIndex = 84
        Me.lbl10.Text = "ON"
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.White
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl9.Location = New System.Drawing.Point(45, 238)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(32, 17)
        Me.lbl9.TabIndex = 83
        Me.lbl9.Text = "ON"
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.White
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl8.Location = New System.Drawing.Point(45, 212)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(32, 17)
        Me.lbl8.TabIndex = 82
        Me.lbl8.Text = "ON"
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.White
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl7.Location = New System.Drawing.Point(45, 186)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(32, 17)
        Me.lbl7.TabIndex = 81
        Me.lbl7.Text = "ON"
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.White
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl6.Location = New System.Drawing.Point(45, 160)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(32, 17)
        Me.lbl6.TabIndex = 80
        Me.lbl6.Text = "ON"
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.White
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl4.Location = New System.Drawing.Point(45, 108)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(32, 17)
        Me.lbl4.TabIndex = 79
        Me.lbl4.Text = "ON"
        '
        'lbl23
        '
        Me.lbl23.BackColor = System.Drawing.Color.White
        Me.lbl23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl23.Location = New System.Drawing.Point(326, 283)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(33, 17)
        Me.lbl23.TabIndex = 78
        Me.lbl23.Text = "ON"
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.White
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl3.Location = New System.Drawing.Point(45, 82)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(32, 17)
        Me.lbl3.TabIndex = 77
        Me.lbl3.Text = "ON"
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.White
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl2.Location = New System.Drawing.Point(45, 56)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(32, 17)
        Me.lbl2.TabIndex = 76
        Me.lbl2.Text = "ON"
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.White
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1.Location = New System.Drawing.Point(45, 30)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(32, 17)
        Me.lbl1.TabIndex = 75
        Me.lbl1.Text = "ON"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label74.Location = New System.Drawing.Point(372, 209)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(182, 13)
        Me.Label74.TabIndex = 73
        Me.Label74.Text = "Keystrokes Recording (Key Logger)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label73.Location = New System.Drawing.Point(372, 184)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(149, 13)
        Me.Label73.TabIndex = 72
        Me.Label73.Text = "Clipboard Usage Recording"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label72.Location = New System.Drawing.Point(372, 158)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(132, 13)
        Me.Label72.TabIndex = 71
        Me.Label72.Text = "Printer Usage Recording"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label58.Location = New System.Drawing.Point(372, 58)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(141, 13)
        Me.Label58.TabIndex = 70
        Me.Label58.Text = "Program Usage Recording"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.Location = New System.Drawing.Point(372, 133)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(127, 13)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "File(s) Usage Recording"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label71.Location = New System.Drawing.Point(87, 317)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(194, 13)
        Me.Label71.TabIndex = 68
        Me.Label71.Text = "Media Player Blocking (Audio/Video)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label70.Location = New System.Drawing.Point(87, 135)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(123, 13)
        Me.Label70.TabIndex = 67
        Me.Label70.Text = "Block viewing Image(s)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label69.Location = New System.Drawing.Point(372, 108)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(145, 13)
        Me.Label69.TabIndex = 66
        Me.Label69.Text = "Internet Time Management"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label68.Location = New System.Drawing.Point(87, 291)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(146, 13)
        Me.Label68.TabIndex = 65
        Me.Label68.Text = "P2P Application(s) Blocking"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label67.Location = New System.Drawing.Point(87, 265)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(156, 13)
        Me.Label67.TabIndex = 64
        Me.Label67.Text = "Game application(s) Blocking"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label66.Location = New System.Drawing.Point(87, 239)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(182, 13)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "Watch Website (Take a Sceenshot)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label65.Location = New System.Drawing.Point(87, 213)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(146, 13)
        Me.Label65.TabIndex = 62
        Me.Label65.Text = "Privacy Manager Protection"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label64.Location = New System.Drawing.Point(87, 187)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(189, 13)
        Me.Label64.TabIndex = 61
        Me.Label64.Text = "Dynamic Content Filtering/ Analysis"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label63.Location = New System.Drawing.Point(87, 161)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(82, 13)
        Me.Label63.TabIndex = 60
        Me.Label63.Text = "Popup Blocker"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label62.Location = New System.Drawing.Point(372, 259)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(134, 13)
        Me.Label62.TabIndex = 59
        Me.Label62.Text = "Folder Acess Restrictions"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label61.Location = New System.Drawing.Point(372, 33)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(165, 13)
        Me.Label61.TabIndex = 58
        Me.Label61.Text = "Email Sent/Received Recording"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label60.Location = New System.Drawing.Point(372, 83)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(171, 13)
        Me.Label60.TabIndex = 57
        Me.Label60.Text = "Recieved Web Mail(s) Recording"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label59.Location = New System.Drawing.Point(87, 109)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(178, 13)
        Me.Label59.TabIndex = 56
        Me.Label59.Text = "Email Application usage Blocking"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label57.Location = New System.Drawing.Point(372, 234)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(207, 13)
        Me.Label57.TabIndex = 54
        Me.Label57.Text = "Restrict Credit Card Usage (Buy Online)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.Location = New System.Drawing.Point(372, 284)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(175, 13)
        Me.Label47.TabIndex = 53
        Me.Label47.Text = "Blocking of Gambling Website(s)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.Location = New System.Drawing.Point(87, 83)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(165, 13)
        Me.Label45.TabIndex = 52
        Me.Label45.Text = "Blocking of Gaming Website(s)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.Location = New System.Drawing.Point(87, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(211, 13)
        Me.Label35.TabIndex = 51
        Me.Label35.Text = "Block Website(s) from Administrator List"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Location = New System.Drawing.Point(87, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(210, 13)
        Me.Label31.TabIndex = 50
        Me.Label31.Text = "Allow website(s) from Administrator List"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton23, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton24, 0, 0)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, -12)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(41, 14)
        Me.TableLayoutPanel12.TabIndex = 66
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(23, 3)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(15, 8)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "No"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton24.Checked = True
        Me.RadioButton24.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(14, 8)
        Me.RadioButton24.TabIndex = 0
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Yes"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton25, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton26, 0, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(50, -12)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(42, 14)
        Me.TableLayoutPanel13.TabIndex = 65
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(24, 3)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(15, 8)
        Me.RadioButton25.TabIndex = 1
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "No"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton26.Checked = True
        Me.RadioButton26.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(15, 8)
        Me.RadioButton26.TabIndex = 0
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Yes"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButton27, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.RadioButton28, 0, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(50, 8)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(42, 14)
        Me.TableLayoutPanel14.TabIndex = 64
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(24, 3)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(15, 8)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "No"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton28.Checked = True
        Me.RadioButton28.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(15, 8)
        Me.RadioButton28.TabIndex = 0
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "Yes"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton29, 1, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel15.TabIndex = 0
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(103, 3)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "No"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton30.Checked = True
        Me.RadioButton30.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(14, 8)
        Me.RadioButton30.TabIndex = 0
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Yes"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(-61, 196)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(365, 19)
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "Maximum allowable time for internet access per Week (in hours)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(-61, 217)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(372, 19)
        Me.CheckBox2.TabIndex = 24
        Me.CheckBox2.Text = "Maximum allowable time for internet access per Month (in hours)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(-61, 238)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(112, 19)
        Me.CheckBox3.TabIndex = 25
        Me.CheckBox3.Text = "Remind the user"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(316, 193)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(35, 22)
        Me.NumericUpDown1.TabIndex = 26
        Me.NumericUpDown1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(316, 216)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(35, 22)
        Me.NumericUpDown2.TabIndex = 27
        Me.NumericUpDown2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(49, 237)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(35, 22)
        Me.NumericUpDown3.TabIndex = 28
        Me.NumericUpDown3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(86, 239)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(225, 15)
        Me.Label91.TabIndex = 29
        Me.Label91.Text = "minutes prior to blocking internet access."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label92)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label93)
        Me.GroupBox1.Controls.Add(Me.Label94)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox1.Controls.Add(Me.AxMSFlexGrid1)
        Me.GroupBox1.Location = New System.Drawing.Point(-26, 270)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(547, 254)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(518, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 22)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Red
        Me.Label92.Location = New System.Drawing.Point(290, 20)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(171, 15)
        Me.Label92.TabIndex = 31
        Me.Label92.Text = "Note: Block all internet activity."
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.OrangeRed
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(178, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 27)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Block All Time"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.YellowGreen
        Me.Button3.BackgroundImage = My.Resources.Resources.Green
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(71, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 27)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Allow All Time"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(65, 231)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(414, 15)
        Me.Label93.TabIndex = 24
        Me.Label93.Text = "Click or drag on Hours for which you want to Block and Allow Internet usage."
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Location = New System.Drawing.Point(3, 45)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(65, 15)
        Me.Label94.TabIndex = 23
        Me.Label94.Text = "Daily Limit"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(6, 203)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown4.TabIndex = 7
        Me.NumericUpDown4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(6, 180)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown5.TabIndex = 6
        Me.NumericUpDown5.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(6, 157)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown6.TabIndex = 5
        Me.NumericUpDown6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(6, 134)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown7.TabIndex = 4
        Me.NumericUpDown7.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(6, 111)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown8.TabIndex = 3
        Me.NumericUpDown8.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(6, 88)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown9.TabIndex = 2
        Me.NumericUpDown9.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(6, 65)
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(36, 22)
        Me.NumericUpDown10.TabIndex = 1
    End Sub

End Class
