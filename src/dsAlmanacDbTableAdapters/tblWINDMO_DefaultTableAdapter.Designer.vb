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
    Partial Public Class tblWINDMO_DefaultTableAdapter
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
            tableMapping.DataSetTable = "tblWINDMO_Default"
            tableMapping.ColumnMappings.Add("FNAME", "FNAME")
            tableMapping.ColumnMappings.Add("STATE", "STATE")
            tableMapping.ColumnMappings.Add("STATION", "STATION")
            tableMapping.ColumnMappings.Add("LAT", "LAT")
            tableMapping.ColumnMappings.Add("LON", "LON")
            tableMapping.ColumnMappings.Add("ELEV", "ELEV")
            tableMapping.ColumnMappings.Add("WVL_01", "WVL_01")
            tableMapping.ColumnMappings.Add("WVL_02", "WVL_02")
            tableMapping.ColumnMappings.Add("WVL_03", "WVL_03")
            tableMapping.ColumnMappings.Add("WVL_04", "WVL_04")
            tableMapping.ColumnMappings.Add("WVL_05", "WVL_05")
            tableMapping.ColumnMappings.Add("WVL_06", "WVL_06")
            tableMapping.ColumnMappings.Add("WVL_07", "WVL_07")
            tableMapping.ColumnMappings.Add("WVL_08", "WVL_08")
            tableMapping.ColumnMappings.Add("WVL_09", "WVL_09")
            tableMapping.ColumnMappings.Add("WVL_10", "WVL_10")
            tableMapping.ColumnMappings.Add("WVL_11", "WVL_11")
            tableMapping.ColumnMappings.Add("WVL_12", "WVL_12")
            tableMapping.ColumnMappings.Add("DIR1_01", "DIR1_01")
            tableMapping.ColumnMappings.Add("DIR1_02", "DIR1_02")
            tableMapping.ColumnMappings.Add("DIR1_03", "DIR1_03")
            tableMapping.ColumnMappings.Add("DIR1_04", "DIR1_04")
            tableMapping.ColumnMappings.Add("DIR1_05", "DIR1_05")
            tableMapping.ColumnMappings.Add("DIR1_06", "DIR1_06")
            tableMapping.ColumnMappings.Add("DIR1_07", "DIR1_07")
            tableMapping.ColumnMappings.Add("DIR1_08", "DIR1_08")
            tableMapping.ColumnMappings.Add("DIR1_09", "DIR1_09")
            tableMapping.ColumnMappings.Add("DIR1_10", "DIR1_10")
            tableMapping.ColumnMappings.Add("DIR1_11", "DIR1_11")
            tableMapping.ColumnMappings.Add("DIR1_12", "DIR1_12")
            tableMapping.ColumnMappings.Add("DIR2_01", "DIR2_01")
            tableMapping.ColumnMappings.Add("DIR2_02", "DIR2_02")
            tableMapping.ColumnMappings.Add("DIR2_03", "DIR2_03")
            tableMapping.ColumnMappings.Add("DIR2_04", "DIR2_04")
            tableMapping.ColumnMappings.Add("DIR2_05", "DIR2_05")
            tableMapping.ColumnMappings.Add("DIR2_06", "DIR2_06")
            tableMapping.ColumnMappings.Add("DIR2_07", "DIR2_07")
            tableMapping.ColumnMappings.Add("DIR2_08", "DIR2_08")
            tableMapping.ColumnMappings.Add("DIR2_09", "DIR2_09")
            tableMapping.ColumnMappings.Add("DIR2_10", "DIR2_10")
            tableMapping.ColumnMappings.Add("DIR2_11", "DIR2_11")
            tableMapping.ColumnMappings.Add("DIR2_12", "DIR2_12")
            tableMapping.ColumnMappings.Add("DIR3_01", "DIR3_01")
            tableMapping.ColumnMappings.Add("DIR3_02", "DIR3_02")
            tableMapping.ColumnMappings.Add("DIR3_03", "DIR3_03")
            tableMapping.ColumnMappings.Add("DIR3_04", "DIR3_04")
            tableMapping.ColumnMappings.Add("DIR3_05", "DIR3_05")
            tableMapping.ColumnMappings.Add("DIR3_06", "DIR3_06")
            tableMapping.ColumnMappings.Add("DIR3_07", "DIR3_07")
            tableMapping.ColumnMappings.Add("DIR3_08", "DIR3_08")
            tableMapping.ColumnMappings.Add("DIR3_09", "DIR3_09")
            tableMapping.ColumnMappings.Add("DIR3_10", "DIR3_10")
            tableMapping.ColumnMappings.Add("DIR3_11", "DIR3_11")
            tableMapping.ColumnMappings.Add("DIR3_12", "DIR3_12")
            tableMapping.ColumnMappings.Add("DIR4_01", "DIR4_01")
            tableMapping.ColumnMappings.Add("DIR4_02", "DIR4_02")
            tableMapping.ColumnMappings.Add("DIR4_03", "DIR4_03")
            tableMapping.ColumnMappings.Add("DIR4_04", "DIR4_04")
            tableMapping.ColumnMappings.Add("DIR4_05", "DIR4_05")
            tableMapping.ColumnMappings.Add("DIR4_06", "DIR4_06")
            tableMapping.ColumnMappings.Add("DIR4_07", "DIR4_07")
            tableMapping.ColumnMappings.Add("DIR4_08", "DIR4_08")
            tableMapping.ColumnMappings.Add("DIR4_09", "DIR4_09")
            tableMapping.ColumnMappings.Add("DIR4_10", "DIR4_10")
            tableMapping.ColumnMappings.Add("DIR4_11", "DIR4_11")
            tableMapping.ColumnMappings.Add("DIR4_12", "DIR4_12")
            tableMapping.ColumnMappings.Add("DIR5_01", "DIR5_01")
            tableMapping.ColumnMappings.Add("DIR5_02", "DIR5_02")
            tableMapping.ColumnMappings.Add("DIR5_03", "DIR5_03")
            tableMapping.ColumnMappings.Add("DIR5_04", "DIR5_04")
            tableMapping.ColumnMappings.Add("DIR5_05", "DIR5_05")
            tableMapping.ColumnMappings.Add("DIR5_06", "DIR5_06")
            tableMapping.ColumnMappings.Add("DIR5_07", "DIR5_07")
            tableMapping.ColumnMappings.Add("DIR5_08", "DIR5_08")
            tableMapping.ColumnMappings.Add("DIR5_09", "DIR5_09")
            tableMapping.ColumnMappings.Add("DIR5_10", "DIR5_10")
            tableMapping.ColumnMappings.Add("DIR5_11", "DIR5_11")
            tableMapping.ColumnMappings.Add("DIR5_12", "DIR5_12")
            tableMapping.ColumnMappings.Add("DIR6_01", "DIR6_01")
            tableMapping.ColumnMappings.Add("DIR6_02", "DIR6_02")
            tableMapping.ColumnMappings.Add("DIR6_03", "DIR6_03")
            tableMapping.ColumnMappings.Add("DIR6_04", "DIR6_04")
            tableMapping.ColumnMappings.Add("DIR6_05", "DIR6_05")
            tableMapping.ColumnMappings.Add("DIR6_06", "DIR6_06")
            tableMapping.ColumnMappings.Add("DIR6_07", "DIR6_07")
            tableMapping.ColumnMappings.Add("DIR6_08", "DIR6_08")
            tableMapping.ColumnMappings.Add("DIR6_09", "DIR6_09")
            tableMapping.ColumnMappings.Add("DIR6_10", "DIR6_10")
            tableMapping.ColumnMappings.Add("DIR6_11", "DIR6_11")
            tableMapping.ColumnMappings.Add("DIR6_12", "DIR6_12")
            tableMapping.ColumnMappings.Add("DIR7_01", "DIR7_01")
            tableMapping.ColumnMappings.Add("DIR7_02", "DIR7_02")
            tableMapping.ColumnMappings.Add("DIR7_03", "DIR7_03")
            tableMapping.ColumnMappings.Add("DIR7_04", "DIR7_04")
            tableMapping.ColumnMappings.Add("DIR7_05", "DIR7_05")
            tableMapping.ColumnMappings.Add("DIR7_06", "DIR7_06")
            tableMapping.ColumnMappings.Add("DIR7_07", "DIR7_07")
            tableMapping.ColumnMappings.Add("DIR7_08", "DIR7_08")
            tableMapping.ColumnMappings.Add("DIR7_09", "DIR7_09")
            tableMapping.ColumnMappings.Add("DIR7_10", "DIR7_10")
            tableMapping.ColumnMappings.Add("DIR7_11", "DIR7_11")
            tableMapping.ColumnMappings.Add("DIR7_12", "DIR7_12")
            tableMapping.ColumnMappings.Add("DIR8_01", "DIR8_01")
            tableMapping.ColumnMappings.Add("DIR8_02", "DIR8_02")
            tableMapping.ColumnMappings.Add("DIR8_03", "DIR8_03")
            tableMapping.ColumnMappings.Add("DIR8_04", "DIR8_04")
            tableMapping.ColumnMappings.Add("DIR8_05", "DIR8_05")
            tableMapping.ColumnMappings.Add("DIR8_06", "DIR8_06")
            tableMapping.ColumnMappings.Add("DIR8_07", "DIR8_07")
            tableMapping.ColumnMappings.Add("DIR8_08", "DIR8_08")
            tableMapping.ColumnMappings.Add("DIR8_09", "DIR8_09")
            tableMapping.ColumnMappings.Add("DIR8_10", "DIR8_10")
            tableMapping.ColumnMappings.Add("DIR8_11", "DIR8_11")
            tableMapping.ColumnMappings.Add("DIR8_12", "DIR8_12")
            tableMapping.ColumnMappings.Add("DIR9_01", "DIR9_01")
            tableMapping.ColumnMappings.Add("DIR9_02", "DIR9_02")
            tableMapping.ColumnMappings.Add("DIR9_03", "DIR9_03")
            tableMapping.ColumnMappings.Add("DIR9_04", "DIR9_04")
            tableMapping.ColumnMappings.Add("DIR9_05", "DIR9_05")
            tableMapping.ColumnMappings.Add("DIR9_06", "DIR9_06")
            tableMapping.ColumnMappings.Add("DIR9_07", "DIR9_07")
            tableMapping.ColumnMappings.Add("DIR9_08", "DIR9_08")
            tableMapping.ColumnMappings.Add("DIR9_09", "DIR9_09")
            tableMapping.ColumnMappings.Add("DIR9_10", "DIR9_10")
            tableMapping.ColumnMappings.Add("DIR9_11", "DIR9_11")
            tableMapping.ColumnMappings.Add("DIR9_12", "DIR9_12")
            tableMapping.ColumnMappings.Add("DIR10_01", "DIR10_01")
            tableMapping.ColumnMappings.Add("DIR10_02", "DIR10_02")
            tableMapping.ColumnMappings.Add("DIR10_03", "DIR10_03")
            tableMapping.ColumnMappings.Add("DIR10_04", "DIR10_04")
            tableMapping.ColumnMappings.Add("DIR10_05", "DIR10_05")
            tableMapping.ColumnMappings.Add("DIR10_06", "DIR10_06")
            tableMapping.ColumnMappings.Add("DIR10_07", "DIR10_07")
            tableMapping.ColumnMappings.Add("DIR10_08", "DIR10_08")
            tableMapping.ColumnMappings.Add("DIR10_09", "DIR10_09")
            tableMapping.ColumnMappings.Add("DIR10_10", "DIR10_10")
            tableMapping.ColumnMappings.Add("DIR10_11", "DIR10_11")
            tableMapping.ColumnMappings.Add("DIR10_12", "DIR10_12")
            tableMapping.ColumnMappings.Add("DIR11_01", "DIR11_01")
            tableMapping.ColumnMappings.Add("DIR11_02", "DIR11_02")
            tableMapping.ColumnMappings.Add("DIR11_03", "DIR11_03")
            tableMapping.ColumnMappings.Add("DIR11_04", "DIR11_04")
            tableMapping.ColumnMappings.Add("DIR11_05", "DIR11_05")
            tableMapping.ColumnMappings.Add("DIR11_06", "DIR11_06")
            tableMapping.ColumnMappings.Add("DIR11_07", "DIR11_07")
            tableMapping.ColumnMappings.Add("DIR11_08", "DIR11_08")
            tableMapping.ColumnMappings.Add("DIR11_09", "DIR11_09")
            tableMapping.ColumnMappings.Add("DIR11_10", "DIR11_10")
            tableMapping.ColumnMappings.Add("DIR11_11", "DIR11_11")
            tableMapping.ColumnMappings.Add("DIR11_12", "DIR11_12")
            tableMapping.ColumnMappings.Add("DIR12_01", "DIR12_01")
            tableMapping.ColumnMappings.Add("DIR12_02", "DIR12_02")
            tableMapping.ColumnMappings.Add("DIR12_03", "DIR12_03")
            tableMapping.ColumnMappings.Add("DIR12_04", "DIR12_04")
            tableMapping.ColumnMappings.Add("DIR12_05", "DIR12_05")
            tableMapping.ColumnMappings.Add("DIR12_06", "DIR12_06")
            tableMapping.ColumnMappings.Add("DIR12_07", "DIR12_07")
            tableMapping.ColumnMappings.Add("DIR12_08", "DIR12_08")
            tableMapping.ColumnMappings.Add("DIR12_09", "DIR12_09")
            tableMapping.ColumnMappings.Add("DIR12_10", "DIR12_10")
            tableMapping.ColumnMappings.Add("DIR12_11", "DIR12_11")
            tableMapping.ColumnMappings.Add("DIR12_12", "DIR12_12")
            tableMapping.ColumnMappings.Add("DIR13_01", "DIR13_01")
            tableMapping.ColumnMappings.Add("DIR13_02", "DIR13_02")
            tableMapping.ColumnMappings.Add("DIR13_03", "DIR13_03")
            tableMapping.ColumnMappings.Add("DIR13_04", "DIR13_04")
            tableMapping.ColumnMappings.Add("DIR13_05", "DIR13_05")
            tableMapping.ColumnMappings.Add("DIR13_06", "DIR13_06")
            tableMapping.ColumnMappings.Add("DIR13_07", "DIR13_07")
            tableMapping.ColumnMappings.Add("DIR13_08", "DIR13_08")
            tableMapping.ColumnMappings.Add("DIR13_09", "DIR13_09")
            tableMapping.ColumnMappings.Add("DIR13_10", "DIR13_10")
            tableMapping.ColumnMappings.Add("DIR13_11", "DIR13_11")
            tableMapping.ColumnMappings.Add("DIR13_12", "DIR13_12")
            tableMapping.ColumnMappings.Add("DIR14_01", "DIR14_01")
            tableMapping.ColumnMappings.Add("DIR14_02", "DIR14_02")
            tableMapping.ColumnMappings.Add("DIR14_03", "DIR14_03")
            tableMapping.ColumnMappings.Add("DIR14_04", "DIR14_04")
            tableMapping.ColumnMappings.Add("DIR14_05", "DIR14_05")
            tableMapping.ColumnMappings.Add("DIR14_06", "DIR14_06")
            tableMapping.ColumnMappings.Add("DIR14_07", "DIR14_07")
            tableMapping.ColumnMappings.Add("DIR14_08", "DIR14_08")
            tableMapping.ColumnMappings.Add("DIR14_09", "DIR14_09")
            tableMapping.ColumnMappings.Add("DIR14_10", "DIR14_10")
            tableMapping.ColumnMappings.Add("DIR14_11", "DIR14_11")
            tableMapping.ColumnMappings.Add("DIR14_12", "DIR14_12")
            tableMapping.ColumnMappings.Add("DIR15_01", "DIR15_01")
            tableMapping.ColumnMappings.Add("DIR15_02", "DIR15_02")
            tableMapping.ColumnMappings.Add("DIR15_03", "DIR15_03")
            tableMapping.ColumnMappings.Add("DIR15_04", "DIR15_04")
            tableMapping.ColumnMappings.Add("DIR15_05", "DIR15_05")
            tableMapping.ColumnMappings.Add("DIR15_06", "DIR15_06")
            tableMapping.ColumnMappings.Add("DIR15_07", "DIR15_07")
            tableMapping.ColumnMappings.Add("DIR15_08", "DIR15_08")
            tableMapping.ColumnMappings.Add("DIR15_09", "DIR15_09")
            tableMapping.ColumnMappings.Add("DIR15_10", "DIR15_10")
            tableMapping.ColumnMappings.Add("DIR15_11", "DIR15_11")
            tableMapping.ColumnMappings.Add("DIR15_12", "DIR15_12")
            tableMapping.ColumnMappings.Add("DIR16_01", "DIR16_01")
            tableMapping.ColumnMappings.Add("DIR16_02", "DIR16_02")
            tableMapping.ColumnMappings.Add("DIR16_03", "DIR16_03")
            tableMapping.ColumnMappings.Add("DIR16_04", "DIR16_04")
            tableMapping.ColumnMappings.Add("DIR16_05", "DIR16_05")
            tableMapping.ColumnMappings.Add("DIR16_06", "DIR16_06")
            tableMapping.ColumnMappings.Add("DIR16_07", "DIR16_07")
            tableMapping.ColumnMappings.Add("DIR16_08", "DIR16_08")
            tableMapping.ColumnMappings.Add("DIR16_09", "DIR16_09")
            tableMapping.ColumnMappings.Add("DIR16_10", "DIR16_10")
            tableMapping.ColumnMappings.Add("DIR16_11", "DIR16_11")
            tableMapping.ColumnMappings.Add("DIR16_12", "DIR16_12")
            tableMapping.ColumnMappings.Add("DATETOUCHED", "DATETOUCHED")
            tableMapping.ColumnMappings.Add("WND_ID", "WND_ID")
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
            Me._commandCollection(0).CommandText = "SELECT FNAME, STATE, STATION, LAT, LON, ELEV, WVL_01, WVL_02, WVL_03, WVL_04, WVL_05, WVL_06, "& _ 
                    "WVL_07, WVL_08, WVL_09, WVL_10, WVL_11, WVL_12, DIR1_01, DIR1_02, DIR1_03, DIR1_04, DIR1_05, "& _ 
                    "DIR1_06, DIR1_07, DIR1_08, DIR1_09, DIR1_10, DIR1_11, DIR1_12, DIR2_01, DIR2_02, DIR2_03, DIR2_04, "& _ 
                    "DIR2_05, DIR2_06, DIR2_07, DIR2_08, DIR2_09, DIR2_10, DIR2_11, DIR2_12, DIR3_01, DIR3_02, DIR3_03, "& _ 
                    "DIR3_04, DIR3_05, DIR3_06, DIR3_07, DIR3_08, DIR3_09, DIR3_10, DIR3_11, DIR3_12, DIR4_01, DIR4_02, "& _ 
                    "DIR4_03, DIR4_04, DIR4_05, DIR4_06, DIR4_07, DIR4_08, DIR4_09, DIR4_10, DIR4_11, DIR4_12, DIR5_01, "& _ 
                    "DIR5_02, DIR5_03, DIR5_04, DIR5_05, DIR5_06, DIR5_07, DIR5_08, DIR5_09, DIR5_10, DIR5_11, DIR5_12, "& _ 
                    "DIR6_01, DIR6_02, DIR6_03, DIR6_04, DIR6_05, DIR6_06, DIR6_07, DIR6_08, DIR6_09, DIR6_10, DIR6_11, "& _ 
                    "DIR6_12, DIR7_01, DIR7_02, DIR7_03, DIR7_04, DIR7_05, DIR7_06, DIR7_07, DIR7_08, DIR7_09, DIR7_10, "& _ 
                    "DIR7_11, DIR7_12, DIR8_01, DIR8_02, DIR8_03, DIR8_04, DIR8_05, DIR8_06, DIR8_07, DIR8_08, DIR8_09, "& _ 
                    "DIR8_10, DIR8_11, DIR8_12, DIR9_01, DIR9_02, DIR9_03, DIR9_04, DIR9_05, DIR9_06, DIR9_07, DIR9_08, "& _ 
                    "DIR9_09, DIR9_10, DIR9_11, DIR9_12, DIR10_01, DIR10_02, DIR10_03, DIR10_04, DIR10_05, DIR10_06, "& _ 
                    "DIR10_07, DIR10_08, DIR10_09, DIR10_10, DIR10_11, DIR10_12, DIR11_01, DIR11_02, DIR11_03, DIR11_04, "& _ 
                    "DIR11_05, DIR11_06, DIR11_07, DIR11_08, DIR11_09, DIR11_10, DIR11_11, DIR11_12, DIR12_01, DIR12_02, "& _ 
                    "DIR12_03, DIR12_04, DIR12_05, DIR12_06, DIR12_07, DIR12_08, DIR12_09, DIR12_10, DIR12_11, DIR12_12, "& _ 
                    "DIR13_01, DIR13_02, DIR13_03, DIR13_04, DIR13_05, DIR13_06, DIR13_07, DIR13_08, DIR13_09, DIR13_10, "& _ 
                    "DIR13_11, DIR13_12, DIR14_01, DIR14_02, DIR14_03, DIR14_04, DIR14_05, DIR14_06, DIR14_07, DIR14_08, "& _ 
                    "DIR14_09, DIR14_10, DIR14_11, DIR14_12, DIR15_01, DIR15_02, DIR15_03, DIR15_04, DIR15_05, DIR15_06, "& _ 
                    "DIR15_07, DIR15_08, DIR15_09, DIR15_10, DIR15_11, DIR15_12, DIR16_01, DIR16_02, DIR16_03, DIR16_04, "& _ 
                    "DIR16_05, DIR16_06, DIR16_07, DIR16_08, DIR16_09, DIR16_10, DIR16_11, DIR16_12, DATETOUCHED, WND_ID "& _ 
                    "FROM tblWINDMO_Default"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsAlmanacDb.tblWINDMO_DefaultDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
