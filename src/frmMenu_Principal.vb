''' <summary>
''' Builds the form's main menu from rows fetched per parent ID, then opens the form named by a
''' clicked item. The load handler calls carga_menus with 0 for top-level entries and again with
''' each row's intID for that item's children, nesting up to five levels. Items below the top level
''' keep the row's strFormulario in Name. mnuFormulario_Click passes that name to mostrarForm, which
''' creates the form by type name and hands it to llamarform to show or focus.
''' </summary>
Public Class frmMenu_Principal

    ''' <summary>
    ''' Menu tree attached to the form; every item built in the load handler hangs from it.
    ''' </summary>
    Private mMenu As New MainMenu

    Private Sub frmMenu_Principal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtbl_padres As New DataTable
        Dim dtbl_hijos As New DataTable
        Dim dtbl_nietos As New DataTable
        Dim dtbl_b As New DataTable
        Dim dtbl_c As New DataTable
        Dim dtbl_d As New DataTable

        ' ID 0 fetches the top-level entries; each deeper call passes the current row's intID to
        ' fetch that item's children.
        dtbl_padres = carga_menus(0)

        If dtbl_padres.Rows.Count > 0 Then
            For Each dr_padre As DataRow In dtbl_padres.Rows
                Menu = mMenu
                ' Top-level items get no click handler, so they only open their submenus; the
                ' ampersand prefix makes the first letter an access key.
                Dim objmenu As Object = mMenu.MenuItems.Add(dr_padre.Item("strNombre"))
                objmenu.Text = "&" & dr_padre.Item("strNombre")
                dtbl_hijos = carga_menus(dr_padre.Item("intID"))
                If dtbl_hijos.Rows.Count > 0 Then
                    For Each dr_hijo As DataRow In dtbl_hijos.Rows
                        ' The text given to Add is replaced on the next line; Name carries
                        ' strFormulario, which the click handler later uses as the form's type
                        ' name.
                        Dim objmenu1 As Object = objmenu.MenuItems.Add(dr_hijo.Item("strFormulario"), New EventHandler(AddressOf mnuFormulario_Click))
                        objmenu1.Text = dr_hijo.Item("strNombre")
                        objmenu1.Name = dr_hijo.Item("strFormulario")
                        dtbl_nietos = carga_menus(dr_hijo.Item("intID"))
                        If dtbl_nietos.Rows.Count > 0 Then
                            For Each dr_nieto As DataRow In dtbl_nietos.Rows
                                Dim objmenu2 As Object = objmenu1.MenuItems.Add(dr_nieto.Item("strNombre"), New EventHandler(AddressOf mnuFormulario_Click))
                                objmenu2.Text = dr_nieto.Item("strNombre")
                                objmenu2.Name = dr_nieto.Item("strFormulario")
                                dtbl_b = carga_menus(dr_nieto.Item("intID"))
                                If dtbl_b.Rows.Count > 0 Then
                                    For Each dr_b As DataRow In dtbl_b.Rows
                                        Dim objmenu3 As Object = objmenu2.MenuItems.Add(dr_b.Item("strNombre"), New EventHandler(AddressOf mnuFormulario_Click))
                                        objmenu3.Text = dr_b.Item("strNombre")
                                        objmenu3.Name = dr_b.Item("strFormulario")
                                        dtbl_c = carga_menus(dr_b.Item("intID"))
                                        If dtbl_c.Rows.Count > 0 Then
                                            For Each dr_c As DataRow In dtbl_c.Rows
                                                Dim objmenu4 As Object = objmenu3.MenuItems.Add(dr_c.Item("strNombre"), New EventHandler(AddressOf mnuFormulario_Click))
                                                objmenu4.Text = dr_c.Item("strNombre")
                                                objmenu4.Name = dr_c.Item("strFormulario")
                                            Next
                                        End If
                                    Next
                                End If

                            Next
                        End If
                    Next
                End If
            Next
        End If
    End Sub

    Private Sub mnuFormulario_Click(ByVal sender As Object, ByVal e As EventArgs)
        mostrarForm(DirectCast(sender, MenuItem).Name)
    End Sub

    Private Sub mostrarForm(ByVal nombreform As String)
        Dim nform As Form
        Try
            ' Type name is the assembly name, a dot, then the item's form name, e.g. frmPrueba in
            ' assembly App gives App.frmPrueba; any failure to create it lands in the Catch.
            nform = AppDomain.CurrentDomain.CreateInstanceAndUnwrap(Me.GetType.Assembly().GetName().Name, Me.GetType.Assembly().GetName().Name & "." & nombreform)
        Catch
            MsgBox("No existe" & nombreform)
            Return
        End Try
        llamarform(nform, Me)
    End Sub

    Public Sub llamarform(ByVal formulario As Form, ByVal mdi As Form)
        Dim frm As Form
        Try
            Dim yaExiste As Boolean = False
            ' An open MDI child with the same caption counts as already open, so matching is by
            ' Text, not by type.
            For Each frm In mdi.MdiChildren
                If frm.Text = formulario.Text Then
                    yaExiste = True
                    Exit For
                End If
            Next frm


            If Not yaExiste Then
                ' ShowDialog blocks until the new form closes, and only then is it disposed.
                formulario.ShowDialog()
                formulario.Dispose()
            ElseIf yaExiste Then
                ' frm still points at the matching child because the loop exited early.
                frm.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.Source & vbCrLf & ex.StackTrace, MsgBoxStyle.Critical, "Error")
        End Try
        formulario = Nothing
        frm = Nothing
    End Sub
    ''' <summary>
    ''' Returns a DataTable whose seven columns are added without a type, so they hold strings;
    ''' callers rely on the intID, strNombre and strFormulario names.
    ''' </summary>
    Public Function carga_menus(ByVal padre As Integer)
        Dim dt_acceso2 As New DataTable
        ' One request per call; the load handler makes one for the root and one for each item
        ' above the deepest level.
        Dim list_menus() = ws.Menu(padre, idgrupo_session, intPadres_Accesos)

        dt_acceso2.Columns.Add("intID")
        dt_acceso2.Columns.Add("strNombre")
        dt_acceso2.Columns.Add("strOnjeto")
        dt_acceso2.Columns.Add("intPadre")
        dt_acceso2.Columns.Add("strFormulario")
        dt_acceso2.Columns.Add("intOrden")
        dt_acceso2.Columns.Add("intActivo")

        Dim ite_datarowaceso2 As DataRow
        For Each ite_acc2 As wsDallavio.Menu In list_menus
            ite_datarowaceso2 = dt_acceso2.NewRow
            ' Values are set by index, so this order must match the Columns.Add order above.
            ite_datarowaceso2.Item(0) = ite_acc2.intID
            ite_datarowaceso2.Item(1) = ite_acc2.strNombre
            ite_datarowaceso2.Item(2) = ite_acc2.strOnjeto
            ite_datarowaceso2.Item(3) = ite_acc2.intPadre
            ite_datarowaceso2.Item(4) = ite_acc2.strFormulario
            ite_datarowaceso2.Item(5) = ite_acc2.intOrden
            ite_datarowaceso2.Item(6) = ite_acc2.intActivo
            dt_acceso2.Rows.Add(ite_datarowaceso2)
        Next
        Return dt_acceso2
    End Function
End Class
