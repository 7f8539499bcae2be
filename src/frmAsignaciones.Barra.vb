' Shows the tire layout of one vehicle unit and drives two modal dialogs from its menu bar. On
' load the bar offers only Buscar, and Limpiar hides every layout panel and blanks its labels.
' Buscar opens frmCatalogo with this form as its owner. If intTipo_vehiculo is nonzero afterwards,
' revision_llantas_unidad fills the layout and the bar gains a KM Unidad button. KM Unidad copies
' the displayed unit values into shared fields, opens frmLecturaKMUnidad, then writes km back to
' the label and refreshes; closing the form resets intTipo_vehiculo to 0.
Partial Public Class frmAsignaciones
    Inherits System.Windows.Forms.Form

#Region "Formulario y Controles"

#End Region

#Region "Creados"
 
#End Region

    Private Sub frmAsignarLlantas_U1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the type on close means the nonzero check after a later Buscar depends only on
        ' what is set during that search, not on this session's unit.
        intTipo_vehiculo = 0
    End Sub

    Private Sub frmAsignarLlantas_U1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Only Buscar is offered at this point; KM Unidad is added after a successful search,
        ' because it reads labels that only a search fills.
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Asignaciones"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Rojo
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Buscar", My.Resources.zoom, Nothing)
        Me.Name = "frmAsignaciones"
        ' Limpiar runs last so the form opens with all layout panels hidden and the shared unit
        ' values zeroed.
        Limpiar()

    End Sub

#Region "Menu"
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As System.String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Buscar"
                ' The catalog is told which form opened it, both as a name string and as a
                ' reference, before it is shown; ShowDialog blocks until it closes, so the check
                ' below sees whatever it left behind.
                formulario_origen = "frmAsignarLlantas_U1"
                frmCatalogo.formulario = Me
                frmCatalogo.ShowDialog()

                ' Only a nonzero intTipo_vehiculo after the dialog closes loads the layout and
                ' extends the bar; with 0 the form and bar stay exactly as they were.
                If intTipo_vehiculo <> 0 Then
                    revision_llantas_unidad(intTipo_vehiculo)

                    ' The bar is rebuilt from empty rather than appended to, so searching twice in
                    ' a row still leaves exactly two buttons, Buscar and KM Unidad.
                    BarraMenu.QuitarBotones()
                    BarraMenu.Titulo = "Asignaciones"
                    BarraMenu.CerrarVisible = True
                    BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Rojo
                    BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
                    BarraMenu.AgregarBoton("Buscar", My.Resources.zoom, Nothing)
                    BarraMenu.AgregarBoton("KM Unidad", My.Resources.proceso, Nothing)
                End If

            Case "KM Unidad"
                ' The displayed values are copied into shared fields before the modal dialog
                ' opens. CDbl and CInt throw InvalidCastException on non-numeric or empty text, so
                ' this branch relies on a prior search having filled lblKilometraje, lblNoLlantas
                ' and txtUnidad.
                unidad = lblUnidad.Text
                economico = lblEconomico.Text
                km = CDbl(lblKilometraje.Text)
                no_llantas = CInt(lblNoLlantas.Text)
                idvehiculo = CInt(txtUnidad.Text)
                frmLecturaKMUnidad.ShowDialog()
                ' km is read back once the dialog closes; for example, if km went from 1500 to
                ' 1620 meanwhile, the label shows 1620 and the layout is redrawn for the same
                ' vehicle type.
                lblKilometraje.Text = CStr(km)
                revision_llantas_unidad(CStr(intTipo_vehiculo))
        End Select
    End Sub
#End Region

