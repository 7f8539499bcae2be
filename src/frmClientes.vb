' Holds the construction, disposal and control fields of a Windows Forms window whose inputs are
' mostly text boxes, labels, check boxes and one date picker, grouped by a tab page and table
' layout panels. The constructor builds the controls through InitializeComponent, which fills the
' WithEvents fields below. Dispose later releases the form's component container before the base
' form does its own cleanup.
Imports System.Math
Imports Tools.ComboBoxTools
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClientes
    Inherits System.Windows.Forms.Form

    Dim fila As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first: until it does, every control field below is Nothing and
    ''' no Handles-bound event handler is connected.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose its window handle and child controls even
        ' if releasing the component container throws.
        Try
            ' disposing is False when the finalizer calls this, and managed components must not be
            ' touched then; components stays Nothing when the form added nothing that needs the
            ' container, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to any of them detaches
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents txtCuentaPago As System.Windows.Forms.TextBox
    Friend WithEvents txtNoCuenta As System.Windows.Forms.TextBox
    Friend WithEvents txtCLABE As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtVendedor As System.Windows.Forms.TextBox
    Friend WithEvents txtZonaCobranza As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtContacto As System.Windows.Forms.TextBox
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtEESS As System.Windows.Forms.TextBox
    Friend WithEvents chkManiobraAparte As System.Windows.Forms.CheckBox
    Friend WithEvents chkGalones As System.Windows.Forms.CheckBox
    Friend WithEvents chkAviso As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtDescFlete As System.Windows.Forms.TextBox
    Friend WithEvents lblEstatusActivo As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtFolioFianza As System.Windows.Forms.TextBox
    Friend WithEvents txtMontoFianza As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents dtFechaVencimientofianza As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtUsuarioWEB As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtContraseñaWEB As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtDescGasolina As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCreditoSucursal As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Check boxes act independently, so any combination of these four, including none, can be
    ''' checked at the same time.
    ''' </summary>
    Friend WithEvents chkPremium As System.Windows.Forms.CheckBox
    Friend WithEvents chkMagna As System.Windows.Forms.CheckBox
    Friend WithEvents chkDiesel As System.Windows.Forms.CheckBox
    Friend WithEvents chkMarino As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
End Class
