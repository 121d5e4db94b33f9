' Stands in for Crystal Reports' parameter values (CrystalDecisions.Shared): see Engine.vb.
Imports System.Collections.Generic

Namespace CrystalDecisions.Shared

    Public Class ParameterDiscreteValue
        Public Value As Object
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterDiscreteValue)
    End Class

End Namespace
