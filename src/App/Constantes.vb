Namespace Global.App

    ''' <summary>
    ''' Members of this module can be used without qualification wherever the App namespace is
    ''' imported, which is how the movements form uses FilaCabecera.
    ''' </summary>
    Module ConstantesStock

        Public Const Comas As String = ","
        Public Const guion_separacion As String = "-"
        Public Const Proveedor As Integer = 1
        Public Const Fuente As String = "Microsoft Sans Serif"
        Public Const Texto_todos As String = "Todos"
        Public Const Texto_uni As String = ""
        ''' <summary>
        ''' Top Or Left combines both flags, so a control keeps its distance from the top and left
        ''' edges when its container is resized.
        ''' </summary>
        Public Const AnchorStyle As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
        ''' <summary>
        ''' A DataGridView reports -1 as the row index of a header click, so the cell-click handler
        ''' ignores clicks where RowIndex is not greater than this value.
        ''' </summary>
        Public Const FilaCabecera As Integer = -1
        Public Const todos_cod_desc As String = ""
        Public Const IDENTIFICADOR_NO_NUMERO As String = ""
        Public Const ID_TIEND_MAT_AZUL As Integer = 1
        ''' <summary>
        ''' Select_From ends in a comma and a space, so another column must come between it and
        ''' condicionProveedorProducto.
        ''' </summary>
        Public Const Select_From As String = "SELECT razon_social, "
        ''' <summary>
        ''' Each of these fragments ends in "= ", so the code, client id or shop value is appended
        ''' directly after it.
        ''' </summary>
        Public Const condicionProveedorProducto As String = " FROM proveedores INNER JOIN stock USING (codprov) WHERE stock.codigo = "
        Public Const condicion_cod_cliente As String = " AND idcliente = "
        Public Const condicion_cod_ubi_tienda As String = " AND tienda = "

        Public Const MSG_AVISO As String = "Aviso"
        ''' <summary>
        ''' The text opens a parenthesis, so a value is placed after it and then closed with
        ''' SIGNO_CERRAR_PARENTESIS.
        ''' </summary>
        Public Const MSG_PEDIDO_CONFIRMAR As String = "¿Confirma el movimiento de stock? ("
        Public Const SIGNO_CERRAR_PARENTESIS As String = ")"
        Public Const MSG_NO_UNIDAD_AUN As String = "No hay tantas unidades en stock."
        Public Const MSG_RELLENA_UNIDADES As String = "Rellene las unidades."
        Public Const MSG_RELLENA_PRECIO As String = "Rellene el precio."
        Public Const MSG_RELLENA_COSTE As String = "Rellene el coste."

    End Module

    Public Class consultas_tablas
        ''' <summary>
        ''' The selected columns have the same names as the fields in campos_prov.
        ''' </summary>
        Public Const c_prov_descr As String = "SELECT codprov, razon_social FROM proveedores ORDER BY razon_social"
        Public Const busca_ubicacion As String = "SELECT pos_num, primera_letra, segunda_letra FROM ubicaciones WHERE codigo = "
        Public Const tipo_update As String = "UPDATE"
        ''' <summary>Devolución a proveedor: no more units than the stock may leave.</summary>
        Public Const tipo_leido As Integer = 8
    End Class

    Public Class campos_tablas
        Public Const Cod_pro As String = "codigo"
        Public Const Nom_pro As String = "nombre"
        Public Const Cod_prov As String = "codprov"
        ''' <summary>
        ''' This field maps to "nomprov", while campos_prov.Razon_social maps to "razon_social".
        ''' </summary>
        Public Const Razón_soc_del_prov As String = "nomprov"
        Public Const Unidades As String = "Stock"
        Public Const Coste As String = "coste"
        Public Const Precio As String = "precio"
    End Class

    Public Class campos_prov
        Public Const Cod_prov As String = "codprov"
        Public Const Razon_social As String = "razon_social"
    End Class

    Public Class campos_ubi
        Public Const Pos_num As String = "pos_num"
        Public Const Primera_letra As String = "primera_letra"
        Public Const Segunda_letra As String = "segunda_letra"
    End Class

    Public Class tipo_buscar
        Public Const cod As String = "codsec"
        Public Const cod_prov As String = "codprov"
    End Class

    Public Enum EstadosHistorico
        Inventario = 2
        Entrada = 3
    End Enum

    Public Enum eStockBase
        ''' <summary>
        ''' This has the same value, 8, as consultas_tablas.tipo_leido.
        ''' </summary>
        eDevProveedor = 8
    End Enum

    ''' <summary>
    ''' Database names, upper-cased as AppTitle holds them, of the clients with their own labels.
    ''' </summary>
    Public Class CLIENTE_S
        Public Const NumOrdenes As String = "NUMORDENES"
        Public Const BeltaTec As String = "BELTATEC"
        Public Const Facturacion As String = "FACTURACION"
        Public Const Mill As String = "MILL"
    End Class

    Public Class ConstantesComunes
        ''' <summary>
        ''' LoadCurrentStock adds a product WHERE clause only when lblNomProducto.Tag differs from
        ''' this value.
        ''' </summary>
        Public Const Todos As Integer = 0
        Public Const BarraEspacio As String = " "
        Public Const extensionVideo As String = ".mp4"
        ''' <summary>
        ''' OpenHelpFile puts the video's file name and the unavailable-folder text after this
        ''' prefix.
        ''' </summary>
        Public Const VideoNoDispon As String = "El vídeo "
        ''' <summary>
        ''' OpenReportViewer passes this value as ReportEmbeddedResource, so it must match the name
        ''' of the embedded report.
        ''' </summary>
        Public Const rptStockActual As String = "Stock.rptStockActual.rdlc"
        Public Const rptStockMovimientos As String = "Stock.rptStockMovimientos.rdlc"
        ''' <summary>
        ''' OpenConnection appends Application.StartupPath and then extension; the leading backslash
        ''' in extension separates the folder from the file name.
        ''' </summary>
        Public Const ConexionBD As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        Public Const extension As String = "\Listados.mdb"
        Public Const DropRecibos As String = "DROP TABLE Recibos"
        ' Columns of gridStockActual
        Public Const Codigo As String = "Codigo"
        Public Const Nombre As String = "Nombre"
        ''' <summary>
        ''' The PrecioMedio field is mapped to the "CosteActual" column.
        ''' </summary>
        Public Const PrecioMedio As String = "CosteActual"
        Public Const Base_imponible As String = "Base_imponible"
        Public Const PVP As String = "PVP"
    End Class

    Public Class ConstantesComunesStock
        ''' <summary>
        ''' The query has no WHERE or ORDER BY, so LoadCurrentStock can append them. Because of the
        ''' inner join, products with no st_stock row are left out. Because of the left join, a
        ''' product with no sector gets a null Categoria. Base_imponible is quantity times average
        ''' cost; for example, 3 units at 2.5 give 7.5.
        ''' </summary>
        Public Const consultaStockActual As String = "SELECT p.id_producto AS idProducto, p.nombre_producto AS Nombre, s.cantidad AS stockActual, " &
            "p.precio_medio AS costeUd, s.cantidad * p.precio_medio AS Base_imponible, p.precio_ultimo_producto AS PVP, c.nombre AS Categoria " &
            "FROM productos p INNER JOIN st_stock s ON s.codart = p.id_producto LEFT JOIN pa_sector c ON c.codsec = s.codgsec"
    End Class

End Namespace
