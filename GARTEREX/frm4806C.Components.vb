' Declares the form's context menu, error provider and tooltip as WithEvents fields, letting
' Handles clauses attach their events.
Partial Public Class frm4806C
	Inherits System.Windows.Forms.Form
    Friend WithEvents CEGContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip

End Class
