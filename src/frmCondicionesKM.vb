''' <summary>
''' Captures a kilometre-range condition: a description, initial and final km, a colour and an
''' active flag. The Guardar button on the menu bar routes to guardar_informacion. That method
''' validates the inputs, maps the checked radio button to a colour name, sends everything to
''' ws.GuardaCondicionKM, shows the reply and resets the form through limpiar. Load builds the menu
''' bar and applies the same defaults. F4 opens the catalog dialog with this form as its reference,
''' Enter advances focus and Escape closes.
''' </summary>
Public Class frmCondicionesKM
    Private Sub frmCondicionesKM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Set on every key press, before any key is tested.
        formulario_origen = "frmCondicionesKM"
        If e.KeyCode = Keys.F4 Then
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Simulating Tab moves focus to the next control.
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        End If
    End Sub

    Private Sub frmCondicionesKM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub

    Private Sub guardar_informacion()
        ' If several radios were checked, the last one tested wins; with none checked the colour
        ' is sent as an empty string.
        Dim color As String = ""
        If rdVerde.Checked Then
            color = "YellowGreen"
        End If
        If rdAmarillo.Checked Then
            color = "Gold"
        End If
        If rdNaranja.Checked Then
            color = "Orange"
        End If
        If rdRojo.Checked Then
            color = "Tomato"
        End If
        ' An empty ID is sent as "0", which is what limpiar leaves after each reset.
        If txtID.Text = "" Then
            txtID.Text = "0"
        End If
        If txtDescripcion.Text = "" Then
            MensajeError.SetError(txtDescripcion, "Proporcione la descrición de Condición!")
            Exit Sub
        Else
            MensajeError.Clear()
        End If
        Dim kmInicial As Double
        Dim kmFinal As Double
        ' Input that does not parse, such as "" or "abc", stops the save and marks the box.
        If Not Double.TryParse(txtKMInicial.Text, kmInicial) Then
            MensajeError.SetError(txtKMInicial, "Proporcione un Km Inicial válido")
            Exit Sub
        End If
        If Not Double.TryParse(txtKMFinal.Text, kmFinal) Then
            MensajeError.SetError(txtKMFinal, "Proporcione un Km Final válido")
            Exit Sub
        End If
        ' Compared as numbers; each Clear removes every error shown, so only the latest failing
        ' check stays marked.
        If kmFinal = kmInicial Then
            MensajeError.SetError(txtKMInicial, "El Km Inicial y Final no puede ser igual")
            Exit Sub
        Else
            MensajeError.Clear()
        End If
        ' With initial 10 and final 5, the equality check passes and clears, then this check marks
        ' txtKMFinal.
        If kmFinal < kmInicial Then
            MensajeError.SetError(txtKMFinal, "El Km Final no puede ser menor al inicial")
            Exit Sub
        Else
            MensajeError.Clear()
        End If
        ' The km values go to the service as their raw text, not as the parsed numbers.
        MessageBox.Show(ws.GuardaCondicionKM(intdallavio_session, txtID.Text, txtDescripcion.Text, txtKMInicial.Text, txtKMFinal.Text, color, chkEstatus.CheckState), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ' Runs once the message box is closed, whatever the service replied.
        limpiar()
    End Sub


    Private Sub frmCondicionesKM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "CondiciónKM"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Rojo
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)
        limpiar()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both km boxes default to "0", so saving without changing one fails the equality check.
    ''' </summary>
    Private Sub limpiar()
        txtID.Enabled = False
        txtID.Text = ""
        txtKMFinal.Text = "0"
        txtKMInicial.Text = "0"
        txtDescripcion.Text = ""
        txtDescripcion.Focus()
        rdVerde.Checked = True
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
    End Sub


End Class
