Partial Class frmMovimientos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMovimientos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.fr_cabecera = New System.Windows.Forms.Panel()
        Me.lblNomProducto = New System.Windows.Forms.Label()
        Me.cmdLimpiar = New System.Windows.Forms.Button()
        Me.cmdBuscar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpHasta = New System.Windows.Forms.DateTimePicker()
        Me.dtpDesde = New System.Windows.Forms.DateTimePicker()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmd_Salir = New System.Windows.Forms.Button()
        Me.cmdAyuda = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdYoutube = New System.Windows.Forms.Button()
        Me.frHijo = New System.Windows.Forms.Panel()
        Me.cmdDeshacerFiltro = New System.Windows.Forms.Button()
        Me.frStockActual = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.gridStockActual = New System.Windows.Forms.DataGridView()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductoActual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CosteActual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codInterno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombreTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ticket = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdStock = New System.Windows.Forms.Button()
        Me.cmdBajaConsumo = New System.Windows.Forms.Button()
        Me.cmdDevConsumo = New System.Windows.Forms.Button()
        Me.cmdTraspasos = New System.Windows.Forms.Button()
        Me.cmdDevProv = New System.Windows.Forms.Button()
        Me.cmdInventarios = New System.Windows.Forms.Button()
        Me.cmdRegularizaciones = New System.Windows.Forms.Button()
        Me.cmdDevVentas = New System.Windows.Forms.Button()
        Me.cmdVentas = New System.Windows.Forms.Button()
        Me.cmdEntradas = New System.Windows.Forms.Button()
        Me.gridStock = New System.Windows.Forms.DataGridView()
        Me.Num_movimiento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Producto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockActual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ubicacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Generado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pedido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomEmpleado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codEmpleado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipoMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.observacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fr_cabecera.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.frHijo.SuspendLayout()
        Me.frStockActual.SuspendLayout()
        CType(Me.gridStockActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fr_cabecera
        '
        Me.fr_cabecera.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.fr_cabecera.Controls.Add(Me.lblNomProducto)
        Me.fr_cabecera.Controls.Add(Me.cmdLimpiar)
        Me.fr_cabecera.Controls.Add(Me.cmdBuscar)
        Me.fr_cabecera.Controls.Add(Me.Label2)
        Me.fr_cabecera.Controls.Add(Me.Label1)
        Me.fr_cabecera.Controls.Add(Me.dtpHasta)
        Me.fr_cabecera.Controls.Add(Me.dtpDesde)
        Me.fr_cabecera.Controls.Add(Me.lblTitulo)
        Me.fr_cabecera.Location = New System.Drawing.Point(0, 0)
        Me.fr_cabecera.Name = "fr_cabecera"
        Me.fr_cabecera.Size = New System.Drawing.Size(736, 60)
        Me.fr_cabecera.TabIndex = 0
        '
        'lblNomProducto
        '
        Me.lblNomProducto.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomProducto.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNomProducto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNomProducto.Location = New System.Drawing.Point(173, 39)
        Me.lblNomProducto.Name = "lblNomProducto"
        Me.lblNomProducto.Size = New System.Drawing.Size(544, 20)
        Me.lblNomProducto.TabIndex = 17
        Me.lblNomProducto.Tag = App.ConstantesComunes.Todos
        Me.lblNomProducto.Text = "Producto"
        Me.lblNomProducto.Visible = False
        '
        'cmdLimpiar
        '
        Me.cmdLimpiar.BackColor = System.Drawing.Color.White
        Me.cmdLimpiar.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdLimpiar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLimpiar.Image = CType(resources.GetObject("cmdLimpiar.Image"), System.Drawing.Image)
        Me.cmdLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLimpiar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdLimpiar.Location = New System.Drawing.Point(628, 3)
        Me.cmdLimpiar.Name = "cmdLimpiar"
        Me.cmdLimpiar.Size = New System.Drawing.Size(105, 28)
        Me.cmdLimpiar.TabIndex = 16
        Me.cmdLimpiar.Text = "     Limpiar"
        Me.cmdLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdLimpiar.UseVisualStyleBackColor = False
        '
        'cmdBuscar
        '
        Me.cmdBuscar.BackColor = System.Drawing.Color.White
        Me.cmdBuscar.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdBuscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBuscar.Image = CType(resources.GetObject("cmdBuscar.Image"), System.Drawing.Image)
        Me.cmdBuscar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBuscar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdBuscar.Location = New System.Drawing.Point(522, 3)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.Size = New System.Drawing.Size(100, 28)
        Me.cmdBuscar.TabIndex = 6
        Me.cmdBuscar.Text = "     Buscar"
        Me.cmdBuscar.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Location = New System.Drawing.Point(290, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Hasta"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(64, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Desde"
        '
        'dtpHasta
        '
        Me.dtpHasta.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpHasta.Location = New System.Drawing.Point(344, 6)
        Me.dtpHasta.Name = "dtpHasta"
        Me.dtpHasta.Size = New System.Drawing.Size(100, 26)
        Me.dtpHasta.TabIndex = 2
        '
        'dtpDesde
        '
        Me.dtpDesde.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDesde.Location = New System.Drawing.Point(122, 6)
        Me.dtpDesde.Name = "dtpDesde"
        Me.dtpDesde.Size = New System.Drawing.Size(100, 26)
        Me.dtpDesde.TabIndex = 1
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTitulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitulo.Location = New System.Drawing.Point(10, 8)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(47, 30)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "Stock"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(360, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 28)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "EXPORTAR"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button4.UseVisualStyleBackColor = False
        '
        'cmd_Salir
        '
        Me.cmd_Salir.BackColor = System.Drawing.Color.White
        Me.cmd_Salir.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmd_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmd_Salir.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Salir.Image = CType(resources.GetObject("cmd_Salir.Image"), System.Drawing.Image)
        Me.cmd_Salir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd_Salir.Location = New System.Drawing.Point(580, 4)
        Me.cmd_Salir.Name = "cmd_Salir"
        Me.cmd_Salir.Size = New System.Drawing.Size(100, 28)
        Me.cmd_Salir.TabIndex = 12
        Me.cmd_Salir.Text = "VOLVER"
        Me.cmd_Salir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmd_Salir.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmd_Salir.UseVisualStyleBackColor = False
        '
        'cmdAyuda
        '
        Me.cmdAyuda.BackColor = System.Drawing.Color.White
        Me.cmdAyuda.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdAyuda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAyuda.Image = CType(resources.GetObject("cmdAyuda.Image"), System.Drawing.Image)
        Me.cmdAyuda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAyuda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdAyuda.Location = New System.Drawing.Point(690, 4)
        Me.cmdAyuda.Name = "cmdAyuda"
        Me.cmdAyuda.Size = New System.Drawing.Size(100, 28)
        Me.cmdAyuda.TabIndex = 31
        Me.cmdAyuda.Text = "     Ayuda"
        Me.cmdAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAyuda.UseVisualStyleBackColor = False
        Me.cmdAyuda.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel1.Controls.Add(Me.cmdAyuda)
        Me.Panel1.Controls.Add(Me.cmd_Salir)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.cmdYoutube)
        Me.Panel1.Location = New System.Drawing.Point(0, 464)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 37)
        Me.Panel1.TabIndex = 1
        '
        'cmdYoutube
        '
        Me.cmdYoutube.BackColor = System.Drawing.Color.White
        Me.cmdYoutube.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdYoutube.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdYoutube.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYoutube.ForeColor = System.Drawing.Color.Black
        Me.cmdYoutube.Image = CType(resources.GetObject("cmdYoutube.Image"), System.Drawing.Image)
        Me.cmdYoutube.Location = New System.Drawing.Point(2, 2)
        Me.cmdYoutube.Name = "cmdYoutube"
        Me.cmdYoutube.Size = New System.Drawing.Size(30, 32)
        Me.cmdYoutube.TabIndex = 33
        Me.cmdYoutube.UseVisualStyleBackColor = False
        Me.cmdYoutube.Visible = False
        '
        'frHijo
        '
        Me.frHijo.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.frHijo.Controls.Add(Me.cmdDeshacerFiltro)
        Me.frHijo.Controls.Add(Me.frStockActual)
        Me.frHijo.Controls.Add(Me.cmdStock)
        Me.frHijo.Controls.Add(Me.cmdBajaConsumo)
        Me.frHijo.Controls.Add(Me.cmdDevConsumo)
        Me.frHijo.Controls.Add(Me.cmdTraspasos)
        Me.frHijo.Controls.Add(Me.cmdDevProv)
        Me.frHijo.Controls.Add(Me.cmdInventarios)
        Me.frHijo.Controls.Add(Me.cmdRegularizaciones)
        Me.frHijo.Controls.Add(Me.cmdDevVentas)
        Me.frHijo.Controls.Add(Me.cmdVentas)
        Me.frHijo.Controls.Add(Me.cmdEntradas)
        Me.frHijo.Controls.Add(Me.gridStock)
        Me.frHijo.Location = New System.Drawing.Point(0, 60)
        Me.frHijo.Name = "frHijo"
        Me.frHijo.Size = New System.Drawing.Size(748, 398)
        Me.frHijo.TabIndex = 0
        '
        'cmdDeshacerFiltro
        '
        Me.cmdDeshacerFiltro.BackColor = System.Drawing.Color.White
        Me.cmdDeshacerFiltro.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDeshacerFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDeshacerFiltro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDeshacerFiltro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDeshacerFiltro.Location = New System.Drawing.Point(647, 102)
        Me.cmdDeshacerFiltro.Name = "cmdDeshacerFiltro"
        Me.cmdDeshacerFiltro.Size = New System.Drawing.Size(90, 23)
        Me.cmdDeshacerFiltro.TabIndex = 20
        Me.cmdDeshacerFiltro.Text = "Deshacer"
        Me.cmdDeshacerFiltro.UseVisualStyleBackColor = False
        Me.cmdDeshacerFiltro.Visible = False
        '
        'frStockActual
        '
        Me.frStockActual.Controls.Add(Me.Label4)
        Me.frStockActual.Controls.Add(Me.txtTotal)
        Me.frStockActual.Controls.Add(Me.gridStockActual)
        Me.frStockActual.Controls.Add(Me.Label3)
        Me.frStockActual.Location = New System.Drawing.Point(12, 105)
        Me.frStockActual.Name = "frStockActual"
        Me.frStockActual.Size = New System.Drawing.Size(728, 276)
        Me.frStockActual.TabIndex = 19
        Me.frStockActual.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(464, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 25)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Total:"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(551, 9)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(124, 31)
        Me.txtTotal.TabIndex = 10
        Me.txtTotal.Text = "0"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gridStockActual
        '
        Me.gridStockActual.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gridStockActual.AllowUserToAddRows = False
        Me.gridStockActual.AllowUserToDeleteRows = False
        Me.gridStockActual.AllowUserToResizeColumns = False
        Me.gridStockActual.AllowUserToResizeRows = False
        Me.gridStockActual.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.gridStockActual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridStockActual.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.gridStockActual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridStockActual.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.ProductoActual, Me.Stock, Me.CosteActual, Me.Valor, Me.codInterno, Me.nombreTipo, Me.Ticket})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridStockActual.DefaultCellStyle = DataGridViewCellStyle2
        Me.gridStockActual.GridColor = System.Drawing.Color.WhiteSmoke
        Me.gridStockActual.Location = New System.Drawing.Point(12, 43)
        Me.gridStockActual.Name = "gridStockActual"
        Me.gridStockActual.ReadOnly = True
        Me.gridStockActual.RowHeadersVisible = False
        Me.gridStockActual.RowTemplate.Height = 26
        Me.gridStockActual.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridStockActual.Size = New System.Drawing.Size(703, 220)
        Me.gridStockActual.TabIndex = 3
        '
        'Codigo
        '
        Me.Codigo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Codigo.DataPropertyName = "idProducto"
        Me.Codigo.FillWeight = 60.0!
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        '
        'ProductoActual
        '
        Me.ProductoActual.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProductoActual.DataPropertyName = "producto"
        Me.ProductoActual.HeaderText = "Producto"
        Me.ProductoActual.Name = "ProductoActual"
        Me.ProductoActual.ReadOnly = True
        '
        'Stock
        '
        Me.Stock.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Stock.DataPropertyName = "stockActual"
        Me.Stock.FillWeight = 70.0!
        Me.Stock.HeaderText = "Stock"
        Me.Stock.Name = "Stock"
        Me.Stock.ReadOnly = True
        '
        'CosteActual
        '
        Me.CosteActual.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CosteActual.DataPropertyName = "costeUd"
        Me.CosteActual.FillWeight = 80.0!
        Me.CosteActual.HeaderText = "Coste"
        Me.CosteActual.Name = "CosteActual"
        Me.CosteActual.ReadOnly = True
        '
        'Valor
        '
        Me.Valor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Valor.DataPropertyName = "valor"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Valor.DefaultCellStyle = DataGridViewCellStyle5
        Me.Valor.FillWeight = 80.0!
        Me.Valor.HeaderText = "Valor"
        Me.Valor.Name = "Valor"
        Me.Valor.ReadOnly = True
        '
        'codInterno
        '
        Me.codInterno.DataPropertyName = "codInterno"
        Me.codInterno.HeaderText = "codInterno"
        Me.codInterno.Name = "codInterno"
        Me.codInterno.ReadOnly = True
        Me.codInterno.Visible = False
        '
        'nombreTipo
        '
        Me.nombreTipo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.nombreTipo.DataPropertyName = "nombreTipo"
        Me.nombreTipo.FillWeight = 90.0!
        Me.nombreTipo.HeaderText = "Tipo"
        Me.nombreTipo.Name = "nombreTipo"
        Me.nombreTipo.ReadOnly = True
        '
        'Ticket
        '
        Me.Ticket.DataPropertyName = "Ticket"
        Me.Ticket.HeaderText = "Ticket"
        Me.Ticket.Name = "Ticket"
        Me.Ticket.ReadOnly = True
        Me.Ticket.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stock Disponible"
        '
        'cmdStock
        '
        Me.cmdStock.BackColor = System.Drawing.Color.White
        Me.cmdStock.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStock.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStock.Image = CType(resources.GetObject("cmdStock.Image"), System.Drawing.Image)
        Me.cmdStock.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdStock.Location = New System.Drawing.Point(12, 71)
        Me.cmdStock.Name = "cmdStock"
        Me.cmdStock.Size = New System.Drawing.Size(122, 32)
        Me.cmdStock.TabIndex = 18
        Me.cmdStock.Text = "Stock Act"
        Me.cmdStock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdStock.UseVisualStyleBackColor = False
        '
        'cmdBajaConsumo
        '
        Me.cmdBajaConsumo.BackColor = System.Drawing.Color.DarkGray
        Me.cmdBajaConsumo.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdBajaConsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBajaConsumo.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBajaConsumo.Image = CType(resources.GetObject("cmdBajaConsumo.Image"), System.Drawing.Image)
        Me.cmdBajaConsumo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBajaConsumo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdBajaConsumo.Location = New System.Drawing.Point(445, 71)
        Me.cmdBajaConsumo.Name = "cmdBajaConsumo"
        Me.cmdBajaConsumo.Size = New System.Drawing.Size(122, 32)
        Me.cmdBajaConsumo.TabIndex = 9
        Me.cmdBajaConsumo.Text = "  Baja/Cons"
        Me.cmdBajaConsumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBajaConsumo.UseVisualStyleBackColor = False
        Me.cmdBajaConsumo.Visible = False
        '
        'cmdDevConsumo
        '
        Me.cmdDevConsumo.BackColor = System.Drawing.Color.LightGray
        Me.cmdDevConsumo.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevConsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevConsumo.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevConsumo.Image = CType(resources.GetObject("cmdDevConsumo.Image"), System.Drawing.Image)
        Me.cmdDevConsumo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDevConsumo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDevConsumo.Location = New System.Drawing.Point(659, 71)
        Me.cmdDevConsumo.Name = "cmdDevConsumo"
        Me.cmdDevConsumo.Size = New System.Drawing.Size(120, 32)
        Me.cmdDevConsumo.TabIndex = 17
        Me.cmdDevConsumo.Text = "Dev Consumo"
        Me.cmdDevConsumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDevConsumo.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdDevConsumo.UseVisualStyleBackColor = False
        Me.cmdDevConsumo.Visible = False
        '
        'cmdTraspasos
        '
        Me.cmdTraspasos.BackColor = System.Drawing.Color.Pink
        Me.cmdTraspasos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdTraspasos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTraspasos.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTraspasos.Image = CType(resources.GetObject("cmdTraspasos.Image"), System.Drawing.Image)
        Me.cmdTraspasos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTraspasos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdTraspasos.Location = New System.Drawing.Point(506, 31)
        Me.cmdTraspasos.Name = "cmdTraspasos"
        Me.cmdTraspasos.Size = New System.Drawing.Size(131, 32)
        Me.cmdTraspasos.TabIndex = 16
        Me.cmdTraspasos.Text = " Traspasos"
        Me.cmdTraspasos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTraspasos.UseVisualStyleBackColor = False
        Me.cmdTraspasos.Visible = False
        '
        'cmdDevProv
        '
        Me.cmdDevProv.BackColor = System.Drawing.Color.GhostWhite
        Me.cmdDevProv.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevProv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevProv.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevProv.Image = CType(resources.GetObject("cmdDevProv.Image"), System.Drawing.Image)
        Me.cmdDevProv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDevProv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDevProv.Location = New System.Drawing.Point(679, 31)
        Me.cmdDevProv.Name = "cmdDevProv"
        Me.cmdDevProv.Size = New System.Drawing.Size(100, 32)
        Me.cmdDevProv.TabIndex = 15
        Me.cmdDevProv.Text = "  Dev Prov"
        Me.cmdDevProv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDevProv.UseVisualStyleBackColor = False
        '
        'cmdInventarios
        '
        Me.cmdInventarios.BackColor = System.Drawing.Color.Azure
        Me.cmdInventarios.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdInventarios.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInventarios.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInventarios.Image = CType(resources.GetObject("cmdInventarios.Image"), System.Drawing.Image)
        Me.cmdInventarios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdInventarios.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdInventarios.Location = New System.Drawing.Point(251, 31)
        Me.cmdInventarios.Name = "cmdInventarios"
        Me.cmdInventarios.Size = New System.Drawing.Size(124, 32)
        Me.cmdInventarios.TabIndex = 14
        Me.cmdInventarios.Text = " Inventarios"
        Me.cmdInventarios.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdInventarios.UseVisualStyleBackColor = False
        '
        'cmdRegularizaciones
        '
        Me.cmdRegularizaciones.BackColor = System.Drawing.Color.AliceBlue
        Me.cmdRegularizaciones.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdRegularizaciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRegularizaciones.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegularizaciones.Image = CType(resources.GetObject("cmdRegularizaciones.Image"), System.Drawing.Image)
        Me.cmdRegularizaciones.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRegularizaciones.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdRegularizaciones.Location = New System.Drawing.Point(124, 31)
        Me.cmdRegularizaciones.Name = "cmdRegularizaciones"
        Me.cmdRegularizaciones.Size = New System.Drawing.Size(126, 32)
        Me.cmdRegularizaciones.TabIndex = 13
        Me.cmdRegularizaciones.Text = "  Regular"
        Me.cmdRegularizaciones.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRegularizaciones.UseVisualStyleBackColor = False
        '
        'cmdDevVentas
        '
        Me.cmdDevVentas.BackColor = System.Drawing.Color.Honeydew
        Me.cmdDevVentas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevVentas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevVentas.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevVentas.Image = CType(resources.GetObject("cmdDevVentas.Image"), System.Drawing.Image)
        Me.cmdDevVentas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDevVentas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDevVentas.Location = New System.Drawing.Point(377, 31)
        Me.cmdDevVentas.Name = "cmdDevVentas"
        Me.cmdDevVentas.Size = New System.Drawing.Size(123, 32)
        Me.cmdDevVentas.TabIndex = 12
        Me.cmdDevVentas.Text = " Dev Ventas"
        Me.cmdDevVentas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDevVentas.UseVisualStyleBackColor = False
        '
        'cmdVentas
        '
        Me.cmdVentas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdVentas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdVentas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdVentas.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVentas.Image = CType(resources.GetObject("cmdVentas.Image"), System.Drawing.Image)
        Me.cmdVentas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdVentas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdVentas.Location = New System.Drawing.Point(586, 31)
        Me.cmdVentas.Name = "cmdVentas"
        Me.cmdVentas.Size = New System.Drawing.Size(93, 32)
        Me.cmdVentas.TabIndex = 11
        Me.cmdVentas.Text = " Ventas"
        Me.cmdVentas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdVentas.UseVisualStyleBackColor = False
        '
        'cmdEntradas
        '
        Me.cmdEntradas.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.cmdEntradas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdEntradas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEntradas.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEntradas.Image = CType(resources.GetObject("cmdEntradas.Image"), System.Drawing.Image)
        Me.cmdEntradas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEntradas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdEntradas.Location = New System.Drawing.Point(0, 31)
        Me.cmdEntradas.Name = "cmdEntradas"
        Me.cmdEntradas.Size = New System.Drawing.Size(122, 32)
        Me.cmdEntradas.TabIndex = 10
        Me.cmdEntradas.Text = " Entradas"
        Me.cmdEntradas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEntradas.UseVisualStyleBackColor = False
        '
        'gridStock
        '
        Me.gridStock.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.gridStock.AllowUserToAddRows = False
        Me.gridStock.AllowUserToDeleteRows = False
        Me.gridStock.AllowUserToResizeColumns = False
        Me.gridStock.AllowUserToResizeRows = False
        Me.gridStock.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.gridStock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridStock.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.gridStock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridStock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Num_movimiento, Me.Fecha, Me.Producto, Me.Cantidad, Me.Coste, Me.StockActual, Me.Tipo, Me.Ubicacion, Me.Generado, Me.Pedido, Me.NomEmpleado, Me.codEmpleado, Me.tipoMov, Me.observacion})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridStock.DefaultCellStyle = DataGridViewCellStyle14
        Me.gridStock.GridColor = System.Drawing.Color.WhiteSmoke
        Me.gridStock.Location = New System.Drawing.Point(0, 95)
        Me.gridStock.Name = "gridStock"
        Me.gridStock.ReadOnly = True
        Me.gridStock.RowHeadersVisible = False
        Me.gridStock.RowTemplate.Height = 26
        Me.gridStock.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridStock.Size = New System.Drawing.Size(748, 303)
        Me.gridStock.TabIndex = 0
        '
        'Num_movimiento
        '
        Me.Num_movimiento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Num_movimiento.DataPropertyName = "idMovimiento"
        Me.Num_movimiento.FillWeight = 80.0!
        Me.Num_movimiento.HeaderText = "Mvto."
        Me.Num_movimiento.Name = "Num_movimiento"
        Me.Num_movimiento.ReadOnly = True
        '
        'Fecha
        '
        Me.Fecha.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Fecha.DataPropertyName = "fecha"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Fecha.DefaultCellStyle = DataGridViewCellStyle3
        Me.Fecha.FillWeight = 90.0!
        Me.Fecha.HeaderText = "Fecha"
        Me.Fecha.Name = "Fecha"
        Me.Fecha.ReadOnly = True
        '
        'Producto
        '
        Me.Producto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Producto.DataPropertyName = "producto"
        Me.Producto.HeaderText = "Producto"
        Me.Producto.Name = "Producto"
        Me.Producto.ReadOnly = True
        '
        'Cantidad
        '
        Me.Cantidad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Cantidad.DataPropertyName = "cantidad"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Cantidad.DefaultCellStyle = DataGridViewCellStyle4
        Me.Cantidad.FillWeight = 65.0!
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.ReadOnly = True
        '
        'Coste
        '
        Me.Coste.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Coste.DataPropertyName = "costeUd"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Coste.DefaultCellStyle = DataGridViewCellStyle15
        Me.Coste.FillWeight = 85.0!
        Me.Coste.HeaderText = "Coste"
        Me.Coste.Name = "Coste"
        Me.Coste.ReadOnly = True
        '
        'StockActual
        '
        Me.StockActual.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StockActual.DataPropertyName = "StockActual"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StockActual.DefaultCellStyle = DataGridViewCellStyle6
        Me.StockActual.FillWeight = 85.0!
        Me.StockActual.HeaderText = "Stock Act"
        Me.StockActual.Name = "StockActual"
        Me.StockActual.ReadOnly = True
        '
        'Tipo
        '
        Me.Tipo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Tipo.DataPropertyName = "nombreServicio"
        Me.Tipo.FillWeight = 90.0!
        Me.Tipo.HeaderText = "Tipo"
        Me.Tipo.Name = "Tipo"
        Me.Tipo.ReadOnly = True
        '
        'Ubicacion
        '
        Me.Ubicacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Ubicacion.DataPropertyName = "ubicacionProducto"
        Me.Ubicacion.FillWeight = 100.0!
        Me.Ubicacion.HeaderText = "Ubic Producto"
        Me.Ubicacion.Name = "Ubicacion"
        Me.Ubicacion.ReadOnly = True
        '
        'Generado
        '
        Me.Generado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Generado.DataPropertyName = "producto_nt"
        Me.Generado.FillWeight = 105.0!
        Me.Generado.HeaderText = "Prod Generado"
        Me.Generado.Name = "Generado"
        Me.Generado.ReadOnly = True
        '
        'Pedido
        '
        Me.Pedido.DataPropertyName = "pedido"
        Me.Pedido.HeaderText = "Pedido"
        Me.Pedido.Name = "Pedido"
        Me.Pedido.ReadOnly = True
        Me.Pedido.Visible = False
        '
        'NomEmpleado
        '
        Me.NomEmpleado.DataPropertyName = "nombreEmpleado"
        Me.NomEmpleado.HeaderText = "NomEmpleado"
        Me.NomEmpleado.Name = "NomEmpleado"
        Me.NomEmpleado.ReadOnly = True
        Me.NomEmpleado.Visible = False
        '
        'codEmpleado
        '
        Me.codEmpleado.DataPropertyName = "empleado"
        Me.codEmpleado.HeaderText = "codEmpleado"
        Me.codEmpleado.Name = "codEmpleado"
        Me.codEmpleado.ReadOnly = True
        Me.codEmpleado.Visible = False
        '
        'tipoMov
        '
        Me.tipoMov.DataPropertyName = "tipoMov"
        Me.tipoMov.HeaderText = "tipoMov"
        Me.tipoMov.Name = "tipoMov"
        Me.tipoMov.ReadOnly = True
        Me.tipoMov.Visible = False
        '
        'observacion
        '
        Me.observacion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.observacion.DataPropertyName = "observacion"
        Me.observacion.HeaderText = "observacion"
        Me.observacion.Name = "observacion"
        Me.observacion.ReadOnly = True
        Me.observacion.Visible = False
        '
        'frmMovimientos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(748, 501)
        Me.Controls.Add(Me.frHijo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.fr_cabecera)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(745, 485)
        Me.Name = "frmMovimientos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimientos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.fr_cabecera.ResumeLayout(False)
        Me.fr_cabecera.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.frHijo.ResumeLayout(False)
        Me.frStockActual.ResumeLayout(False)
        Me.frStockActual.PerformLayout()
        CType(Me.gridStockActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
