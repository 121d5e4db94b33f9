Partial Class frm48030
    Inherits System.Windows.Forms.Form


End Class
