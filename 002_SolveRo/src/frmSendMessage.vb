Public Class frmSendMessage
    Inherits System.Windows.Forms.Form
End Class
