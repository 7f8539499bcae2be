' Stand-in for the third-party "Tools" helper library, which can't be had here.
' Only XmltoDT is written: it is the one member the program uses (Functions.vb, catalogo_apoyo_KMS).
Namespace Tools

    Public Class Tools

        ' xml is XML text (not a path); returns table number indice of the DataSet read from it.
        Public Shared Function XmltoDT(ByVal xml As String, ByVal indice As Integer) As DataTable
            Dim ds As New DataSet
            ds.ReadXml(New IO.StringReader(xml))
            If ds.Tables.Count > indice Then Return ds.Tables(indice)
            Return New DataTable
        End Function

    End Class

End Namespace
