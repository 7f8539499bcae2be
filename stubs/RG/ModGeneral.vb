' Stand-in for RG.Controls.ModGeneral of the third-party control library (not available here):
' only the two colour enums the forms use with ctrBarraMenusDinamico.
Namespace RG.Controls

    Public Module ModGeneral

        Public Enum ColorLetras
            Normal = 0
            Negro
            Negra
            Blanco
            Blance
            Claro
            Azul
        End Enum

        Public Enum Fondo
            Amarillo = 0
            AmarilloFogaza
            Azul
            AzulClaro
            Black
            Blanco
            Claro
            Color5
            CUSTOM_ROJO
            Degradado_Normal_Azul
            G1
            Gradiente_color_de_cielo
            Gris
            Gris_open
            Negro
            Oscuro
            Rojo
            Sangre
            Secciones
            Transparente
            Tres
        End Enum

    End Module

End Namespace
