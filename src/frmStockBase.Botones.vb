' Drives the stock form's controls: code search, the supplier touch panel, grid selection, the
' field highlight and key handlers, and the accept and cancel buttons. Searches from the code box
' or a supplier button go to LoadStockGrid. A grid click copies the row into the edit fields,
' stores _codigoProducto, fills the supplier combo and sets _operacion to update. Accept validates
' the fields and stock limit, asks for confirmation in frmAviso and calls SaveRecord on OK. It
' then resets the form and reloads the grid, using _searchText when a name filter was remembered.
Option Explicit On

Imports System.Windows.Forms
Imports Listados
Imports Comprobaciones
Imports ConexionBD
Imports PanelTactil
Imports System.Drawing
Imports PanelTactil.ObjetoPanel
Imports System.Data.OleDb
Imports Utilidades
Imports Avisos
Imports PermisosEmpleado.Permisos
Imports Pedidos
Imports App

Partial Public Class frmStockBase
    Inherits Form


#Region "BOTONES PRINCIPALES"
#Region "CODIGO"
    Private Sub ClearCodigoClick(sender As Object, e As EventArgs) Handles cmdLimpiarCodigo.Click
        txtCodigo.Text = ""
    End Sub
    Private Sub SearchByCodigoClick(sender As Object, e As EventArgs) Handles cmdBuscarCodigo.Click
        LoadStockGrid(tipo_buscar.cod, txtCodigo.Text)
    End Sub
    Private Sub OnCodigoKeyDown(sender As Object, e As KeyEventArgs) Handles txtCodigo.KeyDown

        ' Enter runs the code search and Delete empties the box; every other key is left to the
        ' text box.
        Select Case e.KeyCode
            Case Keys.Enter
                SearchByCodigoClick(sender, New System.EventArgs)
                Exit Sub
            Case Keys.Delete
                ClearCodigoClick(sender, New System.EventArgs)
                Exit Sub
        End Select
    End Sub
