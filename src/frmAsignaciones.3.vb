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
            revision_llantas_asignadas(CInt(txtUnidad.Text), intdallavio_session, pos, Me.Controls.Find(prefijo & "Llanta" & pos, True)(0), Me.Controls.Find(prefijo & "lblLlanta" & pos, True)(0), Me.Controls.Find(prefijo & "lblProf" & pos, True)(0), Mensaje_cursor)
        Next
    End Sub
End Class
