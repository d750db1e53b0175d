' A Windows Forms dialog holds a typed dataset, four table adapters, a binding source and lookup
' hashtables for editing crop records. Text boxes show individual crop values, and buttons drive
' add, delete, default, save, edit and cancel actions. Only the fields, the constructor and the
' dispose logic appear here.
Imports System.Data.OleDb

Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

#Region "Local Declarations"

    ''' <summary>
    ''' Field initializers run before the constructor body, so this dataset already exists when
    ''' InitializeComponent is called.
    ''' </summary>
    Private dsAlmanacDb As New dsAlmanacDb

    ''' <summary>
    ''' The adapters are declared but not created, so they stay Nothing until something assigns
    ''' them.
    ''' </summary>
    Private daMGT_SCH As dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter
    Private daCrop As dsAlmanacDbTableAdapters.tblCROPTableAdapter
    Private daCropDef As dsAlmanacDbTableAdapters.tblCROP_DefTableAdapter
    Private daCropDefault As dsAlmanacDbTableAdapters.tblCROP_DefaultTableAdapter

    ''' <summary>
    ''' Also Nothing until assigned, so any binding through it must wait until it is created.
    ''' </summary>
    Private bsCrop As BindingSource

    'flag to hold a value as to whether the form has
    'already been loaded
    Private frmLoaded As Boolean = False

    Private strCurrCrop As String
    Private intCurrRow As Integer

    Private Const cntBindings As Integer = 61

    ''' <summary>
    ''' Declared without New, so this list is Nothing until it is assigned.
    ''' </summary>
    Private strSchArray As ArrayList

    'Hash Table to hold the Limits for 
    'editing the Crop Table
    Private htMax As New Hashtable
    Private htMin As New Hashtable

    'Hash Table to hold the Descriptions of the variables
    'in the Crop Table
    Private htDescription As New Hashtable

    'Hash Table to hold the Defaults for each of the
    'variables in the Crop Table
    Private htDef As New Hashtable

#End Region

    ''' <summary>
    ''' InitializeComponent builds the controls, so no control field can be used before this call
    ''' returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left untouched. The check on components also skips a container that was never
            ' created.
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
    ''' Declaring the controls WithEvents lets Handles clauses attach to them, and assigning a new
    ''' control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents txtFRST1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFRST2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCLAIYR As System.Windows.Forms.TextBox
    Friend WithEvents txtVPTH As System.Windows.Forms.TextBox
    Friend WithEvents txtVPD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSM42 As System.Windows.Forms.TextBox
    Friend WithEvents txtGSI As System.Windows.Forms.TextBox
    Friend WithEvents txtWAC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtEXTINC As System.Windows.Forms.TextBox
    Friend WithEvents txtDORMNT As System.Windows.Forms.TextBox
    Friend WithEvents txtDMPHT As System.Windows.Forms.TextBox
    Friend WithEvents txtCHTYR As System.Windows.Forms.TextBox
    Friend WithEvents txtRTPRT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRTPRT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOPS_NAME As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOPS_NAME As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkUpdateMaster As System.Windows.Forms.CheckBox
    Friend WithEvents txtCN2A As System.Windows.Forms.TextBox
    Friend WithEvents txtCN2B As System.Windows.Forms.TextBox
    Friend WithEvents txtCN2C As System.Windows.Forms.TextBox
    Friend WithEvents txtCN2D As System.Windows.Forms.TextBox
    Friend WithEvents cmdEllisa As System.Windows.Forms.Button

End Class

End Namespace
