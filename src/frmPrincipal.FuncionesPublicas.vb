' Public helpers and button handlers of the main form, sharing its database connection, utilities
' and the client and store globals. ObtenerRutaMenu queries the menu path for the current client
' and store, and the handlers open listing, history and stock screens. Instance hands out one
' shared form.
Imports PanelTactil
Imports System.Data.SqlClient
Imports Utilidades
Imports ConexionBD
Imports PermisosEmpleado
Imports Redimensionar
Imports Comprobaciones
Imports Avisos
Imports App

Partial Public Class frmPrincipal
    Inherits Form

#Region "Funciones Públicas"

    ''' <summary>
    ''' Returns RUTAMENU from the first row read, or an empty string when no row comes back or the
    ''' value is null.
    ''' </summary>
    Public Function ObtenerRutaMenu() As String
        Dim resul As String = ""
        Dim sConsulta As String = "SELECT RUTAMENU FROM EMPRESA"

        If gIdCliente > 0 Then
            sConsulta = sConsulta & " WHERE  IDCLIENTE = " & CStr(gIdCliente)
            ' The store filter is nested, so it is added only when a client is set. For example,
            ' gIdCliente=3 and gIdTienda=0 yield "... WHERE  IDCLIENTE = 3".
            If gIdTienda > 0 Then
                sConsulta = sConsulta & " AND IDTIENDA = " & CStr(gIdTienda)
            End If
        End If

        Dim dr As DataTableReader = Utilities.ConsultaBD_DataTableReader(sConsulta)
        If dr.Read Then
            If IsDBNull(dr("RUTAMENU")) = False Then resul = dr("RUTAMENU")
        End If
        dr.Close()

        Return resul
    End Function

    Private Sub OpenProductList(sender As Object, e As EventArgs) Handles Button11.Click
        Dim crear As New Listados.CrearListadoExternos
        crear.CrearListadoProductos(Database, Utilities)
    End Sub

    Private Sub OpenDistributionHistory(sender As Object, e As EventArgs) Handles cmdHistoricoOT.Click
        Dim v As Ventas.frmHistoricoDistribucion
        ' The two booleans tell the history form whether a client and a store are selected.
        v = Ventas.frmHistoricoDistribucion.Instance(Database, Utilities, gEstadoOT, Permissions, gIdCliente > 0, gIdTienda > 0)
        v.Show()
    End Sub

    Private Sub CheckExpiryAndOpenStock(sender As Object, e As EventArgs) Handles cmdDevolucionAProveedor.Click

        ' On this expiry status, frmModCaducado opens instead and the permission check is skipped.
        If _expiryStatus = ID_TIEND_MAT_AZUL Then
            Dim f As New frmModCaducado()
            f.Show()
            Return
        End If

        ' The permission is looked up by the clicked control's name, read late-bound from sender.
        If CheckPermission(sender.Name) Then

            Dim frm As New frmStockBase(eStockBase.eDevProveedor, cmdDevolucionAProveedor.Text)
            frm.ShowDialog()
            frm.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Builds the form on the first call only; later calls activate the existing form and ignore
    ''' the arguments.
    ''' </summary>
    Public Shared ReadOnly Property Instance(_bd As ConexionBD.ConexionBD, _ut As Utilidades.Utilidades1, _empleadoAcceso As PermisosEmpleado.PermisosEmpleado) As frmPrincipal
        Get
            If _activeInstance Is Nothing Then
                _activeInstance = New frmPrincipal(_bd, _ut, _empleadoAcceso)
            Else
                _activeInstance.Activate()
            End If
            Return _activeInstance
        End Get
    End Property

    Public Function obtenerNombreBD() As String
        Dim resul As String = ""
        resul = Split(IO.Path.GetFileName(Database.conexion.DataSource), "")(0)
        If LCase(Database.conexion.ConnectionString).Contains("") Or LCase(Database.conexion.ConnectionString).Contains("") Then resul = Database.conexion.Database
        Return UCase(resul)
    End Function

#End Region

End Class
