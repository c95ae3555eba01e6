Imports Redimensionar
Imports ConexionBD
Imports Utilidades
Imports PermisosEmpleado
Imports App

Partial Public Class frmStockBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the name and code boxes and sets the product code, operation and stock record id back
    ''' to the cla_Pedidos step constants; OpenInventoryAlert calls it after its statement runs.
    ''' </summary>
    Private Sub ClearFields()

        txtnombre.Text = ""
        txtCodigo.Text = ""
        _codigoProducto = cla_Pedidos.PasoEntero
        _operacion = cla_Pedidos.PasoCadena
        _stockRecordId = cla_Pedidos.PasoEntero


    End Sub

    ''' <summary>
    ''' Records a stock movement in two writes: a history row (product, movement type in _tipo,
    ''' units, cost, today's date, employee code, remarks), then an update of the product's header
    ''' row with values derived per type plus the cost and price boxes.
    ''' </summary>
    Private Sub SaveRecord()

        Dim lbOculto As Boolean
        Dim LetrasOp As String
        Dim LetrasC_Crp As String

        lbOculto = _isEditing
        If _isEditing And _codigoProveedor = cla_Pedidos.cteProveedorGenerico Then lbOculto = True

        LetrasOp = ""
        LetrasC_Crp = ""

        LetrasOp = LetrasOp & "" & _codigoProducto & Comas
        LetrasOp = LetrasOp & "" & txtNomProd.Text & Comas

        LetrasOp = LetrasOp & "" & _tipo & Comas
        ' CDbl throws on an empty or non-numeric units box, and this runs before either write, so
        ' such input aborts the save with nothing stored.
        LetrasOp = LetrasOp & "" & CDbl(text_Unidades.Text) & Comas
        LetrasOp = LetrasOp & "" & txtCoste.Text & Comas

        LetrasOp = LetrasOp & "" & Date.Now().ToShortDateString & Comas
        LetrasOp = LetrasOp & "" & Permissions.codigo & Comas

        LetrasOp = LetrasOp & "" & txtObservaciones.Text & Comas

        ' Types 2 and 4 take the same path: with a stored price of 10, a cost of 8 and 3 units
        ' they write 13 and 5. Type 0 adds the units to the stored quantity and cost. Type 3
        ' writes the units twice. Any other type adds nothing, so the update carries only cost and
        ' price.
        Select Case _tipo

            Case 0
                LetrasC_Crp = LetrasC_Crp & "" & (GetQuantityById(_codigoProducto) + CDbl(text_Unidades.Text)) & Comas
                LetrasC_Crp = LetrasC_Crp & "" & (GetCostById(_codigoProducto) + CDbl(text_Unidades.Text)) & Comas

            Case 2
                LetrasC_Crp = LetrasC_Crp & "" & (GetPriceById(_codigoProducto) + CDbl(text_Unidades.Text)) & Comas
                LetrasC_Crp = LetrasC_Crp & "" & (GetCostById(_codigoProducto) - CDbl(text_Unidades.Text)) & Comas

            Case 3
                LetrasC_Crp = LetrasC_Crp & "" & CDbl(text_Unidades.Text) & Comas
                LetrasC_Crp = LetrasC_Crp & "" & CDbl(text_Unidades.Text) & Comas
                LetrasC_Crp = LetrasC_Crp & ""

            Case 4
                LetrasC_Crp = LetrasC_Crp & "" & (GetPriceById(_codigoProducto) + CDbl(text_Unidades.Text)) & Comas
                LetrasC_Crp = LetrasC_Crp & "" & (GetCostById(_codigoProducto) - CDbl(text_Unidades.Text)) & Comas

        End Select

        ' The history row is written first and no transaction spans both writes, so a failing
        ' update leaves that row in place.
        Database.Insert_BD_Local(cla_Pedidos.cteTablaHistorico, LetrasOp, "")
        LetrasC_Crp = LetrasC_Crp & "" & txtCoste.Text & Comas
        LetrasC_Crp = LetrasC_Crp & "" & txtPrecio.Text & Comas

        Database.Update_BD_Local(cla_Pedidos.cteTablaCabecera, LetrasC_Crp, "codigo_barras=" & _codigoProducto)

    End Sub

    Private Sub FocusNameInput(sender As Object, e As EventArgs) Handles Me.Shown

        txtnombre.Focus()

    End Sub

    ''' <summary>
    ''' Runs the query through ConsultaBD_DataTableReader and reads only the first row; no row or a
    ''' DBNull value gives 0.
    ''' </summary>
    Private Function GetQuantityById(ByVal codigo As Long) As Double

        Dim cantidad As Double = 0
        Dim consulta As String = "" & codigo
        Dim lector As DataTableReader = Database.ConsultaBD_DataTableReader(consulta)
        If lector.Read() Then cantidad = IIf(IsDBNull(lector("")), 0, lector(""))
        Return cantidad

    End Function

    ''' <summary>
    ''' Same pattern as GetQuantityById: first row only, and 0 when there is no row or the value is
    ''' DBNull.
    ''' </summary>
    Private Function GetCostById(ByVal codigo As Long) As Double

        Dim cantidad As Double = 0
        Dim consulta As String = "" & codigo
        Dim lector As DataTableReader = Database.ConsultaBD_DataTableReader(consulta)
        If lector.Read() Then cantidad = IIf(IsDBNull(lector("")), 0, lector(""))
        Return cantidad

    End Function

    Private Function GetPriceById(ByVal codigo As Long) As Double

        Dim cantidad As Double = 0
        Dim consulta As String = "" & codigo
        Dim lector As DataTableReader = Database.ConsultaBD_DataTableReader(consulta)
        If lector.Read() Then cantidad = IIf(IsDBNull(lector("")), 0, lector(""))
        Return cantidad

    End Function

    Private Function GetThresholdById(ByVal codigo As Long) As Double

        Dim cantidad As Double = 0
        Dim consulta As String = "" & codigo
        Dim lector As DataTableReader = Database.ConsultaBD_DataTableReader(consulta)
        If lector.Read() Then cantidad = IIf(IsDBNull(lector("")), 0, lector(""))
        Return cantidad

    End Function

    ''' <summary>
    ''' Both the cost and price boxes share this handler. The key that textoNumerico returns
    ''' replaces e.KeyChar, so the box receives the filtered character instead of the typed one.
    ''' </summary>
    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCoste.KeyPress, txtPrecio.KeyPress

        Dim comprobar As New Comprobaciones.Comprobaciones
        e.KeyChar = comprobar.textoNumerico(e.KeyChar, sender, Comprobaciones.Comprobaciones.TiposNumeros.Decimales)

    End Sub

    ''' <summary>
    ''' Acts only when the dialog returns OK. The lower-cased connection string picks which of two
    ''' statements GrabacionBD runs, and the fields are cleared only after it returns.
    ''' </summary>
    Private Sub OpenInventoryAlert(sender As Object, e As EventArgs) Handles cmdComenzarInventario.Click

        Dim aviso As New frmAvisoInventario
        If aviso.ShowDialog() = DialogResult.OK Then
            If LCase(Database.conexion.ConnectionString).Contains("") Or LCase(Database.conexion.ConnectionString).Contains("") Or LCase(Database.conexion.ConnectionString).Contains("") Then
                Database.GrabacionBD("")
            Else
                Database.GrabacionBD("")
            End If
            ClearFields()
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause and reads Text late-bound from sender. "5" is cleared, "0" and "-2"
    ''' stay, and text that CDbl cannot parse throws.
    ''' </summary>
    Private Sub ClearPositiveInput(sender As Object, e As EventArgs)

        If sender.Text.Length > 0 Then
            If CDbl(sender.Text) > 0 Then
                sender.Text = ""
            End If
        End If

    End Sub

End Class
