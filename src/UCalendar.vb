''' <summary>
''' Month calendar of UDia cells (frmCatalogo_Unidades). Setting Mes or year redraws the month with
''' empty cells; the caller then fills each day through Asignar_Cantidades (late-bound, from
''' llenar_fecha). Picking a day sets Fecha_Seleccionada_Rastreo_Unidades and raises Cambio_Fecha.
''' </summary>
Public Class UCalendar
    Inherits System.Windows.Forms.UserControl

    Public Event Pendientes_Click(ByVal sender As Object)
    Public Event Terminados_Click(ByVal sender As Object)
    Public Event Cancelados_Click(ByVal sender As Object)
    Public Event Cambio_Fecha(ByVal sender As Object)

    Friend WithEvents lblMes As System.Windows.Forms.Label
    Friend WithEvents tblDias As System.Windows.Forms.TableLayoutPanel

    Private ReadOnly nombres_dias() As String = {"Dom", "Lun", "Mar", "Mié", "Jue", "Vie", "Sáb"}
    Private ReadOnly nombres_meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    Private _Mes As Integer = Now.Month
    Private _year As Integer = Now.Year

    Public Sub New()
        Me.lblMes = New System.Windows.Forms.Label()
        Me.tblDias = New System.Windows.Forms.TableLayoutPanel()
        Me.SuspendLayout()
        Me.lblMes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMes.Height = 24
        Me.lblMes.Name = "lblMes"
        Me.lblMes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tblDias.ColumnCount = 7
        Me.tblDias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblDias.Name = "tblDias"
        Me.tblDias.RowCount = 7
        For i = 0 To 6
            Me.tblDias.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28!))
            Me.tblDias.RowStyles.Add(If(i = 0, New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!), New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66!)))
        Next
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tblDias)
        Me.Controls.Add(Me.lblMes)
        Me.Name = "UCalendar"
        Me.Size = New System.Drawing.Size(881, 341)
        Me.ResumeLayout(False)
        Dibujar()
    End Sub

    Public Property Mes() As Integer
        Get
            Return _Mes
        End Get
        Set(ByVal value As Integer)
            _Mes = value
            Dibujar()
        End Set
    End Property

    Public Property year() As Integer
        Get
            Return _year
        End Get
        Set(ByVal value As Integer)
            _year = value
            Dibujar()
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds the month: weekday names in row 0, then one empty UDia per day under its weekday.
    ''' </summary>
    Private Sub Dibujar()
        Dim primero As Integer = New Date(_year, _Mes, 1).DayOfWeek
        Me.tblDias.SuspendLayout()
        While Me.tblDias.Controls.Count > 0
            Me.tblDias.Controls(0).Dispose()
        End While
        Me.lblMes.Text = nombres_meses(_Mes - 1) & " " & _year
        For i = 0 To 6
            Me.tblDias.Controls.Add(New System.Windows.Forms.Label With {.Text = nombres_dias(i), .Dock = System.Windows.Forms.DockStyle.Fill, .TextAlign = System.Drawing.ContentAlignment.MiddleCenter}, i, 0)
        Next
        For dia = 1 To Date.DaysInMonth(_year, _Mes)
            Dim celda As New UDia
            celda.Dia = dia
            celda.Dock = System.Windows.Forms.DockStyle.Fill
            celda.Margin = New System.Windows.Forms.Padding(1)
            ' Mono draws a LinkLabel's right-aligned text shifted out of sight, so each count is left-aligned
            ' in a label only as wide as its text, and that label is kept at the right of its row.
            For Each cantidad In {celda.Label4, celda.Label5, celda.Label6}
                cantidad.AutoSize = True
                cantidad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
                cantidad.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
            Next
            AddHandler celda.Seleccionado, AddressOf Dia_Seleccionado
            AddHandler celda.Pendientes_Click, AddressOf Dia_Pendientes_Click
            AddHandler celda.Terminados_Click, AddressOf Dia_Terminados_Click
            AddHandler celda.Cancelados_Click, AddressOf Dia_Cancelados_Click
            Me.tblDias.Controls.Add(celda, (primero + dia - 1) Mod 7, 1 + (primero + dia - 1) \ 7)
        Next
        Me.tblDias.ResumeLayout()
    End Sub

    ''' <summary>
    ''' fecha is a Date turned into text by the current culture (llenar_fecha), so CDate reads it back.
    ''' </summary>
    Public Sub Asignar_Cantidades(ByVal remisiones As Double, ByVal por_facturar As Double, ByVal canceladas As Double, ByVal fecha As String)
        Dim celda As UDia = Me.tblDias.Controls.OfType(Of UDia)().First(Function(x) x.Dia = CDate(fecha).Day)
        celda.Pendientes = remisiones
        celda.Terminados = por_facturar
        celda.Cancelados = canceladas
    End Sub

    Private Sub Dia_Seleccionado(ByVal sender As Object)
        For Each celda As UDia In Me.tblDias.Controls.OfType(Of UDia)()
            celda.Seleccion = celda Is sender
        Next
        Globales.Fecha_Seleccionada_Rastreo_Unidades = New Date(_year, _Mes, CType(sender, UDia).Dia).ToShortDateString
        RaiseEvent Cambio_Fecha(sender)
    End Sub

    Private Sub Dia_Pendientes_Click(ByVal sender As Object)
        RaiseEvent Pendientes_Click(sender)
    End Sub

    Private Sub Dia_Terminados_Click(ByVal sender As Object)
        RaiseEvent Terminados_Click(sender)
    End Sub

    Private Sub Dia_Cancelados_Click(ByVal sender As Object)
        RaiseEvent Cancelados_Click(sender)
    End Sub
End Class
