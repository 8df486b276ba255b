''' <summary>
''' The e-mail alert settings that clsSettings holds for every group: loaded with LOAD_AlertSettings,
''' saved with SAVE_AlertSettings.
''' </summary>
Public Class frmEmailAlert
    Private objSettings As New clsSettings

    Private Sub frmEmailAlert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        objSettings.LOAD_AlertSettings()
        With objSettings
            txtEmail1.Text = .m_strTxtEmail1
            txtEmail2.Text = .m_strTxtEmail2
            txtEmail3.Text = .m_strTxtEmail3
            chkEmailAddress1.Checked = .m_bEmailAddress1
            chkEmailAddress2.Checked = .m_bEmailAddress2
            chkEmailAddress3.Checked = .m_bEmailAddress3
            chkSendReportOnStartup.Checked = .m_bSendReportOnStartup
            chkSendReportOnTime.Checked = .m_bSendReportOnTime
            ' The picker can't show year 1, the date part of a time-of-day field.
            dtReportsSendTime.Value = Today.Add(.m_dReportsSendTime.TimeOfDay)
            nuAlertTimeFrequacey.Value = .m_nAlertTimeFrequacey
            chkAlertMailSend.Checked = .m_bAlertMailSend
            chkAlertPrograme.Checked = .m_bAlertPrograme
            chkAlertWebBlockMail.Checked = .m_bAlertWebBlockMail
            chkAlertWordDetacte.Checked = .m_bAlertWordDetacte
        End With
        If Err.Number <> 0 Then AddErrorLog(Err, "frmEmailAlert_Load:frmEmailAlert")
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        On Error Resume Next
        With objSettings
            .m_strTxtEmail1 = txtEmail1.Text
            .m_strTxtEmail2 = txtEmail2.Text
            .m_strTxtEmail3 = txtEmail3.Text
            .m_bEmailAddress1 = chkEmailAddress1.Checked
            .m_bEmailAddress2 = chkEmailAddress2.Checked
            .m_bEmailAddress3 = chkEmailAddress3.Checked
            .m_bSendReportOnStartup = chkSendReportOnStartup.Checked
            .m_bSendReportOnTime = chkSendReportOnTime.Checked
            .m_dReportsSendTime = New Date(dtReportsSendTime.Value.TimeOfDay.Ticks)
            .m_nAlertTimeFrequacey = nuAlertTimeFrequacey.Value
            .m_bAlertMailSend = chkAlertMailSend.Checked
            .m_bAlertPrograme = chkAlertPrograme.Checked
            .m_bAlertWebBlockMail = chkAlertWebBlockMail.Checked
            .m_bAlertWordDetacte = chkAlertWordDetacte.Checked
        End With
        objSettings.SAVE_AlertSettings()
        If Err.Number <> 0 Then AddErrorLog(Err, "cmdSave_Click:frmEmailAlert")
        Close()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
