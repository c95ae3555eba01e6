Imports Stock
Imports ConexionBD
Imports Utilidades
Imports PermisosEmpleado
Imports Listados

Namespace Global.App

    ''' <summary>
    ''' Holds application-wide state as shared module members: handles for the database, utilities
    ''' and employee permissions, numeric permission levels, the window title and four gray shades.
    ''' ColorForStatus turns a status number into one of those shades. ValuePair bundles two strings
    ''' that cannot be changed after construction.
    ''' </summary>
    Module AppGlobals

        ''' <summary>
        ''' The module never assigns these, so each stays Nothing until other code sets it.
        ''' </summary>
        Public Database As ConexionBD.ConexionBD
        Public Utilities As Utilidades.Utilidades1
        Public Permissions As PermisosEmpleado.PermisosEmpleado

        Public Const PermissionLevel1 As Integer = 1
        Public Const PermissionLevel2 As Integer = 2
        Public Const PermissionLevel3 As Integer = 3
        Public Const PermissionLevel4 As Integer = 4
        Public Const PermissionLevel5 As Integer = 5
        Public Const PermissionLevel6 As Integer = 6
        Public Const PermissionLevelTen As Integer = 10

        Public AppTitle As String = ""

        ''' <summary>
        ''' These are writable fields, so reassigning one changes what ColorForStatus returns for
        ''' its status.
        ''' </summary>
        Public SilverColor As Color = Color.Silver
        Public LightGrayColor As Color = Color.LightGray
        Public GainsboroColor As Color = Color.Gainsboro
        Public WhiteSmokeColor As Color = Color.WhiteSmoke

        Public Function ColorForStatus(ByVal status As Object) As Color

            Dim resultado As Color
            ' Status 3 yields Gainsboro; any value outside 1 to 4, such as 7, leaves resultado at
            ' its default, Color.Empty.
            Select Case status
                Case 1
                    resultado = SilverColor
                Case 2
                    resultado = LightGrayColor
                Case 3
                    resultado = GainsboroColor
                Case 4
                    resultado = WhiteSmokeColor
            End Select
            Return resultado

        End Function

        ''' <summary>
        ''' Both strings are fixed by the constructor, since only the constructor writes the fields.
        ''' </summary>
        Friend Class ValuePair

            Private _firstValue As String
            Private _secondValue As String

            Public Sub New(ByVal first As String, ByVal second As String)
                _firstValue = first
                _secondValue = second
            End Sub

            Public ReadOnly Property FirstValue As String
                Get
                    Return _firstValue
                End Get
            End Property

            Public ReadOnly Property SecondValue As String
                Get
                    Return _secondValue
                End Get
            End Property

        End Class

    End Module

End Namespace
