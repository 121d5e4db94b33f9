' The program's designed reports. Each names its tables in the order that the callers' Tables(0)
' and Tables(1) and frmReportViewer (the screen's table first, tblEntityInfo second) bind them,
' and the parameters its callers set: Amended marks an amended return and stays False until set.
Imports CrystalDecisions.CrystalReports.Engine

' Form 480.6A, payer's original
Public Class rpt4806A
    Inherits ReportClass
    Public Sub New()
        DefineTables("tbl4806X", "tblEntityInfo")
        DefineParameter("Amended", False)
    End Sub
End Class

' Form 480.6B, payer's original
Public Class rpt4806B
    Inherits ReportClass
    Public Sub New()
        DefineTables("tbl4806X", "tblEntityInfo")
        DefineParameter("Amended", False)
    End Sub
End Class

' Form 480.6C, payer's original
Public Class rpt4806C
    Inherits ReportClass
    Public Sub New()
        DefineTables("tbl4806X", "tblEntityInfo")
        DefineParameter("Amended", False)
    End Sub
End Class

' Form 480.6A, copy
Public Class rpt4806ADup
    Inherits ReportClass
    Public Sub New()
        DefineTables("tbl4806X", "tblEntityInfo")
        DefineParameter("Amended", False)
    End Sub
End Class

' Form 480.6B, copy
Public Class rpt4806BDup
    Inherits ReportClass
    Public Sub New()
        DefineTables("tbl4806X", "tblEntityInfo")
        DefineParameter("Amended", False)
    End Sub
End Class

' Form 480.6C, copy
Public Class rpt4806CDup
    Inherits ReportClass
    Public Sub New()
        DefineTables("tbl4806X", "tblEntityInfo")
        DefineParameter("Amended", False)
    End Sub
End Class

' Form 480.6B.1, page 1
Public Class rpt4806B1P1
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF4806B1", "tblEntityInfo", "qry4806B1")
    End Sub
End Class

' Form 480.6B.1, page 2
Public Class rpt4806B1P2
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF4806B1", "qry4806B1")
    End Sub
End Class

' Form 480.30, page 1
Public Class rpt48030P1
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF48030", "tblEntityInfo", "qryF48030")
    End Sub
End Class

' Form 480.30, page 2
Public Class rpt48030P2
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF48030")
    End Sub
End Class

' Form 480.5
Public Class rpt4805
    Inherits ReportClass
    Public Sub New()
        DefineTables("qryF4805", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2/W-2PR, copies B and C
Public Class rptW_2BC
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2W2", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2/W-2PR, employer's copy D
Public Class rptW_2D
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2W2", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2/W-2PR, social security copy A
Public Class rptW_2A
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2W2", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2/W-2PR, original
Public Class rptW_2Orig
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2W2", "tblEntityInfo")
    End Sub
End Class

' Form 499R-3
Public Class rpt499R_3
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R3", "tblEntityInfo", "qrySummary_F499R3")
    End Sub
End Class

' Form 499R-2c/W-2cPR, copies B and C
Public Class rpt499R_2cW2cCopyBC
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2cW2c", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2c/W-2cPR, employer's copy D
Public Class rpt499R_2cW2cCopyD
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2cW2c", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2c/W-2cPR, original
Public Class rpt499R_2cW2cOriginal
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2cW2c", "tblEntityInfo")
    End Sub
End Class

' Form 499R-2c/W-2cPR, social security copy A
Public Class rpt499R_2cW2cCopyA
    Inherits ReportClass
    Public Sub New()
        DefineTables("tblF499R2cW2c", "tblEntityInfo")
    End Sub
End Class
