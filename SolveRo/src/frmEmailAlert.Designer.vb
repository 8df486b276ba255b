<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailAlert
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkEmailAddress1 = New System.Windows.Forms.CheckBox
        Me.txtEmail1 = New System.Windows.Forms.TextBox
        Me.chkEmailAddress2 = New System.Windows.Forms.CheckBox
        Me.txtEmail2 = New System.Windows.Forms.TextBox
        Me.chkEmailAddress3 = New System.Windows.Forms.CheckBox
        Me.txtEmail3 = New System.Windows.Forms.TextBox
        Me.chkSendReportOnStartup = New System.Windows.Forms.CheckBox
        Me.chkSendReportOnTime = New System.Windows.Forms.CheckBox
        Me.dtReportsSendTime = New System.Windows.Forms.DateTimePicker
        Me.lblAlertTimeFrequacey = New System.Windows.Forms.Label
        Me.nuAlertTimeFrequacey = New System.Windows.Forms.NumericUpDown
        Me.chkAlertMailSend = New System.Windows.Forms.CheckBox
        Me.chkAlertPrograme = New System.Windows.Forms.CheckBox
        Me.chkAlertWebBlockMail = New System.Windows.Forms.CheckBox
        Me.chkAlertWordDetacte = New System.Windows.Forms.CheckBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'chkEmailAddress1
        '
        Me.chkEmailAddress1.Location = New System.Drawing.Point(12, 12)
        Me.chkEmailAddress1.Name = "chkEmailAddress1"
        Me.chkEmailAddress1.Size = New System.Drawing.Size(120, 20)
        Me.chkEmailAddress1.Text = "E-mail address 1"
        '
        'txtEmail1
        '
        Me.txtEmail1.Location = New System.Drawing.Point(135, 12)
        Me.txtEmail1.Name = "txtEmail1"
        Me.txtEmail1.Size = New System.Drawing.Size(245, 20)
        '
        'chkEmailAddress2
        '
        Me.chkEmailAddress2.Location = New System.Drawing.Point(12, 40)
        Me.chkEmailAddress2.Name = "chkEmailAddress2"
        Me.chkEmailAddress2.Size = New System.Drawing.Size(120, 20)
        Me.chkEmailAddress2.Text = "E-mail address 2"
        '
        'txtEmail2
        '
        Me.txtEmail2.Location = New System.Drawing.Point(135, 40)
        Me.txtEmail2.Name = "txtEmail2"
        Me.txtEmail2.Size = New System.Drawing.Size(245, 20)
        '
        'chkEmailAddress3
        '
        Me.chkEmailAddress3.Location = New System.Drawing.Point(12, 68)
        Me.chkEmailAddress3.Name = "chkEmailAddress3"
        Me.chkEmailAddress3.Size = New System.Drawing.Size(120, 20)
        Me.chkEmailAddress3.Text = "E-mail address 3"
        '
        'txtEmail3
        '
        Me.txtEmail3.Location = New System.Drawing.Point(135, 68)
        Me.txtEmail3.Name = "txtEmail3"
        Me.txtEmail3.Size = New System.Drawing.Size(245, 20)
        '
        'chkSendReportOnStartup
        '
        Me.chkSendReportOnStartup.Location = New System.Drawing.Point(12, 104)
        Me.chkSendReportOnStartup.Name = "chkSendReportOnStartup"
        Me.chkSendReportOnStartup.Size = New System.Drawing.Size(250, 20)
        Me.chkSendReportOnStartup.Text = "Send the report on startup"
        '
        'chkSendReportOnTime
        '
        Me.chkSendReportOnTime.Location = New System.Drawing.Point(12, 130)
        Me.chkSendReportOnTime.Name = "chkSendReportOnTime"
        Me.chkSendReportOnTime.Size = New System.Drawing.Size(160, 20)
        Me.chkSendReportOnTime.Text = "Send the report at"
        '
        'dtReportsSendTime
        '
        Me.dtReportsSendTime.Location = New System.Drawing.Point(180, 130)
        Me.dtReportsSendTime.Name = "dtReportsSendTime"
        Me.dtReportsSendTime.Size = New System.Drawing.Size(100, 20)
        Me.dtReportsSendTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtReportsSendTime.ShowUpDown = True
        '
        'lblAlertTimeFrequacey
        '
        Me.lblAlertTimeFrequacey.Location = New System.Drawing.Point(12, 160)
        Me.lblAlertTimeFrequacey.Name = "lblAlertTimeFrequacey"
        Me.lblAlertTimeFrequacey.Size = New System.Drawing.Size(160, 20)
        Me.lblAlertTimeFrequacey.Text = "Alert frequency (hours)"
        '
        'nuAlertTimeFrequacey
        '
        Me.nuAlertTimeFrequacey.Location = New System.Drawing.Point(180, 158)
        Me.nuAlertTimeFrequacey.Name = "nuAlertTimeFrequacey"
        Me.nuAlertTimeFrequacey.Size = New System.Drawing.Size(60, 20)
        Me.nuAlertTimeFrequacey.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'chkAlertMailSend
        '
        Me.chkAlertMailSend.Location = New System.Drawing.Point(12, 192)
        Me.chkAlertMailSend.Name = "chkAlertMailSend"
        Me.chkAlertMailSend.Size = New System.Drawing.Size(300, 20)
        Me.chkAlertMailSend.Text = "Alert on e-mail sent"
        '
        'chkAlertPrograme
        '
        Me.chkAlertPrograme.Location = New System.Drawing.Point(12, 216)
        Me.chkAlertPrograme.Name = "chkAlertPrograme"
        Me.chkAlertPrograme.Size = New System.Drawing.Size(300, 20)
        Me.chkAlertPrograme.Text = "Alert on blocked programs"
        '
        'chkAlertWebBlockMail
        '
        Me.chkAlertWebBlockMail.Location = New System.Drawing.Point(12, 240)
        Me.chkAlertWebBlockMail.Name = "chkAlertWebBlockMail"
        Me.chkAlertWebBlockMail.Size = New System.Drawing.Size(300, 20)
        Me.chkAlertWebBlockMail.Text = "Alert on blocked web pages"
        '
        'chkAlertWordDetacte
        '
        Me.chkAlertWordDetacte.Location = New System.Drawing.Point(12, 264)
        Me.chkAlertWordDetacte.Name = "chkAlertWordDetacte"
        Me.chkAlertWordDetacte.Size = New System.Drawing.Size(300, 20)
        Me.chkAlertWordDetacte.Text = "Alert on detected words"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(224, 296)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 25)
        Me.cmdSave.Text = "Save"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(305, 296)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 25)
        Me.cmdClose.Text = "Close"
        '
        'frmEmailAlert
        '
        Me.ClientSize = New System.Drawing.Size(392, 333)
        Me.Controls.Add(Me.chkEmailAddress1)
        Me.Controls.Add(Me.txtEmail1)
        Me.Controls.Add(Me.chkEmailAddress2)
        Me.Controls.Add(Me.txtEmail2)
        Me.Controls.Add(Me.chkEmailAddress3)
        Me.Controls.Add(Me.txtEmail3)
        Me.Controls.Add(Me.chkSendReportOnStartup)
        Me.Controls.Add(Me.chkSendReportOnTime)
        Me.Controls.Add(Me.dtReportsSendTime)
        Me.Controls.Add(Me.lblAlertTimeFrequacey)
        Me.Controls.Add(Me.nuAlertTimeFrequacey)
        Me.Controls.Add(Me.chkAlertMailSend)
        Me.Controls.Add(Me.chkAlertPrograme)
        Me.Controls.Add(Me.chkAlertWebBlockMail)
        Me.Controls.Add(Me.chkAlertWordDetacte)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmailAlert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-mail Alert Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkEmailAddress1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtEmail1 As System.Windows.Forms.TextBox
    Friend WithEvents chkEmailAddress2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtEmail2 As System.Windows.Forms.TextBox
    Friend WithEvents chkEmailAddress3 As System.Windows.Forms.CheckBox
    Friend WithEvents txtEmail3 As System.Windows.Forms.TextBox
    Friend WithEvents chkSendReportOnStartup As System.Windows.Forms.CheckBox
    Friend WithEvents chkSendReportOnTime As System.Windows.Forms.CheckBox
    Friend WithEvents dtReportsSendTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAlertTimeFrequacey As System.Windows.Forms.Label
    Friend WithEvents nuAlertTimeFrequacey As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkAlertMailSend As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlertPrograme As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlertWebBlockMail As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlertWordDetacte As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
