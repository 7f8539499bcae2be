<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemision
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtTipoRemision = New System.Windows.Forms.TextBox()
        Me.lblF2 = New System.Windows.Forms.Label()
        Me.txtLitros = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCombustible = New System.Windows.Forms.TextBox()
        Me.lblF3 = New System.Windows.Forms.Label()
        Me.lblF1 = New System.Windows.Forms.Label()
        Me.lblMensajeRemision = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblF6 = New System.Windows.Forms.Label()
        Me.txtNombreOperador = New System.Windows.Forms.TextBox()
        Me.txtNombreVehiculo = New System.Windows.Forms.TextBox()
        Me.lblF7 = New System.Windows.Forms.Label()
        Me.lblKilometraje = New System.Windows.Forms.Label()
        Me.txtKm = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblF8 = New System.Windows.Forms.Label()
        Me.txtCliente = New System.Windows.Forms.TextBox()
        Me.txtTotalizador = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPosicionCarga = New System.Windows.Forms.TextBox()
        Me.lblF4 = New System.Windows.Forms.Label()
        Me.txtPrecio = New System.Windows.Forms.TextBox()
        Me.txtIEPS = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtFechaRemision = New System.Windows.Forms.DateTimePicker()
        Me.dtFechaEntrega = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblF5 = New System.Windows.Forms.Label()
        Me.txtTanqueDestino = New System.Windows.Forms.TextBox()
        Me.lblTAD = New System.Windows.Forms.Label()
        Me.txtTAD = New System.Windows.Forms.TextBox()
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.37725!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.62276!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(887, 501)
        Me.TableLayoutPanel2.TabIndex = 1007
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(3, 3)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.BarraMenu.Size = New System.Drawing.Size(881, 51)
        Me.BarraMenu.TabIndex = 1003
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Outset]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtTipoRemision, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLitros, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCombustible, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMensajeRemision, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtID, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF6, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreOperador, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreVehiculo, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF7, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKilometraje, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtKm, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF8, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCliente, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTotalizador, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPosicionCarga, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF4, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPrecio, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIEPS, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFechaRemision, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFechaEntrega, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblF5, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTanqueDestino, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTAD, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTAD, 2, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 13
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.689466!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692544!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(881, 438)
        Me.TableLayoutPanel1.TabIndex = 1001
        '
        'txtTipoRemision
        '
        Me.txtTipoRemision.Enabled = False
        Me.txtTipoRemision.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoRemision.Location = New System.Drawing.Point(620, 38)
        Me.txtTipoRemision.MaxLength = 250
        Me.txtTipoRemision.Name = "txtTipoRemision"
        Me.txtTipoRemision.Size = New System.Drawing.Size(207, 26)
        Me.txtTipoRemision.TabIndex = 2
        '
        'lblF2
        '
        Me.lblF2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF2.AutoSize = True
        Me.lblF2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2.Location = New System.Drawing.Point(462, 40)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(150, 20)
        Me.lblF2.TabIndex = 1008
        Me.lblF2.Text = "Tipo de Remisión (F2):"
        '
        'txtLitros
        '
        Me.txtLitros.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtLitros.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLitros.Location = New System.Drawing.Point(181, 104)
        Me.txtLitros.MaxLength = 9
        Me.txtLitros.Name = "txtLitros"
        Me.txtLitros.Size = New System.Drawing.Size(123, 26)
        Me.txtLitros.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(124, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 20)
        Me.Label3.TabIndex = 1007
        Me.Label3.Text = "Litros:"
        '
        'txtCombustible
        '
        Me.txtCombustible.Enabled = False
        Me.txtCombustible.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCombustible.Location = New System.Drawing.Point(181, 71)
        Me.txtCombustible.MaxLength = 50
        Me.txtCombustible.Name = "txtCombustible"
        Me.txtCombustible.Size = New System.Drawing.Size(222, 26)
        Me.txtCombustible.TabIndex = 3
        '
        'lblF3
        '
        Me.lblF3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF3.AutoSize = True
        Me.lblF3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF3.Location = New System.Drawing.Point(54, 73)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(119, 20)
        Me.lblF3.TabIndex = 2
        Me.lblF3.Text = "Combustible (F3):"
        '
        'lblF1
        '
        Me.lblF1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF1.AutoSize = True
        Me.lblF1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF1.Location = New System.Drawing.Point(57, 40)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(116, 20)
        Me.lblF1.TabIndex = 0
        Me.lblF1.Text = "ID Remisión (F1):"
        '
        'lblMensajeRemision
        '
        Me.lblMensajeRemision.AutoSize = True
        Me.lblMensajeRemision.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblMensajeRemision, 4)
        Me.lblMensajeRemision.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMensajeRemision.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensajeRemision.Location = New System.Drawing.Point(5, 2)
        Me.lblMensajeRemision.Name = "lblMensajeRemision"
        Me.lblMensajeRemision.Size = New System.Drawing.Size(871, 31)
        Me.lblMensajeRemision.TabIndex = 1012
        Me.lblMensajeRemision.Text = "REGISTRO DE REMISIÓN:"
        Me.lblMensajeRemision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtID
        '
        Me.txtID.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtID.Enabled = False
        Me.txtID.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(181, 38)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(123, 26)
        Me.txtID.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 4)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 266)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(871, 31)
        Me.Label10.TabIndex = 1011
        Me.Label10.Text = "OPERADOR /UNIDAD:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblF6
        '
        Me.lblF6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF6.AutoSize = True
        Me.lblF6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF6.Location = New System.Drawing.Point(75, 304)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Size = New System.Drawing.Size(98, 20)
        Me.lblF6.TabIndex = 1013
        Me.lblF6.Text = "Operador (F6):"
        '
        'txtNombreOperador
        '
        Me.txtNombreOperador.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreOperador, 3)
        Me.txtNombreOperador.Enabled = False
        Me.txtNombreOperador.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreOperador.Location = New System.Drawing.Point(181, 302)
        Me.txtNombreOperador.MaxLength = 250
        Me.txtNombreOperador.Name = "txtNombreOperador"
        Me.txtNombreOperador.Size = New System.Drawing.Size(646, 26)
        Me.txtNombreOperador.TabIndex = 10
        '
        'txtNombreVehiculo
        '
        Me.txtNombreVehiculo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtNombreVehiculo.Enabled = False
        Me.txtNombreVehiculo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreVehiculo.Location = New System.Drawing.Point(181, 335)
        Me.txtNombreVehiculo.MaxLength = 250
        Me.txtNombreVehiculo.Name = "txtNombreVehiculo"
        Me.txtNombreVehiculo.Size = New System.Drawing.Size(222, 26)
        Me.txtNombreVehiculo.TabIndex = 11
        '
        'lblF7
        '
        Me.lblF7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF7.AutoSize = True
        Me.lblF7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF7.Location = New System.Drawing.Point(78, 337)
        Me.lblF7.Name = "lblF7"
        Me.lblF7.Size = New System.Drawing.Size(95, 20)
        Me.lblF7.TabIndex = 1007
        Me.lblF7.Text = "Vehiculo (F7):"
        '
        'lblKilometraje
        '
        Me.lblKilometraje.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblKilometraje.AutoSize = True
        Me.lblKilometraje.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKilometraje.Location = New System.Drawing.Point(528, 337)
        Me.lblKilometraje.Name = "lblKilometraje"
        Me.lblKilometraje.Size = New System.Drawing.Size(84, 20)
        Me.lblKilometraje.TabIndex = 1014
        Me.lblKilometraje.Text = "Kilometraje:"
        '
        'txtKm
        '
        Me.txtKm.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtKm.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKm.Location = New System.Drawing.Point(620, 335)
        Me.txtKm.MaxLength = 9
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(207, 26)
        Me.txtKm.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 4)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 365)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(871, 31)
        Me.Label13.TabIndex = 1016
        Me.Label13.Text = "ENTREGA A:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblF8
        '
        Me.lblF8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF8.AutoSize = True
        Me.lblF8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF8.Location = New System.Drawing.Point(83, 407)
        Me.lblF8.Name = "lblF8"
        Me.lblF8.Size = New System.Drawing.Size(90, 20)
        Me.lblF8.TabIndex = 1017
        Me.lblF8.Text = "Clientes (F8):"
        '
        'txtCliente
        '
        Me.txtCliente.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtCliente, 3)
        Me.txtCliente.Enabled = False
        Me.txtCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCliente.Location = New System.Drawing.Point(178, 404)
        Me.txtCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCliente.MaxLength = 500
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(649, 26)
        Me.txtCliente.TabIndex = 13
        '
        'txtTotalizador
        '
        Me.txtTotalizador.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalizador.Location = New System.Drawing.Point(181, 236)
        Me.txtTotalizador.MaxLength = 20
        Me.txtTotalizador.Name = "txtTotalizador"
        Me.txtTotalizador.Size = New System.Drawing.Size(222, 26)
        Me.txtTotalizador.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(91, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 20)
        Me.Label5.TabIndex = 1007
        Me.Label5.Text = "Totalizador:"
        '
        'txtPosicionCarga
        '
        Me.txtPosicionCarga.Enabled = False
        Me.txtPosicionCarga.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosicionCarga.Location = New System.Drawing.Point(181, 203)
        Me.txtPosicionCarga.MaxLength = 50
        Me.txtPosicionCarga.Name = "txtPosicionCarga"
        Me.txtPosicionCarga.Size = New System.Drawing.Size(222, 26)
        Me.txtPosicionCarga.TabIndex = 7
        '
        'lblF4
        '
        Me.lblF4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF4.AutoSize = True
        Me.lblF4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF4.Location = New System.Drawing.Point(38, 205)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(135, 20)
        Me.lblF4.TabIndex = 1007
        Me.lblF4.Text = "Posicion Carga (F4):"
        '
        'txtPrecio
        '
        Me.txtPrecio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtPrecio.Enabled = False
        Me.txtPrecio.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Location = New System.Drawing.Point(181, 137)
        Me.txtPrecio.MaxLength = 9
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(123, 26)
        Me.txtPrecio.TabIndex = 1009
        '
        'txtIEPS
        '
        Me.txtIEPS.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtIEPS.Enabled = False
        Me.txtIEPS.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIEPS.Location = New System.Drawing.Point(181, 170)
        Me.txtIEPS.MaxLength = 9
        Me.txtIEPS.Name = "txtIEPS"
        Me.txtIEPS.Size = New System.Drawing.Size(123, 26)
        Me.txtIEPS.TabIndex = 1009
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(120, 139)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 20)
        Me.Label19.TabIndex = 1008
        Me.Label19.Text = "Precio:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(129, 172)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 20)
        Me.Label20.TabIndex = 1008
        Me.Label20.Text = "IEPS:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(499, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 20)
        Me.Label9.TabIndex = 1007
        Me.Label9.Text = "Fecha Remisión:"
        '
        'dtFechaRemision
        '
        Me.dtFechaRemision.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtFechaRemision.CustomFormat = "dd/MM/yyyy"
        Me.dtFechaRemision.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFechaRemision.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaRemision.Location = New System.Drawing.Point(620, 71)
        Me.dtFechaRemision.Name = "dtFechaRemision"
        Me.dtFechaRemision.Size = New System.Drawing.Size(123, 26)
        Me.dtFechaRemision.TabIndex = 5
        Me.dtFechaRemision.Value = New Date(2014, 6, 4, 0, 0, 0, 0)
        '
        'dtFechaEntrega
        '
        Me.dtFechaEntrega.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtFechaEntrega.CustomFormat = "dd/MM/yyyy"
        Me.dtFechaEntrega.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFechaEntrega.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaEntrega.Location = New System.Drawing.Point(620, 104)
        Me.dtFechaEntrega.Name = "dtFechaEntrega"
        Me.dtFechaEntrega.Size = New System.Drawing.Size(123, 26)
        Me.dtFechaEntrega.TabIndex = 6
        Me.dtFechaEntrega.Value = New Date(2014, 6, 4, 0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(510, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 20)
        Me.Label8.TabIndex = 1009
        Me.Label8.Text = "Fecha Entrega:"
        '
        'lblF5
        '
        Me.lblF5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblF5.AutoSize = True
        Me.lblF5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF5.Location = New System.Drawing.Point(475, 139)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(137, 20)
        Me.lblF5.TabIndex = 1010
        Me.lblF5.Text = "Tanque Destino (F5):"
        '
        'txtTanqueDestino
        '
        Me.txtTanqueDestino.Enabled = False
        Me.txtTanqueDestino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTanqueDestino.Location = New System.Drawing.Point(620, 137)
        Me.txtTanqueDestino.MaxLength = 250
        Me.txtTanqueDestino.Name = "txtTanqueDestino"
        Me.txtTanqueDestino.Size = New System.Drawing.Size(207, 26)
        Me.txtTanqueDestino.TabIndex = 8
        '
        'lblTAD
        '
        Me.lblTAD.AutoSize = True
        Me.lblTAD.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTAD, 2)
        Me.lblTAD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTAD.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTAD.Location = New System.Drawing.Point(444, 167)
        Me.lblTAD.Name = "lblTAD"
        Me.lblTAD.Size = New System.Drawing.Size(432, 31)
        Me.lblTAD.TabIndex = 1018
        Me.lblTAD.Text = "TAD Origen (F9):"
        Me.lblTAD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTAD
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtTAD, 2)
        Me.txtTAD.Enabled = False
        Me.txtTAD.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTAD.Location = New System.Drawing.Point(444, 203)
        Me.txtTAD.MaxLength = 250
        Me.txtTAD.Name = "txtTAD"
        Me.txtTAD.Size = New System.Drawing.Size(401, 26)
        Me.txtTAD.TabIndex = 1019
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'frmRemision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(887, 501)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRemision"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRemision"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblF7 As System.Windows.Forms.Label
    Friend WithEvents txtNombreVehiculo As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreOperador As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTotalizador As System.Windows.Forms.TextBox
    Friend WithEvents txtPosicionCarga As System.Windows.Forms.TextBox
    Friend WithEvents lblF4 As System.Windows.Forms.Label
    Friend WithEvents txtLitros As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCombustible As System.Windows.Forms.TextBox
    Friend WithEvents lblF3 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblF1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtFechaEntrega As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtFechaRemision As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMensajeRemision As System.Windows.Forms.Label
    Friend WithEvents lblF6 As System.Windows.Forms.Label
    Friend WithEvents lblKilometraje As System.Windows.Forms.Label
    Friend WithEvents txtKm As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblF8 As System.Windows.Forms.Label
    Friend WithEvents txtCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtTipoRemision As System.Windows.Forms.TextBox
    Friend WithEvents lblF2 As System.Windows.Forms.Label
    Friend WithEvents MensajeError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtTanqueDestino As System.Windows.Forms.TextBox
    Friend WithEvents lblF5 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtIEPS As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblTAD As System.Windows.Forms.Label
    Friend WithEvents txtTAD As System.Windows.Forms.TextBox
End Class
