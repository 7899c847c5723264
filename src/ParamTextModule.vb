''' <summary>
''' Turns form values into stored-procedure parameter values.
''' </summary>
Public Module ParamTextModule
    ''' <summary>The value trimmed, or DBNull when it is Nothing or blank, so empty fields save as NULL.</summary>
    Public Function ParamText(ByVal value As Object) As Object
        Dim text As String = Convert.ToString(value).Trim
        If text = "" Then Return DBNull.Value
        Return text
    End Function
End Module
