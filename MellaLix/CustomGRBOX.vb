' Treats the child radio buttons as one value: reading returns the checked button's Tag, writing
' checks the button whose Tag equals the value.
Imports System.ComponentModel

<ToolboxBitmap(GetType(CustomGRBOX), "VALRENO.ico"), _
CategoryAttribute("Group Box") _
, DescriptionAttribute("This Group Box implements the get/set value using the radio buttons tag.")> _
Public Class CustomGRBOX
	Inherits System.Windows.Forms.GroupBox


	Public Property RBLValue() As Object
		Get
			Dim RdBtn As RadioButton
			Dim i As Integer
			' The first checked button wins; with none checked the property returns Nothing.
			For i = 0 To Me.Controls.Count - 1
				RdBtn = TryCast(Me.Controls(i), RadioButton)
				If RdBtn Is Nothing Then Continue For
				If RdBtn.Checked Then
					Return RdBtn.Tag

				End If
			Next i
		End Get
		Set(ByVal Value As Object)
			Dim RdBtn As RadioButton
			Dim i As Integer
			For i = 0 To Me.Controls.Count - 1
				RdBtn = TryCast(Me.Controls(i), RadioButton)
				If RdBtn Is Nothing Then Continue For
				' If no Tag matches, every radio button is left unchecked.
				If RdBtn.Tag = Value Then
					RdBtn.Checked = True
					Exit For
				Else
					RdBtn.Checked = False
				End If
			Next i
		End Set
	End Property

End Class
