' Stands in for the MSMask ActiveX control (MSMASK32.OCX, AxMSMask.AxMaskEdBox): a masked text box
' for a telephone number. No COM here, so the saved OcxState is only kept, and the mask it held is
' the default of this box.
Imports System.ComponentModel

Namespace AxMSMask
    Public Class AxMaskEdBox
        Inherits MaskedTextBox
        Implements ISupportInitialize

        Public Sub New()
            Mask = "(999) 000-0000"
        End Sub

        Public Property OcxState As AxHost.State

        'The text shown, mask characters included.
        Public Property defaultText() As String
            Get
                Return Text
            End Get
            Set(ByVal Value As String)
                Text = Value
            End Set
        End Property

        'The characters typed, without the mask's literals.
        Public ReadOnly Property ClipText() As String
            Get
                Return MaskedTextProvider.ToString(False, False)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
