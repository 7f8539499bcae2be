Imports System.Data.SqlClient
Imports RG.Controls
Imports RG.Reports

Partial Public Class frmCatalogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on a result cell by copying the clicked row into the form that opened the
    ''' catalog. formulario_origen names the request and formulario holds the target form. Each If
    ''' below tests one request name, and most also check formulario.name before converting
    ''' formulario to the concrete form type so its controls can be reached. The tests are separate
    ''' Ifs, not ElseIf, so every test runs on every click and several branches can fire for the
    ''' same request name. After copying, the catalog disposes itself; on any exception it shows the
    ''' message and stays open.
    ''' </summary>
    Private Sub dgResultados_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        ' The row and column come from CurrentCell rather than from e and are kept in fila and
        ' columna, so every branch below reads the same row. columna is read only by the "KMs"
        ' branch, which needs to know which column was clicked, not just which row.
        fila = dgResultados.CurrentCell.RowIndex
        columna = dgResultados.CurrentCell.ColumnIndex
        ' Everything up to the final Me.Dispose runs inside this Try. A column name the grid does
        ' not have, a cell whose Value is Nothing, or a failed implicit conversion in any branch
        ' jumps to the Catch, which shows the message and skips the Dispose, so the catalog stays
        ' open for another try.
        Try


            ' The outer test picks the request and the inner test on formulario.name guards the
            ' assignment below. That assignment converts formulario to frmTiposVehiculos
            ' implicitly and would throw InvalidCastException if formulario held another form
            ' type. A name mismatch copies nothing, but the catalog is still disposed at the end.
            If formulario_origen = "frmTiposVehiculos" Then
                If formulario.name = "frmTiposVehiculos" Then
                    Dim forma As frmTiposVehiculos
                    forma = formulario
                    ' Cells 0 to 5 are read by position, so the grid's columns must arrive in a
                    ' fixed order: 0 to txtID, 1 to txtDescripcion, 2 to txtNoLlantas, 3 holding
                    ' the status text, and 4 and 5 to capacity and yield further down. Reordering
                    ' the columns that feed the grid would put every value into the wrong box
                    ' without raising an error.
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.txtNoLlantas.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    ' Both check boxes are enabled and cleared first, so a record loaded earlier
                    ' cannot leave either box checked. Only the two tests below turn them back on.
                    forma.chkEstatus.Enabled = True
                    forma.chkWEB.Enabled = True
                    forma.chkEstatus.Checked = False
                    forma.chkWEB.Checked = False
                    ' Only the exact text "ACTIVO" checks the box. Any other status, including the
                    ' empty string that a DBNull cell gives through ToString, leaves it unchecked.
                    If dgResultados.Rows(fila).Cells(3).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    End If
                    ' Unlike its neighbours, this cell is read by column name, so it works
                    ' wherever MOSTRAR_WEB sits in the grid. The web box is checked only when the
                    ' text is exactly "1"; for example, 0 or an empty cell leaves it off.
                    If dgResultados.Rows(fila).Cells("MOSTRAR_WEB").Value.ToString = "1" Then
                        forma.chkWEB.Checked = True
                    End If
                    forma.txtCapacidad.Text = dgResultados.Rows(fila).Cells(4).Value.ToString
                    forma.txtRendimiento.Text = dgResultados.Rows(fila).Cells(5).Value.ToString
                End If
            End If
            ' This request name does not match the form name it checks. The suffix after the form
            ' name tells which field of frmCatalogo_Unidades asked for the catalog, and
            ' frmCatalogo_Unidades_Unidad further down is the other field of the same form.
            If formulario_origen = "frmCatalogo_Unidades_TipoUnidad" Then
                If formulario.name = "frmCatalogo_Unidades" Then
                    Dim forma As frmCatalogo_Unidades
                    forma = formulario
                    ' Only the description is shown on the form. The type id goes into
                    ' intTipo_vehiculo, with the ToString result converted implicitly to that
                    ' variable's type, so it is still available after this catalog is disposed.
                    intTipo_vehiculo = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtTipoDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If

            ' Fills one of seven delivery slots on frmRemisionMultiple. posicion_cliente chooses
            ' the slot, so it must be set between 1 and 7 before the catalog opens. Any other
            ' value copies nothing, yet the catalog still closes.
            If formulario_origen = "frmRemisionMultimple_distribuidor_ClientesArea" Then
                If formulario.name = "frmRemisionMultiple" Then
                    Dim forma As frmRemisionMultiple
                    forma = formulario
                    ' Each slot stores the area name in its own text box and three figures in
                    ' variables numbered like the slot. The figures come from the suma_facturas,
                    ' suma_remisiones and Credito_Sucursal cells. For example, posicion_cliente 3
                    ' writes txtEntrega3, suma_facturas_remision_3, suma_remision_remision_3 and
                    ' saldo_area_3.
                    If posicion_cliente = 1 Then
                        forma.txtEntrega1.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_1 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_1 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_1 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                    ' The second slot reads the same four named columns as the first. All four
                    ' must exist in the grid, or Cells throws and the Catch reports it before any
                    ' later slot is considered.
                    If posicion_cliente = 2 Then
                        forma.txtEntrega2.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_2 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_2 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_2 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                    If posicion_cliente = 3 Then
                        forma.txtEntrega3.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_3 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_3 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_3 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                    If posicion_cliente = 4 Then
                        forma.txtEntrega4.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_4 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_4 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_4 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                    ' The numbered slots are independent Ifs on the same value, so exactly one of
                    ' them runs for a posicion_cliente from 1 to 7.
                    If posicion_cliente = 5 Then
                        forma.txtEntrega5.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_5 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_5 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_5 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                    If posicion_cliente = 6 Then
                        forma.txtEntrega6.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_6 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_6 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_6 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                    If posicion_cliente = 7 Then
                        forma.txtEntrega7.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                        suma_facturas_remision_7 = dgResultados.Rows(fila).Cells("suma_facturas").Value.ToString
                        suma_remision_remision_7 = dgResultados.Rows(fila).Cells("suma_remisiones").Value.ToString
                        saldo_area_7 = dgResultados.Rows(fila).Cells("Credito_Sucursal").Value.ToString
                    End If
                End If
            End If

            ' Builds a one-line address for slot 1 or 2 of frmRemisionMultiple from a
            ' delivery-address row. Only these two positions are handled here, so posicion_cliente
            ' 3 to 7 leaves every box unchanged for this request.
            If formulario_origen = "frmRemision_DireccionesEntrega" Then
                If formulario.name = "frmRemisionMultiple" Then
                    Dim forma As frmRemisionMultiple
                    forma = formulario
                    If posicion_cliente = 1 Then
                        ' The text is built in three steps, each appending to the previous value.
                        ' The first step adds street, interior number and exterior number; the
                        ' second adds neighbourhood, municipality and state; the third adds
                        ' country and " CP:" with the postal code. Fields are joined with bare
                        ' commas, so an empty field shows as two commas in a row; a row with no
                        ' interior number gives "street,,exterior,...".
                        forma.txtEntrega1.Text = dgResultados.Rows(fila).Cells("CALLE").Value.ToString + "," + dgResultados.Rows(fila).Cells("NOINTERIOR").Value.ToString + "," + dgResultados.Rows(fila).Cells("NOEXTERIOR").Value.ToString + ","
                        forma.txtEntrega1.Text = forma.txtEntrega1.Text + dgResultados.Rows(fila).Cells("COLONIA").Value.ToString + "," + dgResultados.Rows(fila).Cells("MUNICIPIO").Value.ToString + "," + dgResultados.Rows(fila).Cells("ESTADO").Value.ToString
                        forma.txtEntrega1.Text = forma.txtEntrega1.Text + "," + dgResultados.Rows(fila).Cells("PAIS").Value.ToString + " CP:" + dgResultados.Rows(fila).Cells("CODIGO").Value.ToString
                    End If
                    If posicion_cliente = 2 Then
                        ' Same three-step concatenation as slot 1, written into txtEntrega2. Each
                        ' step reads back the box's current text, so the steps must stay in this
                        ' order.
                        forma.txtEntrega2.Text = dgResultados.Rows(fila).Cells("CALLE").Value.ToString + "," + dgResultados.Rows(fila).Cells("NOINTERIOR").Value.ToString + "," + dgResultados.Rows(fila).Cells("NOEXTERIOR").Value.ToString + ","
                        forma.txtEntrega2.Text = forma.txtEntrega2.Text + dgResultados.Rows(fila).Cells("COLONIA").Value.ToString + "," + dgResultados.Rows(fila).Cells("MUNICIPIO").Value.ToString + "," + dgResultados.Rows(fila).Cells("ESTADO").Value.ToString
                        forma.txtEntrega2.Text = forma.txtEntrega2.Text + "," + dgResultados.Rows(fila).Cells("PAIS").Value.ToString + " CP:" + dgResultados.Rows(fila).Cells("CODIGO").Value.ToString
                    End If
                End If
            End If

            ' This branch does not check formulario.name. It relies on formulario holding a
            ' frmDireccionesEntrega; any other form makes the assignment throw, and the Catch
            ' reports it instead of copying.
            If formulario_origen = "frmDirecciones_Entrega_ID" Then
                Dim forma As frmDireccionesEntrega
                forma = formulario
                ' Every field of the stored address is read by column name, so column order does
                ' not matter here. Each named column must exist, though, or Cells throws.
                forma.txtCalle.Text = dgResultados.Rows(fila).Cells("CALLE").Value.ToString
                forma.txtNoInterior.Text = dgResultados.Rows(fila).Cells("NOINTERIOR").Value.ToString
                forma.txtNoExterior.Text = dgResultados.Rows(fila).Cells("NOEXTERIOR").Value.ToString
                forma.txtCodigoPostal.Text = dgResultados.Rows(fila).Cells("CODIGO").Value.ToString
                forma.txtColonia.Text = dgResultados.Rows(fila).Cells("COLONIA").Value.ToString
                forma.txtReferencia.Text = dgResultados.Rows(fila).Cells("REFERENCIA").Value.ToString
                forma.txtPais.Text = dgResultados.Rows(fila).Cells("PAIS").Value.ToString
                forma.txtNombreCorto.Text = dgResultados.Rows(fila).Cells("NOMBRECORTO").Value.ToString
                forma.txtMunicipio.Text = dgResultados.Rows(fila).Cells("MUNICIPIO").Value.ToString
                forma.txtLocalidad.Text = dgResultados.Rows(fila).Cells("LOCALIDAD").Value.ToString
                ' The record key comes from INTDIRECCION, while NOMBRECORTO fills both
                ' txtNombreCorto and txtCliente below, so both boxes show the same text after
                ' loading.
                forma.txtID.Text = dgResultados.Rows(fila).Cells("INTDIRECCION").Value.ToString
                forma.txtEstado.Text = dgResultados.Rows(fila).Cells("ESTADO").Value.ToString
                forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRECORTO").Value.ToString

                ' The owning client's id is not shown; it is kept in intcliente so it survives
                ' this catalog's disposal. Several other branches write the same variable, so it
                ' holds whichever client row was picked last.
                intcliente = dgResultados.Rows(fila).Cells("INTCLIENTE").Value.ToString
            End If

            ' Unlike frmTiposVehiculos, this branch sets the status box in both outcomes, so it
            ' needs no reset first. Column 0 is the id, 1 the description and 2 the status text.
            If formulario_origen = "frmMarcasLlantas" Then
                If formulario.name = "frmMarcasLlantas" Then
                    Dim forma As frmMarcasLlantas
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells(2).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If


                End If
            End If

            ' Loads a row for editing by named columns. The status box is always enabled and
            ' checked, because this branch reads no status column from the grid.
            If formulario_origen = "frmKMSPemex" Then
                If formulario.name = "frmKMSPemex" Then
                    Dim forma As frmKMSPemex
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtKMS.Text = dgResultados.Rows(fila).Cells("KMS").Value.ToString
                    forma.txtValorM3.Text = dgResultados.Rows(fila).Cells("IMPORTE_M3").Value.ToString
                    forma.txtValorLitro.Text = dgResultados.Rows(fila).Cells("IMPORTE_LITRO").Value.ToString
                    forma.chkEstatus.Enabled = True
                    forma.chkEstatus.Checked = True
                End If
            End If

            ' The Dallavio text goes to the form and the row's ID to intDallavio_comodin. The
            ' facturas, listado de ventas and ITLOG branches below write the same variable, so it
            ' holds whichever Dallavio was picked last from any of them.
            If formulario_origen = "frmPeriodoMensual_Dallavio" Then
                If formulario.name = "frmPeriodoMensual" Then
                    Dim forma As frmPeriodoMensual
                    forma = formulario
                    forma.txtDallavio.Text = dgResultados.Rows(fila).Cells("DALLAVIO").Value.ToString
                    intDallavio_comodin = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If

            ' Same two columns as the frmPeriodoMensual request, but the text goes into
            ' frmRptFacturas and the id again into intDallavio_comodin.
            If formulario_origen = "frmDallavios_facturas" Then
                If formulario.name = "frmRptFacturas" Then
                    Dim forma As frmRptFacturas
                    forma = formulario
                    forma.txtDallavio.Text = dgResultados.Rows(fila).Cells("DALLAVIO").Value.ToString
                    intDallavio_comodin = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If

            ' Same pattern for frmRptListadoVentasXLitros: DALLAVIO text shown, ID kept in
            ' intDallavio_comodin.
            If formulario_origen = "frmDallavios_ListadoVentas" Then
                If formulario.name = "frmRptListadoVentasXLitros" Then
                    Dim forma As frmRptListadoVentasXLitros
                    forma = formulario
                    forma.txtDallavio.Text = dgResultados.Rows(fila).Cells("DALLAVIO").Value.ToString
                    intDallavio_comodin = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If

            ' For this form the DALLAVIO text goes into txtSucursal rather than a Dallavio box,
            ' while the id again lands in intDallavio_comodin.
            If formulario_origen = "frmLigarTransaccionITLOGvsRemision_intDallavio" Then
                If formulario.name = "frmLigarTransaccionITLOGvsRemision" Then
                    Dim forma As frmLigarTransaccionITLOGvsRemision
                    forma = formulario
                    forma.txtSucursal.Text = dgResultados.Rows(fila).Cells("DALLAVIO").Value.ToString
                    intDallavio_comodin = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If
            ' The unit text shown comes from column 1 by position, while the ITLOG column is read
            ' by name into strUnidadITLOG. The grid must therefore keep the display text in its
            ' second column and also carry a column named ITLOG.
            If formulario_origen = "frmLigarTransaccionITLOGvsRemision_intUnidad" Then
                If formulario.name = "frmLigarTransaccionITLOGvsRemision" Then
                    Dim forma As frmLigarTransaccionITLOGvsRemision
                    forma = formulario
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    strUnidadITLOG = dgResultados.Rows(fila).Cells("ITLOG").Value.ToString
                End If
            End If


            If formulario_origen = "frmPeriodoMensual_Dallavio" Then
                If formulario.name = "frmPeriodoMensual" Then
                    Dim forma As frmPeriodoMensual
                    forma = formulario
                    forma.txtDallavio.Text = dgResultados.Rows(fila).Cells("DALLAVIO").Value.ToString
                    intDallavio_comodin = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If

            ' The year is read from the column named ID, so for this request the grid's ID column
            ' carries the year itself rather than a key.
            If formulario_origen = "frmPeriodoMensual_Año" Then
                If formulario.name = "frmPeriodoMensual" Then
                    Dim forma As frmPeriodoMensual
                    forma = formulario
                    forma.txtAnio.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString

                End If
            End If

            ' Column 1 holds the unit text shown and column 0 its id, kept in
            ' idunidad_medida_producto. The frmProductos_ID branch below writes the same variable
            ' from intUnidad when a whole product is loaded.
            If formulario_origen = "frmProductos_Unidad" Then
                If formulario.name = "frmProductos" Then
                    Dim forma As frmProductos
                    forma = formulario
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    idunidad_medida_producto = dgResultados.Rows(fila).Cells(0).Value.ToString
                End If
            End If
            ' Only the first column is copied. The grid for this request must carry the
            ' letter-folio value in column 0.
            If formulario_origen = "frmCancelacionFactura_LetraFolio" Then
                If formulario.name = "frmFacturaCancelacion" Then
                    Dim forma As frmFacturaCancelacion
                    forma = formulario
                    forma.txtLetraFolio.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                End If
            End If
            ' Same layout as the tire-brand catalog: column 0 the id, 1 the description, 2 the
            ' status text that decides the box.
            If formulario_origen = "frmMedidasLlantas" Then
                If formulario.name = "frmMedidasLlantas" Then
                    Dim forma As frmMedidasLlantas
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells(2).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If


                End If
            End If
            ' Loads a whole product by named columns, so column order is free here. "U.MEDIDA" is
            ' the column's Name exactly as the grid has it and must match character for character.
            If formulario_origen = "frmProductos_ID" Then
                If formulario.name = "frmProductos" Then
                    Dim forma As frmProductos
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells("U.MEDIDA").Value.ToString
                    forma.txtPrecio.Text = dgResultados.Rows(fila).Cells("PRECIO").Value.ToString
                    forma.txtIeps.Text = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                    forma.txtIEPSAcreditable.Text = dgResultados.Rows(fila).Cells("IEPS_ACRE").Value.ToString
                    forma.txtImpuestoAmbiental.Text = dgResultados.Rows(fila).Cells("Impuesto_Ambiental").Value.ToString
                    forma.txtMerma.Text = dgResultados.Rows(fila).Cells("Factor_Merma").Value.ToString
                    ' Reloading idunidad_medida_producto from the row keeps it matching the unit
                    ' text just put in txtUnidad. Otherwise it would still hold whatever unit was
                    ' picked earlier through frmProductos_Unidad.
                    idunidad_medida_producto = dgResultados.Rows(fila).Cells("intUnidad").Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells("ESTATUS").Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If
                End If
            End If


            ' Five branches fill five product lines on frmFacturacionDirecta. The product ID goes
            ' into a label and the quantity starts at "1". These labels and quantities are what
            ' the frmFacturacionDirecta_ClientesArea branch below passes to
            ' llenar_factura_directa.
            If formulario_origen = "frmFacturacionDirecta_Producto1" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    forma.lblP1.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtProducto1.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtCantidad1.Text = "1"
                End If
            End If

            ' Second product line. It reads the same ID and DESCRIPCION columns as the first and
            ' writes lblP2, txtProducto2 and txtCantidad2.
            If formulario_origen = "frmFacturacionDirecta_Producto2" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    forma.lblP2.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtProducto2.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtCantidad2.Text = "1"
                End If
            End If

            ' Third product line, same columns. Re-picking a product resets its quantity to "1".
            If formulario_origen = "frmFacturacionDirecta_Producto3" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    forma.lblP3.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtProducto3.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtCantidad3.Text = "1"
                End If
            End If

            ' Fourth product line, same columns, written to the fourth label and boxes.
            If formulario_origen = "frmFacturacionDirecta_Producto4" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    forma.lblP4.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtProducto4.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtCantidad4.Text = "1"
                End If
            End If

            ' Fifth and last product line. Only five lines exist, matching the five quantity and
            ' label arguments passed to llenar_factura_directa.
            If formulario_origen = "frmFacturacionDirecta_Producto5" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    forma.lblP5.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtProducto5.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtCantidad5.Text = "1"
                End If
            End If


            ' Same column layout as the brand and size catalogs: 0 id, 1 description, 2 status
            ' text.
            If formulario_origen = "frmModelosLlantas" Then
                If formulario.name = "frmModelosLlantas" Then
                    Dim forma As frmModelosLlantas
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells(2).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If


                End If
            End If

            ' For the tire report the brand id is kept in intmarca and only the text is shown.
            ' Columns 0 and 1 are read by position, so the grid must list id first and description
            ' second.
            If formulario_origen = "frmMarcas_RepLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    intmarca = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtMarca.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If

            ' Same positional layout as the brand filter; the id goes into intmodelo.
            If formulario_origen = "frmModelos_RepLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    intmodelo = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtModelo.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If

            ' Same positional layout; the id goes into intmedida.
            If formulario_origen = "frmMedidas_RepLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    intmedida = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtMedida.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If

            ' Fills only the vehicle-type fields of frmVehiculos: id from column 0 and description
            ' from column 1.
            If formulario_origen = "frmVehiculos" Then
                If formulario.name = "frmVehiculos" Then
                    Dim forma As frmVehiculos
                    forma = formulario
                    forma.txtIDTipoVehiculo.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtTipoDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If

            ' The vehicle key from column 0 goes into idvehiculo, while column 1 is shown in
            ' txtVID. idvehiculo is also written by the report, remission and refill branches, so
            ' it reflects the last vehicle picked anywhere.
            If formulario_origen = "frmCatalogo_Unidades_Unidad" Then
                If formulario.name = "frmCatalogo_Unidades" Then
                    Dim forma As frmCatalogo_Unidades
                    forma = formulario
                    idvehiculo = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtVID.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If
            ' Loads a full vehicle for editing. Columns 0 to 5 and 6 are read by position and the
            ' rest by name, so the first seven columns must keep their order: id, economic number,
            ' description, model, brand, plates and status.
            If formulario_origen = "frmVehiculos_lista" Then
                If formulario.name = "frmVehiculos" Then
                    Dim forma As frmVehiculos
                    forma = formulario
                    forma.txtVID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString

                    forma.txtEcnomico.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.txtVDescripcion.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtVModelo.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                    forma.txtVMarca.Text = dgResultados.Rows(fila).Cells(4).Value.ToString
                    forma.txtVPlacas.Text = dgResultados.Rows(fila).Cells(5).Value.ToString
                    forma.txtKilometraje.Text = dgResultados.Rows(fila).Cells("KILOMETRAJE").Value.ToString
                    forma.txtIDTipoVehiculo.Text = dgResultados.Rows(fila).Cells("TIPOV").Value.ToString
                    forma.txtTipoDescripcion.Text = dgResultados.Rows(fila).Cells("DESCRIPCIONV").Value.ToString
                    forma.txtVNoSerie.Text = dgResultados.Rows(fila).Cells("SERIE").Value.ToString
                    forma.txtVObservacion.Text = dgResultados.Rows(fila).Cells("OBSERVACION").Value.ToString
                    forma.txtCapacidadTanque.Text = dgResultados.Rows(fila).Cells("CAPACIDAD").Value.ToString
                    forma.txtCapacidadAproximada.Text = dgResultados.Rows(fila).Cells("CAPACIDAD_TRANSPORTE").Value.ToString
                    forma.txtPemex.Text = dgResultados.Rows(fila).Cells("PEMEX").Value.ToString
                    ' SelectedItem is given the stored text, so the combo box shows it only when
                    ' an item equal to that text is already in its list.
                    forma.cboTipoServicio.SelectedItem = dgResultados.Rows(fila).Cells("TIPOSERVICIO").Value.ToString
                    forma.txtIDITLOG.Text = dgResultados.Rows(fila).Cells("ITLOG").Value.ToString

                    ' Both tank ids are copied as text. An empty or DBNull cell leaves the box
                    ' empty rather than failing.
                    forma.txtIdTanqueauto1.Text = dgResultados.Rows(fila).Cells("AUTOTANQUE1").Value.ToString
                    forma.txtIdTanqueauto2.Text = dgResultados.Rows(fila).Cells("AUTOTANQUE2").Value.ToString


                    forma.txtVDescripcion.Focus()
                    ' Column 6 is the status text by position. The box is enabled only after its
                    ' state is set, the same as in the other editing branches.
                    If dgResultados.Rows(fila).Cells(6).Value.ToString = "ACTIVO" Then
                        forma.chkVEstatus.Checked = True
                    Else
                        forma.chkVEstatus.Checked = False
                    End If
                    forma.chkVEstatus.Enabled = True
                End If
            End If

            ' Writes the vehicle id and name into frmOperador's vehicle fields by column name. The
            ' ECNONOMICO lookup must match the grid's column Name exactly as spelled.
            If formulario_origen = "frmVehiculos_operador" Then
                If formulario.name = "frmOperador" Then
                    Dim forma As frmOperador
                    forma = formulario
                    forma.txtIDVehiculo.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("ECNONOMICO").Value.ToString
                End If
            End If

            ' The id is read by name but the display text comes from column 2 by position. The
            ' grid for this request must therefore keep the text to show in its third column.
            If formulario_origen = "frmReporteSalidas_Vehiculo" Then
                If formulario.name = "frmReporteSalidas" Then
                    Dim forma As frmReporteSalidas
                    forma = formulario
                    idvehiculo = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                End If
            End If

            ' The operator's full name is columns 1, 2 and 3 joined by single spaces. An empty
            ' third column leaves a trailing space in the box. The operator key goes into
            ' intoperador.
            If formulario_origen = "frmRemision_Operador" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intoperador = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtNombreOperador.Text = dgResultados.Rows(fila).Cells(1).Value.ToString + " " + dgResultados.Rows(fila).Cells(2).Value.ToString + " " + dgResultados.Rows(fila).Cells(3).Value.ToString
                End If
            End If

            ' Same name assembly for the report filter, also writing intoperador, so picking an
            ' operator here replaces any operator chosen for a remission.
            If formulario_origen = "frmReporteSalidas_Operador" Then
                If formulario.name = "frmReporteSalidas" Then
                    Dim forma As frmReporteSalidas
                    forma = formulario
                    intoperador = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtOperador.Text = dgResultados.Rows(fila).Cells(1).Value.ToString + " " + dgResultados.Rows(fila).Cells(2).Value.ToString + " " + dgResultados.Rows(fila).Cells(3).Value.ToString
                End If
            End If
            ' The text shown is the ECNONOMICO value and the DESCIRPCION value joined with " : ".
            ' Both names are the grid's column Names as spelled, and the key goes into idvehiculo.
            If formulario_origen = "frmRemision_Vehiculos" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    idvehiculo = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtNombreVehiculo.Text = dgResultados.Rows(fila).Cells("ECNONOMICO").Value.ToString + " : " + dgResultados.Rows(fila).Cells("DESCIRPCION").Value.ToString
                End If
            End If

            ' Only the PEMEX column is copied into the report's vehicle box; no id is kept for
            ' this request.
            If formulario_origen = "frmReportePipasPemex_Vehiculos" Then
                If formulario.name = "frmReportePipasPemex" Then
                    Dim forma As frmReportePipasPemex
                    forma = formulario
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("PEMEX").Value.ToString
                End If
            End If


            'lo hago reutilizable para cualquier vehiculo, este catalogo espara autoconsumos y rellenos  este catalogo mandejar todos los vehiculos
            If formulario_origen = "frmRellenos_Vehiculos" Then
                ' Only the economic number is shown. The key is kept in idvehiculo for the refill
                ' form to use.
                If formulario.name = "frmRellenos" Then
                    Dim forma As frmRellenos
                    forma = formulario
                    forma.txtEconomico.Text = dgResultados.Rows(fila).Cells("ECNONOMICO").Value.ToString
                    idvehiculo = dgResultados.Rows(fila).Cells("ID").Value.ToString 'este es de las unidades de flotilla

                End If
            End If

            ' Id and economic number go into visible boxes of frmPersonalMantenimiento; no shared
            ' variable is written for this request.
            If formulario_origen = "frmVehiculos_PersonalMatenimiento" Then
                If formulario.name = "frmPersonalMantenimiento" Then
                    Dim forma As frmPersonalMantenimiento
                    forma = formulario
                    forma.txtIDVehiculo.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("ECNONOMICO").Value.ToString
                End If
            End If


            ' The row's ID goes into intunidad_llanta. The autoconsumo branches below write the
            ' same variable, so the last unit picked from any of them wins.
            If formulario_origen = "frmAsignadaen_RepLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    intunidad_llanta = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtAsignadaen.Text = dgResultados.Rows(fila).Cells("DESCIRPCION").Value.ToString
                End If
            End If

            ' Besides the unit, this branch suggests the litres from the row's CAPACIDAD cell.
            If formulario_origen = "frmAutoConsumos_Vehiculo" Then
                If formulario.name = "frmAutoconsumos" Then
                    Dim forma As frmAutoconsumos
                    forma = formulario
                    intunidad_llanta = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("DESCIRPCION").Value.ToString
                    ' FormatNumber gives two decimals with the current culture's grouping, for
                    ' example 10000 becomes "10,000.00" where commas group. A non-numeric capacity
                    ' throws, and the Catch reports it.
                    forma.txtLitros.Text = FormatNumber(dgResultados.Rows(fila).Cells("CAPACIDAD").Value.ToString, 2)
                End If
            End If

            ' Unit filter for the autoconsumo report, again stored in intunidad_llanta with the
            ' DESCIRPCION text shown.
            If formulario_origen = "frmUnidad_Autoconsumos" Then
                If formulario.name = "frmRptAutoconsumos" Then
                    Dim forma As frmRptAutoconsumos
                    forma = formulario
                    intunidad_llanta = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells("DESCIRPCION").Value.ToString
                End If
            End If
            ' Client picker for maintenance: the key goes into intcliente and NOMBRE is shown.
            If formulario_origen = "frmMantenimientos_Cliente" Then
                If formulario.name = "frmMantenimientos" Then
                    Dim forma As frmMantenimientos
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If
            ' The client ID is kept in intcliente and also shown in txtID, while the name goes to
            ' a label rather than a text box.
            If formulario_origen = "frmFacturacionDirecta_Cliente" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.lblcliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If
            ' Client picker for consignment invoicing: the key goes into intcliente and the name
            ' into txtCliente.
            If formulario_origen = "frmFacturacionConsignacion_Cliente" Then
                If formulario.name = "frmFacturacionConsignacion" Then
                    Dim forma As frmFacturacionConsignacion
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If
            ' Shows a vehicle's details before tires are assigned. The same ID fills both
            ' txtUnidad and lblUnidad. Brand and model come from columns 4 and 3 by position, and
            ' the other fields by name, so the grid needs both a fixed leading order and these
            ' named columns.
            If formulario_origen = "frmAsignarLlantas_U1" Then
                If formulario.name = "frmAsignaciones" Then
                    Dim forma As frmAsignaciones
                    forma = formulario
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.lblUnidad.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.lblEconomico.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.lblTipoVehiculo.Text = dgResultados.Rows(fila).Cells("DESCRIPCIONV").Value.ToString
                    forma.lblKilometraje.Text = dgResultados.Rows(fila).Cells("KILOMETRAJE").Value.ToString
                    forma.lblMarca.Text = dgResultados.Rows(fila).Cells(4).Value.ToString
                    forma.lblPlacas.Text = dgResultados.Rows(fila).Cells("PLACAS").Value.ToString
                    forma.lblSerie.Text = dgResultados.Rows(fila).Cells("SERIE").Value.ToString
                    forma.lblModelo.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                    forma.lblObservaciones.Text = dgResultados.Rows(fila).Cells("OBSERVACION").Value.ToString
                    forma.lblNoLlantas.Text = dgResultados.Rows(fila).Cells("NOLLANTAS").Value.ToString
                    ' Yield is shown with two decimals through FormatNumber; a non-numeric
                    ' RENDIMIENTO throws. intTipo_vehiculo is set from TIPOV so it matches the
                    ' vehicle now shown.
                    forma.lblRendimiento.Text = FormatNumber(dgResultados.Rows(fila).Cells("RENDIMIENTO").Value.ToString, 2)
                    intTipo_vehiculo = dgResultados.Rows(fila).Cells("TIPOV").Value.ToString
                End If
            End If
            ' Loads an operator for editing. Columns 0 to 6 are positional: id, first name, two
            ' surnames, payroll number, entry date and status. The rest are read by name.
            If formulario_origen = "frmOperador" Then
                If formulario.name = "frmOperador" Then
                    Dim forma As frmOperador
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtNombre.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.txtPaterno.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtMaterno.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                    forma.txtNomina.Text = dgResultados.Rows(fila).Cells(4).Value.ToString
                    ' The date cell is assigned as text, so it is converted implicitly to a Date
                    ' using the current culture. Text that does not parse throws and goes to the
                    ' Catch.
                    forma.dtFechaIngreso.Value = dgResultados.Rows(fila).Cells(5).Value.ToString
                    forma.txtCURP.Text = dgResultados.Rows(fila).Cells("CURP").Value.ToString
                    forma.txtRFC.Text = dgResultados.Rows(fila).Cells("RFC").Value.ToString
                    forma.txtSueldo.Text = dgResultados.Rows(fila).Cells("SUELDO").Value.ToString
                    forma.txtObservacion.Text = dgResultados.Rows(fila).Cells("OBSERVACION").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("NOMBREVEHICULO").Value.ToString
                    forma.txtIDVehiculo.Text = dgResultados.Rows(fila).Cells("INTVEHICULO").Value.ToString
                    forma.chkEstatus.Enabled = True
                    ' Column 6 must hold the status text; only "ACTIVO" checks the box.
                    If dgResultados.Rows(fila).Cells(6).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If


                End If
            End If

            ' Loads a maintenance record. The unit and client keys go into intunidad and
            ' intcliente while their names are shown, so the visible text and the kept ids come
            ' from the same row.
            If formulario_origen = "frmMantenimientos_ID" Then
                If formulario.name = "frmMantenimientos" Then
                    Dim forma As frmMantenimientos
                    forma = formulario
                    intunidad = dgResultados.Rows(fila).Cells("INTUNIDAD").Value.ToString
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("INTMANTENIMIENTO").Value.ToString
                    forma.txtMonto.Text = dgResultados.Rows(fila).Cells("MONTO").Value.ToString

                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells("UNIDAD").Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells("COMENTARIO").Value.ToString
                    ' FECHA is converted implicitly from text to a Date using the current culture.
                    ' A value that does not parse throws.
                    forma.datFecha.Value = dgResultados.Rows(fila).Cells("FECHA").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("INTCLIENTE").Value.ToString
                    forma.cboTipoMantenimiento.SelectedItem = dgResultados.Rows(fila).Cells("STRTIPOMANTENIMIENTO").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("CLIENTE").Value.ToString
                    forma.chkEstatus.Enabled = True
                    ' Here the active flag is the numeric text "1" in INTACTIVO, not the "ACTIVO"
                    ' text other catalogs use.
                    If dgResultados.Rows(fila).Cells("INTACTIVO").Value.ToString = "1" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If
                    ' Focus goes to the amount after all fields are filled, which puts the cursor
                    ' on txtMonto once that form is active.
                    forma.txtMonto.Focus()


                End If
            End If

            ' Loads a refill for editing by named columns. The vehicle key goes into idvehiculo,
            ' the same variable the frmRellenos_Vehiculos branch uses.
            If formulario_origen = "frmRellenos_ID" Then
                If formulario.name = "frmRellenos" Then
                    Dim forma As frmRellenos
                    forma = formulario
                    forma.txtIDRelleno.Text = dgResultados.Rows(fila).Cells("INTRELLENO").Value.ToString
                    idvehiculo = dgResultados.Rows(fila).Cells("ID_VEHICULO").Value.ToString  'este es de las unidades de flotilla
                    forma.txtEconomico.Text = dgResultados.Rows(fila).Cells("STRECONOMICO").Value.ToString
                    forma.txtLitros.Text = dgResultados.Rows(fila).Cells("DBLLITROS").Value.ToString
                    forma.txtTemperatura.Text = dgResultados.Rows(fila).Cells("DBLTEMPERATURA").Value.ToString
                    forma.txtSellos.Text = dgResultados.Rows(fila).Cells("STRSELLOS").Value.ToString
                    ' The date goes through the same implicit text-to-Date conversion as the other
                    ' date fields. The time is copied as plain text into MkHora.
                    forma.dtFecha.Value = dgResultados.Rows(fila).Cells("FECHA").Value.ToString
                    forma.MkHora.Text = dgResultados.Rows(fila).Cells("HORA").Value.ToString
                    forma.cboTipos.SelectedItem = dgResultados.Rows(fila).Cells("TIPO").Value.ToString
                    forma.txtCMS.Text = dgResultados.Rows(fila).Cells("DBLINVENTARIOACTUAL").Value.ToString
                    forma.chkEstatus.Enabled = True
                    forma.txtLitros.Focus()
                End If
            End If


            ' Same column layout as the operator branch: columns 0 to 6 positional, with the
            ' status in column 6 and the rest by name.
            If formulario_origen = "frmPersonalMantenimiento" Then
                If formulario.name = "frmPersonalMantenimiento" Then
                    Dim forma As frmPersonalMantenimiento
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtNombre.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.txtPaterno.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtMaterno.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                    forma.txtNomina.Text = dgResultados.Rows(fila).Cells(4).Value.ToString
                    forma.dtFechaIngreso.Value = dgResultados.Rows(fila).Cells(5).Value.ToString
                    forma.txtCURP.Text = dgResultados.Rows(fila).Cells("CURP").Value.ToString
                    forma.txtRFC.Text = dgResultados.Rows(fila).Cells("RFC").Value.ToString
                    forma.txtSueldo.Text = dgResultados.Rows(fila).Cells("SUELDO").Value.ToString
                    forma.txtObservacion.Text = dgResultados.Rows(fila).Cells("OBSERVACION").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("NOMBREVEHICULO").Value.ToString
                    forma.txtIDVehiculo.Text = dgResultados.Rows(fila).Cells("INTVEHICULO").Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells(6).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If


                End If
            End If

            ' Loads a user for editing. The group key goes into id_grupo so it matches the group
            ' name shown; frmUsuarios_Grupos below writes the same variable when only the group is
            ' changed.
            If formulario_origen = "frmUsuarios" Then
                If formulario.name = "frmUsuarios" Then
                    Dim forma As frmUsuarios
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtNombre.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    forma.txtUsuario.Text = dgResultados.Rows(fila).Cells("USUARIO").Value.ToString
                    forma.txtGrupo.Text = dgResultados.Rows(fila).Cells("GRUPO").Value.ToString
                    id_grupo = dgResultados.Rows(fila).Cells("INTGRUPO").Value.ToString
                    forma.txtContrasena.Text = dgResultados.Rows(fila).Cells("CONTRASENA").Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells("ESTATUS").Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If
                End If
            End If

            ' Loads a well with its client. The client key from IDCLIENTE goes into intcliente
            ' while CLIENTE is shown as text.
            If formulario_origen = "frmPozos_Pozo" Then
                If formulario.name = "frmPozos" Then
                    Dim forma As frmPozos
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtNombre.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("CLIENTE").Value.ToString
                    forma.txtValor.Text = dgResultados.Rows(fila).Cells("VALOR").Value.ToString
                    forma.txtComision.Text = dgResultados.Rows(fila).Cells("COMISION").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("IDCLIENTE").Value.ToString
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells("ESTATUS").Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If
                End If
            End If

            ' Note the split: the well's ID goes into intPozo while its NOMBRE is shown in
            ' txtIDPozo. The well's client also goes into intcliente.
            If formulario_origen = "frmCapturaNotas_Pozo" Then
                If formulario.name = "frmCapturaNotas" Then
                    Dim forma As frmCapturaNotas
                    forma = formulario
                    intPozo = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtIDPozo.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("IDCLIENTE").Value.ToString
                End If
            End If
            ' The operator id is kept in a visible text box rather than a variable. The name is
            ' columns 1 to 3 joined with spaces.
            If formulario_origen = "frmOperador_DesechoLlantas" Then
                If formulario.name = "frmDesechoLlantas" Then
                    Dim forma As frmDesechoLlantas
                    forma = formulario
                    forma.txtIDOperador.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtOperador.Text = dgResultados.Rows(fila).Cells(1).Value.ToString + " " + dgResultados.Rows(fila).Cells(2).Value.ToString + " " + dgResultados.Rows(fila).Cells(3).Value.ToString
                End If
            End If
            ' Unlike frmRemision_Operador, the operator key here comes from column 0 by position,
            ' so ID must be the grid's first column for this request.
            If formulario_origen = "frmAutoConsumos_Operador" Then
                If formulario.name = "frmAutoconsumos" Then
                    Dim forma As frmAutoconsumos
                    forma = formulario
                    intoperador = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtOperador.Text = dgResultados.Rows(fila).Cells(1).Value.ToString + " " + dgResultados.Rows(fila).Cells(2).Value.ToString + " " + dgResultados.Rows(fila).Cells(3).Value.ToString
                End If
            End If
            ' Loads a kilometre condition for editing. Column 5 holds a colour name that picks one
            ' of four radio buttons: "YellowGreen", "Gold", "Orange" or "Tomato". Any other text
            ' leaves every radio button as it was.
            If formulario_origen = "frmCondicionesKM" Then
                If formulario.name = "frmCondicionesKM" Then
                    Dim forma As frmCondicionesKM
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.txtKMInicial.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtKMFinal.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "YellowGreen" Then
                        forma.rdVerde.Checked = True
                    End If
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "Gold" Then
                        forma.rdAmarillo.Checked = True
                    End If
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "Orange" Then
                        forma.rdNaranja.Checked = True
                    End If
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "Tomato" Then
                        forma.rdRojo.Checked = True
                    End If
                    forma.chkEstatus.Enabled = True
                    ' For this catalog the status text sits in column 4, before the colour column.
                    If dgResultados.Rows(fila).Cells(4).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If
                End If
            End If

            ' Copies only a kilometre range from columns 2 and 3 into the report's filter boxes,
            ' using the same column layout as the condition catalog above.
            If formulario_origen = "frmReporteLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    forma.txtKMInicial.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtKMFinal.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                End If
            End If

            ' The maximum depth comes from column 2 and the minimum from column 3. The
            ' frmCondicionesProf branch below puts column 2 into txtProf_inicial, so the same row
            ' fills these boxes in that order.
            If formulario_origen = "frmCondicionesProf_RepLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    forma.txtProfundidadMaxima.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtProfundidadMinima.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                End If
            End If

            ' Same colour-name mapping as the kilometre conditions: column 5 picks the radio
            ' button and column 4 holds the status text.
            If formulario_origen = "frmCondicionesProf" Then
                If formulario.name = "frmCondicionesProfundidad" Then
                    Dim forma As frmCondicionesProfundidad
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                    forma.txtProf_inicial.Text = dgResultados.Rows(fila).Cells(2).Value.ToString
                    forma.txtProf_final.Text = dgResultados.Rows(fila).Cells(3).Value.ToString
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "YellowGreen" Then
                        forma.rdVerde.Checked = True
                    End If
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "Gold" Then
                        forma.rdAmarillo.Checked = True
                    End If
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "Orange" Then
                        forma.rdNaranja.Checked = True
                    End If
                    If dgResultados.Rows(fila).Cells(5).Value.ToString = "Tomato" Then
                        forma.rdRojo.Checked = True
                    End If
                    forma.chkEstatus.Enabled = True
                    If dgResultados.Rows(fila).Cells(4).Value.ToString = "ACTIVO" Then
                        forma.chkEstatus.Checked = True
                    Else
                        forma.chkEstatus.Checked = False
                    End If
                End If
            End If

            ' For adding a tire, the brand id goes into a visible box. Columns 0 and 1 are
            ' positional, as in the brand catalog.
            If formulario_origen = "frmMarcasLlantas_agregarllanta" Then
                If formulario.name = "frmAgregarLlantas" Then
                    Dim forma As frmAgregarLlantas
                    forma = formulario
                    forma.txtIDMarca.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtMarca.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If
            ' Same positional layout for the size: id from column 0, text from column 1.
            If formulario_origen = "frmMedidasLlantas_agregarllanta" Then
                If formulario.name = "frmAgregarLlantas" Then
                    Dim forma As frmAgregarLlantas
                    forma = formulario
                    forma.txtIDMedida.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtMedida.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If
            ' Same positional layout for the model: id from column 0, text from column 1.
            If formulario_origen = "frmModelosLlantas_agregarllanta" Then
                If formulario.name = "frmAgregarLlantas" Then
                    Dim forma As frmAgregarLlantas
                    forma = formulario
                    forma.txtIDModelo.Text = dgResultados.Rows(fila).Cells(0).Value.ToString
                    forma.txtModelo.Text = dgResultados.Rows(fila).Cells(1).Value.ToString
                End If
            End If

            ' The remission type key goes into inttipoRemision. The porfacturar and IDRemision
            ' branches below also write it, and the frmFacturacionXRemision area branch tests it
            ' for 7 or 9.
            If formulario_origen = "frmRemision_Tipo" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    inttipoRemision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtTipoRemision.Text = dgResultados.Rows(fila).Cells("TIPO").Value.ToString
                End If
            End If

            ' The report's type filter writes the same inttipoRemision, so choosing a type here
            ' replaces any type picked for a remission.
            If formulario_origen = "frmReporteSalidas_Tipo" Then
                If formulario.name = "frmReporteSalidas" Then
                    Dim forma As frmReporteSalidas
                    forma = formulario
                    inttipoRemision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtTipo.Text = dgResultados.Rows(fila).Cells("TIPO").Value.ToString
                End If
            End If


            ' Loads an existing tire with its brand, model, size and status ids by named columns.
            If formulario_origen = "frmLlantas_agregarllanta" Then
                If formulario.name = "frmAgregarLlantas" Then
                    Dim forma As frmAgregarLlantas
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtCosto.Text = dgResultados.Rows(fila).Cells("INTCOSTO").Value.ToString
                    forma.txtSerie.Text = dgResultados.Rows(fila).Cells("SERIE").Value.ToString
                    forma.txtModelo.Text = dgResultados.Rows(fila).Cells("MODELO").Value.ToString
                    forma.txtMarca.Text = dgResultados.Rows(fila).Cells("MARCA").Value.ToString
                    forma.txtMedida.Text = dgResultados.Rows(fila).Cells("MEDIDA").Value.ToString
                    forma.txtObservacion.Text = dgResultados.Rows(fila).Cells("STROBSERVACION").Value.ToString
                    ' The registration date is converted implicitly from text using the current
                    ' culture; text that does not parse throws.
                    forma.dtFecha.Value = dgResultados.Rows(fila).Cells("DATFECHAREGISTRO").Value.ToString
                    forma.txtIDMedida.Text = dgResultados.Rows(fila).Cells("INTMEDIDA").Value.ToString
                    forma.txtIDModelo.Text = dgResultados.Rows(fila).Cells("INTMODELO").Value.ToString
                    forma.txtIDMarca.Text = dgResultados.Rows(fila).Cells("INTMARCA").Value.ToString
                    forma.txtProfundidad.Text = dgResultados.Rows(fila).Cells("DBLPROFUNDIDAD").Value.ToString
                    forma.txtKM.Text = dgResultados.Rows(fila).Cells("INTKM").Value.ToString
                    forma.txtIDEstatus.Text = dgResultados.Rows(fila).Cells("INTESTATUS").Value.ToString
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("ESTATUS").Value.ToString
                    ' Whenever an existing tire row is loaded, the quantity is fixed at "1" and
                    ' locked.
                    forma.txtUnidades.Enabled = False
                    forma.txtUnidades.Text = "1"
                End If
            End If
            ' Fills the tire to assign with its current kilometres and depth, then moves focus to
            ' txtKM.
            If formulario_origen = "frmAsignarLlanta" Then
                If formulario.name = "frmAsignarLlanta" Then
                    Dim forma As frmAsignarLlanta
                    forma = formulario
                    forma.txtIDLlanta.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtLlanta.Text = dgResultados.Rows(fila).Cells("SERIE").Value.ToString
                    forma.txtKM.Text = dgResultados.Rows(fila).Cells("INTKM").Value.ToString
                    forma.txtProfundidad.Text = dgResultados.Rows(fila).Cells("DBLPROFUNDIDAD").Value.ToString
                    forma.txtKM.Focus()
                End If
            End If

            ' Only SERIE is shown. The tire id goes into numero and its cost into intcosto, read
            ' from the column Name "intCosto".
            If formulario_origen = "frmLlantaHistorico" Then
                If formulario.name = "frmLlantaHistorico" Then
                    Dim forma As frmLlantaHistorico
                    forma = formulario
                    forma.txtDescripcion.Text = dgResultados.Rows(fila).Cells("SERIE").Value.ToString
                    numero = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    intcosto = dgResultados.Rows(fila).Cells("intCosto").Value.ToString
                    forma.txtDescripcion.Select()
                End If
            End If

            ' Status picker for adding a tire: the id and description go into visible boxes.
            If formulario_origen = "frmEstatusLlantas_agregarllanta" Then
                If formulario.name = "frmAgregarLlantas" Then
                    Dim forma As frmAgregarLlantas
                    forma = formulario
                    forma.txtIDEstatus.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                End If
            End If

            ' The status key goes into intestatus. The tire report branch below writes the same
            ' variable.
            If formulario_origen = "frmReporteSalidas_Estatus" Then
                If formulario.name = "frmReporteSalidas" Then
                    Dim forma As frmReporteSalidas
                    forma = formulario
                    intestatus = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString

                End If
            End If
            ' Tire-report status filter, again stored in intestatus.
            If formulario_origen = "frmEstatus_RepLlantas" Then
                If formulario.name = "frmReporteLlantas" Then
                    Dim forma As frmReporteLlantas
                    forma = formulario
                    intestatus = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString

                End If
            End If

            ' The destination tank key goes into intTanqueDestino and its UBICACION is shown. The
            ' foreign-tank branch below fills the same two targets.
            If formulario_origen = "frmRemision_Tanque" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intTanqueDestino = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtTanqueDestino.Text = dgResultados.Rows(fila).Cells("UBICACION").Value.ToString

                End If
            End If

            ' A tank row here also carries its client: NOCLIENTE goes into intcliente and CLIENTE
            ' is shown, so picking the tank also sets the client.
            If formulario_origen = "frmCapturasAutoconsumo_Tanque" Then
                If formulario.name = "frmCapturasAutoconsumo" Then
                    Dim forma As frmCapturasAutoconsumo
                    forma = formulario
                    intTanqueDestino = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("CLIENTE").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("NOCLIENTE").Value.ToString
                    forma.txtTanque.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                End If
            End If

            ' Same columns as the autoconsumo tank branch, but written to frmDisposicionEfectivo.
            If formulario_origen = "frmCapturasAutoconsumo_TanqueEFECTIVO" Then
                If formulario.name = "frmDisposicionEfectivo" Then
                    Dim forma As frmDisposicionEfectivo
                    forma = formulario
                    intTanqueDestino = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("CLIENTE").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("NOCLIENTE").Value.ToString
                    forma.txtTanque.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                End If
            End If


            ' Same targets as frmRemision_Tanque. Only the request name differs, so both kinds of
            ' tank end up in intTanqueDestino and txtTanqueDestino.
            If formulario_origen = "frmRemision_Tanque_Foraneo" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intTanqueDestino = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtTanqueDestino.Text = dgResultados.Rows(fila).Cells("UBICACION").Value.ToString

                End If
            End If

            ' Fuel picker for autoconsumo: the key goes into intCombustible and the price into
            ' precioprod; no IEPS is kept here.
            If formulario_origen = "frmAutoConsumos_Combustible" Then
                If formulario.name = "frmAutoconsumos" Then
                    Dim forma As frmAutoconsumos
                    forma = formulario
                    intCombustible = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtGasolina.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    precioprod = dgResultados.Rows(fila).Cells("PRECIO").Value.ToString
                End If
            End If
            ' Fuel filter for the report, also writing intCombustible.
            If formulario_origen = "frmReporteSalidas_Combustible" Then
                If formulario.name = "frmReporteSalidas" Then
                    Dim forma As frmReporteSalidas
                    forma = formulario
                    intCombustible = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCombustible.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString

                End If
            End If

            ' IEPS and PRECIO are both shown and kept in ieps and precioprod, so the values stay
            ' available after this catalog closes. Picking a fuel replaces any price loaded
            ' earlier.
            If formulario_origen = "frmRemision_Combustible" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intCombustible = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCombustible.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    forma.txtIEPS.Text = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                    forma.txtPrecio.Text = dgResultados.Rows(fila).Cells("PRECIO").Value.ToString
                    ieps = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                    precioprod = dgResultados.Rows(fila).Cells("PRECIO").Value.ToString
                End If
            End If

            ' The loading-position key goes into intposicion. The IDRemision branch below resets
            ' it to 0 when the remission has a TAD.
            If formulario_origen = "frmRemision_Posicion" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intposicion = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtPosicionCarga.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' Client picker for a remission: the key goes into intcliente and the name into
            ' txtCliente.
            If formulario_origen = "frmRemision_Cliente" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' The status key goes into intEstatus_Cliente. The full client load in the frmClientes
            ' branch below also rewrites it from INTESTATUS.
            If formulario_origen = "frmClientes_estatus" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intEstatus_Cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' For credit notes, the client id is kept in a visible box rather than in intcliente.
            If formulario_origen = "frmClientes_Notas" Then
                If formulario.name = "frmNotasCredito" Then
                    Dim forma As frmNotasCredito
                    forma = formulario
                    forma.txtIDCliente.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If

            End If


            ' Client filter for the credit-notes report, stored in intcliente.
            If formulario_origen = "frmRptCapturaNotas_Cliente" Then
                If formulario.name = "frmRptCapturaNotas_Credito" Then
                    Dim forma As frmRptCapturaNotas_Credito
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' The request name "frmClientes" is shared by several branches told apart only by
            ' formulario.name: frmPozos, frmMantenimientos, frmRptAntiguedad, frmRptFacturas and
            ' frmClientes itself. Only a branch whose name test matches writes anything.
            If formulario_origen = "frmClientes" Then
                If formulario.name = "frmPozos" Then
                    Dim forma As frmPozos
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If

            End If

            ' Same client columns as the frmPozos case, written into frmMantenimientos.
            If formulario_origen = "frmClientes" Then
                If formulario.name = "frmMantenimientos" Then
                    Dim forma As frmMantenimientos
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If

            End If

            ' No formulario.name check here; a form other than frmDireccionesEntrega makes the
            ' assignment throw into the Catch. NOMBRE fills both the client and short-name boxes.
            If formulario_origen = "frmDirecciones_Entrega_Cliente" Then
                Dim forma As frmDireccionesEntrega
                forma = formulario
                intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                forma.txtNombreCorto.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
            End If

            ' Client filter for the sales listing by litres, stored in intcliente.
            If formulario_origen = "frmClientes_ListadoVentas" Then
                If formulario.name = "frmRptListadoVentasXLitros" Then
                    Dim forma As frmRptListadoVentasXLitros
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' Client filter for the IVA report, stored in intcliente.
            If formulario_origen = "frmRptIVA_Cliente" Then
                If formulario.name = "frmRptIVA" Then
                    Dim forma As frmRptIVA
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' Client filter for the portfolio report, stored in intcliente.
            If formulario_origen = "frmRptCartera_Cliente" Then
                If formulario.name = "frmRptCartera" Then
                    Dim forma As frmRptCartera
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' Client filter for the invoice report, stored in intcliente.
            If formulario_origen = "frmClientes_facturas" Then
                If formulario.name = "frmRptFacturas" Then
                    Dim forma As frmRptFacturas
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' The product key comes from the column named "original", not ID, and goes into
            ' intProducto_facturacion1.
            If formulario_origen = "frmProductos_ListadoVentas" Then
                If formulario.name = "frmRptListadoVentasXLitros" Then
                    Dim forma As frmRptListadoVentasXLitros
                    forma = formulario
                    intProducto_facturacion1 = dgResultados.Rows(fila).Cells("original").Value.ToString
                    forma.txtProducto.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString

                End If
            End If
            ' Only the client name is shown in frmRptAntiguedad; no id is stored for this form.
            If formulario_origen = "frmClientes" Then
                If formulario.name = "frmRptAntiguedad" Then
                    Dim forma As frmRptAntiguedad
                    forma = formulario
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If
            If formulario_origen = "frmClientes" Then
                If formulario.name = "frmRptAntiguedad" Then
                    Dim forma As frmRptAntiguedad
                    forma = formulario
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If

            ' The condition key goes into intCondicion_cliente. The full client load below
            ' rewrites it from CONDICIONESCREDITO.
            If formulario_origen = "frmClientes_condiciones" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intCondicion_cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCondiciones.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' The city key goes into intCiudad_cliente and the name into txtCiudad.
            If formulario_origen = "frmClientes_ciudad" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intCiudad_cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCiudad.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' id_ciudad is set first and then shown in txtIDCiudad, so the box shows exactly the
            ' value kept.
            If formulario_origen = "frmCiudades_ciudad" Then
                If formulario.name = "frmCiudades" Then
                    Dim forma As frmCiudades
                    forma = formulario
                    id_ciudad = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtIDCiudad.Text = id_ciudad
                    forma.txtCiudad.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' The state key goes into id_estado, which is shared with the delivery-address and
            ' state-catalog branches below.
            If formulario_origen = "frmCiudades_estados" Then
                If formulario.name = "frmCiudades" Then
                    Dim forma As frmCiudades
                    forma = formulario
                    id_estado = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtEstado.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' Delivery-address state picker, also writing id_estado.
            If formulario_origen = "frmDirecciones_Entrega_Estado" Then
                If formulario.name = "frmDireccionesEntrega" Then
                    Dim forma As frmDireccionesEntrega
                    forma = formulario
                    id_estado = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtEstado.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' As with cities, the variable is set first and then copied into the visible id box.
            If formulario_origen = "frmEstados_estado" Then
                If formulario.name = "frmEstados" Then
                    Dim forma As frmEstados
                    forma = formulario
                    id_estado = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtIDEstado.Text = id_estado
                    forma.txtEstado.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If


            ' The bank key goes into intBanco_cliente and its name into txtBanco.
            If formulario_origen = "frmClientes_banco" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intBanco_cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtBanco.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' This branch has no formulario.name check and keeps no id; only the type name is
            ' copied into txtTipoCliente.
            If formulario_origen = "frmClientes_TipoCliente" Then
                Dim forma As frmClientes
                forma = formulario
                forma.txtTipoCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

            End If

            ' The salesperson key goes into intVendedor_cliente and the name into txtVendedor.
            If formulario_origen = "frmClientes_vendedor" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intVendedor_cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtVendedor.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If

            ' The collection-zone key goes into intZonaCobranza_Cliente and the name into
            ' txtZonaCobranza.
            If formulario_origen = "frmClientes_zonacobranza" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intZonaCobranza_Cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtZonaCobranza.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If
            ' The autoconsumo key goes into intAutoconsumo_Cliente. The full client load below
            ' rewrites it from AUTOCONSUMO.
            If formulario_origen = "frmClientes_Autoconsumo" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intAutoconsumo_Cliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtAutoconsumo.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString

                End If
            End If
            ' Loads a group for editing and checks its permissions in ListView1. PERMISOS holds
            ' item texts separated by commas.
            If formulario_origen = "frmGrupos_Grupos" Then
                If formulario.name = "frmGrupos" Then
                    Dim forma As frmGrupos
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtNombre.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    forma.chkEstatus.Enabled = True
                    ' For each list item, the permission text is split again and compared piece by
                    ' piece. A match checks the item. Items with no match keep whatever Checked
                    ' state they already had, since nothing here unchecks them.
                    For i As Integer = 0 To forma.ListView1.Items.Count - 1
                        Dim vector() As String
                        ' Split on "," keeps surrounding spaces: "A,B" gives {"A","B"} and checks
                        ' items titled A and B, while "A, B" gives " B", which matches no item
                        ' titled B. An empty cell splits into one empty string, which checks
                        ' nothing unless an item's text is empty.
                        vector = Split(dgResultados.Rows(fila).Cells("PERMISOS").Value.ToString, ",")
                        For j As Integer = 0 To UBound(vector)
                            If forma.ListView1.Items(i).Text = vector(j) Then
                                forma.ListView1.Items(i).Checked = True
                            End If
                        Next
                    Next
                End If
            End If

            ' Changes only the group of the user being edited: the key goes into id_grupo and the
            ' name into txtGrupo.
            If formulario_origen = "frmUsuarios_Grupos" Then
                If formulario.name = "frmUsuarios" Then
                    Dim forma As frmUsuarios
                    forma = formulario
                    id_grupo = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtGrupo.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If

            ' Only the invoice number is copied into the credit note; no client or branch is taken
            ' from this row.
            If formulario_origen = "frmFacturas_NotasCredito" Then
                If formulario.name = "frmNotasCredito" Then
                    Dim forma As frmNotasCredito
                    forma = formulario
                    forma.txtFactura.Text = dgResultados.Rows(fila).Cells("FACTURA").Value.ToString
                End If
            End If
            ' Loads a client for editing. The keys for status, credit condition and autoconsumo
            ' are rewritten from the row so they match the names shown, replacing any value left
            ' from an earlier pick.
            If formulario_origen = "frmClientes" Then
                If formulario.name = "frmClientes" Then
                    Dim forma As frmClientes
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtIDCliente.Text = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtNombreCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    forma.txtRFC.Text = dgResultados.Rows(fila).Cells("RFC").Value.ToString
                    ' The RFC box is disabled as soon as a client record is loaded.
                    forma.txtRFC.Enabled = False
                    forma.txtAutoconsumo.Text = dgResultados.Rows(fila).Cells("NOMBRE_AUTOCONSUMO").Value.ToString
                    forma.txtCondiciones.Text = dgResultados.Rows(fila).Cells("NOMBRE_CONDICION").Value.ToString
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("NOMBRE_ESTATUS").Value.ToString
                    intEstatus_Cliente = dgResultados.Rows(fila).Cells("INTESTATUS").Value.ToString
                    intCondicion_cliente = dgResultados.Rows(fila).Cells("CONDICIONESCREDITO").Value.ToString
                    intAutoconsumo_Cliente = dgResultados.Rows(fila).Cells("AUTOCONSUMO").Value.ToString
                    forma.txtTipoCliente.Text = dgResultados.Rows(fila).Cells("TIPOCLIENTE").Value.ToString
                    forma.txtConsumoAProximado.Text = dgResultados.Rows(fila).Cells("CONSUMOAPROXIMADO").Value.ToString
                    forma.txtCredito.Text = dgResultados.Rows(fila).Cells("CREDITOAUTORIZADO").Value.ToString
                    forma.txtFolioFianza.Text = dgResultados.Rows(fila).Cells("FOLIO_FIANZA").Value.ToString
                    forma.txtMontoFianza.Text = dgResultados.Rows(fila).Cells("MONTO_FIANZA").Value.ToString
                    ' FECHA_VENCIMIENTO goes through the implicit text-to-Date conversion using
                    ' the current culture and throws on text that does not parse.
                    forma.dtFechaVencimientofianza.Value = dgResultados.Rows(fila).Cells("FECHA_VENCIMIENTO").Value.ToString


                    forma.txtUsuarioWEB.Text = dgResultados.Rows(fila).Cells("USUARIO_WEB").Value.ToString
                    forma.txtContraseñaWEB.Text = dgResultados.Rows(fila).Cells("CONTRASENA_WEB").Value.ToString
                    ' Called only after intcliente is set from this row, because that value is its
                    ' second argument, with dgSucursales as the grid it receives.
                    Call catalogo_apoyo_clienteareas_sucursales(forma.dgSucursales, intcliente, "")
                End If
            End If

            ' Selecting the delivery area for an invoice built from a remission. The remission
            ' must already be loaded by the frmRemision_IDRemision_porfacturar branch, because
            ' factor_retencion_flete, inttipoRemision and the number in txtID come from there. An
            ' empty txtID makes CInt throw below.
            If formulario_origen = "frmRemision_IDRemision_ClientesArea" Then
                If formulario.name = "frmFacturacionXRemision" Then
                    Dim forma As frmFacturacionXRemision
                    forma = formulario
                    ' clientearea and clientedepto are assigned before llenar_factura_remision
                    ' because they are passed to it as arguments.
                    clientearea = dgResultados.Rows(fila).Cells("intArea").Value.ToString
                    clientedepto = dgResultados.Rows(fila).Cells("intDepto").Value.ToString
                    cuentapago_facturacion = dgResultados.Rows(fila).Cells("cuenta_pago").Value.ToString
                    formapago_facturacion = dgResultados.Rows(fila).Cells("forma_pago").Value.ToString
                    factura_en_galones = dgResultados.Rows(fila).Cells("dblFacGalones").Value.ToString

                    forma.lblClienteArea.Text = "Direccion:" + dgResultados.Rows(fila).Cells("strDireccion").Value.ToString + " Colonia:" + dgResultados.Rows(fila).Cells("strColonia").Value.ToString + " Codigo Postal:" + dgResultados.Rows(fila).Cells("strCP").Value.ToString + " Telefono:" + dgResultados.Rows(fila).Cells("strTelefono").Value.ToString
                    forma.txtSucursal.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                    ' Freight and handling are copied as raw text first. The CDbl conversions in
                    ' the call below read them before the labels are reformatted.
                    forma.lblFlete.Text = dgResultados.Rows(fila).Cells("Flete").Value.ToString
                    forma.lblManiobra.Text = dgResultados.Rows(fila).Cells("Maniobra").Value.ToString
                    ' The retention factor is a percentage turned into a fraction: a factor of 4
                    ' is passed as 0.04. The remission number comes from txtID, and the note,
                    ' payment form and account come from the text boxes of frmAdicionalFactura.
                    llenar_factura_remision(forma.dgFactura, CDbl(forma.lblFlete.Text), CDbl(forma.lblManiobra.Text), factor_retencion_flete / 100, CInt(forma.txtID.Text), False, maquina_session, usuario_session, frmAdicionalFactura.txtObservacion.Text, frmAdicionalFactura.txtFormaPago.Text, frmAdicionalFactura.txtCuentaPago.Text, clientearea, clientedepto, generar_factura)
                    ' retencion_flete, suma_iva and suma_subtotal are read only after the call, so
                    ' they show whatever values that call leaves in them.
                    forma.lblRetencion.Text = retencion_flete
                    ' All three amounts are shown with four decimals, so 250 displays as
                    ' "250.0000" under the current culture's grouping.
                    forma.lblManiobra.Text = FormatNumber(forma.lblManiobra.Text, 4)
                    forma.lblRetencion.Text = FormatNumber(forma.lblRetencion.Text, 4)
                    forma.lblFlete.Text = FormatNumber(forma.lblFlete.Text, 4)

                    forma.lblMontoIVA.Text = FormatNumber(suma_iva, 4)
                    forma.lblMontoSubtotal.Text = FormatNumber(suma_subtotal, 4)
                    ' The total adds IVA to the subtotal and subtracts the freight retention: with
                    ' a subtotal of 100, IVA of 16 and a retention of 4, the label shows
                    ' "112.0000".
                    forma.lblMontoTotal.Text = FormatNumber(suma_iva + suma_subtotal - retencion_flete, 4)
                    ' Only remission types 7 and 9 get the extra check on the row's strEESS value.
                    ' Other types leave lblEstatusActivo untouched.
                    If inttipoRemision = 7 Or inttipoRemision = 9 Then
                        ' Variable_Calidad is cleared before Variable_EESS runs, so a non-empty
                        ' value afterwards can only have been set by that call for this strEESS.
                        Variable_Calidad = ""
                        Call Variable_EESS(dgResultados.Rows(fila).Cells("strEESS").Value.ToString)
                        If Variable_Calidad <> "" Then
                            ' On a match, Variable_Fecha becomes the label's tooltip and the text
                            ' is shown in dark blue.
                            forma.ToolDescripcion.SetToolTip(forma.lblEstatusActivo, Variable_Fecha)
                            forma.lblEstatusActivo.Text = "Variable:" + Variable_Calidad
                            forma.lblEstatusActivo.ForeColor = Color.DarkBlue
                        Else
                            ' Without a match, the tooltip is cleared and the label names the
                            ' strEESS value in dark red.
                            forma.ToolDescripcion.SetToolTip(forma.lblEstatusActivo, "")
                            forma.lblEstatusActivo.Text = "Valiable:" + dgResultados.Rows(fila).Cells("strEESS").Value.ToString + " no existe!"
                            forma.lblEstatusActivo.ForeColor = Color.DarkRed
                        End If
                    End If
                End If
            End If

            ' Direct invoicing has no remission, so llenar_factura_directa gets zeros for freight,
            ' handling and remission number. The five quantities and product labels it receives
            ' are the ones filled by the frmFacturacionDirecta_Producto branches above.
            If formulario_origen = "frmFacturacionDirecta_ClientesArea" Then
                If formulario.name = "frmFacturacionDirecta" Then
                    Dim forma As frmFacturacionDirecta
                    forma = formulario
                    clientearea = dgResultados.Rows(fila).Cells("intArea").Value.ToString
                    clientedepto = dgResultados.Rows(fila).Cells("intDepto").Value.ToString
                    cuentapago_facturacion = dgResultados.Rows(fila).Cells("cuenta_pago").Value.ToString
                    formapago_facturacion = dgResultados.Rows(fila).Cells("forma_pago").Value.ToString
                    factura_en_galones = dgResultados.Rows(fila).Cells("dblFacGalones").Value.ToString

                    forma.lblClienteArea.Text = "Direccion:" + dgResultados.Rows(fila).Cells("strDireccion").Value.ToString + " Colonia:" + dgResultados.Rows(fila).Cells("strColonia").Value.ToString + " Codigo Postal:" + dgResultados.Rows(fila).Cells("strCP").Value.ToString + " Telefono:" + dgResultados.Rows(fila).Cells("strTelefono").Value.ToString

                    forma.txtSucursal.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                    ' The invoice date is passed as ToShortDateString, so its text follows the
                    ' current culture's short date pattern.
                    llenar_factura_directa(forma.dgFactura, 0, 0, factor_retencion_flete / 100, 0, False, maquina_session, usuario_session, observacion_directa, formapago_facturacion, cuentapago_facturacion, clientearea, clientedepto, generar_factura, forma.txtCantidad1.Text, forma.txtCantidad2.Text, forma.txtCantidad3.Text, forma.txtCantidad4.Text, forma.txtCantidad5.Text, forma.lblP1.Text, forma.lblP2.Text, forma.lblP3.Text, forma.lblP4.Text, forma.lblP5.Text, operador_directa, unidad_directa, sellos_directa, entrega_directa, forma.dtFecha.Value.ToShortDateString, 0)
                    forma.lblMontoIVA.Text = FormatNumber(suma_iva, 4)
                    forma.lblMontoSubtotal.Text = FormatNumber(suma_subtotal, 4)
                    ' Same total as for remission invoices: IVA plus subtotal minus
                    ' retencion_flete, read after the call has run.
                    forma.lblMontoTotal.Text = FormatNumber(suma_iva + suma_subtotal - retencion_flete, 4)
                End If
            End If


            ' For consignment, only the area keys and payment values are stored and the branch
            ' name is shown; no invoice lines are built here.
            If formulario_origen = "frmFacturacionConsignacion_ClientesArea" Then
                If formulario.name = "frmFacturacionConsignacion" Then
                    Dim forma As frmFacturacionConsignacion
                    forma = formulario
                    clientearea = dgResultados.Rows(fila).Cells("intArea").Value.ToString
                    clientedepto = dgResultados.Rows(fila).Cells("intDepto").Value.ToString
                    cuentapago_facturacion = dgResultados.Rows(fila).Cells("cuenta_pago").Value.ToString
                    formapago_facturacion = dgResultados.Rows(fila).Cells("forma_pago").Value.ToString
                    forma.txtSucursal.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString
                End If
            End If

            ' For credit notes, the branch id and name go into visible boxes instead of
            ' clientearea.
            If formulario_origen = "frmAreas_Notas" Then
                If formulario.name = "frmNotasCredito" Then
                    Dim forma As frmNotasCredito
                    forma = formulario
                    forma.txtIDSucursal.Text = dgResultados.Rows(fila).Cells("intArea").Value.ToString
                    forma.txtSucursal.Text = dgResultados.Rows(fila).Cells("strNomarea").Value.ToString

                End If
            End If

            ' The area keys go into clientearea and clientedepto. The address text is direction,
            ' neighbourhood, postal code and phone joined with bare commas, so empty fields show
            ' as consecutive commas.
            If formulario_origen = "frmPozos_Areas" Then
                If formulario.name = "frmPozos" Then
                    Dim forma As frmPozos
                    forma = formulario
                    clientearea = dgResultados.Rows(fila).Cells("intArea").Value.ToString
                    clientedepto = dgResultados.Rows(fila).Cells("intDepto").Value.ToString
                    forma.txtArea.Text = "" + dgResultados.Rows(fila).Cells("strDireccion").Value.ToString + "," + dgResultados.Rows(fila).Cells("strColonia").Value.ToString + "," + dgResultados.Rows(fila).Cells("strCP").Value.ToString + "," + dgResultados.Rows(fila).Cells("strTelefono").Value.ToString
                End If
            End If

            ' Client filter for the exits report, stored in intcliente.
            If formulario_origen = "frmReporteSalidas_Cliente" Then
                If formulario.name = "frmReporteSalidas" Then
                    Dim forma As frmReporteSalidas
                    forma = formulario
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If

            ' Only the invoice number and series are kept, in intfactura and strserie; nothing is
            ' shown on the form.
            If formulario_origen = "frmRemision_Factura" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    intfactura = dgResultados.Rows(fila).Cells("FACTURA").Value.ToString
                    strserie = dgResultados.Rows(fila).Cells("SERIE").Value.ToString
                End If
            End If

            ' The document-type key goes into tipo_documento and the name into txtTipoDocumento.
            If formulario_origen = "frmTipoDocumento_facturas" Then
                If formulario.name = "frmRptFacturas" Then
                    Dim forma As frmRptFacturas
                    forma = formulario
                    tipo_documento = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    forma.txtTipoDocumento.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                End If
            End If


            ' Copies only the DESCRIPCIONPEMEX text; no product id is kept for this report.
            If formulario_origen = "frmReportePipasPemex_combustible" Then
                If formulario.name = "frmReportePipasPemex" Then
                    Dim forma As frmReportePipasPemex
                    forma = formulario
                    forma.txtProducto.Text = dgResultados.Rows(fila).Cells("DESCRIPCIONPEMEX").Value.ToString
                End If
            End If
            ' Copies only the TAD description; no id is kept for this report.
            If formulario_origen = "frmReportePipasPemex_TADS" Then
                If formulario.name = "frmReportePipasPemex" Then
                    Dim forma As frmReportePipasPemex
                    forma = formulario
                    forma.txtTAD.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                End If
            End If

            ' For remissions the TAD key is kept in IDTAD. The porfacturar and IDRemision branches
            ' also write IDTAD from intTAD.
            If formulario_origen = "frmRemision_TADS" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    forma.txtTAD.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                    IDTAD = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If

            ' Copies only the SIIC text into the report.
            If formulario_origen = "frmReportePipasPemex_SIIC" Then
                If formulario.name = "frmReportePipasPemex" Then
                    Dim forma As frmReportePipasPemex
                    forma = formulario
                    forma.txtSIIC.Text = dgResultados.Rows(fila).Cells("SIIC").Value.ToString
                End If
            End If

            ' Invoice-report client filter, reached through the shared "frmClientes" request name.
            ' It writes intcliente the same way as frmClientes_facturas.
            If formulario_origen = "frmClientes" Then
                If formulario.name = "frmRptFacturas" Then
                    Dim forma As frmRptFacturas
                    forma = formulario
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("ID").Value.ToString


                End If
            End If

            ' The invoice status key goes into estatus_facturas and the name into txtEstatus.
            If formulario_origen = "frmEstatus_facturas" Then
                If formulario.name = "frmRptFacturas" Then
                    Dim forma As frmRptFacturas
                    forma = formulario
                    forma.txtEstatus.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    estatus_facturas = dgResultados.Rows(fila).Cells("ID").Value.ToString

                End If
            End If

            ' The sort choice's key goes into ordenado_por and its name into txtOrdenado.
            If formulario_origen = "frmOrdenadopor_facturas" Then
                If formulario.name = "frmRptFacturas" Then
                    Dim forma As frmRptFacturas
                    forma = formulario
                    forma.txtOrdenado.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                    ordenado_por = dgResultados.Rows(fila).Cells("ID").Value.ToString
                End If
            End If
            ' Loads an existing autoconsumo exit. The vehicle, fuel and operator keys go into the
            ' same variables their pickers use, so editing one field later replaces only that key.
            If formulario_origen = "frmAutoConsumos_Salidas" Then
                If formulario.name = "frmAutoconsumos" Then
                    Dim forma As frmAutoconsumos
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("Salida").Value.ToString
                    forma.txtKilometraje.Text = dgResultados.Rows(fila).Cells("odometro").Value.ToString
                    forma.txtVehiculo.Text = dgResultados.Rows(fila).Cells("Vehiculo").Value.ToString
                    forma.txtGasolina.Text = dgResultados.Rows(fila).Cells("Combustible").Value.ToString
                    forma.txtOperador.Text = dgResultados.Rows(fila).Cells("Operador").Value.ToString
                    forma.txtLitros.Text = dgResultados.Rows(fila).Cells("Litros").Value.ToString
                    ' FechaRemision is converted implicitly from text using the current culture.
                    ' Unlike the IDRemision branch, no fixed format is imposed here.
                    forma.dtFecha.Value = dgResultados.Rows(fila).Cells("FechaRemision").Value.ToString
                    intunidad_llanta = dgResultados.Rows(fila).Cells("intvehiculo").Value.ToString
                    intCombustible = dgResultados.Rows(fila).Cells("intcombustible").Value.ToString
                    intoperador = dgResultados.Rows(fila).Cells("intoperador").Value.ToString
                    forma.txtConsecutivo.Text = dgResultados.Rows(fila).Cells("lectura").Value.ToString
                End If
            End If
            ' Loads the remission to invoice. Its operator, seals, address and unit text are kept
            ' in variables rather than controls, and its freight retention, TAD and remission type
            ' are stored for the area branch above.
            If formulario_origen = "frmRemision_IDRemision_porfacturar" Then
                If formulario.name = "frmFacturacionXRemision" Then
                    Dim forma As frmFacturacionXRemision
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("Salida").Value.ToString
                    forma.lblcliente.Text = dgResultados.Rows(fila).Cells("Cliente").Value.ToString
                    forma.lblEntregado.Text = dgResultados.Rows(fila).Cells("strDireccion").Value.ToString
                    forma.lblProducto.Text = dgResultados.Rows(fila).Cells("Combustible").Value.ToString
                    forma.txtLitros.Text = dgResultados.Rows(fila).Cells("Litros").Value.ToString
                    intcliente = dgResultados.Rows(fila).Cells("intCliente").Value.ToString
                    operador_facturacion = dgResultados.Rows(fila).Cells("Operador").Value.ToString
                    sellos_facturacion = dgResultados.Rows(fila).Cells("strSellos").Value.ToString
                    direccion_facturacion = dgResultados.Rows(fila).Cells("strdireccion").Value.ToString
                    unidad_facturacion = dgResultados.Rows(fila).Cells("Vehiculo").Value.ToString
                    ' CDbl converts the retention text under the current culture. This value is
                    ' the percentage that the area branch later divides by 100, and a non-numeric
                    ' cell throws here.
                    factor_retencion_flete = CDbl(dgResultados.Rows(fila).Cells("RetencionFlete").Value.ToString)
                    IDTAD = dgResultados.Rows(fila).Cells("intTAD").Value.ToString
                    inttipoRemision = dgResultados.Rows(fila).Cells("inttipoRemision").Value.ToString
                    ' Only types 7 and 9 copy the delivery text into direccion_distribuidor, and
                    ' it is read back from lblEntregado, which has just been filled from
                    ' strDireccion.
                    If inttipoRemision = 7 Or inttipoRemision = 9 Then
                        direccion_distribuidor = forma.lblEntregado.Text
                    End If
                End If
            End If

            ' The remission number goes into both txtIDRemision and intremision. The unit and
            ' operator keys go into intunidad and intoperador while their names are shown.
            If formulario_origen = "frmCapturaNotas_Remision" Then
                If formulario.name = "frmCapturaNotas" Then
                    Dim forma As frmCapturaNotas
                    forma = formulario
                    forma.txtIDRemision.Text = dgResultados.Rows(fila).Cells("Salida").Value.ToString
                    intremision = dgResultados.Rows(fila).Cells("Salida").Value.ToString
                    intunidad = dgResultados.Rows(fila).Cells("intvehiculo").Value.ToString
                    intoperador = dgResultados.Rows(fila).Cells("intoperador").Value.ToString
                    forma.txtLitrosRemision.Text = dgResultados.Rows(fila).Cells("Litros").Value.ToString
                    forma.txtOperador.Text = dgResultados.Rows(fila).Cells("Operador").Value.ToString
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells("Vehiculo").Value.ToString
                End If
            End If

            ' For distance lookups the clicked column matters as well as the row. The column's
            ' Name is the TAD, the row's EESS cell the other end, and the cell at their crossing
            ' the distance. Clicking column "T" on a row whose EESS is "E" gives KMS_TAD "T",
            ' KMS_EESS "E" and the value in that cell. Nothing is written to formulario here.
            If formulario_origen = "KMs" Then
                KMS_TAD = dgResultados.Columns(columna).Name.ToString
                KMS_EESS = dgResultados.Rows(fila).Cells("EESS").Value.ToString
                KMS_distancia = dgResultados.Rows(fila).Cells(dgResultados.Columns(columna).Name.ToString).Value.ToString
                Me.Dispose()
            End If

            ' Fills the transaction form from a remission row. Only text boxes are set, starting
            ' with the IdRemision column.
            If formulario_origen = "frmAsignarRemisionATransaccion_Remision" Then
                If formulario.name = "frmAsignarRemisionATransaccion" Then
                    Dim forma As frmAsignarRemisionATransaccion
                    forma = formulario
                    forma.txtIDRemision.Text = dgResultados.Rows(fila).Cells("IdRemision").Value.ToString
                    forma.txtUnidad.Text = dgResultados.Rows(fila).Cells("Vehiculo").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("Cliente").Value.ToString
                    forma.txtLitros.Text = dgResultados.Rows(fila).Cells("Litros").Value.ToString
                End If
            End If

            ' Loads an existing remission for editing on frmRemision: text fields first, then the
            ' keys kept in variables, then visibility and the toolbar.
            If formulario_origen = "frmRemision_IDRemision" Then
                If formulario.name = "frmRemision" Then

                    Dim forma As frmRemision
                    forma = formulario
                    forma.txtID.Text = dgResultados.Rows(fila).Cells("Salida").Value.ToString
                    forma.txtCliente.Text = dgResultados.Rows(fila).Cells("Cliente").Value.ToString
                    forma.txtCombustible.Text = dgResultados.Rows(fila).Cells("Combustible").Value.ToString
                    strDireccionEntrega1 = dgResultados.Rows(fila).Cells("strDireccion").Value.ToString
                    forma.txtKm.Text = dgResultados.Rows(fila).Cells("odometro").Value.ToString
                    forma.txtLitros.Text = dgResultados.Rows(fila).Cells("Litros").Value.ToString
                    forma.txtNombreOperador.Text = dgResultados.Rows(fila).Cells("Operador").Value.ToString
                    ' The loading-position box is first set from nombre_mecanico. The TAD test
                    ' further down overwrites it with "NO APLICA" when the remission has a TAD.
                    forma.txtPosicionCarga.Text = dgResultados.Rows(fila).Cells("nombre_mecanico").Value.ToString
                    strSellos1 = dgResultados.Rows(fila).Cells("strSellos").Value.ToString
                    forma.txtTanqueDestino.Text = dgResultados.Rows(fila).Cells("nombre_tanque_destino").Value.ToString
                    forma.txtTipoRemision.Text = dgResultados.Rows(fila).Cells("TipoRemision").Value.ToString
                    forma.txtTotalizador.Text = dgResultados.Rows(fila).Cells("lectura").Value.ToString
                    forma.txtNombreVehiculo.Text = dgResultados.Rows(fila).Cells("Vehiculo").Value.ToString
                    ' ParseExact uses the pattern "dd/MM/yyyy" with the current culture, because
                    ' the provider is Nothing. The slash stands for that culture's date separator,
                    ' so a cell must have two-digit day and month and a four-digit year; anything
                    ' else throws FormatException into the Catch.
                    forma.dtFechaEntrega.Value = Date.ParseExact(dgResultados.Rows(fila).Cells("FechaEntrega").Value.ToString, "dd/MM/yyyy", Nothing)
                    forma.dtFechaRemision.Value = Date.ParseExact(dgResultados.Rows(fila).Cells("FechaRemision").Value.ToString, "dd/MM/yyyy", Nothing)

                    idvehiculo = dgResultados.Rows(fila).Cells("intvehiculo").Value.ToString
                    intCombustible = dgResultados.Rows(fila).Cells("intCombustible").Value.ToString
                    intposicion = dgResultados.Rows(fila).Cells("intmecanico").Value.ToString
                    intfactura = dgResultados.Rows(fila).Cells("dblfactura").Value.ToString
                    strserie = dgResultados.Rows(fila).Cells("strletrafolio").Value.ToString
                    inttipoRemision = dgResultados.Rows(fila).Cells("inttipoRemision").Value.ToString
                    intTanqueDestino = dgResultados.Rows(fila).Cells("intTanqueDestino").Value.ToString
                    inttipoRemision = dgResultados.Rows(fila).Cells("inttipoRemision").Value.ToString
                    ieps = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                    precioprod = dgResultados.Rows(fila).Cells("PRECIO").Value.ToString
                    forma.txtIEPS.Text = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                    ' PRECIO is assigned from Value without ToString, relying on implicit
                    ' conversion of the cell's object to String.
                    forma.txtPrecio.Text = dgResultados.Rows(fila).Cells("PRECIO").Value
                    ' The destination-tank box is shown only when the remission has a non-zero
                    ' tank key; a remission without a tank stores 0 and hides it.
                    If intTanqueDestino <> 0 Then
                        forma.txtTanqueDestino.Visible = True
                    Else
                        forma.txtTanqueDestino.Visible = False
                    End If
                    forma.txtPrecio.Enabled = True
                    forma.txtIEPS.Enabled = True
                    ' The client key is stored twice: as intcliente and as the first slot of the
                    ' revision client variables, so slot 1 starts out as this remission's client.
                    intcliente = dgResultados.Rows(fila).Cells("intCliente").Value.ToString
                    intcliente1RemisionRevision = dgResultados.Rows(fila).Cells("intCliente").Value.ToString
                    intoperador = dgResultados.Rows(fila).Cells("intoperador").Value.ToString
                    IDTAD = dgResultados.Rows(fila).Cells("intTAD").Value.ToString
                    intPedido = dgResultados.Rows(fila).Cells("intPedido").Value.ToString

                    forma.txtTAD.Text = dgResultados.Rows(fila).Cells("Nombre_TAD").Value.ToString
                    ' A TAD key above 0 means the remission has a TAD. The label and box are
                    ' shown, and the loading position is cleared to 0 with "NO APLICA", replacing
                    ' what was loaded from intmecanico and nombre_mecanico above.
                    If IDTAD > 0 Then
                        forma.lblTAD.Visible = True
                        forma.txtTAD.Visible = True
                        intposicion = 0
                        forma.txtPosicionCarga.Text = "NO APLICA"
                    End If

                    ' The toolbar is rebuilt from scratch for an existing remission: New, Save and
                    ' Print always, and Review and Cancel only for some groups.
                    forma.BarraMenu.QuitarBotones()
                    forma.BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)
                    forma.BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
                    ' InStr gives the 1-based position of "41" inside idgrupo_session, or 0 when
                    ' it does not occur. A session value of "3,41,7" gives 3 and adds the button.
                    If InStr(idgrupo_session, "41") <> 0 Then
                        forma.BarraMenu.AgregarBoton("Revisión", My.Resources.revision, Nothing)
                    End If

                    ' Same substring test with "40" decides whether the Cancel button appears.
                    If InStr(idgrupo_session, "40") <> 0 Then
                        forma.BarraMenu.AgregarBoton("Cancelar", My.Resources.close, Nothing)
                    End If
                    forma.BarraMenu.AgregarBoton("Imprimir", My.Resources.imprimir, Nothing)
                    ' modificacion_remision is set to True when an existing remission is loaded.
                    ' The frmRemision_Pedidos branch sets it to False when a remission starts from
                    ' an order instead.
                    modificacion_remision = True
                    forma.txtLitros.Select()

                End If
            End If
            ' posicionintclienteRemisionRevision chooses which of seven client labels and ids this
            ' pick fills. Values outside 1 to 7 copy nothing, and the catalog still closes.
            If formulario_origen = "frmRemision_Cliente_revision" Then
                If formulario.name = "frmRecepcionRemision" Then
                    Dim forma As frmRecepcionRemision
                    forma = formulario
                    ' Slot N writes lblClienteN and intclienteNRemisionRevision from the same
                    ' row's NOMBRE and ID. Slot 1 is also written by the IDRemision and Pedidos
                    ' branches.
                    If posicionintclienteRemisionRevision = 1 Then
                        forma.lblCliente1.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente1RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 2 Then
                        forma.lblCliente2.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente2RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 3 Then
                        forma.lblCliente3.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente3RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 4 Then
                        forma.lblCliente4.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente4RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 5 Then
                        forma.lblCliente5.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente5RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 6 Then
                        forma.lblCliente6.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente6RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 7 Then
                        forma.lblCliente7.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente7RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                End If
            End If
            '----------RemisionMultiple
            If formulario_origen = "frmRemisionMultiple" Then
                ' Same seven-slot logic as frmRecepcionRemision, but on frmRemisionMultiple. Both
                ' forms share posicionintclienteRemisionRevision and the seven
                ' intclienteNRemisionRevision variables, so a pick on either form overwrites the
                ' same slot variables.
                If formulario.name = "frmRemisionMultiple" Then
                    Dim forma As frmRemisionMultiple
                    forma = formulario
                    If posicionintclienteRemisionRevision = 1 Then
                        forma.lblCliente1.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente1RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 2 Then
                        forma.lblCliente2.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente2RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 3 Then
                        forma.lblCliente3.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente3RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 4 Then
                        forma.lblCliente4.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente4RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 5 Then
                        forma.lblCliente5.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente5RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 6 Then
                        forma.lblCliente6.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente6RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                    If posicionintclienteRemisionRevision = 7 Then
                        forma.lblCliente7.Text = dgResultados.Rows(fila).Cells("NOMBRE").Value.ToString
                        intcliente7RemisionRevision = dgResultados.Rows(fila).Cells("ID").Value.ToString
                    End If
                End If
            End If

            ' Starts a remission from an order. Only rows whose INTESTATUS text is exactly "1" are
            ' used; any other status leaves the form untouched.
            If formulario_origen = "frmRemision_Pedidos" Then
                If formulario.name = "frmRemision" Then
                    Dim forma As frmRemision
                    forma = formulario
                    If dgResultados.Rows(fila).Cells("INTESTATUS").Value.ToString = "1" Then
                        forma.txtCombustible.Text = dgResultados.Rows(fila).Cells("PRODUCTO").Value.ToString
                        forma.txtLitros.Text = dgResultados.Rows(fila).Cells("DBLLITROS").Value.ToString
                        forma.txtCliente.Text = dgResultados.Rows(fila).Cells("CLIENTE").Value.ToString
                        intCombustible = dgResultados.Rows(fila).Cells("INTPRODUCTO").Value.ToString
                        ' FECHA_SOLICITADA must match "dd/MM/yyyy" under the current culture's
                        ' date separator, like the remission dates above, or ParseExact throws.
                        forma.dtFechaEntrega.Value = Date.ParseExact(dgResultados.Rows(fila).Cells("FECHA_SOLICITADA").Value.ToString, "dd/MM/yyyy", Nothing)
                        ieps = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                        precioprod = dgResultados.Rows(fila).Cells("PRECIO").Value.ToString
                        forma.txtIEPS.Text = dgResultados.Rows(fila).Cells("IEPS").Value.ToString
                        ' The order's price and IEPS are both shown and kept in precioprod and
                        ' ieps, so the remission starts with the order's prices instead of the
                        ' fuel catalog's.
                        forma.txtPrecio.Text = dgResultados.Rows(fila).Cells("PRECIO").Value
                        intcliente = dgResultados.Rows(fila).Cells("INTCLIENTE").Value.ToString
                        intcliente1RemisionRevision = dgResultados.Rows(fila).Cells("INTCLIENTE").Value.ToString
                        intPedido = dgResultados.Rows(fila).Cells("INTPEDIDO").Value.ToString
                        ' modificacion_remision is set to False because this builds a remission
                        ' from an order. busca_area is set to True, and the client, first revision
                        ' slot and intPedido all come from this order row.
                        modificacion_remision = False
                        busca_area = True
                    Else
                        ' Exit Sub leaves before Me.Dispose, so the catalog stays open and another
                        ' order can be chosen.
                        MsgBox("Solo se pueden remisionar Pedidos Pendientes!")
                        Exit Sub
                    End If
                End If
            End If

            ' Reached after all the tests, whether or not any branch matched, so the catalog
            ' closes once the click has been handled without an exception.
            Me.Dispose()
        Catch ex As Exception
            ' Shows only the exception's message. The catalog is not disposed, so the user can
            ' pick another row; any fields or variables already written by this click stay
            ' written.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
