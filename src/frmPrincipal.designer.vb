Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.frFacturacion = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdAgenda = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.cmdProveedores = New System.Windows.Forms.Button()
        Me.cmdProductos = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdEntradaFacturacion = New System.Windows.Forms.Button()
        Me.cmdInventarioFacturacion = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdDevVentas = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelGrati = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.frEntrada = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmdHistoricoOT = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.cmdDevolucionAProveedor = New System.Windows.Forms.Button()
        Me.cmdMovimientos = New System.Windows.Forms.Button()
        Me.cmdHistorico = New System.Windows.Forms.Button()
        Me.cmdPedidos = New System.Windows.Forms.Button()
        Me.cmdEntrada = New System.Windows.Forms.Button()
        Me.cmdRegularizacion = New System.Windows.Forms.Button()
        Me.cmdInventario = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.frFacturacion.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelGrati.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frEntrada.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'frFacturacion
        '
        Me.frFacturacion.BackColor = System.Drawing.Color.Silver
        Me.frFacturacion.Controls.Add(Me.Label10)
        Me.frFacturacion.Controls.Add(Me.GroupBox4)
        Me.frFacturacion.Controls.Add(Me.GroupBox6)
        Me.frFacturacion.Controls.Add(Me.GroupBox5)
        Me.frFacturacion.Controls.Add(Me.GroupBox3)
        Me.frFacturacion.Controls.Add(Me.GroupBox2)
        Me.frFacturacion.Controls.Add(Me.GroupBox1)
        Me.frFacturacion.Controls.Add(Me.Panel5)
        Me.frFacturacion.Location = New System.Drawing.Point(6532, 6536)
        Me.frFacturacion.Name = "frFacturacion"
        Me.frFacturacion.Size = New System.Drawing.Size(6540, 6544)
        Me.frFacturacion.TabIndex = 6548
        Me.frFacturacion.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 6556)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6564, 6568)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(6572, 6576)
        Me.Label10.TabIndex = 6580
        Me.Label10.Text = "FACTURACION"
        Me.Label10.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 6588)
        Me.GroupBox4.Location = New System.Drawing.Point(6592, 6596)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(6600, 6604)
        Me.GroupBox4.TabIndex = 6608
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Imprimir y Labels"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 6620, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button7.Location = New System.Drawing.Point(6640, 6644)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(6648, 6652)
        Me.Button7.TabIndex = 6656
        Me.Button7.Text = "Labels Clientes"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdAgenda)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 6668, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6684, 6688)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(6692, 6696)
        Me.GroupBox6.TabIndex = 6700
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Agenda / Clientes Potenciales"
        '
        'cmdAgenda
        '
        Me.cmdAgenda.BackColor = System.Drawing.Color.White
        Me.cmdAgenda.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdAgenda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAgenda.Font = New System.Drawing.Font("Tahoma", 6712, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgenda.ForeColor = System.Drawing.Color.Black
        Me.cmdAgenda.Image = CType(resources.GetObject("cmdAgenda.Image"), System.Drawing.Image)
        Me.cmdAgenda.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdAgenda.Location = New System.Drawing.Point(6732, 6736)
        Me.cmdAgenda.Name = "cmdAgenda"
        Me.cmdAgenda.Size = New System.Drawing.Size(6740, 6744)
        Me.cmdAgenda.TabIndex = 6748
        Me.cmdAgenda.Text = "Agenda / Clientes Potenciales"
        Me.cmdAgenda.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAgenda.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button14)
        Me.GroupBox5.Controls.Add(Me.Button13)
        Me.GroupBox5.Controls.Add(Me.cmdProveedores)
        Me.GroupBox5.Controls.Add(Me.cmdProductos)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 6760)
        Me.GroupBox5.Location = New System.Drawing.Point(6764, 6768)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(6772, 6776)
        Me.GroupBox5.TabIndex = 6780
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Clientes, Contactos, Proveedor y Productos"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 6792, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button14.Location = New System.Drawing.Point(6812, 6816)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(6820, 6824)
        Me.Button14.TabIndex = 6828
        Me.Button14.Text = "Formas de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pago"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 6844, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button13.Location = New System.Drawing.Point(6864, 6868)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(6872, 6876)
        Me.Button13.TabIndex = 6880
        Me.Button13.Text = "Familias"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button13.UseVisualStyleBackColor = True
        '
        'cmdProveedores
        '
        Me.cmdProveedores.BackColor = System.Drawing.Color.White
        Me.cmdProveedores.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProveedores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProveedores.Font = New System.Drawing.Font("Tahoma", 6896, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProveedores.ForeColor = System.Drawing.Color.Black
        Me.cmdProveedores.Image = CType(resources.GetObject("cmdProveedores.Image"), System.Drawing.Image)
        Me.cmdProveedores.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdProveedores.Location = New System.Drawing.Point(6916, 6920)
        Me.cmdProveedores.Name = "cmdProveedores"
        Me.cmdProveedores.Size = New System.Drawing.Size(6924, 6928)
        Me.cmdProveedores.TabIndex = 6932
        Me.cmdProveedores.Text = "Clientes y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contactos"
        Me.cmdProveedores.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdProveedores.UseVisualStyleBackColor = True
        '
        'cmdProductos
        '
        Me.cmdProductos.BackColor = System.Drawing.Color.White
        Me.cmdProductos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdProductos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdProductos.Font = New System.Drawing.Font("Tahoma", 6948, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProductos.ForeColor = System.Drawing.Color.Black
        Me.cmdProductos.Image = CType(resources.GetObject("cmdProductos.Image"), System.Drawing.Image)
        Me.cmdProductos.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdProductos.Location = New System.Drawing.Point(6968, 6972)
        Me.cmdProductos.Name = "cmdProductos"
        Me.cmdProductos.Size = New System.Drawing.Size(6976, 6980)
        Me.cmdProductos.TabIndex = 6984
        Me.cmdProductos.Text = "Productos"
        Me.cmdProductos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdProductos.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 6996)
        Me.GroupBox3.Location = New System.Drawing.Point(7000, 7004)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(7008, 7012)
        Me.GroupBox3.TabIndex = 7016
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Historico"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 7028, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.Location = New System.Drawing.Point(7048, 7052)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(7056, 7060)
        Me.Button6.TabIndex = 7064
        Me.Button6.Text = "Facturas"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 7080, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button8.Location = New System.Drawing.Point(7100, 7104)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(7108, 7112)
        Me.Button8.TabIndex = 7116
        Me.Button8.Text = "Estadistica " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Facturas"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 7128)
        Me.GroupBox2.Location = New System.Drawing.Point(7132, 7136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(7140, 7144)
        Me.GroupBox2.TabIndex = 7148
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configuracion"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 7160, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button5.Location = New System.Drawing.Point(7180, 7184)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(7188, 7192)
        Me.Button5.TabIndex = 7196
        Me.Button5.Text = "Tarifa IVA"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 7212, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button2.Location = New System.Drawing.Point(7232, 7236)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(7240, 7244)
        Me.Button2.TabIndex = 7248
        Me.Button2.Text = "Ordenación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Menus"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 7264, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.Location = New System.Drawing.Point(7284, 7288)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(7292, 7296)
        Me.Button3.TabIndex = 7300
        Me.Button3.Text = "Usuarios"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 7316, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button4.Location = New System.Drawing.Point(7336, 7340)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(7344, 7348)
        Me.Button4.TabIndex = 7352
        Me.Button4.Text = "Historico"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdEntradaFacturacion)
        Me.GroupBox1.Controls.Add(Me.cmdInventarioFacturacion)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 7364)
        Me.GroupBox1.Location = New System.Drawing.Point(7368, 7372)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(7376, 7380)
        Me.GroupBox1.TabIndex = 7384
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inventario"
        '
        'cmdEntradaFacturacion
        '
        Me.cmdEntradaFacturacion.BackColor = System.Drawing.Color.White
        Me.cmdEntradaFacturacion.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdEntradaFacturacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEntradaFacturacion.Font = New System.Drawing.Font("Tahoma", 7396, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEntradaFacturacion.ForeColor = System.Drawing.Color.Black
        Me.cmdEntradaFacturacion.Image = CType(resources.GetObject("cmdEntradaFacturacion.Image"), System.Drawing.Image)
        Me.cmdEntradaFacturacion.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdEntradaFacturacion.Location = New System.Drawing.Point(7416, 7420)
        Me.cmdEntradaFacturacion.Name = "cmdEntradaFacturacion"
        Me.cmdEntradaFacturacion.Size = New System.Drawing.Size(7424, 7428)
        Me.cmdEntradaFacturacion.TabIndex = 7432
        Me.cmdEntradaFacturacion.Text = "Entrada"
        Me.cmdEntradaFacturacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdEntradaFacturacion.UseVisualStyleBackColor = True
        '
        'cmdInventarioFacturacion
        '
        Me.cmdInventarioFacturacion.BackColor = System.Drawing.Color.White
        Me.cmdInventarioFacturacion.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdInventarioFacturacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInventarioFacturacion.Font = New System.Drawing.Font("Tahoma", 7448, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInventarioFacturacion.ForeColor = System.Drawing.Color.Black
        Me.cmdInventarioFacturacion.Image = CType(resources.GetObject("cmdInventarioFacturacion.Image"), System.Drawing.Image)
        Me.cmdInventarioFacturacion.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdInventarioFacturacion.Location = New System.Drawing.Point(7468, 7472)
        Me.cmdInventarioFacturacion.Name = "cmdInventarioFacturacion"
        Me.cmdInventarioFacturacion.Size = New System.Drawing.Size(7476, 7480)
        Me.cmdInventarioFacturacion.TabIndex = 7484
        Me.cmdInventarioFacturacion.Text = "Inventario"
        Me.cmdInventarioFacturacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdInventarioFacturacion.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 7500, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.Location = New System.Drawing.Point(7520, 7524)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(7528, 7532)
        Me.Button1.TabIndex = 7536
        Me.Button1.Text = "Regularización"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(7560, 7564)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(7568, 7572)
        Me.Panel5.TabIndex = 7576
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7580)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(7588, 7592)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(7596, 7600)
        Me.Label5.TabIndex = 7604
        Me.Label5.Text = "Facturacion"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7612, 7616)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(7620, 7624)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 7632
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 7640)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(7648, 7652)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(7656, 7660)
        Me.Label7.TabIndex = 7664
        Me.Label7.Text = "Agenda"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 7672)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(7680, 7684)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(7688, 7692)
        Me.Label8.TabIndex = 7696
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 7704, System.Drawing.FontStyle.Regular)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(7716, 7720)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(7724, 7728)
        Me.Label6.TabIndex = 7732
        Me.Label6.Text = "Zona Facturas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Controls.Add(Me.cmdDevVentas)
        Me.Panel2.Location = New System.Drawing.Point(7752, 7756)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(7760, 7764)
        Me.Panel2.TabIndex = 7768
        '
        'cmdDevVentas
        '
        Me.cmdDevVentas.BackColor = System.Drawing.Color.White
        Me.cmdDevVentas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevVentas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevVentas.Font = New System.Drawing.Font("Tahoma", 7776, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevVentas.ForeColor = System.Drawing.Color.Black
        Me.cmdDevVentas.Image = CType(resources.GetObject("cmdDevVentas.Image"), System.Drawing.Image)
        Me.cmdDevVentas.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdDevVentas.Location = New System.Drawing.Point(7796, 7800)
        Me.cmdDevVentas.Name = "cmdDevVentas"
        Me.cmdDevVentas.Size = New System.Drawing.Size(7804, 7808)
        Me.cmdDevVentas.TabIndex = 7812
        Me.cmdDevVentas.Text = "Devolucion"
        Me.cmdDevVentas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDevVentas.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdDevVentas.UseVisualStyleBackColor = True
        Me.cmdDevVentas.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(7844, 7848)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(7852, 7856)
        Me.Panel1.TabIndex = 7860
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7864, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(7892, 7896)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(7900, 7904)
        Me.Label1.TabIndex = 7908
        Me.Label1.Text = "Principal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.Controls.Add(Me.PanelGrati)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.frEntrada)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Location = New System.Drawing.Point(7928, 7932)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(7936, 7940)
        Me.Panel3.TabIndex = 7944
        '
        'PanelGrati
        '
        Me.PanelGrati.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelGrati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGrati.Controls.Add(Me.Label12)
        Me.PanelGrati.Controls.Add(Me.PictureBox3)
        Me.PanelGrati.Controls.Add(Me.Label13)
        Me.PanelGrati.Controls.Add(Me.Label14)
        Me.PanelGrati.Controls.Add(Me.Label15)
        Me.PanelGrati.Location = New System.Drawing.Point(7964, 7968)
        Me.PanelGrati.Name = "PanelGrati"
        Me.PanelGrati.Size = New System.Drawing.Size(7972, 7976)
        Me.PanelGrati.TabIndex = 7980
        Me.PanelGrati.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 7988)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(7996, 8000)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8004, 8008)
        Me.Label12.TabIndex = 8012
        Me.Label12.Text = "Facturacion"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8020, 8024)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(8028, 8032)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 8040
        Me.PictureBox3.TabStop = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8048)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8056, 8060)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8064, 8068)
        Me.Label13.TabIndex = 8072
        Me.Label13.Text = "Agenda"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8080)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8088, 8092)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8096, 8100)
        Me.Label14.TabIndex = 8104
        Me.Label14.Text = "---------"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8112, System.Drawing.FontStyle.Regular)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(8124, 8128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8132, 8136)
        Me.Label15.TabIndex = 8140
        Me.Label15.Text = "Registros"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Location = New System.Drawing.Point(8164, 8168)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8172, 8176)
        Me.Panel4.TabIndex = 8180
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(8188, 8192)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(8196, 8200)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 8208
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8220)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8228, 8232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8236, 8240)
        Me.Label2.TabIndex = 8244
        Me.Label2.Text = "Facturacion"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8252, 8256)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(8260, 8264)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 8272
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8280)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8288, 8292)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8296, 8300)
        Me.Label3.TabIndex = 8304
        Me.Label3.Text = "Agenda"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8312)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8320, 8324)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8328, 8332)
        Me.Label4.TabIndex = 8336
        Me.Label4.Text = "Cliente"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8344, System.Drawing.FontStyle.Regular)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8356, 8360)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8364, 8368)
        Me.Label9.TabIndex = 8372
        Me.Label9.Text = "Venta"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frEntrada
        '
        Me.frEntrada.Controls.Add(Me.Label11)
        Me.frEntrada.Controls.Add(Me.Button9)
        Me.frEntrada.Controls.Add(Me.Button10)
        Me.frEntrada.Location = New System.Drawing.Point(8380, 8384)
        Me.frEntrada.Name = "frEntrada"
        Me.frEntrada.Size = New System.Drawing.Size(8388, 8392)
        Me.frEntrada.TabIndex = 8396
        Me.frEntrada.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8404, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8420, 8424)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8428, 8432)
        Me.Label11.TabIndex = 8436
        Me.Label11.Text = "Entrada"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 8448, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button9.Location = New System.Drawing.Point(8468, 8472)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(8476, 8480)
        Me.Button9.TabIndex = 8484
        Me.Button9.Text = "Otro Producto"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 8500, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button10.Location = New System.Drawing.Point(8520, 8524)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(8528, 8532)
        Me.Button10.TabIndex = 8536
        Me.Button10.Text = "Stock Cestas"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmdHistoricoOT)
        Me.Panel6.Controls.Add(Me.Button11)
        Me.Panel6.Controls.Add(Me.cmdDevolucionAProveedor)
        Me.Panel6.Controls.Add(Me.cmdMovimientos)
        Me.Panel6.Controls.Add(Me.cmdHistorico)
        Me.Panel6.Controls.Add(Me.cmdPedidos)
        Me.Panel6.Controls.Add(Me.cmdEntrada)
        Me.Panel6.Controls.Add(Me.cmdRegularizacion)
        Me.Panel6.Controls.Add(Me.cmdInventario)
        Me.Panel6.Location = New System.Drawing.Point(8548, 8552)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(8556, 8560)
        Me.Panel6.TabIndex = 8564
        '
        'cmdHistoricoOT
        '
        Me.cmdHistoricoOT.BackColor = System.Drawing.Color.White
        Me.cmdHistoricoOT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdHistoricoOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHistoricoOT.Font = New System.Drawing.Font("Tahoma", 8572)
        Me.cmdHistoricoOT.Image = CType(resources.GetObject("cmdHistoricoOT.Image"), System.Drawing.Image)
        Me.cmdHistoricoOT.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdHistoricoOT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdHistoricoOT.Location = New System.Drawing.Point(8584, 8588)
        Me.cmdHistoricoOT.Name = "cmdHistoricoOT"
        Me.cmdHistoricoOT.Size = New System.Drawing.Size(8592, 8596)
        Me.cmdHistoricoOT.TabIndex = 8600
        Me.cmdHistoricoOT.Text = "Historico Ordenes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trabajo"
        Me.cmdHistoricoOT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdHistoricoOT.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdHistoricoOT.UseVisualStyleBackColor = True
        Me.cmdHistoricoOT.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 8624)
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(8636, 8640)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(8644, 8648)
        Me.Button11.TabIndex = 8652
        Me.Button11.Text = "Otros Gastos"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.Button11.UseVisualStyleBackColor = True
        '
        'cmdDevolucionAProveedor
        '
        Me.cmdDevolucionAProveedor.BackColor = System.Drawing.Color.White
        Me.cmdDevolucionAProveedor.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevolucionAProveedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevolucionAProveedor.Font = New System.Drawing.Font("Tahoma", 8672, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevolucionAProveedor.ForeColor = System.Drawing.Color.Black
        Me.cmdDevolucionAProveedor.Image = CType(resources.GetObject("cmdDevolucionAProveedor.Image"), System.Drawing.Image)
        Me.cmdDevolucionAProveedor.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdDevolucionAProveedor.Location = New System.Drawing.Point(8692, 8696)
        Me.cmdDevolucionAProveedor.Name = "cmdDevolucionAProveedor"
        Me.cmdDevolucionAProveedor.Size = New System.Drawing.Size(8700, 8704)
        Me.cmdDevolucionAProveedor.TabIndex = 8708
        Me.cmdDevolucionAProveedor.Text = "Devolucion a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proveedor"
        Me.cmdDevolucionAProveedor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDevolucionAProveedor.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdDevolucionAProveedor.UseVisualStyleBackColor = True
        '
        'cmdMovimientos
        '
        Me.cmdMovimientos.BackColor = System.Drawing.Color.White
        Me.cmdMovimientos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdMovimientos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMovimientos.Font = New System.Drawing.Font("Tahoma", 8728, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMovimientos.ForeColor = System.Drawing.Color.Black
        Me.cmdMovimientos.Image = CType(resources.GetObject("cmdMovimientos.Image"), System.Drawing.Image)
        Me.cmdMovimientos.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdMovimientos.Location = New System.Drawing.Point(8748, 8752)
        Me.cmdMovimientos.Name = "cmdMovimientos"
        Me.cmdMovimientos.Size = New System.Drawing.Size(8756, 8760)
        Me.cmdMovimientos.TabIndex = 8764
        Me.cmdMovimientos.Text = "Movimientos de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stock"
        Me.cmdMovimientos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdMovimientos.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdMovimientos.UseVisualStyleBackColor = True
        '
        'cmdHistorico
        '
        Me.cmdHistorico.BackColor = System.Drawing.Color.White
        Me.cmdHistorico.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdHistorico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHistorico.Font = New System.Drawing.Font("Tahoma", 8784, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHistorico.Image = CType(resources.GetObject("cmdHistorico.Image"), System.Drawing.Image)
        Me.cmdHistorico.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdHistorico.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdHistorico.Location = New System.Drawing.Point(8808, 8812)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.Size = New System.Drawing.Size(8816, 8820)
        Me.cmdHistorico.TabIndex = 8824
        Me.cmdHistorico.Text = "Historico"
        Me.cmdHistorico.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdHistorico.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdHistorico.UseVisualStyleBackColor = True
        '
        'cmdPedidos
        '
        Me.cmdPedidos.BackColor = System.Drawing.Color.White
        Me.cmdPedidos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdPedidos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPedidos.Font = New System.Drawing.Font("Tahoma", 8844, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPedidos.ForeColor = System.Drawing.Color.Black
        Me.cmdPedidos.Image = CType(resources.GetObject("cmdPedidos.Image"), System.Drawing.Image)
        Me.cmdPedidos.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdPedidos.Location = New System.Drawing.Point(8864, 8868)
        Me.cmdPedidos.Name = "cmdPedidos"
        Me.cmdPedidos.Size = New System.Drawing.Size(8872, 8876)
        Me.cmdPedidos.TabIndex = 8880
        Me.cmdPedidos.Text = "Pedido"
        Me.cmdPedidos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPedidos.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdPedidos.UseVisualStyleBackColor = True
        '
        'cmdEntrada
        '
        Me.cmdEntrada.BackColor = System.Drawing.Color.White
        Me.cmdEntrada.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdEntrada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEntrada.Font = New System.Drawing.Font("Tahoma", 8900, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEntrada.ForeColor = System.Drawing.Color.Black
        Me.cmdEntrada.Image = CType(resources.GetObject("cmdEntrada.Image"), System.Drawing.Image)
        Me.cmdEntrada.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdEntrada.Location = New System.Drawing.Point(8920, 8924)
        Me.cmdEntrada.Name = "cmdEntrada"
        Me.cmdEntrada.Size = New System.Drawing.Size(8928, 8932)
        Me.cmdEntrada.TabIndex = 8936
        Me.cmdEntrada.Text = "Entrada"
        Me.cmdEntrada.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdEntrada.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdEntrada.UseVisualStyleBackColor = True
        '
        'cmdRegularizacion
        '
        Me.cmdRegularizacion.BackColor = System.Drawing.Color.White
        Me.cmdRegularizacion.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdRegularizacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRegularizacion.Font = New System.Drawing.Font("Tahoma", 8956, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegularizacion.ForeColor = System.Drawing.Color.Black
        Me.cmdRegularizacion.Image = CType(resources.GetObject("cmdRegularizacion.Image"), System.Drawing.Image)
        Me.cmdRegularizacion.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdRegularizacion.Location = New System.Drawing.Point(8976, 8980)
        Me.cmdRegularizacion.Name = "cmdRegularizacion"
        Me.cmdRegularizacion.Size = New System.Drawing.Size(8984, 8988)
        Me.cmdRegularizacion.TabIndex = 8992
        Me.cmdRegularizacion.Text = "Regularización"
        Me.cmdRegularizacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdRegularizacion.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdRegularizacion.UseVisualStyleBackColor = True
        '
        'cmdInventario
        '
        Me.cmdInventario.BackColor = System.Drawing.Color.White
        Me.cmdInventario.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdInventario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInventario.Font = New System.Drawing.Font("Tahoma", 9012, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInventario.ForeColor = System.Drawing.Color.Black
        Me.cmdInventario.Image = CType(resources.GetObject("cmdInventario.Image"), System.Drawing.Image)
        Me.cmdInventario.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdInventario.Location = New System.Drawing.Point(9032, 9036)
        Me.cmdInventario.Name = "cmdInventario"
        Me.cmdInventario.Size = New System.Drawing.Size(9040, 9044)
        Me.cmdInventario.TabIndex = 9048
        Me.cmdInventario.Text = "Inventario"
        Me.cmdInventario.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdInventario.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cmdInventario.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9068, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button15.Location = New System.Drawing.Point(9088, 9092)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(9096, 9100)
        Me.Button15.TabIndex = 9104
        Me.Button15.Text = "Empresa"
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button15.UseVisualStyleBackColor = True
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9116.0!, 9120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(9128, 9132)
        Me.Controls.Add(Me.frFacturacion)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(9136, 9140)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestión  de Stock Norvalia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.frFacturacion.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelGrati.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frEntrada.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
