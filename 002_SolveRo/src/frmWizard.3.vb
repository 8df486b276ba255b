Option Explicit On
Imports System.Drawing.Drawing2D
Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports ADODB
Partial Public Class frmWizard
	Inherits System.Windows.Forms.Form

#Region "Form Control"
#End Region

	
End Class
