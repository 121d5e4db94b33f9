' The typed DataSet that frm4806SelectPrint's designer creates (DataSetName, Locale and
' ISupportInitialize come from DataSet). No code fills it.
Public Class DS4806XPrint
    Inherits DataSet
End Class
