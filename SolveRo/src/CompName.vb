Imports System.Net.Dns

Public Class CompName
    Public Class _dns

        ' Function to get the computer name
        Public Function ComputerName() As String
            ' Host name of the machine running this server, via System.Net.Dns.
            Return GetHostName()
        End Function

        ' Function to get User Name 
        Public Function UserName() As String
            Return Environment.UserName
        End Function

    End Class
End Class
