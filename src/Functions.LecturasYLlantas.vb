' Fills WinForms controls from calls on the shared ws web-service client. Catalog grids get a
' freshly built DataTable whose columns are added in order and filled by index. Reading, refill
' and movement lookups write straight into text boxes, labels, check boxes and the
' frmResumenMovimientos labels. Catalog and report calls mostly pass intdallavio_session, while
' reading lookups take the id as a parameter. Where a service returns several records, each pass
' of the loop overwrites the same controls and module state (intLectura, Globales.km, intcosto,
' meses), so the last record wins and callers must read that state right after the call.
Imports System.Security.Cryptography
Imports Fenmebex.wsDallavio
Imports System.DateTime

Partial Module Functions

    ''' <summary>
    ''' Each year the service returns becomes one row in the single ID column. Assigning DataSource
    ''' replaces whatever the grid showed before.
    ''' </summary>
    Sub catalogo_apoyo_anio(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        Dim listaAnios As Wsdallavio.Anios() = ws.Anios()

        tabla.Columns.Add("ID")
        Dim Filas As DataRow
        For Each Anio As Wsdallavio.Anios In listaAnios
            Filas = tabla.NewRow
            Filas(0) = Anio.intAnio
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Both boxes are reset to "0.00" and intLectura to 0 before querying. If no reading exists for
    ''' this garza and date, the form shows zeros and the check box is left exactly as it was,
    ''' neither changed nor enabled.
    ''' </summary>
    Sub catalogo_Lectura(intDallavio As Integer, garza As Integer, fecha As DateTime, inicial As TextBox, final As TextBox, ByRef chk As CheckBox)

        inicial.Text = "0.00"
        final.Text = "0.00"
        intLectura = 0
        Dim Lectura As Wsdallavio.Lectura() = ws.Lecturas(intDallavio, garza, fecha)
        ' With several readings the loop keeps overwriting, so the boxes, intLectura and the check
        ' box end with the last record's values.
        For Each l As Lectura In Lectura
            ' The numeric readings are converted to text implicitly, without the two-decimal
            ' format of the "0.00" default.
            inicial.Text = l.intInicial
            final.Text = l.intFinal
            intLectura = l.intLectura
            ' Only intActivo = 1 checks the box; 0 or any other value clears it.
            If l.intActivo = 1 Then
                chk.Checked = True
            Else
                chk.Checked = False
            End If
            chk.Enabled = True

        Next

    End Sub

    ''' <summary>
    ''' Unlike catalogo_Lectura, Inventario's text is not reset, so with no records it keeps its
    ''' previous contents while intLectura is still zeroed. Service errors are shown in a message
    ''' box instead of being raised to the caller, leaving intLectura at 0 when the call itself
    ''' fails.
    ''' </summary>
    Public Sub catalogo_Lectura_inventario(intDallavio As Integer, intTanque As Integer, fecha As DateTime, Inventario As TextBox, ByRef chk As CheckBox)

        Try
            intLectura = 0
            Dim Lectura As Wsdallavio.Lectura() = ws.Lecturas_Inventario(intDallavio, intTanque, fecha)
            For Each l As Lectura In Lectura
                ' The tank inventory is carried in the reading's intInicial field.
                Inventario.Text = l.intInicial
                intLectura = l.intLectura
                If l.intActivo = 1 Then
                    chk.Checked = True
                Else
                    chk.Checked = False
                End If
                chk.Enabled = True

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Display-only variant of the inventory lookup. It writes the value with two decimals to a
    ''' label, touches no shared state, and leaves the label unchanged when nothing is returned.
    ''' </summary>
    Sub catalogo_Lectura_inventario_resumen(intDallavio As Integer, intTanque As Integer, fecha As DateTime, Inventario As Label)

        Try
            Dim Lectura As Wsdallavio.Lectura() = ws.Lecturas_Inventario(intDallavio, intTanque, fecha)
            For Each l As Lectura In Lectura
                Inventario.Text = FormatNumber(l.intInicial, 2)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The previous reading's intFinal becomes the new initial value, so a new reading starts where
    ''' the last one ended. Only inicial is written; final and chk are left as they are.
    ''' </summary>
    Sub catalogo_Lectura_anterior(intDallavio As Integer, garza As Integer, fecha As DateTime, inicial As TextBox, final As TextBox, ByRef chk As CheckBox)

        Dim Lectura As Wsdallavio.Lectura() = ws.Lecturas_anterior(intDallavio, garza, fecha)
        For Each l As Lectura In Lectura
            inicial.Text = l.intFinal
        Next

    End Sub

    ''' <summary>
    ''' The label shows the litros of the last record returned, with two decimals. It is left
    ''' unchanged when the service returns nothing.
    ''' </summary>
    Sub Rellenos_pasivos(intDallavio As Integer, Descripcion As String, fecha As DateTime, ByRef lbl As Label)

        Dim Pasivo As Wsdallavio.Rellenos() = ws.Rellenos_anterior(intDallavio, Descripcion, fecha)
        For Each l As Rellenos In Pasivo
            lbl.Text = FormatNumber(l.litros, 2)
        Next

    End Sub

    ''' <summary>
    ''' Writes into the default instance of frmResumenMovimientos, so that form's labels must
    ''' already exist. Every record rewrites the shared remission and autoconsumo totals, then one
    ''' initial/final/sale group chosen by intGarza.
    ''' </summary>
    Sub lecturas_movimientos(intDallavio As Integer, fecha As DateTime)

        Dim ram As Wsdallavio.ResumenMovimientos() = ws.Lecturas_movimientos(intDallavio, fecha)
        For Each l As ResumenMovimientos In ram
            frmResumenMovimientos.lblRemisiones.Text = FormatNumber(l.remisiones, 2)
            frmResumenMovimientos.lblRemisionesFacturadas.Text = FormatNumber(l.remisiones_facturadas, 2)
            frmResumenMovimientos.lblRemisionesporFacturar.Text = FormatNumber(l.remisiones_x_facturar, 2)
            frmResumenMovimientos.lblAutoconsumos.Text = FormatNumber(l.autoconsumos, 2)
            frmResumenMovimientos.lblSumaR.Text = FormatNumber(l.ventas_itlog, 2)
            frmResumenMovimientos.lblSumaA.Text = FormatNumber(l.autoconsumos_itlog, 2)
            ' Sale is intFinal - intInicial. For example, 1500.25 and 1800.75 give 300.50. An
            ' intGarza other than 0, 1 or 2 updates only the totals above.
            Select Case l.intGarza
                Case 0
                    frmResumenMovimientos.lblInicialDispensario.Text = FormatNumber(l.intInicial, 2)
                    frmResumenMovimientos.lblFinalDispensario.Text = FormatNumber(l.intFinal, 2)
                    frmResumenMovimientos.lblVentaDispensario.Text = FormatNumber(l.intFinal - l.intInicial, 2)
                Case 1
                    frmResumenMovimientos.lblInicialGarza.Text = FormatNumber(l.intInicial, 2)
                    frmResumenMovimientos.lblFinalGarza.Text = FormatNumber(l.intFinal, 2)
                    frmResumenMovimientos.lblVentaGarza1.Text = FormatNumber(l.intFinal - l.intInicial, 2)
                Case 2
                    frmResumenMovimientos.lblInicialGarza2.Text = FormatNumber(l.intInicial, 2)
                    frmResumenMovimientos.lblFinalGarza2.Text = FormatNumber(l.intFinal, 2)
                    frmResumenMovimientos.lblVentaGarza2.Text = FormatNumber(l.intFinal - l.intInicial, 2)
            End Select
        Next

    End Sub



    ''' <summary>
    ''' Rows come from ws.Medidas filtered by descripcion. ESTATUS holds the raw intActivo value.
    ''' </summary>
    Sub catalogo_apoyo_tipos_unidades_producto(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        Dim Unidades As Wsdallavio.Unidades() = ws.Medidas(descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("ESTATUS")
        Dim Filas As DataRow
        For Each Unidad As Wsdallavio.Unidades In Unidades
            Filas = tabla.NewRow
            Filas(0) = Unidad.id
            Filas(1) = Unidad.descripcion
            Filas(2) = Unidad.intActivo
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Sub catalogo_apoyo_productos(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        ' Products are requested for the current session's intdallavio_session, filtered by
        ' descripcion.
        Dim Productos As Wsdallavio.Productos() = ws.Productos(intdallavio_session, descripcion)

        ' Column order here must match the Filas(0) to Filas(10) indexes below, since rows are
        ' filled by position.
        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("U.MEDIDA")
        tabla.Columns.Add("PRECIO")
        tabla.Columns.Add("IEPS")
        tabla.Columns.Add("IEPS_ACRE")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("intUnidad")
        tabla.Columns.Add("original")
        tabla.Columns.Add("Impuesto_Ambiental")
        tabla.Columns.Add("Factor_Merma")

        Dim Filas As DataRow
        For Each Producto In Productos
            Filas = tabla.NewRow
            Filas(0) = Producto.id
            Filas(1) = Producto.descripcion
            Filas(2) = Producto.nombre_unidad
            Filas(3) = Producto.precio
            Filas(4) = Producto.ieps
            Filas(5) = Producto.ieps_acreditable
            Filas(6) = Producto.activo
            Filas(7) = Producto.intunidad
            Filas(8) = Producto.original
            Filas(9) = Producto.impuesto_ambiental
            Filas(10) = Producto.factor_merma
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        ' intUnidad and original stay in the bound rows but are hidden from the user. Both names
        ' must match exactly the column names added above.
        dg.Columns("intUnidad").Visible = False
        dg.Columns("original").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Sub catalogo_apoyo_letrafolio(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        ' Letter-folio values for the session, filtered by descripcion, shown in one column.
        Dim LetraFolio As Wsdallavio.LetraFolios() = ws.LetraFolio(intdallavio_session, descripcion)

        tabla.Columns.Add("LETRAFOLIO")

        Dim Filas As DataRow
        For Each L As LetraFolios In LetraFolio
            Filas = tabla.NewRow
            Filas(0) = L.letrafolio
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' grafica is typed Object, so the Series access is late-bound and needs a chart that has a
    ''' series named "Series1". Points are cleared first so repeated calls do not stack. Each monto
    ''' is formatted with two decimals, then used as the Y value, the point label and the legend
    ''' text "texto=monto". For example, texto "Ventas" with monto 1234.5 gives the legend
    ''' Ventas=1,234.50 under a culture that groups thousands with commas.
    ''' </summary>
    Sub consulta_reporte_pie(grafica As Object, reporte As String, label As Label, texto_label As String)
        Dim punto As DataVisualization.Charting.DataPoint
        grafica.Series("Series1").Points.Clear()
        Dim graficoReporte As Wsdallavio.Reportes_graficos() = ws.ReportesGraficos(intdallavio_session, reporte)
        For Each g As Reportes_graficos In graficoReporte
            punto = New DataVisualization.Charting.DataPoint
            ' The Y value goes through the formatted string and back to a number, so it carries
            ' the two-decimal rounding.
            punto.YValues(0) = FormatNumber(g.monto, 2)
            punto.LegendText = g.texto + "=" + FormatNumber(g.monto, 2)
            punto.Label = FormatNumber(g.monto, 2)
            grafica.Series("Series1").Points.Add(punto)
        Next
        label.Text = texto_label
    End Sub

    ''' <summary>
    ''' Appends to the caller's table without clearing it, so repeated calls add duplicate rows. The
    ''' table must already have four columns in the order nombre, tipo, cantidad, color.
    ''' </summary>
    Sub consulta_reporte_tanques_niveles(grafica As DataTable, reporte As String)
        Dim graficoReporte As Wsdallavio.Graficas_Tanques() = ws.Tanques_Nivel(intdallavio_session, reporte)
        For Each g As Graficas_Tanques In graficoReporte
            grafica.Rows.Add(g.nombre, g.tipo, g.cantidad, g.color)
        Next
    End Sub

    Sub catalogo_apoyo_condicionKM(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        ' The kilometre conditions are requested for the session only; descripcion is not passed
        ' to the service.
        Dim km As Wsdallavio.CondicionesKM() = ws.CondicionesKM(intdallavio_session)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("KM INICIAL")
        tabla.Columns.Add("KM FINAL")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("COLOR")
        Dim Filas As DataRow
        For Each k As CondicionesKM In km
            Filas = tabla.NewRow
            Filas(0) = k.id
            Filas(1) = k.descripcion
            Filas(2) = k.km_inicial
            Filas(3) = k.km_final
            ' COLOR (index 5) is set before ESTATUS (index 4). The order is harmless because each
            ' index addresses its own column.
            Filas(5) = k.strcolor
            Filas(4) = k.intActivo
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Besides filling the grid, each history row overwrites Globales.km, intcosto and meses. After
    ''' the call they hold the last record's values, or remain unchanged when the tire has no
    ''' history.
    ''' </summary>
    Sub catalogo_apoyo_historico_llantas(dg As DataGridView, intllanta As Integer)

        Dim tabla As New DataTable
        Dim km As Wsdallavio.HistoricoLlanta() = ws.ConsultaLlantaHistorico(intdallavio_session, intllanta)

        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("VEHICULO")
        tabla.Columns.Add("POSICION")
        tabla.Columns.Add("KM")
        tabla.Columns.Add("PROFUNDIDAD")
        tabla.Columns.Add("FECHA MOVIMIENTO")

        Dim Filas As DataRow
        For Each k As HistoricoLlanta In km
            Filas = tabla.NewRow
            Filas(0) = k.descripcion
            Filas(1) = k.vehiculo
            Filas(2) = k.posicion
            Filas(3) = k.km
            Globales.km = k.km
            intcosto = k.precio
            meses = k.meses
            ' Depth is stored as two-decimal text, so the grid shows it formatted rather than as
            ' the raw number.
            Filas(4) = FormatNumber(k.profundidad, 2)
            Filas(5) = k.fecha_alta
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        ' AllCells sizes each column to its content instead of stretching columns to the grid
        ' width as the other catalogs do.
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub

    Sub catalogo_apoyo_condicionProf(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        ' Same layout as the kilometre conditions, but the bounds are depth ranges.
        Dim prof As Wsdallavio.CondicionesProfundidad() = ws.CondicionesProf(intdallavio_session)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("PROFUNDIDAD INICIAL")
        tabla.Columns.Add("PROFUNDIDAD FINAL")
        tabla.Columns.Add("ESTATUS")
        tabla.Columns.Add("COLOR")
        Dim Filas As DataRow
        For Each p As CondicionesProfundidad In prof
            Filas = tabla.NewRow
            Filas(0) = p.id
            Filas(1) = p.descripcion
            Filas(2) = p.prof_inicial
            Filas(3) = p.prof_final
            Filas(5) = p.strcolor
            Filas(4) = p.intActivo
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' Builds an 18-column tire table. SERIE and STRSERIE both hold strSerie.
    ''' </summary>
    Sub catalogo_apoyo_llantas(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        Dim Llantas As Wsdallavio.Llantas() = ws.Llantas(intdallavio_session, descripcion)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")
        tabla.Columns.Add("SERIE")
        tabla.Columns.Add("MODELO")
        tabla.Columns.Add("MARCA")
        tabla.Columns.Add("MEDIDA")
        tabla.Columns.Add("INTMODELO")
        tabla.Columns.Add("INTMARCA")
        tabla.Columns.Add("INTMEDIDA")
        tabla.Columns.Add("INTESTATUS")
        tabla.Columns.Add("INTKM")
        tabla.Columns.Add("STRSERIE")
        tabla.Columns.Add("DBLPROFUNDIDAD")
        tabla.Columns.Add("STROBSERVACION")
        tabla.Columns.Add("INTCOSTO")
        tabla.Columns.Add("DATFECHAREGISTRO")
        tabla.Columns.Add("INTACTIVO")
        tabla.Columns.Add("ESTATUS")
        Dim Filas As DataRow
        For Each Llanta As Wsdallavio.Llantas In Llantas
            Filas = tabla.NewRow
            ' When called from frmAsignarLlanta, only tires with intEstatus 1 are added. A row
            ' created by NewRow but never added is simply discarded. Any other caller gets every
            ' tire returned.
            If formulario_origen = "frmAsignarLlanta" Then
                If Llanta.intEstatus = 1 Then
                    Filas(0) = Llanta.intLlanta
                    Filas(1) = Llanta.strDescripcion
                    Filas(2) = Llanta.strSerie
                    Filas(3) = Llanta.nombre_modelo
                    Filas(4) = Llanta.nombre_marca
                    Filas(5) = Llanta.nombre_medida
                    Filas(6) = Llanta.intModelo
                    Filas(7) = Llanta.intMarca
                    Filas(8) = Llanta.intMedida
                    Filas(9) = Llanta.intEstatus
                    Filas(10) = Llanta.intKM
                    Filas(11) = Llanta.strSerie
                    Filas(12) = Llanta.dblProfundidad
                    Filas(13) = Llanta.strObservacion
                    Filas(14) = Llanta.intCosto
                    Filas(15) = Llanta.datFechaRegistro
                    Filas(16) = Llanta.activo
                    Filas(17) = Llanta.nombre_estatus
                    tabla.Rows.Add(Filas)
                End If
            Else
                Filas(0) = Llanta.intLlanta
                Filas(1) = Llanta.strDescripcion
                Filas(2) = Llanta.strSerie
                Filas(3) = Llanta.nombre_modelo
                Filas(4) = Llanta.nombre_marca
                Filas(5) = Llanta.nombre_medida
                Filas(6) = Llanta.intModelo
                Filas(7) = Llanta.intMarca
                Filas(8) = Llanta.intMedida
                Filas(9) = Llanta.intEstatus
                Filas(10) = Llanta.intKM
                Filas(11) = Llanta.strSerie
                Filas(12) = Llanta.dblProfundidad
                Filas(13) = Llanta.strObservacion
                Filas(14) = Llanta.intCosto
                Filas(15) = Llanta.datFechaRegistro
                Filas(16) = Llanta.activo
                Filas(17) = Llanta.nombre_estatus
                tabla.Rows.Add(Filas)
            End If
        Next
        dg.DataSource = tabla
        ' After binding, the id and raw-field columns are hidden. INTKM, STRSERIE and
        ' DBLPROFUNDIDAD are explicitly shown. Each name must match a column added above.
        dg.Columns("INTMODELO").Visible = False
        dg.Columns("INTMARCA").Visible = False
        dg.Columns("INTMEDIDA").Visible = False
        dg.Columns("INTESTATUS").Visible = False
        dg.Columns("ESTATUS").Visible = False
        dg.Columns("INTKM").Visible = True
        dg.Columns("STRSERIE").Visible = True
        dg.Columns("DBLPROFUNDIDAD").Visible = True
        dg.Columns("STROBSERVACION").Visible = False
        dg.Columns("INTCOSTO").Visible = False
        dg.Columns("DATFECHAREGISTRO").Visible = False
        dg.Columns("INTACTIVO").Visible = False
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Sub catalogo_apoyo_llantas_estatus(dg As DataGridView, descripcion As String)

        Dim tabla As New DataTable
        ' Tire statuses for the session become ID/DESCRIPCION rows from intEstatus and
        ' Descripcion.
        Dim EstatusLlantas As Wsdallavio.EstatusLlantas() = ws.EstatusLlantas(intdallavio_session)

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")

        Dim Filas As DataRow
        For Each ELlantas As Wsdallavio.EstatusLlantas In EstatusLlantas
            Filas = tabla.NewRow
            Filas(0) = ELlantas.intEstatus
            Filas(1) = ELlantas.Descripcion
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Sub catalogo_apoyo_remisiones_estatus(dg As DataGridView)

        Dim tabla As New DataTable
        ' Remission statuses are requested without a session id, unlike the tire statuses above.
        Dim EstatusRemision As Wsdallavio.EstatusRemision() = ws.EstatusRemisiones()

        tabla.Columns.Add("ID")
        tabla.Columns.Add("DESCRIPCION")

        Dim Filas As DataRow
        For Each ERemision As Wsdallavio.EstatusRemision In EstatusRemision
            Filas = tabla.NewRow
            Filas(0) = ERemision.intEstatus
            Filas(1) = ERemision.Descripcion
            tabla.Rows.Add(Filas)
        Next
        dg.DataSource = tabla
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

End Module
