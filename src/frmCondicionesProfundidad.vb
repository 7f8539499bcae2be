''' <summary>
''' Edits one depth condition made of a description, a start and end depth, a colour picked by radio
''' button and a status flag. The menu bar's Guardar button calls guardar_informacion, which
''' validates the fields, sends them to ws.GuardaCondicionProf and shows the returned value as a
''' message. After a successful save, limpiar resets the form for the next entry, as it also does on
''' load. F4 opens frmCatalogo modally with this form as its target, Enter moves on like Tab, and
''' Escape closes the form.
''' </summary>
Public Class frmCondicionesProfundidad
    Private Sub frmCondicionesProfundidad_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' This is set on every key press, so it already names this form before F4 opens the
        ' catalog.
        formulario_origen = "frmCondicionesProf"
        If (e.KeyCode = Keys.F4) Then
            ' The catalog receives this form before ShowDialog, which blocks here until the
            ' catalog closes.
            frmCatalogo.formulario = Me
            frmCatalogo.ShowDialog()
        End If

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub
    Private Sub frmCondicionesProfundidad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Returns the form to its new-record state: an empty ID the user cannot edit, both depths at
    ''' "0", green, and a locked active status. Because both depths start equal, saving is refused
    ''' until one is changed.
    ''' </summary>
    Private Sub limpiar()
        txtID.Enabled = False
        txtID.Text = ""

        txtProf_final.Text = "0"
        txtProf_inicial.Text = "0"



        txtDescripcion.Text = ""
        txtDescripcion.Focus()

        rdVerde.Checked = True

        chkEstatus.Checked = True
        chkEstatus.Enabled = False
    End Sub
#Region "Barra Menu"
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar_informacion()
        End If
    End Sub
#End Region
    Private Sub guardar_informacion()
        Dim Colororigen As String = ""
        ' Each colour is stored by name. If no radio button is checked, an empty string is sent.
        If rdVerde.Checked Then Colororigen = "YellowGreen"
        If rdAmarillo.Checked Then Colororigen = "Gold"
        If rdNaranja.Checked Then Colororigen = "Orange"
        If rdRojo.Checked Then Colororigen = "Tomato"

        ' An empty ID becomes 0 here, so records saved after limpiar are sent with ID 0.
        If txtID.Text = "" Then txtID.Text = "0"

        If txtDescripcion.Text = "" Then
            MensajeError.SetError(txtDescripcion, "Proporcione la descrición de Condición!")
        Else
            MensajeError.Clear()
            ' Both depths are read as numbers, then their numeric values are compared.
            Dim profInicial As Double
            Dim profFinal As Double
            If Not Double.TryParse(txtProf_inicial.Text, profInicial) Then
                MensajeError.SetError(txtProf_inicial, "Proporcione una Profundidad Inicial numérica!")
            ElseIf Not Double.TryParse(txtProf_final.Text, profFinal) Then
                MensajeError.SetError(txtProf_final, "Proporcione una Profundidad Final numérica!")
            ElseIf profFinal = profInicial Then
                MensajeError.SetError(txtProf_inicial, "La Profunidad Inicial y Final no puede ser igual")
            Else
                MensajeError.Clear()
                ' The end depth must not exceed the start depth, e.g. start 10, end 4 passes;
                ' start 4, end 10 is refused. Non-numeric text was already refused above, before
                ' anything is saved.
                If profFinal > profInicial Then
                    MensajeError.SetError(txtProf_final, "La Profundidad Final no puede ser mayor al inicial")
                Else
                    MensajeError.Clear()

                    ' The depths are parsed again from the text, which TryParse has already
                    ' accepted.
                    MessageBox.Show(ws.GuardaCondicionProf(intdallavio_session, CInt(txtID.Text), txtDescripcion.Text, CDbl(txtProf_inicial.Text), CDbl(txtProf_final.Text), Colororigen, chkEstatus.CheckState), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Call limpiar()

                End If
            End If
        End If
    End Sub
    Private Sub frmCondicionesProfundidad_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "CondiciónProf"
        BarraMenu.CerrarVisible = True

        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Transparente
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro

        ' The button name must match the "Guardar" check in BarraMenu_ClickBoton.
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette, Nothing)

        Call limpiar()
    End Sub

End Class
