Partial Class frmAsignaciones
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTipoVehiculo = New System.Windows.Forms.Label()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.lblUnidad = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblModelo = New System.Windows.Forms.Label()
        Me.lblObservaciones = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblKilometraje = New System.Windows.Forms.Label()
        Me.lblMarca = New System.Windows.Forms.Label()
        Me.lblEconomico = New System.Windows.Forms.Label()
        Me.lblPlacas = New System.Windows.Forms.Label()
        Me.lblNoLlantas = New System.Windows.Forms.Label()
        Me.lblRendimiento = New System.Windows.Forms.Label()
        Me.txtUnidad = New System.Windows.Forms.TextBox()
        Me.Menu_llantas = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Asignar = New System.Windows.Forms.ToolStripMenuItem()
        Me.LecturaKM = New System.Windows.Forms.ToolStripMenuItem()
        Me.Desmontar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Desecho = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mensaje_cursor = New System.Windows.Forms.ToolTip(Me.components)
        Me.Unidad_Tanque = New System.Windows.Forms.Panel()
        Me.TanquelblProf5 = New System.Windows.Forms.Label()
        Me.TanquelblProf6 = New System.Windows.Forms.Label()
        Me.TanquelblProf7 = New System.Windows.Forms.Label()
        Me.TanquelblProf8 = New System.Windows.Forms.Label()
        Me.TanqueLlanta5 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta5 = New System.Windows.Forms.Label()
        Me.TanqueLlanta6 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta6 = New System.Windows.Forms.Label()
        Me.TanqueLlanta7 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta7 = New System.Windows.Forms.Label()
        Me.TanqueLlanta8 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta8 = New System.Windows.Forms.Label()
        Me.TanquelblProf1 = New System.Windows.Forms.Label()
        Me.TanquelblProf2 = New System.Windows.Forms.Label()
        Me.TanquelblProf3 = New System.Windows.Forms.Label()
        Me.TanquelblProf4 = New System.Windows.Forms.Label()
        Me.TanqueLlanta1 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta1 = New System.Windows.Forms.Label()
        Me.TanqueLlanta2 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta2 = New System.Windows.Forms.Label()
        Me.TanqueLlanta3 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta3 = New System.Windows.Forms.Label()
        Me.TanqueLlanta4 = New System.Windows.Forms.Panel()
        Me.TanquelblLlanta4 = New System.Windows.Forms.Label()
        Me.Unidad_Patona = New System.Windows.Forms.Panel()
        Me.PatonalblProf19 = New System.Windows.Forms.Label()
        Me.PatonalblProf20 = New System.Windows.Forms.Label()
        Me.PatonalblProf21 = New System.Windows.Forms.Label()
        Me.PatonalblProf22 = New System.Windows.Forms.Label()
        Me.PatonaLlanta19 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta19 = New System.Windows.Forms.Label()
        Me.PatonaLlanta20 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta20 = New System.Windows.Forms.Label()
        Me.PatonaLlanta21 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta21 = New System.Windows.Forms.Label()
        Me.PatonaLlanta22 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta22 = New System.Windows.Forms.Label()
        Me.PatonalblProf11 = New System.Windows.Forms.Label()
        Me.PatonalblProf12 = New System.Windows.Forms.Label()
        Me.PatonalblProf13 = New System.Windows.Forms.Label()
        Me.PatonalblProf14 = New System.Windows.Forms.Label()
        Me.PatonaLlanta11 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta11 = New System.Windows.Forms.Label()
        Me.PatonaLlanta12 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta12 = New System.Windows.Forms.Label()
        Me.PatonaLlanta13 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta13 = New System.Windows.Forms.Label()
        Me.PatonaLlanta14 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta14 = New System.Windows.Forms.Label()
        Me.PatonalblProf7 = New System.Windows.Forms.Label()
        Me.PatonalblProf8 = New System.Windows.Forms.Label()
        Me.PatonalblProf9 = New System.Windows.Forms.Label()
        Me.PatonalblProf10 = New System.Windows.Forms.Label()
        Me.PatonaLlanta7 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta7 = New System.Windows.Forms.Label()
        Me.PatonaLlanta8 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta8 = New System.Windows.Forms.Label()
        Me.PatonaLlanta9 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta9 = New System.Windows.Forms.Label()
        Me.PatonaLlanta10 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta10 = New System.Windows.Forms.Label()
        Me.PatonalblProf3 = New System.Windows.Forms.Label()
        Me.PatonalblProf4 = New System.Windows.Forms.Label()
        Me.PatonalblProf5 = New System.Windows.Forms.Label()
        Me.PatonalblProf6 = New System.Windows.Forms.Label()
        Me.PatonaLlanta3 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta3 = New System.Windows.Forms.Label()
        Me.PatonaLlanta4 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta4 = New System.Windows.Forms.Label()
        Me.PatonaLlanta5 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta5 = New System.Windows.Forms.Label()
        Me.PatonaLlanta6 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta6 = New System.Windows.Forms.Label()
        Me.PatonalblProf15 = New System.Windows.Forms.Label()
        Me.PatonalblProf16 = New System.Windows.Forms.Label()
        Me.PatonalblProf17 = New System.Windows.Forms.Label()
        Me.PatonalblProf18 = New System.Windows.Forms.Label()
        Me.PatonalblProf2 = New System.Windows.Forms.Label()
        Me.PatonalblProf1 = New System.Windows.Forms.Label()
        Me.PatonaLlanta15 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta15 = New System.Windows.Forms.Label()
        Me.PatonaLlanta16 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta16 = New System.Windows.Forms.Label()
        Me.PatonaLlanta17 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta17 = New System.Windows.Forms.Label()
        Me.PatonaLlanta18 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta18 = New System.Windows.Forms.Label()
        Me.PatonaLlanta1 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta1 = New System.Windows.Forms.Label()
        Me.PatonaLlanta2 = New System.Windows.Forms.Panel()
        Me.PatonalblLlanta2 = New System.Windows.Forms.Label()
        Me.Unidad_Sencillo = New System.Windows.Forms.Panel()
        Me.SencillolblProf11 = New System.Windows.Forms.Label()
        Me.SencillolblProf12 = New System.Windows.Forms.Label()
        Me.SencillolblProf13 = New System.Windows.Forms.Label()
        Me.SencillolblProf14 = New System.Windows.Forms.Label()
        Me.SencilloLlanta11 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta11 = New System.Windows.Forms.Label()
        Me.SencilloLlanta12 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta12 = New System.Windows.Forms.Label()
        Me.SencilloLlanta13 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta13 = New System.Windows.Forms.Label()
        Me.SencilloLlanta14 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta14 = New System.Windows.Forms.Label()
        Me.SencillolblProf7 = New System.Windows.Forms.Label()
        Me.SencillolblProf8 = New System.Windows.Forms.Label()
        Me.SencillolblProf9 = New System.Windows.Forms.Label()
        Me.SencillolblProf10 = New System.Windows.Forms.Label()
        Me.SencilloLlanta7 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta7 = New System.Windows.Forms.Label()
        Me.SencilloLlanta8 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta8 = New System.Windows.Forms.Label()
        Me.SencilloLlanta9 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta9 = New System.Windows.Forms.Label()
        Me.SencilloLlanta10 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta10 = New System.Windows.Forms.Label()
        Me.SencillolblProf3 = New System.Windows.Forms.Label()
        Me.SencillolblProf4 = New System.Windows.Forms.Label()
        Me.SencillolblProf5 = New System.Windows.Forms.Label()
        Me.SencillolblProf6 = New System.Windows.Forms.Label()
        Me.SencilloLlanta3 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta3 = New System.Windows.Forms.Label()
        Me.SencilloLlanta4 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta4 = New System.Windows.Forms.Label()
        Me.SencilloLlanta5 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta5 = New System.Windows.Forms.Label()
        Me.SencilloLlanta6 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta6 = New System.Windows.Forms.Label()
        Me.SencillolblProf15 = New System.Windows.Forms.Label()
        Me.SencillolblProf16 = New System.Windows.Forms.Label()
        Me.SencillolblProf17 = New System.Windows.Forms.Label()
        Me.SencillolblProf18 = New System.Windows.Forms.Label()
        Me.SencillolblProf2 = New System.Windows.Forms.Label()
        Me.SencillolblProf1 = New System.Windows.Forms.Label()
        Me.SencilloLlanta15 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta15 = New System.Windows.Forms.Label()
        Me.SencilloLlanta16 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta16 = New System.Windows.Forms.Label()
        Me.SencilloLlanta17 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta17 = New System.Windows.Forms.Label()
        Me.SencilloLlanta18 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta18 = New System.Windows.Forms.Label()
        Me.SencilloLlanta1 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta1 = New System.Windows.Forms.Label()
        Me.SencilloLlanta2 = New System.Windows.Forms.Panel()
        Me.SencillolblLlanta2 = New System.Windows.Forms.Label()
        Me.Unidad_Rabon = New System.Windows.Forms.Panel()
        Me.RabonlblProf3 = New System.Windows.Forms.Label()
        Me.RabonlblProf4 = New System.Windows.Forms.Label()
        Me.RabonlblProf5 = New System.Windows.Forms.Label()
        Me.RabonlblProf6 = New System.Windows.Forms.Label()
        Me.RabonlblProf2 = New System.Windows.Forms.Label()
        Me.RabonlblProf1 = New System.Windows.Forms.Label()
        Me.RabonLlanta3 = New System.Windows.Forms.Panel()
        Me.RabonlblLlanta3 = New System.Windows.Forms.Label()
        Me.RabonLlanta4 = New System.Windows.Forms.Panel()
        Me.RabonlblLlanta4 = New System.Windows.Forms.Label()
        Me.RabonLlanta5 = New System.Windows.Forms.Panel()
        Me.RabonlblLlanta5 = New System.Windows.Forms.Label()
        Me.RabonLlanta6 = New System.Windows.Forms.Panel()
        Me.RabonlblLlanta6 = New System.Windows.Forms.Label()
        Me.RabonLlanta1 = New System.Windows.Forms.Panel()
        Me.RabonlblLlanta1 = New System.Windows.Forms.Label()
        Me.RabonLlanta2 = New System.Windows.Forms.Panel()
        Me.RabonlblLlanta2 = New System.Windows.Forms.Label()
        Me.Unidad_Torton = New System.Windows.Forms.Panel()
        Me.TortonlblProf7 = New System.Windows.Forms.Label()
        Me.TortonlblProf8 = New System.Windows.Forms.Label()
        Me.TortonlblProf9 = New System.Windows.Forms.Label()
        Me.TortonlblProf10 = New System.Windows.Forms.Label()
        Me.TortonlblProf3 = New System.Windows.Forms.Label()
        Me.TortonlblProf4 = New System.Windows.Forms.Label()
        Me.TortonlblProf5 = New System.Windows.Forms.Label()
        Me.TortonlblProf6 = New System.Windows.Forms.Label()
        Me.TortonlblProf2 = New System.Windows.Forms.Label()
        Me.TortonlblProf1 = New System.Windows.Forms.Label()
        Me.TortonLlanta7 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta7 = New System.Windows.Forms.Label()
        Me.TortonLlanta8 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta8 = New System.Windows.Forms.Label()
        Me.TortonLlanta3 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta3 = New System.Windows.Forms.Label()
        Me.TortonLlanta4 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta4 = New System.Windows.Forms.Label()
        Me.TortonLlanta9 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta9 = New System.Windows.Forms.Label()
        Me.TortonLlanta10 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta10 = New System.Windows.Forms.Label()
        Me.TortonLlanta5 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta5 = New System.Windows.Forms.Label()
        Me.TortonLlanta6 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta6 = New System.Windows.Forms.Label()
        Me.TortonLlanta1 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta1 = New System.Windows.Forms.Label()
        Me.TortonLlanta2 = New System.Windows.Forms.Panel()
        Me.TortonlblLlanta2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Menu_llantas.SuspendLayout()
        Me.Unidad_Tanque.SuspendLayout()
        Me.TanqueLlanta5.SuspendLayout()
        Me.TanqueLlanta6.SuspendLayout()
        Me.TanqueLlanta7.SuspendLayout()
        Me.TanqueLlanta8.SuspendLayout()
        Me.TanqueLlanta1.SuspendLayout()
        Me.TanqueLlanta2.SuspendLayout()
        Me.TanqueLlanta3.SuspendLayout()
        Me.TanqueLlanta4.SuspendLayout()
        Me.Unidad_Patona.SuspendLayout()
        Me.PatonaLlanta19.SuspendLayout()
        Me.PatonaLlanta20.SuspendLayout()
        Me.PatonaLlanta21.SuspendLayout()
        Me.PatonaLlanta22.SuspendLayout()
        Me.PatonaLlanta11.SuspendLayout()
        Me.PatonaLlanta12.SuspendLayout()
        Me.PatonaLlanta13.SuspendLayout()
        Me.PatonaLlanta14.SuspendLayout()
        Me.PatonaLlanta7.SuspendLayout()
        Me.PatonaLlanta8.SuspendLayout()
        Me.PatonaLlanta9.SuspendLayout()
        Me.PatonaLlanta10.SuspendLayout()
        Me.PatonaLlanta3.SuspendLayout()
        Me.PatonaLlanta4.SuspendLayout()
        Me.PatonaLlanta5.SuspendLayout()
        Me.PatonaLlanta6.SuspendLayout()
        Me.PatonaLlanta15.SuspendLayout()
        Me.PatonaLlanta16.SuspendLayout()
        Me.PatonaLlanta17.SuspendLayout()
        Me.PatonaLlanta18.SuspendLayout()
        Me.PatonaLlanta1.SuspendLayout()
        Me.PatonaLlanta2.SuspendLayout()
        Me.Unidad_Sencillo.SuspendLayout()
        Me.SencilloLlanta11.SuspendLayout()
        Me.SencilloLlanta12.SuspendLayout()
        Me.SencilloLlanta13.SuspendLayout()
        Me.SencilloLlanta14.SuspendLayout()
        Me.SencilloLlanta7.SuspendLayout()
        Me.SencilloLlanta8.SuspendLayout()
        Me.SencilloLlanta9.SuspendLayout()
        Me.SencilloLlanta10.SuspendLayout()
        Me.SencilloLlanta3.SuspendLayout()
        Me.SencilloLlanta4.SuspendLayout()
        Me.SencilloLlanta5.SuspendLayout()
        Me.SencilloLlanta6.SuspendLayout()
        Me.SencilloLlanta15.SuspendLayout()
        Me.SencilloLlanta16.SuspendLayout()
        Me.SencilloLlanta17.SuspendLayout()
        Me.SencilloLlanta18.SuspendLayout()
        Me.SencilloLlanta1.SuspendLayout()
        Me.SencilloLlanta2.SuspendLayout()
        Me.Unidad_Rabon.SuspendLayout()
        Me.RabonLlanta3.SuspendLayout()
        Me.RabonLlanta4.SuspendLayout()
        Me.RabonLlanta5.SuspendLayout()
        Me.RabonLlanta6.SuspendLayout()
        Me.RabonLlanta1.SuspendLayout()
        Me.RabonLlanta2.SuspendLayout()
        Me.Unidad_Torton.SuspendLayout()
        Me.TortonLlanta7.SuspendLayout()
        Me.TortonLlanta8.SuspendLayout()
        Me.TortonLlanta3.SuspendLayout()
        Me.TortonLlanta4.SuspendLayout()
        Me.TortonLlanta9.SuspendLayout()
        Me.TortonLlanta10.SuspendLayout()
        Me.TortonLlanta5.SuspendLayout()
        Me.TortonLlanta6.SuspendLayout()
        Me.TortonLlanta1.SuspendLayout()
        Me.TortonLlanta2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66833!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66833!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66833!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.665!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.665!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.665!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTipoVehiculo, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSerie, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnidad, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblModelo, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblObservaciones, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKilometraje, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMarca, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEconomico, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlacas, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNoLlantas, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRendimiento, 4, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(786, 197)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblTipoVehiculo
        '
        Me.lblTipoVehiculo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTipoVehiculo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoVehiculo.ForeColor = System.Drawing.Color.Black
        Me.lblTipoVehiculo.Location = New System.Drawing.Point(265, 150)
        Me.lblTipoVehiculo.Name = "lblTipoVehiculo"
        Me.lblTipoVehiculo.Size = New System.Drawing.Size(122, 45)
        Me.lblTipoVehiculo.TabIndex = 1019
        Me.lblTipoVehiculo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSerie
        '
        Me.lblSerie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSerie.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.ForeColor = System.Drawing.Color.Black
        Me.lblSerie.Location = New System.Drawing.Point(265, 86)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(122, 30)
        Me.lblSerie.TabIndex = 1016
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblUnidad
        '
        Me.lblUnidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnidad.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidad.ForeColor = System.Drawing.Color.Black
        Me.lblUnidad.Location = New System.Drawing.Point(5, 86)
        Me.lblUnidad.Name = "lblUnidad"
        Me.lblUnidad.Size = New System.Drawing.Size(122, 30)
        Me.lblUnidad.TabIndex = 1015
        Me.lblUnidad.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(262, 54)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 30)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "SERIE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(392, 54)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 30)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "MODELO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(522, 54)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 30)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "MARCA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(652, 54)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 30)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "OBSERVACIONES"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(132, 54)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 30)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ECONOMICO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 54)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID UNIDAD"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblModelo
        '
        Me.lblModelo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblModelo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.ForeColor = System.Drawing.Color.Black
        Me.lblModelo.Location = New System.Drawing.Point(395, 86)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Size = New System.Drawing.Size(122, 30)
        Me.lblModelo.TabIndex = 12
        Me.lblModelo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblObservaciones.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObservaciones.ForeColor = System.Drawing.Color.Black
        Me.lblObservaciones.Location = New System.Drawing.Point(652, 86)
        Me.lblObservaciones.Margin = New System.Windows.Forms.Padding(0)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.TableLayoutPanel1.SetRowSpan(Me.lblObservaciones, 3)
        Me.lblObservaciones.Size = New System.Drawing.Size(132, 109)
        Me.lblObservaciones.TabIndex = 14
        Me.lblObservaciones.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(132, 118)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 30)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "KILOMETRAJE"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(262, 118)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 30)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "TIPO VEHICULO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(392, 118)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 30)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "# LLANTAS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(522, 118)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 30)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "REND. X LITRO"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.TableLayoutPanel1.SetColumnSpan(Me.BarraMenu, 6)
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(2, 2)
        Me.BarraMenu.Margin = New System.Windows.Forms.Padding(0)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.BarraMenu.Size = New System.Drawing.Size(782, 50)
        Me.BarraMenu.TabIndex = 1013
        Me.BarraMenu.Titulo = "App Name"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 118)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 30)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "PLACAS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKilometraje
        '
        Me.lblKilometraje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKilometraje.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKilometraje.ForeColor = System.Drawing.Color.Black
        Me.lblKilometraje.Location = New System.Drawing.Point(135, 150)
        Me.lblKilometraje.Name = "lblKilometraje"
        Me.lblKilometraje.Size = New System.Drawing.Size(122, 45)
        Me.lblKilometraje.TabIndex = 10
        Me.lblKilometraje.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMarca
        '
        Me.lblMarca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMarca.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarca.ForeColor = System.Drawing.Color.Black
        Me.lblMarca.Location = New System.Drawing.Point(525, 86)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(122, 30)
        Me.lblMarca.TabIndex = 11
        Me.lblMarca.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEconomico
        '
        Me.lblEconomico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEconomico.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEconomico.ForeColor = System.Drawing.Color.Black
        Me.lblEconomico.Location = New System.Drawing.Point(135, 86)
        Me.lblEconomico.Name = "lblEconomico"
        Me.lblEconomico.Size = New System.Drawing.Size(122, 30)
        Me.lblEconomico.TabIndex = 9
        Me.lblEconomico.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPlacas
        '
        Me.lblPlacas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlacas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlacas.ForeColor = System.Drawing.Color.Black
        Me.lblPlacas.Location = New System.Drawing.Point(5, 150)
        Me.lblPlacas.Name = "lblPlacas"
        Me.lblPlacas.Size = New System.Drawing.Size(122, 45)
        Me.lblPlacas.TabIndex = 1014
        Me.lblPlacas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNoLlantas
        '
        Me.lblNoLlantas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNoLlantas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoLlantas.ForeColor = System.Drawing.Color.Black
        Me.lblNoLlantas.Location = New System.Drawing.Point(395, 150)
        Me.lblNoLlantas.Name = "lblNoLlantas"
        Me.lblNoLlantas.Size = New System.Drawing.Size(122, 45)
        Me.lblNoLlantas.TabIndex = 1017
        Me.lblNoLlantas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRendimiento
        '
        Me.lblRendimiento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRendimiento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRendimiento.ForeColor = System.Drawing.Color.Black
        Me.lblRendimiento.Location = New System.Drawing.Point(525, 150)
        Me.lblRendimiento.Name = "lblRendimiento"
        Me.lblRendimiento.Size = New System.Drawing.Size(122, 45)
        Me.lblRendimiento.TabIndex = 1018
        Me.lblRendimiento.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtUnidad
        '
        Me.txtUnidad.Enabled = False
        Me.txtUnidad.Location = New System.Drawing.Point(6, 251)
        Me.txtUnidad.Margin = New System.Windows.Forms.Padding(0)
        Me.txtUnidad.Multiline = True
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.Size = New System.Drawing.Size(128, 25)
        Me.txtUnidad.TabIndex = 8
        Me.txtUnidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUnidad.Visible = False
        '
        'Menu_llantas
        '
        Me.Menu_llantas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Asignar, Me.LecturaKM, Me.Desmontar, Me.Desecho})
        Me.Menu_llantas.Name = "ContextMenuStrip1"
        Me.Menu_llantas.Size = New System.Drawing.Size(135, 92)
        '
        'Asignar
        '
        Me.Asignar.Name = "Asignar"
        Me.Asignar.Size = New System.Drawing.Size(134, 22)
        Me.Asignar.Text = "Asignar"
        '
        'LecturaKM
        '
        Me.LecturaKM.Name = "LecturaKM"
        Me.LecturaKM.Size = New System.Drawing.Size(134, 22)
        Me.LecturaKM.Text = "Lectura Km"
        '
        'Desmontar
        '
        Me.Desmontar.Name = "Desmontar"
        Me.Desmontar.Size = New System.Drawing.Size(134, 22)
        Me.Desmontar.Text = "Desmontar"
        '
        'Desecho
        '
        Me.Desecho.Name = "Desecho"
        Me.Desecho.Size = New System.Drawing.Size(134, 22)
        Me.Desecho.Text = "Desecho"
        '
        'Unidad_Tanque
        '
        Me.Unidad_Tanque.BackgroundImage = My.Resources.Resources.UNIDAD_Tanque
        Me.Unidad_Tanque.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Unidad_Tanque.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf5)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf6)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf7)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf8)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta5)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta6)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta7)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta8)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf1)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf2)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf3)
        Me.Unidad_Tanque.Controls.Add(Me.TanquelblProf4)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta1)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta2)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta3)
        Me.Unidad_Tanque.Controls.Add(Me.TanqueLlanta4)
        Me.Unidad_Tanque.Location = New System.Drawing.Point(0, 198)
        Me.Unidad_Tanque.Name = "Unidad_Tanque"
        Me.Unidad_Tanque.Size = New System.Drawing.Size(786, 310)
        Me.Unidad_Tanque.TabIndex = 53
        '
        'TanquelblProf5
        '
        Me.TanquelblProf5.AutoSize = True
        Me.TanquelblProf5.Location = New System.Drawing.Point(415, 281)
        Me.TanquelblProf5.Name = "TanquelblProf5"
        Me.TanquelblProf5.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf5.TabIndex = 35
        Me.TanquelblProf5.Text = "----"
        '
        'TanquelblProf6
        '
        Me.TanquelblProf6.AutoSize = True
        Me.TanquelblProf6.Location = New System.Drawing.Point(415, 193)
        Me.TanquelblProf6.Name = "TanquelblProf6"
        Me.TanquelblProf6.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf6.TabIndex = 34
        Me.TanquelblProf6.Text = "----"
        '
        'TanquelblProf7
        '
        Me.TanquelblProf7.AutoSize = True
        Me.TanquelblProf7.Location = New System.Drawing.Point(415, 99)
        Me.TanquelblProf7.Name = "TanquelblProf7"
        Me.TanquelblProf7.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf7.TabIndex = 33
        Me.TanquelblProf7.Text = "----"
        '
        'TanquelblProf8
        '
        Me.TanquelblProf8.AutoSize = True
        Me.TanquelblProf8.Location = New System.Drawing.Point(415, 12)
        Me.TanquelblProf8.Name = "TanquelblProf8"
        Me.TanquelblProf8.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf8.TabIndex = 32
        Me.TanquelblProf8.Text = "----"
        '
        'TanqueLlanta5
        '
        Me.TanqueLlanta5.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta5.Controls.Add(Me.TanquelblLlanta5)
        Me.TanqueLlanta5.Location = New System.Drawing.Point(394, 250)
        Me.TanqueLlanta5.Name = "TanqueLlanta5"
        Me.TanqueLlanta5.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta5.TabIndex = 31
        '
        'TanquelblLlanta5
        '
        Me.TanquelblLlanta5.AutoSize = True
        Me.TanquelblLlanta5.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta5.Name = "TanquelblLlanta5"
        Me.TanquelblLlanta5.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta5.TabIndex = 0
        Me.TanquelblLlanta5.Text = "Label14"
        Me.TanquelblLlanta5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanqueLlanta6
        '
        Me.TanqueLlanta6.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta6.Controls.Add(Me.TanquelblLlanta6)
        Me.TanqueLlanta6.Location = New System.Drawing.Point(394, 213)
        Me.TanqueLlanta6.Name = "TanqueLlanta6"
        Me.TanqueLlanta6.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta6.TabIndex = 30
        '
        'TanquelblLlanta6
        '
        Me.TanquelblLlanta6.AutoSize = True
        Me.TanquelblLlanta6.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta6.Name = "TanquelblLlanta6"
        Me.TanquelblLlanta6.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta6.TabIndex = 0
        Me.TanquelblLlanta6.Text = "Label15"
        Me.TanquelblLlanta6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanqueLlanta7
        '
        Me.TanqueLlanta7.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta7.Controls.Add(Me.TanquelblLlanta7)
        Me.TanqueLlanta7.Location = New System.Drawing.Point(394, 66)
        Me.TanqueLlanta7.Name = "TanqueLlanta7"
        Me.TanqueLlanta7.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta7.TabIndex = 29
        '
        'TanquelblLlanta7
        '
        Me.TanquelblLlanta7.AutoSize = True
        Me.TanquelblLlanta7.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta7.Name = "TanquelblLlanta7"
        Me.TanquelblLlanta7.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta7.TabIndex = 0
        Me.TanquelblLlanta7.Text = "Label16"
        Me.TanquelblLlanta7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanqueLlanta8
        '
        Me.TanqueLlanta8.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta8.Controls.Add(Me.TanquelblLlanta8)
        Me.TanqueLlanta8.Location = New System.Drawing.Point(394, 31)
        Me.TanqueLlanta8.Name = "TanqueLlanta8"
        Me.TanqueLlanta8.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta8.TabIndex = 28
        '
        'TanquelblLlanta8
        '
        Me.TanquelblLlanta8.AutoSize = True
        Me.TanquelblLlanta8.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta8.Name = "TanquelblLlanta8"
        Me.TanquelblLlanta8.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta8.TabIndex = 0
        Me.TanquelblLlanta8.Text = "Label17"
        Me.TanquelblLlanta8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanquelblProf1
        '
        Me.TanquelblProf1.AutoSize = True
        Me.TanquelblProf1.Location = New System.Drawing.Point(291, 281)
        Me.TanquelblProf1.Name = "TanquelblProf1"
        Me.TanquelblProf1.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf1.TabIndex = 27
        Me.TanquelblProf1.Text = "----"
        '
        'TanquelblProf2
        '
        Me.TanquelblProf2.AutoSize = True
        Me.TanquelblProf2.Location = New System.Drawing.Point(291, 193)
        Me.TanquelblProf2.Name = "TanquelblProf2"
        Me.TanquelblProf2.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf2.TabIndex = 26
        Me.TanquelblProf2.Text = "----"
        '
        'TanquelblProf3
        '
        Me.TanquelblProf3.AutoSize = True
        Me.TanquelblProf3.Location = New System.Drawing.Point(291, 99)
        Me.TanquelblProf3.Name = "TanquelblProf3"
        Me.TanquelblProf3.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf3.TabIndex = 25
        Me.TanquelblProf3.Text = "----"
        '
        'TanquelblProf4
        '
        Me.TanquelblProf4.AutoSize = True
        Me.TanquelblProf4.Location = New System.Drawing.Point(291, 12)
        Me.TanquelblProf4.Name = "TanquelblProf4"
        Me.TanquelblProf4.Size = New System.Drawing.Size(19, 13)
        Me.TanquelblProf4.TabIndex = 24
        Me.TanquelblProf4.Text = "----"
        '
        'TanqueLlanta1
        '
        Me.TanqueLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta1.Controls.Add(Me.TanquelblLlanta1)
        Me.TanqueLlanta1.Location = New System.Drawing.Point(270, 250)
        Me.TanqueLlanta1.Name = "TanqueLlanta1"
        Me.TanqueLlanta1.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta1.TabIndex = 23
        '
        'TanquelblLlanta1
        '
        Me.TanquelblLlanta1.AutoSize = True
        Me.TanquelblLlanta1.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta1.Name = "TanquelblLlanta1"
        Me.TanquelblLlanta1.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta1.TabIndex = 0
        Me.TanquelblLlanta1.Text = "Label14"
        Me.TanquelblLlanta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanqueLlanta2
        '
        Me.TanqueLlanta2.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta2.Controls.Add(Me.TanquelblLlanta2)
        Me.TanqueLlanta2.Location = New System.Drawing.Point(270, 213)
        Me.TanqueLlanta2.Name = "TanqueLlanta2"
        Me.TanqueLlanta2.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta2.TabIndex = 22
        '
        'TanquelblLlanta2
        '
        Me.TanquelblLlanta2.AutoSize = True
        Me.TanquelblLlanta2.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta2.Name = "TanquelblLlanta2"
        Me.TanquelblLlanta2.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta2.TabIndex = 0
        Me.TanquelblLlanta2.Text = "Label15"
        Me.TanquelblLlanta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanqueLlanta3
        '
        Me.TanqueLlanta3.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta3.Controls.Add(Me.TanquelblLlanta3)
        Me.TanqueLlanta3.Location = New System.Drawing.Point(270, 68)
        Me.TanqueLlanta3.Name = "TanqueLlanta3"
        Me.TanqueLlanta3.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta3.TabIndex = 21
        '
        'TanquelblLlanta3
        '
        Me.TanquelblLlanta3.AutoSize = True
        Me.TanquelblLlanta3.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta3.Name = "TanquelblLlanta3"
        Me.TanquelblLlanta3.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta3.TabIndex = 0
        Me.TanquelblLlanta3.Text = "Label16"
        Me.TanquelblLlanta3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TanqueLlanta4
        '
        Me.TanqueLlanta4.BackColor = System.Drawing.Color.Transparent
        Me.TanqueLlanta4.Controls.Add(Me.TanquelblLlanta4)
        Me.TanqueLlanta4.Location = New System.Drawing.Point(270, 31)
        Me.TanqueLlanta4.Name = "TanqueLlanta4"
        Me.TanqueLlanta4.Size = New System.Drawing.Size(87, 24)
        Me.TanqueLlanta4.TabIndex = 20
        '
        'TanquelblLlanta4
        '
        Me.TanquelblLlanta4.AutoSize = True
        Me.TanquelblLlanta4.Location = New System.Drawing.Point(21, 6)
        Me.TanquelblLlanta4.Name = "TanquelblLlanta4"
        Me.TanquelblLlanta4.Size = New System.Drawing.Size(45, 13)
        Me.TanquelblLlanta4.TabIndex = 0
        Me.TanquelblLlanta4.Text = "Label17"
        Me.TanquelblLlanta4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unidad_Patona
        '
        Me.Unidad_Patona.BackgroundImage = My.Resources.Resources.Unidad_Patona1
        Me.Unidad_Patona.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Unidad_Patona.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf19)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf20)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf21)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf22)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta19)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta20)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta21)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta22)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf11)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf12)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf13)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf14)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta11)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta12)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta13)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta14)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf7)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf8)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf9)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf10)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta7)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta8)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta9)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta10)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf3)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf4)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf5)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf6)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta3)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta4)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta5)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta6)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf15)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf16)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf17)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf18)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf2)
        Me.Unidad_Patona.Controls.Add(Me.PatonalblProf1)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta15)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta16)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta17)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta18)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta1)
        Me.Unidad_Patona.Controls.Add(Me.PatonaLlanta2)
        Me.Unidad_Patona.Location = New System.Drawing.Point(-1, 198)
        Me.Unidad_Patona.Name = "Unidad_Patona"
        Me.Unidad_Patona.Size = New System.Drawing.Size(786, 310)
        Me.Unidad_Patona.TabIndex = 4
        Me.Unidad_Patona.Visible = False
        '
        'PatonalblProf19
        '
        Me.PatonalblProf19.AutoSize = True
        Me.PatonalblProf19.Location = New System.Drawing.Point(689, 282)
        Me.PatonalblProf19.Name = "PatonalblProf19"
        Me.PatonalblProf19.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf19.TabIndex = 51
        Me.PatonalblProf19.Text = "----"
        '
        'PatonalblProf20
        '
        Me.PatonalblProf20.AutoSize = True
        Me.PatonalblProf20.Location = New System.Drawing.Point(689, 194)
        Me.PatonalblProf20.Name = "PatonalblProf20"
        Me.PatonalblProf20.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf20.TabIndex = 50
        Me.PatonalblProf20.Text = "----"
        '
        'PatonalblProf21
        '
        Me.PatonalblProf21.AutoSize = True
        Me.PatonalblProf21.Location = New System.Drawing.Point(689, 100)
        Me.PatonalblProf21.Name = "PatonalblProf21"
        Me.PatonalblProf21.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf21.TabIndex = 49
        Me.PatonalblProf21.Text = "----"
        '
        'PatonalblProf22
        '
        Me.PatonalblProf22.AutoSize = True
        Me.PatonalblProf22.Location = New System.Drawing.Point(689, 13)
        Me.PatonalblProf22.Name = "PatonalblProf22"
        Me.PatonalblProf22.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf22.TabIndex = 48
        Me.PatonalblProf22.Text = "----"
        '
        'PatonaLlanta19
        '
        Me.PatonaLlanta19.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta19.Controls.Add(Me.PatonalblLlanta19)
        Me.PatonaLlanta19.Location = New System.Drawing.Point(668, 251)
        Me.PatonaLlanta19.Name = "PatonaLlanta19"
        Me.PatonaLlanta19.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta19.TabIndex = 47
        '
        'PatonalblLlanta19
        '
        Me.PatonalblLlanta19.AutoSize = True
        Me.PatonalblLlanta19.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta19.Name = "PatonalblLlanta19"
        Me.PatonalblLlanta19.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta19.TabIndex = 0
        Me.PatonalblLlanta19.Text = "Label14"
        Me.PatonalblLlanta19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta20
        '
        Me.PatonaLlanta20.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta20.Controls.Add(Me.PatonalblLlanta20)
        Me.PatonaLlanta20.Location = New System.Drawing.Point(668, 214)
        Me.PatonaLlanta20.Name = "PatonaLlanta20"
        Me.PatonaLlanta20.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta20.TabIndex = 46
        '
        'PatonalblLlanta20
        '
        Me.PatonalblLlanta20.AutoSize = True
        Me.PatonalblLlanta20.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta20.Name = "PatonalblLlanta20"
        Me.PatonalblLlanta20.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta20.TabIndex = 0
        Me.PatonalblLlanta20.Text = "Label15"
        Me.PatonalblLlanta20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta21
        '
        Me.PatonaLlanta21.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta21.Controls.Add(Me.PatonalblLlanta21)
        Me.PatonaLlanta21.Location = New System.Drawing.Point(668, 69)
        Me.PatonaLlanta21.Name = "PatonaLlanta21"
        Me.PatonaLlanta21.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta21.TabIndex = 45
        '
        'PatonalblLlanta21
        '
        Me.PatonalblLlanta21.AutoSize = True
        Me.PatonalblLlanta21.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta21.Name = "PatonalblLlanta21"
        Me.PatonalblLlanta21.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta21.TabIndex = 0
        Me.PatonalblLlanta21.Text = "Label16"
        Me.PatonalblLlanta21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta22
        '
        Me.PatonaLlanta22.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta22.Controls.Add(Me.PatonalblLlanta22)
        Me.PatonaLlanta22.Location = New System.Drawing.Point(668, 32)
        Me.PatonaLlanta22.Name = "PatonaLlanta22"
        Me.PatonaLlanta22.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta22.TabIndex = 44
        '
        'PatonalblLlanta22
        '
        Me.PatonalblLlanta22.AutoSize = True
        Me.PatonalblLlanta22.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta22.Name = "PatonalblLlanta22"
        Me.PatonalblLlanta22.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta22.TabIndex = 0
        Me.PatonalblLlanta22.Text = "Label17"
        Me.PatonalblLlanta22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonalblProf11
        '
        Me.PatonalblProf11.AutoSize = True
        Me.PatonalblProf11.Location = New System.Drawing.Point(447, 282)
        Me.PatonalblProf11.Name = "PatonalblProf11"
        Me.PatonalblProf11.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf11.TabIndex = 43
        Me.PatonalblProf11.Text = "----"
        '
        'PatonalblProf12
        '
        Me.PatonalblProf12.AutoSize = True
        Me.PatonalblProf12.Location = New System.Drawing.Point(447, 194)
        Me.PatonalblProf12.Name = "PatonalblProf12"
        Me.PatonalblProf12.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf12.TabIndex = 42
        Me.PatonalblProf12.Text = "----"
        '
        'PatonalblProf13
        '
        Me.PatonalblProf13.AutoSize = True
        Me.PatonalblProf13.Location = New System.Drawing.Point(447, 100)
        Me.PatonalblProf13.Name = "PatonalblProf13"
        Me.PatonalblProf13.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf13.TabIndex = 41
        Me.PatonalblProf13.Text = "----"
        '
        'PatonalblProf14
        '
        Me.PatonalblProf14.AutoSize = True
        Me.PatonalblProf14.Location = New System.Drawing.Point(447, 13)
        Me.PatonalblProf14.Name = "PatonalblProf14"
        Me.PatonalblProf14.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf14.TabIndex = 40
        Me.PatonalblProf14.Text = "----"
        '
        'PatonaLlanta11
        '
        Me.PatonaLlanta11.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta11.Controls.Add(Me.PatonalblLlanta11)
        Me.PatonaLlanta11.Location = New System.Drawing.Point(426, 251)
        Me.PatonaLlanta11.Name = "PatonaLlanta11"
        Me.PatonaLlanta11.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta11.TabIndex = 39
        '
        'PatonalblLlanta11
        '
        Me.PatonalblLlanta11.AutoSize = True
        Me.PatonalblLlanta11.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta11.Name = "PatonalblLlanta11"
        Me.PatonalblLlanta11.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta11.TabIndex = 0
        Me.PatonalblLlanta11.Text = "Label14"
        Me.PatonalblLlanta11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta12
        '
        Me.PatonaLlanta12.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta12.Controls.Add(Me.PatonalblLlanta12)
        Me.PatonaLlanta12.Location = New System.Drawing.Point(426, 214)
        Me.PatonaLlanta12.Name = "PatonaLlanta12"
        Me.PatonaLlanta12.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta12.TabIndex = 38
        '
        'PatonalblLlanta12
        '
        Me.PatonalblLlanta12.AutoSize = True
        Me.PatonalblLlanta12.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta12.Name = "PatonalblLlanta12"
        Me.PatonalblLlanta12.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta12.TabIndex = 0
        Me.PatonalblLlanta12.Text = "Label15"
        Me.PatonalblLlanta12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta13
        '
        Me.PatonaLlanta13.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta13.Controls.Add(Me.PatonalblLlanta13)
        Me.PatonaLlanta13.Location = New System.Drawing.Point(426, 69)
        Me.PatonaLlanta13.Name = "PatonaLlanta13"
        Me.PatonaLlanta13.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta13.TabIndex = 37
        '
        'PatonalblLlanta13
        '
        Me.PatonalblLlanta13.AutoSize = True
        Me.PatonalblLlanta13.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta13.Name = "PatonalblLlanta13"
        Me.PatonalblLlanta13.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta13.TabIndex = 0
        Me.PatonalblLlanta13.Text = "Label16"
        Me.PatonalblLlanta13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta14
        '
        Me.PatonaLlanta14.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta14.Controls.Add(Me.PatonalblLlanta14)
        Me.PatonaLlanta14.Location = New System.Drawing.Point(426, 34)
        Me.PatonaLlanta14.Name = "PatonaLlanta14"
        Me.PatonaLlanta14.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta14.TabIndex = 36
        '
        'PatonalblLlanta14
        '
        Me.PatonalblLlanta14.AutoSize = True
        Me.PatonalblLlanta14.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta14.Name = "PatonalblLlanta14"
        Me.PatonalblLlanta14.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta14.TabIndex = 0
        Me.PatonalblLlanta14.Text = "Label17"
        Me.PatonalblLlanta14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonalblProf7
        '
        Me.PatonalblProf7.AutoSize = True
        Me.PatonalblProf7.Location = New System.Drawing.Point(327, 285)
        Me.PatonalblProf7.Name = "PatonalblProf7"
        Me.PatonalblProf7.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf7.TabIndex = 35
        Me.PatonalblProf7.Text = "----"
        '
        'PatonalblProf8
        '
        Me.PatonalblProf8.AutoSize = True
        Me.PatonalblProf8.Location = New System.Drawing.Point(327, 197)
        Me.PatonalblProf8.Name = "PatonalblProf8"
        Me.PatonalblProf8.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf8.TabIndex = 34
        Me.PatonalblProf8.Text = "----"
        '
        'PatonalblProf9
        '
        Me.PatonalblProf9.AutoSize = True
        Me.PatonalblProf9.Location = New System.Drawing.Point(327, 103)
        Me.PatonalblProf9.Name = "PatonalblProf9"
        Me.PatonalblProf9.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf9.TabIndex = 33
        Me.PatonalblProf9.Text = "----"
        '
        'PatonalblProf10
        '
        Me.PatonalblProf10.AutoSize = True
        Me.PatonalblProf10.Location = New System.Drawing.Point(327, 16)
        Me.PatonalblProf10.Name = "PatonalblProf10"
        Me.PatonalblProf10.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf10.TabIndex = 32
        Me.PatonalblProf10.Text = "----"
        '
        'PatonaLlanta7
        '
        Me.PatonaLlanta7.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta7.Controls.Add(Me.PatonalblLlanta7)
        Me.PatonaLlanta7.Location = New System.Drawing.Point(306, 254)
        Me.PatonaLlanta7.Name = "PatonaLlanta7"
        Me.PatonaLlanta7.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta7.TabIndex = 31
        '
        'PatonalblLlanta7
        '
        Me.PatonalblLlanta7.AutoSize = True
        Me.PatonalblLlanta7.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta7.Name = "PatonalblLlanta7"
        Me.PatonalblLlanta7.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta7.TabIndex = 0
        Me.PatonalblLlanta7.Text = "Label14"
        Me.PatonalblLlanta7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta8
        '
        Me.PatonaLlanta8.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta8.Controls.Add(Me.PatonalblLlanta8)
        Me.PatonaLlanta8.Location = New System.Drawing.Point(306, 217)
        Me.PatonaLlanta8.Name = "PatonaLlanta8"
        Me.PatonaLlanta8.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta8.TabIndex = 30
        '
        'PatonalblLlanta8
        '
        Me.PatonalblLlanta8.AutoSize = True
        Me.PatonalblLlanta8.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta8.Name = "PatonalblLlanta8"
        Me.PatonalblLlanta8.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta8.TabIndex = 0
        Me.PatonalblLlanta8.Text = "Label15"
        Me.PatonalblLlanta8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta9
        '
        Me.PatonaLlanta9.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta9.Controls.Add(Me.PatonalblLlanta9)
        Me.PatonaLlanta9.Location = New System.Drawing.Point(306, 70)
        Me.PatonaLlanta9.Name = "PatonaLlanta9"
        Me.PatonaLlanta9.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta9.TabIndex = 29
        '
        'PatonalblLlanta9
        '
        Me.PatonalblLlanta9.AutoSize = True
        Me.PatonalblLlanta9.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta9.Name = "PatonalblLlanta9"
        Me.PatonalblLlanta9.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta9.TabIndex = 0
        Me.PatonalblLlanta9.Text = "Label16"
        Me.PatonalblLlanta9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta10
        '
        Me.PatonaLlanta10.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta10.Controls.Add(Me.PatonalblLlanta10)
        Me.PatonaLlanta10.Location = New System.Drawing.Point(306, 35)
        Me.PatonaLlanta10.Name = "PatonaLlanta10"
        Me.PatonaLlanta10.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta10.TabIndex = 28
        '
        'PatonalblLlanta10
        '
        Me.PatonalblLlanta10.AutoSize = True
        Me.PatonalblLlanta10.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta10.Name = "PatonalblLlanta10"
        Me.PatonalblLlanta10.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta10.TabIndex = 0
        Me.PatonalblLlanta10.Text = "Label17"
        Me.PatonalblLlanta10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonalblProf3
        '
        Me.PatonalblProf3.AutoSize = True
        Me.PatonalblProf3.Location = New System.Drawing.Point(204, 284)
        Me.PatonalblProf3.Name = "PatonalblProf3"
        Me.PatonalblProf3.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf3.TabIndex = 27
        Me.PatonalblProf3.Text = "----"
        '
        'PatonalblProf4
        '
        Me.PatonalblProf4.AutoSize = True
        Me.PatonalblProf4.Location = New System.Drawing.Point(204, 196)
        Me.PatonalblProf4.Name = "PatonalblProf4"
        Me.PatonalblProf4.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf4.TabIndex = 26
        Me.PatonalblProf4.Text = "----"
        '
        'PatonalblProf5
        '
        Me.PatonalblProf5.AutoSize = True
        Me.PatonalblProf5.Location = New System.Drawing.Point(204, 102)
        Me.PatonalblProf5.Name = "PatonalblProf5"
        Me.PatonalblProf5.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf5.TabIndex = 25
        Me.PatonalblProf5.Text = "----"
        '
        'PatonalblProf6
        '
        Me.PatonalblProf6.AutoSize = True
        Me.PatonalblProf6.Location = New System.Drawing.Point(204, 15)
        Me.PatonalblProf6.Name = "PatonalblProf6"
        Me.PatonalblProf6.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf6.TabIndex = 24
        Me.PatonalblProf6.Text = "----"
        '
        'PatonaLlanta3
        '
        Me.PatonaLlanta3.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta3.Controls.Add(Me.PatonalblLlanta3)
        Me.PatonaLlanta3.Location = New System.Drawing.Point(183, 253)
        Me.PatonaLlanta3.Name = "PatonaLlanta3"
        Me.PatonaLlanta3.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta3.TabIndex = 23
        '
        'PatonalblLlanta3
        '
        Me.PatonalblLlanta3.AutoSize = True
        Me.PatonalblLlanta3.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta3.Name = "PatonalblLlanta3"
        Me.PatonalblLlanta3.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta3.TabIndex = 0
        Me.PatonalblLlanta3.Text = "Label14"
        Me.PatonalblLlanta3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta4
        '
        Me.PatonaLlanta4.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta4.Controls.Add(Me.PatonalblLlanta4)
        Me.PatonaLlanta4.Location = New System.Drawing.Point(183, 216)
        Me.PatonaLlanta4.Name = "PatonaLlanta4"
        Me.PatonaLlanta4.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta4.TabIndex = 22
        '
        'PatonalblLlanta4
        '
        Me.PatonalblLlanta4.AutoSize = True
        Me.PatonalblLlanta4.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta4.Name = "PatonalblLlanta4"
        Me.PatonalblLlanta4.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta4.TabIndex = 0
        Me.PatonalblLlanta4.Text = "Label15"
        Me.PatonalblLlanta4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta5
        '
        Me.PatonaLlanta5.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta5.Controls.Add(Me.PatonalblLlanta5)
        Me.PatonaLlanta5.Location = New System.Drawing.Point(183, 71)
        Me.PatonaLlanta5.Name = "PatonaLlanta5"
        Me.PatonaLlanta5.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta5.TabIndex = 21
        '
        'PatonalblLlanta5
        '
        Me.PatonalblLlanta5.AutoSize = True
        Me.PatonalblLlanta5.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta5.Name = "PatonalblLlanta5"
        Me.PatonalblLlanta5.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta5.TabIndex = 0
        Me.PatonalblLlanta5.Text = "Label16"
        Me.PatonalblLlanta5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta6
        '
        Me.PatonaLlanta6.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta6.Controls.Add(Me.PatonalblLlanta6)
        Me.PatonaLlanta6.Location = New System.Drawing.Point(183, 34)
        Me.PatonaLlanta6.Name = "PatonaLlanta6"
        Me.PatonaLlanta6.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta6.TabIndex = 20
        '
        'PatonalblLlanta6
        '
        Me.PatonalblLlanta6.AutoSize = True
        Me.PatonalblLlanta6.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta6.Name = "PatonalblLlanta6"
        Me.PatonalblLlanta6.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta6.TabIndex = 0
        Me.PatonalblLlanta6.Text = "Label17"
        Me.PatonalblLlanta6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonalblProf15
        '
        Me.PatonalblProf15.AutoSize = True
        Me.PatonalblProf15.Location = New System.Drawing.Point(570, 282)
        Me.PatonalblProf15.Name = "PatonalblProf15"
        Me.PatonalblProf15.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf15.TabIndex = 19
        Me.PatonalblProf15.Text = "----"
        '
        'PatonalblProf16
        '
        Me.PatonalblProf16.AutoSize = True
        Me.PatonalblProf16.Location = New System.Drawing.Point(570, 194)
        Me.PatonalblProf16.Name = "PatonalblProf16"
        Me.PatonalblProf16.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf16.TabIndex = 18
        Me.PatonalblProf16.Text = "----"
        '
        'PatonalblProf17
        '
        Me.PatonalblProf17.AutoSize = True
        Me.PatonalblProf17.Location = New System.Drawing.Point(570, 100)
        Me.PatonalblProf17.Name = "PatonalblProf17"
        Me.PatonalblProf17.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf17.TabIndex = 17
        Me.PatonalblProf17.Text = "----"
        '
        'PatonalblProf18
        '
        Me.PatonalblProf18.AutoSize = True
        Me.PatonalblProf18.Location = New System.Drawing.Point(570, 13)
        Me.PatonalblProf18.Name = "PatonalblProf18"
        Me.PatonalblProf18.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf18.TabIndex = 16
        Me.PatonalblProf18.Text = "----"
        '
        'PatonalblProf2
        '
        Me.PatonalblProf2.AutoSize = True
        Me.PatonalblProf2.Location = New System.Drawing.Point(54, 40)
        Me.PatonalblProf2.Name = "PatonalblProf2"
        Me.PatonalblProf2.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf2.TabIndex = 11
        Me.PatonalblProf2.Text = "----"
        '
        'PatonalblProf1
        '
        Me.PatonalblProf1.AutoSize = True
        Me.PatonalblProf1.Location = New System.Drawing.Point(54, 270)
        Me.PatonalblProf1.Name = "PatonalblProf1"
        Me.PatonalblProf1.Size = New System.Drawing.Size(19, 13)
        Me.PatonalblProf1.TabIndex = 10
        Me.PatonalblProf1.Text = "----"
        '
        'PatonaLlanta15
        '
        Me.PatonaLlanta15.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta15.Controls.Add(Me.PatonalblLlanta15)
        Me.PatonaLlanta15.Location = New System.Drawing.Point(549, 251)
        Me.PatonaLlanta15.Name = "PatonaLlanta15"
        Me.PatonaLlanta15.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta15.TabIndex = 9
        '
        'PatonalblLlanta15
        '
        Me.PatonalblLlanta15.AutoSize = True
        Me.PatonalblLlanta15.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta15.Name = "PatonalblLlanta15"
        Me.PatonalblLlanta15.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta15.TabIndex = 0
        Me.PatonalblLlanta15.Text = "Label14"
        Me.PatonalblLlanta15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta16
        '
        Me.PatonaLlanta16.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta16.Controls.Add(Me.PatonalblLlanta16)
        Me.PatonaLlanta16.Location = New System.Drawing.Point(549, 214)
        Me.PatonaLlanta16.Name = "PatonaLlanta16"
        Me.PatonaLlanta16.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta16.TabIndex = 8
        '
        'PatonalblLlanta16
        '
        Me.PatonalblLlanta16.AutoSize = True
        Me.PatonalblLlanta16.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta16.Name = "PatonalblLlanta16"
        Me.PatonalblLlanta16.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta16.TabIndex = 0
        Me.PatonalblLlanta16.Text = "Label15"
        Me.PatonalblLlanta16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta17
        '
        Me.PatonaLlanta17.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta17.Controls.Add(Me.PatonalblLlanta17)
        Me.PatonaLlanta17.Location = New System.Drawing.Point(549, 68)
        Me.PatonaLlanta17.Name = "PatonaLlanta17"
        Me.PatonaLlanta17.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta17.TabIndex = 5
        '
        'PatonalblLlanta17
        '
        Me.PatonalblLlanta17.AutoSize = True
        Me.PatonalblLlanta17.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta17.Name = "PatonalblLlanta17"
        Me.PatonalblLlanta17.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta17.TabIndex = 0
        Me.PatonalblLlanta17.Text = "Label16"
        Me.PatonalblLlanta17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta18
        '
        Me.PatonaLlanta18.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta18.Controls.Add(Me.PatonalblLlanta18)
        Me.PatonaLlanta18.Location = New System.Drawing.Point(549, 32)
        Me.PatonaLlanta18.Name = "PatonaLlanta18"
        Me.PatonaLlanta18.Size = New System.Drawing.Size(87, 24)
        Me.PatonaLlanta18.TabIndex = 4
        '
        'PatonalblLlanta18
        '
        Me.PatonalblLlanta18.AutoSize = True
        Me.PatonalblLlanta18.Location = New System.Drawing.Point(21, 6)
        Me.PatonalblLlanta18.Name = "PatonalblLlanta18"
        Me.PatonalblLlanta18.Size = New System.Drawing.Size(45, 13)
        Me.PatonalblLlanta18.TabIndex = 0
        Me.PatonalblLlanta18.Text = "Label17"
        Me.PatonalblLlanta18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta1
        '
        Me.PatonaLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta1.Controls.Add(Me.PatonalblLlanta1)
        Me.PatonaLlanta1.Location = New System.Drawing.Point(30, 238)
        Me.PatonaLlanta1.Name = "PatonaLlanta1"
        Me.PatonaLlanta1.Size = New System.Drawing.Size(86, 24)
        Me.PatonaLlanta1.TabIndex = 1
        '
        'PatonalblLlanta1
        '
        Me.PatonalblLlanta1.AutoSize = True
        Me.PatonalblLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.PatonalblLlanta1.Location = New System.Drawing.Point(24, 6)
        Me.PatonalblLlanta1.Name = "PatonalblLlanta1"
        Me.PatonalblLlanta1.Size = New System.Drawing.Size(39, 13)
        Me.PatonalblLlanta1.TabIndex = 0
        Me.PatonalblLlanta1.Text = "Label9"
        Me.PatonalblLlanta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatonaLlanta2
        '
        Me.PatonaLlanta2.BackColor = System.Drawing.Color.Transparent
        Me.PatonaLlanta2.Controls.Add(Me.PatonalblLlanta2)
        Me.PatonaLlanta2.Location = New System.Drawing.Point(30, 62)
        Me.PatonaLlanta2.Name = "PatonaLlanta2"
        Me.PatonaLlanta2.Size = New System.Drawing.Size(86, 24)
        Me.PatonaLlanta2.TabIndex = 0
        '
        'PatonalblLlanta2
        '
        Me.PatonalblLlanta2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PatonalblLlanta2.AutoSize = True
        Me.PatonalblLlanta2.Location = New System.Drawing.Point(24, 6)
        Me.PatonalblLlanta2.Name = "PatonalblLlanta2"
        Me.PatonalblLlanta2.Size = New System.Drawing.Size(39, 13)
        Me.PatonalblLlanta2.TabIndex = 0
        Me.PatonalblLlanta2.Text = "Label7"
        Me.PatonalblLlanta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unidad_Sencillo
        '
        Me.Unidad_Sencillo.BackgroundImage = My.Resources.Resources.Unidad_Sencillo1
        Me.Unidad_Sencillo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Unidad_Sencillo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf11)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf12)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf13)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf14)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta11)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta12)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta13)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta14)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf7)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf8)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf9)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf10)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta7)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta8)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta9)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta10)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf3)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf4)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf5)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf6)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta3)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta4)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta5)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta6)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf15)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf16)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf17)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf18)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf2)
        Me.Unidad_Sencillo.Controls.Add(Me.SencillolblProf1)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta15)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta16)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta17)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta18)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta1)
        Me.Unidad_Sencillo.Controls.Add(Me.SencilloLlanta2)
        Me.Unidad_Sencillo.Location = New System.Drawing.Point(1, 197)
        Me.Unidad_Sencillo.Name = "Unidad_Sencillo"
        Me.Unidad_Sencillo.Size = New System.Drawing.Size(786, 310)
        Me.Unidad_Sencillo.TabIndex = 3
        Me.Unidad_Sencillo.Visible = False
        '
        'SencillolblProf11
        '
        Me.SencillolblProf11.AutoSize = True
        Me.SencillolblProf11.Location = New System.Drawing.Point(558, 288)
        Me.SencillolblProf11.Name = "SencillolblProf11"
        Me.SencillolblProf11.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf11.TabIndex = 43
        Me.SencillolblProf11.Text = "----"
        '
        'SencillolblProf12
        '
        Me.SencillolblProf12.AutoSize = True
        Me.SencillolblProf12.Location = New System.Drawing.Point(558, 200)
        Me.SencillolblProf12.Name = "SencillolblProf12"
        Me.SencillolblProf12.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf12.TabIndex = 42
        Me.SencillolblProf12.Text = "----"
        '
        'SencillolblProf13
        '
        Me.SencillolblProf13.AutoSize = True
        Me.SencillolblProf13.Location = New System.Drawing.Point(558, 106)
        Me.SencillolblProf13.Name = "SencillolblProf13"
        Me.SencillolblProf13.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf13.TabIndex = 41
        Me.SencillolblProf13.Text = "----"
        '
        'SencillolblProf14
        '
        Me.SencillolblProf14.AutoSize = True
        Me.SencillolblProf14.Location = New System.Drawing.Point(558, 19)
        Me.SencillolblProf14.Name = "SencillolblProf14"
        Me.SencillolblProf14.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf14.TabIndex = 40
        Me.SencillolblProf14.Text = "----"
        '
        'SencilloLlanta11
        '
        Me.SencilloLlanta11.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta11.Controls.Add(Me.SencillolblLlanta11)
        Me.SencilloLlanta11.Location = New System.Drawing.Point(537, 257)
        Me.SencilloLlanta11.Name = "SencilloLlanta11"
        Me.SencilloLlanta11.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta11.TabIndex = 39
        '
        'SencillolblLlanta11
        '
        Me.SencillolblLlanta11.AutoSize = True
        Me.SencillolblLlanta11.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta11.Name = "SencillolblLlanta11"
        Me.SencillolblLlanta11.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta11.TabIndex = 0
        Me.SencillolblLlanta11.Text = "Label14"
        Me.SencillolblLlanta11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta12
        '
        Me.SencilloLlanta12.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta12.Controls.Add(Me.SencillolblLlanta12)
        Me.SencilloLlanta12.Location = New System.Drawing.Point(537, 220)
        Me.SencilloLlanta12.Name = "SencilloLlanta12"
        Me.SencilloLlanta12.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta12.TabIndex = 38
        '
        'SencillolblLlanta12
        '
        Me.SencillolblLlanta12.AutoSize = True
        Me.SencillolblLlanta12.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta12.Name = "SencillolblLlanta12"
        Me.SencillolblLlanta12.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta12.TabIndex = 0
        Me.SencillolblLlanta12.Text = "Label15"
        Me.SencillolblLlanta12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta13
        '
        Me.SencilloLlanta13.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta13.Controls.Add(Me.SencillolblLlanta13)
        Me.SencilloLlanta13.Location = New System.Drawing.Point(537, 75)
        Me.SencilloLlanta13.Name = "SencilloLlanta13"
        Me.SencilloLlanta13.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta13.TabIndex = 37
        '
        'SencillolblLlanta13
        '
        Me.SencillolblLlanta13.AutoSize = True
        Me.SencillolblLlanta13.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta13.Name = "SencillolblLlanta13"
        Me.SencillolblLlanta13.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta13.TabIndex = 0
        Me.SencillolblLlanta13.Text = "Label16"
        Me.SencillolblLlanta13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta14
        '
        Me.SencilloLlanta14.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta14.Controls.Add(Me.SencillolblLlanta14)
        Me.SencilloLlanta14.Location = New System.Drawing.Point(537, 38)
        Me.SencilloLlanta14.Name = "SencilloLlanta14"
        Me.SencilloLlanta14.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta14.TabIndex = 36
        '
        'SencillolblLlanta14
        '
        Me.SencillolblLlanta14.AutoSize = True
        Me.SencillolblLlanta14.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta14.Name = "SencillolblLlanta14"
        Me.SencillolblLlanta14.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta14.TabIndex = 0
        Me.SencillolblLlanta14.Text = "Label17"
        Me.SencillolblLlanta14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencillolblProf7
        '
        Me.SencillolblProf7.AutoSize = True
        Me.SencillolblProf7.Location = New System.Drawing.Point(417, 287)
        Me.SencillolblProf7.Name = "SencillolblProf7"
        Me.SencillolblProf7.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf7.TabIndex = 35
        Me.SencillolblProf7.Text = "----"
        '
        'SencillolblProf8
        '
        Me.SencillolblProf8.AutoSize = True
        Me.SencillolblProf8.Location = New System.Drawing.Point(417, 199)
        Me.SencillolblProf8.Name = "SencillolblProf8"
        Me.SencillolblProf8.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf8.TabIndex = 34
        Me.SencillolblProf8.Text = "----"
        '
        'SencillolblProf9
        '
        Me.SencillolblProf9.AutoSize = True
        Me.SencillolblProf9.Location = New System.Drawing.Point(417, 105)
        Me.SencillolblProf9.Name = "SencillolblProf9"
        Me.SencillolblProf9.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf9.TabIndex = 33
        Me.SencillolblProf9.Text = "----"
        '
        'SencillolblProf10
        '
        Me.SencillolblProf10.AutoSize = True
        Me.SencillolblProf10.Location = New System.Drawing.Point(417, 18)
        Me.SencillolblProf10.Name = "SencillolblProf10"
        Me.SencillolblProf10.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf10.TabIndex = 32
        Me.SencillolblProf10.Text = "----"
        '
        'SencilloLlanta7
        '
        Me.SencilloLlanta7.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta7.Controls.Add(Me.SencillolblLlanta7)
        Me.SencilloLlanta7.Location = New System.Drawing.Point(396, 256)
        Me.SencilloLlanta7.Name = "SencilloLlanta7"
        Me.SencilloLlanta7.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta7.TabIndex = 31
        '
        'SencillolblLlanta7
        '
        Me.SencillolblLlanta7.AutoSize = True
        Me.SencillolblLlanta7.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta7.Name = "SencillolblLlanta7"
        Me.SencillolblLlanta7.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta7.TabIndex = 0
        Me.SencillolblLlanta7.Text = "Label14"
        Me.SencillolblLlanta7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta8
        '
        Me.SencilloLlanta8.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta8.Controls.Add(Me.SencillolblLlanta8)
        Me.SencilloLlanta8.Location = New System.Drawing.Point(396, 219)
        Me.SencilloLlanta8.Name = "SencilloLlanta8"
        Me.SencilloLlanta8.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta8.TabIndex = 30
        '
        'SencillolblLlanta8
        '
        Me.SencillolblLlanta8.AutoSize = True
        Me.SencillolblLlanta8.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta8.Name = "SencillolblLlanta8"
        Me.SencillolblLlanta8.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta8.TabIndex = 0
        Me.SencillolblLlanta8.Text = "Label15"
        Me.SencillolblLlanta8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta9
        '
        Me.SencilloLlanta9.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta9.Controls.Add(Me.SencillolblLlanta9)
        Me.SencilloLlanta9.Location = New System.Drawing.Point(396, 74)
        Me.SencilloLlanta9.Name = "SencilloLlanta9"
        Me.SencilloLlanta9.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta9.TabIndex = 29
        '
        'SencillolblLlanta9
        '
        Me.SencillolblLlanta9.AutoSize = True
        Me.SencillolblLlanta9.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta9.Name = "SencillolblLlanta9"
        Me.SencillolblLlanta9.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta9.TabIndex = 0
        Me.SencillolblLlanta9.Text = "Label16"
        Me.SencillolblLlanta9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta10
        '
        Me.SencilloLlanta10.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta10.Controls.Add(Me.SencillolblLlanta10)
        Me.SencilloLlanta10.Location = New System.Drawing.Point(396, 37)
        Me.SencilloLlanta10.Name = "SencilloLlanta10"
        Me.SencilloLlanta10.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta10.TabIndex = 28
        '
        'SencillolblLlanta10
        '
        Me.SencillolblLlanta10.AutoSize = True
        Me.SencillolblLlanta10.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta10.Name = "SencillolblLlanta10"
        Me.SencillolblLlanta10.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta10.TabIndex = 0
        Me.SencillolblLlanta10.Text = "Label17"
        Me.SencillolblLlanta10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencillolblProf3
        '
        Me.SencillolblProf3.AutoSize = True
        Me.SencillolblProf3.Location = New System.Drawing.Point(291, 287)
        Me.SencillolblProf3.Name = "SencillolblProf3"
        Me.SencillolblProf3.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf3.TabIndex = 27
        Me.SencillolblProf3.Text = "----"
        '
        'SencillolblProf4
        '
        Me.SencillolblProf4.AutoSize = True
        Me.SencillolblProf4.Location = New System.Drawing.Point(291, 199)
        Me.SencillolblProf4.Name = "SencillolblProf4"
        Me.SencillolblProf4.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf4.TabIndex = 26
        Me.SencillolblProf4.Text = "----"
        '
        'SencillolblProf5
        '
        Me.SencillolblProf5.AutoSize = True
        Me.SencillolblProf5.Location = New System.Drawing.Point(291, 105)
        Me.SencillolblProf5.Name = "SencillolblProf5"
        Me.SencillolblProf5.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf5.TabIndex = 25
        Me.SencillolblProf5.Text = "----"
        '
        'SencillolblProf6
        '
        Me.SencillolblProf6.AutoSize = True
        Me.SencillolblProf6.Location = New System.Drawing.Point(291, 18)
        Me.SencillolblProf6.Name = "SencillolblProf6"
        Me.SencillolblProf6.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf6.TabIndex = 24
        Me.SencillolblProf6.Text = "----"
        '
        'SencilloLlanta3
        '
        Me.SencilloLlanta3.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta3.Controls.Add(Me.SencillolblLlanta3)
        Me.SencilloLlanta3.Location = New System.Drawing.Point(270, 256)
        Me.SencilloLlanta3.Name = "SencilloLlanta3"
        Me.SencilloLlanta3.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta3.TabIndex = 23
        '
        'SencillolblLlanta3
        '
        Me.SencillolblLlanta3.AutoSize = True
        Me.SencillolblLlanta3.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta3.Name = "SencillolblLlanta3"
        Me.SencillolblLlanta3.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta3.TabIndex = 0
        Me.SencillolblLlanta3.Text = "Label14"
        Me.SencillolblLlanta3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta4
        '
        Me.SencilloLlanta4.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta4.Controls.Add(Me.SencillolblLlanta4)
        Me.SencilloLlanta4.Location = New System.Drawing.Point(270, 219)
        Me.SencilloLlanta4.Name = "SencilloLlanta4"
        Me.SencilloLlanta4.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta4.TabIndex = 22
        '
        'SencillolblLlanta4
        '
        Me.SencillolblLlanta4.AutoSize = True
        Me.SencillolblLlanta4.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta4.Name = "SencillolblLlanta4"
        Me.SencillolblLlanta4.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta4.TabIndex = 0
        Me.SencillolblLlanta4.Text = "Label15"
        Me.SencillolblLlanta4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta5
        '
        Me.SencilloLlanta5.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta5.Controls.Add(Me.SencillolblLlanta5)
        Me.SencilloLlanta5.Location = New System.Drawing.Point(270, 74)
        Me.SencilloLlanta5.Name = "SencilloLlanta5"
        Me.SencilloLlanta5.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta5.TabIndex = 21
        '
        'SencillolblLlanta5
        '
        Me.SencillolblLlanta5.AutoSize = True
        Me.SencillolblLlanta5.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta5.Name = "SencillolblLlanta5"
        Me.SencillolblLlanta5.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta5.TabIndex = 0
        Me.SencillolblLlanta5.Text = "Label16"
        Me.SencillolblLlanta5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta6
        '
        Me.SencilloLlanta6.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta6.Controls.Add(Me.SencillolblLlanta6)
        Me.SencilloLlanta6.Location = New System.Drawing.Point(270, 37)
        Me.SencilloLlanta6.Name = "SencilloLlanta6"
        Me.SencilloLlanta6.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta6.TabIndex = 20
        '
        'SencillolblLlanta6
        '
        Me.SencillolblLlanta6.AutoSize = True
        Me.SencillolblLlanta6.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta6.Name = "SencillolblLlanta6"
        Me.SencillolblLlanta6.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta6.TabIndex = 0
        Me.SencillolblLlanta6.Text = "Label17"
        Me.SencillolblLlanta6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencillolblProf15
        '
        Me.SencillolblProf15.AutoSize = True
        Me.SencillolblProf15.Location = New System.Drawing.Point(686, 287)
        Me.SencillolblProf15.Name = "SencillolblProf15"
        Me.SencillolblProf15.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf15.TabIndex = 19
        Me.SencillolblProf15.Text = "----"
        '
        'SencillolblProf16
        '
        Me.SencillolblProf16.AutoSize = True
        Me.SencillolblProf16.Location = New System.Drawing.Point(686, 199)
        Me.SencillolblProf16.Name = "SencillolblProf16"
        Me.SencillolblProf16.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf16.TabIndex = 18
        Me.SencillolblProf16.Text = "----"
        '
        'SencillolblProf17
        '
        Me.SencillolblProf17.AutoSize = True
        Me.SencillolblProf17.Location = New System.Drawing.Point(686, 105)
        Me.SencillolblProf17.Name = "SencillolblProf17"
        Me.SencillolblProf17.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf17.TabIndex = 17
        Me.SencillolblProf17.Text = "----"
        '
        'SencillolblProf18
        '
        Me.SencillolblProf18.AutoSize = True
        Me.SencillolblProf18.Location = New System.Drawing.Point(686, 18)
        Me.SencillolblProf18.Name = "SencillolblProf18"
        Me.SencillolblProf18.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf18.TabIndex = 16
        Me.SencillolblProf18.Text = "----"
        '
        'SencillolblProf2
        '
        Me.SencillolblProf2.AutoSize = True
        Me.SencillolblProf2.Location = New System.Drawing.Point(63, 40)
        Me.SencillolblProf2.Name = "SencillolblProf2"
        Me.SencillolblProf2.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf2.TabIndex = 11
        Me.SencillolblProf2.Text = "----"
        '
        'SencillolblProf1
        '
        Me.SencillolblProf1.AutoSize = True
        Me.SencillolblProf1.Location = New System.Drawing.Point(63, 270)
        Me.SencillolblProf1.Name = "SencillolblProf1"
        Me.SencillolblProf1.Size = New System.Drawing.Size(19, 13)
        Me.SencillolblProf1.TabIndex = 10
        Me.SencillolblProf1.Text = "----"
        '
        'SencilloLlanta15
        '
        Me.SencilloLlanta15.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta15.Controls.Add(Me.SencillolblLlanta15)
        Me.SencilloLlanta15.Location = New System.Drawing.Point(665, 256)
        Me.SencilloLlanta15.Name = "SencilloLlanta15"
        Me.SencilloLlanta15.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta15.TabIndex = 9
        '
        'SencillolblLlanta15
        '
        Me.SencillolblLlanta15.AutoSize = True
        Me.SencillolblLlanta15.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta15.Name = "SencillolblLlanta15"
        Me.SencillolblLlanta15.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta15.TabIndex = 0
        Me.SencillolblLlanta15.Text = "Label14"
        Me.SencillolblLlanta15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta16
        '
        Me.SencilloLlanta16.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta16.Controls.Add(Me.SencillolblLlanta16)
        Me.SencilloLlanta16.Location = New System.Drawing.Point(665, 219)
        Me.SencilloLlanta16.Name = "SencilloLlanta16"
        Me.SencilloLlanta16.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta16.TabIndex = 8
        '
        'SencillolblLlanta16
        '
        Me.SencillolblLlanta16.AutoSize = True
        Me.SencillolblLlanta16.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta16.Name = "SencillolblLlanta16"
        Me.SencillolblLlanta16.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta16.TabIndex = 0
        Me.SencillolblLlanta16.Text = "Label15"
        Me.SencillolblLlanta16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta17
        '
        Me.SencilloLlanta17.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta17.Controls.Add(Me.SencillolblLlanta17)
        Me.SencilloLlanta17.Location = New System.Drawing.Point(665, 74)
        Me.SencilloLlanta17.Name = "SencilloLlanta17"
        Me.SencilloLlanta17.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta17.TabIndex = 5
        '
        'SencillolblLlanta17
        '
        Me.SencillolblLlanta17.AutoSize = True
        Me.SencillolblLlanta17.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta17.Name = "SencillolblLlanta17"
        Me.SencillolblLlanta17.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta17.TabIndex = 0
        Me.SencillolblLlanta17.Text = "Label16"
        Me.SencillolblLlanta17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta18
        '
        Me.SencilloLlanta18.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta18.Controls.Add(Me.SencillolblLlanta18)
        Me.SencilloLlanta18.Location = New System.Drawing.Point(665, 37)
        Me.SencilloLlanta18.Name = "SencilloLlanta18"
        Me.SencilloLlanta18.Size = New System.Drawing.Size(87, 24)
        Me.SencilloLlanta18.TabIndex = 4
        '
        'SencillolblLlanta18
        '
        Me.SencillolblLlanta18.AutoSize = True
        Me.SencillolblLlanta18.Location = New System.Drawing.Point(21, 6)
        Me.SencillolblLlanta18.Name = "SencillolblLlanta18"
        Me.SencillolblLlanta18.Size = New System.Drawing.Size(45, 13)
        Me.SencillolblLlanta18.TabIndex = 0
        Me.SencillolblLlanta18.Text = "Label17"
        Me.SencillolblLlanta18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta1
        '
        Me.SencilloLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta1.Controls.Add(Me.SencillolblLlanta1)
        Me.SencilloLlanta1.Location = New System.Drawing.Point(39, 238)
        Me.SencilloLlanta1.Name = "SencilloLlanta1"
        Me.SencilloLlanta1.Size = New System.Drawing.Size(86, 24)
        Me.SencilloLlanta1.TabIndex = 1
        '
        'SencillolblLlanta1
        '
        Me.SencillolblLlanta1.AutoSize = True
        Me.SencillolblLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.SencillolblLlanta1.Location = New System.Drawing.Point(24, 6)
        Me.SencillolblLlanta1.Name = "SencillolblLlanta1"
        Me.SencillolblLlanta1.Size = New System.Drawing.Size(39, 13)
        Me.SencillolblLlanta1.TabIndex = 0
        Me.SencillolblLlanta1.Text = "Label9"
        Me.SencillolblLlanta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SencilloLlanta2
        '
        Me.SencilloLlanta2.BackColor = System.Drawing.Color.Transparent
        Me.SencilloLlanta2.Controls.Add(Me.SencillolblLlanta2)
        Me.SencilloLlanta2.Location = New System.Drawing.Point(39, 62)
        Me.SencilloLlanta2.Name = "SencilloLlanta2"
        Me.SencilloLlanta2.Size = New System.Drawing.Size(86, 24)
        Me.SencilloLlanta2.TabIndex = 0
        '
        'SencillolblLlanta2
        '
        Me.SencillolblLlanta2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SencillolblLlanta2.AutoSize = True
        Me.SencillolblLlanta2.Location = New System.Drawing.Point(24, 6)
        Me.SencillolblLlanta2.Name = "SencillolblLlanta2"
        Me.SencillolblLlanta2.Size = New System.Drawing.Size(39, 13)
        Me.SencillolblLlanta2.TabIndex = 0
        Me.SencillolblLlanta2.Text = "Label7"
        Me.SencillolblLlanta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unidad_Rabon
        '
        Me.Unidad_Rabon.BackgroundImage = My.Resources.Resources.Unidad_Rabon1
        Me.Unidad_Rabon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Unidad_Rabon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unidad_Rabon.Controls.Add(Me.RabonlblProf3)
        Me.Unidad_Rabon.Controls.Add(Me.RabonlblProf4)
        Me.Unidad_Rabon.Controls.Add(Me.RabonlblProf5)
        Me.Unidad_Rabon.Controls.Add(Me.RabonlblProf6)
        Me.Unidad_Rabon.Controls.Add(Me.RabonlblProf2)
        Me.Unidad_Rabon.Controls.Add(Me.RabonlblProf1)
        Me.Unidad_Rabon.Controls.Add(Me.RabonLlanta3)
        Me.Unidad_Rabon.Controls.Add(Me.RabonLlanta4)
        Me.Unidad_Rabon.Controls.Add(Me.RabonLlanta5)
        Me.Unidad_Rabon.Controls.Add(Me.RabonLlanta6)
        Me.Unidad_Rabon.Controls.Add(Me.RabonLlanta1)
        Me.Unidad_Rabon.Controls.Add(Me.RabonLlanta2)
        Me.Unidad_Rabon.Location = New System.Drawing.Point(1, 197)
        Me.Unidad_Rabon.Name = "Unidad_Rabon"
        Me.Unidad_Rabon.Size = New System.Drawing.Size(786, 310)
        Me.Unidad_Rabon.TabIndex = 2
        Me.Unidad_Rabon.Visible = False
        '
        'RabonlblProf3
        '
        Me.RabonlblProf3.AutoSize = True
        Me.RabonlblProf3.Location = New System.Drawing.Point(686, 287)
        Me.RabonlblProf3.Name = "RabonlblProf3"
        Me.RabonlblProf3.Size = New System.Drawing.Size(19, 13)
        Me.RabonlblProf3.TabIndex = 19
        Me.RabonlblProf3.Text = "----"
        '
        'RabonlblProf4
        '
        Me.RabonlblProf4.AutoSize = True
        Me.RabonlblProf4.Location = New System.Drawing.Point(686, 199)
        Me.RabonlblProf4.Name = "RabonlblProf4"
        Me.RabonlblProf4.Size = New System.Drawing.Size(19, 13)
        Me.RabonlblProf4.TabIndex = 18
        Me.RabonlblProf4.Text = "----"
        '
        'RabonlblProf5
        '
        Me.RabonlblProf5.AutoSize = True
        Me.RabonlblProf5.Location = New System.Drawing.Point(686, 105)
        Me.RabonlblProf5.Name = "RabonlblProf5"
        Me.RabonlblProf5.Size = New System.Drawing.Size(19, 13)
        Me.RabonlblProf5.TabIndex = 17
        Me.RabonlblProf5.Text = "----"
        '
        'RabonlblProf6
        '
        Me.RabonlblProf6.AutoSize = True
        Me.RabonlblProf6.Location = New System.Drawing.Point(686, 18)
        Me.RabonlblProf6.Name = "RabonlblProf6"
        Me.RabonlblProf6.Size = New System.Drawing.Size(19, 13)
        Me.RabonlblProf6.TabIndex = 16
        Me.RabonlblProf6.Text = "----"
        '
        'RabonlblProf2
        '
        Me.RabonlblProf2.AutoSize = True
        Me.RabonlblProf2.Location = New System.Drawing.Point(63, 40)
        Me.RabonlblProf2.Name = "RabonlblProf2"
        Me.RabonlblProf2.Size = New System.Drawing.Size(19, 13)
        Me.RabonlblProf2.TabIndex = 11
        Me.RabonlblProf2.Text = "----"
        '
        'RabonlblProf1
        '
        Me.RabonlblProf1.AutoSize = True
        Me.RabonlblProf1.Location = New System.Drawing.Point(63, 270)
        Me.RabonlblProf1.Name = "RabonlblProf1"
        Me.RabonlblProf1.Size = New System.Drawing.Size(19, 13)
        Me.RabonlblProf1.TabIndex = 10
        Me.RabonlblProf1.Text = "----"
        '
        'RabonLlanta3
        '
        Me.RabonLlanta3.BackColor = System.Drawing.Color.Transparent
        Me.RabonLlanta3.Controls.Add(Me.RabonlblLlanta3)
        Me.RabonLlanta3.Location = New System.Drawing.Point(665, 256)
        Me.RabonLlanta3.Name = "RabonLlanta3"
        Me.RabonLlanta3.Size = New System.Drawing.Size(87, 24)
        Me.RabonLlanta3.TabIndex = 9
        '
        'RabonlblLlanta3
        '
        Me.RabonlblLlanta3.AutoSize = True
        Me.RabonlblLlanta3.Location = New System.Drawing.Point(21, 6)
        Me.RabonlblLlanta3.Name = "RabonlblLlanta3"
        Me.RabonlblLlanta3.Size = New System.Drawing.Size(45, 13)
        Me.RabonlblLlanta3.TabIndex = 0
        Me.RabonlblLlanta3.Text = "Label14"
        Me.RabonlblLlanta3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RabonLlanta4
        '
        Me.RabonLlanta4.BackColor = System.Drawing.Color.Transparent
        Me.RabonLlanta4.Controls.Add(Me.RabonlblLlanta4)
        Me.RabonLlanta4.Location = New System.Drawing.Point(665, 219)
        Me.RabonLlanta4.Name = "RabonLlanta4"
        Me.RabonLlanta4.Size = New System.Drawing.Size(87, 24)
        Me.RabonLlanta4.TabIndex = 8
        '
        'RabonlblLlanta4
        '
        Me.RabonlblLlanta4.AutoSize = True
        Me.RabonlblLlanta4.Location = New System.Drawing.Point(21, 6)
        Me.RabonlblLlanta4.Name = "RabonlblLlanta4"
        Me.RabonlblLlanta4.Size = New System.Drawing.Size(45, 13)
        Me.RabonlblLlanta4.TabIndex = 0
        Me.RabonlblLlanta4.Text = "Label15"
        Me.RabonlblLlanta4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RabonLlanta5
        '
        Me.RabonLlanta5.BackColor = System.Drawing.Color.Transparent
        Me.RabonLlanta5.Controls.Add(Me.RabonlblLlanta5)
        Me.RabonLlanta5.Location = New System.Drawing.Point(665, 74)
        Me.RabonLlanta5.Name = "RabonLlanta5"
        Me.RabonLlanta5.Size = New System.Drawing.Size(87, 24)
        Me.RabonLlanta5.TabIndex = 5
        '
        'RabonlblLlanta5
        '
        Me.RabonlblLlanta5.AutoSize = True
        Me.RabonlblLlanta5.Location = New System.Drawing.Point(21, 6)
        Me.RabonlblLlanta5.Name = "RabonlblLlanta5"
        Me.RabonlblLlanta5.Size = New System.Drawing.Size(45, 13)
        Me.RabonlblLlanta5.TabIndex = 0
        Me.RabonlblLlanta5.Text = "Label16"
        Me.RabonlblLlanta5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RabonLlanta6
        '
        Me.RabonLlanta6.BackColor = System.Drawing.Color.Transparent
        Me.RabonLlanta6.Controls.Add(Me.RabonlblLlanta6)
        Me.RabonLlanta6.Location = New System.Drawing.Point(665, 37)
        Me.RabonLlanta6.Name = "RabonLlanta6"
        Me.RabonLlanta6.Size = New System.Drawing.Size(87, 24)
        Me.RabonLlanta6.TabIndex = 4
        '
        'RabonlblLlanta6
        '
        Me.RabonlblLlanta6.AutoSize = True
        Me.RabonlblLlanta6.Location = New System.Drawing.Point(21, 6)
        Me.RabonlblLlanta6.Name = "RabonlblLlanta6"
        Me.RabonlblLlanta6.Size = New System.Drawing.Size(45, 13)
        Me.RabonlblLlanta6.TabIndex = 0
        Me.RabonlblLlanta6.Text = "Label17"
        Me.RabonlblLlanta6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RabonLlanta1
        '
        Me.RabonLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.RabonLlanta1.Controls.Add(Me.RabonlblLlanta1)
        Me.RabonLlanta1.Location = New System.Drawing.Point(39, 238)
        Me.RabonLlanta1.Name = "RabonLlanta1"
        Me.RabonLlanta1.Size = New System.Drawing.Size(86, 24)
        Me.RabonLlanta1.TabIndex = 1
        '
        'RabonlblLlanta1
        '
        Me.RabonlblLlanta1.AutoSize = True
        Me.RabonlblLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.RabonlblLlanta1.Location = New System.Drawing.Point(24, 6)
        Me.RabonlblLlanta1.Name = "RabonlblLlanta1"
        Me.RabonlblLlanta1.Size = New System.Drawing.Size(39, 13)
        Me.RabonlblLlanta1.TabIndex = 0
        Me.RabonlblLlanta1.Text = "Label9"
        Me.RabonlblLlanta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RabonLlanta2
        '
        Me.RabonLlanta2.BackColor = System.Drawing.Color.Transparent
        Me.RabonLlanta2.Controls.Add(Me.RabonlblLlanta2)
        Me.RabonLlanta2.Location = New System.Drawing.Point(39, 62)
        Me.RabonLlanta2.Name = "RabonLlanta2"
        Me.RabonLlanta2.Size = New System.Drawing.Size(86, 24)
        Me.RabonLlanta2.TabIndex = 0
        '
        'RabonlblLlanta2
        '
        Me.RabonlblLlanta2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RabonlblLlanta2.AutoSize = True
        Me.RabonlblLlanta2.Location = New System.Drawing.Point(24, 6)
        Me.RabonlblLlanta2.Name = "RabonlblLlanta2"
        Me.RabonlblLlanta2.Size = New System.Drawing.Size(39, 13)
        Me.RabonlblLlanta2.TabIndex = 0
        Me.RabonlblLlanta2.Text = "Label7"
        Me.RabonlblLlanta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unidad_Torton
        '
        Me.Unidad_Torton.BackgroundImage = My.Resources.Resources.UNIDAD1
        Me.Unidad_Torton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Unidad_Torton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf7)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf8)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf9)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf10)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf3)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf4)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf5)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf6)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf2)
        Me.Unidad_Torton.Controls.Add(Me.TortonlblProf1)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta7)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta8)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta3)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta4)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta9)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta10)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta5)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta6)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta1)
        Me.Unidad_Torton.Controls.Add(Me.TortonLlanta2)
        Me.Unidad_Torton.Location = New System.Drawing.Point(1, 197)
        Me.Unidad_Torton.Name = "Unidad_Torton"
        Me.Unidad_Torton.Size = New System.Drawing.Size(786, 310)
        Me.Unidad_Torton.TabIndex = 1
        Me.Unidad_Torton.Visible = False
        '
        'TortonlblProf7
        '
        Me.TortonlblProf7.AutoSize = True
        Me.TortonlblProf7.Location = New System.Drawing.Point(686, 287)
        Me.TortonlblProf7.Name = "TortonlblProf7"
        Me.TortonlblProf7.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf7.TabIndex = 19
        Me.TortonlblProf7.Text = "----"
        '
        'TortonlblProf8
        '
        Me.TortonlblProf8.AutoSize = True
        Me.TortonlblProf8.Location = New System.Drawing.Point(686, 199)
        Me.TortonlblProf8.Name = "TortonlblProf8"
        Me.TortonlblProf8.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf8.TabIndex = 18
        Me.TortonlblProf8.Text = "----"
        '
        'TortonlblProf9
        '
        Me.TortonlblProf9.AutoSize = True
        Me.TortonlblProf9.Location = New System.Drawing.Point(686, 105)
        Me.TortonlblProf9.Name = "TortonlblProf9"
        Me.TortonlblProf9.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf9.TabIndex = 17
        Me.TortonlblProf9.Text = "----"
        '
        'TortonlblProf10
        '
        Me.TortonlblProf10.AutoSize = True
        Me.TortonlblProf10.Location = New System.Drawing.Point(686, 18)
        Me.TortonlblProf10.Name = "TortonlblProf10"
        Me.TortonlblProf10.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf10.TabIndex = 16
        Me.TortonlblProf10.Text = "----"
        '
        'TortonlblProf3
        '
        Me.TortonlblProf3.AutoSize = True
        Me.TortonlblProf3.Location = New System.Drawing.Point(558, 287)
        Me.TortonlblProf3.Name = "TortonlblProf3"
        Me.TortonlblProf3.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf3.TabIndex = 15
        Me.TortonlblProf3.Text = "----"
        '
        'TortonlblProf4
        '
        Me.TortonlblProf4.AutoSize = True
        Me.TortonlblProf4.Location = New System.Drawing.Point(558, 199)
        Me.TortonlblProf4.Name = "TortonlblProf4"
        Me.TortonlblProf4.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf4.TabIndex = 14
        Me.TortonlblProf4.Text = "----"
        '
        'TortonlblProf5
        '
        Me.TortonlblProf5.AutoSize = True
        Me.TortonlblProf5.Location = New System.Drawing.Point(558, 105)
        Me.TortonlblProf5.Name = "TortonlblProf5"
        Me.TortonlblProf5.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf5.TabIndex = 13
        Me.TortonlblProf5.Text = "----"
        '
        'TortonlblProf6
        '
        Me.TortonlblProf6.AutoSize = True
        Me.TortonlblProf6.Location = New System.Drawing.Point(558, 18)
        Me.TortonlblProf6.Name = "TortonlblProf6"
        Me.TortonlblProf6.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf6.TabIndex = 12
        Me.TortonlblProf6.Text = "----"
        '
        'TortonlblProf2
        '
        Me.TortonlblProf2.AutoSize = True
        Me.TortonlblProf2.Location = New System.Drawing.Point(63, 40)
        Me.TortonlblProf2.Name = "TortonlblProf2"
        Me.TortonlblProf2.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf2.TabIndex = 11
        Me.TortonlblProf2.Text = "----"
        '
        'TortonlblProf1
        '
        Me.TortonlblProf1.AutoSize = True
        Me.TortonlblProf1.Location = New System.Drawing.Point(63, 270)
        Me.TortonlblProf1.Name = "TortonlblProf1"
        Me.TortonlblProf1.Size = New System.Drawing.Size(19, 13)
        Me.TortonlblProf1.TabIndex = 10
        Me.TortonlblProf1.Text = "----"
        '
        'TortonLlanta7
        '
        Me.TortonLlanta7.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta7.Controls.Add(Me.TortonlblLlanta7)
        Me.TortonLlanta7.Location = New System.Drawing.Point(665, 256)
        Me.TortonLlanta7.Name = "TortonLlanta7"
        Me.TortonLlanta7.Size = New System.Drawing.Size(87, 24)
        Me.TortonLlanta7.TabIndex = 9
        '
        'TortonlblLlanta7
        '
        Me.TortonlblLlanta7.AutoSize = True
        Me.TortonlblLlanta7.Location = New System.Drawing.Point(21, 6)
        Me.TortonlblLlanta7.Name = "TortonlblLlanta7"
        Me.TortonlblLlanta7.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta7.TabIndex = 0
        Me.TortonlblLlanta7.Text = "Label14"
        Me.TortonlblLlanta7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta8
        '
        Me.TortonLlanta8.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta8.Controls.Add(Me.TortonlblLlanta8)
        Me.TortonLlanta8.Location = New System.Drawing.Point(665, 219)
        Me.TortonLlanta8.Name = "TortonLlanta8"
        Me.TortonLlanta8.Size = New System.Drawing.Size(87, 24)
        Me.TortonLlanta8.TabIndex = 8
        '
        'TortonlblLlanta8
        '
        Me.TortonlblLlanta8.AutoSize = True
        Me.TortonlblLlanta8.Location = New System.Drawing.Point(21, 6)
        Me.TortonlblLlanta8.Name = "TortonlblLlanta8"
        Me.TortonlblLlanta8.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta8.TabIndex = 0
        Me.TortonlblLlanta8.Text = "Label15"
        Me.TortonlblLlanta8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta3
        '
        Me.TortonLlanta3.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta3.Controls.Add(Me.TortonlblLlanta3)
        Me.TortonLlanta3.Location = New System.Drawing.Point(536, 255)
        Me.TortonLlanta3.Name = "TortonLlanta3"
        Me.TortonLlanta3.Size = New System.Drawing.Size(89, 24)
        Me.TortonLlanta3.TabIndex = 7
        '
        'TortonlblLlanta3
        '
        Me.TortonlblLlanta3.AutoSize = True
        Me.TortonlblLlanta3.Location = New System.Drawing.Point(22, 6)
        Me.TortonlblLlanta3.Name = "TortonlblLlanta3"
        Me.TortonlblLlanta3.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta3.TabIndex = 0
        Me.TortonlblLlanta3.Text = "Label13"
        Me.TortonlblLlanta3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta4
        '
        Me.TortonLlanta4.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta4.Controls.Add(Me.TortonlblLlanta4)
        Me.TortonLlanta4.Location = New System.Drawing.Point(536, 219)
        Me.TortonLlanta4.Name = "TortonLlanta4"
        Me.TortonLlanta4.Size = New System.Drawing.Size(89, 24)
        Me.TortonLlanta4.TabIndex = 6
        '
        'TortonlblLlanta4
        '
        Me.TortonlblLlanta4.AutoSize = True
        Me.TortonlblLlanta4.Location = New System.Drawing.Point(22, 6)
        Me.TortonlblLlanta4.Name = "TortonlblLlanta4"
        Me.TortonlblLlanta4.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta4.TabIndex = 0
        Me.TortonlblLlanta4.Text = "Label12"
        Me.TortonlblLlanta4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta9
        '
        Me.TortonLlanta9.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta9.Controls.Add(Me.TortonlblLlanta9)
        Me.TortonLlanta9.Location = New System.Drawing.Point(665, 74)
        Me.TortonLlanta9.Name = "TortonLlanta9"
        Me.TortonLlanta9.Size = New System.Drawing.Size(87, 24)
        Me.TortonLlanta9.TabIndex = 5
        '
        'TortonlblLlanta9
        '
        Me.TortonlblLlanta9.AutoSize = True
        Me.TortonlblLlanta9.Location = New System.Drawing.Point(21, 6)
        Me.TortonlblLlanta9.Name = "TortonlblLlanta9"
        Me.TortonlblLlanta9.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta9.TabIndex = 0
        Me.TortonlblLlanta9.Text = "Label16"
        Me.TortonlblLlanta9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta10
        '
        Me.TortonLlanta10.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta10.Controls.Add(Me.TortonlblLlanta10)
        Me.TortonLlanta10.Location = New System.Drawing.Point(665, 37)
        Me.TortonLlanta10.Name = "TortonLlanta10"
        Me.TortonLlanta10.Size = New System.Drawing.Size(87, 24)
        Me.TortonLlanta10.TabIndex = 4
        '
        'TortonlblLlanta10
        '
        Me.TortonlblLlanta10.AutoSize = True
        Me.TortonlblLlanta10.Location = New System.Drawing.Point(21, 6)
        Me.TortonlblLlanta10.Name = "TortonlblLlanta10"
        Me.TortonlblLlanta10.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta10.TabIndex = 0
        Me.TortonlblLlanta10.Text = "Label17"
        Me.TortonlblLlanta10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta5
        '
        Me.TortonLlanta5.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta5.Controls.Add(Me.TortonlblLlanta5)
        Me.TortonLlanta5.Location = New System.Drawing.Point(536, 76)
        Me.TortonLlanta5.Name = "TortonLlanta5"
        Me.TortonLlanta5.Size = New System.Drawing.Size(89, 24)
        Me.TortonLlanta5.TabIndex = 3
        '
        'TortonlblLlanta5
        '
        Me.TortonlblLlanta5.AutoSize = True
        Me.TortonlblLlanta5.Location = New System.Drawing.Point(22, 6)
        Me.TortonlblLlanta5.Name = "TortonlblLlanta5"
        Me.TortonlblLlanta5.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta5.TabIndex = 0
        Me.TortonlblLlanta5.Text = "Label11"
        Me.TortonlblLlanta5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta6
        '
        Me.TortonLlanta6.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta6.Controls.Add(Me.TortonlblLlanta6)
        Me.TortonLlanta6.Location = New System.Drawing.Point(536, 38)
        Me.TortonLlanta6.Name = "TortonLlanta6"
        Me.TortonLlanta6.Size = New System.Drawing.Size(89, 24)
        Me.TortonLlanta6.TabIndex = 2
        '
        'TortonlblLlanta6
        '
        Me.TortonlblLlanta6.AutoSize = True
        Me.TortonlblLlanta6.Location = New System.Drawing.Point(22, 6)
        Me.TortonlblLlanta6.Name = "TortonlblLlanta6"
        Me.TortonlblLlanta6.Size = New System.Drawing.Size(45, 13)
        Me.TortonlblLlanta6.TabIndex = 0
        Me.TortonlblLlanta6.Text = "Label10"
        Me.TortonlblLlanta6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta1
        '
        Me.TortonLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta1.Controls.Add(Me.TortonlblLlanta1)
        Me.TortonLlanta1.Location = New System.Drawing.Point(39, 238)
        Me.TortonLlanta1.Name = "TortonLlanta1"
        Me.TortonLlanta1.Size = New System.Drawing.Size(86, 24)
        Me.TortonLlanta1.TabIndex = 1
        '
        'TortonlblLlanta1
        '
        Me.TortonlblLlanta1.AutoSize = True
        Me.TortonlblLlanta1.BackColor = System.Drawing.Color.Transparent
        Me.TortonlblLlanta1.Location = New System.Drawing.Point(24, 6)
        Me.TortonlblLlanta1.Name = "TortonlblLlanta1"
        Me.TortonlblLlanta1.Size = New System.Drawing.Size(39, 13)
        Me.TortonlblLlanta1.TabIndex = 0
        Me.TortonlblLlanta1.Text = "Label9"
        Me.TortonlblLlanta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TortonLlanta2
        '
        Me.TortonLlanta2.BackColor = System.Drawing.Color.Transparent
        Me.TortonLlanta2.Controls.Add(Me.TortonlblLlanta2)
        Me.TortonLlanta2.Location = New System.Drawing.Point(39, 62)
        Me.TortonLlanta2.Name = "TortonLlanta2"
        Me.TortonLlanta2.Size = New System.Drawing.Size(86, 24)
        Me.TortonLlanta2.TabIndex = 0
        '
        'TortonlblLlanta2
        '
        Me.TortonlblLlanta2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TortonlblLlanta2.AutoSize = True
        Me.TortonlblLlanta2.Location = New System.Drawing.Point(24, 6)
        Me.TortonlblLlanta2.Name = "TortonlblLlanta2"
        Me.TortonlblLlanta2.Size = New System.Drawing.Size(39, 13)
        Me.TortonlblLlanta2.TabIndex = 0
        Me.TortonlblLlanta2.Text = "Label7"
        Me.TortonlblLlanta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAsignaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(786, 511)
        Me.Controls.Add(Me.Unidad_Tanque)
        Me.Controls.Add(Me.Unidad_Patona)
        Me.Controls.Add(Me.Unidad_Sencillo)
        Me.Controls.Add(Me.Unidad_Rabon)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Unidad_Torton)
        Me.Controls.Add(Me.txtUnidad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAsignaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MOVIMIENTOS DE NEUMATICOS"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Menu_llantas.ResumeLayout(False)
        Me.Unidad_Tanque.ResumeLayout(False)
        Me.Unidad_Tanque.PerformLayout()
        Me.TanqueLlanta5.ResumeLayout(False)
        Me.TanqueLlanta5.PerformLayout()
        Me.TanqueLlanta6.ResumeLayout(False)
        Me.TanqueLlanta6.PerformLayout()
        Me.TanqueLlanta7.ResumeLayout(False)
        Me.TanqueLlanta7.PerformLayout()
        Me.TanqueLlanta8.ResumeLayout(False)
        Me.TanqueLlanta8.PerformLayout()
        Me.TanqueLlanta1.ResumeLayout(False)
        Me.TanqueLlanta1.PerformLayout()
        Me.TanqueLlanta2.ResumeLayout(False)
        Me.TanqueLlanta2.PerformLayout()
        Me.TanqueLlanta3.ResumeLayout(False)
        Me.TanqueLlanta3.PerformLayout()
        Me.TanqueLlanta4.ResumeLayout(False)
        Me.TanqueLlanta4.PerformLayout()
        Me.Unidad_Patona.ResumeLayout(False)
        Me.Unidad_Patona.PerformLayout()
        Me.PatonaLlanta19.ResumeLayout(False)
        Me.PatonaLlanta19.PerformLayout()
        Me.PatonaLlanta20.ResumeLayout(False)
        Me.PatonaLlanta20.PerformLayout()
        Me.PatonaLlanta21.ResumeLayout(False)
        Me.PatonaLlanta21.PerformLayout()
        Me.PatonaLlanta22.ResumeLayout(False)
        Me.PatonaLlanta22.PerformLayout()
        Me.PatonaLlanta11.ResumeLayout(False)
        Me.PatonaLlanta11.PerformLayout()
        Me.PatonaLlanta12.ResumeLayout(False)
        Me.PatonaLlanta12.PerformLayout()
        Me.PatonaLlanta13.ResumeLayout(False)
        Me.PatonaLlanta13.PerformLayout()
        Me.PatonaLlanta14.ResumeLayout(False)
        Me.PatonaLlanta14.PerformLayout()
        Me.PatonaLlanta7.ResumeLayout(False)
        Me.PatonaLlanta7.PerformLayout()
        Me.PatonaLlanta8.ResumeLayout(False)
        Me.PatonaLlanta8.PerformLayout()
        Me.PatonaLlanta9.ResumeLayout(False)
        Me.PatonaLlanta9.PerformLayout()
        Me.PatonaLlanta10.ResumeLayout(False)
        Me.PatonaLlanta10.PerformLayout()
        Me.PatonaLlanta3.ResumeLayout(False)
        Me.PatonaLlanta3.PerformLayout()
        Me.PatonaLlanta4.ResumeLayout(False)
        Me.PatonaLlanta4.PerformLayout()
        Me.PatonaLlanta5.ResumeLayout(False)
        Me.PatonaLlanta5.PerformLayout()
        Me.PatonaLlanta6.ResumeLayout(False)
        Me.PatonaLlanta6.PerformLayout()
        Me.PatonaLlanta15.ResumeLayout(False)
        Me.PatonaLlanta15.PerformLayout()
        Me.PatonaLlanta16.ResumeLayout(False)
        Me.PatonaLlanta16.PerformLayout()
        Me.PatonaLlanta17.ResumeLayout(False)
        Me.PatonaLlanta17.PerformLayout()
        Me.PatonaLlanta18.ResumeLayout(False)
        Me.PatonaLlanta18.PerformLayout()
        Me.PatonaLlanta1.ResumeLayout(False)
        Me.PatonaLlanta1.PerformLayout()
        Me.PatonaLlanta2.ResumeLayout(False)
        Me.PatonaLlanta2.PerformLayout()
        Me.Unidad_Sencillo.ResumeLayout(False)
        Me.Unidad_Sencillo.PerformLayout()
        Me.SencilloLlanta11.ResumeLayout(False)
        Me.SencilloLlanta11.PerformLayout()
        Me.SencilloLlanta12.ResumeLayout(False)
        Me.SencilloLlanta12.PerformLayout()
        Me.SencilloLlanta13.ResumeLayout(False)
        Me.SencilloLlanta13.PerformLayout()
        Me.SencilloLlanta14.ResumeLayout(False)
        Me.SencilloLlanta14.PerformLayout()
        Me.SencilloLlanta7.ResumeLayout(False)
        Me.SencilloLlanta7.PerformLayout()
        Me.SencilloLlanta8.ResumeLayout(False)
        Me.SencilloLlanta8.PerformLayout()
        Me.SencilloLlanta9.ResumeLayout(False)
        Me.SencilloLlanta9.PerformLayout()
        Me.SencilloLlanta10.ResumeLayout(False)
        Me.SencilloLlanta10.PerformLayout()
        Me.SencilloLlanta3.ResumeLayout(False)
        Me.SencilloLlanta3.PerformLayout()
        Me.SencilloLlanta4.ResumeLayout(False)
        Me.SencilloLlanta4.PerformLayout()
        Me.SencilloLlanta5.ResumeLayout(False)
        Me.SencilloLlanta5.PerformLayout()
        Me.SencilloLlanta6.ResumeLayout(False)
        Me.SencilloLlanta6.PerformLayout()
        Me.SencilloLlanta15.ResumeLayout(False)
        Me.SencilloLlanta15.PerformLayout()
        Me.SencilloLlanta16.ResumeLayout(False)
        Me.SencilloLlanta16.PerformLayout()
        Me.SencilloLlanta17.ResumeLayout(False)
        Me.SencilloLlanta17.PerformLayout()
        Me.SencilloLlanta18.ResumeLayout(False)
        Me.SencilloLlanta18.PerformLayout()
        Me.SencilloLlanta1.ResumeLayout(False)
        Me.SencilloLlanta1.PerformLayout()
        Me.SencilloLlanta2.ResumeLayout(False)
        Me.SencilloLlanta2.PerformLayout()
        Me.Unidad_Rabon.ResumeLayout(False)
        Me.Unidad_Rabon.PerformLayout()
        Me.RabonLlanta3.ResumeLayout(False)
        Me.RabonLlanta3.PerformLayout()
        Me.RabonLlanta4.ResumeLayout(False)
        Me.RabonLlanta4.PerformLayout()
        Me.RabonLlanta5.ResumeLayout(False)
        Me.RabonLlanta5.PerformLayout()
        Me.RabonLlanta6.ResumeLayout(False)
        Me.RabonLlanta6.PerformLayout()
        Me.RabonLlanta1.ResumeLayout(False)
        Me.RabonLlanta1.PerformLayout()
        Me.RabonLlanta2.ResumeLayout(False)
        Me.RabonLlanta2.PerformLayout()
        Me.Unidad_Torton.ResumeLayout(False)
        Me.Unidad_Torton.PerformLayout()
        Me.TortonLlanta7.ResumeLayout(False)
        Me.TortonLlanta7.PerformLayout()
        Me.TortonLlanta8.ResumeLayout(False)
        Me.TortonLlanta8.PerformLayout()
        Me.TortonLlanta3.ResumeLayout(False)
        Me.TortonLlanta3.PerformLayout()
        Me.TortonLlanta4.ResumeLayout(False)
        Me.TortonLlanta4.PerformLayout()
        Me.TortonLlanta9.ResumeLayout(False)
        Me.TortonLlanta9.PerformLayout()
        Me.TortonLlanta10.ResumeLayout(False)
        Me.TortonLlanta10.PerformLayout()
        Me.TortonLlanta5.ResumeLayout(False)
        Me.TortonLlanta5.PerformLayout()
        Me.TortonLlanta6.ResumeLayout(False)
        Me.TortonLlanta6.PerformLayout()
        Me.TortonLlanta1.ResumeLayout(False)
        Me.TortonLlanta1.PerformLayout()
        Me.TortonLlanta2.ResumeLayout(False)
        Me.TortonLlanta2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
