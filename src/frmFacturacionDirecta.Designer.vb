<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturacionDirecta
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMontoTotal = New System.Windows.Forms.Label()
        Me.lblMontoIVA = New System.Windows.Forms.Label()
        Me.lblMontoSubtotal = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dgFactura = New System.Windows.Forms.DataGridView()
        Me.txtProducto5 = New System.Windows.Forms.TextBox()
        Me.txtProducto4 = New System.Windows.Forms.TextBox()
        Me.txtProducto3 = New System.Windows.Forms.TextBox()
        Me.txtProducto2 = New System.Windows.Forms.TextBox()
        Me.txtProducto1 = New System.Windows.Forms.TextBox()
        Me.txtCantidad1 = New System.Windows.Forms.TextBox()
        Me.txtCantidad2 = New System.Windows.Forms.TextBox()
        Me.txtCantidad3 = New System.Windows.Forms.TextBox()
        Me.txtCantidad4 = New System.Windows.Forms.TextBox()
        Me.txtCantidad5 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.chkFrontera = New System.Windows.Forms.CheckBox()
        Me.txtSucursal = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblClienteArea = New System.Windows.Forms.Label()
        Me.lblcliente = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtFecha = New System.Windows.Forms.DateTimePicker()
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.dgFactura, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.03462!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 86.96538!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(890, 533)
        Me.TableLayoutPanel2.TabIndex = 1009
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
        Me.BarraMenu.Size = New System.Drawing.Size(884, 63)
        Me.BarraMenu.TabIndex = 1003
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.88575!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0637!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.088977!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.96157!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSucursal, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtID, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblClienteArea, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblcliente, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFecha, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 72)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.931034!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.931034!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.413792!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 76.72414!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(884, 458)
        Me.TableLayoutPanel1.TabIndex = 1001
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 4)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 114)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.96755!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 1.663202!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 1.871102!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.33923!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(874, 339)
        Me.TableLayoutPanel3.TabIndex = 1021
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.180214!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.10218!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.45053!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.1556!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.11147!))
        Me.TableLayoutPanel5.Controls.Add(Me.lblMontoTotal, 4, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.lblMontoIVA, 4, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.lblMontoSubtotal, 4, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label10, 3, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label9, 3, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.lblP5, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 3, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.dgFactura, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtProducto5, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtProducto4, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtProducto3, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtProducto2, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtProducto1, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidad1, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidad2, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidad3, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidad4, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidad5, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.lblP1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.lblP2, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.lblP3, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.lblP4, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.chkFrontera, 0, 6)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 9
        Me.TableLayoutPanel3.SetRowSpan(Me.TableLayoutPanel5, 5)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(868, 333)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'lblMontoTotal
        '
        Me.lblMontoTotal.AutoSize = True
        Me.lblMontoTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoTotal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotal.Location = New System.Drawing.Point(695, 290)
        Me.lblMontoTotal.Name = "lblMontoTotal"
        Me.lblMontoTotal.Size = New System.Drawing.Size(168, 41)
        Me.lblMontoTotal.TabIndex = 1011
        Me.lblMontoTotal.Text = "Producto:"
        Me.lblMontoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoIVA
        '
        Me.lblMontoIVA.AutoSize = True
        Me.lblMontoIVA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoIVA.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoIVA.Location = New System.Drawing.Point(695, 254)
        Me.lblMontoIVA.Name = "lblMontoIVA"
        Me.lblMontoIVA.Size = New System.Drawing.Size(168, 34)
        Me.lblMontoIVA.TabIndex = 1010
        Me.lblMontoIVA.Text = "Producto:"
        Me.lblMontoIVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoSubtotal
        '
        Me.lblMontoSubtotal.AutoSize = True
        Me.lblMontoSubtotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoSubtotal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoSubtotal.Location = New System.Drawing.Point(695, 218)
        Me.lblMontoSubtotal.Name = "lblMontoSubtotal"
        Me.lblMontoSubtotal.Size = New System.Drawing.Size(168, 34)
        Me.lblMontoSubtotal.TabIndex = 1008
        Me.lblMontoSubtotal.Text = "Producto:"
        Me.lblMontoSubtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(221, 254)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(466, 34)
        Me.Label10.TabIndex = 1006
        Me.Label10.Text = "IVA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(221, 218)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(466, 34)
        Me.Label9.TabIndex = 1005
        Me.Label9.Text = "Subtotal"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP5
        '
        Me.lblP5.AutoSize = True
        Me.lblP5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP5.Location = New System.Drawing.Point(5, 182)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(29, 34)
        Me.lblP5.TabIndex = 1035
        Me.lblP5.Text = "F7:"
        Me.lblP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(221, 290)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(466, 41)
        Me.Label11.TabIndex = 1015
        Me.Label11.Text = "Total"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgFactura
        '
        Me.dgFactura.AllowUserToAddRows = False
        Me.dgFactura.AllowUserToDeleteRows = False
        Me.dgFactura.AllowUserToOrderColumns = True
        Me.dgFactura.AllowUserToResizeColumns = False
        Me.dgFactura.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFactura.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgFactura.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel5.SetColumnSpan(Me.dgFactura, 2)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgFactura.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgFactura.Location = New System.Drawing.Point(221, 5)
        Me.dgFactura.MultiSelect = False
        Me.dgFactura.Name = "dgFactura"
        Me.dgFactura.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFactura.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgFactura.RowHeadersVisible = False
        Me.dgFactura.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TableLayoutPanel5.SetRowSpan(Me.dgFactura, 6)
        Me.dgFactura.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFactura.ShowCellErrors = False
        Me.dgFactura.ShowCellToolTips = False
        Me.dgFactura.ShowEditingIcon = False
        Me.dgFactura.ShowRowErrors = False
        Me.dgFactura.Size = New System.Drawing.Size(642, 208)
        Me.dgFactura.TabIndex = 1022
        '
        'txtProducto5
        '
        Me.txtProducto5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtProducto5.Enabled = False
        Me.txtProducto5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto5.Location = New System.Drawing.Point(42, 185)
        Me.txtProducto5.MaxLength = 50
        Me.txtProducto5.Name = "txtProducto5"
        Me.txtProducto5.Size = New System.Drawing.Size(80, 26)
        Me.txtProducto5.TabIndex = 1021
        '
        'txtProducto4
        '
        Me.txtProducto4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProducto4.Enabled = False
        Me.txtProducto4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto4.Location = New System.Drawing.Point(42, 149)
        Me.txtProducto4.MaxLength = 50
        Me.txtProducto4.Name = "txtProducto4"
        Me.txtProducto4.Size = New System.Drawing.Size(80, 26)
        Me.txtProducto4.TabIndex = 1020
        '
        'txtProducto3
        '
        Me.txtProducto3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProducto3.Enabled = False
        Me.txtProducto3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto3.Location = New System.Drawing.Point(42, 113)
        Me.txtProducto3.MaxLength = 50
        Me.txtProducto3.Name = "txtProducto3"
        Me.txtProducto3.Size = New System.Drawing.Size(80, 26)
        Me.txtProducto3.TabIndex = 1019
        '
        'txtProducto2
        '
        Me.txtProducto2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProducto2.Enabled = False
        Me.txtProducto2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto2.Location = New System.Drawing.Point(42, 77)
        Me.txtProducto2.MaxLength = 50
        Me.txtProducto2.Name = "txtProducto2"
        Me.txtProducto2.Size = New System.Drawing.Size(80, 26)
        Me.txtProducto2.TabIndex = 1018
        '
        'txtProducto1
        '
        Me.txtProducto1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtProducto1.Enabled = False
        Me.txtProducto1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto1.Location = New System.Drawing.Point(42, 42)
        Me.txtProducto1.MaxLength = 50
        Me.txtProducto1.Name = "txtProducto1"
        Me.txtProducto1.Size = New System.Drawing.Size(80, 26)
        Me.txtProducto1.TabIndex = 1017
        '
        'txtCantidad1
        '
        Me.txtCantidad1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad1.Location = New System.Drawing.Point(130, 41)
        Me.txtCantidad1.MaxLength = 50
        Me.txtCantidad1.Name = "txtCantidad1"
        Me.txtCantidad1.Size = New System.Drawing.Size(83, 26)
        Me.txtCantidad1.TabIndex = 1023
        '
        'txtCantidad2
        '
        Me.txtCantidad2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad2.Location = New System.Drawing.Point(130, 77)
        Me.txtCantidad2.MaxLength = 50
        Me.txtCantidad2.Name = "txtCantidad2"
        Me.txtCantidad2.Size = New System.Drawing.Size(83, 26)
        Me.txtCantidad2.TabIndex = 1024
        '
        'txtCantidad3
        '
        Me.txtCantidad3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad3.Location = New System.Drawing.Point(130, 113)
        Me.txtCantidad3.MaxLength = 50
        Me.txtCantidad3.Name = "txtCantidad3"
        Me.txtCantidad3.Size = New System.Drawing.Size(83, 26)
        Me.txtCantidad3.TabIndex = 1025
        '
        'txtCantidad4
        '
        Me.txtCantidad4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad4.Location = New System.Drawing.Point(130, 149)
        Me.txtCantidad4.MaxLength = 50
        Me.txtCantidad4.Name = "txtCantidad4"
        Me.txtCantidad4.Size = New System.Drawing.Size(83, 26)
        Me.txtCantidad4.TabIndex = 1026
        '
        'txtCantidad5
        '
        Me.txtCantidad5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad5.Location = New System.Drawing.Point(130, 185)
        Me.txtCantidad5.MaxLength = 50
        Me.txtCantidad5.Name = "txtCantidad5"
        Me.txtCantidad5.Size = New System.Drawing.Size(83, 26)
        Me.txtCantidad5.TabIndex = 1027
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 34)
        Me.Label3.TabIndex = 1028
        Me.Label3.Text = "Producto:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(130, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 34)
        Me.Label4.TabIndex = 1029
        Me.Label4.Text = "Cantidad:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1.Location = New System.Drawing.Point(5, 38)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(29, 34)
        Me.lblP1.TabIndex = 1031
        Me.lblP1.Text = "F3:"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2.Location = New System.Drawing.Point(5, 74)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(29, 34)
        Me.lblP2.TabIndex = 1032
        Me.lblP2.Text = "F4:"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP3
        '
        Me.lblP3.AutoSize = True
        Me.lblP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP3.Location = New System.Drawing.Point(5, 110)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(29, 34)
        Me.lblP3.TabIndex = 1033
        Me.lblP3.Text = "F5:"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP4
        '
        Me.lblP4.AutoSize = True
        Me.lblP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblP4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP4.Location = New System.Drawing.Point(5, 146)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(29, 34)
        Me.lblP4.TabIndex = 1034
        Me.lblP4.Text = "F6:"
        Me.lblP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFrontera
        '
        Me.chkFrontera.AutoSize = True
        Me.chkFrontera.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TableLayoutPanel5.SetColumnSpan(Me.chkFrontera, 3)
        Me.chkFrontera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkFrontera.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkFrontera.Location = New System.Drawing.Point(5, 221)
        Me.chkFrontera.Name = "chkFrontera"
        Me.TableLayoutPanel5.SetRowSpan(Me.chkFrontera, 3)
        Me.chkFrontera.Size = New System.Drawing.Size(208, 107)
        Me.chkFrontera.TabIndex = 1036
        Me.chkFrontera.Text = "                        FRONTERA"
        Me.chkFrontera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFrontera.UseVisualStyleBackColor = True
        '
        'txtSucursal
        '
        Me.txtSucursal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSucursal.Enabled = False
        Me.txtSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSucursal.Location = New System.Drawing.Point(516, 6)
        Me.txtSucursal.MaxLength = 50
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Size = New System.Drawing.Size(280, 26)
        Me.txtSucursal.TabIndex = 1019
        '
        'txtID
        '
        Me.txtID.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtID.Enabled = False
        Me.txtID.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Location = New System.Drawing.Point(154, 6)
        Me.txtID.MaxLength = 50
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(137, 26)
        Me.txtID.TabIndex = 1013
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Razon Social:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "# Cliente (F1):"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(444, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.TabIndex = 1009
        Me.Label6.Text = "Suc (F2):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClienteArea
        '
        Me.lblClienteArea.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblClienteArea, 2)
        Me.lblClienteArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblClienteArea.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClienteArea.Location = New System.Drawing.Point(444, 39)
        Me.lblClienteArea.Name = "lblClienteArea"
        Me.TableLayoutPanel1.SetRowSpan(Me.lblClienteArea, 2)
        Me.lblClienteArea.Size = New System.Drawing.Size(435, 70)
        Me.lblClienteArea.TabIndex = 1001
        Me.lblClienteArea.Text = "Datos fiscales:"
        '
        'lblcliente
        '
        Me.lblcliente.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblcliente.AutoSize = True
        Me.lblcliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcliente.Location = New System.Drawing.Point(154, 46)
        Me.lblcliente.Name = "lblcliente"
        Me.lblcliente.Size = New System.Drawing.Size(128, 20)
        Me.lblcliente.TabIndex = 1014
        Me.lblcliente.Text = "Nombre del Cliente"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(5, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(141, 33)
        Me.Label7.TabIndex = 1022
        Me.Label7.Text = "Fecha de Factura:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtFecha
        '
        Me.dtFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFecha.Location = New System.Drawing.Point(154, 79)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Size = New System.Drawing.Size(128, 26)
        Me.dtFecha.TabIndex = 1023
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'frmFacturacionDirecta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 533)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmFacturacionDirecta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmFacturacionDirecta"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.dgFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtSucursal As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblClienteArea As System.Windows.Forms.Label
    Friend WithEvents lblcliente As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents dgFactura As System.Windows.Forms.DataGridView
    Friend WithEvents txtProducto5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProducto4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProducto3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProducto2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProducto1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad5 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblMontoSubtotal As System.Windows.Forms.Label
    Friend WithEvents lblMontoIVA As System.Windows.Forms.Label
    Friend WithEvents lblMontoTotal As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MensajeError As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkFrontera As System.Windows.Forms.CheckBox
    Dim WithEvents frmReporte As New RG.Reports.frmViewer
    Private WithEvents frmReporteVisualizador As New frmReporteMain
End Class
