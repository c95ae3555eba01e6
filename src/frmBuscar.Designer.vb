<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscar))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.fr_botones = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.frHijo = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grid_Stock = New System.Windows.Forms.DataGridView()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codprod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codprov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomprov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codsec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomsec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigoExtra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codHijo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.panelProveedor = New PanelTactil.PanelTactil()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmdBuscarCodigo = New System.Windows.Forms.Button()
        Me.cmdLimpiarCodigo = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCodigo = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdBuscarNombre = New System.Windows.Forms.Button()
        Me.cmdLimpiarNombre = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtnombre = New System.Windows.Forms.TextBox()
        Me.fr_cabecera = New System.Windows.Forms.Panel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.fr_botones.SuspendLayout()
        Me.frHijo.SuspendLayout()
        CType(Me.grid_Stock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.fr_cabecera.SuspendLayout()
        Me.SuspendLayout()
        '
        'fr_botones
        '
        Me.fr_botones.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.fr_botones.Controls.Add(Me.Button1)
        Me.fr_botones.Location = New System.Drawing.Point(0, 670)
        Me.fr_botones.Name = "fr_botones"
        Me.fr_botones.Size = New System.Drawing.Size(1024, 70)
        Me.fr_botones.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(900, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 54)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = ""
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frHijo
        '
        Me.frHijo.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.frHijo.Controls.Add(Me.Label5)
        Me.frHijo.Controls.Add(Me.grid_Stock)
        Me.frHijo.Controls.Add(Me.Label24)
        Me.frHijo.Controls.Add(Me.Panel4)
        Me.frHijo.Controls.Add(Me.Panel3)
        Me.frHijo.Controls.Add(Me.Panel2)
        Me.frHijo.Location = New System.Drawing.Point(0, 60)
        Me.frHijo.Name = "frHijo"
        Me.frHijo.Size = New System.Drawing.Size(1024, 610)
        Me.frHijo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 582)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(600, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = ""
        '
        'grid_Stock
        '
        Me.grid_Stock.AccessibleRole = System.Windows.Forms.AccessibleRole.Table
        Me.grid_Stock.AllowUserToAddRows = False
        Me.grid_Stock.AllowUserToDeleteRows = False
        Me.grid_Stock.AllowUserToResizeColumns = False
        Me.grid_Stock.AllowUserToResizeRows = False
        Me.grid_Stock.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grid_Stock.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grid_Stock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grid_Stock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nombre, Me.Stock, Me.CodigoCliente, Me.codprod, Me.codprov, Me.nomprov, Me.codsec, Me.nomsec, Me.coste, Me.codigoExtra, Me.codHijo})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grid_Stock.DefaultCellStyle = DataGridViewCellStyle2
        Me.grid_Stock.GridColor = System.Drawing.Color.WhiteSmoke
        Me.grid_Stock.Location = New System.Drawing.Point(12, 236)
        Me.grid_Stock.Name = "grid_Stock"
        Me.grid_Stock.ReadOnly = True
        Me.grid_Stock.RowHeadersVisible = False
        Me.grid_Stock.RowTemplate.Height = 30
        Me.grid_Stock.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grid_Stock.Size = New System.Drawing.Size(1000, 340)
        Me.grid_Stock.TabIndex = 4
        '
        'Nombre
        '
        Me.Nombre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nombre.DataPropertyName = "Nombre"
        Me.Nombre.HeaderText = "Nombre"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        '
        'Stock
        '
        Me.Stock.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Stock.DataPropertyName = "Stock"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Stock.DefaultCellStyle = DataGridViewCellStyle3
        Me.Stock.FillWeight = 30.0!
        Me.Stock.HeaderText = "Stock"
        Me.Stock.Name = "Stock"
        Me.Stock.ReadOnly = True
        Me.Stock.Visible = False
        '
        'CodigoCliente
        '
        Me.CodigoCliente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CodigoCliente.DataPropertyName = "CodigoCliente"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CodigoCliente.DefaultCellStyle = DataGridViewCellStyle4
        Me.CodigoCliente.FillWeight = 40.0!
        Me.CodigoCliente.HeaderText = "CodigoCliente"
        Me.CodigoCliente.Name = "CodigoCliente"
        Me.CodigoCliente.ReadOnly = True
        Me.CodigoCliente.Visible = False
        '
        'codprod
        '
        Me.codprod.DataPropertyName = "codprod"
        Me.codprod.HeaderText = "codprod"
        Me.codprod.Name = "codprod"
        Me.codprod.ReadOnly = True
        Me.codprod.Visible = False
        '
        'codprov
        '
        Me.codprov.DataPropertyName = "codprov"
        Me.codprov.HeaderText = "codprov"
        Me.codprov.Name = "codprov"
        Me.codprov.ReadOnly = True
        Me.codprov.Visible = False
        '
        'nomprov
        '
        Me.nomprov.DataPropertyName = "nomprov"
        Me.nomprov.HeaderText = "nomprov"
        Me.nomprov.Name = "nomprov"
        Me.nomprov.ReadOnly = True
        Me.nomprov.Visible = False
        '
        'codsec
        '
        Me.codsec.DataPropertyName = "codsec"
        Me.codsec.HeaderText = "codsec"
        Me.codsec.Name = "codsec"
        Me.codsec.ReadOnly = True
        Me.codsec.Visible = False
        '
        'nomsec
        '
        Me.nomsec.DataPropertyName = "nomsec"
        Me.nomsec.HeaderText = "nomsec"
        Me.nomsec.Name = "nomsec"
        Me.nomsec.ReadOnly = True
        Me.nomsec.Visible = False
        '
        'coste
        '
        Me.coste.DataPropertyName = "coste"
        Me.coste.HeaderText = "coste"
        Me.coste.Name = "coste"
        Me.coste.ReadOnly = True
        '
        'codigoExtra
        '
        Me.codigoExtra.DataPropertyName = "codigoExtra"
        Me.codigoExtra.HeaderText = "codigoExtra"
        Me.codigoExtra.Name = "codigoExtra"
        Me.codigoExtra.ReadOnly = True
        Me.codigoExtra.Visible = False
        '
        'codHijo
        '
        Me.codHijo.DataPropertyName = "codHijo"
        Me.codHijo.HeaderText = "codHijo"
        Me.codHijo.Name = "codHijo"
        Me.codHijo.ReadOnly = True
        Me.codHijo.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(12, 212)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(300, 20)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = ""
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Panel4.Controls.Add(Me.panelProveedor)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(12, 96)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1000, 110)
        Me.Panel4.TabIndex = 2
        '
        'panelProveedor
        '
        Me.panelProveedor.ColorActivado = False
        Me.panelProveedor.ColorPanel_1 = System.Drawing.Color.Transparent
        Me.panelProveedor.ColorPanel_2 = System.Drawing.Color.Transparent
        Me.panelProveedor.ColorPanel_3 = System.Drawing.Color.Transparent
        Me.panelProveedor.ColorVisible = False
        Me.panelProveedor.FlechaDerVisible = True
        Me.panelProveedor.FlechaIzqVisible = True
        Me.panelProveedor.Location = New System.Drawing.Point(3, 22)
        Me.panelProveedor.MovimientoActivado = True
        Me.panelProveedor.MovimientoVisible = True
        Me.panelProveedor.Name = "panelProveedor"
        Me.panelProveedor.NumColumnasPanelInterno = 6
        Me.panelProveedor.NumFilasPanelInterno = 1
        Me.panelProveedor.Size = New System.Drawing.Size(994, 85)
        Me.panelProveedor.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(6, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = ""
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.cmdBuscarCodigo)
        Me.Panel3.Controls.Add(Me.cmdLimpiarCodigo)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txtCodigo)
        Me.Panel3.Location = New System.Drawing.Point(522, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(490, 80)
        Me.Panel3.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(6, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = ""
        '
        'cmdBuscarCodigo
        '
        Me.cmdBuscarCodigo.BackColor = System.Drawing.Color.White
        Me.cmdBuscarCodigo.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdBuscarCodigo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBuscarCodigo.Image = CType(resources.GetObject("cmdBuscarCodigo.Image"), System.Drawing.Image)
        Me.cmdBuscarCodigo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBuscarCodigo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdBuscarCodigo.Location = New System.Drawing.Point(312, 34)
        Me.cmdBuscarCodigo.Name = "cmdBuscarCodigo"
        Me.cmdBuscarCodigo.Size = New System.Drawing.Size(80, 38)
        Me.cmdBuscarCodigo.TabIndex = 1
        Me.cmdBuscarCodigo.Text = ""
        Me.cmdBuscarCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBuscarCodigo.UseVisualStyleBackColor = False
        '
        'cmdLimpiarCodigo
        '
        Me.cmdLimpiarCodigo.BackColor = System.Drawing.Color.White
        Me.cmdLimpiarCodigo.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdLimpiarCodigo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLimpiarCodigo.Image = CType(resources.GetObject("cmdLimpiarCodigo.Image"), System.Drawing.Image)
        Me.cmdLimpiarCodigo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLimpiarCodigo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdLimpiarCodigo.Location = New System.Drawing.Point(398, 34)
        Me.cmdLimpiarCodigo.Name = "cmdLimpiarCodigo"
        Me.cmdLimpiarCodigo.Size = New System.Drawing.Size(80, 38)
        Me.cmdLimpiarCodigo.TabIndex = 2
        Me.cmdLimpiarCodigo.Text = ""
        Me.cmdLimpiarCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdLimpiarCodigo.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigo.Location = New System.Drawing.Point(6, 40)
        Me.txtCodigo.MaxLength = 20
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(300, 26)
        Me.txtCodigo.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cmdBuscarNombre)
        Me.Panel2.Controls.Add(Me.cmdLimpiarNombre)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtnombre)
        Me.Panel2.Location = New System.Drawing.Point(12, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(490, 80)
        Me.Panel2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = ""
        '
        'cmdBuscarNombre
        '
        Me.cmdBuscarNombre.BackColor = System.Drawing.Color.White
        Me.cmdBuscarNombre.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdBuscarNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBuscarNombre.Image = CType(resources.GetObject("cmdBuscarNombre.Image"), System.Drawing.Image)
        Me.cmdBuscarNombre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBuscarNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdBuscarNombre.Location = New System.Drawing.Point(312, 34)
        Me.cmdBuscarNombre.Name = "cmdBuscarNombre"
        Me.cmdBuscarNombre.Size = New System.Drawing.Size(80, 38)
        Me.cmdBuscarNombre.TabIndex = 1
        Me.cmdBuscarNombre.Text = ""
        Me.cmdBuscarNombre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBuscarNombre.UseVisualStyleBackColor = False
        '
        'cmdLimpiarNombre
        '
        Me.cmdLimpiarNombre.BackColor = System.Drawing.Color.White
        Me.cmdLimpiarNombre.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdLimpiarNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLimpiarNombre.Image = CType(resources.GetObject("cmdLimpiarNombre.Image"), System.Drawing.Image)
        Me.cmdLimpiarNombre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLimpiarNombre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdLimpiarNombre.Location = New System.Drawing.Point(398, 34)
        Me.cmdLimpiarNombre.Name = "cmdLimpiarNombre"
        Me.cmdLimpiarNombre.Size = New System.Drawing.Size(80, 38)
        Me.cmdLimpiarNombre.TabIndex = 2
        Me.cmdLimpiarNombre.Text = ""
        Me.cmdLimpiarNombre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdLimpiarNombre.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = ""
        '
        'txtnombre
        '
        Me.txtnombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnombre.Location = New System.Drawing.Point(6, 40)
        Me.txtnombre.MaxLength = 50
        Me.txtnombre.Name = "txtnombre"
        Me.txtnombre.Size = New System.Drawing.Size(300, 26)
        Me.txtnombre.TabIndex = 0
        '
        'fr_cabecera
        '
        Me.fr_cabecera.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.fr_cabecera.Controls.Add(Me.lblTitulo)
        Me.fr_cabecera.Location = New System.Drawing.Point(0, 0)
        Me.fr_cabecera.Name = "fr_cabecera"
        Me.fr_cabecera.Size = New System.Drawing.Size(1024, 60)
        Me.fr_cabecera.TabIndex = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTitulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitulo.Location = New System.Drawing.Point(12, 17)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(0, 25)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = ""
        '
        'frmBuscar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 740)
        Me.Controls.Add(Me.fr_botones)
        Me.Controls.Add(Me.frHijo)
        Me.Controls.Add(Me.fr_cabecera)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuscar"
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.fr_botones.ResumeLayout(False)
        Me.frHijo.ResumeLayout(False)
        CType(Me.grid_Stock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.fr_cabecera.ResumeLayout(False)
        Me.fr_cabecera.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fr_botones As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents frHijo As System.Windows.Forms.Panel
    Friend WithEvents fr_cabecera As System.Windows.Forms.Panel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents panelProveedor As PanelTactil.PanelTactil
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmdBuscarCodigo As System.Windows.Forms.Button
    Friend WithEvents cmdLimpiarCodigo As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdBuscarNombre As System.Windows.Forms.Button
    Friend WithEvents cmdLimpiarNombre As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtnombre As System.Windows.Forms.TextBox
    Friend WithEvents grid_Stock As System.Windows.Forms.DataGridView
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codprod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codprov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomprov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codsec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomsec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigoExtra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codHijo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label5 As Label
    Friend WithEvents objpanel_Prov As PanelTactil.ObjetoPanel
End Class
