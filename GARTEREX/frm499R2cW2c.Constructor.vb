Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frm499R2cW2c
	Inherits System.Windows.Forms.Form
	
	#Region "Windows Form Designer Code"
	' CorrNum picks the table (1 = tblF499R2cW2c1, 2 = tblF499R2cW2c2); FilterID 0 creates a new
	' correction from AmendedDS, any other value opens that saved correction.
	Public Sub New(ByVal CorrNum As Integer, ByVal FilterID As Long)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		CNum = CorrNum
		FilterF499R2W2ID = FilterID
		DataTag = "W2Data"
		IDTag = "ID"
		PrimaryTag = "PrimaryKey"
	End Sub
#End Region 
End Class
