' Stand-in for RG.Controls.ctrBarraMenusDinamico, the toolbar/title-bar control of a third-party control
' library that can't be had here: a title, buttons added at run time (left to right) and a close button.
Namespace RG.Controls

    Public Class ctrBarraMenusDinamico
        Inherits UserControl

        Public Event ClickBoton(ByVal Nombre As String)
        Public Event Cerrar()

        Private ReadOnly lblTitulo As New Label With {.Dock = DockStyle.Left, .AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)}
        Private ReadOnly pnlBotones As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.LeftToRight, .WrapContents = False}
        Private ReadOnly btnCerrar As New Button With {.Name = "btnCerrar", .Text = "X", .Dock = DockStyle.Right, .Width = 40, .FlatStyle = FlatStyle.Flat}
        Private ReadOnly coloresLetras As Color() = {SystemColors.ControlText, Color.Black, Color.Black, Color.White, Color.White, Color.WhiteSmoke, Color.Blue}
        Private ReadOnly coloresFondo As Color() = {Color.Gold, Color.Khaki, Color.RoyalBlue, Color.LightSkyBlue, Color.Black, Color.White, Color.Gainsboro, Color.SteelBlue, Color.Firebrick, Color.CornflowerBlue, Color.SlateGray, Color.SkyBlue, Color.Gray, Color.Silver, Color.Black, Color.DimGray, Color.Red, Color.DarkRed, Color.LightSteelBlue, Color.Empty, Color.Teal}
        Private _cerrarVisible As Boolean = True
        Private _colorLetras As ModGeneral.ColorLetras
        Private _colorFondo As ModGeneral.Fondo

        Public Property MinimizarVisible As Boolean
        Public Property OpcionesVisible As Boolean
        Public Property ImprimirVisible As Boolean
        Public Property HomeVisible As Boolean

        Public Sub New()
            Controls.Add(pnlBotones)
            Controls.Add(lblTitulo)
            Controls.Add(btnCerrar)
            AddHandler btnCerrar.Click, AddressOf btnCerrar_Click
        End Sub

        Public Sub AgregarBoton(ByVal Nombre As String, ByVal Imagen As Image, Optional ByVal x As Object = Nothing)
            Dim boton As New Button With {.Text = Nombre, .Image = Imagen, .TextImageRelation = TextImageRelation.ImageAboveText, .FlatStyle = FlatStyle.Flat, .AutoSize = True}
            AddHandler boton.Click, AddressOf Boton_Click
            pnlBotones.Controls.Add(boton)
        End Sub

        Public Sub QuitarBotones()
            pnlBotones.Controls.Clear()
        End Sub

        Private Sub Boton_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ClickBoton(CType(sender, Button).Text)
        End Sub

        Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Cerrar()
        End Sub

        Public Property Titulo As String
            Get
                Return lblTitulo.Text
            End Get
            Set(ByVal value As String)
                lblTitulo.Text = value
            End Set
        End Property

        Public Property CerrarVisible As Boolean
            Get
                Return _cerrarVisible
            End Get
            Set(ByVal value As Boolean)
                _cerrarVisible = value
                btnCerrar.Visible = value
            End Set
        End Property

        Public Property ColorLtras As ModGeneral.ColorLetras
            Get
                Return _colorLetras
            End Get
            Set(ByVal value As ModGeneral.ColorLetras)
                _colorLetras = value
                ForeColor = coloresLetras(value)
            End Set
        End Property

        Public Property ColorFondo As ModGeneral.Fondo
            Get
                Return _colorFondo
            End Get
            Set(ByVal value As ModGeneral.Fondo)
                _colorFondo = value
                BackColor = coloresFondo(value)
            End Set
        End Property

    End Class

End Namespace
