Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frm499R2cW2c
	Inherits System.Windows.Forms.Form
	
	#Region "Windows Form Designer Code"
#End Region 
End Class
