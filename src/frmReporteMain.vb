''' <summary>
''' Host window of the report viewer: a viewer with TopLevel = False is placed inside it through
''' FormularioPadre, and the caller closes this form when the viewer closes.
''' </summary>
Public Class frmReporteMain

End Class
