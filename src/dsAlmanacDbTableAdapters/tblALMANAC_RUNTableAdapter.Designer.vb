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
    Partial Public Class tblALMANAC_RUNTableAdapter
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
            tableMapping.DataSetTable = "tblALMANAC_RUN"
            tableMapping.ColumnMappings.Add("PROJ_ID", "PROJ_ID")
            tableMapping.ColumnMappings.Add("RUN_ID", "RUN_ID")
            tableMapping.ColumnMappings.Add("RUN_NAME", "RUN_NAME")
            tableMapping.ColumnMappings.Add("TITLE2", "TITLE2")
            tableMapping.ColumnMappings.Add("TITLE3", "TITLE3")
            tableMapping.ColumnMappings.Add("NBYR", "NBYR")
            tableMapping.ColumnMappings.Add("IYR", "IYR")
            tableMapping.ColumnMappings.Add("IBM", "IBM")
            tableMapping.ColumnMappings.Add("IDM", "IDM")
            tableMapping.ColumnMappings.Add("NIPD", "NIPD")
            tableMapping.ColumnMappings.Add("IPD", "IPD")
            tableMapping.ColumnMappings.Add("NGN", "NGN")
            tableMapping.ColumnMappings.Add("IGN", "IGN")
            tableMapping.ColumnMappings.Add("IGSD", "IGSD")
            tableMapping.ColumnMappings.Add("ET", "ET")
            tableMapping.ColumnMappings.Add("DA", "DA")
            tableMapping.ColumnMappings.Add("CN2", "CN2")
            tableMapping.ColumnMappings.Add("CHL", "CHL")
            tableMapping.ColumnMappings.Add("CHS", "CHS")
            tableMapping.ColumnMappings.Add("CHN", "CHN")
            tableMapping.ColumnMappings.Add("SN", "SN")
            tableMapping.ColumnMappings.Add("APM", "APM")
            tableMapping.ColumnMappings.Add("YLT", "YLT")
            tableMapping.ColumnMappings.Add("ELEV", "ELEV")
            tableMapping.ColumnMappings.Add("SNO", "SNO")
            tableMapping.ColumnMappings.Add("RCN", "RCN")
            tableMapping.ColumnMappings.Add("RTN", "RTN")
            tableMapping.ColumnMappings.Add("SL", "SL")
            tableMapping.ColumnMappings.Add("S", "S")
            tableMapping.ColumnMappings.Add("PEC", "PEC")
            tableMapping.ColumnMappings.Add("EQ", "EQ")
            tableMapping.ColumnMappings.Add("TP5", "TP5")
            tableMapping.ColumnMappings.Add("TP6", "TP6")
            tableMapping.ColumnMappings.Add("TP24", "TP24")
            tableMapping.ColumnMappings.Add("BTA", "BTA")
            tableMapping.ColumnMappings.Add("EXPK", "EXPK")
            tableMapping.ColumnMappings.Add("WPM_ID", "WPM_ID")
            tableMapping.ColumnMappings.Add("FL", "FL")
            tableMapping.ColumnMappings.Add("FW", "FW")
            tableMapping.ColumnMappings.Add("ANG", "ANG")
            tableMapping.ColumnMappings.Add("STD", "STD")
            tableMapping.ColumnMappings.Add("SWV", "SWV")
            tableMapping.ColumnMappings.Add("CF", "CF")
            tableMapping.ColumnMappings.Add("ACW", "ACW")
            tableMapping.ColumnMappings.Add("WND_ID", "WND_ID")
            tableMapping.ColumnMappings.Add("SOIL_ID", "SOIL_ID")
            tableMapping.ColumnMappings.Add("MGT_ID", "MGT_ID")
            tableMapping.ColumnMappings.Add("PRNT_ID", "PRNT_ID")
            tableMapping.ColumnMappings.Add("WTH", "WTH")
            tableMapping.ColumnMappings.Add("CO2", "CO2")
            tableMapping.ColumnMappings.Add("GZLM", "GZLM")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM tblALMANAC_RUN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (RUN_ID = ?) AND (? = 1 AND PROJ_ID IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PROJ_ID = ?) AND (? = 1 AND RUN_NAME IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RUN_NAME = ?) AND (? = 1 AND TITLE2 IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TITLE2 = ?) AND (? = 1 AND TITLE3 IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TITLE3 = ?) AND (? = 1 AND NBYR IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NBYR = ?) AND (? = 1 AND IYR IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IYR = ?) AND (? = 1 AND IBM IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IBM = ?) AND (? = 1 AND IDM IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IDM = ?) AND (? = 1 AND NIPD IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NIPD = ?) AND (? = 1 AND IPD IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IPD = ?) AND (? = 1 AND NGN IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NGN = ?) AND (? = 1 AND IGN IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IGN = ?) AND (? = 1 AND IGSD IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IGSD = ?) AND (? = 1 AND ET IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ET = ?) AND (? = 1 AND DA IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DA = ?)"& _ 
                " AND (? = 1 AND CN2 IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CN2 = ?) AND (? = 1 AND CHL IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CHL = ?) AND (? = 1 AND CHS IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CHS = ?) AND (? = 1 AND CHN IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CHN = ?) AND (? = 1 AND SN IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SN = ?) AND (? = 1 AND APM IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         APM = ?) AND (? = 1 AND YLT IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         YLT = ?) AND (? = 1 AND ELEV IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ELEV = ?) AND (? = 1 AND SNO IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SNO = ?) AND (? = 1 AND RCN IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RCN = ?) AND (? = 1 AND RTN IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RTN = ?) AND (? = 1 AND SL IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SL = ?) AND (? = 1 AND S IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         S = ?) AND"& _ 
                " (? = 1 AND PEC IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PEC = ?) AND (? = 1 AND EQ IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         EQ = ?) AND (? = 1 AND TP5 IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TP5 = ?) AND (? = 1 AND TP6 IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TP6 = ?) AND (? = 1 AND TP24 IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TP24 = ?) AND (? = 1 AND BTA IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BTA = ?) AND (? = 1 AND EXPK IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         EXPK = ?) AND (? = 1 AND WPM_ID IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         WPM_ID = ?) AND (? = 1 AND FL IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FL = ?) AND (?"& _ 
                " = 1 AND FW IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         FW = ?) AND (? = 1 AND ANG IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ANG = ?) AND (? = 1 AND STD IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         STD = ?) AND (? = 1 AND SWV IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SWV = ?) AND (? = 1 AND CF IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CF = ?) AND (? = 1 AND ACW IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " ACW = ?) AND (? = 1 AND WND_ID IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         WND_ID = ?) AND (? = 1 AND SOIL_ID IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SOIL_ID = ?) AND (? = 1 AND MGT_ID IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         MGT_ID = ?) AND (? = 1 AND PRNT_ID IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PRNT_ID = ?) AND (? = 1 AND WT"& _ 
                "H IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         WTH = ?) AND (? = 1 AND CO2 IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CO2 = ?) AND (? = 1 AND GZLM IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         GZLM = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PROJ_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PROJ_ID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PROJ_ID1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PROJ_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_NAME", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_NAME", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_NAME1", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE21", Global.System.Data.OleDb.OleDbType.WChar, 80, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE31", Global.System.Data.OleDb.OleDbType.WChar, 80, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE3", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NBYR", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NBYR", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NBYR1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NBYR", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IYR", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IYR", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IYR1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IYR", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IBM", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IBM", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IBM1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IBM", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IDM", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IDM", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IDM1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IDM", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NIPD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NIPD", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NIPD1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NIPD", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IPD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IPD", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IPD1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IPD", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NGN", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NGN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NGN1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NGN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGN", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGN1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGSD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGSD", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGSD1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGSD", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ET", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ET1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ET", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DA", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "DA", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DA1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "DA", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CN2", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CN2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CN21", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CN2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHL", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHL1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHS", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHS", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHS1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHS", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHN1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SN1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("APM", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "APM", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("APM1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "APM", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("YLT", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "YLT", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("YLT1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "YLT", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ELEV", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ELEV", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ELEV1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ELEV", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SNO", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SNO", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SNO1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SNO", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RCN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RCN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RCN1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RCN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RTN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RTN", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RTN1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RTN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SL", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SL1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("S", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "S", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("S1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "S", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PEC", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "PEC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PEC1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "PEC", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EQ", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EQ", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EQ1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EQ", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP5", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP51", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP5", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP6", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP61", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP6", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP24", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP241", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP24", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BTA", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "BTA", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BTA1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "BTA", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EXPK", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EXPK", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EXPK1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EXPK", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WPM_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WPM_ID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WPM_ID1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WPM_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FL", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FL1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FW", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FW", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FW1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FW", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ANG", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ANG", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ANG1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ANG", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("STD", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "STD", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("STD1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "STD", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SWV", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SWV", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SWV1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SWV", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CF", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CF", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CF1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CF", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ACW", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ACW", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ACW1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ACW", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WND_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WND_ID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WND_ID1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WND_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SOIL_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SOIL_ID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SOIL_ID1", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SOIL_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MGT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MGT_ID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MGT_ID1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MGT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PRNT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRNT_ID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PRNT_ID1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRNT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WTH", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WTH", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WTH1", Global.System.Data.OleDb.OleDbType.WChar, 12, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WTH", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO2", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "CO2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO21", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "CO2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GZLM", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "GZLM", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GZLM1", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "GZLM", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO tblALMANAC_RUN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (PROJ_ID, RUN_ID, RUN_NAME, TITLE2, TITLE3"& _ 
                ", NBYR, IYR, IBM, IDM, NIPD, IPD, NGN, IGN, IGSD, ET, DA, CN2, CHL, CHS, CHN, SN, APM"& _ 
                ", YLT, ELEV, SNO, RCN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RTN, SL, S, PEC, EQ, TP5, TP6, TP24, BTA, EXPK, WPM_ID, FL, FW, ANG, S"& _ 
                "TD, SWV, CF, ACW, WND_ID, SOIL_ID, MGT_ID, PRNT_ID, WTH, CO2, GZLM)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PROJ_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_NAME", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE2", Global.System.Data.OleDb.OleDbType.WChar, 80, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE3", Global.System.Data.OleDb.OleDbType.WChar, 80, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NBYR", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NBYR", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IYR", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IYR", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IBM", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IBM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IDM", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IDM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NIPD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NIPD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IPD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IPD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NGN", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NGN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGN", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGSD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGSD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DA", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "DA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CN2", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CN2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHS", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("APM", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "APM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("YLT", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "YLT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ELEV", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ELEV", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SNO", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SNO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RCN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RCN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RTN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RTN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("S", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "S", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PEC", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "PEC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EQ", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EQ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP5", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP6", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP24", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP24", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BTA", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "BTA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EXPK", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EXPK", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WPM_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WPM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FW", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ANG", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ANG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("STD", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "STD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SWV", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SWV", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CF", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CF", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ACW", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ACW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WND_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WND_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SOIL_ID", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SOIL_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MGT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MGT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PRNT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRNT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WTH", Global.System.Data.OleDb.OleDbType.WChar, 12, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WTH", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO2", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "CO2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GZLM", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "GZLM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       tblALMANAC_RUN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                PROJ_ID = ?, RUN_ID = ?, RUN_NAME = "& _ 
                "?, TITLE2 = ?, TITLE3 = ?, NBYR = ?, IYR = ?, IBM = ?, IDM = ?, NIPD = ?, IPD = ?, N"& _ 
                "GN = ?, IGN = ?, IGSD = ?, ET = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DA = ?, CN2 = ?, CHL = ?, CHS = ?, CHN "& _ 
                "= ?, SN = ?, APM = ?, YLT = ?, ELEV = ?, SNO = ?, RCN = ?, RTN = ?, SL = ?, S = ?, P"& _ 
                "EC = ?, EQ = ?, TP5 = ?, TP6 = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TP24 = ?, BTA = ?, EXPK = ?, WPM_ID = ?, "& _ 
                "FL = ?, FW = ?, ANG = ?, STD = ?, SWV = ?, CF = ?, ACW = ?, WND_ID = ?, SOIL_ID = ?,"& _ 
                " MGT_ID = ?, PRNT_ID = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         WTH = ?, CO2 = ?, GZLM = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (RUN_ID = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PROJ_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RUN_NAME", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE2", Global.System.Data.OleDb.OleDbType.WChar, 80, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TITLE3", Global.System.Data.OleDb.OleDbType.WChar, 80, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TITLE3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NBYR", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NBYR", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IYR", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IYR", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IBM", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IBM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IDM", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IDM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NIPD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NIPD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IPD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IPD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NGN", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NGN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGN", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IGSD", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IGSD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DA", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "DA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CN2", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CN2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHS", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CHN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CHN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("APM", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "APM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("YLT", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "YLT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ELEV", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ELEV", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SNO", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SNO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RCN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RCN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RTN", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "RTN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("S", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "S", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PEC", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "PEC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EQ", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EQ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP5", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP6", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TP24", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "TP24", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BTA", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "BTA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EXPK", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "EXPK", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WPM_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WPM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FL", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FW", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "FW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ANG", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ANG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("STD", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "STD", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SWV", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "SWV", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CF", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "CF", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ACW", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ACW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WND_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WND_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SOIL_ID", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SOIL_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MGT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MGT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PRNT_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRNT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("WTH", Global.System.Data.OleDb.OleDbType.WChar, 12, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "WTH", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CO2", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "CO2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GZLM", Global.System.Data.OleDb.OleDbType.[Single], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(0,Byte), "GZLM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_RUN_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RUN_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ALMANACConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        PROJ_ID, RUN_ID, RUN_NAME, TITLE2, TITLE3, NBYR, IYR, IBM, IDM,"& _ 
                " NIPD, IPD, NGN, IGN, IGSD, ET, DA, CN2, CHL, CHS, CHN, SN, APM, YLT, ELEV, SNO, RC"& _ 
                "N, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         RTN, SL, S, PEC, EQ, TP5, TP6, TP24, BTA"& _ 
                ", EXPK, WPM_ID, FL, FW, ANG, STD, SWV, CF, ACW, WND_ID, SOIL_ID, MGT_ID, PRNT_ID, W"& _ 
                "TH, CO2, GZLM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblALMANAC_RUN"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        ACW, ANG, APM, BTA, CF, CHL, CHN, CHS, CN2, CO2, DA, ELEV, EQ"& _ 
                ", ET, EXPK, FL, FW, IBM, IDM, IGN, IGSD, IPD, IYR, MGT_ID, NBYR, NGN, NIPD, PEC, PR"& _ 
                "NT_ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PROJ_ID, RCN, RTN, RUN_ID, RUN_NAME, S"& _ 
                ", SL, SN, SNO, SOIL_ID, STD, SWV, TITLE2, TITLE3, TP24, TP5, TP6, WND_ID, WPM_ID, WT"& _ 
                "H, YLT, GZLM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblALMANAC_RUN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                "        (PROJ_ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PROJ_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsAlmanacDb.tblALMANAC_RUNDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsAlmanacDb.tblALMANAC_RUNDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsAlmanacDb.tblALMANAC_RUNDataTable = New dsAlmanacDb.tblALMANAC_RUNDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPROJ_ID(ByVal dataTable As dsAlmanacDb.tblALMANAC_RUNDataTable, ByVal PROJ_ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PROJ_ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPROJ_ID(ByVal PROJ_ID As Integer) As dsAlmanacDb.tblALMANAC_RUNDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PROJ_ID,Integer)
            Dim dataTable As dsAlmanacDb.tblALMANAC_RUNDataTable = New dsAlmanacDb.tblALMANAC_RUNDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsAlmanacDb.tblALMANAC_RUNDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsAlmanacDb) As Integer
            Return Me.Adapter.Update(dataSet, "tblALMANAC_RUN")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal RUN_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PROJ_ID As Integer,  _
                    ByVal PROJ_ID1 As Integer,  _
                    ByVal RUN_NAME As String,  _
                    ByVal RUN_NAME1 As String,  _
                    ByVal TITLE2 As String,  _
                    ByVal TITLE21 As String,  _
                    ByVal TITLE3 As String,  _
                    ByVal TITLE31 As String,  _
                    ByVal NBYR As Global.System.Nullable(Of Integer),  _
                    ByVal NBYR1 As Global.System.Nullable(Of Integer),  _
                    ByVal IYR As Global.System.Nullable(Of Integer),  _
                    ByVal IYR1 As Global.System.Nullable(Of Integer),  _
                    ByVal IBM As Global.System.Nullable(Of Integer),  _
                    ByVal IBM1 As Global.System.Nullable(Of Integer),  _
                    ByVal IDM As Global.System.Nullable(Of Integer),  _
                    ByVal IDM1 As Global.System.Nullable(Of Integer),  _
                    ByVal NIPD As Global.System.Nullable(Of Integer),  _
                    ByVal NIPD1 As Global.System.Nullable(Of Integer),  _
                    ByVal IPD As Global.System.Nullable(Of Integer),  _
                    ByVal IPD1 As Global.System.Nullable(Of Integer),  _
                    ByVal NGN As Global.System.Nullable(Of Integer),  _
                    ByVal NGN1 As Global.System.Nullable(Of Integer),  _
                    ByVal IGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGN1 As Global.System.Nullable(Of Integer),  _
                    ByVal IGSD As Global.System.Nullable(Of Integer),  _
                    ByVal IGSD1 As Global.System.Nullable(Of Integer),  _
                    ByVal ET As Global.System.Nullable(Of Integer),  _
                    ByVal ET1 As Global.System.Nullable(Of Integer),  _
                    ByVal DA As Global.System.Nullable(Of Decimal),  _
                    ByVal DA1 As Global.System.Nullable(Of Decimal),  _
                    ByVal CN2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CN21 As Global.System.Nullable(Of Decimal),  _
                    ByVal CHL As Global.System.Nullable(Of Decimal),  _
                    ByVal CHL1 As Global.System.Nullable(Of Decimal),  _
                    ByVal CHS As Global.System.Nullable(Of Decimal),  _
                    ByVal CHS1 As Global.System.Nullable(Of Decimal),  _
                    ByVal CHN As Global.System.Nullable(Of Decimal),  _
                    ByVal CHN1 As Global.System.Nullable(Of Decimal),  _
                    ByVal SN As Global.System.Nullable(Of Decimal),  _
                    ByVal SN1 As Global.System.Nullable(Of Decimal),  _
                    ByVal APM As Global.System.Nullable(Of Decimal),  _
                    ByVal APM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal YLT As Global.System.Nullable(Of Decimal),  _
                    ByVal YLT1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ELEV As Global.System.Nullable(Of Decimal),  _
                    ByVal ELEV1 As Global.System.Nullable(Of Decimal),  _
                    ByVal SNO As Global.System.Nullable(Of Decimal),  _
                    ByVal SNO1 As Global.System.Nullable(Of Decimal),  _
                    ByVal RCN As Global.System.Nullable(Of Decimal),  _
                    ByVal RCN1 As Global.System.Nullable(Of Decimal),  _
                    ByVal RTN As Global.System.Nullable(Of Decimal),  _
                    ByVal RTN1 As Global.System.Nullable(Of Decimal),  _
                    ByVal SL As Global.System.Nullable(Of Decimal),  _
                    ByVal SL1 As Global.System.Nullable(Of Decimal),  _
                    ByVal S As Global.System.Nullable(Of Decimal),  _
                    ByVal S1 As Global.System.Nullable(Of Decimal),  _
                    ByVal PEC As Global.System.Nullable(Of Decimal),  _
                    ByVal PEC1 As Global.System.Nullable(Of Decimal),  _
                    ByVal EQ As Global.System.Nullable(Of Decimal),  _
                    ByVal EQ1 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP51 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP61 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP24 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP241 As Global.System.Nullable(Of Decimal),  _
                    ByVal BTA As Global.System.Nullable(Of Decimal),  _
                    ByVal BTA1 As Global.System.Nullable(Of Decimal),  _
                    ByVal EXPK As Global.System.Nullable(Of Decimal),  _
                    ByVal EXPK1 As Global.System.Nullable(Of Decimal),  _
                    ByVal WPM_ID As Global.System.Nullable(Of Integer),  _
                    ByVal WPM_ID1 As Global.System.Nullable(Of Integer),  _
                    ByVal FL As Global.System.Nullable(Of Decimal),  _
                    ByVal FL1 As Global.System.Nullable(Of Decimal),  _
                    ByVal FW As Global.System.Nullable(Of Decimal),  _
                    ByVal FW1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ANG As Global.System.Nullable(Of Decimal),  _
                    ByVal ANG1 As Global.System.Nullable(Of Decimal),  _
                    ByVal STD As Global.System.Nullable(Of Decimal),  _
                    ByVal STD1 As Global.System.Nullable(Of Decimal),  _
                    ByVal SWV As Global.System.Nullable(Of Decimal),  _
                    ByVal SWV1 As Global.System.Nullable(Of Decimal),  _
                    ByVal CF As Global.System.Nullable(Of Decimal),  _
                    ByVal CF1 As Global.System.Nullable(Of Decimal),  _
                    ByVal ACW As Global.System.Nullable(Of Decimal),  _
                    ByVal ACW1 As Global.System.Nullable(Of Decimal),  _
                    ByVal WND_ID As Global.System.Nullable(Of Integer),  _
                    ByVal WND_ID1 As Global.System.Nullable(Of Integer),  _
                    ByVal SOIL_ID As String,  _
                    ByVal SOIL_ID1 As String,  _
                    ByVal MGT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal MGT_ID1 As Global.System.Nullable(Of Integer),  _
                    ByVal PRNT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PRNT_ID1 As Global.System.Nullable(Of Integer),  _
                    ByVal WTH As String,  _
                    ByVal WTH1 As String,  _
                    ByVal CO2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CO21 As Global.System.Nullable(Of Decimal),  _
                    ByVal GZLM As Global.System.Nullable(Of Decimal),  _
                    ByVal GZLM1 As Global.System.Nullable(Of Decimal)) As Integer
            If (RUN_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(RUN_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(PROJ_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(PROJ_ID1,Integer)
            If (RUN_NAME Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(RUN_NAME,String)
            End If
            If (RUN_NAME1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(RUN_NAME1,String)
            End If
            If (TITLE2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(TITLE2,String)
            End If
            If (TITLE21 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(TITLE21,String)
            End If
            If (TITLE3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(TITLE3,String)
            End If
            If (TITLE31 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(TITLE31,String)
            End If
            If (NBYR.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(NBYR.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (NBYR1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(NBYR1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IYR.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(IYR.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IYR1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(IYR1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IBM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(IBM.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (IBM1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(IBM1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IDM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(IDM.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (IDM1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(IDM1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (NIPD.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(NIPD.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NIPD1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(NIPD1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (IPD.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(IPD.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (IPD1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(IPD1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (NGN.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(NGN.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (NGN1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(NGN1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (IGN.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(IGN.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (IGN1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(IGN1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (IGSD.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(IGSD.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (IGSD1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(IGSD1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ET.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(ET.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ET1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(ET1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(DA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DA1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(DA1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CN2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(CN2.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (CN21.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(CN21.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CHL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(CHL.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CHL1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(CHL1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CHS.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(CHS.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CHS1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(CHS1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CHN.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(CHN.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (CHN1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(CHN1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SN.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(SN.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SN1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(SN1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (APM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(APM.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (APM1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(APM1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (YLT.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(YLT.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (YLT1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(YLT1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ELEV.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(ELEV.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ELEV1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(ELEV1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SNO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(SNO.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (SNO1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(SNO1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RCN.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(RCN.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RCN1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(RCN1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (RTN.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(RTN.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RTN1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(RTN1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (SL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(SL.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SL1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(SL1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (S.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(S.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (S1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(S1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PEC.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(PEC.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PEC1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(PEC1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (EQ.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(EQ.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (EQ1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(EQ1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TP5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(TP5.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (TP51.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(TP51.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TP6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(TP6.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TP61.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(TP61.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TP24.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(TP24.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (TP241.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(TP241.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (BTA.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(BTA.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (BTA1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(BTA1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (EXPK.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(EXPK.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (EXPK1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(EXPK1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (WPM_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(WPM_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (WPM_ID1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(WPM_ID1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(FL.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (FL1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(FL1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(FW.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (FW1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(FW1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ANG.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(ANG.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ANG1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(ANG1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (STD.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(STD.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (STD1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(STD1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (SWV.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(SWV.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (SWV1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(SWV1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (CF.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(CF.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (CF1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(CF1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (ACW.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(ACW.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (ACW1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(ACW1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (WND_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(WND_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (WND_ID1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(WND_ID1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (SOIL_ID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(SOIL_ID,String)
            End If
            If (SOIL_ID1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(SOIL_ID1,String)
            End If
            If (MGT_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(MGT_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (MGT_ID1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(MGT_ID1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (PRNT_ID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(PRNT_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PRNT_ID1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(PRNT_ID1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (WTH Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(WTH,String)
            End If
            If (WTH1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(WTH1,String)
            End If
            If (CO2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(CO2.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (CO21.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(CO21.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (GZLM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(GZLM.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (GZLM1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(GZLM1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal RUN_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RUN_NAME As String,  _
                    ByVal TITLE2 As String,  _
                    ByVal TITLE3 As String,  _
                    ByVal NBYR As Global.System.Nullable(Of Integer),  _
                    ByVal IYR As Global.System.Nullable(Of Integer),  _
                    ByVal IBM As Global.System.Nullable(Of Integer),  _
                    ByVal IDM As Global.System.Nullable(Of Integer),  _
                    ByVal NIPD As Global.System.Nullable(Of Integer),  _
                    ByVal IPD As Global.System.Nullable(Of Integer),  _
                    ByVal NGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGSD As Global.System.Nullable(Of Integer),  _
                    ByVal ET As Global.System.Nullable(Of Integer),  _
                    ByVal DA As Global.System.Nullable(Of Decimal),  _
                    ByVal CN2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CHL As Global.System.Nullable(Of Decimal),  _
                    ByVal CHS As Global.System.Nullable(Of Decimal),  _
                    ByVal CHN As Global.System.Nullable(Of Decimal),  _
                    ByVal SN As Global.System.Nullable(Of Decimal),  _
                    ByVal APM As Global.System.Nullable(Of Decimal),  _
                    ByVal YLT As Global.System.Nullable(Of Decimal),  _
                    ByVal ELEV As Global.System.Nullable(Of Decimal),  _
                    ByVal SNO As Global.System.Nullable(Of Decimal),  _
                    ByVal RCN As Global.System.Nullable(Of Decimal),  _
                    ByVal RTN As Global.System.Nullable(Of Decimal),  _
                    ByVal SL As Global.System.Nullable(Of Decimal),  _
                    ByVal S As Global.System.Nullable(Of Decimal),  _
                    ByVal PEC As Global.System.Nullable(Of Decimal),  _
                    ByVal EQ As Global.System.Nullable(Of Decimal),  _
                    ByVal TP5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP24 As Global.System.Nullable(Of Decimal),  _
                    ByVal BTA As Global.System.Nullable(Of Decimal),  _
                    ByVal EXPK As Global.System.Nullable(Of Decimal),  _
                    ByVal WPM_ID As Global.System.Nullable(Of Integer),  _
                    ByVal FL As Global.System.Nullable(Of Decimal),  _
                    ByVal FW As Global.System.Nullable(Of Decimal),  _
                    ByVal ANG As Global.System.Nullable(Of Decimal),  _
                    ByVal STD As Global.System.Nullable(Of Decimal),  _
                    ByVal SWV As Global.System.Nullable(Of Decimal),  _
                    ByVal CF As Global.System.Nullable(Of Decimal),  _
                    ByVal ACW As Global.System.Nullable(Of Decimal),  _
                    ByVal WND_ID As Global.System.Nullable(Of Integer),  _
                    ByVal SOIL_ID As String,  _
                    ByVal MGT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PRNT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal WTH As String,  _
                    ByVal CO2 As Global.System.Nullable(Of Decimal),  _
                    ByVal GZLM As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(PROJ_ID,Integer)
            If (RUN_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(RUN_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (RUN_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RUN_NAME,String)
            End If
            If (TITLE2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TITLE2,String)
            End If
            If (TITLE3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TITLE3,String)
            End If
            If (NBYR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(NBYR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IYR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IYR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IBM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IBM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IDM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IDM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (NIPD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(NIPD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IPD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IPD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (NGN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NGN.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IGN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(IGN.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IGSD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(IGSD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ET.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ET.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CN2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CN2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CHL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CHL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CHS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CHS.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CHN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CHN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (APM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(APM.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (YLT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(YLT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ELEV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ELEV.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (SNO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SNO.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RCN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(RCN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (RTN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(RTN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (S.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(S.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PEC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PEC.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(EQ.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TP5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TP5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TP6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TP6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TP24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(TP24.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BTA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BTA.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (EXPK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(EXPK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (WPM_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(WPM_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FL.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FW.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ANG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ANG.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (STD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(STD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SWV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SWV.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CF.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ACW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ACW.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (WND_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(WND_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SOIL_ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SOIL_ID,String)
            End If
            If (MGT_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(MGT_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PRNT_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PRNT_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (WTH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(WTH,String)
            End If
            If (CO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CO2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (GZLM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(GZLM.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal RUN_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RUN_NAME As String,  _
                    ByVal TITLE2 As String,  _
                    ByVal TITLE3 As String,  _
                    ByVal NBYR As Global.System.Nullable(Of Integer),  _
                    ByVal IYR As Global.System.Nullable(Of Integer),  _
                    ByVal IBM As Global.System.Nullable(Of Integer),  _
                    ByVal IDM As Global.System.Nullable(Of Integer),  _
                    ByVal NIPD As Global.System.Nullable(Of Integer),  _
                    ByVal IPD As Global.System.Nullable(Of Integer),  _
                    ByVal NGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGSD As Global.System.Nullable(Of Integer),  _
                    ByVal ET As Global.System.Nullable(Of Integer),  _
                    ByVal DA As Global.System.Nullable(Of Decimal),  _
                    ByVal CN2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CHL As Global.System.Nullable(Of Decimal),  _
                    ByVal CHS As Global.System.Nullable(Of Decimal),  _
                    ByVal CHN As Global.System.Nullable(Of Decimal),  _
                    ByVal SN As Global.System.Nullable(Of Decimal),  _
                    ByVal APM As Global.System.Nullable(Of Decimal),  _
                    ByVal YLT As Global.System.Nullable(Of Decimal),  _
                    ByVal ELEV As Global.System.Nullable(Of Decimal),  _
                    ByVal SNO As Global.System.Nullable(Of Decimal),  _
                    ByVal RCN As Global.System.Nullable(Of Decimal),  _
                    ByVal RTN As Global.System.Nullable(Of Decimal),  _
                    ByVal SL As Global.System.Nullable(Of Decimal),  _
                    ByVal S As Global.System.Nullable(Of Decimal),  _
                    ByVal PEC As Global.System.Nullable(Of Decimal),  _
                    ByVal EQ As Global.System.Nullable(Of Decimal),  _
                    ByVal TP5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP24 As Global.System.Nullable(Of Decimal),  _
                    ByVal BTA As Global.System.Nullable(Of Decimal),  _
                    ByVal EXPK As Global.System.Nullable(Of Decimal),  _
                    ByVal WPM_ID As Global.System.Nullable(Of Integer),  _
                    ByVal FL As Global.System.Nullable(Of Decimal),  _
                    ByVal FW As Global.System.Nullable(Of Decimal),  _
                    ByVal ANG As Global.System.Nullable(Of Decimal),  _
                    ByVal STD As Global.System.Nullable(Of Decimal),  _
                    ByVal SWV As Global.System.Nullable(Of Decimal),  _
                    ByVal CF As Global.System.Nullable(Of Decimal),  _
                    ByVal ACW As Global.System.Nullable(Of Decimal),  _
                    ByVal WND_ID As Global.System.Nullable(Of Integer),  _
                    ByVal SOIL_ID As String,  _
                    ByVal MGT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PRNT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal WTH As String,  _
                    ByVal CO2 As Global.System.Nullable(Of Decimal),  _
                    ByVal GZLM As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RUN_ID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PROJ_ID,Integer)
            If (RUN_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(RUN_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (RUN_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RUN_NAME,String)
            End If
            If (TITLE2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TITLE2,String)
            End If
            If (TITLE3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TITLE3,String)
            End If
            If (NBYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NBYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IBM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IBM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IDM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IDM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (NIPD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(NIPD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IPD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IPD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (NGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NGN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IGN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IGSD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IGSD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ET.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ET.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CN2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CN2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CHL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CHL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CHS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CHS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CHN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CHN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (APM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(APM.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (YLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(YLT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ELEV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ELEV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (SNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SNO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RCN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RCN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (RTN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(RTN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (S.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(S.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PEC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PEC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(EQ.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TP5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TP5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TP6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(TP6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TP24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(TP24.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BTA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(BTA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (EXPK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(EXPK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (WPM_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(WPM_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(FL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(FW.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ANG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ANG.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (STD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(STD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SWV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SWV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CF.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ACW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ACW.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (WND_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(WND_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SOIL_ID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SOIL_ID,String)
            End If
            If (MGT_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(MGT_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PRNT_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PRNT_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (WTH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(WTH,String)
            End If
            If (CO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(CO2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (GZLM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(GZLM.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_RUN_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_RUN_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PROJ_ID As Integer,  _
                    ByVal RUN_NAME As String,  _
                    ByVal TITLE2 As String,  _
                    ByVal TITLE3 As String,  _
                    ByVal NBYR As Global.System.Nullable(Of Integer),  _
                    ByVal IYR As Global.System.Nullable(Of Integer),  _
                    ByVal IBM As Global.System.Nullable(Of Integer),  _
                    ByVal IDM As Global.System.Nullable(Of Integer),  _
                    ByVal NIPD As Global.System.Nullable(Of Integer),  _
                    ByVal IPD As Global.System.Nullable(Of Integer),  _
                    ByVal NGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGSD As Global.System.Nullable(Of Integer),  _
                    ByVal ET As Global.System.Nullable(Of Integer),  _
                    ByVal DA As Global.System.Nullable(Of Decimal),  _
                    ByVal CN2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CHL As Global.System.Nullable(Of Decimal),  _
                    ByVal CHS As Global.System.Nullable(Of Decimal),  _
                    ByVal CHN As Global.System.Nullable(Of Decimal),  _
                    ByVal SN As Global.System.Nullable(Of Decimal),  _
                    ByVal APM As Global.System.Nullable(Of Decimal),  _
                    ByVal YLT As Global.System.Nullable(Of Decimal),  _
                    ByVal ELEV As Global.System.Nullable(Of Decimal),  _
                    ByVal SNO As Global.System.Nullable(Of Decimal),  _
                    ByVal RCN As Global.System.Nullable(Of Decimal),  _
                    ByVal RTN As Global.System.Nullable(Of Decimal),  _
                    ByVal SL As Global.System.Nullable(Of Decimal),  _
                    ByVal S As Global.System.Nullable(Of Decimal),  _
                    ByVal PEC As Global.System.Nullable(Of Decimal),  _
                    ByVal EQ As Global.System.Nullable(Of Decimal),  _
                    ByVal TP5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TP24 As Global.System.Nullable(Of Decimal),  _
                    ByVal BTA As Global.System.Nullable(Of Decimal),  _
                    ByVal EXPK As Global.System.Nullable(Of Decimal),  _
                    ByVal WPM_ID As Global.System.Nullable(Of Integer),  _
                    ByVal FL As Global.System.Nullable(Of Decimal),  _
                    ByVal FW As Global.System.Nullable(Of Decimal),  _
                    ByVal ANG As Global.System.Nullable(Of Decimal),  _
                    ByVal STD As Global.System.Nullable(Of Decimal),  _
                    ByVal SWV As Global.System.Nullable(Of Decimal),  _
                    ByVal CF As Global.System.Nullable(Of Decimal),  _
                    ByVal ACW As Global.System.Nullable(Of Decimal),  _
                    ByVal WND_ID As Global.System.Nullable(Of Integer),  _
                    ByVal SOIL_ID As String,  _
                    ByVal MGT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PRNT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal WTH As String,  _
                    ByVal CO2 As Global.System.Nullable(Of Decimal),  _
                    ByVal GZLM As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RUN_ID As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(PROJ_ID, Original_RUN_ID, RUN_NAME, TITLE2, TITLE3, NBYR, IYR, IBM, IDM, NIPD, IPD, NGN, IGN, IGSD, ET, DA, CN2, CHL, CHS, CHN, SN, APM, YLT, ELEV, SNO, RCN, RTN, SL, S, PEC, EQ, TP5, TP6, TP24, BTA, EXPK, WPM_ID, FL, FW, ANG, STD, SWV, CF, ACW, WND_ID, SOIL_ID, MGT_ID, PRNT_ID, WTH, CO2, GZLM, Original_RUN_ID)
        End Function
    End Class
    
End Namespace
