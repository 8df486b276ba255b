<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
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
        Me.cbTable = New System.Windows.Forms.ComboBox
        Me.lvReport = New System.Windows.Forms.ListView
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cbTable
        '
        Me.cbTable.Location = New System.Drawing.Point(12, 12)
        Me.cbTable.Name = "cbTable"
        Me.cbTable.Size = New System.Drawing.Size(220, 21)
        Me.cbTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTable.Items.AddRange(New Object() {"tblRAlertLog", "tblRAppBlockLog", "tblRApplicationLog", "tblRChat", "tblRClipBoard", "tblREmails", "tblRFileWatcher", "tblRKeyBlocked", "tblRKeyLogger", "tblRPrinterWatcher", "tblRScreenShots", "tblRWebsiteLog"})
        '
        'lvReport
        '
        Me.lvReport.Location = New System.Drawing.Point(12, 40)
        Me.lvReport.Name = "lvReport"
        Me.lvReport.Size = New System.Drawing.Size(660, 330)
        Me.lvReport.FullRowSelect = True
        Me.lvReport.View = System.Windows.Forms.View.Details
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(597, 378)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 25)
        Me.cmdClose.Text = "Close"
        '
        'frmReport
        '
        Me.ClientSize = New System.Drawing.Size(684, 415)
        Me.Controls.Add(Me.cbTable)
        Me.Controls.Add(Me.lvReport)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbTable As System.Windows.Forms.ComboBox
    Friend WithEvents lvReport As System.Windows.Forms.ListView
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
