' Stand-in for RG.Reports.Papel of a third-party report library (not available here): a sheet size and its
' margins in centimetres, e.g. New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977) for a landscape letter sheet.
Namespace RG.Reports

    Public Class Papel

        Public Property Ancho As Double
        Public Property Alto As Double
        Public Property MargenIzquierdo As Double
        Public Property MargenDerecho As Double
        Public Property MargenSuperior As Double
        Public Property MargenInferior As Double

        Public Sub New(ByVal Ancho As Double, ByVal Alto As Double, ByVal MargenIzquierdo As Double, ByVal MargenDerecho As Double, ByVal MargenSuperior As Double, ByVal MargenInferior As Double)
            Me.Ancho = Ancho
            Me.Alto = Alto
            Me.MargenIzquierdo = MargenIzquierdo
            Me.MargenDerecho = MargenDerecho
            Me.MargenSuperior = MargenSuperior
            Me.MargenInferior = MargenInferior
        End Sub

    End Class

End Namespace
