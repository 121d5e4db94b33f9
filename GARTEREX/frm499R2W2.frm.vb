Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Partial Public Class frm499R2W2
	Inherits System.Windows.Forms.Form
	
End Class
