' Stand-in for the maker's Ventas library (not in the repository): the sale search (a sale and its
' client typed in), the credit note and the distribution history show what they were opened for.
Namespace Global.Ventas

    ''' <summary>
    ''' Each form only shows a fixed message built from its arguments; the sale search copies its
    ''' two boxes into numSeleccionado and codCliente as it closes, and the history keeps one
    ''' instance until it is closed.
    ''' </summary>
    Public Class frmBuscarVentas
        Inherits FormularioSuplente

        Public numSeleccionado As Long
        Public codCliente As Long
        Friend txtVenta As New TextBox With {.Dock = DockStyle.Top}
        Friend txtCliente As New TextBox With {.Dock = DockStyle.Top}

        Public Sub New(ByVal modo As String, ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal tipo As Object, ByVal soloSeleccion As Boolean)
            MyBase.New("Buscar ventas", "Venta y cliente " & modo, True)
            Controls.Add(txtCliente)
            Controls.Add(txtVenta)
            AddHandler FormClosing, Sub()
                                        numSeleccionado = Val(txtVenta.Text)
                                        codCliente = Val(txtCliente.Text)
                                    End Sub
        End Sub
    End Class

    Public Class frmAbono
        Inherits FormularioSuplente

        Public Sub New(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal numVenta As Long, ByVal codCliente As Long, ByVal tipo As String, ByVal permisos As PermisosEmpleado.PermisosEmpleado)
            MyBase.New("Abono", "Abono de la venta " & numVenta & " del cliente " & codCliente, False)
        End Sub
    End Class

    Public Class frmHistoricoDistribucion
        Inherits FormularioSuplente

        Private Shared _f As frmHistoricoDistribucion

        Private Sub New(ByVal estado As String)
            MyBase.New("Histórico de distribución", "Histórico de distribución " & estado, False)
            AddHandler FormClosed, Sub() _f = Nothing
        End Sub

        Public Shared Function Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal estado As String, ByVal permisos As PermisosEmpleado.PermisosEmpleado, ByVal conCliente As Boolean, ByVal conTienda As Boolean) As frmHistoricoDistribucion
            If _f Is Nothing Then _f = New frmHistoricoDistribucion(estado)
            Return _f
        End Function
    End Class

End Namespace
