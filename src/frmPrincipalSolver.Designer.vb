<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipalSolver
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipalSolver))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.fr_SeparacionH3 = New System.Windows.Forms.Panel()
        Me.fr_SeparacionH2 = New System.Windows.Forms.Panel()
        Me.cmdDevVentas = New System.Windows.Forms.Button()
        Me.fr_SeparacionV = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_Telefonos = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bandera = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.frEntrada.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Bandera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel3.Controls.Add(Me.fr_SeparacionH3)
        Me.Panel3.Controls.Add(Me.fr_SeparacionH2)
        Me.Panel3.Controls.Add(Me.cmdDevVentas)
        Me.Panel3.Controls.Add(Me.fr_SeparacionV)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Location = New System.Drawing.Point(0, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1024, 645)
        Me.Panel3.TabIndex = 0
        '
        'fr_SeparacionH3
        '
        Me.fr_SeparacionH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.fr_SeparacionH3.Location = New System.Drawing.Point(20, 580)
        Me.fr_SeparacionH3.Name = "fr_SeparacionH3"
        Me.fr_SeparacionH3.Size = New System.Drawing.Size(984, 2)
        Me.fr_SeparacionH3.TabIndex = 6
        '
        'fr_SeparacionH2
        '
        Me.fr_SeparacionH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.fr_SeparacionH2.Location = New System.Drawing.Point(20, 120)
        Me.fr_SeparacionH2.Name = "fr_SeparacionH2"
        Me.fr_SeparacionH2.Size = New System.Drawing.Size(984, 2)
        Me.fr_SeparacionH2.TabIndex = 5
        '
        'cmdDevVentas
        '
        Me.cmdDevVentas.BackColor = System.Drawing.Color.White
        Me.cmdDevVentas.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevVentas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevVentas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevVentas.ForeColor = System.Drawing.Color.Black
        Me.cmdDevVentas.Image = CType(resources.GetObject("cmdDevVentas.Image"), System.Drawing.Image)
        Me.cmdDevVentas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDevVentas.Location = New System.Drawing.Point(20, 590)
        Me.cmdDevVentas.Name = "cmdDevVentas"
        Me.cmdDevVentas.Size = New System.Drawing.Size(200, 45)
        Me.cmdDevVentas.TabIndex = 4
        Me.cmdDevVentas.Text = ""
        Me.cmdDevVentas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDevVentas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDevVentas.UseVisualStyleBackColor = False
        Me.cmdDevVentas.Visible = False
        '
        'fr_SeparacionV
        '
        Me.fr_SeparacionV.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.fr_SeparacionV.Location = New System.Drawing.Point(300, 130)
        Me.fr_SeparacionV.Name = "fr_SeparacionV"
        Me.fr_SeparacionV.Size = New System.Drawing.Size(2, 440)
        Me.fr_SeparacionV.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Location = New System.Drawing.Point(20, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(984, 100)
        Me.Panel2.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.picLogo)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.lbl_Telefonos)
        Me.Panel5.Location = New System.Drawing.Point(10, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(964, 90)
        Me.Panel5.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(650, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picLogo.Location = New System.Drawing.Point(5, 5)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(200, 80)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 3
        Me.picLogo.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(650, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 20)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(650, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Telefonos
        '
        Me.lbl_Telefonos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lbl_Telefonos.ForeColor = System.Drawing.Color.Black
        Me.lbl_Telefonos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Telefonos.Location = New System.Drawing.Point(650, 65)
        Me.lbl_Telefonos.Name = "lbl_Telefonos"
        Me.lbl_Telefonos.Size = New System.Drawing.Size(300, 20)
        Me.lbl_Telefonos.TabIndex = 0
        Me.lbl_Telefonos.Text = ""
        Me.lbl_Telefonos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.frEntrada)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(310, 130)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(694, 440)
        Me.Panel4.TabIndex = 1
        '
        'frEntrada
        '
        Me.frEntrada.Controls.Add(Me.Label11)
        Me.frEntrada.Controls.Add(Me.Button9)
        Me.frEntrada.Controls.Add(Me.Button10)
        Me.frEntrada.Location = New System.Drawing.Point(10, 40)
        Me.frEntrada.Name = "frEntrada"
        Me.frEntrada.Size = New System.Drawing.Size(674, 390)
        Me.frEntrada.TabIndex = 2
        Me.frEntrada.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(654, 25)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(20, 50)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(300, 60)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = ""
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(340, 50)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(300, 60)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = ""
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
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
        Me.Panel6.Location = New System.Drawing.Point(10, 40)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(674, 390)
        Me.Panel6.TabIndex = 1
        '
        'cmdHistoricoOT
        '
        Me.cmdHistoricoOT.BackColor = System.Drawing.Color.White
        Me.cmdHistoricoOT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdHistoricoOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHistoricoOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.cmdHistoricoOT.Image = CType(resources.GetObject("cmdHistoricoOT.Image"), System.Drawing.Image)
        Me.cmdHistoricoOT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdHistoricoOT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdHistoricoOT.Location = New System.Drawing.Point(20, 290)
        Me.cmdHistoricoOT.Name = "cmdHistoricoOT"
        Me.cmdHistoricoOT.Size = New System.Drawing.Size(300, 60)
        Me.cmdHistoricoOT.TabIndex = 8
        Me.cmdHistoricoOT.Text = ""
        Me.cmdHistoricoOT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdHistoricoOT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdHistoricoOT.UseVisualStyleBackColor = False
        Me.cmdHistoricoOT.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(340, 220)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(300, 60)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = ""
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button11.UseVisualStyleBackColor = False
        '
        'cmdDevolucionAProveedor
        '
        Me.cmdDevolucionAProveedor.BackColor = System.Drawing.Color.White
        Me.cmdDevolucionAProveedor.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdDevolucionAProveedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDevolucionAProveedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDevolucionAProveedor.ForeColor = System.Drawing.Color.Black
        Me.cmdDevolucionAProveedor.Image = CType(resources.GetObject("cmdDevolucionAProveedor.Image"), System.Drawing.Image)
        Me.cmdDevolucionAProveedor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDevolucionAProveedor.Location = New System.Drawing.Point(20, 150)
        Me.cmdDevolucionAProveedor.Name = "cmdDevolucionAProveedor"
        Me.cmdDevolucionAProveedor.Size = New System.Drawing.Size(300, 60)
        Me.cmdDevolucionAProveedor.TabIndex = 6
        Me.cmdDevolucionAProveedor.Text = ""
        Me.cmdDevolucionAProveedor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDevolucionAProveedor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDevolucionAProveedor.UseVisualStyleBackColor = False
        '
        'cmdMovimientos
        '
        Me.cmdMovimientos.BackColor = System.Drawing.Color.White
        Me.cmdMovimientos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdMovimientos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMovimientos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMovimientos.ForeColor = System.Drawing.Color.Black
        Me.cmdMovimientos.Image = CType(resources.GetObject("cmdMovimientos.Image"), System.Drawing.Image)
        Me.cmdMovimientos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMovimientos.Location = New System.Drawing.Point(340, 80)
        Me.cmdMovimientos.Name = "cmdMovimientos"
        Me.cmdMovimientos.Size = New System.Drawing.Size(300, 60)
        Me.cmdMovimientos.TabIndex = 5
        Me.cmdMovimientos.Text = ""
        Me.cmdMovimientos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdMovimientos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdMovimientos.UseVisualStyleBackColor = False
        '
        'cmdHistorico
        '
        Me.cmdHistorico.BackColor = System.Drawing.Color.White
        Me.cmdHistorico.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdHistorico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHistorico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHistorico.Image = CType(resources.GetObject("cmdHistorico.Image"), System.Drawing.Image)
        Me.cmdHistorico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdHistorico.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdHistorico.Location = New System.Drawing.Point(20, 80)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.Size = New System.Drawing.Size(300, 60)
        Me.cmdHistorico.TabIndex = 4
        Me.cmdHistorico.Text = ""
        Me.cmdHistorico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdHistorico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdHistorico.UseVisualStyleBackColor = False
        '
        'cmdPedidos
        '
        Me.cmdPedidos.BackColor = System.Drawing.Color.White
        Me.cmdPedidos.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdPedidos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPedidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPedidos.ForeColor = System.Drawing.Color.Black
        Me.cmdPedidos.Image = CType(resources.GetObject("cmdPedidos.Image"), System.Drawing.Image)
        Me.cmdPedidos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPedidos.Location = New System.Drawing.Point(340, 10)
        Me.cmdPedidos.Name = "cmdPedidos"
        Me.cmdPedidos.Size = New System.Drawing.Size(300, 60)
        Me.cmdPedidos.TabIndex = 3
        Me.cmdPedidos.Text = ""
        Me.cmdPedidos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPedidos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdPedidos.UseVisualStyleBackColor = False
        '
        'cmdEntrada
        '
        Me.cmdEntrada.BackColor = System.Drawing.Color.White
        Me.cmdEntrada.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdEntrada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEntrada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEntrada.ForeColor = System.Drawing.Color.Black
        Me.cmdEntrada.Image = CType(resources.GetObject("cmdEntrada.Image"), System.Drawing.Image)
        Me.cmdEntrada.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEntrada.Location = New System.Drawing.Point(20, 10)
        Me.cmdEntrada.Name = "cmdEntrada"
        Me.cmdEntrada.Size = New System.Drawing.Size(300, 60)
        Me.cmdEntrada.TabIndex = 2
        Me.cmdEntrada.Text = ""
        Me.cmdEntrada.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEntrada.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdEntrada.UseVisualStyleBackColor = False
        '
        'cmdRegularizacion
        '
        Me.cmdRegularizacion.BackColor = System.Drawing.Color.White
        Me.cmdRegularizacion.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdRegularizacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRegularizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegularizacion.ForeColor = System.Drawing.Color.Black
        Me.cmdRegularizacion.Image = CType(resources.GetObject("cmdRegularizacion.Image"), System.Drawing.Image)
        Me.cmdRegularizacion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRegularizacion.Location = New System.Drawing.Point(340, 150)
        Me.cmdRegularizacion.Name = "cmdRegularizacion"
        Me.cmdRegularizacion.Size = New System.Drawing.Size(300, 60)
        Me.cmdRegularizacion.TabIndex = 1
        Me.cmdRegularizacion.Text = ""
        Me.cmdRegularizacion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRegularizacion.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdRegularizacion.UseVisualStyleBackColor = False
        '
        'cmdInventario
        '
        Me.cmdInventario.BackColor = System.Drawing.Color.White
        Me.cmdInventario.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cmdInventario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInventario.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInventario.ForeColor = System.Drawing.Color.Black
        Me.cmdInventario.Image = CType(resources.GetObject("cmdInventario.Image"), System.Drawing.Image)
        Me.cmdInventario.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdInventario.Location = New System.Drawing.Point(20, 220)
        Me.cmdInventario.Name = "cmdInventario"
        Me.cmdInventario.Size = New System.Drawing.Size(300, 60)
        Me.cmdInventario.TabIndex = 0
        Me.cmdInventario.Text = ""
        Me.cmdInventario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdInventario.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdInventario.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(10, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(674, 30)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(824, 590)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(180, 45)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = ""
        Me.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(4, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Bandera)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 700)
        Me.Panel1.TabIndex = 0
        '
        'Bandera
        '
        Me.Bandera.Image = CType(resources.GetObject("Bandera.Image"), System.Drawing.Image)
        Me.Bandera.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Bandera.Location = New System.Drawing.Point(12, 10)
        Me.Bandera.Name = "Bandera"
        Me.Bandera.Size = New System.Drawing.Size(40, 35)
        Me.Bandera.TabIndex = 1
        Me.Bandera.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(60, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 31)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = ""
        '
        'frmPrincipalSolver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1040, 739)
        Me.Name = "frmPrincipalSolver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.frEntrada.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Bandera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents fr_SeparacionH3 As System.Windows.Forms.Panel
    Friend WithEvents fr_SeparacionH2 As System.Windows.Forms.Panel
    Friend WithEvents fr_SeparacionV As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Telefonos As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bandera As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents frEntrada As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmdDevolucionAProveedor As System.Windows.Forms.Button
    Friend WithEvents cmdDevVentas As System.Windows.Forms.Button
    Friend WithEvents cmdMovimientos As System.Windows.Forms.Button
    Friend WithEvents cmdHistorico As System.Windows.Forms.Button
    Friend WithEvents cmdPedidos As System.Windows.Forms.Button
    Friend WithEvents cmdEntrada As System.Windows.Forms.Button
    Friend WithEvents cmdRegularizacion As System.Windows.Forms.Button
    Friend WithEvents cmdInventario As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdHistoricoOT As System.Windows.Forms.Button
End Class
