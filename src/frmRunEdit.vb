' Windows Forms partial class for a form that edits runs. It declares one typed dataset shared
' across the form, plus table adapters and BindingSources for run, soil component, soil layer,
' management schedule, management operation, WPM and wind tables. It also declares an OleDb
' command, an adapter and a DataTable for SSURGO data, and hashtables keyed per field. The
' constructor builds the controls, and Dispose releases the designer's component container.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.String
Imports System.ComponentModel

Namespace Almanac
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if disposing the container
        ' throws.
        Try
            ' Components are only released on an explicit Dispose call, not during finalization.
            ' The check also skips the call when the designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Declarations "

    Public dsAlmanacDb As New dsAlmanacDb

    ''' <summary>
    ''' Run, component, layer, WPM and wind each pair a main adapter with a _Def adapter and a
    ''' BindingSource. Schedule and operations have no _Def adapter.
    ''' </summary>
    Private daRun As dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
    Private daRunDef As dsAlmanacDbTableAdapters.tblALMANAC_RUN_DefTableAdapter
    Private bsRun As BindingSource

    Private daComp As dsAlmanacDbTableAdapters.tblSOIL_COMPTableAdapter
    Private daCompDef As dsAlmanacDbTableAdapters.tblSOIL_COMP_DefTableAdapter
    Private bsComp As BindingSource

    Private daLayer As dsAlmanacDbTableAdapters.tblSOIL_LAYERTableAdapter
    Private daLayerDef As dsAlmanacDbTableAdapters.tblSOIL_LAYER_DefTableAdapter
    Private bsLayer As BindingSource

    Private daMGT_SCH As dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter
    Private bsMGT_SCH As BindingSource

    Private daMGT_OPS As dsAlmanacDbTableAdapters.tblMGT_OPSTableAdapter
    Private bsMGT_OPS As BindingSource

    Private daWPM As dsAlmanacDbTableAdapters.tblWPM1MOTableAdapter
    Private daWPMDef As dsAlmanacDbTableAdapters.tblWPM1MO_DefTableAdapter
    Private bsWPM As BindingSource

    Private daWND As dsAlmanacDbTableAdapters.tblWINDMOTableAdapter
    Private daWNDDef As dsAlmanacDbTableAdapters.tblWINDMO_DefTableAdapter
    Private bsWND As BindingSource

    Private daCrop As dsAlmanacDbTableAdapters.tblCROPTableAdapter

    Private cmdSSURGO As OleDbCommand
    Private adpSSURGO As OleDbDataAdapter
    Public tbMuNames As DataTable

    Dim frmLoaded As Boolean = False

    Dim strCurrCrop As String
    Dim intCurrRow As Integer

    Dim valMGT_ID As Integer
    Dim strSOIL_ID As String

    Const cntBindings As Integer = 51
    ''' <summary>
    ''' Untyped Hashtables hold Object keys and values, so reads need a cast.
    ''' </summary>
    Dim htMax As New Hashtable()
    Dim htMin As New Hashtable()

    Dim htDescription As New Hashtable()
    Dim htDef As New Hashtable()
    Dim htUnits As New Hashtable()

    Dim bAddRun As Boolean = False


#End Region

    ''' <summary>
    ''' These lists are declared without New, so they stay Nothing until something assigns them.
    ''' </summary>
    Dim strSchArray As ArrayList
    Dim strSoilsArray As ArrayList
    Dim strWPMArray As ArrayList
    Dim strWNDArray As ArrayList

    Dim intRunID As Integer

    ''' <summary>
    ''' Field initializers such as the dataset and the hashtables run before this body.
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

End Class
End Namespace
