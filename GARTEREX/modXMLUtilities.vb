' A module, so that its class is reached both as modXMLUtilities.EncryptXMLDocument
' (frm4806B.Records.vb, frm4806SelectPrint.vb) and by its bare name (frm4806C.Records.vb). The screens only
' create it; it holds nothing more.
Module modXMLUtilities
    Public Class EncryptXMLDocument
    End Class
End Module
