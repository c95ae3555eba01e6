' Loads settings from a system-information query and lets each of nine handled buttons create a
' child button inside frHijo. A parent click builds one child named after the parent plus a fixed
' suffix, sizes it to fill the gap above gridStock, places it from the buttons already in
' _dynamicButtons, then calls FillStockGrid with the parent's colour and a type code. Clicking a
' child removes it from that list and hides it, so later children are placed from what remains.
Imports App

Partial Public Class frmMovimientos
    Inherits System.Windows.Forms.Form

    Friend WithEvents tipoMov As DataGridViewTextBoxColumn
    Friend WithEvents observacion As DataGridViewTextBoxColumn

    Dim PendingText As String
    Dim DraftText As String
    Dim TitleText As String
    ''' <summary>
    ''' Child buttons in creation order; the Left of each new child is computed from entries in this
    ''' list.
    ''' </summary>
    Dim _dynamicButtons As List(Of Button)
    Public numDecimales As Integer

    Public Sub New()
        InitializeComponent()
        _dynamicButtons = New List(Of Button)
    End Sub

    Sub CargarDatosIniciales()
        Dim dtrInfoSistema As DataTableReader

        ' Only the first row is read; with no row, every field keeps its previous value.
        dtrInfoSistema = AppGlobals.Database.ConsultaBD_DataTableReader(StringTable.GetString(9078))
        If dtrInfoSistema.Read Then
            ' IIf evaluates both branches, so the column is read even when it is DBNull; only the
            ' chosen value is assigned.
            numDecimales = IIf(IsDBNull(dtrInfoSistema.Item(StringTable.GetString(3334))), NumericLiterals.GetInt32(5580), dtrInfoSistema.Item(StringTable.GetString(3334)))
            PendingText = IIf(IsDBNull(dtrInfoSistema.Item(StringTable.GetString(3485))), "", dtrInfoSistema.Item(StringTable.GetString(3485)))
            DraftText = IIf(IsDBNull(dtrInfoSistema.Item(StringTable.GetString(9193))), "", dtrInfoSistema.Item(StringTable.GetString(9193)))
            TitleText = IIf(IsDBNull(dtrInfoSistema.Item(StringTable.GetString(9212))), "", dtrInfoSistema.Item(StringTable.GetString(9212)))

        End If

    End Sub

    Private Sub OnCloseClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Salir.Click

        Me.Close()

    End Sub


    Private Sub OnParentButtonClicked(sender As Object, e As EventArgs) Handles _
                cmdBajaConsumo.Click,
                cmdDevConsumo.Click,
                cmdTraspasos.Click,
                cmdDevProv.Click,
                cmdInventarios.Click,
                cmdRegularizaciones.Click,
                cmdDevVentas.Click,
                cmdVentas.Click,
                cmdEntradas.Click

        Call CrearYColocarBoton(sender)

    End Sub

    Sub CrearYColocarBoton(botonPadre As Button)


        UpdateGridVisibility()

        gridStock.Visible = NumericLiterals.GetInt32(5584) <> 0

        Dim infoBoton As String
        infoBoton = botonPadre.Name & StringTable.GetString(9219)
        ' IsButtonNameFree maps to 1 or 0 before the comparison; on a mismatch no button is
        ' created and FillStockGrid is not called.
        If If(IsButtonNameFree(infoBoton), 1, 0) = NumericLiterals.GetInt32(5588) Then
            Dim nuevoBoton = New Button

            With nuevoBoton
                .Name = botonPadre.Name & StringTable.GetString(9219)
                frHijo.Controls.Add(nuevoBoton)
                ' Fills the vertical gap between cmdTraspasos and gridStock: with Top 10, Height
                ' 30 and gridStock.Top 100, the child gets Height 60 and Top 40.
                .Height = gridStock.Top - (cmdTraspasos.Top + cmdTraspasos.Height)
                .Width = CInt(cmdTraspasos.Width * NumericLiterals.GetDouble(5592))
                .Top = cmdTraspasos.Top + cmdTraspasos.Height
                ' The first child aligns with cmdEntradas; later ones are offset from list entries
                ' indexed back from Count.
                If _dynamicButtons.Count = NumericLiterals.GetInt32(5600) Then
                    .Left = cmdEntradas.Left
                Else
                    .Left = _dynamicButtons.Item(_dynamicButtons.Count - NumericLiterals.GetInt32(5604)).Left _
                            + _dynamicButtons.Item(_dynamicButtons.Count - NumericLiterals.GetInt32(5608)).Width _
                            - NumericLiterals.GetInt32(5612)
                End If
                .Text = botonPadre.Text
                ' This one parent gets a fixed caption instead of the parent's text.
                If botonPadre.Name = StringTable.GetString(7987) Then
                    .Text = StringTable.GetString(9230)

                End If

                AddHandler .Click, AddressOf OnChildButtonClicked

                .FlatStyle = CType(NumericLiterals.GetInt32(5624), FlatStyle)
                .FlatAppearance.BorderSize = NumericLiterals.GetInt32(5628)

                .FlatAppearance.BorderColor = Color.White

                Dim colorBoton = botonPadre.BackColor


                Dim tipoMovimiento As Integer

                ' Parent names not listed here leave tipoMovimiento at 0, and 0 is then passed
                ' to FillStockGrid.
                Select Case botonPadre.Name
                    Case StringTable.GetString(8468)
                        tipoMovimiento = NumericLiterals.GetInt32(5656)
                    Case StringTable.GetString(8401)
                        tipoMovimiento = NumericLiterals.GetInt32(5660)
                    Case StringTable.GetString(8310)
                        tipoMovimiento = NumericLiterals.GetInt32(5664)
                    Case StringTable.GetString(8201)
                        tipoMovimiento = NumericLiterals.GetInt32(5668)
                    Case StringTable.GetString(8098)
                        tipoMovimiento = NumericLiterals.GetInt32(5672)
                    Case StringTable.GetString(7987)
                        tipoMovimiento = NumericLiterals.GetInt32(5676)
                End Select
                .BackColor = colorBoton
                ' Added only after Left is set, so the new button is not used to position itself.
                _dynamicButtons.Add(nuevoBoton)

                FillStockGrid(botonPadre, colorBoton, tipoMovimiento)
            End With
        End If

    End Sub

    Private Sub OnChildButtonClicked(sender As Object, e As EventArgs)
        ' Removal changes which entries later children are positioned from; the button stays in
        ' frHijo.Controls, only hidden.
        _dynamicButtons.Remove(sender)
        sender.Visible = False
        ' Late-bound call of a method, looked up by name, on the clicked button.
        CallByName(sender, StringTable.GetString(9274), CallType.Method)

    End Sub

End Class
