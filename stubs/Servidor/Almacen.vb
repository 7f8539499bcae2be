' Stand-in for the company's web services, which can't be had here: the in-memory store behind them.
' A DataSet read from datos.xml (schema implied by the rows); column types come from the values:
' all integers -> Integer, all numbers -> Double, all yyyy-MM-dd[THH:mm:ss] -> Date, else String.
Imports System.Globalization
Imports System.Reflection

Public Class Almacen
    Public Shared Datos As New DataSet("datos")

    Public Shared Sub Cargar(ruta As String)
        Dim crudo As New DataSet
        crudo.ReadXml(ruta, XmlReadMode.InferSchema)
        Datos = New DataSet("datos")
        For Each t As DataTable In crudo.Tables
            Dim tipada = Datos.Tables.Add(t.TableName)
            For Each c As DataColumn In t.Columns
                tipada.Columns.Add(c.ColumnName, TipoDe(t, c))
            Next
            For Each r As DataRow In t.Rows
                Dim nueva = tipada.NewRow()
                For Each c As DataColumn In tipada.Columns
                    If IsDBNull(r(c.ColumnName)) OrElse CStr(r(c.ColumnName)) = "" Then
                        nueva(c) = If(c.DataType Is GetType(String), "", Activator.CreateInstance(c.DataType))
                    ElseIf c.DataType Is GetType(Date) Then
                        nueva(c) = Date.Parse(r(c.ColumnName), CultureInfo.InvariantCulture)
                    Else
                        nueva(c) = Convert.ChangeType(r(c.ColumnName), c.DataType, CultureInfo.InvariantCulture)
                    End If
                Next
                tipada.Rows.Add(nueva)
            Next
        Next
    End Sub

    Private Shared Function TipoDe(t As DataTable, c As DataColumn) As Type
        Dim valores = t.Rows.Cast(Of DataRow).Where(Function(r) Not IsDBNull(r(c)) AndAlso CStr(r(c)) <> "").Select(Function(r) CStr(r(c))).ToList()
        If valores.Count = 0 Then Return GetType(String)
        Dim i As Integer, d As Double, f As Date
        If valores.All(Function(v) Integer.TryParse(v, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, i) AndAlso (v = "0" OrElse Not v.TrimStart("-"c).StartsWith("0"))) Then Return GetType(Integer)
        If valores.All(Function(v) Double.TryParse(v, NumberStyles.Float, CultureInfo.InvariantCulture, d) AndAlso (Not v.StartsWith("0") OrElse v.StartsWith("0.") OrElse v = "0")) Then Return GetType(Double)
        If valores.All(Function(v) Date.TryParseExact(v, {"yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, f)) Then Return GetType(Date)
        Return GetType(String)
    End Function

    ''' <summary>The table; created empty when datos.xml has no rows for it.</summary>
    Public Shared Function Tabla(nombre As String) As DataTable
        If Not Datos.Tables.Contains(nombre) Then Datos.Tables.Add(nombre)
        Return Datos.Tables(nombre)
    End Function

    Public Shared Function Filas(tabla As String, filtro As Func(Of DataRow, Boolean)) As List(Of DataRow)
        Return Almacen.Tabla(tabla).Rows.Cast(Of DataRow).Where(filtro).ToList()
    End Function

    Public Shared Function SiguienteId(tabla As String, columna As String) As Integer
        Dim t = Almacen.Tabla(tabla)
        If Not t.Columns.Contains(columna) OrElse t.Rows.Count = 0 Then Return 1
        Return t.Rows.Cast(Of DataRow).Max(Function(r) CInt(r(columna))) + 1
    End Function

    ''' <summary>New T per row; public properties take the column of the same name (any case). String properties with no value are "".</summary>
    Public Shared Function ToArray(Of T As New)(filas As IEnumerable(Of DataRow)) As T()
        Return filas.Select(Function(r) Llena(New T, r)).ToArray()
    End Function

    Public Shared Function Llena(Of T)(objeto As T, fila As DataRow) As T
        For Each p In GetType(T).GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) x.CanWrite)
            If fila.Table.Columns.Contains(p.Name) AndAlso Not IsDBNull(fila(p.Name)) Then
                p.SetValue(objeto, If(p.PropertyType Is GetType(Object), fila(p.Name), CTypeDynamic(fila(p.Name), p.PropertyType)))
            ElseIf p.PropertyType Is GetType(String) AndAlso p.GetValue(objeto) Is Nothing Then
                p.SetValue(objeto, "")
            End If
        Next
        Return objeto
    End Function

    ''' <summary>Adds a row from the public properties of objeto (an anonymous type works); missing columns are added.</summary>
    Public Shared Function Inserta(tabla As String, objeto As Object) As DataRow
        Dim t = Almacen.Tabla(tabla)
        Dim fila = t.NewRow()
        For Each p In objeto.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If Not t.Columns.Contains(p.Name) Then t.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Dim v = p.GetValue(objeto)
            fila(p.Name) = If(v Is Nothing, DBNull.Value, v)
        Next
        For Each c As DataColumn In t.Columns
            If IsDBNull(fila(c)) Then fila(c) = If(c.DataType Is GetType(String), "", Activator.CreateInstance(c.DataType))
        Next
        t.Rows.Add(fila)
        Return fila
    End Function
End Class
