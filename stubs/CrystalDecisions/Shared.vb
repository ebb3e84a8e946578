' stand-in: Crystal Reports parameter types (CrystalDecisions.Shared); they only carry the values
' that the programs hand to the stand-in viewer.
Namespace CrystalDecisions.Shared

    Public Class ParameterValue
    End Class

    Public Class ParameterRangeValue
        Inherits ParameterValue

        Public Property StartValue() As Object
        Public Property EndValue() As Object
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterValue)
    End Class

    Public Class ParameterField
        Private ReadOnly m_values As New ParameterValues()

        Public Property ParameterFieldName() As String = ""

        Public ReadOnly Property CurrentValues() As ParameterValues
            Get
                Return m_values
            End Get
        End Property
    End Class

    Public Class ParameterFields
        Inherits List(Of ParameterField)
    End Class

End Namespace
