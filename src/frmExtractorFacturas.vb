' Checks the invoice filters typed on the form, then hands them to the BackgroundWorker Hilo,
' which fetches three invoice lists in turn and writes files for each entry into local folders.
' The worker and the progress handler share the form fields Contador, Total_Facturas_Konesh,
' Total_Facturas_SIO8 and conerror. The worker reports stage codes 10, 20 and 30 rather than
' percentages, and Hilo_ProgressChanged maps each code to a label text and a bar range.
' Hilo_RunWorkerCompleted reads conerror and the worker's Error to choose the final message, and
' shows the button again.
Imports System.Text.RegularExpressions

Public Class frmExtractorFacturas


    Private Sub btnExtraer_Click(sender As Object, e As EventArgs) Handles btnExtraer.Click
        'Validaciones
        If txtRFC.Text <> "" Then
            ' A value is rejected when it fails the pattern; a rejected value is cleared so the
            ' user retypes it.
            If Not Regex.IsMatch(txtRFC.Text, "^([A-ZÑ\x26]{3,4}([0-9]{2})(0[1-9]|1[0-2])(0[1-9]|1[0-9]|2[0-9]|3[0-1]))([A-Z\d]{3})?$") Then
                MsgBox("RFC Cliente invalido!")
                txtRFC.Text = ""
                Exit Sub
            End If
        End If

        ' At least one of RFC or Serie is required; folio and date filters alone are not accepted.
        If txtRFC.Text = "" And txtSerie.Text = "" Then
            MsgBox("Debe proporcionar al menos RFC o Serie!")
            Exit Sub
        End If

        ' Blank folios default to 0 and 9999999, so leaving both empty gives the widest range this
        ' form sends.
        If txtFolioInicial.Text = "" Then
            txtFolioInicial.Text = "0"
        End If

        If txtFolioFinal.Text = "" Then
            txtFolioFinal.Text = "9999999"
        End If

        ' This check runs after the defaults, so blank boxes pass. CDbl then compares the folios
        ' as numbers, so 9 and 10 compare as 9 < 10, not in text order.
        If Not IsNumeric(txtFolioInicial.Text) Or Not IsNumeric(txtFolioFinal.Text) Then
            MsgBox("Los folios deben ser numericos")
            Exit Sub
        End If

        If CDbl(txtFolioFinal.Text) < CDbl(txtFolioInicial.Text) Then
            MsgBox("El Folio Final no puede ser menor al Folio Inicial")
            Exit Sub
        End If

        ' Hiding the button stops a second click from starting Hilo while it is still busy.
        lblMensaje.Text = "Procesando... espere un momento!!"
        ProgressBar1.Visible = True
        btnExtraer.Visible = False

        ' These fields outlive a run, so they are reset before each start.
        Contador = 0
        conerror = 0

        ' The worker gets the filters as read here; it does not read the form's controls.
        Hilo.RunWorkerAsync({txtRFC.Text, txtSerie.Text, txtFolioInicial.Text, txtFolioFinal.Text, dtFechainicial.Value.ToString("yyyy-MM-dd"), dtFechaFinal.Value.ToString("yyyy-MM-dd")})

    End Sub
    ''' <summary>
    ''' Empties the inputs so the first click's checks start from blank text.
    ''' </summary>
    Private Sub frmExtractorFacturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblMensaje.Text = ""
        txtFolioFinal.Text = ""
        txtFolioInicial.Text = ""
        txtRFC.Text = ""
        txtSerie.Text = ""
    End Sub

    ''' <summary>
    ''' The worker thread writes these fields and Hilo_ProgressChanged reads them. conerror becomes
    ''' 1 when any stage throws.
    ''' </summary>
    Dim Total_Facturas_Konesh As Integer = 0
    Dim Total_Facturas_SIO8 As Integer = 0
    Dim Contador As Integer = 0

    Dim conerror As Integer = 0

    Private Sub Hilo_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Hilo.DoWork
        Dim Facturas_Konesh_CFD() As wsDallavio.ExtraerFacturas
        Dim Facturas_Konesh() As wsDallavio.ExtraerFacturas
        Dim Facturas_SIO8() As wsDallavio.ExtraerFacturasSIO8
        ' The six strings from btnExtraer_Click, in order: RFC, serie, first folio, last folio,
        ' start date and end date, each as yyyy-MM-dd. They are passed by position to every ws
        ' call.
        Dim filtro() As String = e.Argument

        'Verificar carpetas para PDF
        If Not IO.Directory.Exists("C:\GalnodorSystem\Temporales\EMP800101AB1\KONESH\PDF") Then
            IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\EMP800101AB1\KONESH\PDF")
        End If

        'Verificar carpetas para XML
        If Not IO.Directory.Exists("C:\GalnodorSystem\Temporales\EMP800101AB1\KONESH\XML") Then
            IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\EMP800101AB1\KONESH\XML")
        End If

        'Verificar carpetas para SIO8
        If Not IO.Directory.Exists("C:\GalnodorSystem\Temporales\EMP800101AB1\SIO8") Then
            IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\EMP800101AB1\SIO8")
        End If


        ' One Try wraps all three stages, so an exception in any stage skips the stages after it.
        Try
            Facturas_Konesh_CFD = ws.ExtraerFacturas_CFD(filtro(0), filtro(1), filtro(2), filtro(3), filtro(4), filtro(5))
            Total_Facturas_Konesh = Facturas_Konesh_CFD.Length
            ' Hilo_ProgressChanged treats this 10 as a stage marker, not a percentage.
            Hilo.ReportProgress(10)

            For Each Factura As wsDallavio.ExtraerFacturas In Facturas_Konesh_CFD
                With Factura
                    generar_documento_xml(.rfcemisor, .serie, .folio, "XML", .cancelado, .tipo_documento)
                End With

                ' Contador is never reset between stages, so it counts entries across all three
                ' lists.
                Contador += 1
                Hilo.ReportProgress(10)

            Next

            ' Total_Facturas_Konesh now holds this list's length, replacing the CFD count.
            Facturas_Konesh = ws.ExtraerFacturas(filtro(0), filtro(1), filtro(2), filtro(3), filtro(4), filtro(5))
            Total_Facturas_Konesh = Facturas_Konesh.Length
            Hilo.ReportProgress(20)

            For Each Factura As wsDallavio.ExtraerFacturas In Facturas_Konesh
                With Factura
                    ' Each entry is requested twice, first as PDF and then as XML.
                    obtener_archivos_konesh(.rfcemisor, .serie, .folio, "PDF", .cancelado)
                    obtener_archivos_konesh(.rfcemisor, .serie, .folio, "XML", .cancelado)
                End With

                Contador += 1
                Hilo.ReportProgress(20)

            Next


            Facturas_SIO8 = ws.ExtraerFacturasSIO8(filtro(0), filtro(1), filtro(2), filtro(3), filtro(4), filtro(5))
            Total_Facturas_SIO8 = Facturas_SIO8.Length
            Hilo.ReportProgress(30)

            For Each Factura As wsDallavio.ExtraerFacturasSIO8 In Facturas_SIO8
                With Factura
                    ' The path is rfc-serie-folio, with " __CANCELADO" added when cancelado is 9.
                    ' For example, rfcemisor AAA, serie A, folio 15 and cancelado 9 give "AAA-A-15
                    ' __CANCELADO.xml" in the SIO8 folder.
                    obtener_xml("C:\GalnodorSystem\Temporales\EMP800101AB1\SIO8\" & .rfcemisor & "-" & .serie & "-" & .folio & IIf(.cancelado = 9, " __CANCELADO", "") & ".xml", .folio, .serie, .rfcemisor)

                End With

                Contador += 1
                Hilo.ReportProgress(30)

            Next

        Catch ex As Exception
            ' Setting conerror makes completion report failure, because the exception is handled
            ' here and never reaches e.Error.
            MsgBox(ex.Message)
            conerror = 1
        End Try


    End Sub

    Private Sub Hilo_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles Hilo.ProgressChanged
        ' Stage 10 uses its list length as the bar maximum. Stages 20 and 30 take Math.Max with
        ' Contador, which carries over from earlier stages. For example, with 5 CFD and 3 CFDI
        ' entries, Contador reaches 8 in stage 20 while the total is 3, so Maximum becomes 8 and
        ' Value never exceeds it.
        Select Case e.ProgressPercentage
            Case 10
                lblMensaje.Text = "Procesadas " & Contador & " de KONESH CFD(" & Total_Facturas_Konesh & "): " & Total_Facturas_Konesh
                ProgressBar1.Maximum = Total_Facturas_Konesh
                ProgressBar1.Value = Contador
            Case 20
                lblMensaje.Text = "Procesadas " & Contador & " de KONESH CFDI(" & Total_Facturas_Konesh & "): " & Total_Facturas_Konesh
                ProgressBar1.Maximum = Math.Max(Total_Facturas_Konesh, Contador)
                ProgressBar1.Value = Contador
            Case 30
                lblMensaje.Text = "Procesadas " & Contador & " de WS(" & Total_Facturas_SIO8 & "): " & Total_Facturas_Konesh + Total_Facturas_SIO8
                ProgressBar1.Maximum = Math.Max(Total_Facturas_Konesh + Total_Facturas_SIO8, Contador)
                ProgressBar1.Value = Contador
        End Select
    End Sub

    Private Sub Hilo_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Hilo.RunWorkerCompleted
        ' Both are checked: conerror covers exceptions caught inside DoWork, and e.Error covers
        ' any that escape it.
        If conerror = 0 AndAlso e.Error Is Nothing Then
            MessageBox.Show("Archivos creados", "Proceso Correcto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Ocurrio un error, intente mas tarde!", "Error del sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ProgressBar1.Visible = False
        btnExtraer.Visible = True
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control as if Tab were pressed, and Escape closes the form.
    ''' </summary>
    Private Sub frmExtractorFacturas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub


End Class
