' Fills the dgResultados grid with the lookup list that matches formulario_origen, a string naming
' the form and field that opened this catalog. Each If block compares formulario_origen with
' literal names and, on a match, hands the grid to a catalogo_apoyo_* routine, passing the typed
' filter text, form-level values such as intdallavio_session, intcliente or intTipoRemision, or
' nothing at all. Those form-level values and formulario_origen must already be set before
' llena_grid runs, because this method only reads them. Once a list has been chosen and loaded,
' the same closing steps run for every origin: a message if the grid is empty, the row count in
' lblRegistros, and focus back in txtDescripcion.
Partial Public Class frmCatalogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared target grid: every branch below passes this same instance to its loader, and its
    ''' DataSource is cleared at the start of each fill.
    ''' </summary>
    Friend WithEvents dgResultados As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Search box: most branches get its text through the descripcion parameter, but the tipos de
    ''' remisión and tanque branches read its Text directly, and focus returns here after each fill.
    ''' </summary>
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows how many rows the last fill produced, written at the end of llena_grid.
    ''' </summary>
    Friend WithEvents lblRegistros As System.Windows.Forms.Label

    ''' <summary>
    ''' The blocks are separate If statements rather than an ElseIf chain, so every comparison is
    ''' evaluated on each call. If formulario_origen matches none of the names, no loader is called
    ''' and the grid keeps the cleared DataSource.
    ''' </summary>
    Private Sub llena_grid(ByVal descripcion As String)

        ' Unbinding first keeps the previous result from showing when the chosen loader binds
        ' nothing new or when no origin matches.
        dgResultados.DataSource = Nothing
        ' FullRowSelect is the default and is reset on every call, because the pedidos branch
        ' below may have switched a previous fill to CellSelect.
        dgResultados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        If formulario_origen = "frmRemision_Pedidos" Then
            ' Only the pedidos list is shown with single-cell selection, and the mode is set
            ' before the list is loaded.
            dgResultados.SelectionMode = DataGridViewSelectionMode.CellSelect
            ' The pedidos, mantenimientos and rellenos lists are scoped to intdallavio_session and
            ' receive no descripcion, so typed text does not filter them.
            catalogo_apoyo_pedidos(dgResultados, intdallavio_session)
        End If

        If formulario_origen = "frmMantenimientos_ID" Then
            catalogo_apoyo_mantenimientos(dgResultados, intdallavio_session)
        End If
        If formulario_origen = "frmRellenos_ID" Then
            catalogo_apoyo_rellenos(dgResultados, intdallavio_session)
        End If

        ' Unlike the session-only lists above, the vehicle list gets both the session value and
        ' descripcion, so typed text narrows it within the session.
        If formulario_origen = "frmReporteSalidas_Vehiculo" Or _
           formulario_origen = "frmRemision_Vehiculos" Or _
           formulario_origen = "frmReportePipasPemex_Vehiculos" Or _
           formulario_origen = "frmVehiculos_lista" Or _
           formulario_origen = "frmAsignarLlantas_U1" Or _
           formulario_origen = "frmVehiculos_PersonalMatenimiento" Or _
           formulario_origen = "frmVehiculos_operador" Or _
           formulario_origen = "frmAsignadaen_RepLlantas" Or _
           formulario_origen = "frmAutoConsumos_Vehiculo" Or _
           formulario_origen = "frmUnidad_Autoconsumos" Or _
           formulario_origen = "frmUnidad_Mantenimientos" Or formulario_origen = "frmRellenos_Vehiculos" Or formulario_origen = "frmLigarTransaccionITLOGvsRemision_intUnidad" Or formulario_origen = "frmCatalogo_Unidades_Unidad" Then
            catalogo_apoyo_vehiculos(dgResultados, intdallavio_session, descripcion)
        End If
        If formulario_origen = "frmTiposVehiculos" Or _
            formulario_origen = "frmVehiculos" Or formulario_origen = "frmCatalogo_Unidades_TipoUnidad" Then
            ' These type lists receive only descripcion and no session value.
            catalogo_apoyo_tipos_vehiculos(dgResultados, descripcion)
        End If
        If formulario_origen = "frmMarcasLlantas" Or formulario_origen = "frmMarcasLlantas_agregarllanta" Or formulario_origen = "frmMarcas_RepLlantas" Then
            catalogo_apoyo_marca_llantas(dgResultados, descripcion)
        End If
        If formulario_origen = "KMs" Then
            catalogo_apoyo_KMS(dgResultados, descripcion)
        End If
        If formulario_origen = "frmKMSPemex" Then
            catalogo_apoyo_KMSPEMEX(dgResultados, descripcion)
        End If
        If formulario_origen = "frmPeriodoMensual_Dallavio" Or _
           formulario_origen = "frmLigarTransaccionITLOGvsRemision_intDallavio" Or _
           formulario_origen = "frmDallavios_facturas" Or _
           formulario_origen = "frmDallavios_ListadoVentas" Then
            ' Several origins share one dallavio list, filtered only by descripcion.
            catalogo_apoyo_dallavios(dgResultados, descripcion)
        End If
        If formulario_origen = "frmPeriodoMensual_Año" Then
            catalogo_apoyo_anio(dgResultados, descripcion)
        End If
        If formulario_origen = "frmMedidasLlantas" Or formulario_origen = "frmMedidasLlantas_agregarllanta" Or formulario_origen = "frmMedidas_RepLlantas" Then
            catalogo_apoyo_medida_llantas(dgResultados, descripcion)
        End If
        If formulario_origen = "frmModelosLlantas" Or formulario_origen = "frmModelosLlantas_agregarllanta" Or formulario_origen = "frmModelos_RepLlantas" Then
            catalogo_apoyo_modelo_llantas(dgResultados, descripcion)
        End If
        If formulario_origen = "frmReporteSalidas_Operador" Or _
            formulario_origen = "frmRemision_Operador" Or _
            formulario_origen = "frmOperador" Or formulario_origen = "frmOperador_DesechoLlantas" Or formulario_origen = "frmAutoConsumos_Operador" Then
            catalogo_apoyo_operador(dgResultados, descripcion)
        End If
        If formulario_origen = "frmPersonalMantenimiento" Then
            catalogo_apoyo_personalmantenimiento(dgResultados, descripcion)
        End If
        If formulario_origen = "frmUsuarios" Then
            catalogo_apoyo_usuarios(dgResultados, descripcion)
        End If
        If formulario_origen = "frmPozos_Pozo" Or formulario_origen = "frmCapturaNotas_Pozo" Then
            catalogo_apoyo_pozos(dgResultados, descripcion)
        End If
        If formulario_origen = "frmCondicionesKM" Or formulario_origen = "frmCondicionesKM_RepLlantas" Then
            catalogo_apoyo_condicionKM(dgResultados, descripcion)
        End If
        If formulario_origen = "frmCondicionesProf" Or formulario_origen = "frmCondicionesProf_RepLlantas" Then
            catalogo_apoyo_condicionProf(dgResultados, descripcion)
        End If

        ' Three tire-related origins share one loader, so a change to catalogo_apoyo_llantas
        ' affects all of them.
        If formulario_origen = "frmLlantas_agregarllanta" Or formulario_origen = "frmAsignarLlanta" Or formulario_origen = "frmLlantaHistorico" Then
            catalogo_apoyo_llantas(dgResultados, descripcion)
        End If
        If formulario_origen = "frmEstatusLlantas_agregarllanta" Or formulario_origen = "frmEstatus_RepLlantas" Then
            catalogo_apoyo_llantas_estatus(dgResultados, descripcion)
        End If
        If formulario_origen = "frmReporteSalidas_Combustible" Or _
            formulario_origen = "frmAutoConsumos_Combustible" Or _
            formulario_origen = "frmReportePipasPemex_combustible" Or _
            formulario_origen = "frmRemision_Combustible" Then
            catalogo_apoyo_combustibles(dgResultados, descripcion)
        End If
        If formulario_origen = "frmProductos_ListadoVentas" Then
            catalogo_apoyo_productos(dgResultados, descripcion)
        End If
        If formulario_origen = "frmReportePipasPemex_TADS" Or _
           formulario_origen = "frmRemision_TADS" Then
            catalogo_apoyo_tads(dgResultados, descripcion)
        End If
        If formulario_origen = "frmReportePipasPemex_SIIC" Then

            catalogo_apoyo_siic(dgResultados, descripcion)
        End If
        If formulario_origen = "frmAutoConsumos_Salidas" Then
            ' Receives no text, so typing in txtDescripcion does not filter this list; the factura
            ' lookups below behave the same way.
            catalogo_apoyo_autoconsumos(dgResultados)
        End If

        If formulario_origen = "frmRemision_Posicion" Then
            catalogo_apoyo_posicion(dgResultados, descripcion)
        End If

        If formulario_origen = "frmRptCapturaNotas_Cliente" Or _
           formulario_origen = "frmMantenimientos_Cliente" Or _
           formulario_origen = "frmClientes_Notas" Or _
           formulario_origen = "frmCapturaMovimientos_Cliente" Or _
           formulario_origen = "frmFacturacionDirecta_Cliente" Or _
           formulario_origen = "frmFacturacionConsignacion_Cliente" Or _
           formulario_origen = "frmClientes" Or _
           formulario_origen = "frmRemision_Cliente" Or _
           formulario_origen = "frmReporteSalidas_Cliente" Or formulario_origen = "frmRemision_Cliente_revision" Or _
           formulario_origen = "frmRemisionMultiple" Or formulario_origen = "frmRptIVA_Cliente" Or formulario_origen = "frmRptCartera_Cliente" Or formulario_origen = "frmDirecciones_Entrega_Cliente" Then
            catalogo_apoyo_cliente(dgResultados, descripcion)
        End If

        If formulario_origen = "frmClientes_facturas" Or formulario_origen = "frmClientes_ListadoVentas" Then
            catalogo_apoyo_cliente_comodin(dgResultados, descripcion)
        End If

        'Facturas
        If formulario_origen = "frmTipoDocumento_facturas" Then
            catalogo_apoyo_tipos_facturas(dgResultados)
        End If

        If formulario_origen = "frmOrdenadopor_facturas" Then
            catalogo_apoyo_ordenadox_facturas(dgResultados)
        End If

        If formulario_origen = "frmRemision_Factura" Then
            catalogo_apoyo_facturas(dgResultados)
        End If

        If formulario_origen = "frmEstatus_facturas" Then
            catalogo_apoyo_estatus_facturas(dgResultados)
        End If

        If formulario_origen = "frmRemision_Tipo" Or formulario_origen = "frmReporteSalidas_Tipo" Then
            ' Passes txtDescripcion.Text rather than the descripcion parameter, so if a caller
            ' passes a string that differs from the box's contents, these branches ignore it.
            catalogo_apoyo_tiposremision(dgResultados, Me.txtDescripcion.Text)
        End If
        If formulario_origen = "frmRemision_Tanque" Or formulario_origen = "frmCapturasAutoconsumo_Tanque" Or formulario_origen = "frmCapturasAutoconsumo_TanqueEFECTIVO" Then

            catalogo_apoyo_tanques(dgResultados, Me.txtDescripcion.Text)
        End If

        If formulario_origen = "frmRemision_Tanque_Foraneo" Then
            catalogo_apoyo_tanques_foraneos(dgResultados, Me.txtDescripcion.Text)
        End If

        If formulario_origen = "frmReporteSalidas_Estatus" Then
            catalogo_apoyo_remisiones_estatus(dgResultados)
        End If

        If formulario_origen = "frmRemision_IDRemision" Then
            ' Same routine as the por-facturar branch below; the two calls differ only in the
            ' third argument, 1 here and 2 there.
            catalogo_apoyo_remisiones(dgResultados, 2, 1)
        End If

        If formulario_origen = "frmAsignarRemisionATransaccion_Remision" Then
            ' Unlike the other loaders, the grid is the last argument, and TransaccionUnidad must
            ' be set before this runs.
            consulta_remision_ITLOG(0, TransaccionUnidad, dgResultados)
        End If
        If formulario_origen = "frmCapturaNotas_Remision" Then
            ' Passes 6 and 1, where the remision lookups pass 2 with 1 or 2.
            catalogo_apoyo_remisiones_pistoleos(dgResultados, 6, 1)
        End If
        'todas las remisiones aun sin facturar
        If formulario_origen = "frmRemision_IDRemision_porfacturar" Then
            catalogo_apoyo_remisiones(dgResultados, 2, 2)
        End If

        'Productos Tipo Unidad
        If formulario_origen = "frmProductos_Unidad" Then
            catalogo_apoyo_tipos_unidades_producto(dgResultados, descripcion)
        End If

        'letra y folio cancelados
        If formulario_origen = "frmCancelacionFactura_LetraFolio" Then
            catalogo_apoyo_letrafolio(dgResultados, descripcion)
        End If

        ' Shares catalogo_apoyo_productos with the ListadoVentas origin above, so both see the
        ' same product list for the same text.
        If formulario_origen = "frmProductos_ID" Or formulario_origen = "frmFacturacionDirecta_Producto1" _
            Or formulario_origen = "frmFacturacionDirecta_Producto2" _
            Or formulario_origen = "frmFacturacionDirecta_Producto3" _
            Or formulario_origen = "frmFacturacionDirecta_Producto4" Or formulario_origen = "frmFacturacionDirecta_Producto5" Then
            catalogo_apoyo_productos(dgResultados, descripcion)
        End If

        If formulario_origen = "frmRemision_IDRemision_ClientesArea" Or formulario_origen = "frmCapturaMovimientos_Area" Or formulario_origen = "frmAreas_Notas" Or _
                formulario_origen = "frmFacturacionDirecta_ClientesArea" Or formulario_origen = "frmPozos_Areas" Or formulario_origen = "frmFacturacionConsignacion_ClientesArea" Or formulario_origen = "frmRemisionMultimple_distribuidor_ClientesArea" Then

            ' The two tests are joined with And, so typed text is used only when intTipoRemision
            ' is neither 7 nor 9. For example, intTipoRemision = 3 sends descripcion, while 7 or 9
            ' send direccion_distribuidor instead, and typing in the box then has no effect on the
            ' list. Either way, the list is scoped by intcliente, which must be set first.
            If intTipoRemision <> 7 And intTipoRemision <> 9 Then
                catalogo_apoyo_clienteareas(dgResultados, intcliente, descripcion)
            Else
                catalogo_apoyo_clienteareas(dgResultados, intcliente, direccion_distribuidor)
            End If
        End If

        If formulario_origen = "frmClientes_estatus" Then
            catalogo_apoyo_EstatusClientes(dgResultados)
        End If

        If formulario_origen = "frmClientes_condiciones" Then
            catalogo_apoyo_CondicionesClientes(dgResultados)
        End If

        If formulario_origen = "frmClientes_ciudad" Then
            ' Clients' cities and the plain city list use different loaders, both filtered by
            ' descripcion.
            catalogo_apoyo_ciudadesClientes(dgResultados, descripcion)
        End If
        If formulario_origen = "frmCiudades_ciudad" Then
            catalogo_apoyo_solo_ciudades(dgResultados, descripcion)
        End If
        If formulario_origen = "frmCiudades_estados" Or formulario_origen = "frmEstados_estado" Or formulario_origen = "frmDirecciones_Entrega_Estado" Then
            catalogo_apoyo_EstadosClientes(dgResultados, descripcion)
        End If
        If formulario_origen = "frmClientes_banco" Or formulario_origen = "frmCapturaMovimientos_Bancos" Then
            ' Two origins share the bank list, which takes no filter text.
            catalogo_apoyo_Bancos(dgResultados)
        End If
        If formulario_origen = "frmCapturaMovimientos_TiposPagos" Then
            catalogo_apoyo_TiposPagos(dgResultados)
        End If

        If formulario_origen = "frmClientes_TipoCliente" Then
            catalogo_apoyo_TiposClientes(dgResultados)
        End If

        If formulario_origen = "frmClientes_vendedor" Then
            catalogo_apoyo_vendedores(dgResultados)
        End If
        If formulario_origen = "frmClientes_zonacobranza" Then
            catalogo_apoyo_zonaCobranza(dgResultados)
        End If
        If formulario_origen = "frmClientes_Autoconsumo" Then
            catalogo_apoyo_autoconsumos_cliente(dgResultados)
        End If

        If formulario_origen = "frmGrupos_Grupos" Then
            ' Both group origins call the same loader with the same arguments, so they show
            ' identical lists.
            catalogo_apoyo_grupos(dgResultados, descripcion)
        End If
        If formulario_origen = "frmUsuarios_Grupos" Then
            catalogo_apoyo_grupos(dgResultados, descripcion)
        End If

        If formulario_origen = "frmFacturas_NotasCredito" Then
            ' Depends on four form-level values besides the grid, so session, letra/folio, client
            ' and area must all be assigned before this origin is used.
            catalogo_apoyo_facturas_notasCredito(dgResultados, intdallavio_session, strletrafolio, intcliente, intarea_cliente)
        End If

        If formulario_origen = "frmRemision_DireccionesEntrega" Or formulario_origen = "frmDirecciones_Entrega_ID" Then
            ' Scoped by session and client only, with no filter text.
            catalogo_apoyo_DireccionEntrega(dgResultados, intdallavio_session, intcliente)
        End If


        ' Runs after all branches, so it applies to every origin, including one that matched no
        ' branch.
        If dgResultados.RowCount = 0 Then
            MessageBox.Show("No existe información!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' FormatNumber with 2 decimal places shows the count in the current culture's number
        ' format, for example 15 rows appear as 15.00 and 1234 rows as 1,234.00 under an English
        ' culture.
        Me.lblRegistros.Text = FormatNumber(dgResultados.RowCount, 2)
        ' Returning focus to the search box lets the user type a new filter right away.
        Me.txtDescripcion.Select()
    End Sub

End Class
