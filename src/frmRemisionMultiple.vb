' Drives a dialog that splits one remission across up to seven client slots, each with liters, a
' delivery address, seals and a computed balance. Load sets the thread culture and calls limpiar,
' which rebuilds every slot from shared module variables and from the parent form held in
' formulario. F1–F7 open frmCatalogo for a slot's client, clicking an address box opens it for
' addresses and then recomputes that slot's balance, and losing focus on a liters box updates the
' total. "Listo" runs guardar_revision, which validates, writes the results back to the parent
' form and the shared variables, and closes.
Imports RG.Controls

Public Class frmRemisionMultiple
#Region "Properties"
    ''' <summary>
    ''' Holds the calling form. It must be set to a frmRemision before the form loads, because
    ''' limpiar casts it to read the client name and guardar_revision writes the total and the names
    ''' back into it.
    ''' </summary>
    Public Property formulario As Object
#End Region

#Region "Funciones"
    ''' <summary>
    ''' Puts every slot back to its starting state. The liters in slot 1 come from
    ''' num_litros_remision, and addresses and seals are reloaded from the shared
    ''' strDireccionEntregaN and strSellosN values, so reopening the dialog shows what was last
    ''' saved. Client names and area balances are zeroed.
    ''' </summary>
    Private Sub limpiar()
        lblSaldo1.Text = "0.00"
        lblSaldo2.Text = "0.00"
        lblSaldo3.Text = "0.00"
        lblSaldo4.Text = "0.00"
        lblSaldo5.Text = "0.00"
        lblSaldo6.Text = "0.00"
        lblSaldo7.Text = "0.00"

        lblCliente1.Text = "No asignado"
        lblCliente2.Text = "No asignado"
        lblCliente3.Text = "No asignado"
        lblCliente4.Text = "No asignado"
        lblCliente5.Text = "No asignado"
        lblCliente6.Text = "No asignado"
        lblCliente7.Text = "No asignado"


        ' The total stays at 0.00 here even when slot 1 is prefilled; it is recomputed only by
        ' suma_litros when a liters box loses focus.
        lblSumaLitros.Text = "0.00"

        txtLitros1.Text = num_litros_remision
        txtLitros2.Text = "0"
        txtLitros3.Text = "0"
        txtLitros4.Text = "0"
        txtLitros5.Text = "0"
        txtLitros6.Text = "0"
        txtLitros7.Text = "0"


        txtEntrega1.Text = strDireccionEntrega1
        txtEntrega2.Text = strDireccionEntrega2
        txtEntrega3.Text = strDireccionEntrega3
        txtEntrega4.Text = strDireccionEntrega4
        txtEntrega5.Text = strDireccionEntrega5
        txtEntrega6.Text = strDireccionEntrega6
        txtEntrega7.Text = strDireccionEntrega7

        txtSellos1.Text = strSellos1
        txtSellos2.Text = strSellos2
        txtSellos3.Text = strSellos3
        txtSellos4.Text = strSellos4
        txtSellos5.Text = strSellos5
        txtSellos6.Text = strSellos6
        txtSellos7.Text = strSellos7

        ' Clears the shared selection state that the catalog round trips and llenar_nombres use.
        ' Any slot left unassigned later contributes nothing to the joined name list.
        posicion_cliente = 0
        strnombrecliente1 = ""
        strnombrecliente2 = ""
        strnombrecliente3 = ""
        strnombrecliente4 = ""
        strnombrecliente5 = ""
        strnombrecliente6 = ""
        strnombrecliente7 = ""
        saldo_area_1 = 0
        saldo_area_2 = 0
        saldo_area_3 = 0
        saldo_area_4 = 0
        saldo_area_5 = 0
        saldo_area_6 = 0
        saldo_area_7 = 0

        ' The button text "Listo" added here is the same string matched in the ClickBoton handler,
        ' so the two must change together.
        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = ModGeneral.Fondo.Gris_open
        BarraMenu.ColorLtras = ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Listo", My.Resources.Resources.diskette, Nothing)
        BarraMenu.Titulo = "R. Multiple"
        BarraMenu.CerrarVisible = True

        ' Slot 1 always starts with the parent form's client name, so it never shows "No asignado"
        ' when the dialog opens.
        With CType(formulario, frmRemision)
            lblCliente1.Text = .txtCliente.Text
        End With

        ' In modification mode the slot 1 client id is taken from intcliente. The F-key hint
        ' labels are hidden because the KeyDown handler ignores F1–F7 in this mode.
        If modificacion_remision = True Then
            intcliente1RemisionRevision = intcliente
            txtEntrega1.Text = strDireccionEntrega1

            lblF1.Visible = False
            lblF2.Visible = False
            lblF3.Visible = False
            lblF4.Visible = False
            lblF5.Visible = False
            lblF6.Visible = False
            lblF7.Visible = False
        End If

        txtLitros1.Select()
    End Sub
#End Region

#Region "Menu_superior"
    Private Sub frmRecepcionRemision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the culture before limpiar runs, so "0.00", FormatNumber output and the CDec/CDbl
        ' parsing elsewhere all use a period for decimals and a comma for thousands.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        limpiar()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    ''' <summary>
    ''' Menu buttons are dispatched by their text. "Listo" is the only button added, and it triggers
    ''' validation and saving.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Listo"
                guardar_revision()
        End Select
    End Sub
