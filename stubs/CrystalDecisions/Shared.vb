' Stands in for Crystal Reports' CrystalDecisions.Shared: the parameter field seen from outside the
' engine, and the two types the report classes name.
Namespace CrystalDecisions.Shared
    Public Interface IParameterField
        ReadOnly Property Name() As String
        ReadOnly Property Value() As Object
    End Interface

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace
