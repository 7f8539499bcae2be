<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaldosConsignacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblUltimaFactura3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblUltimaRemision3 = New System.Windows.Forms.Label()
        Me.lblCapacidadMaxima3 = New System.Windows.Forms.Label()
        Me.tlp3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCliente3 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblLitrosRemision3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblUltimaFactura1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblUltimaRemision1 = New System.Windows.Forms.Label()
        Me.lblCapacidadMaxima1 = New System.Windows.Forms.Label()
        Me.tlp1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCliente1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblLitrosRemision1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblUltimaFactura2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblUltimaRemision2 = New System.Windows.Forms.Label()
        Me.lblCapacidadMaxima2 = New System.Windows.Forms.Label()
        Me.tlp2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCliente2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblLitrosRemision2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.3508!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.6492!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(799, 439)
        Me.TableLayoutPanel2.TabIndex = 1011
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
        Me.BarraMenu.Size = New System.Drawing.Size(793, 57)
        Me.BarraMenu.TabIndex = 1010
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 66)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(793, 370)
        Me.TableLayoutPanel1.TabIndex = 1011
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.5641!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.4359!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label14, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.lblUltimaFactura3, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Label16, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblUltimaRemision3, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblCapacidadMaxima3, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.tlp3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblCliente3, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label20, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label21, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblLitrosRemision3, 1, 2)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(5, 189)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(387, 176)
        Me.TableLayoutPanel6.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 154)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(118, 20)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Ultima Fact:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUltimaFactura3
        '
        Me.lblUltimaFactura3.AutoSize = True
        Me.lblUltimaFactura3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblUltimaFactura3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUltimaFactura3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lblUltimaFactura3.Location = New System.Drawing.Point(131, 154)
        Me.lblUltimaFactura3.Name = "lblUltimaFactura3"
        Me.lblUltimaFactura3.Size = New System.Drawing.Size(251, 20)
        Me.lblUltimaFactura3.TabIndex = 8
        Me.lblUltimaFactura3.Text = "Label1"
        Me.lblUltimaFactura3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 132)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(118, 20)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Ultima Rem:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUltimaRemision3
        '
        Me.lblUltimaRemision3.AutoSize = True
        Me.lblUltimaRemision3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUltimaRemision3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lblUltimaRemision3.Location = New System.Drawing.Point(131, 132)
        Me.lblUltimaRemision3.Name = "lblUltimaRemision3"
        Me.lblUltimaRemision3.Size = New System.Drawing.Size(251, 20)
        Me.lblUltimaRemision3.TabIndex = 6
        Me.lblUltimaRemision3.Text = "Label6"
        Me.lblUltimaRemision3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCapacidadMaxima3
        '
        Me.lblCapacidadMaxima3.AutoSize = True
        Me.lblCapacidadMaxima3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCapacidadMaxima3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacidadMaxima3.Location = New System.Drawing.Point(131, 88)
        Me.lblCapacidadMaxima3.Name = "lblCapacidadMaxima3"
        Me.lblCapacidadMaxima3.Size = New System.Drawing.Size(251, 20)
        Me.lblCapacidadMaxima3.TabIndex = 3
        Me.lblCapacidadMaxima3.Text = "Label3"
        Me.lblCapacidadMaxima3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlp3
        '
        Me.tlp3.BackgroundImage = My.Resources._4cuarto
        Me.tlp3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tlp3.ColumnCount = 1
        Me.tlp3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3.Location = New System.Drawing.Point(5, 5)
        Me.tlp3.Name = "tlp3"
        Me.tlp3.RowCount = 1
        Me.tlp3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3.Size = New System.Drawing.Size(118, 78)
        Me.tlp3.TabIndex = 0
        '
        'lblCliente3
        '
        Me.lblCliente3.AutoSize = True
        Me.lblCliente3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblCliente3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente3.Location = New System.Drawing.Point(131, 2)
        Me.lblCliente3.Name = "lblCliente3"
        Me.lblCliente3.Size = New System.Drawing.Size(251, 84)
        Me.lblCliente3.TabIndex = 1
        Me.lblCliente3.Text = "COMBUSTIBLES DEL SUR"
        Me.lblCliente3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(118, 20)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Cap Max:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 20)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Ltos Rem:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLitrosRemision3
        '
        Me.lblLitrosRemision3.AutoSize = True
        Me.lblLitrosRemision3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblLitrosRemision3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLitrosRemision3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLitrosRemision3.Location = New System.Drawing.Point(131, 110)
        Me.lblLitrosRemision3.Name = "lblLitrosRemision3"
        Me.lblLitrosRemision3.Size = New System.Drawing.Size(251, 20)
        Me.lblLitrosRemision3.TabIndex = 4
        Me.lblLitrosRemision3.Text = "Label4"
        Me.lblLitrosRemision3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.5641!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.4359!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblUltimaFactura1, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblUltimaRemision1, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCapacidadMaxima1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.tlp1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblCliente1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLitrosRemision1, 1, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(387, 176)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 20)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Ultima Fact:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUltimaFactura1
        '
        Me.lblUltimaFactura1.AutoSize = True
        Me.lblUltimaFactura1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblUltimaFactura1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUltimaFactura1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lblUltimaFactura1.Location = New System.Drawing.Point(131, 154)
        Me.lblUltimaFactura1.Name = "lblUltimaFactura1"
        Me.lblUltimaFactura1.Size = New System.Drawing.Size(251, 20)
        Me.lblUltimaFactura1.TabIndex = 8
        Me.lblUltimaFactura1.Text = "Label1"
        Me.lblUltimaFactura1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Ultima Rem:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUltimaRemision1
        '
        Me.lblUltimaRemision1.AutoSize = True
        Me.lblUltimaRemision1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUltimaRemision1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lblUltimaRemision1.Location = New System.Drawing.Point(131, 132)
        Me.lblUltimaRemision1.Name = "lblUltimaRemision1"
        Me.lblUltimaRemision1.Size = New System.Drawing.Size(251, 20)
        Me.lblUltimaRemision1.TabIndex = 6
        Me.lblUltimaRemision1.Text = "Label6"
        Me.lblUltimaRemision1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCapacidadMaxima1
        '
        Me.lblCapacidadMaxima1.AutoSize = True
        Me.lblCapacidadMaxima1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCapacidadMaxima1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacidadMaxima1.Location = New System.Drawing.Point(131, 88)
        Me.lblCapacidadMaxima1.Name = "lblCapacidadMaxima1"
        Me.lblCapacidadMaxima1.Size = New System.Drawing.Size(251, 20)
        Me.lblCapacidadMaxima1.TabIndex = 3
        Me.lblCapacidadMaxima1.Text = "Label3"
        Me.lblCapacidadMaxima1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlp1
        '
        Me.tlp1.BackgroundImage = My.Resources._4cuarto
        Me.tlp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tlp1.ColumnCount = 1
        Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp1.Location = New System.Drawing.Point(5, 5)
        Me.tlp1.Name = "tlp1"
        Me.tlp1.RowCount = 1
        Me.tlp1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp1.Size = New System.Drawing.Size(118, 78)
        Me.tlp1.TabIndex = 0
        '
        'lblCliente1
        '
        Me.lblCliente1.AutoSize = True
        Me.lblCliente1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblCliente1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente1.Location = New System.Drawing.Point(131, 2)
        Me.lblCliente1.Name = "lblCliente1"
        Me.lblCliente1.Size = New System.Drawing.Size(251, 84)
        Me.lblCliente1.TabIndex = 1
        Me.lblCliente1.Text = "TRANSPORTES DEL VALLE"
        Me.lblCliente1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cap Max:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Ltos Rem:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLitrosRemision1
        '
        Me.lblLitrosRemision1.AutoSize = True
        Me.lblLitrosRemision1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblLitrosRemision1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLitrosRemision1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLitrosRemision1.Location = New System.Drawing.Point(131, 110)
        Me.lblLitrosRemision1.Name = "lblLitrosRemision1"
        Me.lblLitrosRemision1.Size = New System.Drawing.Size(251, 20)
        Me.lblLitrosRemision1.TabIndex = 4
        Me.lblLitrosRemision1.Text = "Label4"
        Me.lblLitrosRemision1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.5641!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.4359!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.lblUltimaFactura2, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblUltimaRemision2, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCapacidadMaxima2, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.tlp2, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCliente2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lblLitrosRemision2, 1, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(400, 5)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(388, 176)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Ultima Fact:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUltimaFactura2
        '
        Me.lblUltimaFactura2.AutoSize = True
        Me.lblUltimaFactura2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblUltimaFactura2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUltimaFactura2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lblUltimaFactura2.Location = New System.Drawing.Point(131, 154)
        Me.lblUltimaFactura2.Name = "lblUltimaFactura2"
        Me.lblUltimaFactura2.Size = New System.Drawing.Size(252, 20)
        Me.lblUltimaFactura2.TabIndex = 8
        Me.lblUltimaFactura2.Text = "Label1"
        Me.lblUltimaFactura2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Ultima Rem:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUltimaRemision2
        '
        Me.lblUltimaRemision2.AutoSize = True
        Me.lblUltimaRemision2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUltimaRemision2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.lblUltimaRemision2.Location = New System.Drawing.Point(131, 132)
        Me.lblUltimaRemision2.Name = "lblUltimaRemision2"
        Me.lblUltimaRemision2.Size = New System.Drawing.Size(252, 20)
        Me.lblUltimaRemision2.TabIndex = 6
        Me.lblUltimaRemision2.Text = "Label6"
        Me.lblUltimaRemision2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCapacidadMaxima2
        '
        Me.lblCapacidadMaxima2.AutoSize = True
        Me.lblCapacidadMaxima2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCapacidadMaxima2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacidadMaxima2.Location = New System.Drawing.Point(131, 88)
        Me.lblCapacidadMaxima2.Name = "lblCapacidadMaxima2"
        Me.lblCapacidadMaxima2.Size = New System.Drawing.Size(252, 20)
        Me.lblCapacidadMaxima2.TabIndex = 3
        Me.lblCapacidadMaxima2.Text = "Label3"
        Me.lblCapacidadMaxima2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlp2
        '
        Me.tlp2.BackgroundImage = My.Resources._4cuarto
        Me.tlp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tlp2.ColumnCount = 1
        Me.tlp2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp2.Location = New System.Drawing.Point(5, 5)
        Me.tlp2.Name = "tlp2"
        Me.tlp2.RowCount = 1
        Me.tlp2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp2.Size = New System.Drawing.Size(118, 78)
        Me.tlp2.TabIndex = 0
        '
        'lblCliente2
        '
        Me.lblCliente2.AutoSize = True
        Me.lblCliente2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblCliente2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente2.Location = New System.Drawing.Point(131, 2)
        Me.lblCliente2.Name = "lblCliente2"
        Me.lblCliente2.Size = New System.Drawing.Size(252, 84)
        Me.lblCliente2.TabIndex = 1
        Me.lblCliente2.Text = "DISTRIBUIDORA ALFA"
        Me.lblCliente2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 20)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Cap Max:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 20)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Ltos Rem:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLitrosRemision2
        '
        Me.lblLitrosRemision2.AutoSize = True
        Me.lblLitrosRemision2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lblLitrosRemision2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLitrosRemision2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLitrosRemision2.Location = New System.Drawing.Point(131, 110)
        Me.lblLitrosRemision2.Name = "lblLitrosRemision2"
        Me.lblLitrosRemision2.Size = New System.Drawing.Size(252, 20)
        Me.lblLitrosRemision2.TabIndex = 4
        Me.lblLitrosRemision2.Text = "Label4"
        Me.lblLitrosRemision2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSaldosConsignacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(799, 439)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSaldosConsignacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSaldosConsignacion"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblUltimaRemision1 As System.Windows.Forms.Label
    Friend WithEvents lblCapacidadMaxima1 As System.Windows.Forms.Label
    Friend WithEvents tlp1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCliente1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblLitrosRemision1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblUltimaFactura1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblUltimaFactura3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblUltimaRemision3 As System.Windows.Forms.Label
    Friend WithEvents lblCapacidadMaxima3 As System.Windows.Forms.Label
    Friend WithEvents tlp3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCliente3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblLitrosRemision3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblUltimaFactura2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblUltimaRemision2 As System.Windows.Forms.Label
    Friend WithEvents lblCapacidadMaxima2 As System.Windows.Forms.Label
    Friend WithEvents tlp2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCliente2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblLitrosRemision2 As System.Windows.Forms.Label
End Class
