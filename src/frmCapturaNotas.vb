''' <summary>
''' Captures the notes for a remission, each with a folio, a number of litres and a well. F4 opens
''' frmCatalogo to choose the remission, which loads its notes into the grid. F5 opens the same
''' catalogue for the well. Saving checks the input, sends the note to the ws service and reloads
''' the grid. The toolbar switches between note mode (Guardar, Nuevo, X Cliente) and client mode
''' (Facturar, X Notas), which locks the note fields. Module-level variables such as intremision,
''' intPozo, intpistoleo and sumatoria_notas carry the state between this form, the catalogue and
''' catalogo_pistoleos.
''' </summary>
Public Class frmCapturaNotas
    ''' <summary>
    ''' Index of the grid row last clicked; it is only used to read that row's cells.
    ''' </summary>
    Dim fila As Integer = 0

    Private Sub frmCapturaNotas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Pistoleo x R"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Blanco
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo)
        Me.Name = "frmCapturaNotas"
        Call limpiar()
    End Sub

    ''' <summary>
    ''' Resets every shared ID to 0, so guardar_informacion rejects saves until a remission and well
    ''' are chosen again. The toolbar goes back to Guardar and Nuevo without X Cliente, since no
    ''' remission is loaded.
    ''' </summary>
    Private Sub limpiar()
        txtIDRemision.Text = ""
        txtIDPozo.Text = ""
        txtOperador.Text = ""
        txtLitrosRemision.Text = ""
        txtUnidad.Text = ""
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        intcliente = 0
        dgResultados.DataSource = Nothing
        txtFolio.Focus()
        sumatoria_notas = 0
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
        intcliente = 0
        intPozo = 0
        intremision = 0
        intoperador = 0
        intunidad = 0
        intpistoleo = 0
        txtFolio.Enabled = True
        txtLitros.Enabled = True
        dtFecha.Enabled = True
        BarraMenu.QuitarBotones()
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo)
        dgResultados.Enabled = True
        MensajeError.Clear()
    End Sub


    Private Sub frmCapturaNotas_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub frmCapturaNotas_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Set before any dialog opens so the catalogue knows which form it serves.
        frmCatalogo.formulario = Me

        If e.KeyCode = Keys.F4 Then
            If txtFolio.Enabled = True Then
                ' formulario_origen tells the catalogue which list to show; the same dialog is
                ' used for remissions and wells.
                formulario_origen = "frmCapturaNotas_Remision"
                frmCatalogo.ShowDialog()
                ' The grid and toolbar only change when intremision is nonzero after the dialog
                ' closes.
                If intremision <> 0 Then
                    MensajeError.Clear()
                    catalogo_pistoleos(dgResultados, intdallavio_session, intremision, "Detalle")
                    txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)

                    BarraMenu.QuitarBotones()
                    BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
                    BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo)
                    BarraMenu.AgregarBoton("X Cliente", My.Resources.check1)
                    dgResultados.Enabled = True
                End If
            End If

        End If

        If e.KeyCode = Keys.F5 Then
            If txtFolio.Enabled = True Then
                formulario_origen = "frmCapturaNotas_Pozo"
                frmCatalogo.ShowDialog()
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control, the same as Tab.
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the button text, so each name here must match the text given to AgregarBoton
    ''' exactly.
    ''' </summary>
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            Call MensajeError.Clear()
            Call guardar_informacion()
        End If
        If Nombre = "Nuevo" Then
            Call MensajeError.Clear()
            Call limpiar()
        End If
        If Nombre = "Facturar" Then
            Call MensajeError.Clear()
            Call facturar()
        End If
        If Nombre = "X Cliente" Then
            Call MensajeError.Clear()
            Call x_cliente()
        End If
        If Nombre = "X Notas" Then
            Call MensajeError.Clear()
            Call x_notas()
        End If
    End Sub

    Private Sub dgResultados_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        If txtFolio.Enabled = True Then
            ' Loading a row sets intpistoleo to its ID. The next save then edits that note instead
            ' of adding one, and skips the remission-total check. This only happens in note mode,
            ' while txtFolio is enabled.
            fila = dgResultados.CurrentCell.RowIndex
            intPozo = dgResultados.Rows(fila).Cells("INTPOZO").Value.ToString
            intpistoleo = dgResultados.Rows(fila).Cells("ID").Value.ToString
            txtFolio.Text = dgResultados.Rows(fila).Cells("FOLIO").Value.ToString
            txtIDPozo.Text = dgResultados.Rows(fila).Cells("POZO").Value.ToString
            txtLitros.Text = dgResultados.Rows(fila).Cells("LITROS").Value.ToString
            chkEstatus.Enabled = True
        End If
    End Sub

    Private Sub facturar()
        ' A difference only produces a message; invoicing goes on regardless. For example,
        ' remission 1000 and sum 950 shows "Existe una diferencia de 50".
        If txtLitrosRemision.Text <> sumatoria_notas Then
            Dim result = MessageBox.Show("Existe una diferencia de " & txtLitrosRemision.Text - sumatoria_notas, "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

        ' Only rows with intoperador 1 and Facturar 1 are invoiced, one service call per row with
        ' that row's client; each returned result is shown.
        For Each renglon As DataGridViewRow In dgResultados.Rows
            If renglon.Cells("intoperador").Value = 1 Then
                If renglon.Cells("Facturar").Value = 1 Then
                    Dim folio = ws.FacturacionXRemision_Pistoleo(intdallavio_session, intremision, renglon.Cells("INTCLIENTE").Value.ToString, usuario_session, maquina_session)
                    Dim result = MessageBox.Show(folio, "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End If

        Next
        ' Reloads the client view so the grid reflects the rows just invoiced.
        x_cliente()

    End Sub

    ''' <summary>
    ''' Reloads the grid grouped by client, locks the note fields and clears intpistoleo so no note
    ''' stays selected for editing.
    ''' </summary>
    Private Sub x_cliente()

        dgResultados.Enabled = True
        catalogo_pistoleos(dgResultados, intdallavio_session, intremision, "Cliente")
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)

        txtFolio.Enabled = False
        dtFecha.Enabled = False
        txtLitros.Enabled = False
        chkEstatus.Enabled = False
        txtFolio.Text = ""
        txtLitros.Text = ""
        intpistoleo = 0
        BarraMenu.QuitarBotones()
        BarraMenu.AgregarBoton("Facturar", My.Resources.revision)
        BarraMenu.AgregarBoton("X Notas", My.Resources.check1)

        For Each renglon As DataGridViewRow In dgResultados.Rows

            ' Rows with intoperador 5 are greyed and locked with Facturar set to 2, which keeps
            ' facturar from invoicing them.
            If renglon.Cells("intoperador").Value = 5 Then
                renglon.Cells("Facturar").ReadOnly = True
                renglon.Cells("Facturar").Value = 2
                renglon.DefaultCellStyle.BackColor = Color.Gainsboro
            Else
                renglon.Cells("Facturar").ReadOnly = False
            End If

        Next

        txtSumatoria.Focus()

    End Sub

    ''' <summary>
    ''' Returns to note mode, reloading the notes and sum and restoring the editing toolbar with X
    ''' Cliente.
    ''' </summary>
    Private Sub x_notas()
        catalogo_pistoleos(dgResultados, intdallavio_session, intremision, "Detalle")
        txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)

        txtFolio.Enabled = True
        dtFecha.Enabled = True
        txtLitros.Enabled = True
        chkEstatus.Checked = True
        chkEstatus.Enabled = False
        BarraMenu.QuitarBotones()
        BarraMenu.AgregarBoton("Guardar", My.Resources.diskette)
        BarraMenu.AgregarBoton("Nuevo", My.Resources.nuevo)
        BarraMenu.AgregarBoton("X Cliente", My.Resources.check1)

        dgResultados.Enabled = True
        txtFolio.Focus()
    End Sub

    Private Sub guardar_informacion()
        MensajeError.Clear()
        ' Checks run in order; the first failure marks its control and nothing is saved.
        If intremision = 0 Then
            MensajeError.SetError(txtIDRemision, "Favor de indicar la remisión")
        ElseIf intPozo = 0 Then
            MensajeError.SetError(txtIDPozo, "Favor de indicar el pozo")
        ElseIf txtFolio.Text = "" Or Not IsNumeric(txtFolio.Text) Then
            MensajeError.SetError(txtFolio, "Favor de indicar folio del pistoleo")
        ElseIf txtLitros.Text = "" Or Not IsNumeric(txtLitros.Text) Then
            MensajeError.SetError(txtLitros, "Favor de indicar los litros del psitoleo")
        Else

            ' The total is checked only for new notes. For example, sum 900 plus 150 litres
            ' against a remission of 1000 gives 1050 > 1000, so the save is blocked.
            If intpistoleo = 0 Then
                If sumatoria_notas + txtLitros.Text > txtLitrosRemision.Text Then
                    MessageBox.Show("Las notas capturadas superan el total de la remision!", "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
                End If
            End If

            ' The service's reply is shown as the message; the form does not inspect it for
            ' success.
            Dim result = MessageBox.Show(ws.GuardaPistoleo(intdallavio_session, intpistoleo, intremision, intPozo, intunidad, intoperador, txtFolio.Text, txtLitros.Text, dtFecha.Value, chkEstatus.CheckState, usuario_session, maquina_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Clearing intpistoleo makes the next save a new note.
            intpistoleo = 0
            txtFolio.Text = ""
            txtLitros.Text = ""
            chkEstatus.Checked = True
            chkEstatus.Enabled = False
            txtFolio.Focus()
            ' Reloading refreshes the grid and the running sum shown below it.
            catalogo_pistoleos(dgResultados, intdallavio_session, intremision, "Detalle")
            txtSumatoria.Text = FormatNumber(sumatoria_notas, 2)
            dgResultados.Enabled = True
        End If
    End Sub
End Class
