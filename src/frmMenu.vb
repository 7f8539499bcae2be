''' <summary>
''' Main menu form: on load it calls validacion_usuario for the session, fills ListView1 with
''' permissions, builds mMenu from web service data, starts a background client load, and fills two
''' grids with balance-aging and scheduled-order data. Menu clicks go through mnuFormulario_Click to
''' mostrarForm. That method either opens one of three fixed reports in an RG.Reports viewer, or
''' creates a form from this assembly by name and shows it through llamarform. When frmGrupos
''' closes, the session, permissions and menu are rebuilt in the same order as on load. Clicking a
''' row in dgResultados opens a day report chosen by that row's hidden NODIAS value.
''' </summary>
Public Class frmMenu
    Public Property PermisoVer As Boolean
    Public Property PermisoConsultar As Boolean
    Public Property PermisoAgregar As Boolean
    Public Property PermisoEliminar As Boolean
    Public Property PermisoModificar As Boolean
    Public Property Usuario As String
    ''' <summary>
    ''' Each report method replaces this with a new viewer, so it holds only the most recently
    ''' opened report.
    ''' </summary>
    Private frmReporte As New RG.Reports.frmViewer
    ''' <summary>
    ''' Starts empty and is filled only by menus(); Load adds it to the form after it is filled, and
    ''' mostrarForm clears and refills it after frmGrupos.
    ''' </summary>
    Dim mMenu As New MenuStrip   'A NIVEL DE LA CLASE AGREGAMOS EL OBJETO MENÚ PRINCIPAL
    ''' <summary>
    ''' Returns the same instance the form displays, so a caller's changes show up on screen.
    ''' </summary>
    Public ReadOnly Property MenuPrincipal As MenuStrip
        Get
            Return mMenu
        End Get
    End Property

    ''' <summary>
    ''' Has no Handles clause; it runs only when mostrarForm gets the item name
    ''' "ReporteDesechoLlantas".
    ''' </summary>
    Private Sub ReporteDesechoLlantas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tabla As New DataTable
        ' The empty table created on the line above is discarded and replaced by this result.
        tabla = reporte_desechos()

        ' A new viewer each time, so reopening the report never reuses a closed viewer.
        frmReporte = New RG.Reports.frmViewer

        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteDesechoLlanta.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Datos
            .Datos = tabla
            .Iniciar()
        End With
    End Sub

    ''' <summary>
    ''' Runs only from mostrarForm, for the item name "CatalogoOperadores", in the same way as the
    ''' tire-waste report.
    ''' </summary>
    Private Sub CatalogoOperadores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tabla As New DataTable
        tabla = reporte_operadores()

        frmReporte = New RG.Reports.frmViewer

        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteOperadores.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Datos
            .Datos = tabla
            .Iniciar()
        End With
    End Sub

    ''' <summary>
    ''' Runs only from mostrarForm, for the item name "CatalogoUnidades".
    ''' </summary>
    Private Sub CatalogoUnidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tabla As New DataTable
        tabla = reporte_unidades()

        frmReporte = New RG.Reports.frmViewer

        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteUnidades.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Datos
            .Datos = tabla
            .Iniciar()
        End With
    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This local hides the Usuario property; its first value is overwritten at once by the
        ' property's value in upper case.
        Dim Usuario As String = "usuario.demo"
        Usuario = UCase(Me.Usuario)
        ' Must run before menus(), because carga_menus passes idgrupo_session and
        ' intPadres_Accesos to the web service.
        Call validacion_usuario(Usuario, "CONTRASENA_AQUI")      'Obtener intdallavio_session, grupo_session,tipo_usuario_session, idgrupo_session, usuario_session, intPadres_Accesos :V 

        StatusClientes.Text = ""
        StatusMensaje.Text = ""
        statusITLOG.Text = ""
        Call llenar_permisos_padre(0)
        lblVersion.Text = version_sistema
        Call llenar_permisos(ListView1, 0)
        Call menus()
        ' DoWork runs on a worker thread, so the rest of Load continues while clients load; the
        ' result arrives in Cargaclientes_RunWorkerCompleted.
        CargaClientes.RunWorkerAsync()
        ' Added only after menus() has filled it, so the strip first appears with all its items.
        Me.Controls.Add(mMenu)        'AGREGAMOS EL MENÚ AL FORMULARIO
        statusITLOG.Text = "                Ultima transaccion de ITLOG Cargada:" & TRANSACCION_ITLOG()
        ' CreateDirectory also creates C:\GalnodorSystem if it is missing.
        If Not System.IO.Directory.Exists("C:\GalnodorSystem\Temporales") Then
            System.IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales")
        End If

        ' The result must contain a NODIAS column: the name lookup below returns Nothing if it is
        ' missing, and setting Visible would then throw.
        dgResultados.DataSource = reporte_antiguedad_saldos_detalle(intdallavio_session, "", "", "")
        dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' Hidden but kept, because dgResultados_CellContentClick reads it to choose the day
        ' report.
        dgResultados.Columns("NODIAS").Visible = False

        dgPedidos.DataSource = pedidos_programados()
        dgPedidos.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub
    ''' <summary>
    ''' Runs off the UI thread, so it touches no controls; any exception it throws arrives as
    ''' e.Error in the completed handler.
    ''' </summary>
    Private Sub Cargaclientes_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CargaClientes.DoWork
        clase_clientes("")
    End Sub

    ''' <summary>
    ''' Raised on the thread that called RunWorkerAsync (the UI thread, from Load), so it can update
    ''' the status label.
    ''' </summary>
    Private Sub Cargaclientes_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CargaClientes.RunWorkerCompleted
        If e.Error Is Nothing Then
            StatusClientes.Text = "Clientes Cargados Exitosamente!"
        Else
            StatusClientes.Text = e.Error.Message
        End If
    End Sub

    ''' <summary>
    ''' Builds the main menu up to five levels deep, calling the web service once per item to fetch
    ''' its children, so deeper entries are never shown. Top-level items only open drop-downs;
    ''' levels two to five open forms through mnuFormulario_Click. Any exception stops the build part-way
    ''' and is only shown in a message box.
    ''' </summary>
    Private Sub menus()
        Dim tMenu As New Data.DataTable
        Dim tMenu_item As New Data.DataTable
        Dim tMenu_item2 As New Data.DataTable
        Dim tMenu_item3 As New Data.DataTable
        Dim tMenu_item4 As New Data.DataTable

        Try
            ' Parent 0 returns the top-level entries.
            tMenu = carga_menus(0)

            If tMenu.Rows.Count > 0 Then
                Dim oMenu As ToolStripMenuItem    'Item de primer nivel donde se meten los subitems
                Dim aux2 As ToolStripMenuItem
                Dim aux3 As ToolStripMenuItem
                Dim aux4 As ToolStripMenuItem
                Dim aux5 As ToolStripMenuItem

                Dim oMenuItem As ToolStripMenuItem    'Items que contendrá menú

                '------------ 1ER NIVEL---------------------------'
                For Each fila As Data.DataRow In tMenu.Rows          'Creamos por cada registro de la consulta un item en nuestro menú

                    oMenuItem = New ToolStripMenuItem
                    ' The "&" prefix makes the first letter the Alt access key; for example
                    ' "Reportes" opens with Alt+R.
                    oMenuItem.Text = "&" & fila.Item("strNombre") 'LE ASIGNAMOS EL TEXTO
                    ' Name carries strFormulario, which mnuFormulario_Click later passes to
                    ' mostrarForm.
                    oMenuItem.Name = fila.Item("strFormulario") 'LE ASIGNAMOS EL NOMBRE
                    oMenu = oMenuItem
                    mMenu.Items.Add(oMenu)   'LO AGREGAMOS AL MENÚ PRINCIPAL

                    '------------ 2DO NIVEL---------------------------'


                    tMenu_item = carga_menus(fila.Item("intID"))

                    ' One web service call is made for each second-level item to fetch its
                    ' children, so the number of calls grows with the size of the menu.
                    If tMenu_item.Rows.Count > 0 Then
                        For Each fila2 As Data.DataRow In tMenu_item.Rows          'Creamos por cada registro de la consulta un item en nuestro menú

                            oMenuItem = New ToolStripMenuItem
                            oMenuItem.Text = fila2.Item("strNombre") 'LE ASIGNAMOS EL TEXTO
                            oMenuItem.Name = fila2.Item("strFormulario") 'LE ASIGNAMOS EL NOMBRE
                            aux2 = oMenuItem
                            AddHandler aux2.Click, AddressOf mnuFormulario_Click
                            oMenu.DropDownItems.Add(aux2)   'LO AGREGAMOS AL MENÚ PADRE

                            '------------ 3ER NIVEL---------------------------'

                            tMenu_item2 = carga_menus(fila2.Item("intID"))

                            If tMenu_item2.Rows.Count > 0 Then
                                For Each fila3 As Data.DataRow In tMenu_item2.Rows          'Creamos por cada registro de la consulta un item en nuestro menú

                                    oMenuItem = New ToolStripMenuItem
                                    oMenuItem.Text = fila3.Item("strNombre") 'LE ASIGNAMOS EL TEXTO
                                    oMenuItem.Name = fila3.Item("strFormulario") 'LE ASIGNAMOS EL NOMBRE
                                    aux3 = oMenuItem
                                    AddHandler aux3.Click, AddressOf mnuFormulario_Click
                                    ' aux2 still points to the second-level item of the current
                                    ' outer loop pass, so each child goes under the right parent.
                                    aux2.DropDownItems.Add(aux3) 'LO AGREGAMOS AL MENÚ PADRE
                                    '------------ 4TO NIVEL---------------------------'


                                    tMenu_item3 = carga_menus(fila3.Item("intID"))

                                    If tMenu_item3.Rows.Count > 0 Then
                                        For Each fila4 As Data.DataRow In tMenu_item3.Rows          'Creamos por cada registro de la consulta un item en nuestro menú

                                            oMenuItem = New ToolStripMenuItem
                                            oMenuItem.Text = fila4.Item("strNombre") 'LE ASIGNAMOS EL TEXTO
                                            oMenuItem.Name = fila4.Item("strFormulario") 'LE ASIGNAMOS EL NOMBRE
                                            aux4 = oMenuItem
                                            AddHandler aux4.Click, AddressOf mnuFormulario_Click
                                            aux3.DropDownItems.Add(aux4) 'LO AGREGAMOS AL MENÚ PADRE

                                            '------------- 5TO NIVEL---------------------------'


                                            tMenu_item4 = carga_menus(fila4.Item("intID"))

                                            If tMenu_item4.Rows.Count > 0 Then
                                                For Each fila5 As Data.DataRow In tMenu_item4.Rows          'Creamos por cada registro de la consulta un item en nuestro menú

                                                    oMenuItem = New ToolStripMenuItem
                                                    oMenuItem.Text = fila5.Item("strNombre") 'LE ASIGNAMOS EL TEXTO
                                                    oMenuItem.Name = fila5.Item("strFormulario") 'LE ASIGNAMOS EL NOMBRE
                                                    aux5 = oMenuItem
                                                    AddHandler aux5.Click, AddressOf mnuFormulario_Click
                                                    aux4.DropDownItems.Add(aux5) 'LO AGREGAMOS AL MENÚ PADRE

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

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The sender is the clicked item, and its Name is the strFormulario value set in menus().
    ''' </summary>
    Private Sub mnuFormulario_Click(ByVal sender As Object, ByVal e As EventArgs)
        mostrarForm(CType(sender, ToolStripMenuItem).Name)
    End Sub

    Private Sub mostrarForm(ByVal nombreform As String)
        Dim NuevaInstancia As System.Windows.Forms.Form
        ' These three names are matched before any reflection is tried, and they open reports
        ' instead of forms.
        If nombreform = "ReporteDesechoLlantas" Then ReporteDesechoLlantas_Click(Me, EventArgs.Empty) : Exit Sub
        If nombreform = "CatalogoOperadores" Then CatalogoOperadores_Click(Me, EventArgs.Empty) : Exit Sub
        If nombreform = "CatalogoUnidades" Then CatalogoUnidades_Click(Me, EventArgs.Empty) : Exit Sub
        Try
            ' The type name is the assembly name plus the form name; for an assembly named "App"
            ' and "frmGrupos", this gives "App.frmGrupos". If the type is missing or is not a
            ' Form, the method exits silently.
            NuevaInstancia = AppDomain.CurrentDomain.CreateInstanceAndUnwrap(Me.GetType.Assembly.GetName.Name, Me.GetType.Assembly.GetName.Name & "." & nombreform)
        Catch
            Exit Sub
        End Try

        ' Recorded so the check below knows which form has just closed.
        formulario_ejecutado = nombreform
        llamarform(NuevaInstancia, Me)
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after llamarform returns.
        NuevaInstancia.Dispose()

        If formulario_ejecutado = "frmGrupos" Then
            ListView1.Items.Clear()
            ListView1.Columns.Clear()
            ' menus() only appends items, so the old ones are removed first to avoid duplicates.
            mMenu.Items.Clear()

            Call validacion_usuario(usuario_session, contrasena_session)      'Obtener intdallavio_session, grupo_session,tipo_usuario_session, idgrupo_session, usuario_session, intPadres_Accesos :V 
            ' Reset after the session is revalidated, so llenar_permisos_padre(0) starts from an
            ' empty string.
            intPadres_Accesos = ""
            Call llenar_permisos_padre(0)
            Call llenar_permisos(ListView1, 0)
            Call menus()

        End If

    End Sub

    ''' <summary>
    ''' Looks for an open MDI child with the same caption; if one is found it is focused, and
    ''' otherwise the form is shown modally. With no MDI children, the form is always shown.
    ''' </summary>
    Public Sub llamarform(ByVal formulario As System.Windows.Forms.Form, ByVal mdi As System.Windows.Forms.Form)

        Dim bandera As Boolean = False
        Dim forma As Form
        Try
            For Each forma In mdi.MdiChildren
                If forma.Text = formulario.Text Then
                    bandera = True
                    Exit For
                End If
            Next
            If bandera = False Then
                formulario.ShowDialog()
            ElseIf bandera = True Then
                ' After Exit For, forma still refers to the matching child.
                forma.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.Source + vbCrLf + ex.StackTrace, MsgBoxStyle.Critical, "Error")
        End Try

        ' These are local ByVal copies, so clearing them does not affect the caller's reference;
        ' mostrarForm disposes the form itself.
        formulario = Nothing
        forma = Nothing

    End Sub

    ''' <summary>
    ''' Declared As Object, but it always returns a DataTable. Its columns are added without a type,
    ''' so they hold text, and intID is converted back to Integer when menus() passes it in as
    ''' padre.
    ''' </summary>
    Public Function carga_menus(ByVal padre As Integer) As Object
        Dim tabla_menu As New DataTable
        ' The result depends on the session group and access string, so the same parent can give
        ' different children for different users. An empty array gives a table with no rows, which
        ' ends that branch of menus().
        Dim menus_mostrar() As wsDallavio.Menu = ws.Menu(padre, idgrupo_session, intPadres_Accesos)

        tabla_menu.Columns.Add("intID")
        tabla_menu.Columns.Add("strNombre")
        tabla_menu.Columns.Add("strOnjeto")
        tabla_menu.Columns.Add("intPadre")
        tabla_menu.Columns.Add("strFormulario")
        tabla_menu.Columns.Add("intOrden")
        tabla_menu.Columns.Add("intActivo")

        Dim fila As DataRow
        ' The indexes written here follow the order the columns were added above; menus() reads
        ' them by name.
        For Each menu2 As wsDallavio.Menu In menus_mostrar
            fila = tabla_menu.NewRow
            fila(0) = menu2.intID
            fila(1) = menu2.strNombre
            fila(2) = menu2.strOnjeto
            fila(3) = menu2.intPadre
            fila(4) = menu2.strFormulario
            fila(5) = menu2.intOrden
            fila(6) = menu2.intActivo
            tabla_menu.Rows.Add(fila)
        Next

        Return tabla_menu
    End Function

    ''' <summary>
    ''' Fires for a content click in any column of a data row.
    ''' </summary>
    Private Sub dgResultados_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        Dim Fila As Integer = 0
        Fila = e.RowIndex
        ' A header click gives row index -1, which has no data row.
        If Fila < 0 Then Exit Sub

        Try
            ' The hidden NODIAS value of the clicked row decides which day's report opens.
            reporte_dia(dgResultados.Rows(Fila).Cells("NODIAS").Value.ToString())
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub reporte_dia(ByVal dia As String)
        Dim printAux As New System.Drawing.Printing.PrinterSettings
        ' A new PrinterSettings starts out with the default printer, so the report goes to that
        ' printer.
        Dim impresora As String = printAux.PrinterName

        Dim papelCarta As RG.Reports.Papel = New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        frmReporte = New RG.Reports.frmViewer

        With frmReporte
            .PathReporte = "C:\GalnodorSystem\Reportes\ECN_rptReporteAntiguedad.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Datos
            .Impresora = impresora
            ' Asks for the detail of the chosen day with 0 and empty filters, unlike the
            ' session-filtered summary grid loaded at startup.
            .Datos = reporte_antiguedad_saldos(0, "", "", dia)

            ' Checked after the data call, so the viewer opens only when Reporte_Vacio is False;
            ' otherwise only a message is shown.
            If Reporte_Vacio Then
                MsgBox("No hay resultados")
            Else
                .Iniciar()
            End If

        End With

    End Sub
End Class
