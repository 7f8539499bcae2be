' Records a fuel autoconsumption through the ws service and prints it as a report. The fuel,
' vehicle and operator selections live in shared fields (intCombustible, intunidad_llanta,
' intoperador), which must be non-zero to save. The F4–F7 keys open frmCatalogo with a different
' formulario_origen value. Saving validates the fields in a fixed order, calls
' GuardaSalidaCombustible, prints the record, then clears the form.
Imports RG.Controls.ModGeneral
Imports System.Data.SqlClient
Imports RG.Reports
Imports System.Drawing.Printing
Public Class frmAutoconsumos
    ''' <summary>
    ''' Both viewer fields are replaced with new instances on every print, so these initial
    ''' instances only hold the place until the first report.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer()
    Private frmReporteVisualizador As New frmReporteMain()

    Private Sub frmAutoconsumos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        BarraMenu.QuitarBotones()
        BarraMenu.ColorFondo = Fondo.Sangre
        BarraMenu.ColorLtras = ColorLetras.Blanco
        ' The button captions added here are the exact strings matched in the ClickBoton handler,
        ' so renaming one requires changing both.
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo, Nothing)
        BarraMenu.AgregarBoton("Imprimir", My.Resources.imprimir, Nothing)
        BarraMenu.Titulo = "AutoConsumos"
        BarraMenu.CerrarVisible = True
        Me.limpiar()


    End Sub

    ''' <summary>
    ''' Resets the form to a new, unsaved record: an ID of "0" is what guardar_informacion treats as
    ''' an insert and what imprimir refuses to print, and the zeroed selection fields make saving
    ''' fail until they are set again.
    ''' </summary>
    Sub limpiar()
        MensajeError.Clear()
        txtID.Text = "0"
        txtLitros.Text = ""
        txtKilometraje.Text = ""
        txtGasolina.Text = ""
        txtOperador.Text = ""
        txtVehiculo.Text = ""
        txtConsecutivo.Text = ""
        intunidad_llanta = 0
        intCombustible = 0
        intoperador = 0
        dtFecha.Value = Now
        txtKilometraje.Focus()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As [String]) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
        If Nombre = "Nuevo" Then
            limpiar()
        End If
        If Nombre = "Imprimir" Then

            imprimir(txtID.Text)
        End If
    End Sub

    Private Sub frmAutoconsumos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The form is handed to the catalog before any key is checked, and formulario_origen marks
        ' which lookup is wanted; F4 through F7 each open the same dialog modally with a different
        ' origin.
        frmCatalogo.formulario = Me
        If e.KeyCode = Keys.F4 Then
            formulario_origen = "frmAutoConsumos_Salidas"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F5 Then
            formulario_origen = "frmAutoConsumos_Vehiculo"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.F6 Then
            formulario_origen = "frmAutoConsumos_Combustible"
            frmCatalogo.ShowDialog()

        End If
        If e.KeyCode = Keys.F7 Then
            formulario_origen = "frmAutoConsumos_Operador"
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control, as Tab would.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub
    Sub guardar_informacion()
        Dim resultado As String = ""
        MensajeError.Clear()
        ' A blank or non-numeric ID is coerced to "0", so the record is saved as a new one.
        If txtID.Text = "" Or Not IsNumeric(txtID.Text) Then
            txtID.Text = "0"
        End If

        ' Checks run in a fixed order and stop at the first failure, so only one field is flagged
        ' at a time.
        If intunidad_llanta = 0 Then
            MensajeError.SetError(txtVehiculo, "Favor de proporcionar el vehiculo")
            Exit Sub
        End If


        If txtKilometraje.Text = "" Or Not IsNumeric(txtKilometraje.Text) Then
            MensajeError.SetError(txtKilometraje, "Favor de proporcionar el Kilometraje")
            txtKilometraje.Focus()
            Exit Sub
        End If
        If intCombustible = 0 Then

            MensajeError.SetError(txtGasolina, "Favor de proporcionar el tipo de combustible")
            Exit Sub
        End If
        If intoperador = 0 Then
            MensajeError.SetError(txtOperador, "Favor de proporcionar el operador")
            Exit Sub
        End If

        ' The limit check uses CInt, which rounds, while the value sent uses CDbl; for example
        ' "99999.4" rounds to 99999 and passes, and 99999.4 is what gets saved.
        If txtLitros.Text = "" OrElse Not IsNumeric(txtLitros.Text) OrElse CInt(txtLitros.Text) > 99999 Then
            MensajeError.SetError(txtLitros, "Favor de proporcionar los Litros del Autoconsumo (Tampoco puede ser mayor a 99,999)")
            txtLitros.Focus()
            Exit Sub
        End If
        If txtConsecutivo.Text = "" Or Not IsNumeric(txtConsecutivo.Text) Then
            MensajeError.SetError(txtConsecutivo, "Favor de proporcionar el Consecutivo del dispensario")
            txtConsecutivo.Focus()
            Exit Sub
        End If
        ' The consecutivo is sent in two argument positions and dtFecha in two; the returned
        ' string becomes the record ID only when inserting.
        resultado = ws.GuardaSalidaCombustible(CInt(txtID.Text), intdallavio_session, 0, intoperador, 0, intunidad_llanta, 1, CDbl(txtLitros.Text), "", "", Me.dtFecha.Value, CInt(txtConsecutivo.Text), CInt(txtConsecutivo.Text), CDbl(txtKilometraje.Text), 3, 1, usuario_session, maquina_session, intCombustible, 5, 0, Me.dtFecha.Value, 0, "", "", 0, precioprod, ieps, 0, 0)
        ' txtID still holds "0" here for a new record, which selects the insert message and
        ' replaces the ID with the service result.
        If txtID.Text = "0" Then
            MessageBox.Show("AUTOCONSUMO REGISTRADO", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtID.Text = resultado
        Else
            MessageBox.Show("AUTOCONSUMO ACTUALIZADO", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Printing must come before limpiar, which resets the ID to "0" and clears the text fields
        ' the report reads.
        imprimir(txtID.Text)
        Me.limpiar()

    End Sub
    Private Sub imprimir(ByVal valor As String)

        ' Rejects an unsaved record; after a save, limpiar has already reset the ID, so a later
        ' Imprimir click shows this message until an ID is present again.
        If txtID.Text = "0" Then
            MsgBox("Numero de Autoconsumo Incorrecto!")
            Exit Sub
        End If
        If txtID.Text = "" Then
            MsgBox("Numero de Autoconsumo Incorrecto!")
            Exit Sub
        End If

        ' The argument is overwritten with the text box value, so the printed record is always the
        ' one in txtID.
        valor = Me.txtID.Text
        Dim dt As New DataTable()

        Dim configImpresora As New PrinterSettings()
        Dim impresora As [String] = configImpresora.PrinterName
        Dim rg_papel As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        ' The selected date is passed as both ends of the range, and the litres, fuel, vehicle and
        ' operator captions come straight from the text boxes.
        dt = Functions.reporte_autoconsumo_impresion(CInt(valor), dtFecha.Value, dtFecha.Value, "", dallavio_session, txtLitros.Text, txtGasolina.Text, txtVehiculo.Text, "00", txtOperador.Text, telefonoDallavio, "")
        ' New viewer and parent forms are created on each call, so every print starts from a fresh
        ' report window.
        frmReporte = New RG.Reports.frmViewer()
        frmReporteVisualizador = New frmReporteMain()

        frmReporte.TopMost = True
        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteAutoconsumo.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Devuelto
            .FormularioPadre = frmReporteVisualizador
            .Datos = dt
            .Iniciar(Nothing)
        End With
        MensajeError.Clear()

    End Sub


End Class
