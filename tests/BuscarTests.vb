Imports Stock

''' <summary>
''' Checks the product search window frmBuscar on a fresh database: the sector buttons, name and
''' code searches by button or key, and choosing a row or leaving. The grid is read as its codprod
''' column joined by commas, in grid order.
''' </summary>
Public Class BuscarTests

    Private Function Abrir() As frmBuscar
        NuevaBase()
        ' Constructed only for what its constructor sets up; this menu is never shown.
        Dim menu As New frmPrincipalSolver
        Dim buscar As New frmBuscar
        buscar.Show()
        Return buscar
    End Function

    Private Function Codigos(ByVal buscar As frmBuscar) As String
        Return String.Join(",", buscar.grid_Stock.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("codprod").Value))
    End Function

    Private Function Botones(ByVal buscar As frmBuscar) As List(Of Button)
        ' The touch panel holds one inner Panel whose children each wrap one Button; Single throws
        ' if that layout changes.
        Return buscar.panelProveedor.Controls.OfType(Of Panel).Single().Controls.Cast(Of Control).Select(Function(o) o.Controls.OfType(Of Button).Single()).ToList()
    End Function

    <Fact>
    Public Sub UnSectorListaSusProductosYTodosLosDeTodos()
        Dim buscar As frmBuscar = Abrir()
        Assert.Equal({"Todos", "Ferretería", "Jardín"}, Botones(buscar).Select(Function(b) b.Text).ToArray())
        Assert.Equal("", Codigos(buscar))
        Botones(buscar)(2).PerformClick()
        Assert.Equal("103", Codigos(buscar))
        Botones(buscar)(0).PerformClick()
        Assert.Equal("103,102,101", Codigos(buscar))
    End Sub

    <Fact>
    Public Sub BuscaPorNombreYCodigoConBotonOIntroYEscapeLimpia()
        Dim buscar As frmBuscar = Abrir()
        ' Neither Jard nor Ferr occurs in the product names Manguera 15m, Martillo and Tornillos
        ' 4mm, so these hits come from the sector text.
        buscar.txtnombre.Text = "Jard"
        buscar.cmdBuscarNombre.PerformClick()
        Assert.Equal("103", Codigos(buscar))
        buscar.txtnombre.Text = "Ferr"
        ' Character 13 (Enter) in KeyPress searches as the button does; 27 (Escape) empties the
        ' box.
        Lanzar(buscar.txtnombre, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("102,101", Codigos(buscar))
        Lanzar(buscar.txtnombre, "OnKeyPress", New KeyPressEventArgs(ChrW(27)))
        Assert.Equal("", buscar.txtnombre.Text)

        buscar.txtCodigo.Text = "3"
        buscar.cmdBuscarCodigo.PerformClick()
        Assert.Equal("103", Codigos(buscar))
        ' The code box filters by sector: 2 returns both Ferretería products, 102 and 101.
        buscar.txtCodigo.Text = "2"
        Lanzar(buscar.txtCodigo, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("102,101", Codigos(buscar))
        Lanzar(buscar.txtCodigo, "OnKeyPress", New KeyPressEventArgs(ChrW(27)))
        Assert.Equal("", buscar.txtCodigo.Text)
    End Sub

    <Fact>
    Public Sub ElegirUnaFilaDevuelveSuCodigoYSalirCancela()
        Dim buscar As frmBuscar = Abrir()
        Botones(buscar)(0).PerformClick()
        Lanzar(buscar.grid_Stock, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
        Assert.Equal(DialogResult.OK, buscar.DialogResult)
        Assert.Equal(102L, buscar._selectedCode)

        Dim otro As frmBuscar = Abrir()
        ' Button1 leaves with Cancel and _selectedCode stays 0.
        otro.Button1.PerformClick()
        Assert.Equal(DialogResult.Cancel, otro.DialogResult)
        Assert.Equal(0L, otro._selectedCode)
    End Sub

End Class
