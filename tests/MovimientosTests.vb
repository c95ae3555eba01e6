Imports Stock

''' <summary>
''' Checks the stock movements screen frmMovimientos, opened through Instance after a solver menu is
''' built. The tests cover the single instance, the movement-type and current-stock views, the
''' product filter, row filtering by a clicked cell, the two reports and clearing. Mensajes is
''' emptied on each open, so message checks see only that test's text.
''' </summary>
Public Class MovimientosTests

    ''' <summary>
    ''' Opens the screen as both menus do, through Instance, once a menu has set the connection.
    ''' </summary>
    Private Function Abrir(ParamArray sentencias As String()) As frmMovimientos
        NuevaBase(sentencias)
        Mensajes.Clear()
        Dim menu As New frmPrincipalSolver
        Dim pantalla As frmMovimientos = frmMovimientos.Instance
        pantalla.Show()
        Return pantalla
    End Function

    <Fact>
    Public Sub UnaSolaVentanaYOtraNuevaTrasCerrarla()
        Dim pantalla As frmMovimientos = Abrir()
        Assert.Same(pantalla, frmMovimientos.Instance)
        ' Leaving disposes the window, and Instance then builds a new one.
        pantalla.cmd_Salir.PerformClick()
        Assert.True(pantalla.IsDisposed)
        Assert.NotSame(pantalla, frmMovimientos.Instance)
    End Sub

    <Fact>
    Public Sub UnTipoDeMovimientoQuitaElPanelDeStock()
        Dim pantalla As frmMovimientos = Abrir()
        pantalla.cmdStock.PerformClick()
        ' A movement type hides the current-stock panel and leaves the report button Button4
        ' visible.
        pantalla.cmdEntradas.PerformClick()
        Assert.False(pantalla.frStockActual.Visible)
        Assert.True(pantalla.Button4.Visible)
    End Sub

    <Fact>
    Public Sub BuscarProductoCanceladoDejaElFiltroComoEstaba()
        Dim pantalla As frmMovimientos = Abrir()
        ' frmBuscar opens modally, so the Cancel answer is armed before the click; cancelling
        ' leaves the Tag at 0 and the text Producto.
        Cerrar(Of frmBuscar)(DialogResult.Cancel)
        pantalla.cmdBuscar.PerformClick()
        Assert.Equal(0, pantalla.lblNomProducto.Tag)
        Assert.Equal("Producto", pantalla.lblNomProducto.Text)
    End Sub

    <Theory>
    <InlineData("", 3, "105")>
    <InlineData("DELETE FROM st_stock", 0, "0")>
    Public Sub StockActualListaLosProductosConSuTotal(ByVal sentencia As String, ByVal filas As Integer, ByVal total As String)
        Dim pantalla As frmMovimientos = Abrir(sentencia)
        pantalla.cmdStock.PerformClick()
        Assert.True(pantalla.frStockActual.Visible)
        Assert.Equal(filas, pantalla.gridStockActual.Rows.Count)
        ' 105 matches 40 + 45 + 20, the Numerico3 values of the three stock report rows below;
        ' with st_stock emptied, the total shows 0 rather than a blank.
        Assert.Equal(total, pantalla.txtTotal.Text)
    End Sub

    <Fact>
    Public Sub PulsarUnaCeldaFiltraLasFilasYDeshacerLasMuestra()
        Dim pantalla As frmMovimientos = Abrir()
        pantalla.cmdLimpiar.PerformClick()
        ' Limpiar runs first, then four rows are added with Tipo Entrada, Venta, Entrada and
        ' DBNull.
        For Each tipo As Object In New Object() {"Entrada", "Venta", "Entrada", DBNull.Value}
            pantalla.gridStock.Rows.Add(1, Date.Today, "Martillo", 2, 3.75, 10, tipo)
        Next
        ' Clicking the DBNull cell of row 3 filters nothing, so all four rows stay visible.
        Lanzar(pantalla.gridStock, "OnCellClick", New DataGridViewCellEventArgs(pantalla.gridStock.Columns("Tipo").Index, 3))
        Assert.Equal(4, pantalla.gridStock.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Visible))
        ' Clicking Venta in row 1 hides every row whose Tipo differs, leaving only row 1, and
        ' shows cmdDeshacerFiltro.
        Lanzar(pantalla.gridStock, "OnCellClick", New DataGridViewCellEventArgs(pantalla.gridStock.Columns("Tipo").Index, 1))
        Assert.Equal({False, True, False, False}, pantalla.gridStock.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Visible).ToArray())
        Assert.True(pantalla.cmdDeshacerFiltro.Visible)
        pantalla.cmdDeshacerFiltro.PerformClick()
        Assert.Equal(4, pantalla.gridStock.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Visible))
    End Sub

    <Fact>
    Public Sub ElInformeAbreElVisorConLasFilasDeLosMovimientos()
        Dim pantalla As frmMovimientos = Abrir()
        pantalla.Button4.PerformClick()
        Dim visor As Listados.frmGrafico_Nube = Abiertas(Of Listados.frmGrafico_Nube).Single()
        Assert.Equal(App.ConstantesComunes.rptStockMovimientos, visor.ReportViewer1.LocalReport.ReportEmbeddedResource)
        ' A fresh base has no movements, so the movements report gets no rows.
        Assert.Empty(visor.tabla)
    End Sub

    <Fact>
    Public Sub ElInformeDelStockActualLlevaUnaFilaPorProducto()
        Dim pantalla As frmMovimientos = Abrir()
        pantalla.cmdStock.PerformClick()
        pantalla.Button4.PerformClick()
        Dim visor As Listados.frmGrafico_Nube = Abiertas(Of Listados.frmGrafico_Nube).Single()
        Assert.Equal(App.ConstantesComunes.rptStockActual, visor.ReportViewer1.LocalReport.ReportEmbeddedResource)
        ' One row per product, highest code first, with its sector name last.
        Assert.Equal({"103 Manguera 15m 8 40 14.5 Jardín", "102 Martillo 3.75 45 6.9 Ferretería", "101 Tornillos 4mm 0.5 20 1.2 Ferretería"},
                     visor.tabla.Select(Function(d) String.Join(" ", d.Texto4, d.Texto1, d.Numerico2, d.Numerico3, d.Numerico4, d.Texto5)).ToArray())
    End Sub

    <Fact>
    Public Sub LimpiarVuelveAlEstadoInicial()
        Dim pantalla As frmMovimientos = Abrir()
        pantalla.cmdStock.PerformClick()
        pantalla.dtpDesde.Value = Date.Today.AddDays(-30)
        pantalla.cmdLimpiar.PerformClick()
        ' Limpiar gives both dates the same value on today's date, empties the product label and
        ' goes back to the movements grid.
        Assert.Equal(Date.Today, pantalla.dtpDesde.Value.Date)
        Assert.Equal(pantalla.dtpDesde.Value, pantalla.dtpHasta.Value)
        Assert.Equal("", pantalla.lblNomProducto.Text)
        Assert.True(pantalla.gridStock.Visible)
        Assert.False(pantalla.frStockActual.Visible)
        Assert.True(pantalla.Button4.Visible)
    End Sub

    ''' <summary>
    ''' Only one edition shows the help buttons; the test shows the video help.
    ''' </summary>
    <Fact>
    Public Sub SinElVideoLaAyudaLoDice()
        Dim pantalla As frmMovimientos = Abrir()
        pantalla.cmdAyuda.Visible = True
        ' The message box is modal, so the answer is armed before the click.
        AceptarMensaje()
        pantalla.cmdAyuda.PerformClick()
        Assert.StartsWith("El vídeo stock no está disponible", Mensajes.Single())
    End Sub

End Class
