<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecepcionRemision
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
        Me.dtFechaRemision = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLitros = New System.Windows.Forms.TextBox()
        Me.txtCombustible = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtLitros7 = New System.Windows.Forms.TextBox()
        Me.txtLitros6 = New System.Windows.Forms.TextBox()
        Me.txtLitros5 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblSumaLitros = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblCliente1 = New System.Windows.Forms.Label()
        Me.lblCliente2 = New System.Windows.Forms.Label()
        Me.lblCliente4 = New System.Windows.Forms.Label()
        Me.lblCliente5 = New System.Windows.Forms.Label()
        Me.lblCliente6 = New System.Windows.Forms.Label()
        Me.lblCliente7 = New System.Windows.Forms.Label()
        Me.txtLitros2 = New System.Windows.Forms.TextBox()
        Me.txtLitros3 = New System.Windows.Forms.TextBox()
        Me.txtLitros4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLitros1 = New System.Windows.Forms.TextBox()
        Me.txtDevolucion = New System.Windows.Forms.TextBox()
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblCliente3 = New System.Windows.Forms.Label()
        Me.txtLitrosAFavor = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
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
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.85409!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.1459!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(784, 562)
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
        Me.BarraMenu.Size = New System.Drawing.Size(778, 54)
        Me.BarraMenu.TabIndex = 1003
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.24742!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.75258!))
        Me.TableLayoutPanel1.Controls.Add(Me.dtFechaRemision, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtID, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLitros, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCombustible, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 63)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 72.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(778, 496)
        Me.TableLayoutPanel1.TabIndex = 1001
        '
        'dtFechaRemision
        '
        Me.dtFechaRemision.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtFechaRemision.Enabled = False
        Me.dtFechaRemision.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFechaRemision.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaRemision.Location = New System.Drawing.Point(263, 40)
        Me.dtFechaRemision.Name = "dtFechaRemision"
        Me.dtFechaRemision.Size = New System.Drawing.Size(123, 26)
        Me.dtFechaRemision.TabIndex = 1006
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(205, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Fecha:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(162, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "No Remisión:"
        '
        'txtID
        '
        Me.txtID.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtID.Enabled = False
        Me.txtID.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(263, 5)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(100, 26)
        Me.txtID.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(206, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 20)
        Me.Label8.TabIndex = 1001
        Me.Label8.Text = "Litros:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(163, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 20)
        Me.Label3.TabIndex = 1002
        Me.Label3.Text = "Combustible:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLitros
        '
        Me.txtLitros.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtLitros.Enabled = False
        Me.txtLitros.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLitros.Location = New System.Drawing.Point(263, 75)
        Me.txtLitros.MaxLength = 50
        Me.txtLitros.Name = "txtLitros"
        Me.txtLitros.Size = New System.Drawing.Size(189, 26)
        Me.txtLitros.TabIndex = 1003
        '
        'txtCombustible
        '
        Me.txtCombustible.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtCombustible.Enabled = False
        Me.txtCombustible.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCombustible.Location = New System.Drawing.Point(263, 110)
        Me.txtCombustible.MaxLength = 50
        Me.txtCombustible.Name = "txtCombustible"
        Me.txtCombustible.Size = New System.Drawing.Size(189, 26)
        Me.txtCombustible.TabIndex = 1004
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.77632!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 83.22369!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros7, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros6, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros5, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSumaLitros, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente1, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente2, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente4, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente5, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente6, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente7, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros2, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros3, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros4, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros1, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtDevolucion, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente3, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitrosAFavor, 2, 4)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 145)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(768, 346)
        Me.TableLayoutPanel3.TabIndex = 1005
        '
        'txtLitros7
        '
        Me.txtLitros7.Enabled = False
        Me.txtLitros7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros7.Location = New System.Drawing.Point(588, 277)
        Me.txtLitros7.Name = "txtLitros7"
        Me.txtLitros7.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros7.TabIndex = 7
        Me.txtLitros7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitros7.Visible = False
        '
        'txtLitros6
        '
        Me.txtLitros6.Enabled = False
        Me.txtLitros6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros6.Location = New System.Drawing.Point(588, 243)
        Me.txtLitros6.Name = "txtLitros6"
        Me.txtLitros6.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros6.TabIndex = 6
        Me.txtLitros6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitros6.Visible = False
        '
        'txtLitros5
        '
        Me.txtLitros5.Enabled = False
        Me.txtLitros5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros5.Location = New System.Drawing.Point(588, 209)
        Me.txtLitros5.Name = "txtLitros5"
        Me.txtLitros5.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros5.TabIndex = 5
        Me.txtLitros5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitros5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label4, 3)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(758, 32)
        Me.Label4.TabIndex = 1002
        Me.Label4.Text = "SI LA REMISION TUVO DIFERENTE CLIENTE, FAVOR DE ESPECIFICAR:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 32)
        Me.Label5.TabIndex = 1003
        Me.Label5.Text = "Seleccione:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(104, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(476, 32)
        Me.Label6.TabIndex = 1004
        Me.Label6.Text = "Cliente:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(588, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(175, 32)
        Me.Label7.TabIndex = 1005
        Me.Label7.Text = "Litros:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(441, 316)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 20)
        Me.Label9.TabIndex = 1006
        Me.Label9.Text = "Suma total de Litros:"
        '
        'lblSumaLitros
        '
        Me.lblSumaLitros.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblSumaLitros.AutoSize = True
        Me.lblSumaLitros.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaLitros.Location = New System.Drawing.Point(653, 316)
        Me.lblSumaLitros.Name = "lblSumaLitros"
        Me.lblSumaLitros.Size = New System.Drawing.Size(44, 20)
        Me.lblSumaLitros.TabIndex = 1007
        Me.lblSumaLitros.Text = "Total:"
        Me.lblSumaLitros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 20)
        Me.Label11.TabIndex = 1008
        Me.Label11.Text = "(F1)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCliente1
        '
        Me.lblCliente1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente1.AutoSize = True
        Me.lblCliente1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente1.Location = New System.Drawing.Point(104, 76)
        Me.lblCliente1.Name = "lblCliente1"
        Me.lblCliente1.Size = New System.Drawing.Size(476, 20)
        Me.lblCliente1.TabIndex = 1015
        Me.lblCliente1.Text = "Litros:"
        Me.lblCliente1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCliente2
        '
        Me.lblCliente2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCliente2.AutoSize = True
        Me.lblCliente2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente2.Location = New System.Drawing.Point(26, 110)
        Me.lblCliente2.Name = "lblCliente2"
        Me.lblCliente2.Size = New System.Drawing.Size(49, 20)
        Me.lblCliente2.TabIndex = 1016
        Me.lblCliente2.Text = "Litros:"
        Me.lblCliente2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCliente2.Visible = False
        '
        'lblCliente4
        '
        Me.lblCliente4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCliente4.AutoSize = True
        Me.lblCliente4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente4.Location = New System.Drawing.Point(26, 178)
        Me.lblCliente4.Name = "lblCliente4"
        Me.lblCliente4.Size = New System.Drawing.Size(49, 20)
        Me.lblCliente4.TabIndex = 1018
        Me.lblCliente4.Text = "Litros:"
        Me.lblCliente4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCliente4.Visible = False
        '
        'lblCliente5
        '
        Me.lblCliente5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCliente5.AutoSize = True
        Me.lblCliente5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente5.Location = New System.Drawing.Point(26, 212)
        Me.lblCliente5.Name = "lblCliente5"
        Me.lblCliente5.Size = New System.Drawing.Size(49, 20)
        Me.lblCliente5.TabIndex = 1019
        Me.lblCliente5.Text = "Litros:"
        Me.lblCliente5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCliente5.Visible = False
        '
        'lblCliente6
        '
        Me.lblCliente6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCliente6.AutoSize = True
        Me.lblCliente6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente6.Location = New System.Drawing.Point(26, 246)
        Me.lblCliente6.Name = "lblCliente6"
        Me.lblCliente6.Size = New System.Drawing.Size(49, 20)
        Me.lblCliente6.TabIndex = 1020
        Me.lblCliente6.Text = "Litros:"
        Me.lblCliente6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCliente6.Visible = False
        '
        'lblCliente7
        '
        Me.lblCliente7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCliente7.AutoSize = True
        Me.lblCliente7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente7.Location = New System.Drawing.Point(26, 280)
        Me.lblCliente7.Name = "lblCliente7"
        Me.lblCliente7.Size = New System.Drawing.Size(49, 20)
        Me.lblCliente7.TabIndex = 1021
        Me.lblCliente7.Text = "Litros:"
        Me.lblCliente7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCliente7.Visible = False
        '
        'txtLitros2
        '
        Me.txtLitros2.Enabled = False
        Me.txtLitros2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros2.Location = New System.Drawing.Point(104, 277)
        Me.txtLitros2.Name = "txtLitros2"
        Me.txtLitros2.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros2.TabIndex = 2
        Me.txtLitros2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitros2.Visible = False
        '
        'txtLitros3
        '
        Me.txtLitros3.Enabled = False
        Me.txtLitros3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros3.Location = New System.Drawing.Point(104, 209)
        Me.txtLitros3.Name = "txtLitros3"
        Me.txtLitros3.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros3.TabIndex = 3
        Me.txtLitros3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitros3.Visible = False
        '
        'txtLitros4
        '
        Me.txtLitros4.Enabled = False
        Me.txtLitros4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros4.Location = New System.Drawing.Point(104, 175)
        Me.txtLitros4.Name = "txtLitros4"
        Me.txtLitros4.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros4.TabIndex = 4
        Me.txtLitros4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitros4.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(285, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 20)
        Me.Label10.TabIndex = 1022
        Me.Label10.Text = "Litros Devueltos:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLitros1
        '
        Me.txtLitros1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros1.Location = New System.Drawing.Point(588, 73)
        Me.txtLitros1.Name = "txtLitros1"
        Me.txtLitros1.Size = New System.Drawing.Size(138, 26)
        Me.txtLitros1.TabIndex = 1
        Me.txtLitros1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDevolucion
        '
        Me.txtDevolucion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDevolucion.Location = New System.Drawing.Point(588, 107)
        Me.txtDevolucion.Name = "txtDevolucion"
        Me.txtDevolucion.Size = New System.Drawing.Size(138, 26)
        Me.txtDevolucion.TabIndex = 1023
        Me.txtDevolucion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'lblCliente3
        '
        Me.lblCliente3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCliente3.AutoSize = True
        Me.lblCliente3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente3.Location = New System.Drawing.Point(292, 144)
        Me.lblCliente3.Name = "lblCliente3"
        Me.lblCliente3.Size = New System.Drawing.Size(99, 20)
        Me.lblCliente3.TabIndex = 1017
        Me.lblCliente3.Text = "Litros a Favor:"
        Me.lblCliente3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCliente3.Visible = False
        '
        'txtLitrosAFavor
        '
        Me.txtLitrosAFavor.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitrosAFavor.Location = New System.Drawing.Point(588, 141)
        Me.txtLitrosAFavor.Name = "txtLitrosAFavor"
        Me.txtLitrosAFavor.Size = New System.Drawing.Size(138, 26)
        Me.txtLitrosAFavor.TabIndex = 1024
        Me.txtLitrosAFavor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLitrosAFavor.Visible = False
        '
        'frmRecepcionRemision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmRecepcionRemision"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRecepcionRemision"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLitros As System.Windows.Forms.TextBox
    Friend WithEvents txtCombustible As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtLitros7 As System.Windows.Forms.TextBox
    Friend WithEvents txtLitros6 As System.Windows.Forms.TextBox
    Friend WithEvents txtLitros5 As System.Windows.Forms.TextBox
    Friend WithEvents txtLitros4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLitros3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLitros2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblSumaLitros As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblCliente1 As System.Windows.Forms.Label
    Friend WithEvents lblCliente2 As System.Windows.Forms.Label
    Friend WithEvents lblCliente4 As System.Windows.Forms.Label
    Friend WithEvents lblCliente5 As System.Windows.Forms.Label
    Friend WithEvents lblCliente6 As System.Windows.Forms.Label
    Friend WithEvents lblCliente7 As System.Windows.Forms.Label
    Friend WithEvents txtLitros1 As System.Windows.Forms.TextBox
    Friend WithEvents dtFechaRemision As System.Windows.Forms.DateTimePicker
    Friend WithEvents MensajeError As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDevolucion As System.Windows.Forms.TextBox
    Friend WithEvents lblCliente3 As System.Windows.Forms.Label
    Friend WithEvents txtLitrosAFavor As System.Windows.Forms.TextBox
End Class
