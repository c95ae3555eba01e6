Imports Stock

''' <summary>
''' Drives the frmPrincipal menu on a fresh database per test, clicking its buttons and checking
''' which windows open. Modal windows a click raises are answered or recorded by Cuando timers armed
''' before the click. The tests cover how the menu opens, the licence warning behind the stub's
''' refusing licence check, the entry sub-panel and its back button, RESTRICCIONES rows, the
''' RUTAMENU path that presses a button at start, and the single menu Instance keeps.
''' </summary>
Public Class MenuPrincipalTests

    ''' <summary>
    ''' The designer hides the invoicing panel and nothing in the menu shows it: the tests show it
    ''' to reach its buttons.
    ''' </summary>
    Private Function AbrirMenu() As frmPrincipal
        Dim menu As New frmPrincipal
        menu.Show()
        menu.frFacturacion.Visible = True
        Return menu
    End Function

    <Fact>
    Public Sub AlAbrirSeEscalaSeColoreaYTomaElTituloDeLaBase()
        ' The menu reads the database as it opens, so the base must exist before the menu is
        ' built; the solver menu takes the title STOCK from the same base.
        NuevaBase()
        Dim menu As frmPrincipal = AbrirMenu()
        Assert.Equal("MAIN", App.AppGlobals.AppTitle)
        Assert.Equal(Color.FromArgb(246, 250, 254), menu.BackColor)
        Assert.True(menu.Button15.Width < 9096)
        Assert.False(menu.cmdHistoricoOT.Visible)
        ' Panel3 sits 90 pixels below Panel1's height once the menu has laid itself out.
        Assert.Equal(menu.Panel1.Height + 90, menu.Panel3.Top)
    End Sub

    <Fact>
    Public Sub LosBotonesTrasLaLicenciaMuestranElAvisoYNoAbrenNada()
        NuevaBase()
        Dim menu As frmPrincipal = AbrirMenu()
        ' PerformClick only raises Click on a visible, enabled button, so the entry sub-panel is
        ' shown first to reach the entry buttons.
        menu.cmdEntrada.PerformClick()
        For Each boton As Button In {menu.Button1, menu.cmdRegularizacion, menu.cmdInventario, menu.cmdInventarioFacturacion, menu.Button9, menu.Button10, menu.cmdPedidos, menu.cmdHistorico, menu.cmdDevolucionAProveedor}
            boton.PerformClick()
        Next
        ' Each of the nine clicks leaves one frmModCaducado open, and neither a stock screen nor
        ' the orders window appears.
        Assert.Equal(9, Abiertas(Of Avisos.frmModCaducado).Count)
        Assert.Empty(Abiertas(Of frmStockBase))
        Assert.Empty(Abiertas(Of Pedidos.frmPedidos))
    End Sub

    <Fact>
    Public Sub EntradaMuestraElSubpanelYVolverLoOcultaYLuegoCierra()
        NuevaBase()
        Dim menu As frmPrincipal = AbrirMenu()
        menu.cmdEntradaFacturacion.PerformClick()
        Assert.True(menu.frEntrada.Visible)
        ' Button15 acts as back: it hides the shown sub-panel, and pressed with none shown it
        ' closes the menu.
        menu.Button15.PerformClick()
        menu.cmdEntrada.PerformClick()
        Assert.True(menu.frEntrada.Visible)
        ' cmdEntrada places frEntrada at Panel6's location.
        Assert.Equal(menu.Panel6.Location, menu.frEntrada.Location)
        menu.Button15.PerformClick()
        Assert.False(menu.frEntrada.Visible)
        Assert.True(menu.Visible)
        menu.Button15.PerformClick()
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub LosBotonesSinLicenciaAbrenSuPantalla()
        NuevaBase()
        Dim menu As frmPrincipal = AbrirMenu()
        ' These three buttons open their screens without the licence warning; Button11 opens the
        ' chart viewer with three rows.
        menu.cmdMovimientos.PerformClick()
        menu.Button7.PerformClick()
        menu.Button11.PerformClick()
        Assert.Single(Abiertas(Of frmMovimientos))
        Assert.Single(Abiertas(Of Listados.frmListadosAlmacen))
        Assert.Equal(3, Abiertas(Of Listados.frmGrafico_Nube).Single().tabla.Count)
    End Sub

    <Fact>
    Public Sub HistoricoDeOrdenesAbreElHistoricoDeDistribucionDondeSeMuestra()
        NuevaBase()
        Dim menu As frmPrincipal = AbrirMenu()
        ' The menu hides cmdHistoricoOT on this base, so the test shows it before clicking.
        menu.cmdHistoricoOT.Visible = True
        menu.cmdHistoricoOT.PerformClick()
        Assert.Single(Abiertas(Of Ventas.frmHistoricoDistribucion))
    End Sub

    <Fact>
    Public Sub UnPermisoRestringidoMuestraElAvisoYNoAbreLaPantalla()
        ' A RESTRICCIONES row naming frmPrincipal and Movimientos blocks the Movimientos button.
        NuevaBase("INSERT INTO RESTRICCIONES VALUES ('717', '458', 'frmPrincipal', 'Movimientos')")
        Dim menu As frmPrincipal = AbrirMenu()
        Dim avisado As Boolean = False
        Cuando(Function(f) TypeOf f Is Avisos.frmPermisoDenegado, Sub(f)
                                                                     avisado = True
                                                                     f.Close()
                                                                 End Sub)
        menu.cmdMovimientos.PerformClick()
        ' avisado is already true when PerformClick returns, so the warning is shown modally and
        ' the timer closes it inside its loop.
        Assert.True(avisado)
        Assert.Empty(Abiertas(Of frmMovimientos))
    End Sub

    <Theory>
    <InlineData("Menu\Stock\Movimientos\Consultas\Movimientos de stock\Detalle", "frmMovimientos", 1)>
    <InlineData("C:\Programas\Movimientos", "frmMovimientos", 0)>
    <InlineData(Nothing, "frmMovimientos", 0)>
    <InlineData("Menu\Stock\Inventario\Consultas\Inventario de existencias", "frmModCaducado", 1)>
    <InlineData("Menu\Stock\MovimientoStock\Consultas\Entradas de material", "frmModCaducado", 1)>
    Public Sub LaRutaDeMenuAlAbrirPulsaElBotonDeSuTercerTramo(ByVal ruta As String, ByVal ventana As String, ByVal esperadas As Integer)
        ' Movimientos as the third segment opens frmMovimientos, while Inventario or
        ' MovimientoStock reach a licensed button and show frmModCaducado;
        ' C:\Programas\Movimientos also has Movimientos third yet opens nothing, as does NULL.
        NuevaBase("UPDATE EMPRESA SET RUTAMENU = " & If(ruta Is Nothing, "NULL", "'" & ruta & "'"))
        AbrirMenu()
        Assert.Equal(esperadas, Application.OpenForms.Cast(Of Form).Count(Function(f) f.GetType().Name = ventana))
    End Sub

    <Fact>
    Public Sub InstanceDaUnSoloMenuYOtroNuevoTrasCerrarlo()
        NuevaBase()
        Dim bd As ConexionBD.ConexionBD = ConexionBD.ConexionBD.AbrirConexion()
        Dim ut As New Utilidades.Utilidades1(bd.conexion, "", "", "", "")
        Dim permisos As New PermisosEmpleado.PermisosEmpleado("1", "")
        Dim primero As frmPrincipal = frmPrincipal.Instance(bd, ut, permisos)
        Assert.Same(primero, frmPrincipal.Instance(bd, ut, permisos))
        primero.Show()
        primero.Close()
        ' Instance hands back the same menu until that menu has been shown and closed, then builds
        ' a new one.
        Assert.NotSame(primero, frmPrincipal.Instance(bd, ut, permisos))
    End Sub

End Class