#End Region
#Region "PANEL PROVEEDOR"
    ''' <summary>
    ''' Builds one leading "all" button whose Valor is Nothing, then one button per supplier row
    ''' read from c_prov_descr. Button colour cycles through three statuses via cuantos Mod 3,
    ''' starting from Proveedor; for example a start of 0 gives statuses 0, 1, 2, 0, and so on.
    ''' </summary>
    Private Sub LoadProveedorPanel()
        Dim cuantos As Integer = Proveedor
        Dim ListaPanelProveedor As List(Of Object) = New List(Of Object)
        Dim rd As DataTableReader = AppGlobals.Database.ConsultaBD_DataTableReader(consultas_tablas.c_prov_descr)
        Dim color_boton As Integer
        objpanel_Prov = New ObjetoPanel
        color_boton = cuantos Mod 3
        objpanel_Prov.VisibleLabel = False
        objpanel_Prov.ColorMarcoBoton = Color.Silver
        objpanel_Prov.ColorBoton = AppGlobals.ColorForStatus(color_boton)
        objpanel_Prov.AlineacionTextoLabel = ContentAlignment.BottomCenter
        objpanel_Prov.ColorLetraLabel = lblTitulo.ForeColor
        objpanel_Prov.ModoTamañoImagenPictureBox = PictureBoxSizeMode.StretchImage
        objpanel_Prov.FuenteTextoBoton = New Font(Fuente, 14.2, FontStyle.Bold)
        objpanel_Prov.TextoBoton = Texto_todos
        objpanel_Prov.Anchor = AnchorStyle
        objpanel_Prov.Valor = Nothing
        AddHandler objpanel_Prov.ClickBoton, AddressOf OnProveedorButtonClick
        'evento click
        ListaPanelProveedor.Add(objpanel_Prov)
        cuantos += 1
        Do While rd.Read
            objpanel_Prov = New ObjetoPanel
            objpanel_Prov.VisibleLabel = False
            color_boton = cuantos Mod 3
            objpanel_Prov.ColorBoton = AppGlobals.ColorForStatus(color_boton)
            objpanel_Prov.ColorMarcoBoton = Color.Silver
            objpanel_Prov.AlineacionTextoLabel = ContentAlignment.BottomCenter
            objpanel_Prov.ColorLetraLabel = lblTitulo.ForeColor
            objpanel_Prov.ModoTamañoImagenPictureBox = PictureBoxSizeMode.StretchImage
            objpanel_Prov.FuenteTextoBoton = New Font(Fuente, 14.2, FontStyle.Bold)
            objpanel_Prov.TextoBoton = rd(campos_prov.Razon_social)
            objpanel_Prov.Anchor = AnchorStyle
            ' The pair carries the supplier code as FirstValue, which is what
            ' OnProveedorButtonClick passes to the grid search, and the company name as the second
            ' value.
            Dim nombre As New AppGlobals.ValuePair(rd(campos_prov.Cod_prov).ToString, rd(campos_prov.Razon_social).ToString)
            objpanel_Prov.Valor = nombre
            AddHandler objpanel_Prov.ClickBoton, AddressOf OnProveedorButtonClick
            'evento click
            ListaPanelProveedor.Add(objpanel_Prov)
            cuantos += 1
        Loop

        ' The panel receives the complete list only after the reader is exhausted, so the buttons
        ' appear together.
        panelProveedor.MostrarLista(ListaPanelProveedor)
    End Sub

    Private Sub OnProveedorButtonClick(ByVal sender As Object, ByVal e As Object)
        Dim obj As ObjetoPanel = CType(e, ObjetoPanel)
        Dim dato As String
        If obj.Valor Is Nothing Then
            dato = todos_cod_desc
        Else
            Dim valor As AppGlobals.ValuePair = CType(obj.Valor, AppGlobals.ValuePair)
            dato = valor.FirstValue
        End If

        LoadStockGrid(tipo_buscar.cod_prov, dato)
    End Sub

#End Region

#Region "GRID"
    Private Sub OnGridStockCellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grid_Stock.CellClick
        ' Only rows with an index above FilaCabecera respond, so clicks on header rows are
        ' ignored.
        If e.RowIndex > FilaCabecera Then
            Dim row As DataGridViewRow = grid_Stock.Rows(e.RowIndex)
            'rellenos del panel tactil
            txtNomProd.Text = row.Cells(campos_tablas.Nom_pro).Value
            txtProveedor.Text = row.Cells(campos_tablas.Razón_soc_del_prov).Value
            txtStocActual.Text = row.Cells(campos_tablas.Unidades).Value
            lblCosteActual.Text = row.Cells(campos_tablas.Coste).Value
            txtCoste.Text = row.Cells(campos_tablas.Coste).Value
            lblPrecioActual.Text = row.Cells(campos_tablas.Precio).Value
            txtPrecio.Text = row.Cells(campos_tablas.Precio).Value
            ' The location text comes from a separate query keyed on the row's product code.
            txtUbicacion.Text = BuildUbicacionText(row.Cells(campos_tablas.Cod_pro).Value)
            txtObservaciones.Text = ""
            text_Unidades.Text = Texto_uni
            frDatos.Visible = True
            frBotones.Visible = True

            ' LoadProveedores builds its query from the selected product code, so it must be set
            ' before that call.
            _codigoProducto = row.Cells(campos_tablas.Cod_pro).Value
            LoadProveedores()
            text_Unidades.Focus()
            ' Marks the next save as an update of the selected product.
            _operacion = consultas_tablas.tipo_update
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Appends the product code to busca_ubicacion. The client condition is added only when
    ''' idCliente is positive, and the store condition only inside that branch. Only the first row
    ''' is read. Null columns become empty strings, and when all three are empty the result is "".
    ''' For example, number 12, second letter B and first letter A give "12", separator, "B",
    ''' separator, "A".
    ''' </summary>
    Private Function BuildUbicacionText(ByVal codigoProducto As Long) As String
        Dim ubicacion As String = ""
        Dim instruccion As String = consultas_tablas.busca_ubicacion & codigoProducto
        If AppGlobals.Database.idCliente > 0 Then
            instruccion &= condicion_cod_cliente & AppGlobals.Database.idCliente
            If AppGlobals.Database.tienda > 0 Then
                instruccion &= condicion_cod_ubi_tienda & AppGlobals.Database.tienda
            End If
        End If

        Dim rd As DataTableReader = AppGlobals.Database.ConsultaBD_DataTableReader(instruccion)
        If rd.Read Then
            Dim segunda_letra As String = IIf(IsDBNull(rd(campos_ubi.Segunda_letra)), "", rd(campos_ubi.Segunda_letra))
            Dim primera_letra As String = IIf(IsDBNull(rd(campos_ubi.Primera_letra)), "", rd(campos_ubi.Primera_letra))
            Dim numero As String = IIf(IsDBNull(rd(campos_ubi.Pos_num)), "", rd(campos_ubi.Pos_num))
            If segunda_letra.Length > 0 Or primera_letra.Length > 0 Or numero.Length > 0 Then
                ubicacion = numero & guion_separacion & segunda_letra & guion_separacion & primera_letra
            End If
        End If
        rd.Close()
        Return ubicacion
    End Function
    ''' <summary>
    ''' Lists the suppliers of the product in _codigoProducto, so that field must already hold the
    ''' selected code.
    ''' </summary>
    Private Sub LoadProveedores()
        Dim instruccion As String = Select_From & campos_tablas.Cod_prov & condicionProveedorProducto & _codigoProducto
        Dim DT As DataTable = AppGlobals.Database.ConsultaBD_DataTable(instruccion)
        cbProveedor.DataSource = DT
        cbProveedor.DisplayMember = campos_prov.Razon_social 'columna que se muestra
        cbProveedor.ValueMember = campos_tablas.Cod_prov
    End Sub
