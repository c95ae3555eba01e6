' Handlers for the main form's option buttons. Most of them first compare `_expiryStatus` with
' `Comprobaciones.NoLicencia()` and show an expiry notice on a match. Otherwise they ask
' `CheckPermission` for a control name and then open a form. Modal forms are disposed after
' closing, while forms obtained through `Instance` are shown modeless. The load handler sets
' `_expiryStatus`, adapts labels and panels to `AppGlobals.AppTitle`, then clicks a button chosen
' from the menu path, so handlers triggered from load already see the licence status.
Imports App

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This one handler serves two buttons, and it passes `sender.Name`, so the restriction key is
    ''' the name of whichever button was clicked.
    ''' </summary>
    Private Sub OnInventoryInvoicingClick(sender As Object, e As EventArgs) Handles cmdInventarioFacturacion.Click, cmdInventario.Click
        If _expiryStatus = Comprobaciones.NoLicencia() Then
            Dim avi As New Avisos.frmModCaducado
            avi.Show()
        Else
            If CheckPermission(sender.Name) Then
                ' `ShowDialog` blocks until the form closes. A form shown modally is not disposed
                ' on close, so `Dispose` is called explicitly.
                Dim Base As New frmStockBase(EstadosHistorico.Inventario, cmdInventarioFacturacion.Text)
                Base.ShowDialog()
                Base.Dispose()
            End If
        End If
    End Sub
 
    Private Sub ShowEntryPanel(sender As Object, e As EventArgs) Handles cmdEntradaFacturacion.Click, cmdEntrada.Click
        ' The entry panel is moved onto `Panel6`'s position and made visible. No licence or
        ' permission check applies here.
        frEntrada.Location = Panel6.Location
        frEntrada.Visible = True
    End Sub
    ''' <summary>
    ''' Returns True when `Permissions` or its restriction list is Nothing, so missing data means
    ''' allowed. A restriction matches through the list's `Contains` comparison on a `Permisos`
    ''' built from "458", this form's name and the control name. A match shows the denial dialog
    ''' modally and returns False.
    ''' </summary>
    Private Function CheckPermission(ByVal nombreControl As String) As Boolean
        Dim retorna As Boolean = True
        If AppGlobals.Permissions IsNot Nothing Then
            If AppGlobals.Permissions.ListaRestricciones IsNot Nothing Then
                Dim permiso As New PermisosEmpleado.Permisos("458", Me.Name, nombreControl)
                If (AppGlobals.Permissions.ListaRestricciones.Contains(permiso)) Then
                    Dim Aviso As New Avisos.frmPermisoDenegado
                    Aviso.ShowDialog()
                    retorna = False
                End If
            End If
        End If
        Return retorna
    End Function
    Private Sub OpenWarehouseListings(sender As Object, e As EventArgs) Handles Button7.Click
        ' No licence or permission check is made before opening the listings.
        Dim Listados As frmListadosAlmacen = frmListadosAlmacen.Instance(AppGlobals.Database)
        Listados.Show()
    End Sub
 
    Private Sub OpenStockEntry(sender As Object, e As EventArgs) Handles Button9.Click
        If _expiryStatus = Comprobaciones.NoLicencia() Then
            Dim avi As New Avisos.frmModCaducado
            avi.Show()
        Else
            ' This handler checks the fixed key "Entrada", which it shares with `OpenOrderEntry`,
            ' rather than the button's name.
            If CheckPermission("Entrada") Then
                Dim EntradaFacturacion As New frmStockBase(EstadosHistorico.Entrada, cmdEntradaFacturacion.Text)
                EntradaFacturacion.ShowDialog()
                EntradaFacturacion.Dispose()
            End If
        End If
    End Sub
   
    Private Sub OpenOrderEntry(sender As Object, e As EventArgs) Handles Button10.Click
        If _expiryStatus = Comprobaciones.NoLicencia() Then
            Dim avi As New Avisos.frmModCaducado
            avi.Show()
        Else
            If CheckPermission("Entrada") Then
                ' The order entry form comes from its `Instance` factory and is shown modeless, so
                ' this method does not dispose it.
                Dim ventas As Pedidos.frmEntradaPedido = Pedidos.frmEntradaPedido.Instance(AppGlobals.Database, AppGlobals.Utilities, AppGlobals.Permissions, Utilidades.ClsPedido.TipoDoc.Pedido)
                ventas.Show()
            End If
        End If
    End Sub
   
    Private Sub OpenOrders(sender As Object, e As EventArgs) Handles cmdPedidos.Click
        If _expiryStatus = Comprobaciones.NoLicencia() Then
            Dim avi As New Avisos.frmModCaducado
            avi.Show()
        Else
            If CheckPermission("Pedidos") Then
                Dim Pedido As Pedidos.frmPedidos = Pedidos.frmPedidos.Instance(AppGlobals.Database, AppGlobals.Utilities, AppGlobals.Permissions, Utilidades.ClsPedido.TipoDoc.Pedido, Nothing)
                Pedido.Show()
            End If
        End If
    End Sub
    
    Private Sub OpenOrderHistory(sender As Object, e As EventArgs) Handles cmdHistorico.Click
        If _expiryStatus = Comprobaciones.NoLicencia() Then
            Dim avi As New Avisos.frmModCaducado
            avi.Show()
        Else
            If CheckPermission("HistoricoPedidos") Then
                Dim Pedido As Pedidos.frmHistorico = Pedidos.frmHistorico.Instance(AppGlobals.Database, AppGlobals.Utilities, AppGlobals.Permissions, Nothing)
                Pedido.Show()
            End If
        End If
    End Sub
  
    Private Sub OpenMovements(sender As Object, e As EventArgs) Handles cmdMovimientos.Click
        ' This is the only handler here with a permission check but no licence check.
        If CheckPermission("Movimientos") Then
            Dim Movimientos As frmMovimientos = frmMovimientos.Instance
            Movimientos.Show()
        End If
    End Sub
   
    Private Sub OpenSalesSearch(sender As Object, e As EventArgs) Handles cmdDevVentas.Click
        If _expiryStatus = Comprobaciones.NoLicencia() Then
            Dim avi As New Avisos.frmModCaducado
            avi.Show()
        Else
            If CheckPermission("DevolucionesVentas") Then
                Dim buscarventa As New Ventas.frmBuscarVentas("Devolucion", AppGlobals.Database, AppGlobals.Utilities, Utilidades.ClsPedido.TipoDoc.Ventas, True)
                ' The return document is opened only on OK, using the sale number and client code
                ' read from the search form.
                If buscarventa.ShowDialog() = DialogResult.OK Then
                    Dim num As Long
                    num = buscarventa.numSeleccionado
                    Dim codCliente As Long = buscarventa.codCliente
                    Dim Venta As New Ventas.frmAbono(AppGlobals.Database, AppGlobals.Utilities, num, codCliente, "S", AppGlobals.Permissions)
                    Venta.ShowDialog()
                End If
            End If
        End If
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        ' `Contains` matches the text anywhere in the title and is case-sensitive.
        If AppGlobals.AppTitle.Contains("RBI") Then
            PanelGrati.Location = Panel4.Location
            Panel4.Visible = False
            PanelGrati.Visible = True
        End If
        ' Must run before the automatic clicks below, since those handlers compare against this
        ' value.
        _expiryStatus = AppGlobals.Utilities.ObtenerTipoLic()
        ' Stacks the panels vertically. With `Panel1.Height` 200 and `Panel3.Height` 150,
        ' `Panel3.Top` is 290 and `Panel2.Top` is 450.
        Panel3.Top = Panel1.Height + 90
        Panel2.Top = Panel1.Height + Panel3.Height + 100
        If AppGlobals.AppTitle = CLIENTE_S.NumOrdenes Then
            Label9.Text = "HISTÓRICO DE ÓRDENES "
            PictureBox4.Location = PictureBox2.Location
            PictureBox2.Visible = False
            PictureBox4.Visible = True
        ElseIf AppGlobals.AppTitle = CLIENTE_S.BeltaTec Then
            Label15.Text = "HISTORICO ÓRDENES"
            cmdHistoricoOT.Visible = True
        ElseIf AppGlobals.AppTitle = CLIENTE_S.Facturacion Then
            Label9.Text = "HISTORICO DE OT´s"
            cmdHistoricoOT.Visible = True
        ElseIf AppGlobals.AppTitle = CLIENTE_S.Mill Then
            Label15.Text = "MILL HISTORICO"
            cmdHistoricoOT.Visible = True
        End If
        _rutaMenu = ObtenerRutaMenu()

        ' Paths of 4 to 49 characters still reach this block, but `GetMenuSegment` returns "" for
        ' them, so no case matches and only the local database deletion runs.
        If _rutaMenu.Length > 3 Then
            Dim RutaPrincipal As String = GetMenuSegment(_rutaMenu, 2)
            ' Picks the third backslash-separated segment. The case labels do not always share a
            ' name with their button; for example "MovimientoStock" triggers `Button10`, the order
            ' entry.
            Select Case RutaPrincipal
                Case "DevolucionesVentas"
                    cmdDevVentas.PerformClick()
                Case "Inventario"
                    ' Shows the entry panel first, then opens the modal stock entry form over it.
                    cmdEntrada.PerformClick()
                    Button9.PerformClick()
                Case "MovimientoStock"
                    cmdEntrada.PerformClick()
                    Button10.PerformClick()
                Case "Historico"
                    cmdHistoricoOT.PerformClick()
                Case "DevolucionesCompras"
                    Button11.PerformClick()
                Case "Regularizacion"
                    cmdDevolucionAProveedor.PerformClick()
                Case "Movimientos"
                    cmdMovimientos.PerformClick()
                Case "HistoricoPedidos"
                    cmdHistorico.PerformClick()
                Case "Pedidos"
                    cmdPedidos.PerformClick()
                Case "Entrada"
                    cmdEntrada.PerformClick()
                Case "Regularizar"
                    cmdRegularizacion.PerformClick()
                Case "Inventarios"
                    cmdInventario.PerformClick()
            End Select

            ' Runs whenever the path exceeds 3 characters, matched or not. It follows a modal form
            ' only after that form closes, but follows a modeless form immediately.
            AppGlobals.Database.Delete_BD_Local("Stock", "BD.sdf")
        End If
    End Sub

    ''' <summary>
    ''' `prof` is a zero-based segment index. Returns "" for paths of 49 characters or fewer, and
    ''' when there are not more than `prof` segments. For example, a 60-character path containing
    ''' two backslashes has three segments, and `prof` 2 returns the last one.
    ''' </summary>
    Private Function GetMenuSegment(ByVal RutaMenu As String, ByVal prof As Integer) As String
        If RutaMenu.Length > 49 Then
            ' Empty segments are kept, so consecutive backslashes still count toward the index.
            Dim strArray() As String = RutaMenu.Split("\")
            If strArray.Length > prof Then
                Return strArray(prof)
            Else
                Return ""
            End If
        Else
            Return ""
        End If
    End Function
End Class
