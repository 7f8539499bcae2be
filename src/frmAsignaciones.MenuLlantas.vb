Partial Public Class frmAsignaciones

    ''' <summary>
    ''' Shows the layout panel of the picked vehicle and fills each tyre position. The type ids are
    ''' catalog data, so the layout is told apart by the vehicle's number of tyres (lblNoLlantas):
    ''' Rabon 6, Tanque 8, Torton 10, Sencillo 18, Patona 22.
    ''' </summary>
    Private Sub revision_llantas_unidad(ByVal tipo As Integer)
        Dim llantas As Integer = CInt(lblNoLlantas.Text)
        Dim layout As Panel = Nothing
        Limpiar()
        Select Case llantas
            Case 6 : layout = Unidad_Rabon
            Case 8 : layout = Unidad_Tanque
            Case 10 : layout = Unidad_Torton
            Case 18 : layout = Unidad_Sencillo
            Case 22 : layout = Unidad_Patona
            Case Else : Exit Sub
        End Select
        Dim prefijo As String = layout.Name.Replace("Unidad_", "")
        layout.Visible = True
        layout.Enabled = True
        For pos = 1 To llantas
            Dim panel As Control = Me.Controls.Find(prefijo & "Llanta" & pos, True)(0)
            panel.ContextMenuStrip = Menu_llantas
            RemoveHandler panel.MouseDown, AddressOf Llanta_MouseDown
            AddHandler panel.MouseDown, AddressOf Llanta_MouseDown
            revision_llantas_asignadas(CInt(txtUnidad.Text), intdallavio_session, pos, Me.Controls.Find(prefijo & "Llanta" & pos, True)(0), Me.Controls.Find(prefijo & "lblLlanta" & pos, True)(0), Me.Controls.Find(prefijo & "lblProf" & pos, True)(0), Mensaje_cursor)
        Next
    End Sub

    ''' <summary>The tyre panel the context menu was opened on (kept at opening: the menu forgets it once closed).</summary>
    Dim panel_menu As Control

    Private Sub Menu_llantas_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Menu_llantas.Opening
        If Menu_llantas.SourceControl IsNot Nothing Then panel_menu = Menu_llantas.SourceControl
    End Sub

    ''' <summary>Mono leaves SourceControl empty; there the panel pressed last stands for it.</summary>
    Private Sub Llanta_MouseDown(sender As Object, e As MouseEventArgs)
        panel_menu = sender
    End Sub

    ''' <summary>Position of that panel: TortonLlanta7 gives 7.</summary>
    Private Function posicion_menu() As Integer
        Return CInt(System.Text.RegularExpressions.Regex.Match(panel_menu.Name, "\d+$").Value)
    End Function

    ''' <summary>Fills the vehicle, position, tyre, km and depth boxes that frmLecturaKM and frmDesechoLlantas read.</summary>
    Private Sub llenar_llanta(ByVal forma As Form, ByVal pos As Integer)
        Dim nombre As String = panel_menu.Name
        Dim prefijo As String = nombre.Substring(0, nombre.IndexOf("Llanta"))
        Dim etiqueta As Control = Me.Controls.Find(prefijo & "lblLlanta" & pos, True)(0)
        Dim caja = Function(n As String) forma.Controls.Find(n, True)(0)
        caja("txtIDVehiculo").Text = txtUnidad.Text
        caja("txtVehiculo").Text = lblEconomico.Text
        caja("txtIDPosicion").Text = CStr(pos)
        caja("txtIDLlanta").Text = CStr(idllantas(pos))
        caja("txtLlanta").Text = Mid(Mensaje_cursor.GetToolTip(etiqueta), InStr(Mensaje_cursor.GetToolTip(etiqueta), ",") + 1)
        caja("txtKM").Text = etiqueta.Text
        caja("txtProfundidad").Text = Mensaje_cursor.GetToolTip(Me.Controls.Find(prefijo & "lblProf" & pos, True)(0))
    End Sub

    Private Sub LecturaKM_Click(sender As Object, e As EventArgs) Handles LecturaKM.Click
        llenar_llanta(frmLecturaKM, posicion_menu())
        frmLecturaKM.ShowDialog()
        revision_llantas_unidad(intTipo_vehiculo)
    End Sub

    Private Sub Desecho_Click(sender As Object, e As EventArgs) Handles Desecho.Click
        llenar_llanta(frmDesechoLlantas, posicion_menu())
        frmDesechoLlantas.ShowDialog()
        revision_llantas_unidad(intTipo_vehiculo)
    End Sub

    Private Sub Desmontar_Click(sender As Object, e As EventArgs) Handles Desmontar.Click
        Dim pos As Integer = posicion_menu()
        MessageBox.Show(ws.GuardaDesmontajeLlanta(CInt(txtUnidad.Text), pos, idllantas(pos), intdallavio_session, maquina_session, usuario_session), "MENSAJE DE SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        revision_llantas_unidad(intTipo_vehiculo)
    End Sub

    Private Sub Asignar_Click(sender As Object, e As EventArgs) Handles Asignar.Click
        frmAsignarLlanta.txtIDVehiculo.Text = txtUnidad.Text
        frmAsignarLlanta.txtIDPosicion.Text = CStr(posicion_menu())
        frmAsignarLlanta.ShowDialog()
        revision_llantas_unidad(intTipo_vehiculo)
    End Sub
End Class
