<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResumenMovimientos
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblTao = New System.Windows.Forms.Label()
        Me.lblSantaRosa = New System.Windows.Forms.Label()
        Me.lblFMCH = New System.Windows.Forms.Label()
        Me.lblMovil = New System.Windows.Forms.Label()
        Me.lblPipas = New System.Windows.Forms.Label()
        Me.lblSumaInventario = New System.Windows.Forms.Label()
        Me.lblVentaGarza1 = New System.Windows.Forms.Label()
        Me.lblVentaGarza2 = New System.Windows.Forms.Label()
        Me.lblVentaDispensario = New System.Windows.Forms.Label()
        Me.lblDiferenciasLecturas = New System.Windows.Forms.Label()
        Me.lblFinalDispensario = New System.Windows.Forms.Label()
        Me.lblFinalGarza2 = New System.Windows.Forms.Label()
        Me.lblFinalGarza = New System.Windows.Forms.Label()
        Me.lblInicialGarza = New System.Windows.Forms.Label()
        Me.lblInicialGarza2 = New System.Windows.Forms.Label()
        Me.lblInicialDispensario = New System.Windows.Forms.Label()
        Me.lblCompras = New System.Windows.Forms.Label()
        Me.txtComprasOtros = New System.Windows.Forms.TextBox()
        Me.txtTraspasos = New System.Windows.Forms.TextBox()
        Me.txtCalibracion = New System.Windows.Forms.TextBox()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSumaEntradas = New System.Windows.Forms.Label()
        Me.lblRemisiones = New System.Windows.Forms.Label()
        Me.lblAutoconsumos = New System.Windows.Forms.Label()
        Me.txtOtrosVehiculos = New System.Windows.Forms.TextBox()
        Me.lblTraspasos = New System.Windows.Forms.Label()
        Me.txtCalibraciones = New System.Windows.Forms.TextBox()
        Me.txtCalibraciones2 = New System.Windows.Forms.TextBox()
        Me.txtMantenimiento = New System.Windows.Forms.TextBox()
        Me.txtMantenimientos = New System.Windows.Forms.TextBox()
        Me.lblSumaSalidas = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblFinalTeorico = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtInventarioFisico = New System.Windows.Forms.TextBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lblGranDiferencia = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblRemisionesFacturadas = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblRemisionesporFacturar = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblRemisionesConsignacion = New System.Windows.Forms.Label()
        Me.lblTotalRemisiones = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblVentaTotal = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblDiferenciaVentas = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblSumaR = New System.Windows.Forms.Label()
        Me.lblSumaA = New System.Windows.Forms.Label()
        Me.lblSumaITLOG = New System.Windows.Forms.Label()
        Me.MensajeControl = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblSucursal = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.MensajeError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblT1, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblT2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTao, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSantaRosa, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFMCH, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMovil, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPipas, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSumaInventario, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVentaGarza1, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVentaGarza2, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVentaDispensario, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDiferenciasLecturas, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFinalDispensario, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFinalGarza2, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFinalGarza, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblInicialGarza, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblInicialGarza2, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblInicialDispensario, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCompras, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtComprasOtros, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTraspasos, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCalibracion, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl8, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl7, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl6, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSumaEntradas, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemisiones, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAutoconsumos, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOtrosVehiculos, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTraspasos, 4, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCalibraciones, 4, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCalibraciones2, 4, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.txtMantenimiento, 4, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.txtMantenimientos, 4, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSumaSalidas, 4, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl3, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl1, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl5, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl4, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl2, 1, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFinalTeorico, 4, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 3, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.txtInventarioFisico, 4, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl9, 3, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGranDiferencia, 4, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 3, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 1, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemisionesFacturadas, 2, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 1, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemisionesporFacturar, 2, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 1, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRemisionesConsignacion, 2, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotalRemisiones, 2, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 1, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 2, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 1, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 1, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVentaTotal, 2, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 1, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDiferenciaVentas, 2, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 1, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSumaR, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSumaA, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSumaITLOG, 3, 25)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 91)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 33
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 3.030302!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 648)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label26, 3)
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(161, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(483, 17)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "Inventario T1:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(161, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(483, 17)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Inventario T2:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label27, 3)
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(161, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(483, 17)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "Tanque TAO Laredo:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label29, 3)
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(161, 59)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(483, 17)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Tanque FIRSA:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label30, 3)
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(161, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(483, 17)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "Tanque FMC:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label31, 3)
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(161, 97)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(483, 17)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Inventario Móvil:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label32, 3)
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(161, 116)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(483, 17)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "Inventario Pipas:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label8, 8)
        Me.Label8.Size = New System.Drawing.Size(154, 150)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "INVENTARIOS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(161, 192)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(149, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Inicial/Final Dispensario:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(161, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Inicial/Final Garza 2:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(161, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(171, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Inicial/Final Garza1:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 154)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label11, 4)
        Me.Label11.Size = New System.Drawing.Size(154, 74)
        Me.Label11.TabIndex = 112
        Me.Label11.Text = "LECTURAS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1
        '
        Me.lblT1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblT1.AutoSize = True
        Me.lblT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.Location = New System.Drawing.Point(746, 2)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(33, 16)
        Me.lblT1.TabIndex = 70
        Me.lblT1.Text = "0.00"
        '
        'lblT2
        '
        Me.lblT2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblT2.AutoSize = True
        Me.lblT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.Location = New System.Drawing.Point(746, 21)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(33, 16)
        Me.lblT2.TabIndex = 71
        Me.lblT2.Text = "0.00"
        '
        'lblTao
        '
        Me.lblTao.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTao.AutoSize = True
        Me.lblTao.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTao.Location = New System.Drawing.Point(746, 40)
        Me.lblTao.Name = "lblTao"
        Me.lblTao.Size = New System.Drawing.Size(33, 16)
        Me.lblTao.TabIndex = 72
        Me.lblTao.Text = "0.00"
        '
        'lblSantaRosa
        '
        Me.lblSantaRosa.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSantaRosa.AutoSize = True
        Me.lblSantaRosa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSantaRosa.Location = New System.Drawing.Point(746, 59)
        Me.lblSantaRosa.Name = "lblSantaRosa"
        Me.lblSantaRosa.Size = New System.Drawing.Size(33, 16)
        Me.lblSantaRosa.TabIndex = 73
        Me.lblSantaRosa.Text = "0.00"
        '
        'lblFMCH
        '
        Me.lblFMCH.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFMCH.AutoSize = True
        Me.lblFMCH.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMCH.Location = New System.Drawing.Point(746, 78)
        Me.lblFMCH.Name = "lblFMCH"
        Me.lblFMCH.Size = New System.Drawing.Size(33, 16)
        Me.lblFMCH.TabIndex = 74
        Me.lblFMCH.Text = "0.00"
        '
        'lblMovil
        '
        Me.lblMovil.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblMovil.AutoSize = True
        Me.lblMovil.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMovil.Location = New System.Drawing.Point(746, 97)
        Me.lblMovil.Name = "lblMovil"
        Me.lblMovil.Size = New System.Drawing.Size(33, 16)
        Me.lblMovil.TabIndex = 75
        Me.lblMovil.Text = "0.00"
        '
        'lblPipas
        '
        Me.lblPipas.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPipas.AutoSize = True
        Me.lblPipas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipas.Location = New System.Drawing.Point(746, 116)
        Me.lblPipas.Name = "lblPipas"
        Me.lblPipas.Size = New System.Drawing.Size(33, 16)
        Me.lblPipas.TabIndex = 76
        Me.lblPipas.Text = "0.00"
        '
        'lblSumaInventario
        '
        Me.lblSumaInventario.AutoSize = True
        Me.lblSumaInventario.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSumaInventario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaInventario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaInventario.Location = New System.Drawing.Point(652, 135)
        Me.lblSumaInventario.Name = "lblSumaInventario"
        Me.lblSumaInventario.Size = New System.Drawing.Size(127, 17)
        Me.lblSumaInventario.TabIndex = 98
        Me.lblSumaInventario.Text = "0.00"
        Me.lblSumaInventario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVentaGarza1
        '
        Me.lblVentaGarza1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblVentaGarza1.AutoSize = True
        Me.lblVentaGarza1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVentaGarza1.Location = New System.Drawing.Point(746, 154)
        Me.lblVentaGarza1.Name = "lblVentaGarza1"
        Me.lblVentaGarza1.Size = New System.Drawing.Size(33, 16)
        Me.lblVentaGarza1.TabIndex = 28
        Me.lblVentaGarza1.Text = "0.00"
        Me.lblVentaGarza1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVentaGarza2
        '
        Me.lblVentaGarza2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblVentaGarza2.AutoSize = True
        Me.lblVentaGarza2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVentaGarza2.Location = New System.Drawing.Point(746, 173)
        Me.lblVentaGarza2.Name = "lblVentaGarza2"
        Me.lblVentaGarza2.Size = New System.Drawing.Size(33, 16)
        Me.lblVentaGarza2.TabIndex = 31
        Me.lblVentaGarza2.Text = "0.00"
        Me.lblVentaGarza2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVentaDispensario
        '
        Me.lblVentaDispensario.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblVentaDispensario.AutoSize = True
        Me.lblVentaDispensario.BackColor = System.Drawing.Color.White
        Me.lblVentaDispensario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVentaDispensario.Location = New System.Drawing.Point(746, 192)
        Me.lblVentaDispensario.Name = "lblVentaDispensario"
        Me.lblVentaDispensario.Size = New System.Drawing.Size(33, 16)
        Me.lblVentaDispensario.TabIndex = 40
        Me.lblVentaDispensario.Text = "0.00"
        Me.lblVentaDispensario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferenciasLecturas
        '
        Me.lblDiferenciasLecturas.AutoSize = True
        Me.lblDiferenciasLecturas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDiferenciasLecturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferenciasLecturas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferenciasLecturas.Location = New System.Drawing.Point(649, 211)
        Me.lblDiferenciasLecturas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDiferenciasLecturas.Name = "lblDiferenciasLecturas"
        Me.lblDiferenciasLecturas.Size = New System.Drawing.Size(133, 17)
        Me.lblDiferenciasLecturas.TabIndex = 101
        Me.lblDiferenciasLecturas.Text = "0.00"
        Me.lblDiferenciasLecturas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFinalDispensario
        '
        Me.lblFinalDispensario.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFinalDispensario.AutoSize = True
        Me.lblFinalDispensario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalDispensario.Location = New System.Drawing.Point(611, 192)
        Me.lblFinalDispensario.Name = "lblFinalDispensario"
        Me.lblFinalDispensario.Size = New System.Drawing.Size(33, 16)
        Me.lblFinalDispensario.TabIndex = 39
        Me.lblFinalDispensario.Text = "0.00"
        Me.lblFinalDispensario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFinalGarza2
        '
        Me.lblFinalGarza2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFinalGarza2.AutoSize = True
        Me.lblFinalGarza2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalGarza2.Location = New System.Drawing.Point(611, 173)
        Me.lblFinalGarza2.Name = "lblFinalGarza2"
        Me.lblFinalGarza2.Size = New System.Drawing.Size(33, 16)
        Me.lblFinalGarza2.TabIndex = 30
        Me.lblFinalGarza2.Text = "0.00"
        Me.lblFinalGarza2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFinalGarza
        '
        Me.lblFinalGarza.AutoSize = True
        Me.lblFinalGarza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFinalGarza.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalGarza.Location = New System.Drawing.Point(473, 154)
        Me.lblFinalGarza.Name = "lblFinalGarza"
        Me.lblFinalGarza.Size = New System.Drawing.Size(171, 17)
        Me.lblFinalGarza.TabIndex = 27
        Me.lblFinalGarza.Text = "0.00"
        Me.lblFinalGarza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInicialGarza
        '
        Me.lblInicialGarza.AutoSize = True
        Me.lblInicialGarza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInicialGarza.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInicialGarza.Location = New System.Drawing.Point(340, 154)
        Me.lblInicialGarza.Name = "lblInicialGarza"
        Me.lblInicialGarza.Size = New System.Drawing.Size(125, 17)
        Me.lblInicialGarza.TabIndex = 26
        Me.lblInicialGarza.Text = "0.00"
        Me.lblInicialGarza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInicialGarza2
        '
        Me.lblInicialGarza2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblInicialGarza2.AutoSize = True
        Me.lblInicialGarza2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInicialGarza2.Location = New System.Drawing.Point(432, 173)
        Me.lblInicialGarza2.Name = "lblInicialGarza2"
        Me.lblInicialGarza2.Size = New System.Drawing.Size(33, 16)
        Me.lblInicialGarza2.TabIndex = 29
        Me.lblInicialGarza2.Text = "0.00"
        Me.lblInicialGarza2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInicialDispensario
        '
        Me.lblInicialDispensario.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblInicialDispensario.AutoSize = True
        Me.lblInicialDispensario.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInicialDispensario.Location = New System.Drawing.Point(432, 192)
        Me.lblInicialDispensario.Name = "lblInicialDispensario"
        Me.lblInicialDispensario.Size = New System.Drawing.Size(33, 16)
        Me.lblInicialDispensario.TabIndex = 38
        Me.lblInicialDispensario.Text = "0.00"
        Me.lblInicialDispensario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCompras
        '
        Me.lblCompras.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCompras.AutoSize = True
        Me.lblCompras.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompras.Location = New System.Drawing.Point(746, 230)
        Me.lblCompras.Name = "lblCompras"
        Me.lblCompras.Size = New System.Drawing.Size(33, 16)
        Me.lblCompras.TabIndex = 77
        Me.lblCompras.Text = "0.00"
        '
        'txtComprasOtros
        '
        Me.txtComprasOtros.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtComprasOtros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtComprasOtros.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprasOtros.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtComprasOtros.Location = New System.Drawing.Point(652, 252)
        Me.txtComprasOtros.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtComprasOtros.Name = "txtComprasOtros"
        Me.txtComprasOtros.Size = New System.Drawing.Size(120, 15)
        Me.txtComprasOtros.TabIndex = 94
        Me.txtComprasOtros.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTraspasos
        '
        Me.txtTraspasos.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtTraspasos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTraspasos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTraspasos.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtTraspasos.Location = New System.Drawing.Point(652, 271)
        Me.txtTraspasos.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtTraspasos.Name = "txtTraspasos"
        Me.txtTraspasos.Size = New System.Drawing.Size(120, 15)
        Me.txtTraspasos.TabIndex = 95
        Me.txtTraspasos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCalibracion
        '
        Me.txtCalibracion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCalibracion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCalibracion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibracion.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtCalibracion.Location = New System.Drawing.Point(652, 290)
        Me.txtCalibracion.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtCalibracion.Name = "txtCalibracion"
        Me.txtCalibracion.Size = New System.Drawing.Size(120, 15)
        Me.txtCalibracion.TabIndex = 96
        Me.txtCalibracion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl8, 3)
        Me.lbl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(161, 287)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(483, 17)
        Me.lbl8.TabIndex = 62
        Me.lbl8.Text = "Descarga por Calibración:"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl7, 3)
        Me.lbl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(161, 268)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(483, 17)
        Me.lbl7.TabIndex = 61
        Me.lbl7.Text = "Traspasos por Entrada:"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl6, 3)
        Me.lbl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(161, 249)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(483, 17)
        Me.lbl6.TabIndex = 60
        Me.lbl6.Text = "Compras Otros:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label33, 3)
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(161, 230)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(483, 17)
        Me.Label33.TabIndex = 59
        Me.Label33.Text = "Compras Pemex:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 230)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label3, 5)
        Me.Label3.Size = New System.Drawing.Size(154, 93)
        Me.Label3.TabIndex = 113
        Me.Label3.Text = "ENTRADAS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSumaEntradas
        '
        Me.lblSumaEntradas.AutoSize = True
        Me.lblSumaEntradas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSumaEntradas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaEntradas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaEntradas.Location = New System.Drawing.Point(649, 306)
        Me.lblSumaEntradas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSumaEntradas.Name = "lblSumaEntradas"
        Me.lblSumaEntradas.Size = New System.Drawing.Size(133, 17)
        Me.lblSumaEntradas.TabIndex = 104
        Me.lblSumaEntradas.Text = "0.00"
        Me.lblSumaEntradas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRemisiones
        '
        Me.lblRemisiones.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRemisiones.AutoSize = True
        Me.lblRemisiones.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisiones.Location = New System.Drawing.Point(746, 325)
        Me.lblRemisiones.Name = "lblRemisiones"
        Me.lblRemisiones.Size = New System.Drawing.Size(33, 16)
        Me.lblRemisiones.TabIndex = 33
        Me.lblRemisiones.Text = "0.00"
        Me.lblRemisiones.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAutoconsumos
        '
        Me.lblAutoconsumos.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblAutoconsumos.AutoSize = True
        Me.lblAutoconsumos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutoconsumos.Location = New System.Drawing.Point(746, 344)
        Me.lblAutoconsumos.Name = "lblAutoconsumos"
        Me.lblAutoconsumos.Size = New System.Drawing.Size(33, 16)
        Me.lblAutoconsumos.TabIndex = 41
        Me.lblAutoconsumos.Text = "0.00"
        Me.lblAutoconsumos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOtrosVehiculos
        '
        Me.txtOtrosVehiculos.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtOtrosVehiculos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtrosVehiculos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosVehiculos.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtOtrosVehiculos.Location = New System.Drawing.Point(652, 366)
        Me.txtOtrosVehiculos.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtOtrosVehiculos.Name = "txtOtrosVehiculos"
        Me.txtOtrosVehiculos.Size = New System.Drawing.Size(120, 15)
        Me.txtOtrosVehiculos.TabIndex = 91
        Me.txtOtrosVehiculos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTraspasos
        '
        Me.lblTraspasos.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTraspasos.AutoSize = True
        Me.lblTraspasos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraspasos.Location = New System.Drawing.Point(746, 382)
        Me.lblTraspasos.Name = "lblTraspasos"
        Me.lblTraspasos.Size = New System.Drawing.Size(33, 16)
        Me.lblTraspasos.TabIndex = 36
        Me.lblTraspasos.Text = "0.00"
        Me.lblTraspasos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCalibraciones
        '
        Me.txtCalibraciones.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCalibraciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCalibraciones.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibraciones.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtCalibraciones.Location = New System.Drawing.Point(652, 404)
        Me.txtCalibraciones.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtCalibraciones.Name = "txtCalibraciones"
        Me.txtCalibraciones.Size = New System.Drawing.Size(120, 15)
        Me.txtCalibraciones.TabIndex = 89
        Me.txtCalibraciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCalibraciones2
        '
        Me.txtCalibraciones2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCalibraciones2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCalibraciones2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibraciones2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtCalibraciones2.Location = New System.Drawing.Point(652, 423)
        Me.txtCalibraciones2.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtCalibraciones2.Name = "txtCalibraciones2"
        Me.txtCalibraciones2.Size = New System.Drawing.Size(120, 15)
        Me.txtCalibraciones2.TabIndex = 93
        Me.txtCalibraciones2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMantenimiento
        '
        Me.txtMantenimiento.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtMantenimiento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMantenimiento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMantenimiento.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtMantenimiento.Location = New System.Drawing.Point(652, 442)
        Me.txtMantenimiento.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtMantenimiento.Name = "txtMantenimiento"
        Me.txtMantenimiento.Size = New System.Drawing.Size(120, 15)
        Me.txtMantenimiento.TabIndex = 92
        Me.txtMantenimiento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMantenimientos
        '
        Me.txtMantenimientos.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtMantenimientos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMantenimientos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMantenimientos.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtMantenimientos.Location = New System.Drawing.Point(652, 461)
        Me.txtMantenimientos.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtMantenimientos.Name = "txtMantenimientos"
        Me.txtMantenimientos.Size = New System.Drawing.Size(120, 15)
        Me.txtMantenimientos.TabIndex = 90
        Me.txtMantenimientos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSumaSalidas
        '
        Me.lblSumaSalidas.AutoSize = True
        Me.lblSumaSalidas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSumaSalidas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaSalidas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaSalidas.Location = New System.Drawing.Point(649, 477)
        Me.lblSumaSalidas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSumaSalidas.Name = "lblSumaSalidas"
        Me.lblSumaSalidas.Size = New System.Drawing.Size(133, 17)
        Me.lblSumaSalidas.TabIndex = 108
        Me.lblSumaSalidas.Text = "0.00"
        Me.lblSumaSalidas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(161, 325)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(304, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Salidas por ITLOG/ Remisiones:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label18, 2)
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(161, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(304, 17)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Salidas por ITLOG/ Autoconsumos:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl3, 3)
        Me.lbl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(161, 363)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(483, 17)
        Me.lbl3.TabIndex = 17
        Me.lbl3.Text = "Otros Vehículos:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label12, 3)
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(161, 382)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(483, 17)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Traspasos:"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl1, 3)
        Me.lbl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(161, 401)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(483, 17)
        Me.lbl1.TabIndex = 10
        Me.lbl1.Text = "Calibraciones Garza:"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl5, 3)
        Me.lbl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(161, 420)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(483, 17)
        Me.lbl5.TabIndex = 20
        Me.lbl5.Text = "Calibraciones Dispensario:"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl4, 3)
        Me.lbl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(161, 439)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(483, 17)
        Me.lbl4.TabIndex = 19
        Me.lbl4.Text = "Mantenimiento Garza:"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbl2, 3)
        Me.lbl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(161, 458)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(483, 17)
        Me.lbl2.TabIndex = 11
        Me.lbl2.Text = "Mantenimiento Dispensario:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 325)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label7, 9)
        Me.Label7.Size = New System.Drawing.Size(154, 169)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "SALIDAS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(2, 496)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label13, 7)
        Me.Label13.Size = New System.Drawing.Size(154, 150)
        Me.Label13.TabIndex = 115
        Me.Label13.Text = "RESUMEN"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFinalTeorico
        '
        Me.lblFinalTeorico.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFinalTeorico.AutoSize = True
        Me.lblFinalTeorico.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalTeorico.Location = New System.Drawing.Point(746, 515)
        Me.lblFinalTeorico.Name = "lblFinalTeorico"
        Me.lblFinalTeorico.Size = New System.Drawing.Size(33, 16)
        Me.lblFinalTeorico.TabIndex = 83
        Me.lblFinalTeorico.Text = "0.00"
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(501, 515)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(143, 16)
        Me.Label39.TabIndex = 65
        Me.Label39.Text = "Inventario Final Teórico:"
        '
        'txtInventarioFisico
        '
        Me.txtInventarioFisico.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtInventarioFisico.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInventarioFisico.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInventarioFisico.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.txtInventarioFisico.Location = New System.Drawing.Point(652, 537)
        Me.txtInventarioFisico.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.txtInventarioFisico.Name = "txtInventarioFisico"
        Me.txtInventarioFisico.Size = New System.Drawing.Size(120, 15)
        Me.txtInventarioFisico.TabIndex = 97
        Me.txtInventarioFisico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl9
        '
        Me.lbl9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(507, 534)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(137, 16)
        Me.lbl9.TabIndex = 66
        Me.lbl9.Text = "Inventario Final Físico:"
        '
        'lblGranDiferencia
        '
        Me.lblGranDiferencia.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblGranDiferencia.AutoSize = True
        Me.lblGranDiferencia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGranDiferencia.Location = New System.Drawing.Point(746, 553)
        Me.lblGranDiferencia.Name = "lblGranDiferencia"
        Me.lblGranDiferencia.Size = New System.Drawing.Size(33, 16)
        Me.lblGranDiferencia.TabIndex = 85
        Me.lblGranDiferencia.Text = "0.00"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(575, 553)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 16)
        Me.Label17.TabIndex = 109
        Me.Label17.Text = "Diferencia:"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(161, 496)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Remision Facturada:"
        '
        'lblRemisionesFacturadas
        '
        Me.lblRemisionesFacturadas.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRemisionesFacturadas.AutoSize = True
        Me.lblRemisionesFacturadas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionesFacturadas.Location = New System.Drawing.Point(432, 496)
        Me.lblRemisionesFacturadas.Name = "lblRemisionesFacturadas"
        Me.lblRemisionesFacturadas.Size = New System.Drawing.Size(33, 16)
        Me.lblRemisionesFacturadas.TabIndex = 45
        Me.lblRemisionesFacturadas.Text = "0.00"
        Me.lblRemisionesFacturadas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(161, 515)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(154, 16)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Remisiones por Facturar:"
        '
        'lblRemisionesporFacturar
        '
        Me.lblRemisionesporFacturar.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRemisionesporFacturar.AutoSize = True
        Me.lblRemisionesporFacturar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionesporFacturar.Location = New System.Drawing.Point(432, 515)
        Me.lblRemisionesporFacturar.Name = "lblRemisionesporFacturar"
        Me.lblRemisionesporFacturar.Size = New System.Drawing.Size(33, 16)
        Me.lblRemisionesporFacturar.TabIndex = 46
        Me.lblRemisionesporFacturar.Text = "0.00"
        Me.lblRemisionesporFacturar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(161, 534)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(162, 16)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Remisiones Consignación:"
        '
        'lblRemisionesConsignacion
        '
        Me.lblRemisionesConsignacion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRemisionesConsignacion.AutoSize = True
        Me.lblRemisionesConsignacion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionesConsignacion.Location = New System.Drawing.Point(432, 534)
        Me.lblRemisionesConsignacion.Name = "lblRemisionesConsignacion"
        Me.lblRemisionesConsignacion.Size = New System.Drawing.Size(33, 16)
        Me.lblRemisionesConsignacion.TabIndex = 47
        Me.lblRemisionesConsignacion.Text = "0.00"
        Me.lblRemisionesConsignacion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalRemisiones
        '
        Me.lblTotalRemisiones.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotalRemisiones.AutoSize = True
        Me.lblTotalRemisiones.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRemisiones.Location = New System.Drawing.Point(432, 572)
        Me.lblTotalRemisiones.Name = "lblTotalRemisiones"
        Me.lblTotalRemisiones.Size = New System.Drawing.Size(33, 16)
        Me.lblTotalRemisiones.TabIndex = 117
        Me.lblTotalRemisiones.Text = "0.00"
        Me.lblTotalRemisiones.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(161, 553)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(137, 16)
        Me.Label25.TabIndex = 118
        Me.Label25.Text = "Remisiones Traspaso:"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(432, 553)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 16)
        Me.Label28.TabIndex = 119
        Me.Label28.Text = "0.00"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(161, 591)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 16)
        Me.Label34.TabIndex = 120
        Me.Label34.Text = "Venta Total:"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(161, 572)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 16)
        Me.Label20.TabIndex = 116
        Me.Label20.Text = "Total Remisiones:"
        '
        'lblVentaTotal
        '
        Me.lblVentaTotal.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblVentaTotal.AutoSize = True
        Me.lblVentaTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVentaTotal.Location = New System.Drawing.Point(432, 591)
        Me.lblVentaTotal.Name = "lblVentaTotal"
        Me.lblVentaTotal.Size = New System.Drawing.Size(33, 16)
        Me.lblVentaTotal.TabIndex = 121
        Me.lblVentaTotal.Text = "0.00"
        Me.lblVentaTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(158, 610)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(177, 36)
        Me.Label36.TabIndex = 122
        Me.Label36.Text = "Diferencia:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiferenciaVentas
        '
        Me.lblDiferenciaVentas.AutoSize = True
        Me.lblDiferenciaVentas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDiferenciaVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferenciaVentas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferenciaVentas.Location = New System.Drawing.Point(337, 610)
        Me.lblDiferenciaVentas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDiferenciaVentas.Name = "lblDiferenciaVentas"
        Me.lblDiferenciaVentas.Size = New System.Drawing.Size(131, 36)
        Me.lblDiferenciaVentas.TabIndex = 123
        Me.lblDiferenciaVentas.Text = "0.00"
        Me.lblDiferenciaVentas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label41, 3)
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(158, 135)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(489, 17)
        Me.Label41.TabIndex = 67
        Me.Label41.Text = "Total:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(158, 211)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(489, 17)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Total:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 3)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(158, 306)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(489, 17)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "Total:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label14, 2)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(158, 477)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(310, 17)
        Me.Label14.TabIndex = 107
        Me.Label14.Text = "Total ITLOG/Remisión:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaR
        '
        Me.lblSumaR.AutoSize = True
        Me.lblSumaR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaR.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblSumaR.Location = New System.Drawing.Point(473, 325)
        Me.lblSumaR.Name = "lblSumaR"
        Me.lblSumaR.Size = New System.Drawing.Size(171, 17)
        Me.lblSumaR.TabIndex = 124
        Me.lblSumaR.Text = "R:"
        Me.lblSumaR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaA
        '
        Me.lblSumaA.AutoSize = True
        Me.lblSumaA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaA.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblSumaA.Location = New System.Drawing.Point(473, 344)
        Me.lblSumaA.Name = "lblSumaA"
        Me.lblSumaA.Size = New System.Drawing.Size(171, 17)
        Me.lblSumaA.TabIndex = 125
        Me.lblSumaA.Text = "A:"
        Me.lblSumaA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaITLOG
        '
        Me.lblSumaITLOG.AutoSize = True
        Me.lblSumaITLOG.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSumaITLOG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaITLOG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSumaITLOG.Location = New System.Drawing.Point(473, 477)
        Me.lblSumaITLOG.Name = "lblSumaITLOG"
        Me.lblSumaITLOG.Size = New System.Drawing.Size(171, 17)
        Me.lblSumaITLOG.TabIndex = 126
        Me.lblSumaITLOG.Text = "0.00"
        Me.lblSumaITLOG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(790, 742)
        Me.TableLayoutPanel2.TabIndex = 23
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
        Me.BarraMenu.Size = New System.Drawing.Size(784, 53)
        Me.BarraMenu.TabIndex = 99
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.73469!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.93367!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.20408!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblSucursal, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblFecha, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 62)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(784, 23)
        Me.TableLayoutPanel3.TabIndex = 100
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 20)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Sucursal:"
        '
        'lblSucursal
        '
        Me.lblSucursal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblSucursal.AutoSize = True
        Me.lblSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucursal.Location = New System.Drawing.Point(95, 1)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(97, 20)
        Me.lblSucursal.TabIndex = 6
        Me.lblSucursal.Text = "Inicial Garza1:"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(510, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 20)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Fecha:"
        '
        'lblFecha
        '
        Me.lblFecha.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Location = New System.Drawing.Point(590, 1)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(97, 20)
        Me.lblFecha.TabIndex = 7
        Me.lblFecha.Text = "Inicial Garza1:"
        '
        'MensajeError
        '
        Me.MensajeError.ContainerControl = Me
        '
        'frmResumenMovimientos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(790, 742)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmResumenMovimientos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmResumenMovimientos"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.MensajeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblInicialGarza As System.Windows.Forms.Label
    Friend WithEvents lblFinalGarza As System.Windows.Forms.Label
    Friend WithEvents lblVentaGarza1 As System.Windows.Forms.Label
    Friend WithEvents lblInicialGarza2 As System.Windows.Forms.Label
    Friend WithEvents lblFinalGarza2 As System.Windows.Forms.Label
    Friend WithEvents lblVentaGarza2 As System.Windows.Forms.Label
    Friend WithEvents lblRemisiones As System.Windows.Forms.Label
    Friend WithEvents lblTraspasos As System.Windows.Forms.Label
    Friend WithEvents lblInicialDispensario As System.Windows.Forms.Label
    Friend WithEvents lblFinalDispensario As System.Windows.Forms.Label
    Friend WithEvents lblVentaDispensario As System.Windows.Forms.Label
    Friend WithEvents lblAutoconsumos As System.Windows.Forms.Label
    Friend WithEvents lblRemisionesFacturadas As System.Windows.Forms.Label
    Friend WithEvents lblRemisionesporFacturar As System.Windows.Forms.Label
    Friend WithEvents lblRemisionesConsignacion As System.Windows.Forms.Label
    Friend WithEvents MensajeControl As System.Windows.Forms.ToolTip
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblTao As System.Windows.Forms.Label
    Friend WithEvents lblSantaRosa As System.Windows.Forms.Label
    Friend WithEvents lblFMCH As System.Windows.Forms.Label
    Friend WithEvents lblMovil As System.Windows.Forms.Label
    Friend WithEvents lblPipas As System.Windows.Forms.Label
    Friend WithEvents lblCompras As System.Windows.Forms.Label
    Friend WithEvents lblFinalTeorico As System.Windows.Forms.Label
    Friend WithEvents lblGranDiferencia As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents MensajeError As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtCalibraciones As System.Windows.Forms.TextBox
    Friend WithEvents txtMantenimientos As System.Windows.Forms.TextBox
    Friend WithEvents txtOtrosVehiculos As System.Windows.Forms.TextBox
    Friend WithEvents txtMantenimiento As System.Windows.Forms.TextBox
    Friend WithEvents txtCalibraciones2 As System.Windows.Forms.TextBox
    Friend WithEvents txtComprasOtros As System.Windows.Forms.TextBox
    Friend WithEvents txtTraspasos As System.Windows.Forms.TextBox
    Friend WithEvents txtCalibracion As System.Windows.Forms.TextBox
    Friend WithEvents txtInventarioFisico As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblSucursal As System.Windows.Forms.Label
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents lblSumaInventario As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDiferenciasLecturas As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSumaEntradas As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblSumaSalidas As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblTotalRemisiones As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblVentaTotal As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblDiferenciaVentas As System.Windows.Forms.Label
    Friend WithEvents lblSumaR As System.Windows.Forms.Label
    Friend WithEvents lblSumaA As System.Windows.Forms.Label
    Friend WithEvents lblSumaITLOG As System.Windows.Forms.Label
End Class
