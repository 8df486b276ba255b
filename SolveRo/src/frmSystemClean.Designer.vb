<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemClean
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemClean))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdApply = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.chkAutoComplete = New System.Windows.Forms.CheckBox
        Me.chkBrowserCache = New System.Windows.Forms.CheckBox
        Me.chkBrowserHistory = New System.Windows.Forms.CheckBox
        Me.chkIndexdat = New System.Windows.Forms.CheckBox
        Me.chkSystemCookies = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cmdApply)
        Me.Panel1.Controls.Add(Me.cmdClose)
        Me.Panel1.Location = New System.Drawing.Point(0, 250)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(438, 58)
        Me.Panel1.TabIndex = 5
        '
        'cmdApply
        '
        Me.cmdApply.BackgroundImage = CType(resources.GetObject("cmdApply.BackgroundImage"), System.Drawing.Image)
        Me.cmdApply.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdApply.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdApply.ForeColor = System.Drawing.Color.White
        Me.cmdApply.Location = New System.Drawing.Point(258, 16)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(80, 26)
        Me.cmdApply.TabIndex = 9
        Me.cmdApply.Text = "Clean Now"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.BackgroundImage = CType(resources.GetObject("cmdClose.BackgroundImage"), System.Drawing.Image)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.ForeColor = System.Drawing.Color.White
        Me.cmdClose.Location = New System.Drawing.Point(344, 16)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 26)
        Me.cmdClose.TabIndex = 8
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'chkAutoComplete
        '
        Me.chkAutoComplete.AutoSize = True
        Me.chkAutoComplete.Location = New System.Drawing.Point(55, 85)
        Me.chkAutoComplete.Name = "chkAutoComplete"
        Me.chkAutoComplete.Size = New System.Drawing.Size(110, 19)
        Me.chkAutoComplete.TabIndex = 6
        Me.chkAutoComplete.Text = " Auto Complete"
        Me.chkAutoComplete.UseVisualStyleBackColor = True
        '
        'chkBrowserCache
        '
        Me.chkBrowserCache.AutoSize = True
        Me.chkBrowserCache.Location = New System.Drawing.Point(55, 110)
        Me.chkBrowserCache.Name = "chkBrowserCache"
        Me.chkBrowserCache.Size = New System.Drawing.Size(107, 19)
        Me.chkBrowserCache.TabIndex = 7
        Me.chkBrowserCache.Text = " Browser Cache"
        Me.chkBrowserCache.UseVisualStyleBackColor = True
        '
        'chkBrowserHistory
        '
        Me.chkBrowserHistory.AutoSize = True
        Me.chkBrowserHistory.Location = New System.Drawing.Point(55, 135)
        Me.chkBrowserHistory.Name = "chkBrowserHistory"
        Me.chkBrowserHistory.Size = New System.Drawing.Size(112, 19)
        Me.chkBrowserHistory.TabIndex = 8
        Me.chkBrowserHistory.Text = " Browser History"
        Me.chkBrowserHistory.UseVisualStyleBackColor = True
        '
        'chkIndexdat
        '
        Me.chkIndexdat.AutoSize = True
        Me.chkIndexdat.Location = New System.Drawing.Point(55, 160)
        Me.chkIndexdat.Name = "chkIndexdat"
        Me.chkIndexdat.Size = New System.Drawing.Size(152, 19)
        Me.chkIndexdat.TabIndex = 9
        Me.chkIndexdat.Text = " Index.dat (Visited URLs)"
        Me.chkIndexdat.UseVisualStyleBackColor = True
        '
        'chkSystemCookies
        '
        Me.chkSystemCookies.AutoSize = True
        Me.chkSystemCookies.Location = New System.Drawing.Point(55, 185)
        Me.chkSystemCookies.Name = "chkSystemCookies"
        Me.chkSystemCookies.Size = New System.Drawing.Size(336, 19)
        Me.chkSystemCookies.TabIndex = 10
        Me.chkSystemCookies.Text = " System Cookies, Temporary Files, Temporary Internet Files"
        Me.chkSystemCookies.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 60)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Clear cookies,  browser's cache, history and other internet tracks to protect you" & _
            "r privacy. You decide what you want to keep and what you don't want to share wit" & _
            "h others."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(90, 223)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(241, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "This Settings apply only on Online System(s)"
        '
        'frmSystemClean
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(434, 307)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkSystemCookies)
        Me.Controls.Add(Me.chkIndexdat)
        Me.Controls.Add(Me.chkBrowserHistory)
        Me.Controls.Add(Me.chkBrowserCache)
        Me.Controls.Add(Me.chkAutoComplete)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSystemClean"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Responsible Surfing : System Clean"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents chkAutoComplete As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrowserCache As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrowserHistory As System.Windows.Forms.CheckBox
    Friend WithEvents chkIndexdat As System.Windows.Forms.CheckBox
    Friend WithEvents chkSystemCookies As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
