<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSendMessage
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
        Me.lblCommand = New System.Windows.Forms.Label
        Me.lvWorkstation = New System.Windows.Forms.ListView
        Me.cmdSend = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCommand
        '
        Me.lblCommand.Location = New System.Drawing.Point(12, 9)
        Me.lblCommand.Name = "lblCommand"
        Me.lblCommand.Size = New System.Drawing.Size(500, 20)
        Me.lblCommand.TabIndex = 0
        '
        'lvWorkstation
        '
        Me.lvWorkstation.CheckBoxes = True
        Me.lvWorkstation.Columns.Add("Workstation", 140)
        Me.lvWorkstation.Columns.Add("IP Address", 110)
        Me.lvWorkstation.Columns.Add("Group", 100)
        Me.lvWorkstation.Columns.Add("Sent", 140)
        Me.lvWorkstation.FullRowSelect = True
        Me.lvWorkstation.Location = New System.Drawing.Point(12, 32)
        Me.lvWorkstation.Name = "lvWorkstation"
        Me.lvWorkstation.Size = New System.Drawing.Size(500, 200)
        Me.lvWorkstation.TabIndex = 1
        Me.lvWorkstation.View = System.Windows.Forms.View.Details
        '
        'cmdSend
        '
        Me.cmdSend.Location = New System.Drawing.Point(356, 240)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(75, 25)
        Me.cmdSend.TabIndex = 2
        Me.cmdSend.Text = "Send"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(437, 240)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 25)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "Close"
        '
        'frmSendMessage
        '
        Me.ClientSize = New System.Drawing.Size(524, 277)
        Me.Controls.Add(Me.lblCommand)
        Me.Controls.Add(Me.lvWorkstation)
        Me.Controls.Add(Me.cmdSend)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSendMessage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send to Workstations"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCommand As System.Windows.Forms.Label
    Friend WithEvents lvWorkstation As System.Windows.Forms.ListView
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
