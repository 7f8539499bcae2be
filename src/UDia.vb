''' <summary>
''' A user control that shows a zero-padded day number and three amounts in link labels, and reports
''' clicks to its host through events. Setting Pendientes, Terminados or Cancelados to a positive
''' value shows it with two decimals and adds it to a matching running total in Globales. A host
''' that fills several tiles therefore accumulates their sums there, while a zero or negative value
''' blanks the label and adds nothing. Clicking the tile raises Seleccionado, clicking an amount
''' raises that amount's own event, and Seleccion switches the background between LightSkyBlue and
''' White.
''' </summary>
Public Class UDia

#Region "Declaraciones"

#End Region

#Region "Eventos"
    Public Event Seleccionado(ByVal sender As Object)

    ''' <summary>
    ''' Handles clicks from the control itself, both layout panels, the day label and Panel2, so a
    ''' click on any of them reports the tile as sender rather than the inner control that was
    ''' clicked.
    ''' </summary>
    Private Sub TableLayoutPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click, TableLayoutPanel1.Click, TableLayoutPanel2.Click, lbldia.Click, Panel2.Click
        RaiseEvent Seleccionado(Me)

    End Sub

    Private Sub Aplicar_Color()
        Dim t As Integer
        t = _Cancelados
    End Sub

    Private Sub UDia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Aplicar_Color()
    End Sub
#End Region

#Region "Propiedades"

    Private _Pendientes As Double
    Public Event Pendientes_Click(ByVal sender As Object)

    Public Property Pendientes() As Double
        Get
            Return Me._Pendientes
        End Get
        Set(ByVal value As Double)
            ' The Double is stored as is, keeping its fractional part.
            Me._Pendientes = value
            If Me._Pendientes > 0 Then
                ' FormatNumber with 2 gives two decimals, so 1234.5 shows as 1,234.50 with the
                ' current culture's separators.
                Me.Label4.Text = FormatNumber(Me._Pendientes, 2)
                ' Each positive set adds its value to the month total again; the previous
                ' value is never subtracted.
                Globales.sumatoria_remi = Globales.sumatoria_remi + Me._Pendientes
            Else
                Me.Label4.Text = ""
            End If
            Call Aplicar_Color()
        End Set
    End Property

    Private Sub Label4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label4.LinkClicked
        ' Sends the day label as sender, unlike the other two amount events, which send their own
        ' link label, so a handler can read the day from it.
        RaiseEvent Pendientes_Click(Me.lbldia)
    End Sub

    Dim _Terminados As Double
    Public Event Terminados_Click(ByVal sender As Object)
    Public Property Terminados() As Double
        Get
            Return Me._Terminados
        End Get
        Set(ByVal value As Double)
            Me._Terminados = value
            ' Follows the same positive-only rule as Pendientes, adding to
            ' Globales.sumatoria_xfacturar each time a positive value is set.
            If Me._Terminados > 0 Then
                Me.Label5.Text = FormatNumber(Me._Terminados, 2)
                Globales.sumatoria_xfacturar = Globales.sumatoria_xfacturar + Me._Terminados
            Else
                Me.Label5.Text = ""
            End If

        End Set
    End Property

    Private Sub Label5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label5.LinkClicked
        RaiseEvent Terminados_Click(Me.Label5)
    End Sub

    Dim _Cancelados As Double
    Public Event Cancelados_Click(ByVal sender As Object)
    Public Property Cancelados() As Double
        Get
            Return Me._Cancelados
        End Get
        Set(ByVal value As Double)
            Me._Cancelados = value
            ' Positive values add to Globales.sumatoria_canc, while zero or negative values only
            ' blank Label6.
            If Me._Cancelados > 0 Then
                Me.Label6.Text = FormatNumber(Me._Cancelados, 2)
                Globales.sumatoria_canc = Globales.sumatoria_canc + Me._Cancelados
            Else
                Me.Label6.Text = ""

            End If

        End Set
    End Property
    Private Sub Label6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label6.LinkClicked
        RaiseEvent Cancelados_Click(Me.Label6)
    End Sub

    Public Property Dia() As Integer
        Get
            ' The label text is converted implicitly to Integer, so a padded "07" reads back as 7.
            Return Me.lbldia.Text
        End Get
        Set(ByVal x As Integer)

            ' Pads single digits to two characters, so 7 becomes "07", while 12 is shown as is.
            If x < 10 Then
                Me.lbldia.Text = "0" & x
            Else
                Me.lbldia.Text = x
            End If
        End Set
    End Property

    Dim _seleccion As Boolean

    Public Property Seleccion() As Boolean
        Get
            Return Me._seleccion
        End Get
        Set(ByVal value As Boolean)
            If value = True Then
                Me.BackColor = Color.LightSkyBlue
            Else
                Me.BackColor = Color.White
            End If
            Me._seleccion = value
            ' Reads Color.Transparent and sets nothing, so the colour chosen above stays.
            Dim transparente As Color = Me.BackColor.Transparent()
        End Set

    End Property
#End Region

End Class
