' Stand-in for the maker's Pedidos library (not in the repository): the order entry, orders and
' order history windows open and show what they were opened for; cla_Pedidos holds the names of
' the stock history and product tables.
Namespace Global.Pedidos

    Public Class cla_Pedidos
        Public Const PasoEntero As Long = 0
        Public Const PasoCadena As String = ""
        Public Const cteProveedorGenerico As String = "0"
        Public Const cteTablaHistorico As String = "historico_stock"
        Public Const cteTablaCabecera As String = "stock"
    End Class

    Public Class frmEntradaPedido
        Inherits FormularioSuplente

        Private Shared _f As frmEntradaPedido

        Private Sub New(ByVal tipo As Object)
            MyBase.New("Entrada de pedido", "Entrada de pedido (documento " & tipo.ToString & ")", False)
            AddHandler FormClosed, Sub() _f = Nothing
        End Sub

        Public Shared Function Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal permisos As PermisosEmpleado.PermisosEmpleado, ByVal tipo As Object) As frmEntradaPedido
            If _f Is Nothing Then _f = New frmEntradaPedido(tipo)
            Return _f
        End Function
    End Class

    Public Class frmPedidos
        Inherits FormularioSuplente

        Private Shared _f As frmPedidos

        Private Sub New(ByVal tipo As Object)
            MyBase.New("Pedidos", "Pedidos (documento " & tipo.ToString & ")", False)
            AddHandler FormClosed, Sub() _f = Nothing
        End Sub

        Public Shared Function Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal permisos As PermisosEmpleado.PermisosEmpleado, ByVal tipo As Object, ByVal pedido As Object) As frmPedidos
            If _f Is Nothing Then _f = New frmPedidos(tipo)
            Return _f
        End Function
    End Class

    Public Class frmHistorico
        Inherits FormularioSuplente

        Private Shared _f As frmHistorico

        Private Sub New()
            MyBase.New("Histórico de pedidos", "Histórico de pedidos", False)
            AddHandler FormClosed, Sub() _f = Nothing
        End Sub

        Public Shared Function Instance(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1, ByVal permisos As PermisosEmpleado.PermisosEmpleado, ByVal pedido As Object) As frmHistorico
            If _f Is Nothing Then _f = New frmHistorico
            Return _f
        End Function
    End Class

End Namespace
