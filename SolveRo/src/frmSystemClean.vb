''' <summary>
''' Packs the five clean-up checkbox states into a HISTORY message for frmSendMessage, or just
''' closes. Errors in either handler are skipped over and logged afterwards rather than raised.
''' </summary>
Public Class frmSystemClean
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        On Error Resume Next
        Dispose()
        Close()

        If Err.Number <> 0 Then Call modMain.AddErrorLog(Err, "cmdClose_Click:frmSsytemClean")
    End Sub

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        On Error Resume Next

        ' Booleans concatenate as True or False in this fixed field order, so ticking only
        ' AutoComplete and Cookies gives HISTORY;True;False;False;False;True.
        SEND_MESS_STRING = "HISTORY;" & chkAutoComplete.Checked & ";" & chkBrowserCache.Checked & ";" & chkBrowserHistory.Checked & ";" & chkIndexdat.Checked & ";" & chkSystemCookies.Checked
        frmSendMessage.Show()
        Close()
        If Err.Number <> 0 Then Call modMain.AddErrorLog(Err, "cmdApply_Click:frmSsytemClean")
    End Sub
End Class