#End Region

#Region "Teclas_rapidas"
    ''' <summary>
    ''' Every key press clears shown errors and points frmCatalogo at this form with
    ''' formulario_origen "frmRemisionMultiple" before the key is examined. F1–F7 also record the
    ''' slot number in posicionintclienteRemisionRevision and open the catalog modally.
    ''' </summary>
    Private Sub frmRemision_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        MensajeError.Clear()
        frmCatalogo.formulario = Me
        formulario_origen = "frmRemisionMultiple"
        If e.KeyCode = Keys.F1 Then
            ' Client slots cannot be reassigned while modifying an existing remission; the key is
            ' simply ignored.
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 1
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F2 Then
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 2

            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F3 Then
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 3

            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F4 Then
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 4

            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F5 Then
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 5

            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F6 Then
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 6

            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.F7 Then
            If modificacion_remision = True Then Exit Sub
            posicionintclienteRemisionRevision = 7

            frmCatalogo.ShowDialog()
        End If

        ' Enter is turned into Tab so the user can move through the fields with the Enter key.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "Guardar"
    ''' <summary>
    ''' Validates in three stages and stops at the first failure, leaving the dialog open. The
    ''' stages are: at least one client id is set, then liters are within balance for types 7 and 9,
    ''' then seals require an address. Only after all pass does it write back and close.
    ''' </summary>
    Private Sub guardar_revision()
        Dim frmRemision As frmRemision
        MensajeError.Clear()
        ' All seven client ids must be checked, because any one nonzero slot is enough to
        ' continue.
        If intcliente1RemisionRevision = 0 And intcliente2RemisionRevision = 0 And intcliente3RemisionRevision = 0 And
            intcliente4RemisionRevision = 0 And intcliente5RemisionRevision = 0 And intcliente6RemisionRevision = 0 And
            intcliente7RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente1, "Seleccione al menos un cliente!")
            Exit Sub
        End If

        ' The balance check runs only when inttipoRemision is 7 or 9; every other type goes
        ' straight to the seal checks. Slots are tested in order and the first one whose liters
        ' exceed lblSaldo is flagged.
        If inttipoRemision <> 7 And inttipoRemision <> 9 Then
        Else
            ' Example: lblSaldo1 "35.000" and txtLitros1 "40" gives 35 < 40, so the error is set
            ' on txtLitros1 and nothing is saved.
            If CDec(lblSaldo1.Text) < CDec(txtLitros1.Text) Then
                MensajeError.SetError(txtLitros1, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
            If CDec(lblSaldo2.Text) < CDec(txtLitros2.Text) Then
                MensajeError.SetError(txtLitros2, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
            If CDec(lblSaldo3.Text) < CDec(txtLitros3.Text) Then
                MensajeError.SetError(txtLitros3, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
            If CDec(lblSaldo4.Text) < CDec(txtLitros4.Text) Then
                MensajeError.SetError(txtLitros4, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
            If CDec(lblSaldo5.Text) < CDec(txtLitros5.Text) Then
                MensajeError.SetError(txtLitros5, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
            If CDec(lblSaldo6.Text) < CDec(txtLitros6.Text) Then
                MensajeError.SetError(txtLitros6, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
            If CDec(lblSaldo7.Text) < CDec(txtLitros7.Text) Then
                MensajeError.SetError(txtLitros7, "Litros a remisionar Superan el saldo calculado de la sucursal (Facturas+Remisiones)")
                Exit Sub
            End If
        End If

        ' Implicit conversion of the Object property to frmRemision; the later writes depend on
        ' formulario being that type.
        frmRemision = formulario

        ' A slot that has seals must have an address. Slots 1 to 7 are checked here.
        If txtSellos1.Text <> "" Then
            If txtEntrega1.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 1, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If
        If txtSellos2.Text <> "" Then
            If txtEntrega2.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 2, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If
        If txtSellos3.Text <> "" Then
            If txtEntrega3.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 3, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If
        If txtSellos4.Text <> "" Then
            If txtEntrega4.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 4, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If
        If txtSellos5.Text <> "" Then
            If txtEntrega5.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 5, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If
        If txtSellos6.Text <> "" Then
            If txtEntrega6.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 6, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If
        If txtSellos7.Text <> "" Then
            If txtEntrega7.Text = "" Then
                MsgBox("Seleccione una dirección en el campo 7, dando doble click sobre el campo!")
                Exit Sub
            End If
        End If

        ' The note and the shared address and seal values are written only after the seal checks
        ' above have passed.
        frmRemision.txtLitros.Text = lblSumaLitros.Text
        frmRemision.txtCliente.Text = lblCliente1.Text
        ' Builds the comma-joined client list from all seven labels, with llenar_nombres recording
        ' each assigned name in strnombreclienteN as a side effect. This replaces the value set on
        ' the previous line.
        frmRemision.txtCliente.Text = llenar_nombres(lblCliente1, 1) & llenar_nombres(lblCliente2, 2) & llenar_nombres(lblCliente3, 3) & llenar_nombres(lblCliente4, 4) & llenar_nombres(lblCliente5, 5) & llenar_nombres(lblCliente6, 6) & llenar_nombres(lblCliente7, 7)
        ' Saves the edited addresses and seals to the shared variables so that limpiar can restore
        ' them the next time the dialog opens.
        strDireccionEntrega1 = txtEntrega1.Text
        strDireccionEntrega2 = txtEntrega2.Text
        strDireccionEntrega3 = txtEntrega3.Text
        strDireccionEntrega4 = txtEntrega4.Text
        strDireccionEntrega5 = txtEntrega5.Text
        strDireccionEntrega6 = txtEntrega6.Text
        strDireccionEntrega7 = txtEntrega7.Text

        strSellos1 = txtSellos1.Text
        strSellos2 = txtSellos2.Text
        strSellos3 = txtSellos3.Text
        strSellos4 = txtSellos4.Text
        strSellos5 = txtSellos5.Text
        strSellos6 = txtSellos6.Text
        strSellos7 = txtSellos7.Text

        ' Closing does not reset the shared variables; they carry the saved state to the parent
        ' form and to the next opening.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the label text for an assigned slot, or "" when it reads "No asignado". Every slot
    ''' except 1 is prefixed with a comma. Example: slot 1 "A", slot 2 unassigned and slot 3 "C"
    ''' concatenate to "A,C"; if slot 1 is unassigned and slot 2 is "B", the result starts ",B".
    ''' </summary>
    Public Function llenar_nombres(caja As Label, posicion As Integer)
        Dim strnombreOrigen As String = ""

        If caja.Text <> "No asignado" Then
            strnombreOrigen = caja.Text
            If posicion <> 1 Then
                strnombreOrigen = "," + strnombreOrigen
            End If

            ' Also copies the name into the shared strnombreclienteN for this position; only
            ' positions 1–7 are stored.
            If posicion = 1 Then strnombrecliente1 = caja.Text
            If posicion = 2 Then strnombrecliente2 = caja.Text
            If posicion = 3 Then strnombrecliente3 = caja.Text
            If posicion = 4 Then strnombrecliente4 = caja.Text
            If posicion = 5 Then strnombrecliente5 = caja.Text
            If posicion = 6 Then strnombrecliente6 = caja.Text
            If posicion = 7 Then strnombrecliente7 = caja.Text
        End If

        Return strnombreOrigen
    End Function
#End Region

#Region "litros"
    ''' <summary>
    ''' A non-numeric entry is flagged and replaced with "0.00" before parsing, so the CDbl below
    ''' always receives a number. The slot value is stored and the total refreshed in either case.
    ''' </summary>
    Private Sub txtLitros1_LostFocus(sender As Object, e As EventArgs) Handles txtLitros1.LostFocus
        If IsNumeric(txtLitros1.Text) = False Then
            MensajeError.SetError(txtLitros1, "Dato incorrecto, debe ser numerico")
            txtLitros1.Text = "0.00"
            intLitrosCliente1 = 0
            txtLitros1.Select()
        End If
        intLitrosCliente1 = CDbl(txtLitros1.Text)
        suma_litros()
    End Sub

    ''' <summary>
    ''' Same logic as slot 1, applied to slot 2 and its shared liters variable; slots 3–7 below
    ''' follow the identical pattern.
    ''' </summary>
    Private Sub txtLitros2_LostFocus(sender As Object, e As EventArgs) Handles txtLitros2.LostFocus
        If IsNumeric(txtLitros2.Text) = False Then
            MensajeError.SetError(txtLitros2, "Dato incorrecto, debe ser numerico")
            txtLitros2.Text = "0.00"
            intLitrosCliente2 = 0
            txtLitros2.Select()
        End If
        intLitrosCliente2 = CDbl(txtLitros2.Text)
        suma_litros()
    End Sub

    Private Sub txtLitros3_LostFocus(sender As Object, e As EventArgs) Handles txtLitros3.LostFocus
        If IsNumeric(txtLitros3.Text) = False Then
            MensajeError.SetError(txtLitros3, "Dato incorrecto, debe ser numerico")
            txtLitros3.Text = "0.00"
            intLitrosCliente3 = 0
            txtLitros3.Select()
        End If
        intLitrosCliente3 = CDbl(txtLitros3.Text)
        suma_litros()
    End Sub

    Private Sub txtLitros4_LostFocus(sender As Object, e As EventArgs) Handles txtLitros4.LostFocus
        If IsNumeric(txtLitros4.Text) = False Then
            MensajeError.SetError(txtLitros4, "Dato incorrecto, debe ser numerico")
            txtLitros4.Text = "0.00"
            intLitrosCliente4 = 0
            txtLitros4.Select()
        End If
        intLitrosCliente4 = CDbl(txtLitros4.Text)
        suma_litros()
    End Sub

    Private Sub txtLitros5_LostFocus(sender As Object, e As EventArgs) Handles txtLitros5.LostFocus
        If IsNumeric(txtLitros5.Text) = False Then
            MensajeError.SetError(txtLitros5, "Dato incorrecto, debe ser numerico")
            txtLitros5.Text = "0.00"
            intLitrosCliente5 = 0
            txtLitros5.Select()
        End If
        intLitrosCliente5 = CDbl(txtLitros5.Text)
        suma_litros()
    End Sub
    Private Sub txtLitros6_LostFocus(sender As Object, e As EventArgs) Handles txtLitros6.LostFocus
        If IsNumeric(txtLitros6.Text) = False Then
            MensajeError.SetError(txtLitros6, "Dato incorrecto, debe ser numerico")
            txtLitros6.Text = "0.00"
            intLitrosCliente6 = 0
            txtLitros6.Select()
        End If
        intLitrosCliente6 = CDbl(txtLitros6.Text)
        suma_litros()
    End Sub
    Private Sub txtLitros7_LostFocus(sender As Object, e As EventArgs) Handles txtLitros7.LostFocus
        If IsNumeric(txtLitros7.Text) = False Then
            MensajeError.SetError(txtLitros7, "Dato incorrecto, debe ser numerico")
            txtLitros7.Text = "0.00"
            intLitrosCliente7 = 0
            txtLitros7.Select()
        End If
        intLitrosCliente7 = CDbl(txtLitros7.Text)
        suma_litros()
    End Sub

    ''' <summary>
    ''' Adds all seven liters boxes and reformats the total with two decimals, e.g. 10 + 2.5 + 0 + 0
    ''' + 0 + 0 + 0 shows "12.50". It relies on every box holding numeric text, which the LostFocus
    ''' handlers and limpiar maintain.
    ''' </summary>
    Private Sub suma_litros()
        lblSumaLitros.Text = CDbl(txtLitros1.Text) + CDbl(txtLitros2.Text) + CDbl(txtLitros3.Text) + CDbl(txtLitros4.Text) + CDbl(txtLitros5.Text) + CDbl(txtLitros6.Text) + CDbl(txtLitros7.Text)
        ' The first assignment stores the raw sum as text; reparsing it here works because the
        ' thread culture is en-US.
        lblSumaLitros.Text = FormatNumber(CDbl(lblSumaLitros.Text), 2)
    End Sub

#End Region

#Region "Direccion_entrega"
    ''' <summary>
    ''' An address can only be picked after a client is chosen for the slot. The slot number and
    ''' client id are published in posicion_cliente and intcliente before the catalog opens.
    ''' </summary>
    Private Sub txtEntrega1_Click(sender As Object, e As EventArgs) Handles txtEntrega1.Click
        If intcliente1RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente1, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 1
        intcliente = intcliente1RemisionRevision
        mostrar_frm()
        ' Runs after the modal catalog returns and reads the shared area balance and sums for slot
        ' 1. Example: saldo_area_1 1000, invoices 200, remissions 100 and precio_litro 20 give
        ' (1000 - 300) / 20 = "35.000" liters. This is the value the type 7/9 check in
        ' guardar_revision compares against.
        lblSaldo1.Text = FormatNumber(((CDec(saldo_area_1) - (suma_facturas_remision_1 + suma_remision_remision_1)) / precio_litro), 3)
        txtSellos1.Focus()
    End Sub


    ''' <summary>
    ''' Slots 2–7 repeat the slot 1 sequence with their own client id, area balance, sums and
    ''' labels.
    ''' </summary>
    Private Sub txtEntrega2_Click(sender As Object, e As EventArgs) Handles txtEntrega2.Click
        If intcliente2RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente2, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 2
        intcliente = intcliente2RemisionRevision
        mostrar_frm()
        lblSaldo2.Text = FormatNumber(((CDec(saldo_area_2) - (suma_facturas_remision_2 + suma_remision_remision_2)) / precio_litro), 3)
        txtSellos2.Focus()
    End Sub

    Private Sub txtEntrega3_Click(sender As Object, e As EventArgs) Handles txtEntrega3.Click
        If intcliente3RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente3, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 3
        intcliente = intcliente3RemisionRevision
        mostrar_frm()
        lblSaldo3.Text = FormatNumber(((CDec(saldo_area_3) - (suma_facturas_remision_3 + suma_remision_remision_3)) / precio_litro), 3)
        txtSellos3.Focus()
    End Sub

    Private Sub txtEntrega4_Click(sender As Object, e As EventArgs) Handles txtEntrega4.Click
        If intcliente4RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente4, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 4
        intcliente = intcliente4RemisionRevision
        mostrar_frm()
        lblSaldo4.Text = FormatNumber(((CDec(saldo_area_4) - (suma_facturas_remision_4 + suma_remision_remision_4)) / precio_litro), 3)
        txtSellos4.Focus()
    End Sub

    Private Sub txtEntrega5_Click(sender As Object, e As EventArgs) Handles txtEntrega5.Click
        If intcliente5RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente5, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 5
        intcliente = intcliente5RemisionRevision
        mostrar_frm()
        lblSaldo5.Text = FormatNumber(((CDec(saldo_area_5) - (suma_facturas_remision_5 + suma_remision_remision_5)) / precio_litro), 3)
        txtSellos5.Focus()
    End Sub

    Private Sub txtEntrega6_Click(sender As Object, e As EventArgs) Handles txtEntrega6.Click
        If intcliente6RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente6, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 6
        intcliente = intcliente6RemisionRevision
        mostrar_frm()
        lblSaldo6.Text = FormatNumber(((CDec(saldo_area_6) - (suma_facturas_remision_6 + suma_remision_remision_6)) / precio_litro), 3)
        txtSellos6.Focus()
    End Sub


    Private Sub txtEntrega7_Click(sender As Object, e As EventArgs) Handles txtEntrega7.Click
        If intcliente7RemisionRevision = 0 Then
            MensajeError.SetError(lblCliente7, "Seleccione un cliente")
            Exit Sub
        End If
        posicion_cliente = 7
        intcliente = intcliente7RemisionRevision
        mostrar_frm()
        lblSaldo7.Text = FormatNumber(((CDec(saldo_area_7) - (suma_facturas_remision_7 + suma_remision_remision_7)) / precio_litro), 3)
        txtSellos7.Focus()
    End Sub

    ''' <summary>
    ''' Shared by all seven address handlers. It sets the catalog's caller and a mode string chosen
    ''' by remission type, then blocks until the dialog closes, so callers can read the shared
    ''' values it leaves behind.
    ''' </summary>
    Public Sub mostrar_frm()
        frmCatalogo.formulario = Me
        ' Types 7 and 9 use the area-client mode; every other type uses the delivery-address mode.
        If inttipoRemision <> 7 And inttipoRemision <> 9 Then
            formulario_origen = "frmRemision_DireccionesEntrega"
        Else
            formulario_origen = "frmRemisionMultimple_distribuidor_ClientesArea"
        End If
        frmCatalogo.ShowDialog()
    End Sub
#End Region

End Class
