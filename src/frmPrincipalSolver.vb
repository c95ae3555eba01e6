' Main menu window for stock work. Each button opens a stock, order, history, sales-return or
' export form and hands on the shared database, utilities and permission objects kept in
' AppGlobals; most buttons first check the employee's restrictions. Both constructors fill those
' globals, scale and colour the form, take the window title from the database name and hide the
' entry sub-panel. The Instance property keeps one open copy, which FormClosing clears. On Load, a
' stored shortcut may click one button automatically, after which the local shortcut table is
' emptied; some buttons appear only for specific database titles.
Imports ConexionBD
Imports Avisos
Imports Ventas
Imports Pedidos
Imports Utilidades
Imports App

Public Class frmPrincipalSolver

    ''' <summary>
    ''' Single shared form returned by Instance; set back to Nothing on FormClosing.
    ''' </summary>
    Private Shared _f As frmPrincipalSolver
    Private rutaMenu As String

    ''' <summary>
    ''' Constructor for callers that already hold a connection, utilities and permissions, which are
    ''' stored in AppGlobals for every later handler to read.
    ''' </summary>
    Public Sub New(_bd As ConexionBD.ConexionBD, _ut As Utilidades.Utilidades1, _empAcceso As PermisosEmpleado.PermisosEmpleado)

        MyBase.New()
        ' The globals must be set before Colorear and obtenerNombreBD, which both read
        ' AppGlobals.Database.conexion.
        AppGlobals.Database = _bd
        AppGlobals.Utilities = _ut
        AppGlobals.Permissions = _empAcceso
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Dim res As New Redimensionar.Redimensionar
        ' Scales the form from its design size to the primary screen's working area, which
        ' excludes the taskbar.
        res.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        Dim cl As New Redimensionar.Colorear(AppGlobals.Database.conexion, AppGlobals.Utilities.disco_num, AppGlobals.Utilities.proc)
        cl.ColorearFormulario(Me)

        ' Set before Load runs, because frmPrincipalSolver_Load picks which buttons to show by
        ' comparing this title.
        AppGlobals.AppTitle = obtenerNombreBD()

        cofigurarVistas()
    End Sub

    ''' <summary>
    ''' Standalone constructor that opens its own connection, builds Utilidades1 on it with the
    ''' startup path and uses a default PermisosEmpleado, then follows the same setup steps as the
    ''' other constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        AppGlobals.Database = ConexionBD.ConexionBD.AbrirConexion()
        AppGlobals.Utilities = New Utilidades.Utilidades1(AppGlobals.Database.conexion, "NUM_DISCO", "NUM_PROCESADOR", "NUM_PLACA_BASE", Application.StartupPath)
        AppGlobals.Permissions = New PermisosEmpleado.PermisosEmpleado("0", "EMPLEADO")

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Dim res As New Redimensionar.Redimensionar
        res.CambiarTamaño(Me, Me.Width, Me.Height, Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height)

        Dim cl As New Redimensionar.Colorear(AppGlobals.Database.conexion, AppGlobals.Utilities.disco_num, AppGlobals.Utilities.proc)
        cl.ColorearFormulario(Me)

        AppGlobals.AppTitle = obtenerNombreBD()

        cofigurarVistas()
    End Sub


    ''' <summary>
    ''' Starts from the DataSource file name up to its first dot, so a DataSource of
    ''' "datos\tienda.sdf" gives "tienda". If the connection string mentions an initial catalog or
    ''' an attached file (checked in lower case), the connection's Database name is used instead.
    ''' The result is upper-cased, which the title comparisons in Load depend on.
    ''' </summary>
    Function obtenerNombreBD() As String
        Dim nomBD As String = ""
        nomBD = Split(IO.Path.GetFileName(AppGlobals.Database.conexion.DataSource), ".")(0)

        If LCase(AppGlobals.Database.conexion.ConnectionString).Contains("initial catalog") Or LCase(AppGlobals.Database.conexion.ConnectionString).Contains("attachdbfilename") Then
            nomBD = AppGlobals.Database.conexion.Database
        End If

        Return UCase(nomBD)

    End Function

    ''' <summary>
    ''' Only the first call builds the form with the given arguments; later calls ignore them and
    ''' bring the existing window forward with Activate.
    ''' </summary>
    Public Overloads Shared ReadOnly Property Instance(_bd As ConexionBD.ConexionBD, _ut As Utilidades.Utilidades1, _empAcceso As PermisosEmpleado.PermisosEmpleado) As frmPrincipalSolver
        Get
            If _f Is Nothing Then
                _f = New frmPrincipalSolver(_bd, _ut, _empAcceso)

            Else
                _f.Activate()
            End If
            Return _f
        End Get
    End Property

    Private Sub frmPrincipalSolver_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Without this reset, Instance would keep returning the closed form instead of building a
        ' new one.
        _f = Nothing
    End Sub

    ''' <summary>
    ''' The entry sub-panel starts hidden over the option grid, in Panel6's place.
    ''' </summary>
    Private Sub cofigurarVistas()
        frEntrada.Location = Panel6.Location
        frEntrada.Visible = False
    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint, Panel3.Paint

    End Sub

    Private Sub Label2_Paint(sender As Object, e As PaintEventArgs) Handles Label2.Paint
        ' BackColor is set through the untyped sender, so this relies on late binding and runs on
        ' every repaint of the label.
        sender.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Acts as a back button while the entry sub-panel is open and hides it; only when the panel is
    ''' hidden does it close the form.
    ''' </summary>
    Private Sub cmdSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click

        If frEntrada.Visible = True Then
            frEntrada.Visible = False
        Else
            Me.Close()
        End If


    End Sub
    Private Sub frmPrincipalSolver_Load(sender As Object, e As EventArgs) Handles Me.Load

        frEntrada.Location = Panel6.Location

        ' cmdHistoricoOT is made visible only for these three titles; for any other title it keeps
        ' its designer visibility.
        Select Case AppGlobals.AppTitle
            Case "TIENDAS02CAMPANYAS02CLIENTES02COMPROBACIONESSTOCK"
                cmdHistoricoOT.Visible = True
            Case "TIENDAS02EPSONSPAIN02COMPROBACIONESSTOCK"
                cmdHistoricoOT.Visible = True
            Case "TIENDAS02LANTENIA02COMPROBACIONESSTOCK"
                cmdHistoricoOT.Visible = True
        End Select


        ' ObtenerRutaMenu returns "" when there is no shortcut row, so the whole block below is
        ' skipped.
        rutaMenu = ObtenerRutaMenu()

        If (rutaMenu.Length > 0) Then

            ' The option is the third "/"-separated segment: "a/b/cmdPedidos" gives "cmdPedidos",
            ' while a path with fewer segments gives "" and falls to Case Else.
            Dim opcMenu As String = obtenerValorEnArray(rutaMenu, 2)

            Select Case opcMenu
                Case "cmdDevVentas"
                    cmdDevVentas.PerformClick()
                Case "Button9"
                    ' cmdEntrada is clicked first so the entry sub-panel is shown before the
                    ' button inside it is clicked.
                    cmdEntrada.PerformClick()
                    Me.Button9.PerformClick()
                Case "Button10"
                    cmdEntrada.PerformClick()
                    Me.Button10.PerformClick()
                Case "cmdHistoricoOT"
                    cmdHistoricoOT.PerformClick()
                Case "Button11"
                    Me.Button11.PerformClick()
                Case "cmdDevolucionAProveedor"
                    cmdDevolucionAProveedor.PerformClick()
                Case "cmdMovimientos"
                    cmdMovimientos.PerformClick()
                Case "cmdHistorico"
                    cmdHistorico.PerformClick()
                Case "cmdPedidos"
                    cmdPedidos.PerformClick()
                Case "cmdEntrada"
                    cmdEntrada.PerformClick()
                Case "cmdRegularizacion"
                    cmdRegularizacion.PerformClick()
                Case "cmdInventario"
                    cmdInventario.PerformClick()
                Case Else

            End Select

            ' Runs after any shortcut, even an unknown one, deleting every row of the local
            ' ACCESOS_DIRECTOS table.
            AppGlobals.Database.Delete_BD_Local("ACCESOS_DIRECTOS", "WHERE 1 = 1")

        End If

    End Sub
    ''' <summary>
    ''' Splits on "/" and returns the segment at the zero-based position. An empty path, or one with
    ''' too few segments, returns "".
    ''' </summary>
    Private Function obtenerValorEnArray(ruta As String, posicion As Integer) As String
        If (ruta.Length > 0) Then

            Dim opcMenuSplit() As String = ruta.Split("/"c)

            If opcMenuSplit.Length > posicion Then
                Return opcMenuSplit(posicion)
            Else
                Return ""
            End If
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Reads OPCION_MENU from the first row only. The store filter is added only when a client id
    ''' is set, and the numbers are joined straight into the SQL text. No row or a NULL value
    ''' returns "".
    ''' </summary>
    Function ObtenerRutaMenu() As String
        Dim resulto As String = ""

        Dim cadSQL As String = "SELECT OPCION_MENU FROM GLOBAL.ACCESOS_DIRECTOS WHERE 1 = 1"
        If AppGlobals.Database.idCliente > 0 Then
            cadSQL = cadSQL & " AND ID_CLIENTE = " & AppGlobals.Database.idCliente

            If AppGlobals.Database.tienda > 0 Then
                cadSQL = cadSQL & " AND TIENDA = " & AppGlobals.Database.tienda
            End If
        End If

        Dim dtrAccesos As DataTableReader = AppGlobals.Database.ConsultaBD_DataTableReader(cadSQL)

        If dtrAccesos.Read() Then
            If IsDBNull(dtrAccesos("OPCION_MENU")) = False Then

                resulto = dtrAccesos("OPCION_MENU")

            End If
        End If
        ' The reader is closed on every path that reaches here, whether or not a row was read.
        dtrAccesos.Close()
        Return resulto
    End Function
    ''' <summary>
    ''' Access is refused, after the denied dialog is shown, only when ListaRestricciones contains
    ''' an entry equal to one built from this form's caption, "AgruparMercanciasDevueltas" and the
    ''' given button name. If the permissions object or its list is Nothing, access is allowed.
    ''' </summary>
    Private Function verificarPermisosFormularios(ByVal nombreFrmExterno As String) As Boolean
        Dim permitido As Boolean = True

        If (AppGlobals.Permissions Is Nothing) = False Then
            If (AppGlobals.Permissions.ListaRestricciones Is Nothing) = False Then
                Dim permiso As New PermisosEmpleado.Permisos(Me.Text, "AgruparMercanciasDevueltas", nombreFrmExterno)

                If AppGlobals.Permissions.ListaRestricciones.Contains(permiso) Then
                    Dim frmPermisoDenegado As New Avisos.frmPermisoDenegado(True)
                    frmPermisoDenegado.ShowDialog()
                    permitido = False
                End If
            End If
        End If

        Return permitido
    End Function

    Private Sub Label1_Paint(sender As Object, e As PaintEventArgs) Handles Label1.Paint
        sender.BackColor = Color.Transparent
    End Sub

    Private Sub cmdRegularizacion_Click(sender As Object, e As EventArgs) Handles cmdRegularizacion.Click
        ' The restriction key is the clicked control's name, here cmdRegularizacion.
        If verificarPermisosFormularios(sender.Name) Then
            Dim dev As New frmStockBase(1, cmdRegularizacion.Text)
            dev.ShowDialog()
            ' Forms shown with ShowDialog are not disposed when closed, so each modal stock form
            ' is disposed here once it returns.
            dev.Dispose()
        End If
    End Sub

    Private Sub cmdInventario_Click(sender As Object, e As EventArgs) Handles cmdInventario.Click
        If verificarPermisosFormularios(sender.Name) Then
            Dim dev As New frmStockBase(EstadosHistorico.Inventario, cmdInventario.Text)
            dev.ShowDialog()
            dev.Dispose()
        End If
    End Sub

    Private Sub cmdEntrada_Click(sender As Object, e As EventArgs) Handles cmdEntrada.Click
        ' Places the entry sub-panel in Panel6's spot and shows it; Button15 hides it again.
        frEntrada.Location = Panel6.Location
        frEntrada.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Both buttons inside the entry panel are checked against the "cmdEntrada" restriction,
        ' not against their own names.
        If verificarPermisosFormularios("cmdEntrada") Then
            Dim dev As New frmStockBase(EstadosHistorico.Entrada, Button9.Text)
            dev.ShowDialog()
            dev.Dispose()
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If verificarPermisosFormularios("cmdEntrada") Then
            ' Singleton forms from other modules are opened without a modal wait, so they are left
            ' for their own Instance logic to manage.
            Dim frm As Pedidos.frmEntradaPedido = Pedidos.frmEntradaPedido.Instance(AppGlobals.Database, AppGlobals.Utilities, AppGlobals.Permissions, 0)
            frm.Show()
        End If
    End Sub

    Private Sub cmdPedidos_Click(sender As Object, e As EventArgs) Handles cmdPedidos.Click
        If verificarPermisosFormularios("cmdPedidos") Then
            Dim frm As Pedidos.frmPedidos = Pedidos.frmPedidos.Instance(AppGlobals.Database, AppGlobals.Utilities, AppGlobals.Permissions, 0, Nothing)
            frm.Show()
        End If
    End Sub

    Private Sub cmdHistorico_Click(sender As Object, e As EventArgs) Handles cmdHistorico.Click
        If verificarPermisosFormularios("cmdHistorico") Then
            Dim frm As Pedidos.frmHistorico = Pedidos.frmHistorico.Instance(AppGlobals.Database, AppGlobals.Utilities, AppGlobals.Permissions, Nothing)
            frm.Show()
        End If
    End Sub

    Private Sub cmdMovimientos_Click(sender As Object, e As EventArgs) Handles cmdMovimientos.Click
        If verificarPermisosFormularios("cmdMovimientos") Then
            Dim frm As frmMovimientos = frmMovimientos.Instance
            frm.Show()
        End If
    End Sub

    Private Sub cmdDevVentas_Click(sender As Object, e As EventArgs) Handles cmdDevVentas.Click
        If verificarPermisosFormularios("cmdDevVentas") Then
            Dim frmBuscar As New Ventas.frmBuscarVentas("", AppGlobals.Database, AppGlobals.Utilities, "", True)
            ' Only a confirmed selection opens the credit-note form, passing it the chosen sale
            ' number and customer code.
            If frmBuscar.ShowDialog() = DialogResult.OK Then
                Dim numVenta As Long = frmBuscar.numSeleccionado
                Dim codCliente As Long = frmBuscar.codCliente
                Dim frmAbono As New Ventas.frmAbono(AppGlobals.Database, AppGlobals.Utilities, numVenta, codCliente, "", AppGlobals.Permissions)
                frmAbono.ShowDialog()
            End If
        End If
    End Sub

    Private Sub cmdDevolucionAProveedor_Click(sender As Object, e As EventArgs) Handles cmdDevolucionAProveedor.Click
        If verificarPermisosFormularios("cmdDevolucionAProveedor") Then
            Dim dev As New frmStockBase(eStockBase.eDevProveedor, cmdDevolucionAProveedor.Text)
            dev.ShowDialog()
            dev.Dispose()
        End If
    End Sub
    Private Sub cmdExportarProductos_Click(sender As Object, e As EventArgs) Handles Button11.Click

        ' Builds the product listing directly from the shared database and utilities, with no
        ' restriction check.
        Dim listadoCreator As New Listados.CrearListadoExternos()
        listadoCreator.CrearListadoProductos(AppGlobals.Database, AppGlobals.Utilities)
    End Sub
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub cmdHistoricoOT_Click(sender As Object, e As EventArgs) Handles cmdHistoricoOT.Click

        ' The name string passed is fixed, whatever the current database title is, and no
        ' restriction check is made before opening.
        Dim frm As frmHistoricoDistribucion = frmHistoricoDistribucion.Instance(AppGlobals.Database, AppGlobals.Utilities, "TIENDAS02LANTENIA02COMPROBACIONESSTOCK_OT", AppGlobals.Permissions, False, False)
        frm.Show()
    End Sub
End Class
