Option Strict Off
Option Explicit On


Partial Public Class frm4806B1
	Inherits System.Windows.Forms.Form
End Class
