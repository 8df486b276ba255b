Public NotInheritable Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        'Application title
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = "Responsible Surfing" & vbCrLf & "Server"
        Else
            ApplicationTitle.Text = "Responsible Surfing" & vbCrLf & "Server"
        End If

        ' The designer text is the format pattern; minor is padded to two digits, so version 1.5
        ' shows "Version 1.05".
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Copyright info
        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
