' Stand-in for the maker's PermisosEmpleado library (not in the repository): an employee and the
' restrictions read for that employee from the table RESTRICCIONES of the program's database.
Imports Mono.Data.Sqlite

Namespace Global.PermisosEmpleado

    Public Class PermisosEmpleado

        Public codigo As String
        Public ListaRestricciones As List(Of Permisos)

        Public Sub New(ByVal codigo As String, ByVal nombre As String)
            Me.codigo = codigo
            ListaRestricciones = New List(Of Permisos)
            Dim bd As ConexionBD.ConexionBD = ConexionBD.ConexionBD.AbrirConexion()
            Using orden As New SqliteCommand("SELECT aplicacion, formulario, control FROM RESTRICCIONES WHERE empleado = @empleado", bd.conexion)
                orden.Parameters.AddWithValue("@empleado", codigo)
                Using lector As SqliteDataReader = orden.ExecuteReader()
                    While lector.Read()
                        ListaRestricciones.Add(New Permisos(lector.GetString(0), lector.GetString(1), lector.GetString(2)))
                    End While
                End Using
            End Using
            bd.conexion.Close()
        End Sub

    End Class

    Public Class Permisos

        Public aplicacion As String
        Public formulario As String
        Public control As String

        Public Sub New(ByVal aplicacion As String, ByVal formulario As String, ByVal control As String)
            Me.aplicacion = aplicacion
            Me.formulario = formulario
            Me.control = control
        End Sub

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Dim otro As Permisos = TryCast(obj, Permisos)
            Return otro IsNot Nothing AndAlso otro.aplicacion = aplicacion AndAlso otro.formulario = formulario AndAlso otro.control = control
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return (aplicacion & "|" & formulario & "|" & control).GetHashCode()
        End Function

    End Class

End Namespace
