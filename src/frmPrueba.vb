''' <summary>
''' Empty form class; it declares no members or handlers.
''' </summary>
Public Class frmPrueba

End Class
