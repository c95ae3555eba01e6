Imports Redimensionar
Imports PanelTactil
Imports App

Public Class frmBuscar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays 0 unless a grid row is clicked. It is Friend so code in the same assembly can read it
    ''' after the dialog closes with OK.
    ''' </summary>
    Friend _selectedCode As Long = 0
    Private n_grupo As Integer = 0

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        'Redimensionar el form
        Dim objRedimensionar As New Redimensionar.Redimensionar
        ' Rescales the controls from the form's designed size to the primary screen's working
        ' area.
        objRedimensionar.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        Dim objColorear As New Redimensionar.Colorear(AppGlobals.Database.conexion, AppGlobals.Utilities.disco_num, AppGlobals.Utilities.proc)
        objColorear.ColorearFormulario(Me) 'manda al módulo el formulario

        ' The connection string is lowercased before the substring test, so the match ignores
        ' case. When neither substring matches, the shared colours and title are left unchanged.
        If LCase(AppGlobals.Database.conexion.ConnectionString).Contains("gabar") Then
            AppGlobals.SilverColor = objColorear.ObtenercolorZoom1
            AppGlobals.LightGrayColor = objColorear.ObtenercolorZoom2
            AppGlobals.GainsboroColor = objColorear.ObtenercolorZoom3
            AppGlobals.WhiteSmokeColor = objColorear.ObtenercolorZoom4
        ElseIf LCase(AppGlobals.Database.conexion.ConnectionString).Contains("espe") Then
            AppGlobals.AppTitle = "Gainsboro"
            AppGlobals.SilverColor = objColorear.ObtenercolorZoom1
            AppGlobals.LightGrayColor = objColorear.ObtenercolorZoom2
            AppGlobals.GainsboroColor = objColorear.ObtenercolorZoom3
            AppGlobals.WhiteSmokeColor = objColorear.ObtenercolorZoom4
        End If

    End Sub

    Private Sub frmBuscar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview makes the form's KeyDown handler run before the focused control gets the key,
        ' so F2 works from any control.
        KeyPreview = True
        AddHandler Me.KeyDown, AddressOf frmBuscar_KeyDown
        cargarSectores()

        CargarDatosIniciales()
    End Sub

    Public Sub CargarDatosIniciales()
        Dim dt As DataTableReader = AppGlobals.Database.ConsultaBD_DataTableReader("Select m.codmaestro [GRUP], m.nombre from pa_maestro m order by m.nombre")
        If dt.Read Then
            ' Only the first row is read, which is the lowest name by the ORDER BY. A NULL code
            ' gives 0.
            n_grupo = IIf(IsDBNull(dt("GRUP")), 0, dt("GRUP"))
        End If
    End Sub


    Private Sub frmBuscar_KeyDown(sender As Object, e As KeyEventArgs)
        ' The key is suppressed by default and let through again for anything other than F2, so
        ' only F2 is kept from the focused control.
        e.SuppressKeyPress = True
        Select Case e.KeyValue
            Case Keys.F2
                txtCodigo.Focus()
            Case Else
                e.SuppressKeyPress = False
        End Select
    End Sub

    Private Sub cargarSectores()

        Dim conta As Integer = 0

        Dim lista As New List(Of Object)

        Dim dt As DataTableReader = AppGlobals.Database.ConsultaBD_DataTableReader("select h.codsec ,h.nombre " & _
                                                                        "from st_stock s,pa_sector h " & _
                                                                        "where s.codgsec = h.codsec " & _
                                                                        "group by h.codsec ,h.nombre " & _
                                                                        "order by h.nombre")

        objpanel_Prov = New ObjetoPanel
        Dim colorIndice As Integer = conta Mod 3
        objpanel_Prov.VisibleLabel = True
        objpanel_Prov.ColorMarcoBoton = Color.Silver
        objpanel_Prov.ColorBoton = AppGlobals.ColorForStatus(colorIndice)
        objpanel_Prov.AlineacionTextoLabel = ContentAlignment.MiddleCenter
        objpanel_Prov.ColorLetraLabel = lblTitulo.ForeColor
        objpanel_Prov.ModoTamañoImagenPictureBox = PictureBoxSizeMode.CenterImage

        objpanel_Prov.FuenteTextoBoton = New System.Drawing.Font("Microsoft Sans Serif", 11, FontStyle.Bold)
        objpanel_Prov.TextoBoton = "Todos"
        objpanel_Prov.Anchor = AnchorStyles.Top + AnchorStyles.Left
        objpanel_Prov.Valor = Nothing

        AddHandler objpanel_Prov.ClickBoton, AddressOf cualquier_panel_Click
        lista.Add(objpanel_Prov)

        conta = conta + 2

        While (dt.Read())
            objpanel_Prov = New ObjetoPanel
            objpanel_Prov.VisibleLabel = True
            colorIndice = conta Mod 3
            objpanel_Prov.ColorBoton = AppGlobals.ColorForStatus(colorIndice)
            objpanel_Prov.ColorMarcoBoton = Color.Silver
            objpanel_Prov.AlineacionTextoLabel = ContentAlignment.MiddleCenter
            objpanel_Prov.ColorLetraLabel = lblTitulo.ForeColor
            objpanel_Prov.ModoTamañoImagenPictureBox = PictureBoxSizeMode.CenterImage

            objpanel_Prov.FuenteTextoBoton = New System.Drawing.Font("Microsoft Sans Serif", 11, FontStyle.Bold)
            objpanel_Prov.TextoBoton = dt("Nombre")
            objpanel_Prov.Anchor = AnchorStyles.Top + AnchorStyles.Left
            ' Each sector panel carries a pair whose FirstValue is the sector code as text. The
            ' click handler reads it back from there.
            Dim resf As New AppGlobals.ValuePair(dt("codsec").ToString, dt("Nombre").ToString)
            objpanel_Prov.Valor = resf

            AddHandler objpanel_Prov.ClickBoton, AddressOf cualquier_panel_Click
            lista.Add(objpanel_Prov)

            conta = conta + 2

        End While

        ' All panels are handed to the touch panel at once, after the reader is exhausted.
        panelProveedor.MostrarLista(lista)

    End Sub


    Private Sub cualquier_panel_Click(ByVal sender As Object, ByVal e As Object)

        ' The panel raises ClickBoton with itself as the second argument, so e is cast back to the
        ' panel that was pressed.
        Dim p As ObjetoPanel = e
        Dim valor As String

        If p.Valor Is Nothing Then
            valor = "0"
        Else
            Dim P5 As AppGlobals.ValuePair = p.Valor
            valor = P5.FirstValue
        End If

        filtrar("C", valor)
    End Sub

    ''' <summary>
    ''' tipo selects one extra condition: "Nombre" is a LIKE match on the sector name, "codsec" an
    ''' exact text match on the stock's sector code, and "C" a numeric sector match. Any other tipo
    ''' leaves only the stockprevio = 0 condition.
    ''' </summary>
    Private Sub filtrar(tipo As String, valor As Object)
        Dim SQL As String = "select  a.nomart  Nombre " & _
                            ",s.cantidad Stock , a.codprod as CodigoCliente, a.codprod " & _
              ", a2.codprov, a2.nomcom nomprov " & _
              ",h.codsec, h.nombre nomsec " & _
              ",b.monto coste, sp.codigo codigoExtra, sp.codhijo codHijo " & _
            "From (Pp_productos a  " & _
               "LEFT JOIN (st_stock s  " & _
               "LEFT JOIN (pp_sector h  " & _
               "LEFT JOIN ((select * from pp_sector) m  " & _
                "LEFT JOIN au_saldoproveedor b  " & _
                "ON m.codprov = b.codprov)  " & _
                "ON h.codsec = m.codsec)  " & _
               "ON s.codgsec = h.codsec)  " & _
              "ON a.codprod = s.codart)  " & _
               "left join pp_proveedor a2 on m.codprov = a2.codprov " & _
            "LEFT JOIN st_preciocliente sp " & _
              "ON a.codprod = sp.codprod " & _
            "where s.stockprevio=0 "
        Dim dt As DataTable

        Select Case tipo
            Case "Nombre"
                ' Single quotes are doubled so a name such as O'Neil stays inside the string
                ' literal.
                SQL = SQL & " and h.nombre like '%" & Replace(CStr(valor), "'", "''") & "%'"
            Case "codsec"
                SQL = SQL & " and s.codgsec = '" & Replace(CStr(valor), "'", "''") & "'"
            Case "C"
                ' "C" with "0" or a negative value adds no condition, so every row with
                ' stockprevio = 0 is listed. For example, "7" adds h.codsec = 7.
                If CLng(valor) > 0 Then
                    SQL = SQL & " and h.codsec = " & CLng(valor)
                End If
        End Select

        SQL = SQL & " order by a.nomart"

        dt = AppGlobals.Database.ConsultaBD_DataTable(SQL)

        grid_Stock.DataSource = dt
        ' Clears the default first-row highlight so no product looks already chosen.
        grid_Stock.ClearSelection()

    End Sub


    Private Sub grid_Stock_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grid_Stock.CellClick
        If e.RowIndex >= 0 Then
            Dim fila As DataGridViewRow = grid_Stock.Rows(e.RowIndex)
            ' Reads the column named codprod. The query selects a.codprod twice, once aliased
            ' CodigoCliente, so this column keeps its plain name.
            _selectedCode = fila.Cells("codprod").Value
            ' Setting DialogResult before Close lets ShowDialog return OK. The header row
            ' (RowIndex -1) is skipped above.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    'Boton para salir
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancel leaves _selectedCode at its current value, which is 0 unless a row was clicked
        ' earlier.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cmdLimpiarNombre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimpiarNombre.Click
        txtnombre.Text = ""
    End Sub

    Private Sub cmdLimpiarCodigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimpiarCodigo.Click
        txtCodigo.Text = ""
    End Sub

    Private Sub cmdBuscarNombre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarNombre.Click
        filtrar("Nombre", txtnombre.Text)
    End Sub

    Private Sub cmdBuscarCodigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarCodigo.Click
        filtrar("codsec", txtCodigo.Text)
    End Sub

    Private Sub txtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigo.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                ' Enter searches by sector code. The handlers ignore their event arguments, so
                ' passing Nothing is harmless.
                cmdBuscarCodigo_Click(sender, Nothing)
            Case Chr(Keys.Escape)
                cmdLimpiarCodigo_Click(sender, Nothing)
        End Select
    End Sub

    Private Sub txtCodigo_GotFocus(sender As Object, e As EventArgs) Handles txtCodigo.GotFocus, txtnombre.GotFocus
        ' Shared by both text boxes. sender is used late-bound to highlight whichever box has
        ' focus. LostFocus below resets it to white.
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub txtnombre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtnombre.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                ' Enter searches by sector name, and Escape clears the box without searching
                ' again.
                cmdBuscarNombre_Click(sender, Nothing)
            Case Chr(Keys.Escape)
                cmdLimpiarNombre_Click(sender, Nothing)
        End Select
    End Sub

    Private Sub txtCodigo_LostFocus(sender As Object, e As EventArgs) Handles txtCodigo.LostFocus, txtnombre.LostFocus
        sender.BackColor = Color.White
    End Sub
End Class
