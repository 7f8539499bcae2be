' Declares the controls of a Windows Forms screen as fields of the frmAsignaciones partial class.
' They fall into four panel sets, Unidad_Torton, Unidad_Rabon, Unidad_Patona and Unidad_Tanque,
' each holding numbered Llanta panels with matching lblLlanta and lblProf labels. A context menu
' with Asignar and Desecho items, detail labels such as lblEconomico and lblKilometraje, a
' txtUnidad box and a BarraMenu control sit alongside them. Every control field is Friend
' WithEvents, so a Handles clause anywhere in the partial class binds to whatever instance the
' field holds at the time. Declaring a field creates no control, and each field stays Nothing
' until an instance is assigned to it.
Imports System.Data.SqlClient
Imports RG.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAsignaciones
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Renaming any of these WithEvents fields breaks every Handles clause that names the old
    ''' field, so rename through the designer or update the handlers as well.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels, lblLlanta labels and lblProf labels share a position number, for example
    ''' TortonLlanta7 with TortonlblLlanta7 and TortonlblProf7. The Torton set has all three fields
    ''' for every number from 1 to 10, so adding a position means adding three fields with the same
    ''' number.
    ''' </summary>
    Friend WithEvents Unidad_Torton As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta7 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta8 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta3 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta4 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta9 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta10 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta5 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta6 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta1 As System.Windows.Forms.Panel
    Friend WithEvents TortonLlanta2 As System.Windows.Forms.Panel
    Friend WithEvents txtUnidad As System.Windows.Forms.TextBox
    Friend WithEvents Menu_llantas As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Asignar and Desecho are ToolStripMenuItem fields, the item type that a ContextMenuStrip such
    ''' as Menu_llantas displays, and declaring them WithEvents lets a handler attach with Handles
    ''' Asignar.Click or Handles Desecho.Click.
    ''' </summary>
    Friend WithEvents Asignar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Desecho As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Label.Text is always a string, so a figure shown in a label such as lblKilometraje has to be
    ''' parsed again before any arithmetic is done on it.
    ''' </summary>
    Friend WithEvents lblEconomico As System.Windows.Forms.Label
    Friend WithEvents lblMarca As System.Windows.Forms.Label
    Friend WithEvents lblModelo As System.Windows.Forms.Label
    Friend WithEvents lblObservaciones As System.Windows.Forms.Label
    Friend WithEvents lblKilometraje As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta7 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta8 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta3 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta4 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta9 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta10 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta5 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta6 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta1 As System.Windows.Forms.Label
    Friend WithEvents TortonlblLlanta2 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf7 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf8 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf9 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf10 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf3 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf4 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf5 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf6 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf2 As System.Windows.Forms.Label
    Friend WithEvents TortonlblProf1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Rabon set numbers its panels and lblLlanta labels 1, 3, 4, 5 and 6, while its lblProf
    ''' labels run from 1 to 6, so a loop over 1 to 6 finds RabonlblProf2 but no RabonLlanta2 or
    ''' RabonlblLlanta2.
    ''' </summary>
    Friend WithEvents Unidad_Rabon As System.Windows.Forms.Panel
    Friend WithEvents RabonlblProf3 As System.Windows.Forms.Label
    Friend WithEvents RabonlblProf4 As System.Windows.Forms.Label
    Friend WithEvents RabonlblProf5 As System.Windows.Forms.Label
    Friend WithEvents RabonlblProf6 As System.Windows.Forms.Label
    Friend WithEvents RabonlblProf2 As System.Windows.Forms.Label
    Friend WithEvents RabonlblProf1 As System.Windows.Forms.Label
    Friend WithEvents RabonLlanta3 As System.Windows.Forms.Panel
    Friend WithEvents RabonlblLlanta3 As System.Windows.Forms.Label
    Friend WithEvents RabonLlanta4 As System.Windows.Forms.Panel
    Friend WithEvents RabonlblLlanta4 As System.Windows.Forms.Label
    Friend WithEvents RabonLlanta5 As System.Windows.Forms.Panel
    Friend WithEvents RabonlblLlanta5 As System.Windows.Forms.Label
    Friend WithEvents RabonLlanta6 As System.Windows.Forms.Panel
    Friend WithEvents RabonlblLlanta6 As System.Windows.Forms.Label
    Friend WithEvents RabonLlanta1 As System.Windows.Forms.Panel
    Friend WithEvents RabonlblLlanta1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Patona set starts at 19, with panels and lblLlanta labels for 19 and 20 and lblProf
    ''' labels for 19 through 22.
    ''' </summary>
    Friend WithEvents PatonaLlanta20 As System.Windows.Forms.Panel
    Friend WithEvents PatonalblLlanta20 As System.Windows.Forms.Label
    Friend WithEvents PatonaLlanta19 As System.Windows.Forms.Panel
    Friend WithEvents PatonalblLlanta19 As System.Windows.Forms.Label
    Friend WithEvents PatonalblProf22 As System.Windows.Forms.Label
    Friend WithEvents PatonalblProf21 As System.Windows.Forms.Label
    Friend WithEvents PatonalblProf20 As System.Windows.Forms.Label
    Friend WithEvents PatonalblProf19 As System.Windows.Forms.Label
    Friend WithEvents Unidad_Patona As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The type is written with its full RG.Controls name, so this declaration compiles whether or
    ''' not the Imports RG.Controls line above is present.
    ''' </summary>
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents lblTipoVehiculo As System.Windows.Forms.Label
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents lblUnidad As System.Windows.Forms.Label
    Friend WithEvents lblPlacas As System.Windows.Forms.Label
    Friend WithEvents lblNoLlantas As System.Windows.Forms.Label
    Friend WithEvents lblRendimiento As System.Windows.Forms.Label
    ''' <summary>
    ''' The Tanque set is complete from 1 to 8, and each number has a panel, a lblLlanta label and a
    ''' lblProf label.
    ''' </summary>
    Friend WithEvents Unidad_Tanque As System.Windows.Forms.Panel
    Friend WithEvents TanquelblProf5 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf6 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf7 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf8 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta5 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta5 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta6 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta6 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta7 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta7 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta8 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta8 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf1 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf2 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf3 As System.Windows.Forms.Label
    Friend WithEvents TanquelblProf4 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta1 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta1 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta2 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta2 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta3 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta3 As System.Windows.Forms.Label
    Friend WithEvents TanqueLlanta4 As System.Windows.Forms.Panel
    Friend WithEvents TanquelblLlanta4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares a Private field. With no As clause it is typed Object, which
    ''' needs Option Strict Off and makes every member call on it late-bound, so a misspelled member
    ''' fails only at run time.
    ''' </summary>
    Dim objeto
End Class
