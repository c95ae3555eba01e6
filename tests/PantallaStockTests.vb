Imports Stock

''' <summary>
''' Checks frmStockBase, the stock editing screen, built directly with a mode and a title after a
''' solver menu has been constructed. The tests cover supplier buttons, searches by name and by
''' section code with their keys, row selection, saving through a confirmation into historico_stock
''' and stock, field checks and number-only boxes. Modal confirmations and messages are answered by
''' timers armed before the triggering action, and the database is read back with Consulta.
''' </summary>
Public Class PantallaStockTests

    ''' <summary>
    ''' Opens the screen as the menus build it, once the solver menu has set the connection.
    ''' </summary>
    Private Function Abrir(ByVal modo As Integer, ParamArray sentencias As String()) As frmStockBase
        NuevaBase(sentencias)
        Mensajes.Clear()
        Dim menu As New frmPrincipalSolver
        ' The second argument becomes both the title label and the window caption.
        Dim pantalla As New frmStockBase(modo, "Regularización")
        pantalla.Show()
        Return pantalla
    End Function

    Private Function Botones(ByVal panel As PanelTactil.PanelTactil) As List(Of Button)
        ' Same touch panel layout as in BuscarTests: one inner Panel whose children each wrap one
        ' Button.
        Return panel.Controls.OfType(Of Panel).Single().Controls.Cast(Of Control).Select(Function(o) o.Controls.OfType(Of Button).Single()).ToList()
    End Function

    Private Function Nombres(ByVal pantalla As frmStockBase) As String
        Return String.Join(",", pantalla.grid_Stock.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("codigo").Value))
    End Function

    Private Sub Seleccionar(ByVal pantalla As frmStockBase, ByVal fila As Integer)
        Lanzar(pantalla.grid_Stock, "OnCellClick", New DataGridViewCellEventArgs(0, fila))
    End Sub

    Private Function Historico() As Long
        ' Each confirmed save adds one row here.
        Return Consulta("SELECT COUNT(*) FROM historico_stock")
    End Function

    <Fact>
    Public Sub AlAbrirMuestraElTituloYLosProveedoresConElBotonTodos()
        Dim pantalla As frmStockBase = Abrir(1)
        Assert.Equal("Regularización", pantalla.lblTitulo.Text)
        Assert.Equal("Regularización", pantalla.Text)
        Assert.Equal({"Todos", "Jardinería Sur", "Suministros Norte"}, Botones(pantalla.panelProveedor).Select(Function(b) b.Text).ToArray())
    End Sub

    <Fact>
    Public Sub BuscaPorNombreConElBotonOF4YLimpiaConElBotonOF7()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.txtnombre.Text = "Mart"
        pantalla.cmdBuscarNombre.PerformClick()
        Assert.Equal("102", Nombres(pantalla))
        pantalla.txtnombre.Text = "o"
        ' F4 in KeyDown searches and F7 clears; o occurs in Tornillos 4mm and Martillo but not in
        ' Manguera 15m, and the results come lowest code first.
        Lanzar(pantalla.txtnombre, "OnKeyDown", New KeyEventArgs(Keys.F4))
        Assert.Equal("101,102", Nombres(pantalla))
        Lanzar(pantalla.txtnombre, "OnKeyDown", New KeyEventArgs(Keys.F7))
        Assert.Equal("", pantalla.txtnombre.Text)
        pantalla.txtnombre.Text = "o"
        pantalla.cmdLimpiarNombre.PerformClick()
        Assert.Equal("", pantalla.txtnombre.Text)
    End Sub

    <Fact>
    Public Sub BuscaPorCodigoDeSeccionConElBotonOIntroYLimpiaConSuprF3LlevaAlCodigo()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.txtCodigo.Text = "3"
        pantalla.cmdBuscarCodigo.PerformClick()
        Assert.Equal("103", Nombres(pantalla))
        pantalla.txtCodigo.Text = "2"
        ' The code box filters by section: 2 gives 101 and 102, and an empty code lists all three.
        Lanzar(pantalla.txtCodigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("101,102", Nombres(pantalla))
        Lanzar(pantalla.txtCodigo, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal("", pantalla.txtCodigo.Text)
        Lanzar(pantalla.txtCodigo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("101,102,103", Nombres(pantalla))
        pantalla.txtnombre.Focus()
        ' F3 on the form itself moves the focus to the code box.
        Lanzar(pantalla, "OnKeyDown", New KeyEventArgs(Keys.F3))
        Assert.True(pantalla.txtCodigo.Focused)
    End Sub

    <Fact>
    Public Sub UnProveedorListaSusProductosYTodosLosDeCodigoVacio()
        Dim pantalla As frmStockBase = Abrir(1)
        Botones(pantalla.panelProveedor)(2).PerformClick()
        Assert.Equal("101,102", Nombres(pantalla))
        Botones(pantalla.panelProveedor)(0).PerformClick()
        Assert.Equal("", Nombres(pantalla))
    End Sub

    <Fact>
    Public Sub CadaFilaMuestraSuUbicacion()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.cmdBuscarNombre.PerformClick()
        ' An empty name lists all three products; the location joins its parts with hyphens, so a
        ' missing middle part gives 3--C, while product 102 shows an empty string.
        Assert.Equal({"12-B-A", "", "3--C"}, pantalla.grid_Stock.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Ubicacion").Value.ToString).ToArray())
    End Sub

    <Fact>
    Public Sub SeleccionarUnaFilaLlenaElPanelDeDatos()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.txtnombre.Text = "Torn"
        pantalla.cmdBuscarNombre.PerformClick()
        Seleccionar(pantalla, 0)
        ' Selecting a row fills the data panel from the product, picks its supplier in the combo
        ' box and puts the focus on the units box.
        Assert.True(pantalla.frDatos.Visible)
        Assert.Equal({"Tornillos 4mm", "Suministros Norte", "40", "0.5", "1.2", "12-B-A"}, {pantalla.txtNomProd.Text, pantalla.txtProveedor.Text, pantalla.txtStocActual.Text, pantalla.txtCoste.Text, pantalla.txtPrecio.Text, pantalla.txtUbicacion.Text})
        Assert.Equal("Suministros Norte", pantalla.cbProveedor.Text)
        Assert.True(pantalla.text_Unidades.Focused)
    End Sub

    <Theory>
    <InlineData(1, "Regularización")>
    <InlineData(3, "Entrada")>
    Public Sub GuardarConAceptarEscribeElHistoricoYActualizaElProducto(ByVal modo As Integer, ByVal titulo As String)
        Dim pantalla As frmStockBase = Abrir(modo)
        pantalla.txtnombre.Text = "Torn"
        pantalla.cmdBuscarNombre.PerformClick()
        Seleccionar(pantalla, 0)
        pantalla.text_Unidades.Text = "5"
        pantalla.txtCoste.Text = "0.6"
        pantalla.txtPrecio.Text = "1.5"
        ' The frmAviso confirmation is modal, so the OK answer is armed before Enter in the units
        ' box, which saves as cmdAceptar does.
        Cerrar(Of Avisos.frmAviso)(DialogResult.OK)
        Lanzar(pantalla.text_Unidades, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal(1L, Historico())
        Assert.Equal("101 Tornillos 4mm " & modo & " 5.0", Consulta("SELECT codigo || ' ' || nombre || ' ' || tipo || ' ' || unidades FROM historico_stock"))
        ' Both modes store cost 0.6 and price 1.5; the expected stock is 5.0 after mode 3 and
        ' stays 40.0 after mode 1.
        Assert.Equal(If(modo = 3, "5.0", "40.0") & " 0.6 1.5", Consulta("SELECT Stock || ' ' || coste || ' ' || precio FROM stock WHERE codigo = 101"))
        Assert.False(pantalla.frDatos.Visible)
        ' After saving, the data panel hides and the last search is rerun, keeping Torn and its
        ' single row.
        Assert.Equal("Torn", pantalla.txtnombre.Text)
        Assert.Equal("101", Nombres(pantalla))
    End Sub

    <Fact>
    Public Sub GuardarSinConfirmarNoEscribeNadaYLimpiaLaPantalla()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.cmdBuscarNombre.PerformClick()
        Seleccionar(pantalla, 0)
        pantalla.text_Unidades.Text = "1"
        ' Cancelling the confirmation writes nothing, yet the data panel still closes.
        Cerrar(Of Avisos.frmAviso)(DialogResult.Cancel)
        pantalla.cmdAceptar.PerformClick()
        Assert.Equal(0L, Historico())
        Assert.False(pantalla.frDatos.Visible)
    End Sub

    <Theory>
    <InlineData("", "1", "1", "Rellene las unidades.", "text_Unidades")>
    <InlineData("1", "", "1", "Rellene el precio.", "txtPrecio")>
    <InlineData("1", "1", "", "Rellene el coste.", "txtCoste")>
    Public Sub UnCampoVacioAvisaYTomaElFoco(ByVal unidades As String, ByVal precio As String, ByVal coste As String, ByVal mensaje As String, ByVal campo As String)
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.cmdBuscarNombre.PerformClick()
        Seleccionar(pantalla, 0)
        pantalla.text_Unidades.Text = unidades
        pantalla.txtPrecio.Text = precio
        pantalla.txtCoste.Text = coste
        AceptarMensaje()
        pantalla.cmdAceptar.PerformClick()
        ' Each click gives exactly one message naming the empty field, and the focus moves to that
        ' box.
        Assert.Equal({mensaje}, Mensajes)
        Assert.Equal(campo, pantalla.ActiveControl.Name)
        Assert.Equal(0L, Historico())
    End Sub

    <Fact>
    Public Sub DevolverAProveedorMasUnidadesQueElStockSeRechaza()
        Dim pantalla As frmStockBase = Abrir(8)
        pantalla.txtnombre.Text = "Mang"
        pantalla.cmdBuscarNombre.PerformClick()
        Seleccionar(pantalla, 0)
        ' 6 units is more than product 103 holds, so mode 8 rejects the return and keeps the data
        ' panel open for another figure.
        pantalla.text_Unidades.Text = "6"
        AceptarMensaje()
        pantalla.cmdAceptar.PerformClick()
        Assert.Equal({"No hay tantas unidades en stock."}, Mensajes)
        Assert.Equal(0L, Historico())
        Assert.True(pantalla.frDatos.Visible)
    End Sub

    <Fact>
    Public Sub CancelarOcultaElPanelYSalirCierra()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.cmdBuscarNombre.PerformClick()
        Seleccionar(pantalla, 0)
        ' Cancelar hides both the data panel and the button panel; cmd_Salir disposes the screen.
        pantalla.cmdCancelar.PerformClick()
        Assert.False(pantalla.frDatos.Visible)
        Assert.False(pantalla.frBotones.Visible)
        pantalla.cmd_Salir.PerformClick()
        Assert.True(pantalla.IsDisposed)
    End Sub

    <Fact>
    Public Sub UnidadesCosteYPrecioSoloAdmitenNumeros()
        Dim pantalla As frmStockBase = Abrir(1)
        For Each caja As TextBox In {pantalla.text_Unidades, pantalla.txtCoste, pantalla.txtPrecio}
            Dim letra As New KeyPressEventArgs("a"c)
            Dim cifra As New KeyPressEventArgs("7"c)
            Lanzar(caja, "OnKeyPress", letra)
            Lanzar(caja, "OnKeyPress", cifra)
            ' A letter's KeyChar is turned into character 0 in the same event object, which drops
            ' the key, while a digit passes unchanged.
            Assert.Equal(ChrW(0), letra.KeyChar)
            Assert.Equal("7"c, cifra.KeyChar)
        Next
    End Sub

    ''' <summary>
    ''' The designer hides the help and inventory buttons and no mode shows them: the tests show
    ''' them to reach their jobs.
    ''' </summary>
    <Fact>
    Public Sub SinElManualLaAyudaLoDice()
        Dim pantalla As frmStockBase = Abrir(1)
        pantalla.cmdAyuda.Visible = True
        ' AceptarMensaje records the text and answers the modal box; because Abrir cleared
        ' Mensajes, it then holds only this message.
        AceptarMensaje()
        pantalla.cmdAyuda.PerformClick()
        Assert.StartsWith("El manual regularización.pdf no esta disponible", Mensajes.Single())
    End Sub

    <Fact>
    Public Sub ComenzarInventarioTrasConfirmarLimpiaLaBusqueda()
        Dim pantalla As frmStockBase = Abrir(3)
        pantalla.txtnombre.Text = "Torn"
        pantalla.cmdComenzarInventario.Visible = True
        ' In mode 3, confirming frmAvisoInventario clears the name box.
        Cerrar(Of Avisos.frmAvisoInventario)(DialogResult.OK)
        pantalla.cmdComenzarInventario.PerformClick()
        Assert.Equal("", pantalla.txtnombre.Text)
    End Sub

End Class
