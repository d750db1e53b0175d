Option Strict Off
Option Explicit On

Namespace Almanac.dsAlmanacDbTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblWPM1MO_DefaultTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblWPM1MO_Default"
            tableMapping.ColumnMappings.Add("WPM_ID", "WPM_ID")
            tableMapping.ColumnMappings.Add("FNAME", "FNAME")
            tableMapping.ColumnMappings.Add("STATE", "STATE")
            tableMapping.ColumnMappings.Add("STATION", "STATION")
            tableMapping.ColumnMappings.Add("LAT", "LAT")
            tableMapping.ColumnMappings.Add("LON", "LON")
            tableMapping.ColumnMappings.Add("ELEV", "ELEV")
            tableMapping.ColumnMappings.Add("OBMX_01", "OBMX_01")
            tableMapping.ColumnMappings.Add("OBMX_02", "OBMX_02")
            tableMapping.ColumnMappings.Add("OBMX_03", "OBMX_03")
            tableMapping.ColumnMappings.Add("OBMX_04", "OBMX_04")
            tableMapping.ColumnMappings.Add("OBMX_05", "OBMX_05")
            tableMapping.ColumnMappings.Add("OBMX_06", "OBMX_06")
            tableMapping.ColumnMappings.Add("OBMX_07", "OBMX_07")
            tableMapping.ColumnMappings.Add("OBMX_08", "OBMX_08")
            tableMapping.ColumnMappings.Add("OBMX_09", "OBMX_09")
            tableMapping.ColumnMappings.Add("OBMX_10", "OBMX_10")
            tableMapping.ColumnMappings.Add("OBMX_11", "OBMX_11")
            tableMapping.ColumnMappings.Add("OBMX_12", "OBMX_12")
            tableMapping.ColumnMappings.Add("OBMN_01", "OBMN_01")
            tableMapping.ColumnMappings.Add("OBMN_02", "OBMN_02")
            tableMapping.ColumnMappings.Add("OBMN_03", "OBMN_03")
            tableMapping.ColumnMappings.Add("OBMN_04", "OBMN_04")
            tableMapping.ColumnMappings.Add("OBMN_05", "OBMN_05")
            tableMapping.ColumnMappings.Add("OBMN_06", "OBMN_06")
            tableMapping.ColumnMappings.Add("OBMN_07", "OBMN_07")
            tableMapping.ColumnMappings.Add("OBMN_08", "OBMN_08")
            tableMapping.ColumnMappings.Add("OBMN_09", "OBMN_09")
            tableMapping.ColumnMappings.Add("OBMN_10", "OBMN_10")
            tableMapping.ColumnMappings.Add("OBMN_11", "OBMN_11")
            tableMapping.ColumnMappings.Add("OBMN_12", "OBMN_12")
            tableMapping.ColumnMappings.Add("SDTMX_01", "SDTMX_01")
            tableMapping.ColumnMappings.Add("SDTMX_02", "SDTMX_02")
            tableMapping.ColumnMappings.Add("SDTMX_03", "SDTMX_03")
            tableMapping.ColumnMappings.Add("SDTMX_04", "SDTMX_04")
            tableMapping.ColumnMappings.Add("SDTMX_05", "SDTMX_05")
            tableMapping.ColumnMappings.Add("SDTMX_06", "SDTMX_06")
            tableMapping.ColumnMappings.Add("SDTMX_07", "SDTMX_07")
            tableMapping.ColumnMappings.Add("SDTMX_08", "SDTMX_08")
            tableMapping.ColumnMappings.Add("SDTMX_09", "SDTMX_09")
            tableMapping.ColumnMappings.Add("SDTMX_10", "SDTMX_10")
            tableMapping.ColumnMappings.Add("SDTMX_11", "SDTMX_11")
            tableMapping.ColumnMappings.Add("SDTMX_12", "SDTMX_12")
            tableMapping.ColumnMappings.Add("SDTMN_01", "SDTMN_01")
            tableMapping.ColumnMappings.Add("SDTMN_02", "SDTMN_02")
            tableMapping.ColumnMappings.Add("SDTMN_03", "SDTMN_03")
            tableMapping.ColumnMappings.Add("SDTMN_04", "SDTMN_04")
            tableMapping.ColumnMappings.Add("SDTMN_05", "SDTMN_05")
            tableMapping.ColumnMappings.Add("SDTMN_06", "SDTMN_06")
            tableMapping.ColumnMappings.Add("SDTMN_07", "SDTMN_07")
            tableMapping.ColumnMappings.Add("SDTMN_08", "SDTMN_08")
            tableMapping.ColumnMappings.Add("SDTMN_09", "SDTMN_09")
            tableMapping.ColumnMappings.Add("SDTMN_10", "SDTMN_10")
            tableMapping.ColumnMappings.Add("SDTMN_11", "SDTMN_11")
            tableMapping.ColumnMappings.Add("SDTMN_12", "SDTMN_12")
            tableMapping.ColumnMappings.Add("RMO_01", "RMO_01")
            tableMapping.ColumnMappings.Add("RMO_02", "RMO_02")
            tableMapping.ColumnMappings.Add("RMO_03", "RMO_03")
            tableMapping.ColumnMappings.Add("RMO_04", "RMO_04")
            tableMapping.ColumnMappings.Add("RMO_05", "RMO_05")
            tableMapping.ColumnMappings.Add("RMO_06", "RMO_06")
            tableMapping.ColumnMappings.Add("RMO_07", "RMO_07")
            tableMapping.ColumnMappings.Add("RMO_08", "RMO_08")
            tableMapping.ColumnMappings.Add("RMO_09", "RMO_09")
            tableMapping.ColumnMappings.Add("RMO_10", "RMO_10")
            tableMapping.ColumnMappings.Add("RMO_11", "RMO_11")
            tableMapping.ColumnMappings.Add("RMO_12", "RMO_12")
            tableMapping.ColumnMappings.Add("RST2_01", "RST2_01")
            tableMapping.ColumnMappings.Add("RST2_02", "RST2_02")
            tableMapping.ColumnMappings.Add("RST2_03", "RST2_03")
            tableMapping.ColumnMappings.Add("RST2_04", "RST2_04")
            tableMapping.ColumnMappings.Add("RST2_05", "RST2_05")
            tableMapping.ColumnMappings.Add("RST2_06", "RST2_06")
            tableMapping.ColumnMappings.Add("RST2_07", "RST2_07")
            tableMapping.ColumnMappings.Add("RST2_08", "RST2_08")
            tableMapping.ColumnMappings.Add("RST2_09", "RST2_09")
            tableMapping.ColumnMappings.Add("RST2_10", "RST2_10")
            tableMapping.ColumnMappings.Add("RST2_11", "RST2_11")
            tableMapping.ColumnMappings.Add("RST2_12", "RST2_12")
            tableMapping.ColumnMappings.Add("RST3_01", "RST3_01")
            tableMapping.ColumnMappings.Add("RST3_02", "RST3_02")
            tableMapping.ColumnMappings.Add("RST3_03", "RST3_03")
            tableMapping.ColumnMappings.Add("RST3_04", "RST3_04")
            tableMapping.ColumnMappings.Add("RST3_05", "RST3_05")
            tableMapping.ColumnMappings.Add("RST3_06", "RST3_06")
            tableMapping.ColumnMappings.Add("RST3_07", "RST3_07")
            tableMapping.ColumnMappings.Add("RST3_08", "RST3_08")
            tableMapping.ColumnMappings.Add("RST3_09", "RST3_09")
            tableMapping.ColumnMappings.Add("RST3_10", "RST3_10")
            tableMapping.ColumnMappings.Add("RST3_11", "RST3_11")
            tableMapping.ColumnMappings.Add("RST3_12", "RST3_12")
            tableMapping.ColumnMappings.Add("PRW1_01", "PRW1_01")
            tableMapping.ColumnMappings.Add("PRW1_02", "PRW1_02")
            tableMapping.ColumnMappings.Add("PRW1_03", "PRW1_03")
            tableMapping.ColumnMappings.Add("PRW1_04", "PRW1_04")
            tableMapping.ColumnMappings.Add("PRW1_05", "PRW1_05")
            tableMapping.ColumnMappings.Add("PRW1_06", "PRW1_06")
            tableMapping.ColumnMappings.Add("PRW1_07", "PRW1_07")
            tableMapping.ColumnMappings.Add("PRW1_08", "PRW1_08")
            tableMapping.ColumnMappings.Add("PRW1_09", "PRW1_09")
            tableMapping.ColumnMappings.Add("PRW1_10", "PRW1_10")
            tableMapping.ColumnMappings.Add("PRW1_11", "PRW1_11")
            tableMapping.ColumnMappings.Add("PRW1_12", "PRW1_12")
            tableMapping.ColumnMappings.Add("PRW2_01", "PRW2_01")
            tableMapping.ColumnMappings.Add("PRW2_02", "PRW2_02")
            tableMapping.ColumnMappings.Add("PRW2_03", "PRW2_03")
            tableMapping.ColumnMappings.Add("PRW2_04", "PRW2_04")
            tableMapping.ColumnMappings.Add("PRW2_05", "PRW2_05")
            tableMapping.ColumnMappings.Add("PRW2_06", "PRW2_06")
            tableMapping.ColumnMappings.Add("PRW2_07", "PRW2_07")
            tableMapping.ColumnMappings.Add("PRW2_08", "PRW2_08")
            tableMapping.ColumnMappings.Add("PRW2_09", "PRW2_09")
            tableMapping.ColumnMappings.Add("PRW2_10", "PRW2_10")
            tableMapping.ColumnMappings.Add("PRW2_11", "PRW2_11")
            tableMapping.ColumnMappings.Add("PRW2_12", "PRW2_12")
            tableMapping.ColumnMappings.Add("DAYP_01", "DAYP_01")
            tableMapping.ColumnMappings.Add("DAYP_02", "DAYP_02")
            tableMapping.ColumnMappings.Add("DAYP_03", "DAYP_03")
            tableMapping.ColumnMappings.Add("DAYP_04", "DAYP_04")
            tableMapping.ColumnMappings.Add("DAYP_05", "DAYP_05")
            tableMapping.ColumnMappings.Add("DAYP_06", "DAYP_06")
            tableMapping.ColumnMappings.Add("DAYP_07", "DAYP_07")
            tableMapping.ColumnMappings.Add("DAYP_08", "DAYP_08")
            tableMapping.ColumnMappings.Add("DAYP_09", "DAYP_09")
            tableMapping.ColumnMappings.Add("DAYP_10", "DAYP_10")
            tableMapping.ColumnMappings.Add("DAYP_11", "DAYP_11")
            tableMapping.ColumnMappings.Add("DAYP_12", "DAYP_12")
            tableMapping.ColumnMappings.Add("WI_01", "WI_01")
            tableMapping.ColumnMappings.Add("WI_02", "WI_02")
            tableMapping.ColumnMappings.Add("WI_03", "WI_03")
            tableMapping.ColumnMappings.Add("WI_04", "WI_04")
            tableMapping.ColumnMappings.Add("WI_05", "WI_05")
            tableMapping.ColumnMappings.Add("WI_06", "WI_06")
            tableMapping.ColumnMappings.Add("WI_07", "WI_07")
            tableMapping.ColumnMappings.Add("WI_08", "WI_08")
            tableMapping.ColumnMappings.Add("WI_09", "WI_09")
            tableMapping.ColumnMappings.Add("WI_10", "WI_10")
            tableMapping.ColumnMappings.Add("WI_11", "WI_11")
            tableMapping.ColumnMappings.Add("WI_12", "WI_12")
            tableMapping.ColumnMappings.Add("OBSL_01", "OBSL_01")
            tableMapping.ColumnMappings.Add("OBSL_02", "OBSL_02")
            tableMapping.ColumnMappings.Add("OBSL_03", "OBSL_03")
            tableMapping.ColumnMappings.Add("OBSL_04", "OBSL_04")
            tableMapping.ColumnMappings.Add("OBSL_05", "OBSL_05")
            tableMapping.ColumnMappings.Add("OBSL_06", "OBSL_06")
            tableMapping.ColumnMappings.Add("OBSL_07", "OBSL_07")
            tableMapping.ColumnMappings.Add("OBSL_08", "OBSL_08")
            tableMapping.ColumnMappings.Add("OBSL_09", "OBSL_09")
            tableMapping.ColumnMappings.Add("OBSL_10", "OBSL_10")
            tableMapping.ColumnMappings.Add("OBSL_11", "OBSL_11")
            tableMapping.ColumnMappings.Add("OBSL_12", "OBSL_12")
            tableMapping.ColumnMappings.Add("RH_01", "RH_01")
            tableMapping.ColumnMappings.Add("RH_02", "RH_02")
            tableMapping.ColumnMappings.Add("RH_03", "RH_03")
            tableMapping.ColumnMappings.Add("RH_04", "RH_04")
            tableMapping.ColumnMappings.Add("RH_05", "RH_05")
            tableMapping.ColumnMappings.Add("RH_06", "RH_06")
            tableMapping.ColumnMappings.Add("RH_07", "RH_07")
            tableMapping.ColumnMappings.Add("RH_08", "RH_08")
            tableMapping.ColumnMappings.Add("RH_09", "RH_09")
            tableMapping.ColumnMappings.Add("RH_10", "RH_10")
            tableMapping.ColumnMappings.Add("RH_11", "RH_11")
            tableMapping.ColumnMappings.Add("RH_12", "RH_12")
            tableMapping.ColumnMappings.Add("TP5", "TP5")
            tableMapping.ColumnMappings.Add("TP6", "TP6")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.My.MySettings.Default.ALMANACConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT WPM_ID, FNAME, STATE, STATION, LAT, LON, ELEV, OBMX_01, OBMX_02, OBMX_03, OBMX_04, OBMX_05, "& _ 
                    "OBMX_06, OBMX_07, OBMX_08, OBMX_09, OBMX_10, OBMX_11, OBMX_12, OBMN_01, OBMN_02, OBMN_03, OBMN_04, "& _ 
                    "OBMN_05, OBMN_06, OBMN_07, OBMN_08, OBMN_09, OBMN_10, OBMN_11, OBMN_12, SDTMX_01, SDTMX_02, "& _ 
                    "SDTMX_03, SDTMX_04, SDTMX_05, SDTMX_06, SDTMX_07, SDTMX_08, SDTMX_09, SDTMX_10, SDTMX_11, SDTMX_12, "& _ 
                    "SDTMN_01, SDTMN_02, SDTMN_03, SDTMN_04, SDTMN_05, SDTMN_06, SDTMN_07, SDTMN_08, SDTMN_09, SDTMN_10, "& _ 
                    "SDTMN_11, SDTMN_12, RMO_01, RMO_02, RMO_03, RMO_04, RMO_05, RMO_06, RMO_07, RMO_08, RMO_09, RMO_10, "& _ 
                    "RMO_11, RMO_12, RST2_01, RST2_02, RST2_03, RST2_04, RST2_05, RST2_06, RST2_07, RST2_08, RST2_09, "& _ 
                    "RST2_10, RST2_11, RST2_12, RST3_01, RST3_02, RST3_03, RST3_04, RST3_05, RST3_06, RST3_07, RST3_08, "& _ 
                    "RST3_09, RST3_10, RST3_11, RST3_12, PRW1_01, PRW1_02, PRW1_03, PRW1_04, PRW1_05, PRW1_06, PRW1_07, "& _ 
                    "PRW1_08, PRW1_09, PRW1_10, PRW1_11, PRW1_12, PRW2_01, PRW2_02, PRW2_03, PRW2_04, PRW2_05, PRW2_06, "& _ 
                    "PRW2_07, PRW2_08, PRW2_09, PRW2_10, PRW2_11, PRW2_12, DAYP_01, DAYP_02, DAYP_03, DAYP_04, DAYP_05, "& _ 
                    "DAYP_06, DAYP_07, DAYP_08, DAYP_09, DAYP_10, DAYP_11, DAYP_12, WI_01, WI_02, WI_03, WI_04, WI_05, "& _ 
                    "WI_06, WI_07, WI_08, WI_09, WI_10, WI_11, WI_12, OBSL_01, OBSL_02, OBSL_03, OBSL_04, OBSL_05, "& _ 
                    "OBSL_06, OBSL_07, OBSL_08, OBSL_09, OBSL_10, OBSL_11, OBSL_12, RH_01, RH_02, RH_03, RH_04, RH_05, "& _ 
                    "RH_06, RH_07, RH_08, RH_09, RH_10, RH_11, RH_12, TP5, TP6 FROM tblWPM1MO_Default"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsAlmanacDb.tblWPM1MO_DefaultDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
