Partial Class frmWizardNew
    Private Sub InitializeComponentPart3()
    End Sub
End Class
