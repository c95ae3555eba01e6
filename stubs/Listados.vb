' Stand-in for the maker's Listados library (not in the repository): the warehouse listings window,
' the product listing, and the report viewer, which shows the report's rows in a grid.
Namespace Global.Listados

    Public Class DatosListados
        Public Property Texto1 As String
        Public Property Texto2 As String
        Public Property Texto3 As String
        Public Property Texto4 As String
        Public Property Texto5 As String
        Public Property Texto33 As String
        Public Property Texto34 As String
        Public Property Texto35 As String
        Public Property Numerico1 As Double
        Public Property Numerico2 As Double
        Public Property Numerico3 As Double
        Public Property Numerico4 As Double
        Public Property Fecha1 As Date
    End Class

    Public Class InformeLocal
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class VisorInforme
        Public ReadOnly LocalReport As New InformeLocal
    End Class

    Public Class frmGrafico_Nube
        Inherits Form

        Public tabla As List(Of DatosListados)
        Public ReadOnly ReportViewer1 As New VisorInforme
        Friend Filas As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True}

        Public Sub New()
            Size = New Size(900, 500)
            Controls.Add(Filas)
        End Sub

        Private Sub MostrarFilas(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            ' Here the resource name only becomes the window title and the rows fill a plain grid,
            ' whereas a ReportViewer's LocalReport loads the report definition embedded under that
            ' name and lays the data out by it.
            Text = ReportViewer1.LocalReport.ReportEmbeddedResource
            Filas.DataSource = tabla
        End Sub
    End Class

    Public Class frmListadosAlmacen
        Inherits FormularioSuplente

        Private Shared _f As frmListadosAlmacen

        Private Sub New()
            MyBase.New("Listados de almacén", "Listados de almacén", False)
            AddHandler FormClosed, Sub() _f = Nothing
        End Sub

        Public Shared Function Instance(ByVal bd As ConexionBD.ConexionBD) As frmListadosAlmacen
            If _f Is Nothing Then _f = New frmListadosAlmacen
            Return _f
        End Function
    End Class

    Public Class CrearListadoExternos

        ''' <summary>
        ''' Lists every product of the table productos, code and name, in the report viewer.
        ''' </summary>
        Public Sub CrearListadoProductos(ByVal bd As ConexionBD.ConexionBD, ByVal ut As Utilidades.Utilidades1)
            Dim listado As New List(Of DatosListados)
            For Each fila As DataRow In bd.ConsultaBD_DataTable("SELECT id_producto, nombre_producto, precio_ultimo_producto FROM productos ORDER BY nombre_producto").Rows
                listado.Add(New DatosListados With {.Numerico1 = fila(0), .Texto1 = fila(1).ToString, .Numerico2 = If(IsDBNull(fila(2)), 0, fila(2))})
            Next
            Dim visor As New frmGrafico_Nube
            visor.tabla = listado
            visor.ReportViewer1.LocalReport.ReportEmbeddedResource = "Listado de productos"
            visor.Show()
        End Sub

    End Class

End Namespace
