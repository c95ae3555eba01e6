Namespace Global.App

    ''' <summary>
    ''' Literals that the code reads by number. Their texts are not part of this source, so every
    ''' lookup answers Nothing.
    ''' </summary>
    Public NotInheritable Class StringTable
        Public Shared Function GetString(ByVal id As Integer) As String
            Return Nothing
        End Function
    End Class

    Public NotInheritable Class NumericLiterals
        Public Shared Function GetValue(ByVal id As Integer) As Long
            Return Nothing
        End Function

        Public Shared Function GetInt32(ByVal id As Integer) As Integer
            Return Nothing
        End Function

        Public Shared Function GetInteger(ByVal id As Integer) As Integer
            Return Nothing
        End Function

        Public Shared Function GetDouble(ByVal id As Integer) As Double
            Return Nothing
        End Function
    End Class

    Public NotInheritable Class Language
        Public Shared Function obtenerLiteral(ByVal id As Integer) As String
            Return Nothing
        End Function
    End Class

End Namespace
