' Stand-in for the maker's Utilidades library (not in the repository): the shared utilities, the
' licence check (it always refuses), the order document types and the host's globals.
Imports Mono.Data.Sqlite

Namespace Global.Utilidades

    Public Class Utilidades1

        Public disco_num As String
        Public proc As String
        Private _bd As ConexionBD.ConexionBD

        Public Sub New(ByVal conexion As SqliteConnection, ByVal disco As String, ByVal procesador As String, ByVal placaBase As String, ByVal ruta As String)
            _bd = New ConexionBD.ConexionBD With {.conexion = conexion}
            disco_num = disco
            proc = procesador
        End Sub

        Public Function ConsultaBD_DataTableReader(ByVal consulta As String) As DataTableReader
            Return _bd.ConsultaBD_DataTableReader(consulta)
        End Function

        ''' <summary>
        ''' The licence check: there is no licence here, so it always answers the refused status.
        ''' </summary>
        Public Function ObtenerTipoLic() As Integer
            Return Comprobaciones.NoLicencia()
        End Function

    End Class

    Public Class ClsPedido
        Public Enum TipoDoc
            Pedido = 1
            Ventas = 2
        End Enum
    End Class

    ''' <summary>
    ''' Globals that the host program sets; without a host no client, shop or order state is set.
    ''' </summary>
    Public Module VariablesGlobales
        Public gIdCliente As Long
        Public gIdTienda As Long
        Public gEstadoOT As String
    End Module

End Namespace
