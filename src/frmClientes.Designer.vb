Partial Class frmClientes
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtIDCliente = New System.Windows.Forms.TextBox
        Me.txtConsumoAProximado = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCredito = New System.Windows.Forms.TextBox
        Me.txtNombreCliente = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRFC = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtTipoCliente = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtFolioFianza = New System.Windows.Forms.TextBox
        Me.txtMontoFianza = New System.Windows.Forms.TextBox
        Me.dtFechaVencimientofianza = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAutoconsumo = New System.Windows.Forms.TextBox
        Me.txtCondiciones = New System.Windows.Forms.TextBox
        Me.txtEstatus = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtDescGasolina = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtMargenFijo = New System.Windows.Forms.TextBox
        Me.txtVariableCalidad = New System.Windows.Forms.TextBox
        Me.txtMargenComercial = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtSIIC = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtDescProducto = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtSucursal = New System.Windows.Forms.TextBox
        Me.cmdAgregarsucursal = New System.Windows.Forms.Button
        Me.dgSucursales = New System.Windows.Forms.DataGridView
        Me.chkManiobraFijo = New System.Windows.Forms.CheckBox
        Me.chkFleteFijo = New System.Windows.Forms.CheckBox
        Me.txtManiobras = New System.Windows.Forms.TextBox
        Me.txtFlete = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtNombrefiscal = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDireccion = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtInterior = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtExterior = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtEntreCalle = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtYCalle = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtColonia = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtCodigoPostal = New System.Windows.Forms.TextBox
        Me.txtCiudad = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtBanco = New System.Windows.Forms.TextBox
        Me.txtFormaPago = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtCuentaPago = New System.Windows.Forms.TextBox
        Me.txtNoCuenta = New System.Windows.Forms.TextBox
        Me.txtCLABE = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtVendedor = New System.Windows.Forms.TextBox
        Me.txtZonaCobranza = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtContacto = New System.Windows.Forms.TextBox
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtEESS = New System.Windows.Forms.TextBox
        Me.chkManiobraAparte = New System.Windows.Forms.CheckBox
        Me.chkGalones = New System.Windows.Forms.CheckBox
        Me.chkAviso = New System.Windows.Forms.CheckBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtDescFlete = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTelefono = New System.Windows.Forms.TextBox
        Me.lblEstatusActivo = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtCreditoSucursal = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.chkPremium = New System.Windows.Forms.CheckBox
        Me.chkMagna = New System.Windows.Forms.CheckBox
        Me.chkDiesel = New System.Windows.Forms.CheckBox
        Me.chkMarino = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.txtFilial = New System.Windows.Forms.TextBox
        Me.txtComision = New System.Windows.Forms.TextBox
        Me.txtCentrifugo = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtUsuarioWEB = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.txtContraseñaWEB = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CargaClientes = New System.ComponentModel.BackgroundWorker
        Me.ToolDescripcion = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgSucursales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1047, 625)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(4, 4)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.BarraMenu.Size = New System.Drawing.Size(1039, 64)
        Me.BarraMenu.TabIndex = 1012
        Me.BarraMenu.Titulo = "App Name"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.TabControl1.Location = New System.Drawing.Point(4, 75)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1039, 546)
        Me.TabControl1.TabIndex = 1015
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1031, 518)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "DATOS GENERALES"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label49, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.txtIDCliente, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.txtConsumoAProximado, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCredito, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtNombreCliente, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtRFC, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtTipoCliente, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label45, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label46, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label47, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label48, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtFolioFianza, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtMontoFianza, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.dtFechaVencimientofianza, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtAutoconsumo, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtCondiciones, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEstatus, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label50, 2, 8)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1015, 376)
        Me.TableLayoutPanel3.TabIndex = 1015
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.Location = New System.Drawing.Point(5, 343)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(245, 20)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "Fecha Vencimiento de la Fianza:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(245, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Cliente(F4):"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIDCliente
        '
        Me.txtIDCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDCliente.Enabled = False
        Me.txtIDCliente.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDCliente.Location = New System.Drawing.Point(256, 40)
        Me.txtIDCliente.Margin = New System.Windows.Forms.Padding(1)
        Me.txtIDCliente.MaxLength = 50
        Me.txtIDCliente.Name = "txtIDCliente"
        Me.txtIDCliente.Size = New System.Drawing.Size(249, 23)
        Me.txtIDCliente.TabIndex = 1
        '
        'txtConsumoAProximado
        '
        Me.txtConsumoAProximado.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtConsumoAProximado.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtConsumoAProximado.Location = New System.Drawing.Point(256, 224)
        Me.txtConsumoAProximado.Margin = New System.Windows.Forms.Padding(1)
        Me.txtConsumoAProximado.MaxLength = 8
        Me.txtConsumoAProximado.Name = "txtConsumoAProximado"
        Me.txtConsumoAProximado.Size = New System.Drawing.Size(249, 23)
        Me.txtConsumoAProximado.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(5, 226)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(245, 20)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "Litros Consumo Aprox por Mes:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(245, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Credito Autorizado a Razón Social:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCredito
        '
        Me.txtCredito.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredito.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCredito.Location = New System.Drawing.Point(256, 186)
        Me.txtCredito.Margin = New System.Windows.Forms.Padding(1)
        Me.txtCredito.MaxLength = 10
        Me.txtCredito.Name = "txtCredito"
        Me.txtCredito.Size = New System.Drawing.Size(249, 23)
        Me.txtCredito.TabIndex = 4
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtNombreCliente, 3)
        Me.txtNombreCliente.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreCliente.Location = New System.Drawing.Point(256, 116)
        Me.txtNombreCliente.Margin = New System.Windows.Forms.Padding(1)
        Me.txtNombreCliente.MaxLength = 100
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New System.Drawing.Size(756, 23)
        Me.txtNombreCliente.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Nombre:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(245, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "RFC:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRFC
        '
        Me.txtRFC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRFC.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtRFC.Location = New System.Drawing.Point(256, 78)
        Me.txtRFC.Margin = New System.Windows.Forms.Padding(1)
        Me.txtRFC.MaxLength = 13
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.Size = New System.Drawing.Size(249, 23)
        Me.txtRFC.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(511, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(245, 20)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "Tipo Cliente (F1):"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTipoCliente
        '
        Me.txtTipoCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTipoCliente.Enabled = False
        Me.txtTipoCliente.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtTipoCliente.Location = New System.Drawing.Point(762, 78)
        Me.txtTipoCliente.Margin = New System.Windows.Forms.Padding(1)
        Me.txtTipoCliente.MaxLength = 8
        Me.txtTipoCliente.Name = "txtTipoCliente"
        Me.txtTipoCliente.Size = New System.Drawing.Size(250, 23)
        Me.txtTipoCliente.TabIndex = 8
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label45, 4)
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(5, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(1005, 30)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "INFORMACIÓN DEL CLIENTE"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label46, 4)
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 148)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(1005, 30)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "CONDICIONES DE CREDITO"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(5, 264)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(245, 20)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Folio de Fianza:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Location = New System.Drawing.Point(5, 302)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(245, 20)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Monto de Fianza:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFolioFianza
        '
        Me.txtFolioFianza.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFolioFianza.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtFolioFianza.Location = New System.Drawing.Point(256, 262)
        Me.txtFolioFianza.Margin = New System.Windows.Forms.Padding(1)
        Me.txtFolioFianza.MaxLength = 25
        Me.txtFolioFianza.Name = "txtFolioFianza"
        Me.txtFolioFianza.Size = New System.Drawing.Size(249, 23)
        Me.txtFolioFianza.TabIndex = 17
        '
        'txtMontoFianza
        '
        Me.txtMontoFianza.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMontoFianza.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtMontoFianza.Location = New System.Drawing.Point(256, 300)
        Me.txtMontoFianza.Margin = New System.Windows.Forms.Padding(1)
        Me.txtMontoFianza.MaxLength = 9
        Me.txtMontoFianza.Name = "txtMontoFianza"
        Me.txtMontoFianza.Size = New System.Drawing.Size(249, 23)
        Me.txtMontoFianza.TabIndex = 18
        '
        'dtFechaVencimientofianza
        '
        Me.dtFechaVencimientofianza.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtFechaVencimientofianza.CustomFormat = "dd/MM/yyyy"
        Me.dtFechaVencimientofianza.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFechaVencimientofianza.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtFechaVencimientofianza.Location = New System.Drawing.Point(258, 340)
        Me.dtFechaVencimientofianza.Name = "dtFechaVencimientofianza"
        Me.dtFechaVencimientofianza.Size = New System.Drawing.Size(245, 26)
        Me.dtFechaVencimientofianza.TabIndex = 19
        Me.dtFechaVencimientofianza.Value = New Date(2014, 6, 4, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(511, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(245, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Auto Con(F7):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(511, 226)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(245, 20)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Cond Cred(F6):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(511, 188)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(245, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Estatus(F5):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAutoconsumo
        '
        Me.txtAutoconsumo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAutoconsumo.Enabled = False
        Me.txtAutoconsumo.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtAutoconsumo.Location = New System.Drawing.Point(762, 262)
        Me.txtAutoconsumo.Margin = New System.Windows.Forms.Padding(1)
        Me.txtAutoconsumo.MaxLength = 50
        Me.txtAutoconsumo.Name = "txtAutoconsumo"
        Me.txtAutoconsumo.Size = New System.Drawing.Size(250, 23)
        Me.txtAutoconsumo.TabIndex = 9
        '
        'txtCondiciones
        '
        Me.txtCondiciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCondiciones.Enabled = False
        Me.txtCondiciones.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCondiciones.Location = New System.Drawing.Point(762, 224)
        Me.txtCondiciones.Margin = New System.Windows.Forms.Padding(1)
        Me.txtCondiciones.MaxLength = 50
        Me.txtCondiciones.Name = "txtCondiciones"
        Me.txtCondiciones.Size = New System.Drawing.Size(250, 23)
        Me.txtCondiciones.TabIndex = 7
        '
        'txtEstatus
        '
        Me.txtEstatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEstatus.Enabled = False
        Me.txtEstatus.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtEstatus.Location = New System.Drawing.Point(762, 186)
        Me.txtEstatus.Margin = New System.Windows.Forms.Padding(1)
        Me.txtEstatus.MaxLength = 50
        Me.txtEstatus.Name = "txtEstatus"
        Me.txtEstatus.Size = New System.Drawing.Size(250, 23)
        Me.txtEstatus.TabIndex = 5
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label50, 2)
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Location = New System.Drawing.Point(511, 294)
        Me.Label50.Name = "Label50"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label50, 2)
        Me.Label50.Size = New System.Drawing.Size(499, 80)
        Me.Label50.TabIndex = 21
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1031, 518)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SUCURSALES"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.66023!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.660084!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.66116!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.00427!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0057!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.00285!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0057!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 0, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDescGasolina, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMargenFijo, 1, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.txtVariableCalidad, 1, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMargenComercial, 1, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label43, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label42, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSIIC, 6, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label41, 5, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDescProducto, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSucursal, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdAgregarsucursal, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.dgSucursales, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.chkManiobraFijo, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.chkFleteFijo, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.txtManiobras, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFlete, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label33, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtNombrefiscal, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDireccion, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label30, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txtInterior, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txtExterior, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txtEntreCalle, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txtYCalle, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.txtColonia, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCodigoPostal, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCiudad, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label34, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.txtBanco, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFormaPago, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCuentaPago, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.txtNoCuenta, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCLABE, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label35, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label36, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label37, 5, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 5, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.txtVendedor, 6, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.txtZonaCobranza, 6, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 5, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label27, 5, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.txtContacto, 6, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMail, 6, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label28, 5, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label38, 5, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label39, 5, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.txtEESS, 6, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.chkManiobraAparte, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.chkGalones, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.chkAviso, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label40, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDescFlete, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTelefono, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.lblEstatusActivo, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label44, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCreditoSucursal, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.chkPremium, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.chkMagna, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.chkDiesel, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.chkMarino, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 2, 15)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 16
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.252931!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.249805!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.235294!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1025, 512)
        Me.TableLayoutPanel2.TabIndex = 1014
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(5, 476)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(152, 34)
        Me.Label23.TabIndex = 89
        Me.Label23.Text = "($xM3) Margen Fijo:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescGasolina
        '
        Me.txtDescGasolina.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescGasolina.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescGasolina.Location = New System.Drawing.Point(165, 377)
        Me.txtDescGasolina.MaxLength = 6
        Me.txtDescGasolina.Name = "txtDescGasolina"
        Me.txtDescGasolina.Size = New System.Drawing.Size(51, 23)
        Me.txtDescGasolina.TabIndex = 87
        Me.ToolDescripcion.SetToolTip(Me.txtDescGasolina, "Porcentaje de Descuento ")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(5, 374)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 29)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "($xM3) Desc Gasolina:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMargenFijo
        '
        Me.txtMargenFijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMargenFijo.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtMargenFijo.Location = New System.Drawing.Point(165, 479)
        Me.txtMargenFijo.MaxLength = 6
        Me.txtMargenFijo.Name = "txtMargenFijo"
        Me.txtMargenFijo.Size = New System.Drawing.Size(51, 23)
        Me.txtMargenFijo.TabIndex = 84
        '
        'txtVariableCalidad
        '
        Me.txtVariableCalidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVariableCalidad.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtVariableCalidad.Location = New System.Drawing.Point(165, 443)
        Me.txtVariableCalidad.MaxLength = 6
        Me.txtVariableCalidad.Name = "txtVariableCalidad"
        Me.txtVariableCalidad.Size = New System.Drawing.Size(51, 23)
        Me.txtVariableCalidad.TabIndex = 83
        '
        'txtMargenComercial
        '
        Me.txtMargenComercial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMargenComercial.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtMargenComercial.Location = New System.Drawing.Point(165, 408)
        Me.txtMargenComercial.MaxLength = 6
        Me.txtMargenComercial.Name = "txtMargenComercial"
        Me.txtMargenComercial.Size = New System.Drawing.Size(51, 23)
        Me.txtMargenComercial.TabIndex = 82
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(5, 436)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(152, 38)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "(%xM3) Var Calidad:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(5, 405)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(152, 29)
        Me.Label42.TabIndex = 79
        Me.Label42.Text = "(%xM3) Margen Com:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSIIC
        '
        Me.txtSIIC.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtSIIC.Location = New System.Drawing.Point(821, 479)
        Me.txtSIIC.MaxLength = 20
        Me.txtSIIC.Name = "txtSIIC"
        Me.txtSIIC.Size = New System.Drawing.Size(185, 23)
        Me.txtSIIC.TabIndex = 78
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.Location = New System.Drawing.Point(719, 476)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(94, 34)
        Me.Label41.TabIndex = 77
        Me.Label41.Text = "SIIC:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDescProducto
        '
        Me.txtDescProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescProducto.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescProducto.Location = New System.Drawing.Point(165, 346)
        Me.txtDescProducto.MaxLength = 6
        Me.txtDescProducto.Name = "txtDescProducto"
        Me.txtDescProducto.Size = New System.Drawing.Size(51, 23)
        Me.txtDescProducto.TabIndex = 76
        Me.ToolDescripcion.SetToolTip(Me.txtDescProducto, "Porcentaje de Descuento ")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(5, 343)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(152, 29)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "($xM3) Desc Diesel:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSucursal
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtSucursal, 3)
        Me.txtSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSucursal.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtSucursal.Location = New System.Drawing.Point(516, 5)
        Me.txtSucursal.MaxLength = 300
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Size = New System.Drawing.Size(504, 23)
        Me.txtSucursal.TabIndex = 10
        '
        'cmdAgregarsucursal
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cmdAgregarsucursal, 3)
        Me.cmdAgregarsucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAgregarsucursal.Enabled = False
        Me.cmdAgregarsucursal.Location = New System.Drawing.Point(2, 2)
        Me.cmdAgregarsucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdAgregarsucursal.Name = "cmdAgregarsucursal"
        Me.cmdAgregarsucursal.Size = New System.Drawing.Size(356, 29)
        Me.cmdAgregarsucursal.TabIndex = 30
        Me.cmdAgregarsucursal.Text = "AGREGAR SUCURSAL"
        Me.cmdAgregarsucursal.UseVisualStyleBackColor = True
        '
        'dgSucursales
        '
        Me.dgSucursales.AllowUserToAddRows = False
        Me.dgSucursales.AllowUserToDeleteRows = False
        Me.dgSucursales.AllowUserToOrderColumns = True
        Me.dgSucursales.AllowUserToResizeColumns = False
        Me.dgSucursales.AllowUserToResizeRows = False
        Me.dgSucursales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.dgSucursales, 3)
        Me.dgSucursales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSucursales.Location = New System.Drawing.Point(2, 33)
        Me.dgSucursales.Margin = New System.Windows.Forms.Padding(0)
        Me.dgSucursales.MultiSelect = False
        Me.dgSucursales.Name = "dgSucursales"
        Me.dgSucursales.ReadOnly = True
        Me.dgSucursales.RowHeadersVisible = False
        Me.dgSucursales.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TableLayoutPanel2.SetRowSpan(Me.dgSucursales, 5)
        Me.dgSucursales.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSucursales.ShowCellErrors = False
        Me.dgSucursales.ShowCellToolTips = False
        Me.dgSucursales.ShowEditingIcon = False
        Me.dgSucursales.ShowRowErrors = False
        Me.dgSucursales.Size = New System.Drawing.Size(356, 153)
        Me.dgSucursales.TabIndex = 31
        '
        'chkManiobraFijo
        '
        Me.chkManiobraFijo.AutoSize = True
        Me.chkManiobraFijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkManiobraFijo.Enabled = False
        Me.chkManiobraFijo.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.chkManiobraFijo.Location = New System.Drawing.Point(8, 281)
        Me.chkManiobraFijo.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkManiobraFijo.Name = "chkManiobraFijo"
        Me.chkManiobraFijo.Size = New System.Drawing.Size(152, 29)
        Me.chkManiobraFijo.TabIndex = 55
        Me.chkManiobraFijo.Text = "Maniobra Fija"
        Me.ToolDescripcion.SetToolTip(Me.chkManiobraFijo, "La Maniobra es fija por factura!")
        Me.chkManiobraFijo.UseVisualStyleBackColor = True
        '
        'chkFleteFijo
        '
        Me.chkFleteFijo.AutoSize = True
        Me.chkFleteFijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkFleteFijo.Enabled = False
        Me.chkFleteFijo.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MensajeError.SetIconAlignment(Me.chkFleteFijo, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chkFleteFijo.Location = New System.Drawing.Point(8, 250)
        Me.chkFleteFijo.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkFleteFijo.Name = "chkFleteFijo"
        Me.chkFleteFijo.Size = New System.Drawing.Size(152, 29)
        Me.chkFleteFijo.TabIndex = 53
        Me.chkFleteFijo.Text = "Flete Fijo"
        Me.ToolDescripcion.SetToolTip(Me.chkFleteFijo, "El Flete es Fijo por factura!")
        Me.chkFleteFijo.UseVisualStyleBackColor = True
        '
        'txtManiobras
        '
        Me.txtManiobras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtManiobras.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtManiobras.Location = New System.Drawing.Point(165, 284)
        Me.txtManiobras.MaxLength = 9
        Me.txtManiobras.Name = "txtManiobras"
        Me.txtManiobras.Size = New System.Drawing.Size(51, 23)
        Me.txtManiobras.TabIndex = 32
        Me.ToolDescripcion.SetToolTip(Me.txtManiobras, "Valor de la maniobra, si no esta seleccionada Maniobra Fija se aplica factor por " & _
                "Litro!")
        '
        'txtFlete
        '
        Me.txtFlete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFlete.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtFlete.Location = New System.Drawing.Point(165, 253)
        Me.txtFlete.MaxLength = 9
        Me.txtFlete.Name = "txtFlete"
        Me.txtFlete.Size = New System.Drawing.Size(51, 23)
        Me.txtFlete.TabIndex = 31
        Me.ToolDescripcion.SetToolTip(Me.txtFlete, "Valor del flete, si no esta seleccionada Flete Fijo se aplica factor por Litro!")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label7, 3)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(2, 188)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(356, 29)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Factores Adicionales:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label33, 4)
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(360, 64)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(663, 29)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "DATOS FISCALES DEL AREA DEL CLIENTE"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(443, 99)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 20)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "R Social:"
        '
        'txtNombrefiscal
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtNombrefiscal, 3)
        Me.txtNombrefiscal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNombrefiscal.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombrefiscal.Location = New System.Drawing.Point(516, 98)
        Me.txtNombrefiscal.MaxLength = 80
        Me.txtNombrefiscal.Name = "txtNombrefiscal"
        Me.txtNombrefiscal.Size = New System.Drawing.Size(504, 23)
        Me.txtNombrefiscal.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(464, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 20)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Calle:"
        '
        'txtDireccion
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtDireccion, 3)
        Me.txtDireccion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDireccion.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtDireccion.Location = New System.Drawing.Point(516, 129)
        Me.txtDireccion.MaxLength = 80
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(504, 23)
        Me.txtDireccion.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(429, 161)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 20)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "No interior:"
        '
        'txtInterior
        '
        Me.txtInterior.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtInterior.Location = New System.Drawing.Point(516, 160)
        Me.txtInterior.MaxLength = 10
        Me.txtInterior.Name = "txtInterior"
        Me.txtInterior.Size = New System.Drawing.Size(96, 23)
        Me.txtInterior.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(733, 161)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 20)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "No exterior:"
        '
        'txtExterior
        '
        Me.txtExterior.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtExterior.Location = New System.Drawing.Point(821, 160)
        Me.txtExterior.MaxLength = 10
        Me.txtExterior.Name = "txtExterior"
        Me.txtExterior.Size = New System.Drawing.Size(96, 23)
        Me.txtExterior.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(427, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 20)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Entre Calle:"
        '
        'txtEntreCalle
        '
        Me.txtEntreCalle.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtEntreCalle.Location = New System.Drawing.Point(516, 191)
        Me.txtEntreCalle.MaxLength = 80
        Me.txtEntreCalle.Name = "txtEntreCalle"
        Me.txtEntreCalle.Size = New System.Drawing.Size(180, 23)
        Me.txtEntreCalle.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(757, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 20)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Y Calle:"
        '
        'txtYCalle
        '
        Me.txtYCalle.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtYCalle.Location = New System.Drawing.Point(821, 191)
        Me.txtYCalle.MaxLength = 80
        Me.txtYCalle.Name = "txtYCalle"
        Me.txtYCalle.Size = New System.Drawing.Size(185, 23)
        Me.txtYCalle.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(447, 223)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 20)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Colonia:"
        '
        'txtColonia
        '
        Me.txtColonia.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtColonia.Location = New System.Drawing.Point(516, 222)
        Me.txtColonia.MaxLength = 80
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(180, 23)
        Me.txtColonia.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(783, 223)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 20)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Cp:"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCodigoPostal.Location = New System.Drawing.Point(821, 222)
        Me.txtCodigoPostal.MaxLength = 50
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(144, 23)
        Me.txtCodigoPostal.TabIndex = 19
        '
        'txtCiudad
        '
        Me.txtCiudad.Enabled = False
        Me.txtCiudad.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCiudad.Location = New System.Drawing.Point(516, 253)
        Me.txtCiudad.MaxLength = 50
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(180, 23)
        Me.txtCiudad.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(428, 254)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 20)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Ciudad(F8):"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label34, 2)
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(363, 312)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(348, 29)
        Me.Label34.TabIndex = 64
        Me.Label34.Text = "COBRANZA Y METODOS PAGO"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(433, 347)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 20)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Banco(F9):"
        '
        'txtBanco
        '
        Me.txtBanco.Enabled = False
        Me.txtBanco.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtBanco.Location = New System.Drawing.Point(516, 346)
        Me.txtBanco.MaxLength = 50
        Me.txtBanco.Name = "txtBanco"
        Me.txtBanco.Size = New System.Drawing.Size(180, 23)
        Me.txtBanco.TabIndex = 22
        '
        'txtFormaPago
        '
        Me.txtFormaPago.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormaPago.Location = New System.Drawing.Point(516, 377)
        Me.txtFormaPago.MaxLength = 50
        Me.txtFormaPago.Name = "txtFormaPago"
        Me.txtFormaPago.Size = New System.Drawing.Size(180, 23)
        Me.txtFormaPago.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(419, 378)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(89, 20)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = "Forma Pago:"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(416, 409)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 20)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Cuenta Pago:"
        '
        'txtCuentaPago
        '
        Me.txtCuentaPago.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuentaPago.Location = New System.Drawing.Point(516, 408)
        Me.txtCuentaPago.MaxLength = 50
        Me.txtCuentaPago.Name = "txtCuentaPago"
        Me.txtCuentaPago.Size = New System.Drawing.Size(180, 23)
        Me.txtCuentaPago.TabIndex = 24
        '
        'txtNoCuenta
        '
        Me.txtNoCuenta.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtNoCuenta.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtNoCuenta.Location = New System.Drawing.Point(516, 443)
        Me.txtNoCuenta.MaxLength = 50
        Me.txtNoCuenta.Name = "txtNoCuenta"
        Me.txtNoCuenta.Size = New System.Drawing.Size(180, 23)
        Me.txtNoCuenta.TabIndex = 67
        '
        'txtCLABE
        '
        Me.txtCLABE.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCLABE.Location = New System.Drawing.Point(516, 479)
        Me.txtCLABE.MaxLength = 50
        Me.txtCLABE.Name = "txtCLABE"
        Me.txtCLABE.Size = New System.Drawing.Size(180, 23)
        Me.txtCLABE.TabIndex = 68
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(363, 436)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(145, 38)
        Me.Label35.TabIndex = 65
        Me.Label35.Text = "No cuenta:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(363, 476)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(145, 34)
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "CLABE:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label37, 2)
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(719, 250)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(301, 29)
        Me.Label37.TabIndex = 69
        Me.Label37.Text = "OTROS DATOS"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(742, 285)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 20)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "VendF10):"
        '
        'txtVendedor
        '
        Me.txtVendedor.Enabled = False
        Me.txtVendedor.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtVendedor.Location = New System.Drawing.Point(821, 284)
        Me.txtVendedor.MaxLength = 50
        Me.txtVendedor.Name = "txtVendedor"
        Me.txtVendedor.Size = New System.Drawing.Size(185, 23)
        Me.txtVendedor.TabIndex = 25
        '
        'txtZonaCobranza
        '
        Me.txtZonaCobranza.Enabled = False
        Me.txtZonaCobranza.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtZonaCobranza.Location = New System.Drawing.Point(821, 315)
        Me.txtZonaCobranza.MaxLength = 50
        Me.txtZonaCobranza.Name = "txtZonaCobranza"
        Me.txtZonaCobranza.Size = New System.Drawing.Size(185, 23)
        Me.txtZonaCobranza.TabIndex = 26
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(734, 316)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 20)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Z Cob(F11):"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(745, 347)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 20)
        Me.Label27.TabIndex = 44
        Me.Label27.Text = "Contacto:"
        '
        'txtContacto
        '
        Me.txtContacto.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtContacto.Location = New System.Drawing.Point(821, 346)
        Me.txtContacto.MaxLength = 80
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Size = New System.Drawing.Size(185, 23)
        Me.txtContacto.TabIndex = 27
        '
        'txtMail
        '
        Me.txtMail.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtMail.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtMail.Location = New System.Drawing.Point(821, 377)
        Me.txtMail.MaxLength = 80
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(185, 23)
        Me.txtMail.TabIndex = 28
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(761, 378)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 20)
        Me.Label28.TabIndex = 45
        Me.Label28.Text = "@Mail:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label38, 2)
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(719, 405)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(301, 29)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "DATOS DISTRIBUIDOR"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.Location = New System.Drawing.Point(719, 436)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(94, 38)
        Me.Label39.TabIndex = 71
        Me.Label39.Text = "EESS:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEESS
        '
        Me.txtEESS.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtEESS.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtEESS.Location = New System.Drawing.Point(821, 443)
        Me.txtEESS.MaxLength = 20
        Me.txtEESS.Name = "txtEESS"
        Me.txtEESS.Size = New System.Drawing.Size(185, 23)
        Me.txtEESS.TabIndex = 73
        '
        'chkManiobraAparte
        '
        Me.chkManiobraAparte.AutoSize = True
        Me.chkManiobraAparte.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkManiobraAparte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkManiobraAparte.Enabled = False
        Me.chkManiobraAparte.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.chkManiobraAparte.Location = New System.Drawing.Point(221, 250)
        Me.chkManiobraAparte.Margin = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.chkManiobraAparte.Name = "chkManiobraAparte"
        Me.chkManiobraAparte.Size = New System.Drawing.Size(131, 29)
        Me.chkManiobraAparte.TabIndex = 59
        Me.chkManiobraAparte.Text = "Man Fact Aparte"
        Me.chkManiobraAparte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolDescripcion.SetToolTip(Me.chkManiobraAparte, "Facturar las Maniobras en Otra Factura")
        Me.chkManiobraAparte.UseVisualStyleBackColor = True
        '
        'chkGalones
        '
        Me.chkGalones.AutoSize = True
        Me.chkGalones.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGalones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkGalones.Enabled = False
        Me.chkGalones.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.chkGalones.Location = New System.Drawing.Point(221, 219)
        Me.chkGalones.Margin = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.chkGalones.Name = "chkGalones"
        Me.chkGalones.Size = New System.Drawing.Size(131, 29)
        Me.chkGalones.TabIndex = 58
        Me.chkGalones.Text = "Fact en Galones"
        Me.chkGalones.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolDescripcion.SetToolTip(Me.chkGalones, "Permiso para facturar Remisiones en Galones")
        Me.chkGalones.UseVisualStyleBackColor = True
        '
        'chkAviso
        '
        Me.chkAviso.AutoSize = True
        Me.chkAviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAviso.Enabled = False
        Me.chkAviso.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.chkAviso.Location = New System.Drawing.Point(8, 219)
        Me.chkAviso.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkAviso.Name = "chkAviso"
        Me.chkAviso.Size = New System.Drawing.Size(152, 29)
        Me.chkAviso.TabIndex = 57
        Me.chkAviso.Text = "Aviso Canc Fact"
        Me.ToolDescripcion.SetToolTip(Me.chkAviso, "Permiso mandar Aviso de Cancelacion de Facturas al Cliente")
        Me.chkAviso.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(5, 312)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 29)
        Me.Label40.TabIndex = 72
        Me.Label40.Text = "% Desc Flete:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescFlete
        '
        Me.txtDescFlete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescFlete.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescFlete.Location = New System.Drawing.Point(165, 315)
        Me.txtDescFlete.MaxLength = 6
        Me.txtDescFlete.Name = "txtDescFlete"
        Me.txtDescFlete.Size = New System.Drawing.Size(51, 23)
        Me.txtDescFlete.TabIndex = 74
        Me.ToolDescripcion.SetToolTip(Me.txtDescFlete, "Porcentaje de Descuento al Importe Flete")
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(441, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 20)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Telefono:"
        '
        'txtTelefono
        '
        Me.txtTelefono.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtTelefono.Location = New System.Drawing.Point(516, 284)
        Me.txtTelefono.MaxLength = 80
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(144, 23)
        Me.txtTelefono.TabIndex = 21
        '
        'lblEstatusActivo
        '
        Me.lblEstatusActivo.AutoSize = True
        Me.lblEstatusActivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstatusActivo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstatusActivo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEstatusActivo.Location = New System.Drawing.Point(224, 436)
        Me.lblEstatusActivo.Name = "lblEstatusActivo"
        Me.lblEstatusActivo.Size = New System.Drawing.Size(131, 38)
        Me.lblEstatusActivo.TabIndex = 85
        Me.lblEstatusActivo.Text = "ACTIVA"
        Me.lblEstatusActivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(388, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Sucursal Entrega:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label44, 2)
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(363, 33)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(348, 29)
        Me.Label44.TabIndex = 81
        Me.Label44.Text = "Credito Autorizado a Sucursal:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCreditoSucursal
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtCreditoSucursal, 2)
        Me.txtCreditoSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCreditoSucursal.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCreditoSucursal.Location = New System.Drawing.Point(719, 36)
        Me.txtCreditoSucursal.MaxLength = 10
        Me.txtCreditoSucursal.Name = "txtCreditoSucursal"
        Me.txtCreditoSucursal.Size = New System.Drawing.Size(301, 23)
        Me.txtCreditoSucursal.TabIndex = 88
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(224, 281)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(131, 29)
        Me.Label26.TabIndex = 90
        Me.Label26.Text = "Prod Autorizados"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPremium
        '
        Me.chkPremium.AutoSize = True
        Me.chkPremium.Enabled = False
        Me.chkPremium.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MensajeError.SetIconAlignment(Me.chkPremium, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chkPremium.Location = New System.Drawing.Point(227, 312)
        Me.chkPremium.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkPremium.Name = "chkPremium"
        Me.chkPremium.Size = New System.Drawing.Size(82, 24)
        Me.chkPremium.TabIndex = 91
        Me.chkPremium.Text = "Premium"
        Me.ToolDescripcion.SetToolTip(Me.chkPremium, "Premium Autorizado")
        Me.chkPremium.UseVisualStyleBackColor = True
        '
        'chkMagna
        '
        Me.chkMagna.AutoSize = True
        Me.chkMagna.Enabled = False
        Me.chkMagna.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MensajeError.SetIconAlignment(Me.chkMagna, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chkMagna.Location = New System.Drawing.Point(227, 343)
        Me.chkMagna.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkMagna.Name = "chkMagna"
        Me.chkMagna.Size = New System.Drawing.Size(69, 24)
        Me.chkMagna.TabIndex = 92
        Me.chkMagna.Text = "Magna"
        Me.ToolDescripcion.SetToolTip(Me.chkMagna, "Magna Autorizado")
        Me.chkMagna.UseVisualStyleBackColor = True
        '
        'chkDiesel
        '
        Me.chkDiesel.AutoSize = True
        Me.chkDiesel.Enabled = False
        Me.chkDiesel.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MensajeError.SetIconAlignment(Me.chkDiesel, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chkDiesel.Location = New System.Drawing.Point(227, 374)
        Me.chkDiesel.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkDiesel.Name = "chkDiesel"
        Me.chkDiesel.Size = New System.Drawing.Size(66, 24)
        Me.chkDiesel.TabIndex = 93
        Me.chkDiesel.Text = "Diesel"
        Me.ToolDescripcion.SetToolTip(Me.chkDiesel, "Diesel Autorizado")
        Me.chkDiesel.UseVisualStyleBackColor = True
        '
        'chkMarino
        '
        Me.chkMarino.AutoSize = True
        Me.chkMarino.Enabled = False
        Me.chkMarino.Font = New System.Drawing.Font("Arial Narrow", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MensajeError.SetIconAlignment(Me.chkMarino, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.chkMarino.Location = New System.Drawing.Point(227, 405)
        Me.chkMarino.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.chkMarino.Name = "chkMarino"
        Me.chkMarino.Size = New System.Drawing.Size(71, 24)
        Me.chkMarino.TabIndex = 94
        Me.chkMarino.Text = "Marino"
        Me.ToolDescripcion.SetToolTip(Me.chkMarino, "Marino Autorizado")
        Me.chkMarino.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtFilial, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtComision, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCentrifugo, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(224, 479)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(131, 28)
        Me.TableLayoutPanel5.TabIndex = 95
        '
        'txtFilial
        '
        Me.txtFilial.Enabled = False
        Me.txtFilial.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilial.Location = New System.Drawing.Point(68, 17)
        Me.txtFilial.MaxLength = 50
        Me.txtFilial.Name = "txtFilial"
        Me.txtFilial.Size = New System.Drawing.Size(60, 23)
        Me.txtFilial.TabIndex = 11
        Me.txtFilial.Visible = False
        '
        'txtComision
        '
        Me.txtComision.Enabled = False
        Me.txtComision.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtComision.Location = New System.Drawing.Point(3, 17)
        Me.txtComision.MaxLength = 9
        Me.txtComision.Name = "txtComision"
        Me.txtComision.Size = New System.Drawing.Size(59, 23)
        Me.txtComision.TabIndex = 30
        Me.ToolDescripcion.SetToolTip(Me.txtComision, "ND")
        Me.txtComision.Visible = False
        '
        'txtCentrifugo
        '
        Me.txtCentrifugo.Enabled = False
        Me.txtCentrifugo.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtCentrifugo.Location = New System.Drawing.Point(3, 3)
        Me.txtCentrifugo.MaxLength = 9
        Me.txtCentrifugo.Name = "txtCentrifugo"
        Me.txtCentrifugo.Size = New System.Drawing.Size(59, 23)
        Me.txtCentrifugo.TabIndex = 29
        Me.ToolDescripcion.SetToolTip(Me.txtCentrifugo, "ND")
        Me.txtCentrifugo.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1031, 518)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ACCESO WEB"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.79171!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.20829!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label52, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtUsuarioWEB, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label56, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtContraseñaWEB, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label58, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1018, 117)
        Me.TableLayoutPanel4.TabIndex = 1016
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(5, 43)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(467, 20)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Usuario:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUsuarioWEB
        '
        Me.txtUsuarioWEB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtUsuarioWEB.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtUsuarioWEB.Location = New System.Drawing.Point(478, 42)
        Me.txtUsuarioWEB.Margin = New System.Windows.Forms.Padding(1)
        Me.txtUsuarioWEB.MaxLength = 25
        Me.txtUsuarioWEB.Name = "txtUsuarioWEB"
        Me.txtUsuarioWEB.Size = New System.Drawing.Size(249, 23)
        Me.txtUsuarioWEB.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(5, 85)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(467, 20)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "Contraseña:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtContraseñaWEB
        '
        Me.txtContraseñaWEB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtContraseñaWEB.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtContraseñaWEB.Location = New System.Drawing.Point(478, 83)
        Me.txtContraseñaWEB.Margin = New System.Windows.Forms.Padding(1)
        Me.txtContraseñaWEB.MaxLength = 25
        Me.txtContraseñaWEB.Name = "txtContraseñaWEB"
        Me.txtContraseñaWEB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContraseñaWEB.Size = New System.Drawing.Size(249, 23)
        Me.txtContraseñaWEB.TabIndex = 2
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label58, 2)
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(1008, 30)
        Me.Label58.TabIndex = 13
        Me.Label58.Text = "CREDENCIALES DE ACCESO WEB"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'frmClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1047, 625)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmClientes"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgSucursales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
