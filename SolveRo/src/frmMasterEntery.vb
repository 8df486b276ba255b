''' <summary>
''' The shared entry dialog of AddDataFormData. Each showing starts with the "Enter Data Here"
''' placeholder, which AddDataFormData reads as nothing entered.
''' </summary>
Public Class frmMasterEntery
    Private Sub frmMasterEntery_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then TextBox1.Text = "Enter Data Here" : TextBox1.SelectAll()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Close()
    End Sub
End Class
