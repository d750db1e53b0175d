' Declares the state of a Windows Forms editor partial class: its controls, a typed dataset with
' table adapters and binding sources, lookup hashtables and flags shared by its handlers. Dispose
' releases the designer component container and then lets the base form dispose itself. The
' constructor builds the controls through InitializeComponent. The dataset and hashtables are
' created with the form, while the adapters, binding sources and till list start as Nothing and
' must be assigned before use. Public fields expose the till list and the operation-added flag and
' number to code outside the form.
Imports System.Data.OleDb
Imports ADODB
Imports System.Data.Common
Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMGTEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components throws, so the
        ' base form still releases its own resources.
        Try
            ' disposing is False when the call comes from the finalizer, and then managed
            ' components are left alone. components stays Nothing when no component needing it was
            ' added, hence the null check.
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
    ''' WithEvents lets Handles clauses in this class attach to these controls' events. Assigning a
    ''' new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents grpOps As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCancelEdits As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents lstNAME As System.Windows.Forms.ListBox
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNRO As System.Windows.Forms.TextBox
    Friend WithEvents txtBIR As System.Windows.Forms.TextBox
    Friend WithEvents txtFDSF As System.Windows.Forms.TextBox
    Friend WithEvents txtEFI As System.Windows.Forms.TextBox
    Friend WithEvents txtIFFR As System.Windows.Forms.TextBox
    Friend WithEvents txtDRT As System.Windows.Forms.TextBox
    Friend WithEvents txtVIMX As System.Windows.Forms.TextBox
    Friend WithEvents txtIDR As System.Windows.Forms.TextBox
    Friend WithEvents txtFMX As System.Windows.Forms.TextBox
    Friend WithEvents txtARMN As System.Windows.Forms.TextBox
    Friend WithEvents txtFNP As System.Windows.Forms.TextBox
    Friend WithEvents txtARMX As System.Windows.Forms.TextBox
    Friend WithEvents txtBFT As System.Windows.Forms.TextBox
    Friend WithEvents grpMgtOps As System.Windows.Forms.GroupBox
    Friend WithEvents dgMGT_OPS As System.Windows.Forms.DataGridView
    Friend WithEvents cmdAddYear As System.Windows.Forms.Button
    Friend WithEvents cmdDelYear As System.Windows.Forms.Button
    Friend WithEvents cmdAddOp As System.Windows.Forms.Button
    Friend WithEvents cmdEditOp As System.Windows.Forms.Button
    Friend WithEvents cmdDelOp As System.Windows.Forms.Button
    Friend WithEvents txtDAY As System.Windows.Forms.TextBox
    Friend WithEvents txtMON As System.Windows.Forms.TextBox
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents txtJX3 As System.Windows.Forms.TextBox
    Friend WithEvents txtJX2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtJX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtDESC As System.Windows.Forms.TextBox
    Friend WithEvents txtNIRR As System.Windows.Forms.TextBox
    Friend WithEvents txtIRR As System.Windows.Forms.TextBox
    Friend WithEvents txtLM As System.Windows.Forms.TextBox
    Friend WithEvents txtIFA As System.Windows.Forms.TextBox
    Friend WithEvents txtIFD As System.Windows.Forms.TextBox
    Friend WithEvents txtIRI As System.Windows.Forms.TextBox
    Friend WithEvents txtFN As System.Windows.Forms.TextBox
    Friend WithEvents txtFP As System.Windows.Forms.TextBox
    Friend WithEvents txtFPO As System.Windows.Forms.TextBox
    Friend WithEvents txtFNO As System.Windows.Forms.TextBox
    Friend WithEvents txtWFO As System.Windows.Forms.TextBox
    Friend WithEvents txtFDP As System.Windows.Forms.TextBox
    Friend WithEvents grpOpParams As System.Windows.Forms.GroupBox
    Friend WithEvents txtVIRR As System.Windows.Forms.TextBox
    Friend WithEvents txtCOD As System.Windows.Forms.TextBox
    Friend WithEvents txtCRP As System.Windows.Forms.TextBox
    Friend WithEvents txtCND As System.Windows.Forms.TextBox
    Friend WithEvents txtPHU As System.Windows.Forms.TextBox
    Friend WithEvents txtMAT As System.Windows.Forms.TextBox
    Friend WithEvents txtPLANTPO As System.Windows.Forms.TextBox
    Friend WithEvents cmdCRP As System.Windows.Forms.Button
    Friend WithEvents cmdCOD As System.Windows.Forms.Button
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents lblP6 As System.Windows.Forms.Label
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents lblP4 As System.Windows.Forms.Label
    Friend WithEvents lblP3 As System.Windows.Forms.Label
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelOp As System.Windows.Forms.Button
    Friend WithEvents cmdOKOp As System.Windows.Forms.Button
    Friend WithEvents lblCRP As System.Windows.Forms.Label
    Friend WithEvents lblCOD As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label

    'private datasets and dataadapters
    Private dsAlmanacDb As New dsAlmanacDb
    ''' <summary>
    ''' The adapters are declared without New, so each holds Nothing until assigned. Calling Fill or
    ''' Update on one before then throws a NullReferenceException.
    ''' </summary>
    Private daRunDef As dsAlmanacDbTableAdapters.tblALMANAC_RUN_DefTableAdapter
    Private daTillType As dsAlmanacDbTableAdapters.ltblTillTypeTableAdapter
    Private daTill As dsAlmanacDbTableAdapters.tblTILLTableAdapter
    Private daCrop As dsAlmanacDbTableAdapters.tblCROPTableAdapter
    Private daRun As dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
    Private daMGT_SCH As dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter
    ''' <summary>
    ''' Like the adapters, this binding source is Nothing until assigned. Controls bound through it
    ''' show nothing until it is created and given a data source.
    ''' </summary>
    Private bsMGT_SCH As BindingSource
    Private daMGT_OPS As dsAlmanacDbTableAdapters.tblMGT_OPSTableAdapter
    Private bsMGT_OPS As BindingSource

    'hashtables for max values, mins and default values for selected output variable
    Private htMax As New Hashtable
    ''' <summary>
    ''' Hashtable stores keys and values as Object, so reads need a cast. A lookup with a missing
    ''' key returns Nothing rather than raising an error.
    ''' </summary>
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private cntBindingsMGT_SCH As Integer = 22

    'arraylists for operations and tillages
    Public strTillArray As ArrayList
    ''' <summary>
    ''' Starts True and, being Private, can only be changed by code inside this class.
    ''' </summary>
    Private bolCanViewOps As Boolean = True
    ''' <summary>
    ''' Each new form instance starts with this flag False. It is Public so code outside the form
    ''' can read it.
    ''' </summary>
    Public bolOpAdded As Boolean = False
    ''' <summary>
    ''' An Integer field defaults to 0 until something assigns it.
    ''' </summary>
    Public intNewOp As Integer

    ''' <summary>
    ''' Field initializers, such as the dataset and the hashtables, run before this body.
    ''' InitializeComponent must run before any control field is used, because until then those
    ''' fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
