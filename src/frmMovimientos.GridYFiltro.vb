' Fills a stock-movement grid from a query built from the chosen date range, a button's caption
' and a movement type, optionally narrowed to the product whose id sits in lblNomProducto.Tag.
' Each result row is completed through per-row lookups for amount, description and last price,
' then relabelled according to the movement type. A product is picked through a search dialog that
' stores its id in the label's Tag and its looked-up name in the label's text. ResetForm disposes
' the dynamic buttons, empties the grid and clears that Tag, so the shared state is
' lblNomProducto.Tag, _dynamicButtons and gridStock.
Imports App

Partial Public Class frmMovimientos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are only appended, never cleared here, so successive calls stack rows from different
    ''' buttons in one grid, each batch told apart by rowColor; movementType is placed into the
    ''' query twice.
    ''' </summary>
    Private Sub FillStockGrid(sourceButton As Button, rowColor As Color, movementType As Integer)
        Dim c_consulta = StringTable.GetString(9289) & NumericLiterals.GetInt32(5712) & StringTable.GetString(9707) & sourceButton.Text & StringTable.GetString(9760) & movementType &
            StringTable.GetString(10354) & movementType & StringTable.GetString(10614) & Format(dtpDesde.Value, StringTable.GetString(10659)) &
            StringTable.GetString(10680) & Format(dtpHasta.Value, StringTable.GetString(10659)) & StringTable.GetString(10695)
        ' The product filter is added only when the Tag differs from this literal; OnSearchClick
        ' sets the Tag and ResetForm resets it.
        If lblNomProducto.Tag <> NumericLiterals.GetInt32(5760) Then
            c_consulta = c_consulta & StringTable.GetString(10700) & lblNomProducto.Tag
        End If
        ' This fragment closes the query, so it must follow the optional product filter.
        c_consulta &= StringTable.GetString(10759)
        Dim dtReader = AppGlobals.Database.ConsultaBD_DataTableReader(c_consulta)
        While dtReader.Read
            gridStock.Rows.Add()
            Dim idx As Integer = gridStock.Rows.Count - NumericLiterals.GetInt32(5768)
            With gridStock.Rows(idx)
                .Cells(StringTable.GetString(8628)).Value = dtReader(StringTable.GetString(8628))
                .Cells(StringTable.GetString(8653)).Value = dtReader(StringTable.GetString(8653))
                .Cells(StringTable.GetString(8670)).Value = dtReader(StringTable.GetString(8670))
                ' A null id is replaced by a literal before CLng, because CLng throws on DBNull;
                ' the same guard repeats in the lookups below.
                .Cells(StringTable.GetString(2177)).Value = GetMovementAmount(CLng(IIf(IsDBNull(dtReader(StringTable.GetString(3498))), NumericLiterals.GetInt32(5772), dtReader(StringTable.GetString(3498)))))
                .Cells(StringTable.GetString(8727)).Value = dtReader(StringTable.GetString(8727))
                ' This raw value is only a default; the Select below may overwrite the same cell
                ' depending on movementType.
                .Cells(StringTable.GetString(8793)).Value = dtReader(StringTable.GetString(8793))
                .Cells(StringTable.GetString(8736)).Value = BuildMovementDescription(CLng(IIf(IsDBNull(dtReader(StringTable.GetString(3498))), NumericLiterals.GetInt32(5776), dtReader(StringTable.GetString(3498)))))
                .Cells(StringTable.GetString(8704)).Value = GetProductPrice(CLng(IIf(IsDBNull(dtReader(StringTable.GetString(3498))), NumericLiterals.GetInt32(5780), dtReader(StringTable.GetString(3498)))))
                .Cells(StringTable.GetString(8551)).Value = IIf(IsDBNull(dtReader(StringTable.GetString(8551))), NumericLiterals.GetInt32(5784), dtReader(StringTable.GetString(8551)))
                ' Only offsets 0, 1, 2, 4 and 5 change the row; any other offset, such as 3, keeps
                ' the plain values set above.
                Select Case movementType - NumericLiterals.GetInt32(5788)
                    Case 0
                        ' With the linked column present, the description is prefixed and a code
                        ' is fetched from that column together with the row id; otherwise the
                        ' description becomes a fixed text.
                        If IsDBNull(dtReader(StringTable.GetString(8852))) = False Then
                            .Cells(StringTable.GetString(8793)).Value = StringTable.GetString(10846) & dtReader(StringTable.GetString(8852))
                            .Cells(StringTable.GetString(8985)).Value = GetMovementCode(CLng(dtReader(StringTable.GetString(8852))), CLng(IIf(IsDBNull(dtReader(StringTable.GetString(3498))), NumericLiterals.GetInt32(5772), dtReader(StringTable.GetString(3498)))))
                        Else
                            .Cells(StringTable.GetString(8793)).Value = StringTable.GetString(10865)
                        End If
                    Case 1
                        If IsDBNull(dtReader(StringTable.GetString(10896))) = False Then .Cells(StringTable.GetString(8793)).Value = StringTable.GetString(10907) & dtReader(StringTable.GetString(10896)) & StringTable.GetString(10930) & dtReader(StringTable.GetString(10935)) & StringTable.GetString(10954)
                    Case 5
                        If IsDBNull(dtReader(StringTable.GetString(10896))) = False Then
                            .Cells(StringTable.GetString(8793)).Value = StringTable.GetString(10957) & dtReader(StringTable.GetString(10896)) & StringTable.GetString(10970) & GetMovementId(CLng(dtReader(StringTable.GetString(10896))))
                            ' A second, nested check can replace the description again when this
                            ' column equals one specific string, so the later assignment wins.
                            If IsDBNull(dtReader(StringTable.GetString(10935))) = False Then
                                If dtReader(StringTable.GetString(10935)) = StringTable.GetString(10991) Then .Cells(StringTable.GetString(8793)).Value = StringTable.GetString(11006) & dtReader(StringTable.GetString(10896))
                            End If
                        End If
                    Case 2
                        .Cells(StringTable.GetString(8793)).Value = dtReader(StringTable.GetString(11051))
                        .Cells(StringTable.GetString(8985)).Value = dtReader(StringTable.GetString(11074))
                        ' Column visibility is grid-wide, so a later call with offset 4 hides this
                        ' column for rows added by earlier calls too.
                        gridStock.Columns(StringTable.GetString(8985)).Visible = True
                    Case 4
                        .Cells(StringTable.GetString(8793)).Value = dtReader(StringTable.GetString(11051))
                        .Cells(StringTable.GetString(8985)).Value = dtReader(StringTable.GetString(11074))
                        gridStock.Columns(StringTable.GetString(8985)).Visible = False
                End Select
                ' Set after the Select so every row gets the button's colour whichever case ran.
                .DefaultCellStyle.BackColor = rowColor
            End With
        End While
        ' Clears the grid's default selection so no row shows as highlighted after loading.
        gridStock.ClearSelection()
    End Sub

    ''' <summary>
    ''' Returns the default literal when no product row matches, and a replacement literal when the
    ''' price column is null.
    ''' </summary>
    Private Function GetProductPrice(productId As Long) As Double
        Dim i_retorno As Double = NumericLiterals.GetDouble(5820)
        Dim c_consulta = "SELECT precio_ultimo_producto FROM productos WHERE id_producto=" & productId
        Dim dtReader = AppGlobals.Database.ConsultaBD_DataTableReader(c_consulta)
        If dtReader.Read Then
            i_retorno = IIf(IsDBNull(dtReader(StringTable.GetString(7321))), NumericLiterals.GetInt32(5828), dtReader(StringTable.GetString(7321)))
        End If
        Return i_retorno
    End Function

    Private Sub ResetForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLimpiar.Click
        dtpDesde.Value = Date.Now
        ' Both pickers get the same moment, so the range starts and ends on the same instant.
        dtpHasta.Value = dtpDesde.Value
        ' Every button is disposed inside the loop and the list is emptied only afterwards,
        ' because removing items during For Each would throw.
        For Each ctrl As Button In _dynamicButtons
            ctrl.Visible = True
            ctrl.Dispose()
        Next
        _dynamicButtons.Clear()
        gridStock.Rows.Clear()
        lblNomProducto.Text = ""
        lblNomProducto.Tag = NumericLiterals.GetInt32(5836)
        lblNomProducto.Visible = True
        cmdBuscar.Visible = True
        UpdateGridVisibility()
        gridStock.Visible = True
    End Sub

    ''' <summary>
    ''' Linear scan that stops at the first button with the same name; an empty list yields True.
    ''' </summary>
    Private Function IsButtonNameFree(buttonName As String) As Boolean
        Dim bolRetorno = True
        Dim i = 0
        While bolRetorno = True And i < _dynamicButtons.Count
            If _dynamicButtons(i).Name = buttonName = True Then
                bolRetorno = False
            Else
                i += 1
            End If
        End While
        Return bolRetorno
    End Function

    ''' <summary>
    ''' Tag and text change only on OK; the dialog is disposed in every case because a form shown
    ''' with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub OnSearchClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBuscar.Click
        Dim frmBuscarProducto = New frmBuscar
        If frmBuscarProducto.ShowDialog() = DialogResult.OK Then
            Dim productId As Long
            productId = frmBuscarProducto._selectedCode
            lblNomProducto.Tag = productId
            lblNomProducto.Text = GetProductName(productId)
            lblNomProducto.Visible = True
            cmdBuscar.Visible = True
        End If
        frmBuscarProducto.Dispose()
    End Sub

    ''' <summary>
    ''' The Long id from OnSearchClick is converted to String implicitly; an empty string comes back
    ''' when no row matches or the name is null.
    ''' </summary>
    Private Function GetProductName(productId As String) As String
        Dim c_consulta As String
        Dim c_retorno As String = ""
        c_consulta = "SELECT nombre_producto FROM productos WHERE id_producto=" + productId
        Dim dtReader = AppGlobals.Database.ConsultaBD_DataTableReader(c_consulta)
        If dtReader.Read Then
            c_retorno = IIf(IsDBNull(dtReader(StringTable.GetString(11283))), "", dtReader(StringTable.GetString(11283)))
        End If
        Return c_retorno
    End Function

    Private Sub ShowSearchControls(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblNomProducto.MouseMove
        lblNomProducto.Visible = True
        cmdBuscar.Visible = True
    End Sub

    Private Sub HideSearchControls(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBuscar.MouseLeave
        ' The label and button are hidden only while the Tag differs from this literal; hovering
        ' the label shows them again.
        If lblNomProducto.Tag <> NumericLiterals.GetInt32(5900) Then
            cmdBuscar.Visible = False
            lblNomProducto.Visible = False
        End If
    End Sub

End Class
