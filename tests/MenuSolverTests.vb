Imports System.Reflection
Imports Stock

''' <summary>
''' Drives the solver menu frmPrincipalSolver on a fresh database. The tests cover its title and
''' hidden order history button, the mode in which each stock button opens frmStockBase, the entry
''' sub-panel, the windows its other buttons open, the sale return flow, shortcuts in
''' ACCESOS_DIRECTOS and permission rows. Modal windows are answered by Cuando timers armed before
''' the click, and a stock screen's mode is read by reflection.
''' </summary>
Public Class MenuSolverTests

    Private Function AbrirMenu() As frmPrincipalSolver
        Dim menu As New frmPrincipalSolver
        menu.Show()
        Return menu
    End Function

    Private Shared Function Modo(ByVal pantalla As frmStockBase) As Integer
        ' Gives the mode number the stock screen holds in its private _tipo field; the tests
        ' expect 1, 2, 3 or 8.
        Return GetType(frmStockBase).GetField("_tipo", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pantalla)
    End Function

    <Fact>
    Public Sub AlAbrirTomaElTituloDeLaBaseYSoloTresBasesVenElHistoricoDeOrdenes()
        NuevaBase()
        Dim menu As frmPrincipalSolver = AbrirMenu()
        ' The same base gives the title MAIN under frmPrincipal.
        Assert.Equal("STOCK", App.AppGlobals.AppTitle)
        Assert.False(menu.cmdHistoricoOT.Visible)
        Assert.False(menu.frEntrada.Visible)
        menu.Close()

        ' The button's visibility follows the database file: a copy of the base under this name,
        ' attached to itself as GLOBAL, shows cmdHistoricoOT where stock.db does not.
        Dim otra As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TIENDAS02LANTENIA02COMPROBACIONESSTOCK.db")
        IO.File.Copy(Fichero, otra, True)
        Dim bd As New ConexionBD.ConexionBD With {.conexion = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & otra)}
        bd.conexion.Open()
        ' ATTACH makes the same file reachable under the schema name GLOBAL on this connection.
        Call New Mono.Data.Sqlite.SqliteCommand("ATTACH DATABASE '" & otra & "' AS GLOBAL", bd.conexion).ExecuteNonQuery()
        Dim conHistorico As frmPrincipalSolver = frmPrincipalSolver.Instance(bd, New Utilidades.Utilidades1(bd.conexion, "", "", "", ""), Nothing)
        conHistorico.Show()
        Assert.True(conHistorico.cmdHistoricoOT.Visible)
        conHistorico.cmdHistoricoOT.PerformClick()
        Assert.Single(Abiertas(Of Ventas.frmHistoricoDistribucion))
    End Sub

    <Theory>
    <InlineData("cmdRegularizacion", 1)>
    <InlineData("cmdInventario", 2)>
    <InlineData("Button9", 3)>
    <InlineData("cmdDevolucionAProveedor", 8)>
    Public Sub CadaBotonDeStockAbrePantallaEnSuModo(ByVal boton As String, ByVal esperado As Integer)
        NuevaBase()
        Dim menu As frmPrincipalSolver = AbrirMenu()
        ' Shows the entry sub-panel so that its buttons are visible to PerformClick.
        menu.cmdEntrada.PerformClick()
        Dim abierto As Integer = -1
        ' The screen opens modally, so the timer reads its mode and closes it before PerformClick
        ' returns; unlike in frmPrincipal, these buttons open without the licence warning.
        Cuando(Function(f) TypeOf f Is frmStockBase, Sub(f)
                                                        abierto = Modo(f)
                                                        f.Close()
                                                    End Sub)
        ' Controls.Find with True also searches nested panels, which is where the entry buttons
        ' sit.
        CType(menu.Controls.Find(boton, True)(0), Button).PerformClick()
        Assert.Equal(esperado, abierto)
    End Sub

    <Fact>
    Public Sub EntradaMuestraElSubpanelYVolverLoOcultaYLuegoCierra()
        NuevaBase()
        Dim menu As frmPrincipalSolver = AbrirMenu()
        menu.cmdEntrada.PerformClick()
        Assert.True(menu.frEntrada.Visible)
        menu.Button15.PerformClick()
        Assert.False(menu.frEntrada.Visible)
        menu.Button15.PerformClick()
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub LosDemasBotonesAbrenSuVentana()
        NuevaBase()
        Dim menu As frmPrincipalSolver = AbrirMenu()
        menu.cmdEntrada.PerformClick()
        menu.Button10.PerformClick()
        menu.cmdPedidos.PerformClick()
        menu.cmdHistorico.PerformClick()
        menu.cmdMovimientos.PerformClick()
        menu.Button11.PerformClick()
        Assert.Single(Abiertas(Of Pedidos.frmEntradaPedido))
        Assert.Single(Abiertas(Of Pedidos.frmPedidos))
        Assert.Single(Abiertas(Of Pedidos.frmHistorico))
        Assert.Single(Abiertas(Of frmMovimientos))
        ' Button11's chart viewer lists Manguera 15m in its first row.
        Assert.Equal("Manguera 15m", Abiertas(Of Listados.frmGrafico_Nube).Single().tabla(0).Texto1)
    End Sub

    ''' <summary>
    ''' The designer hides cmdDevVentas; the test shows it to reach the sale search.
    ''' </summary>
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub DevolucionBuscaLaVentaYSoloConAceptarAbreElAbono(ByVal acepta As Boolean)
        NuevaBase()
        Dim menu As frmPrincipalSolver = AbrirMenu()
        menu.cmdDevVentas.Visible = True
        Dim abono As String = Nothing
        Cuando(Function(f) TypeOf f Is Ventas.frmBuscarVentas, Sub(f)
                                                                  ' The stub adds txtCliente before txtVenta, so Last
                                                                  ' is the sale box (7) and First is the client box
                                                                  ' (3); setting DialogResult closes the modal search,
                                                                  ' and its closing handler copies both numbers.
                                                                  CType(f, Ventas.frmBuscarVentas).Controls.OfType(Of TextBox).Last().Text = "7"
                                                                  CType(f, Ventas.frmBuscarVentas).Controls.OfType(Of TextBox).First().Text = "3"
                                                                  f.DialogResult = If(acepta, DialogResult.OK, DialogResult.Cancel)
                                                              End Sub)
        ' Only reached when the search was accepted; the stub's message echoes the sale and client
        ' that the menu passed on.
        Cuando(Function(f) TypeOf f Is Ventas.frmAbono, Sub(f)
                                                           abono = CType(f, Ventas.frmAbono).Mensaje.Text
                                                           f.Close()
                                                       End Sub)
        menu.cmdDevVentas.PerformClick()
        Assert.Equal(If(acepta, "Abono de la venta 7 del cliente 3", Nothing), abono)
    End Sub

    <Theory>
    <InlineData("Stock/Menu/cmdPedidos", "frmPedidos")>
    <InlineData("a/b/Button9", "frmStockBase 3")>
    <InlineData("a/b/Button10", "frmEntradaPedido")>
    Public Sub ElAccesoDirectoAlAbrirPulsaSuBotonYSeBorra(ByVal opcion As String, ByVal ventana As String)
        ' The last slash segment names the button to press, whatever comes before it. frmStockBase
        ' opens modally, so the timer records it with its mode and closes it, while the other
        ' windows stay open and are read from OpenForms afterwards.
        NuevaBase("INSERT INTO ACCESOS_DIRECTOS VALUES (1, 1, '" & opcion & "')")
        Dim abiertas As New List(Of String)
        Cuando(Function(f) TypeOf f Is frmStockBase, Sub(f)
                                                        abiertas.Add("frmStockBase " & Modo(f))
                                                        f.Close()
                                                    End Sub)
        AbrirMenu()
        abiertas.AddRange(Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name))
        Assert.Contains(ventana, abiertas)
        ' The shortcut row is deleted once it has been used.
        Assert.Equal(0L, Consulta("SELECT COUNT(*) FROM ACCESOS_DIRECTOS"))
    End Sub

    <Fact>
    Public Sub UnPermisoRestringidoMuestraElAvisoYNoAbreLaVentana()
        ' A row naming AgruparMercanciasDevueltas and cmdPedidos blocks the orders button.
        NuevaBase("INSERT INTO RESTRICCIONES VALUES ('0', '', 'AgruparMercanciasDevueltas', 'cmdPedidos')")
        Dim menu As frmPrincipalSolver = AbrirMenu()
        Dim avisado As Boolean = False
        Cuando(Function(f) TypeOf f Is Avisos.frmPermisoDenegado, Sub(f)
                                                                     avisado = True
                                                                     f.Close()
                                                                 End Sub)
        menu.cmdPedidos.PerformClick()
        Assert.True(avisado)
        Assert.Empty(Abiertas(Of Pedidos.frmPedidos))
    End Sub

End Class
