' Builds a credit note against one invoice for a chosen client and branch. The user picks the
' client, then the branch, then the invoice through frmCatalogo, and each button is enabled only
' after the previous step yields a numeric ID. Entering a price adds a line to the module-level
' DataTable bound to dgResultados, and sumatorias recomputes the shared subtotal_nc, iva_nc and
' total_nc fields from the grid. Saving validates the header, posts each grid row to the web
' service, makes one closing call with the line fields zeroed, then shows the issued note number.
' Globals such as intcliente, strletrafolio and formulario_origen are set before each
' frmCatalogo.ShowDialog call.
Imports System.Data.SqlClient
Imports RG.Reports
Imports RG.Controls
Imports System.Math
Imports System.Data

Public Class frmNotasCredito
    ''' <summary>
    ''' The grid's data source. limpiar rebuilds its columns, agregar_registro adds rows, and
    ''' Facturar and sumatorias read its cells by column name.
    ''' </summary>
    Dim DataTable As New DataTable
    Dim dataRow As DataRow
    ''' <summary>
    ''' Index of the row removed by the grid click handler.
    ''' </summary>
    Dim fila As Integer = 0
    ''' <summary>
    ''' Recomputed from the grid by sumatorias and reset by limpiar. Every service call in Facturar
    ''' sends them as the header amounts.
    ''' </summary>
    Dim subtotal_nc, iva_nc, total_nc As Double

    ''' <summary>
    ''' The button captions must match the strings tested in BarraMenu_ClickBoton. limpiar creates
    ''' the grid columns before any row can be added.
    ''' </summary>
    Private Sub frmGrupos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Notas Credito"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Blanco
        BarraMenu.ColorLtras = ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo)
        BarraMenu.AgregarBoton("Cancelar", My.Resources.close)
        limpiar()
    End Sub
    ''' <summary>
    ''' The checks run in order, and the first one that fails shows its message and stops, so no
    ''' service call is made until all of them pass.
    ''' </summary>
    Public Sub Facturar()
        Dim resultado As String
        Dim cb_nota As String = ""
        Dim registro As Integer = 1
        Dim cadena() As String

        If Not IsNumeric(txtIDCliente.Text) Then
            MsgBox("Seleccione el cliente!")
            Exit Sub
        End If

        If Not IsNumeric(txtIDSucursal.Text) Then
            MsgBox("Seleccione la sucursal del cliente!")
            Exit Sub
        End If

        If txtFactura.Text = "" Then
            MsgBox("Seleccione una factura!")
            Exit Sub
        End If

        If txtConcepto.Text = "" Then
            MsgBox("Indique el concepto de la nota de credito!")
            Exit Sub
        End If

        If txtFormaPago.Text = "" Then
            MsgBox("Indique la forma de pago!")
            Exit Sub
        End If

        If txtCuentaPago.Text = "" Then
            MsgBox("Indique la cuenta de pago!")
            Exit Sub
        End If

        ' Only agregar_registro and sumatorias fill this box, and row removal clears it, so empty
        ' text means the grid has no line.
        If txtMontoNota.Text = "" Then
            MsgBox("Indique un registro en el detalle!")
            Exit Sub
        End If

        ' Refreshes the totals so the header amounts sent below match the grid as it is now.
        sumatorias()



        ' Each row is posted with its own line number in registro, starting at 1. The first reply
        ' that is not "Ok" is shown and stops the save, and calls made for earlier rows have
        ' already run.
        For Each dataGridRow As DataGridViewRow In dgResultados.Rows


                cb_nota = Globales.ws.qrySIE_App_NotasCredito(intdallavio_session, 0, intdallavio_session, txtIDCliente.Text, txtIDSucursal.Text, Globales.intdallavio_session, dataGridRow.Cells("FACTURA").Value, dataGridRow.Cells("LETRAFOLIO").Value, dtFecha.Value, txtIDTipoNota.Text, txtConcepto.Text, subtotal_nc, iva_nc, total_nc, "", Globales.usuario_session, Globales.maquina_session, txtCuentaPago.Text, txtFormaPago.Text, registro, 1, dataGridRow.Cells("PRECIO").Value, dataGridRow.Cells("PTAJEIVA").Value, dataGridRow.Cells("IVA").Value, dataGridRow.Cells("DESCRIPCION").Value, 0, 1, registro)
                If cb_nota <> "Ok" Then
                    MsgBox(cb_nota)
                    Exit Sub
                End If
                ' With two rows, the rows are sent as 1 and 2, and the closing call receives 3.
                registro = registro + 1

        Next

        ' After the loop registro is n+1. Per-line fields are zero here, and the total is taken
        ' from the text of txtMontoNota rather than total_nc. Its result is checked like each line
        ' call's result.
        cb_nota = Globales.ws.qrySIE_App_NotasCredito(intdallavio_session, 0, intdallavio_session, txtIDCliente.Text, txtIDSucursal.Text, Globales.intdallavio_session, txtFactura.Text, cboLetraFolio.SelectedValue, dtFecha.Value, txtIDTipoNota.Text, txtConcepto.Text, subtotal_nc, iva_nc, txtMontoNota.Text, "", Globales.usuario_session, Globales.maquina_session, txtCuentaPago.Text, txtFormaPago.Text, registro, 1, 0, 0, 0, 0, 1, 0, 0)

        ' On failure the form keeps its data because limpiar is not reached.
        If cb_nota <> "Ok" Then
            MsgBox(cb_nota)
            Exit Sub
        End If
        resultado = ""
        Try
            ' The reply is split on "-" and its first two parts are shown. A reply without "-"
            ' makes cadena(1) throw, which the Catch block reports.
            resultado = Globales.ws.Verifica_ultima_notacredito(Globales.intdallavio_session)
            cadena = Split(resultado, "-")
            MsgBox("La nota de credito se ha emitido:" + cadena(0) + "-" + cadena(1) + ", descarguelo desde el Extractor de facturas!")
            ' limpiar runs in both branches, so the form resets once the closing call succeeds,
            ' even if fetching the number fails.
            limpiar()
        Catch ex As Exception
            MsgBox(ex.Message)
            limpiar()
        End Try
    End Sub
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            Facturar()
        End If
        If Nombre = "Nuevo" Then
            limpiar()
        End If
        If Nombre = "Cancelar" Then
            ' "Cancelar" opens the cancel-notes form modally and does not discard this form's
            ' data.
            frmCancelarNotasCredito.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Resets the totals and rebuilds the table schema from scratch, then rebinds it.
    ''' agregar_registro writes cells by index 0 to 9, so this column order must stay in step with
    ''' it.
    ''' </summary>
    Private Sub limpiar()
        subtotal_nc = 0
        iva_nc = 0
        total_nc = 0
        dgResultados.DataSource = Nothing
        DataTable.Clear()
        DataTable.Rows.Clear()
        DataTable.Columns.Clear()
        DataTable.Columns.Add("LETRAFOLIO", Type.GetType("System.String"))
        DataTable.Columns.Add("FACTURA", Type.GetType("System.String"))
        DataTable.Columns.Add("CANTIDAD", Type.GetType("System.Decimal"))
        DataTable.Columns.Add("DESCRIPCION", Type.GetType("System.String"))
        DataTable.Columns.Add("PRECIO", Type.GetType("System.Decimal"))
        DataTable.Columns.Add("IMPORTE", Type.GetType("System.Decimal"))
        DataTable.Columns.Add("PTAJEIVA", Type.GetType("System.Decimal"))
        DataTable.Columns.Add("IVA", Type.GetType("System.Decimal"))
        DataTable.Columns.Add("TOTAL", Type.GetType("System.Decimal"))
        DataTable.Columns.Add("PARTIDA", Type.GetType("System.Decimal"))
        dgResultados.DataSource = DataTable
        dgResultados.Columns("CANTIDAD").DefaultCellStyle.Format = "##,##0.00"
        dgResultados.Columns("CANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("PRECIO").DefaultCellStyle.Format = "##,##0.00"
        dgResultados.Columns("PRECIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("IMPORTE").DefaultCellStyle.Format = "##,##0.00"
        dgResultados.Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("PTAJEIVA").DefaultCellStyle.Format = "##,##0.00"
        dgResultados.Columns("PTAJEIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("IVA").DefaultCellStyle.Format = "##,##0.00"
        dgResultados.Columns("IVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("TOTAL").DefaultCellStyle.Format = "##,##0.00"
        dgResultados.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' PARTIDA is always 1, because agregar_registro sets it that way.
        dgResultados.Columns("PARTIDA").Visible = False
        ' Restarts the selection flow with only btnCliente enabled. The default concept, payment
        ' form and account are non-empty, so they pass Facturar's checks unless the user clears
        ' them.
        intcliente = 0
        txtCantidadNota.Text = "1"
        Globales.intarea_cliente = 0
        strletrafolio = ""
        txtIDCliente.Text = ""
        txtCliente.Text = ""
        txtIDSucursal.Text = ""
        txtSucursal.Text = ""
        txtFactura.Text = ""
        txtConcepto.Text = ""
        txtMontoNota.Text = ""
        dtFecha.Enabled = False
        cboLetraFolio.Enabled = True
        btnTipoNota.Enabled = False
        txtTipoNota.Text = "Notas de Credito"
        txtIDTipoNota.Text = "1"
        txtIDTipoNota.Enabled = False
        txtTipoNota.Enabled = False
        txtCuentaPago.Text = "No Identificado"
        txtFormaPago.Text = "No Identificado"
        txtConcepto.Text = "Bonificacion"
        btnCliente.Enabled = True
        btnSucursal.Enabled = False
        btnFacturas.Enabled = False
        txtDescripcionNota.Text = ""
        txtPrecioNota.Text = ""
        txtMontoNota.Enabled = False
        txtCantidadNota.Enabled = False
        txtDescripcionNota.Enabled = True
        txtPrecioNota.Enabled = True

        ' Reloads the folio-letter list on every reset.
        llenar_Folios_Facturas()
        btnCliente.Focus()
    End Sub
    ''' <summary>
    ''' Binds the combo only when the service returns rows, so an empty result leaves the previous
    ''' list in place. The letrafolio column serves as both display and value, so SelectedValue is
    ''' the letter itself.
    ''' </summary>
    Private Sub llenar_Folios_Facturas()

        Dim _dt As New DataTable

        _dt = Functions.convertir_datatable(Globales.ws.LetraFolio(Globales.intdallavio_session, ""))

        If _dt.Rows.Count > 0 Then
            cboLetraFolio.DisplayMember = "letrafolio"
            cboLetraFolio.ValueMember = "letrafolio"
            cboLetraFolio.DataSource = _dt
        End If
    End Sub
    Private Sub frmGrupos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' This assignment runs for every key, before the F4 check.
        frmCatalogo.formulario = Me

        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmNotasCredito"
            frmCatalogo.ShowDialog()
        End If

        ' The order of this chain matters because the final Enter branch catches every other
        ' focused control. Each guarded box must be numeric before focus moves on.
        If e.KeyCode = Keys.Enter And txtFactura.Focused Then
            If Not IsNumeric(txtFactura.Text) Then
                MsgBox("Factura invalida, verifique nuevamente!")
                txtFactura.Focus()
            Else
                SendKeys.Send("{TAB}")
            End If
        ElseIf e.KeyCode = Keys.Enter And txtMontoNota.Focused Then

            If Not IsNumeric(txtMontoNota.Text) Then
                MsgBox("Monto invalido, verifique nuevamente!")
                txtMontoNota.Focus()
            Else
                SendKeys.Send("{TAB}")
            End If
        ElseIf e.KeyCode = Keys.Enter And txtCantidadNota.Focused Then
            If Not IsNumeric(txtCantidadNota.Text) Then
                MsgBox("Cantidad invalida, verifique nuevamente!")
                txtCantidadNota.Focus()
            Else
                SendKeys.Send("{TAB}")
            End If
        ElseIf e.KeyCode = Keys.Enter And txtPrecioNota.Focused Then
            If Not IsNumeric(txtPrecioNota.Text) Then
                MsgBox("Precio invalido, verifique nuevamente!")
                txtPrecioNota.Focus()
            Else
                ' agregar_registro can refuse the line when there is no invoice or the invoice is
                ' a duplicate, and TAB is sent either way.
                agregar_registro(dgResultados)
                SendKeys.Send("{TAB}")
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Takes the entered price as gross, including the 0.16 rate stored in PTAJEIVA. For example,
    ''' 116 gives PRECIO and IMPORTE of 100, IVA of 16 and TOTAL of 116. The entry boxes are then
    ''' disabled until a row is removed or btnFacturas is used again.
    ''' </summary>
    Private Sub agregar_registro(ByVal dg As DataGridView)
        If Not IsNumeric(txtFactura.Text) Then
            MsgBox("Seleccione una factura!")
            Exit Sub
        End If
        ' Allows only one line per invoice number.
        If valida_si_existe_factura(txtFactura.Text) = 1 Then
            MsgBox("Ya existe un registro para esta factura")
            Exit Sub
        End If

        ' Cells are set by position, following the column order created in limpiar.
        dataRow = DataTable.NewRow
        dataRow(0) = cboLetraFolio.SelectedValue
        dataRow(1) = txtFactura.Text
        dataRow(2) = 1
        dataRow(3) = txtDescripcionNota.Text
        dataRow(4) = txtPrecioNota.Text / 1.16
        dataRow(5) = txtPrecioNota.Text / 1.16
        dataRow(6) = 0.16
        dataRow(7) = txtPrecioNota.Text - (txtPrecioNota.Text / 1.16)
        dataRow(8) = CDbl(txtPrecioNota.Text)
        dataRow(9) = 1
        ' The sumatorias call below overwrites this with the formatted total of all rows.
        txtMontoNota.Text = CStr(CDbl(txtPrecioNota.Text))

        DataTable.Rows.Add(dataRow)
        dg.DataSource = DataTable
     
        txtCantidadNota.Text = "1"
        txtDescripcionNota.Text = ""
        txtPrecioNota.Text = ""

        txtCantidadNota.Enabled = False
        txtDescripcionNota.Enabled = False
        txtPrecioNota.Enabled = False
        sumatorias()
    End Sub
    Private Sub frmGrupos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    ''' <summary>
    ''' Once the dialog leaves a numeric client ID, the branch button is enabled and the client
    ''' button is locked until limpiar runs.
    ''' </summary>
    Private Sub btnCliente_Click(sender As System.Object, e As System.EventArgs) Handles btnCliente.Click
        frmCatalogo.formulario = Me
        formulario_origen = "frmClientes_Notas"
        frmCatalogo.ShowDialog()
        If IsNumeric(txtIDCliente.Text) Then
            btnSucursal.Enabled = True
        End If
        If IsNumeric(txtIDCliente.Text) Then
            btnCliente.Enabled = False
        End If
    End Sub
    Private Sub btnSucursal_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursal.Click

        ' The implicit conversion relies on btnSucursal being enabled only when txtIDCliente is
        ' numeric.
        intcliente = txtIDCliente.Text

        frmCatalogo.formulario = Me
        formulario_origen = "frmAreas_Notas"
        frmCatalogo.ShowDialog()
        If IsNumeric(txtIDSucursal.Text) Then
            btnFacturas.Enabled = True
        End If
        If IsNumeric(txtIDSucursal.Text) Then
            btnSucursal.Enabled = False
        End If

    End Sub

    Private Sub btnFacturas_Click(sender As System.Object, e As System.EventArgs) Handles btnFacturas.Click
        ' Publishes the folio letter, client and branch to globals before the invoice catalog
        ' opens.
        strletrafolio = cboLetraFolio.SelectedValue
        intcliente = txtIDCliente.Text
        intarea_cliente = txtIDSucursal.Text
        frmCatalogo.formulario = Me
        formulario_origen = "frmFacturas_NotasCredito"
        frmCatalogo.ShowDialog()
        ' Tested after the dialog, so the folio letter locks as soon as an invoice is chosen.
        If IsNumeric(txtFactura.Text) Then
            cboLetraFolio.Enabled = False
        End If
        ' Description and price are re-enabled whether or not an invoice was picked.
        txtDescripcionNota.Enabled = True
        txtPrecioNota.Enabled = True


    End Sub
    ''' <summary>
    ''' Any click on cell content removes the current row, so this handler acts as the delete action
    ''' for lines.
    ''' </summary>
    Private Sub dgResultados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick

        fila = dgResultados.CurrentCell.RowIndex
        dgResultados.Rows.RemoveAt(fila)

        txtCantidadNota.Enabled = False
        txtDescripcionNota.Enabled = True
        txtPrecioNota.Enabled = True
        ' If the last row was removed this stays empty, which makes Facturar refuse to save. When
        ' rows remain, sumatorias refills it.
        txtMontoNota.Text = ""
        sumatorias()

        txtDescripcionNota.Focus()


    End Sub
    ''' <summary>
    ''' Sums the IMPORTE, IVA and TOTAL cells of every grid row. For example, totals of 116 and 58
    ''' give 174.00. The amount box is written inside the loop, so with no rows it keeps its
    ''' previous text.
    ''' </summary>
    Private Sub sumatorias()

        subtotal_nc = 0
        iva_nc = 0
        total_nc = 0

        For Each dataGridRow As DataGridViewRow In dgResultados.Rows
            subtotal_nc = subtotal_nc + dataGridRow.Cells("IMPORTE").Value
            iva_nc = iva_nc + dataGridRow.Cells("IVA").Value
            total_nc = total_nc + dataGridRow.Cells("TOTAL").Value
            txtMontoNota.Text = FormatNumber(total_nc, 2)
        Next
    End Sub
    ''' <summary>
    ''' Returns 1 if any row's FACTURA cell equals Factura, otherwise 0. The Integer parameter
    ''' converts the caller's text, which is why agregar_registro checks IsNumeric first.
    ''' </summary>
    Public Function valida_si_existe_factura(ByVal Factura As Integer) As Object
        Dim existe As Integer = 0
        For Each dataGridRow As DataGridViewRow In dgResultados.Rows
            If dataGridRow.Cells("FACTURA").Value = Factura Then
                existe = 1
            End If
        Next
        Return existe
    End Function
End Class
