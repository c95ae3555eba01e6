Imports System.IO
Imports PanelTactil
Partial Public Class frmStockBase
    Inherits System.Windows.Forms.Form

    Private Sub InitializeScreen(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets the form see key presses before the focused control, so HandleKeyDown works from
        ' any field.
        Me.KeyPreview = True
        AddHandler KeyDown, AddressOf HandleKeyDown

        'Situamos el panel frBotones
        frBotones.Top = 1060
        frBotones.Left = 1400

        'Cargamos en el panel los proveedores
        LoadProveedorPanel()

        ' Only the first row of empresas is read. A null code gives 0, and an empty table leaves
        ' _codigoEmpresa unchanged.
        CargarDatosIniciales()

        'ajustamos posición de los controles ayuda 18/04/2018
        'Youtube
        cmdYoutube.Location = cmdAyuda.Location

        'Comprobamos los formularios sin permisos
        If App.AppGlobals.AppTitle = "Edicion Demo" Then

            cmdAyuda.Visible = False
            cmdYoutube.Visible = False
        End If
        If App.AppGlobals.AppTitle = "Edicion Basica" Then

            cmdAyuda.Visible = False
            cmdYoutube.Visible = False
        End If
        If App.AppGlobals.AppTitle = "Edicion Tactil" Then

            cmdAyuda.Visible = False
            cmdYoutube.Visible = False
        End If


        'Ajustes 18/03/2018
        frHijo.Top = fr_cabecera.Height + 50
        ' The buttons frame sits flush under frHijo: header 100 and frHijo 400 give frHijo.Top 150
        ' and fr_botones.Top 550, which is frHijo's bottom.
        fr_botones.Top = fr_cabecera.Height + frHijo.Height + 50

    End Sub

    Private Sub OpenYoutube(sender As Object,
                               e As EventArgs) Handles cmdYoutube.Click

        ' Any other _tipo value makes the button do nothing.
        Select Case _tipo
            Case 3
                System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=doLHURj66K0")
            Case 4
                System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=Zm1fiTSLu-A")
            Case 1
                System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=dVxcwdRVSKc")
        End Select


    End Sub

#Region "ControlTecladoControles"
    Private Sub HandleKeyDown(sender As Object, e As KeyEventArgs)
        ' Suppress first so F3 does not also reach the focused control; every key that falls
        ' through the Select is released again below.
        e.SuppressKeyPress = True

        Select Case e.KeyValue
            Case Keys.F3

                'Cambiar de Texbox
                txtCodigo.Focus()
                ' Leaves early so F3 stays suppressed. F10 and F12 have no action yet and are
                ' passed on.
                Exit Sub

            Case Keys.F10
                'Salir
            Case Keys.F12
                'FILTRAR
        End Select
        e.SuppressKeyPress = False

    End Sub

#End Region


    Public Sub CargarDatosIniciales()
        'Nos dara el codigo de la empresa 
        Dim dtr As DataTableReader = App.AppGlobals.Database.ConsultaBD_DataTableReader("SELECT empresas.codempresa FROM empresas")
        If dtr.Read Then
            _codigoEmpresa = CInt(IIf(IsDBNull(dtr("codempresa")), 0, dtr("codempresa")))
        End If

    End Sub
    Private Sub OnExitClick(sender As Object, e As EventArgs) Handles cmd_Salir.Click
        Me.Close()
    End Sub

    Private Sub OpenManual(sender As Object,
                               e As EventArgs) Handles cmdAyuda.Click


        ' The manual name comes from the title, lowercased with spaces removed: "Stock Base" gives
        ' stockbase.pdf.
        If File.Exists(Application.StartupPath & "\Manuales\" & LCase(Replace(lblTitulo.Text, " ", "")) & ".pdf") Then

            System.Diagnostics.Process.Start(Application.StartupPath & "\Manuales\" & LCase(Replace(lblTitulo.Text, " ", "")) & ".pdf")

        Else


            MsgBox("El manual " & LCase(Replace(lblTitulo.Text, " ", "")) & ".pdf no esta disponible en " & Application.StartupPath & "\Manuales, consulte con su Ixvebex.", MsgBoxStyle.Information, "Ayuda")

        End If

    End Sub

    Private Sub ClearNameText(sender As Object, e As EventArgs) Handles cmdLimpiarNombre.Click
        txtnombre.Text = ""
    End Sub

    Private Sub OnNombreKeyDown(sender As Object, e As KeyEventArgs) Handles txtnombre.KeyDown
        'F4
        If e.KeyCode = Keys.F4 Then
            SearchByName(sender, New System.EventArgs)
            'F7
        ElseIf e.KeyCode = Keys.F7 Then
            ClearNameText(sender, New System.EventArgs)
        End If
    End Sub

    Private Sub SearchByName(sender As Object, e As EventArgs) Handles cmdBuscarNombre.Click
        LoadStockGrid("nombre", txtnombre.Text)
    End Sub

    Private Sub LoadStockGrid(campo As String, ByVal cadena As Object)

        Dim consulta As String = "SELECT * FROM stock LEFT JOIN secciones ON stock.codseccion = secciones.codsec"

        Select Case campo
            Case "nombre"
                ' Quotes are doubled so names with apostrophes still match. An empty name returns
                ' every row with a name.
                consulta += " WHERE stock.nombre like '%" & Replace(CStr(cadena), "'", "''") & "%'"
            Case "codprov"
                consulta = "SELECT * FROM stock LEFT JOIN secciones ON stock.codseccion = secciones.codsec LEFT JOIN proveedores ON stock.codprov = proveedores.codprov"
                ' Matches the supplier code on either table because of the LEFT JOIN.
                consulta += " WHERE (stock.codprov = '" & Replace(CStr(cadena), "'", "''") & "'" & " OR proveedores.codprov = '" & Replace(CStr(cadena), "'", "''") & "'" & ")"
            Case "codsec"
                ' Non-numeric input, an empty box included, and values of 1 or less load every
                ' section unfiltered.
                If IsNumeric(cadena) AndAlso CLng(cadena) > 1 Then
                    consulta += " WHERE codseccion = " & cadena
                End If
        End Select

        ' Added last so it follows any WHERE clause.
        consulta += " ORDER BY stock.DTO ASC"

        'A la tabla le pasamos el nombre del producto
        Dim Resul As DataTable = App.AppGlobals.Database.ConsultaBD_DataTable(consulta)

        grid_Stock.DataSource = Resul
        grid_Stock.ClearSelection()

        'bucle desde 0 hasta el final de la tabla
        Dim fila As DataGridViewRow
        For Each fila In grid_Stock.Rows
            ' Runs after binding because rows exist only once DataSource is set. Needs a codigo
            ' column in the result and an Ubicacion column in the grid.
            fila.Cells.Item("Ubicacion").Value = BuildUbicacionText(CLng(fila.Cells("codigo").Value))
        Next

    End Sub

End Class
