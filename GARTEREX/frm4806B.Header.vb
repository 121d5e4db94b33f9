Imports CrystalDecisions.Shared

Partial Public Class frm4806B
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "


#End Region


End Class
