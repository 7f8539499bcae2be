<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemisionMultiple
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
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtLitros7 = New System.Windows.Forms.TextBox()
        Me.txtLitros6 = New System.Windows.Forms.TextBox()
        Me.txtLitros5 = New System.Windows.Forms.TextBox()
        Me.txtLitros4 = New System.Windows.Forms.TextBox()
        Me.txtLitros3 = New System.Windows.Forms.TextBox()
        Me.txtLitros2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblSumaLitros = New System.Windows.Forms.Label()
        Me.lblF1 = New System.Windows.Forms.Label()
        Me.lblF2 = New System.Windows.Forms.Label()
        Me.lblF3 = New System.Windows.Forms.Label()
        Me.lblF4 = New System.Windows.Forms.Label()
        Me.lblF5 = New System.Windows.Forms.Label()
        Me.lblF6 = New System.Windows.Forms.Label()
        Me.lblF7 = New System.Windows.Forms.Label()
        Me.lblCliente1 = New System.Windows.Forms.Label()
        Me.lblCliente2 = New System.Windows.Forms.Label()
        Me.lblCliente3 = New System.Windows.Forms.Label()
        Me.lblCliente4 = New System.Windows.Forms.Label()
        Me.lblCliente5 = New System.Windows.Forms.Label()
        Me.lblCliente6 = New System.Windows.Forms.Label()
        Me.lblCliente7 = New System.Windows.Forms.Label()
        Me.txtLitros1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEntrega1 = New System.Windows.Forms.TextBox()
        Me.txtEntrega2 = New System.Windows.Forms.TextBox()
        Me.txtEntrega3 = New System.Windows.Forms.TextBox()
        Me.txtEntrega4 = New System.Windows.Forms.TextBox()
        Me.txtEntrega5 = New System.Windows.Forms.TextBox()
        Me.txtEntrega6 = New System.Windows.Forms.TextBox()
        Me.txtEntrega7 = New System.Windows.Forms.TextBox()
        Me.txtSellos1 = New System.Windows.Forms.TextBox()
        Me.txtSellos2 = New System.Windows.Forms.TextBox()
        Me.txtSellos3 = New System.Windows.Forms.TextBox()
        Me.txtSellos4 = New System.Windows.Forms.TextBox()
        Me.txtSellos5 = New System.Windows.Forms.TextBox()
        Me.txtSellos6 = New System.Windows.Forms.TextBox()
        Me.txtSellos7 = New System.Windows.Forms.TextBox()
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSaldo1 = New System.Windows.Forms.Label()
        Me.lblSaldo2 = New System.Windows.Forms.Label()
        Me.lblSaldo3 = New System.Windows.Forms.Label()
        Me.lblSaldo4 = New System.Windows.Forms.Label()
        Me.lblSaldo5 = New System.Windows.Forms.Label()
        Me.lblSaldo6 = New System.Windows.Forms.Label()
        Me.lblSaldo7 = New System.Windows.Forms.Label()
        Me.ToolDescripcion = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.15892!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 84.84107!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1204, 409)
        Me.TableLayoutPanel2.TabIndex = 1008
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
        Me.BarraMenu.Size = New System.Drawing.Size(1198, 55)
        Me.BarraMenu.TabIndex = 1003
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.24742!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.75258!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 64)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 72.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1198, 342)
        Me.TableLayoutPanel1.TabIndex = 1001
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros7, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros6, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros5, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros4, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros3, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros2, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSumaLitros, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF1, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF2, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF3, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF4, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF5, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF6, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.lblF7, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente1, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente2, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente3, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente4, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente5, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente6, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente7, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLitros1, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega1, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega2, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega3, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega4, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega5, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega6, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtEntrega7, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos1, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos2, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos3, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos4, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos5, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos6, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.txtSellos7, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo1, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo2, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo3, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo4, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo5, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo6, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSaldo7, 5, 8)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 5)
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
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1188, 332)
        Me.TableLayoutPanel3.TabIndex = 1005
        '
        'txtLitros7
        '
        Me.txtLitros7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros7.Location = New System.Drawing.Point(278, 269)
        Me.txtLitros7.Name = "txtLitros7"
        Me.txtLitros7.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros7.TabIndex = 7
        Me.txtLitros7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLitros6
        '
        Me.txtLitros6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros6.Location = New System.Drawing.Point(278, 236)
        Me.txtLitros6.Name = "txtLitros6"
        Me.txtLitros6.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros6.TabIndex = 6
        Me.txtLitros6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLitros5
        '
        Me.txtLitros5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros5.Location = New System.Drawing.Point(278, 203)
        Me.txtLitros5.Name = "txtLitros5"
        Me.txtLitros5.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros5.TabIndex = 5
        Me.txtLitros5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLitros4
        '
        Me.txtLitros4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros4.Location = New System.Drawing.Point(278, 170)
        Me.txtLitros4.Name = "txtLitros4"
        Me.txtLitros4.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros4.TabIndex = 4
        Me.txtLitros4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLitros3
        '
        Me.txtLitros3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros3.Location = New System.Drawing.Point(278, 137)
        Me.txtLitros3.Name = "txtLitros3"
        Me.txtLitros3.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros3.TabIndex = 3
        Me.txtLitros3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLitros2
        '
        Me.txtLitros2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros2.Location = New System.Drawing.Point(278, 104)
        Me.txtLitros2.Name = "txtLitros2"
        Me.txtLitros2.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros2.TabIndex = 2
        Me.txtLitros2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label4, 6)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1178, 31)
        Me.Label4.TabIndex = 1002
        Me.Label4.Text = "FAVOR DE ESPECIFICAR LOS CLIENTES DE LA REMISIÓN:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 31)
        Me.Label5.TabIndex = 1003
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(228, 31)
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
        Me.Label7.Location = New System.Drawing.Point(278, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 31)
        Me.Label7.TabIndex = 1005
        Me.Label7.Text = "Litros:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(131, 304)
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
        Me.lblSumaLitros.Location = New System.Drawing.Point(311, 304)
        Me.lblSumaLitros.Name = "lblSumaLitros"
        Me.lblSumaLitros.Size = New System.Drawing.Size(44, 20)
        Me.lblSumaLitros.TabIndex = 1007
        Me.lblSumaLitros.Text = "Total:"
        Me.lblSumaLitros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblF1
        '
        Me.lblF1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF1.AutoSize = True
        Me.lblF1.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF1.Location = New System.Drawing.Point(5, 75)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(29, 17)
        Me.lblF1.TabIndex = 1008
        Me.lblF1.Text = "(F1)"
        Me.lblF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF2
        '
        Me.lblF2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF2.AutoSize = True
        Me.lblF2.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF2.Location = New System.Drawing.Point(5, 108)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(29, 17)
        Me.lblF2.TabIndex = 1009
        Me.lblF2.Text = "(F2)"
        Me.lblF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF3
        '
        Me.lblF3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF3.AutoSize = True
        Me.lblF3.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF3.Location = New System.Drawing.Point(5, 141)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(29, 17)
        Me.lblF3.TabIndex = 1010
        Me.lblF3.Text = "(F3)"
        Me.lblF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF4
        '
        Me.lblF4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF4.AutoSize = True
        Me.lblF4.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF4.Location = New System.Drawing.Point(5, 174)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(29, 17)
        Me.lblF4.TabIndex = 1011
        Me.lblF4.Text = "(F4)"
        Me.lblF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF5
        '
        Me.lblF5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF5.AutoSize = True
        Me.lblF5.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF5.Location = New System.Drawing.Point(5, 207)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(29, 17)
        Me.lblF5.TabIndex = 1012
        Me.lblF5.Text = "(F5)"
        Me.lblF5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF6
        '
        Me.lblF6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF6.AutoSize = True
        Me.lblF6.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF6.Location = New System.Drawing.Point(5, 240)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Size = New System.Drawing.Size(29, 17)
        Me.lblF6.TabIndex = 1013
        Me.lblF6.Text = "(F6)"
        Me.lblF6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF7
        '
        Me.lblF7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblF7.AutoSize = True
        Me.lblF7.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblF7.Location = New System.Drawing.Point(5, 273)
        Me.lblF7.Name = "lblF7"
        Me.lblF7.Size = New System.Drawing.Size(29, 17)
        Me.lblF7.TabIndex = 1014
        Me.lblF7.Text = "(F7)"
        Me.lblF7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCliente1
        '
        Me.lblCliente1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente1.AutoSize = True
        Me.lblCliente1.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente1.Location = New System.Drawing.Point(42, 75)
        Me.lblCliente1.Name = "lblCliente1"
        Me.lblCliente1.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente1.TabIndex = 1015
        Me.lblCliente1.Text = "Litros:"
        Me.lblCliente1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliente2
        '
        Me.lblCliente2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente2.AutoSize = True
        Me.lblCliente2.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente2.Location = New System.Drawing.Point(42, 108)
        Me.lblCliente2.Name = "lblCliente2"
        Me.lblCliente2.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente2.TabIndex = 1016
        Me.lblCliente2.Text = "Litros:"
        Me.lblCliente2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliente3
        '
        Me.lblCliente3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente3.AutoSize = True
        Me.lblCliente3.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente3.Location = New System.Drawing.Point(42, 141)
        Me.lblCliente3.Name = "lblCliente3"
        Me.lblCliente3.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente3.TabIndex = 1017
        Me.lblCliente3.Text = "Litros:"
        Me.lblCliente3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliente4
        '
        Me.lblCliente4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente4.AutoSize = True
        Me.lblCliente4.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente4.Location = New System.Drawing.Point(42, 174)
        Me.lblCliente4.Name = "lblCliente4"
        Me.lblCliente4.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente4.TabIndex = 1018
        Me.lblCliente4.Text = "Litros:"
        Me.lblCliente4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliente5
        '
        Me.lblCliente5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente5.AutoSize = True
        Me.lblCliente5.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente5.Location = New System.Drawing.Point(42, 207)
        Me.lblCliente5.Name = "lblCliente5"
        Me.lblCliente5.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente5.TabIndex = 1019
        Me.lblCliente5.Text = "Litros:"
        Me.lblCliente5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliente6
        '
        Me.lblCliente6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente6.AutoSize = True
        Me.lblCliente6.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente6.Location = New System.Drawing.Point(42, 240)
        Me.lblCliente6.Name = "lblCliente6"
        Me.lblCliente6.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente6.TabIndex = 1020
        Me.lblCliente6.Text = "Litros:"
        Me.lblCliente6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliente7
        '
        Me.lblCliente7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente7.AutoSize = True
        Me.lblCliente7.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCliente7.Location = New System.Drawing.Point(42, 273)
        Me.lblCliente7.Name = "lblCliente7"
        Me.lblCliente7.Size = New System.Drawing.Size(228, 17)
        Me.lblCliente7.TabIndex = 1021
        Me.lblCliente7.Text = "Litros:"
        Me.lblCliente7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLitros1
        '
        Me.txtLitros1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitros1.Location = New System.Drawing.Point(278, 71)
        Me.txtLitros1.Name = "txtLitros1"
        Me.txtLitros1.Size = New System.Drawing.Size(97, 26)
        Me.txtLitros1.TabIndex = 1
        Me.txtLitros1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(397, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(346, 31)
        Me.Label1.TabIndex = 1022
        Me.Label1.Text = "Entrega en:  (Doble click sobre el cuadro)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(751, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 31)
        Me.Label2.TabIndex = 1023
        Me.Label2.Text = "Sellos:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtEntrega1
        '
        Me.txtEntrega1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega1.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega1.Location = New System.Drawing.Point(394, 72)
        Me.txtEntrega1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega1.Name = "txtEntrega1"
        Me.txtEntrega1.ReadOnly = True
        Me.txtEntrega1.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega1.TabIndex = 1024
        Me.txtEntrega1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEntrega2
        '
        Me.txtEntrega2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega2.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega2.Location = New System.Drawing.Point(394, 105)
        Me.txtEntrega2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega2.Name = "txtEntrega2"
        Me.txtEntrega2.ReadOnly = True
        Me.txtEntrega2.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega2.TabIndex = 1025
        Me.txtEntrega2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEntrega3
        '
        Me.txtEntrega3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega3.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega3.Location = New System.Drawing.Point(394, 138)
        Me.txtEntrega3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega3.Name = "txtEntrega3"
        Me.txtEntrega3.ReadOnly = True
        Me.txtEntrega3.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega3.TabIndex = 1026
        Me.txtEntrega3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEntrega4
        '
        Me.txtEntrega4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega4.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega4.Location = New System.Drawing.Point(394, 171)
        Me.txtEntrega4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega4.Name = "txtEntrega4"
        Me.txtEntrega4.ReadOnly = True
        Me.txtEntrega4.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega4.TabIndex = 1027
        Me.txtEntrega4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEntrega5
        '
        Me.txtEntrega5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega5.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega5.Location = New System.Drawing.Point(394, 204)
        Me.txtEntrega5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega5.Name = "txtEntrega5"
        Me.txtEntrega5.ReadOnly = True
        Me.txtEntrega5.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega5.TabIndex = 1028
        Me.txtEntrega5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEntrega6
        '
        Me.txtEntrega6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega6.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega6.Location = New System.Drawing.Point(394, 237)
        Me.txtEntrega6.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega6.Name = "txtEntrega6"
        Me.txtEntrega6.ReadOnly = True
        Me.txtEntrega6.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega6.TabIndex = 1029
        Me.txtEntrega6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEntrega7
        '
        Me.txtEntrega7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtEntrega7.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.txtEntrega7.Location = New System.Drawing.Point(394, 270)
        Me.txtEntrega7.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEntrega7.Name = "txtEntrega7"
        Me.txtEntrega7.ReadOnly = True
        Me.txtEntrega7.Size = New System.Drawing.Size(352, 23)
        Me.txtEntrega7.TabIndex = 1030
        Me.txtEntrega7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos1
        '
        Me.txtSellos1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos1.Location = New System.Drawing.Point(751, 71)
        Me.txtSellos1.Name = "txtSellos1"
        Me.txtSellos1.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos1.TabIndex = 1031
        Me.txtSellos1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos2
        '
        Me.txtSellos2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos2.Location = New System.Drawing.Point(751, 104)
        Me.txtSellos2.Name = "txtSellos2"
        Me.txtSellos2.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos2.TabIndex = 1032
        Me.txtSellos2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos3
        '
        Me.txtSellos3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos3.Location = New System.Drawing.Point(751, 137)
        Me.txtSellos3.Name = "txtSellos3"
        Me.txtSellos3.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos3.TabIndex = 1033
        Me.txtSellos3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos4
        '
        Me.txtSellos4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos4.Location = New System.Drawing.Point(751, 170)
        Me.txtSellos4.Name = "txtSellos4"
        Me.txtSellos4.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos4.TabIndex = 1034
        Me.txtSellos4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos5
        '
        Me.txtSellos5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos5.Location = New System.Drawing.Point(751, 203)
        Me.txtSellos5.Name = "txtSellos5"
        Me.txtSellos5.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos5.TabIndex = 1035
        Me.txtSellos5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos6
        '
        Me.txtSellos6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos6.Location = New System.Drawing.Point(751, 236)
        Me.txtSellos6.Name = "txtSellos6"
        Me.txtSellos6.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos6.TabIndex = 1036
        Me.txtSellos6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSellos7
        '
        Me.txtSellos7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos7.Location = New System.Drawing.Point(751, 269)
        Me.txtSellos7.Name = "txtSellos7"
        Me.txtSellos7.Size = New System.Drawing.Size(228, 26)
        Me.txtSellos7.TabIndex = 1037
        Me.txtSellos7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(987, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 31)
        Me.Label3.TabIndex = 1038
        Me.Label3.Text = "Saldo Ltos X Remisionar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSaldo1
        '
        Me.lblSaldo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo1.AutoSize = True
        Me.lblSaldo1.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo1.Location = New System.Drawing.Point(987, 75)
        Me.lblSaldo1.Name = "lblSaldo1"
        Me.lblSaldo1.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo1.TabIndex = 1039
        Me.lblSaldo1.Text = "0.00"
        Me.lblSaldo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo2
        '
        Me.lblSaldo2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo2.AutoSize = True
        Me.lblSaldo2.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo2.Location = New System.Drawing.Point(987, 108)
        Me.lblSaldo2.Name = "lblSaldo2"
        Me.lblSaldo2.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo2.TabIndex = 1040
        Me.lblSaldo2.Text = "0.00"
        Me.lblSaldo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo3
        '
        Me.lblSaldo3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo3.AutoSize = True
        Me.lblSaldo3.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo3.Location = New System.Drawing.Point(987, 141)
        Me.lblSaldo3.Name = "lblSaldo3"
        Me.lblSaldo3.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo3.TabIndex = 1041
        Me.lblSaldo3.Text = "0.00"
        Me.lblSaldo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo4
        '
        Me.lblSaldo4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo4.AutoSize = True
        Me.lblSaldo4.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo4.Location = New System.Drawing.Point(987, 174)
        Me.lblSaldo4.Name = "lblSaldo4"
        Me.lblSaldo4.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo4.TabIndex = 1042
        Me.lblSaldo4.Text = "0.00"
        Me.lblSaldo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo5
        '
        Me.lblSaldo5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo5.AutoSize = True
        Me.lblSaldo5.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo5.Location = New System.Drawing.Point(987, 207)
        Me.lblSaldo5.Name = "lblSaldo5"
        Me.lblSaldo5.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo5.TabIndex = 1043
        Me.lblSaldo5.Text = "0.00"
        Me.lblSaldo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo6
        '
        Me.lblSaldo6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo6.AutoSize = True
        Me.lblSaldo6.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo6.Location = New System.Drawing.Point(987, 240)
        Me.lblSaldo6.Name = "lblSaldo6"
        Me.lblSaldo6.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo6.TabIndex = 1044
        Me.lblSaldo6.Text = "0.00"
        Me.lblSaldo6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo7
        '
        Me.lblSaldo7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaldo7.AutoSize = True
        Me.lblSaldo7.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo7.Location = New System.Drawing.Point(987, 273)
        Me.lblSaldo7.Name = "lblSaldo7"
        Me.lblSaldo7.Size = New System.Drawing.Size(196, 17)
        Me.lblSaldo7.TabIndex = 1045
        Me.lblSaldo7.Text = "0.00"
        Me.lblSaldo7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmRemisionMultiple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1204, 409)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmRemisionMultiple"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRemisionMultiple"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As Windows.Forms.TableLayoutPanel
    Friend WithEvents txtLitros7 As Windows.Forms.TextBox
    Friend WithEvents txtLitros6 As Windows.Forms.TextBox
    Friend WithEvents txtLitros5 As Windows.Forms.TextBox
    Friend WithEvents txtLitros4 As Windows.Forms.TextBox
    Friend WithEvents txtLitros3 As Windows.Forms.TextBox
    Friend WithEvents txtLitros2 As Windows.Forms.TextBox
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents lblSumaLitros As Windows.Forms.Label
    Friend WithEvents lblF1 As Windows.Forms.Label
    Friend WithEvents lblF2 As Windows.Forms.Label
    Friend WithEvents lblF3 As Windows.Forms.Label
    Friend WithEvents lblF4 As Windows.Forms.Label
    Friend WithEvents lblF5 As Windows.Forms.Label
    Friend WithEvents lblF6 As Windows.Forms.Label
    Friend WithEvents lblF7 As Windows.Forms.Label
    Friend WithEvents lblCliente1 As Windows.Forms.Label
    Friend WithEvents lblCliente2 As Windows.Forms.Label
    Friend WithEvents lblCliente3 As Windows.Forms.Label
    Friend WithEvents lblCliente4 As Windows.Forms.Label
    Friend WithEvents lblCliente5 As Windows.Forms.Label
    Friend WithEvents lblCliente6 As Windows.Forms.Label
    Friend WithEvents lblCliente7 As Windows.Forms.Label
    Friend WithEvents txtLitros1 As Windows.Forms.TextBox
    Friend WithEvents MensajeError As Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents txtEntrega1 As Windows.Forms.TextBox
    Friend WithEvents txtEntrega2 As Windows.Forms.TextBox
    Friend WithEvents txtEntrega3 As Windows.Forms.TextBox
    Friend WithEvents txtEntrega4 As Windows.Forms.TextBox
    Friend WithEvents txtEntrega5 As Windows.Forms.TextBox
    Friend WithEvents txtEntrega6 As Windows.Forms.TextBox
    Friend WithEvents txtEntrega7 As Windows.Forms.TextBox
    Friend WithEvents txtSellos1 As Windows.Forms.TextBox
    Friend WithEvents txtSellos2 As Windows.Forms.TextBox
    Friend WithEvents txtSellos3 As Windows.Forms.TextBox
    Friend WithEvents txtSellos4 As Windows.Forms.TextBox
    Friend WithEvents txtSellos5 As Windows.Forms.TextBox
    Friend WithEvents txtSellos6 As Windows.Forms.TextBox
    Friend WithEvents txtSellos7 As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents lblSaldo1 As Windows.Forms.Label
    Friend WithEvents lblSaldo2 As Windows.Forms.Label
    Friend WithEvents lblSaldo3 As Windows.Forms.Label
    Friend WithEvents lblSaldo4 As Windows.Forms.Label
    Friend WithEvents lblSaldo5 As Windows.Forms.Label
    Friend WithEvents lblSaldo6 As Windows.Forms.Label
    Friend WithEvents lblSaldo7 As Windows.Forms.Label
    Friend WithEvents ToolDescripcion As Windows.Forms.ToolTip
End Class
