' Drives the stock-movements window: one shared instance, a current-stock view, cell-click
' filtering of the movements grid, help video access and report printing. The stock button queries
' the database, lays its panel over the movements grid's area and empties that grid and the
' dynamic buttons. The report button then chooses its data by which of the two views is visible.
' Clicking a movements cell hides rows that do not match, the undo button shows them again, and
' only rows still visible reach the movements report. Closing the form clears the shared instance,
' so the next access builds a new window.
Imports ConexionBD.Conexion
Imports System.Windows
Imports App

Partial Public Class frmMovimientos
    Inherits System.Windows.Forms.Form

#Region "Variables generales para listados"
    ''' <summary>
    ''' Holds the open window; it is set back to Nothing by the FormClosing handler.
    ''' </summary>
    Private Shared _defaultInstance As frmMovimientos

    ''' <summary>
    ''' One window: a new one is built only after the last one was closed.
    ''' </summary>
    Public Shared ReadOnly Property Instance As frmMovimientos
        Get
            If _defaultInstance Is Nothing Then
                _defaultInstance = New frmMovimientos
            Else
                ' An existing window is brought to the front rather than rebuilt.
                _defaultInstance.Activate()
            End If
            Return _defaultInstance
        End Get
    End Property
#End Region

#Region "Botones generales"
    Private Sub LoadCurrentStock(sender As System.Object, e As System.EventArgs) Handles cmdStock.Click
        Dim consultaStock = ConstantesComunesStock.consultaStockActual

        If lblNomProducto.Tag <> ConstantesComunes.Todos Then
            consultaStock = consultaStock & " WHERE " & Me.lblNomProducto.Tag
        End If

        ' ORDER BY has to come after any WHERE clause, so it is appended last.
        consultaStock += " ORDER BY Nombre"

        Dim tablaStock As DataTable = AppGlobals.Database.ConsultaBD_DataTable(consultaStock)

        gridStockActual.DataSource = tablaStock
        ' The stock panel takes the movements grid's position and size, so it covers exactly the
        ' same area.
        frStockActual.Location = gridStock.Location
        frStockActual.Size = gridStock.Size

        ' This hides the movements grid, and the stock panel is shown just below.
        UpdateGridVisibility()

        frStockActual.Visible = True

        Dim totalStock As Double

        ' Each dynamic button is disposed and the list is emptied, so a later rebuild starts from
        ' nothing.
        For Each button In _dynamicButtons
            button.Visible = True
            button.Dispose()
        Next

        _dynamicButtons.Clear()
        gridStock.Rows.Clear()

        ' Compute returns DBNull when there are no rows or every Base_imponible is null, so the
        ' total falls back to 0; for rows of 10.5 and 4.5, the total is 15, shown with
        ' numDecimales decimals.
        totalStock = IIf(IsDBNull(tablaStock.Compute("Sum(Base_imponible)", "")), 0, tablaStock.Compute("Sum(Base_imponible)", ""))

        txtTotal.Text = FormatNumber(totalStock, Me.numDecimales)

    End Sub
    Private Sub ClearDefaultInstance(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        _defaultInstance = Nothing
    End Sub

    ''' <summary>
    ''' Runs on Load, so the colours and the initial data are in place before the window first
    ''' appears.
    ''' </summary>
    Private Sub ApplyButtonColors(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdEntradas.BackColor = Color.FromArgb(255, 253, 208)
        cmdVentas.BackColor = Color.WhiteSmoke
        cmdDevVentas.BackColor = Color.Honeydew
        cmdRegularizaciones.BackColor = Color.AliceBlue
        cmdInventarios.BackColor = Color.Azure
        cmdDevProv.BackColor = Color.GhostWhite
        cmdTraspasos.BackColor = Color.Pink
        cmdDevConsumo.BackColor = Color.LightGray
        cmdBajaConsumo.BackColor = Color.DarkGray

        Me.CargarDatosIniciales()

        ' The video button is put in the help button's place, so both occupy the same spot.
        cmdYoutube.Location = cmdAyuda.Location

        ' Both help buttons are shown only when AppGlobals.AppTitle equals "S"; otherwise they
        ' keep their designer visibility.
        If AppGlobals.AppTitle = "S" Then
            Me.cmdAyuda.Visible = True
            Me.cmdYoutube.Visible = True
        End If
        If AppGlobals.AppTitle = "S" Then
            Me.cmdAyuda.Visible = True
            Me.cmdYoutube.Visible = True
        End If

    End Sub
#End Region

#Region "Botones Youtube y Ayuda"
    ''' <summary>
    ''' Process.Start hands the web address to the system's default handler.
    ''' </summary>
    Private Sub OpenYoutube(sender As System.Object, e As System.EventArgs) Handles cmdYoutube.Click
        Process.Start("https://youtu.be/qv3gtCRYALE")
    End Sub

    Private Sub OpenHelpFile(sender As System.Object, e As System.EventArgs) Handles cmdAyuda.Click
        ' The file name is the window title, lower-cased and with ConstantesComunes.BarraEspacio
        ' removed, inside the Video_ayuda folder under the startup path, plus
        ' ConstantesComunes.extensionVideo.
        If System.IO.File.Exists(Application.StartupPath + "\Video_ayuda\" + LCase(Replace(lblTitulo.Text, ConstantesComunes.BarraEspacio, "")) + ConstantesComunes.extensionVideo) Then
            Process.Start(Application.StartupPath + "\Video_ayuda\" + LCase(Replace(lblTitulo.Text, ConstantesComunes.BarraEspacio, "")) + ConstantesComunes.extensionVideo)
        Else
            ' The message names the expected file and folder, so the user can tell what is
            ' missing.
            MsgBox(ConstantesComunes.VideoNoDispon & LCase(Replace(lblTitulo.Text, ConstantesComunes.BarraEspacio, "")) & " no está disponible en " & Application.StartupPath & "\Video_ayuda", MsgBoxStyle.Exclamation, "Aviso")
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Hides both data views and shows the report button; the caller shows whichever view it wants
    ''' afterwards.
    ''' </summary>
    Private Sub UpdateGridVisibility()

        gridStock.Visible = False
        frStockActual.Visible = False
        Button4.Visible = True
    End Sub
    ''' <summary>
    ''' Only hides rows: null cells and values different from valor are hidden, and matches keep
    ''' their current visibility, so repeated clicks narrow the filter further. An unknown column
    ''' leaves the rows untouched.
    ''' </summary>
    Sub FilterRowsByColumn(ByVal valor As String, ByVal NombreCampo As String, ByVal dg As DataGridView)
        If dg.Columns.Contains(NombreCampo) Then
            For Each row As DataGridViewRow In dg.Rows
                If IsDBNull(row.Cells(NombreCampo).Value) Then
                    row.Visible = False
                ElseIf row.Cells(NombreCampo).Value <> valor Then
                    row.Visible = False
                End If
            Next
        End If
        ' Places the undo button in the gap between the transfers button and the grid; with
        ' Traspasos Top 100, Height 30, Width 120 and grid Top 150, the undo button gets Height
        ' 20, Top 130, Width 30 and Left at cmdStock.Left + 30.
        Me.cmdDeshacerFiltro.Height = Me.gridStock.Top - (Me.cmdTraspasos.Top + Me.cmdTraspasos.Height)
        Me.cmdDeshacerFiltro.Width = Me.cmdTraspasos.Width / 4
        Me.cmdDeshacerFiltro.Top = Me.cmdTraspasos.Top + Me.cmdTraspasos.Height
        Me.cmdDeshacerFiltro.Left = Me.cmdStock.Left + Me.cmdDeshacerFiltro.Width
        Me.cmdDeshacerFiltro.Visible = True
        dg.ClearSelection()
    End Sub

    Private Sub OnStockGridCellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridStock.CellClick
        ' RowIndex -1 is the header row. Column 0 and null cells are never used as a filter key.
        If e.RowIndex > FilaCabecera And e.ColumnIndex > 0 AndAlso Not IsDBNull(gridStock.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
            ' The clicked value is compared as text against the same column in every row.
            FilterRowsByColumn(gridStock.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, gridStock.Columns(e.ColumnIndex).Name, gridStock)
        End If
    End Sub

    ''' <summary>
    ''' Makes every row visible again, which undoes all filters stacked by earlier cell clicks at
    ''' once.
    ''' </summary>
    Private Sub ShowAllRows(sender As System.Object, e As System.EventArgs) Handles cmdDeshacerFiltro.Click
        For Each row As DataGridViewRow In gridStock.Rows
            row.Visible = True
        Next
    End Sub

    Private Sub ShowReport(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' The visible panel decides the report: the current-stock panel reads gridStockActual,
        ' otherwise the movements grid is used.
        If frStockActual.Visible Then
            OpenReportViewer(ConstantesComunes.rptStockActual, BuildCurrentStockReport())
        Else
            OpenReportViewer(ConstantesComunes.rptStockMovimientos, BuildStockReport())
        End If

    End Sub

    ''' <summary>
    ''' titulo is the embedded report resource name; the data list is handed over before the viewer
    ''' is shown.
    ''' </summary>
    Private Sub OpenReportViewer(titulo As String, tabla As List(Of DatosListados))
        Dim nuevoform As New frmGrafico_Nube
        nuevoform.tabla = tabla
        nuevoform.ReportViewer1.LocalReport.ReportEmbeddedResource = titulo
        nuevoform.Show()
    End Sub

    Private Function OpenConnection() As OleDb.OleDbConnection
        ' The connection string is the ConexionBD prefix, the startup path and
        ' ConstantesComunes.extension joined together; the connection is returned open, and the
        ' caller must close it.
        Dim conn As New OleDb.OleDbConnection(ConstantesComunes.ConexionBD + Application.StartupPath + ConstantesComunes.extension)

        conn.Open()

        Return conn
    End Function

    ''' <summary>
    ''' Runs ConstantesComunes.DropRecibos on the caller's connection and leaves that connection
    ''' open.
    ''' </summary>
    Private Sub ExecuteCommand(conn As OleDb.OleDbConnection)
        Dim query As String = ConstantesComunes.DropRecibos

        Dim cmd1 As New OleDb.OleDbCommand(query, conn)

        cmd1.ExecuteNonQuery()

        cmd1.Dispose()
    End Sub

    Private Function BuildCurrentStockReport() As List(Of DatosListados)
        Dim Listado As New List(Of DatosListados)

        ' Every row is included here, since this grid has no cell filter.
        For Each row As DataGridViewRow In gridStockActual.Rows
            Dim Ejemplo As New DatosListados

            Ejemplo.Texto4 = row.Cells(ConstantesComunes.Codigo).Value
            Ejemplo.Texto1 = row.Cells(ConstantesComunes.Nombre).Value
            Ejemplo.Numerico2 = row.Cells(ConstantesComunes.PrecioMedio).Value
            Ejemplo.Numerico3 = row.Cells(ConstantesComunes.Base_imponible).Value
            Ejemplo.Numerico4 = row.Cells(ConstantesComunes.PVP).Value
            Ejemplo.Texto5 = row.Cells("Categoria").Value
            ' The three Texto33-35 slots carry the same values on every row.
            Ejemplo.Texto35 = PendingText
            Ejemplo.Texto34 = DraftText
            Ejemplo.Texto33 = TitleText

            Listado.Add(Ejemplo)
        Next

        Return Listado
    End Function

    Private Function BuildStockReport() As List(Of DatosListados)
        Dim Listado As New List(Of DatosListados)

        For Each row As DataGridViewRow In gridStock.Rows
            ' Rows hidden by a cell filter stay out of the report.
            If Not row.Visible Then Continue For
            Dim Ejemplo As New DatosListados

            Ejemplo.Numerico3 = row.Cells("Cantidad").Value
            Ejemplo.Fecha1 = row.Cells("Fecha").Value
            Ejemplo.Texto1 = row.Cells("Tipo").Value
            Ejemplo.Numerico1 = row.Cells("Albaran").Value
            Ejemplo.Numerico2 = row.Cells("Pedido").Value
            Ejemplo.Numerico4 = row.Cells("N.Serie").Value
            Ejemplo.Texto2 = row.Cells("Cliente").Value
            ' A null supplier delivery note becomes an empty string.
            Ejemplo.Texto3 = IIf(IsDBNull(row.Cells("Albarán Prov").Value), "", row.Cells("Albarán Prov").Value)
            ' Observations get a "- " prefix only when they are neither null nor empty.
            Ejemplo.Texto4 = IIf(IsDBNull(row.Cells("observacion").Value) OrElse row.Cells("observacion").Value = "", "", "- " & row.Cells("observacion").Value)
            Ejemplo.Texto35 = PendingText
            Ejemplo.Texto34 = DraftText
            Ejemplo.Texto33 = TitleText

            Listado.Add(Ejemplo)
        Next

        Return Listado

    End Function

End Class