#Region "Metodos"
    ''' <summary>
    ''' Resets the shared unit values and returns all five layout panels to disabled, hidden and
    ''' blank: Torton with 10 positions, Tanque 8, Rabon 6, Sencillo 18 and Patona 22. no_llantas
    ''' and intTipo_vehiculo are left unchanged here.
    ''' </summary>
    Private Sub Limpiar()
        unidad = ""
        economico = ""
        km = 0
        idvehiculo = 0

        'Torton
        Unidad_Torton.Enabled = False
        ' Each panel is disabled as well as hidden, so none accepts input until it is turned back
        ' on.
        Unidad_Torton.Visible = False

        ' Each Llanta label pairs with the Prof label of the same number, and both sets are
        ' blanked so no values from a previous unit remain visible.
        TortonlblLlanta1.Text = ""
        TortonlblLlanta2.Text = ""
        TortonlblLlanta3.Text = ""
        TortonlblLlanta4.Text = ""
        TortonlblLlanta5.Text = ""
        TortonlblLlanta6.Text = ""
        TortonlblLlanta7.Text = ""
        TortonlblLlanta8.Text = ""
        TortonlblLlanta9.Text = ""
        TortonlblLlanta10.Text = ""

        TortonlblProf1.Text = ""
        TortonlblProf2.Text = ""
        TortonlblProf3.Text = ""
        TortonlblProf4.Text = ""
        TortonlblProf5.Text = ""
        TortonlblProf6.Text = ""
        TortonlblProf7.Text = ""
        TortonlblProf8.Text = ""
        TortonlblProf9.Text = ""
        TortonlblProf10.Text = ""

        'Tanque
        Unidad_Tanque.Enabled = False
        Unidad_Tanque.Visible = False

        TanquelblLlanta1.Text = ""
        TanquelblLlanta2.Text = ""
        TanquelblLlanta3.Text = ""
        TanquelblLlanta4.Text = ""
        TanquelblLlanta5.Text = ""
        TanquelblLlanta6.Text = ""
        TanquelblLlanta7.Text = ""
        TanquelblLlanta8.Text = ""

        TanquelblProf1.Text = ""
        TanquelblProf2.Text = ""
        TanquelblProf3.Text = ""
        TanquelblProf4.Text = ""
        TanquelblProf5.Text = ""
        TanquelblProf6.Text = ""
        TanquelblProf7.Text = ""
        TanquelblProf8.Text = ""

        'Rabon
        Unidad_Rabon.Enabled = False
        Unidad_Rabon.Visible = False

        RabonlblLlanta1.Text = ""
        RabonlblLlanta2.Text = ""
        RabonlblLlanta3.Text = ""
        RabonlblLlanta4.Text = ""
        RabonlblLlanta5.Text = ""
        RabonlblLlanta6.Text = ""

        RabonlblProf1.Text = ""
        RabonlblProf2.Text = ""
        RabonlblProf3.Text = ""
        RabonlblProf4.Text = ""
        RabonlblProf5.Text = ""
        RabonlblProf6.Text = ""

        'Sencillo
        Unidad_Sencillo.Enabled = False
        Unidad_Sencillo.Visible = False

        SencillolblLlanta1.Text = ""
        SencillolblLlanta2.Text = ""
        SencillolblLlanta3.Text = ""
        SencillolblLlanta4.Text = ""
        SencillolblLlanta5.Text = ""
        SencillolblLlanta6.Text = ""
        SencillolblLlanta7.Text = ""
        SencillolblLlanta8.Text = ""
        SencillolblLlanta9.Text = ""
        SencillolblLlanta10.Text = ""
        SencillolblLlanta11.Text = ""
        SencillolblLlanta12.Text = ""
        SencillolblLlanta13.Text = ""
        SencillolblLlanta14.Text = ""
        SencillolblLlanta15.Text = ""
        SencillolblLlanta16.Text = ""
        SencillolblLlanta17.Text = ""
        SencillolblLlanta18.Text = ""

        SencillolblProf1.Text = ""
        SencillolblProf2.Text = ""
        SencillolblProf3.Text = ""
        SencillolblProf4.Text = ""
        SencillolblProf5.Text = ""
        SencillolblProf6.Text = ""
        SencillolblProf7.Text = ""
        SencillolblProf8.Text = ""
        SencillolblProf9.Text = ""
        SencillolblProf10.Text = ""
        SencillolblProf11.Text = ""
        SencillolblProf12.Text = ""
        SencillolblProf13.Text = ""
        SencillolblProf14.Text = ""
        SencillolblProf15.Text = ""
        SencillolblProf16.Text = ""
        SencillolblProf17.Text = ""
        SencillolblProf18.Text = ""

        'Patona
        Unidad_Patona.Enabled = False
        Unidad_Patona.Visible = False

        PatonalblLlanta1.Text = ""
        PatonalblLlanta2.Text = ""
        PatonalblLlanta3.Text = ""
        PatonalblLlanta4.Text = ""
        PatonalblLlanta5.Text = ""
        PatonalblLlanta6.Text = ""
        PatonalblLlanta7.Text = ""
        PatonalblLlanta8.Text = ""
        PatonalblLlanta9.Text = ""
        PatonalblLlanta10.Text = ""
        PatonalblLlanta11.Text = ""
        PatonalblLlanta12.Text = ""
        PatonalblLlanta13.Text = ""
        PatonalblLlanta14.Text = ""
        PatonalblLlanta15.Text = ""
        PatonalblLlanta16.Text = ""
        PatonalblLlanta17.Text = ""
        PatonalblLlanta18.Text = ""
        PatonalblLlanta19.Text = ""
        PatonalblLlanta20.Text = ""
        PatonalblLlanta21.Text = ""
        PatonalblLlanta22.Text = ""

        PatonalblProf1.Text = ""
        PatonalblProf2.Text = ""
        PatonalblProf3.Text = ""
        PatonalblProf4.Text = ""
        PatonalblProf5.Text = ""
        PatonalblProf6.Text = ""
        PatonalblProf7.Text = ""
        PatonalblProf8.Text = ""
        PatonalblProf9.Text = ""
        PatonalblProf10.Text = ""
        PatonalblProf11.Text = ""
        PatonalblProf12.Text = ""
        PatonalblProf13.Text = ""
        PatonalblProf14.Text = ""
        PatonalblProf15.Text = ""
        PatonalblProf16.Text = ""
        PatonalblProf17.Text = ""
        PatonalblProf18.Text = ""
        PatonalblProf19.Text = ""
        PatonalblProf20.Text = ""
        PatonalblProf21.Text = ""
        PatonalblProf22.Text = ""

    End Sub

#End Region

End Class
