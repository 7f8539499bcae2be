''' <summary>
''' Shows a month calendar of vehicle units with a results grid for the day picked, filtered by one
''' unit (idvehiculo) and one unit type (intTipo_vehiculo), where 0 means no filter. Loading the
''' form, the F4/F5 pickers, the month buttons and the two reset labels change those filters or the
''' calendar's month, clear the grid, then call actualiza_dias to repaint each day cell. Picking a
''' date fires Cambio_Fecha, which fills the grid with rastreo_unidades using the same filters plus
''' the status checkbox.
''' </summary>
Public Class frmCatalogo_Unidades
    Dim num_dias As Integer

    Private Sub frmCatalogo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Runs on every key press, so frmCatalogo already holds this form when F4 or F5 opens it.
        frmCatalogo.formulario = Me
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.F4 Then
            ' formulario_origen tells frmCatalogo which list to show; the repaint runs whenever
            ' idvehiculo is nonzero after the dialog, including a value set earlier.
            formulario_origen = "frmCatalogo_Unidades_Unidad"
            frmCatalogo.ShowDialog()
            If idvehiculo <> 0 Then
                dgResultados.DataSource = Nothing
                actualiza_dias()
            End If

        End If
        If e.KeyCode = Keys.F5 Then
            formulario_origen = "frmCatalogo_Unidades_TipoUnidad"
            frmCatalogo.ShowDialog()
            If intTipo_vehiculo <> 0 Then
                dgResultados.DataSource = Nothing
                actualiza_dias()
            End If
        End If
    End Sub
    Private Sub frmCalendario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the culture before any CDate conversion on this thread, so dates parse and format
        ' as es-MX.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
        chkEstatus.Checked = True
        txtTipoDescripcion.Enabled = False
        txtVID.Enabled = False

        ' Both filters start at 0 so the first paint covers all units and types.
        intTipo_vehiculo = 0
        idvehiculo = 0

        txtTipoDescripcion.Text = "Todos"
        txtVID.Text = "Todos"
        ' Opens on the current month (the designer fixes June 2015).
        UCalendar1.Mes = Now.Month
        UCalendar1.year = Now.Year
        dgResultados.DataSource = Nothing
        actualiza_dias()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Wraps the year: month 12 of year Y becomes month 1 of Y+1.
        If UCalendar1.Mes = 12 Then
            UCalendar1.Mes = 1
            UCalendar1.year = UCalendar1.year + 1
        Else
            UCalendar1.Mes = UCalendar1.Mes + 1
        End If
        dgResultados.DataSource = Nothing
        actualiza_dias()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If UCalendar1.Mes = 1 Then
            UCalendar1.Mes = 12
            UCalendar1.year = UCalendar1.year - 1
        Else
            UCalendar1.Mes = UCalendar1.Mes - 1
        End If
        dgResultados.DataSource = Nothing
        actualiza_dias()
    End Sub
    Private Sub actualiza_dias()
        ' Each day of the shown month is visited, e.g. 29 cells for a leap-year February.
        num_dias = DateTime.DaysInMonth(UCalendar1.year, UCalendar1.Mes)
        For i = 1 To num_dias
            ' Round-tripping Now through its short date string drops the time, so today counts as
            ' reached; days up to today get unit data, later days are filled with zeros.
            If CDate(Now.ToShortDateString) >= New Date(UCalendar1.year, UCalendar1.Mes, i) Then
                dia_calendario_unidad(UCalendar1, New Date(UCalendar1.year, UCalendar1.Mes, i), idvehiculo, 0, intTipo_vehiculo)
            Else
                llenar_fecha(UCalendar1, 0, 0, 0, New Date(UCalendar1.year, UCalendar1.Mes, i))
            End If
        Next
    End Sub

    Private Sub UCalendar1_Pendientes_Click(sender As Object) Handles UCalendar1.Pendientes_Click

    End Sub

    Private Sub UCalendar1_Terminados_Click(sender As Object) Handles UCalendar1.Terminados_Click

    End Sub

    Private Sub UCalendar1_Cancelados_Click(sender As Object) Handles UCalendar1.Cancelados_Click

    End Sub

    Private Sub Cambio_Fecha(ByVal sender As Object) Handles UCalendar1.Cambio_Fecha

        ' CheckState converts to 0 unchecked, 1 checked or 2 indeterminate.
        rastreo_unidades(dgResultados, CDate(Fecha_Seleccionada_Rastreo_Unidades), idvehiculo, CInt(chkEstatus.CheckState), intTipo_vehiculo)

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        ' Clears only the type filter; the unit filter is kept.
        txtTipoDescripcion.Text = "TODOS"
        intTipo_vehiculo = 0
        dgResultados.DataSource = Nothing
        actualiza_dias()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        txtVID.Text = "TODOS"
        idvehiculo = 0
        dgResultados.DataSource = Nothing
        actualiza_dias()
    End Sub
End Class