#End Region

    ''' <summary>
    ''' Shared focus handler for the listed text boxes; sender is used late-bound, so any control
    ''' whose BackColor can be set works.
    ''' </summary>
    Private Sub HighlightYellow(sender As Object, e As EventArgs) Handles text_Unidades.GotFocus, txtCoste.GotFocus, txtStocActual.GotFocus, txtProveedor.GotFocus, txtNomProd.GotFocus, txtCodigo.GotFocus, txtnombre.GotFocus, txtPrecio.GotFocus, txtObservaciones.GotFocus, txtUbicacion.GotFocus
        sender.BackColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' Enter in the units box triggers the same save as the accept button. Other characters are
    ''' passed through textoNumerico in decimal mode, which decides the character that is actually
    ''' entered.
    ''' </summary>
    Private Sub OnNumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles text_Unidades.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            GuardarProducto(sender, New EventArgs)
            Exit Sub
        Else
            Dim comprobador As New Comprobaciones.Comprobaciones
            e.KeyChar = comprobador.textoNumerico(e.KeyChar, sender, Comprobaciones.Comprobaciones.TiposNumeros.Decimales)
        End If
    End Sub
    Private Sub ResetBackgroundWhite(sender As Object, e As EventArgs) Handles text_Unidades.LostFocus, txtCoste.LostFocus, txtStocActual.LostFocus, txtProveedor.LostFocus, txtNomProd.LostFocus, txtCodigo.LostFocus, txtnombre.LostFocus, txtPrecio.LostFocus, txtObservaciones.LostFocus, txtUbicacion.LostFocus
        sender.BackColor = Color.White
    End Sub

#Region "BOTONES INFERIORES"
    ''' <summary>
    ''' Hides both edit frames and clears the selected product code.
    ''' </summary>
    Private Sub ResetFormState(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        frDatos.Visible = False
        frBotones.Visible = False
        _codigoProducto = 0
    End Sub
    Private Sub GuardarProducto(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Dim numero As Double = 0
        If ValidateRequiredFields() Then
            ' The units text is converted implicitly to Double. It has already been checked as
            ' non-empty but not as numeric.
            numero = text_Unidades.Text
            If ValidateStockLimit(numero) Then
                ' Remembers a typed name filter so the grid can be reloaded with it after saving.
                If txtnombre.Text.Length > 0 Then
                    _searchText = txtnombre.Text
                End If

                ' Places the dialog 70 pixels inside Panel4 by adding up the nested Top and Left
                ' offsets from the form's own position.
                Dim p As New Point(Me.Left + Panel4.Left + 70, Me.Top + Me.fr_cabecera.Top + frHijo.Top + Panel4.Top + 70)
                Dim aviso As New frmAviso(_tipo, MSG_PEDIDO_CONFIRMAR & lblTitulo.Text & SIGNO_CERRAR_PARENTESIS, txtNomProd.Text, numero, p, Panel4.Size)

                Me.Refresh()
                ' Only OK saves. The reset, clearing and grid reload below run whether or not the
                ' user confirmed.
                If aviso.ShowDialog = vbOK Then

                    SaveRecord()

                End If
                aviso.Dispose()
                Me.Refresh()

                ResetFormState(sender, e)
                ClearFields()
                ' The remembered text is restored and then emptied, so a later save without a
                ' typed name falls back to the supplier search.
                If _searchText.Length > 0 Then
                    txtnombre.Text = _searchText
                    _searchText = ""
                    txtnombre.Focus()
                    txtnombre.SelectAll()
                    LoadStockGrid(campos_tablas.Nom_pro, txtnombre.Text)
                Else
                    ' Without a name filter, the grid reloads by supplier using
                    ' IDENTIFICADOR_NO_NUMERO.
                    LoadStockGrid(tipo_buscar.cod_prov, IDENTIFICADOR_NO_NUMERO)
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' The limit applies only when _tipo equals tipo_leido. The quantity is compared with the
    ''' current stock text through implicit conversion; for example, with a stock of 5, entering 7
    ''' shows the warning and returns False.
    ''' </summary>
    Private Function ValidateStockLimit(ByVal cuanto As Double) As Boolean
        Dim esCorrecto As Boolean = True

        If _tipo = consultas_tablas.tipo_leido Then
            If cuanto > txtStocActual.Text Then
                esCorrecto = False
                MsgBox(MSG_NO_UNIDAD_AUN, MsgBoxStyle.OkOnly, MSG_AVISO)
            End If

        End If
        Return esCorrecto

    End Function

    ''' <summary>
    ''' Checks units, then price, then cost. Only the first empty field gets the message and the
    ''' focus. Fields are tested for being non-empty, not for holding valid numbers.
    ''' </summary>
    Private Function ValidateRequiredFields() As Boolean
        Dim esCorrecto As Boolean = True
        If text_Unidades.Text.Length > 0 Then
            If txtPrecio.Text.Length > 0 Then
                If txtCoste.Text.Length > 0 Then
                    esCorrecto = True
                Else
                    MsgBox(MSG_RELLENA_COSTE, MsgBoxStyle.OkOnly, MSG_AVISO)
                    txtCoste.Focus()
                    esCorrecto = False
                End If
            Else
                MsgBox(MSG_RELLENA_PRECIO, MsgBoxStyle.OkOnly, MSG_AVISO)
                txtPrecio.Focus()
                esCorrecto = False
            End If
        Else
            MsgBox(MSG_RELLENA_UNIDADES, MsgBoxStyle.OkOnly, MSG_AVISO)
            text_Unidades.Focus()
            esCorrecto = False
        End If

        Return esCorrecto

    End Function




#End Region

End Class
