Namespace Almanac
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsAlmanacDb"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Private tableltblTillType As ltblTillTypeDataTable
    
    Private tabletblCROP As tblCROPDataTable
    
    Private tabletblTILL As tblTILLDataTable
    
    Private tabletblTILL_Default As tblTILL_DefaultDataTable
    
    Private tabletblTILL_Def As tblTILL_DefDataTable
    
    Private tabletblWINDMO_Default As tblWINDMO_DefaultDataTable
    
    Private tabletblCROP_Default As tblCROP_DefaultDataTable
    
    Private tabletblCROP_Def As tblCROP_DefDataTable
    
    Private tabletblWPM1MO As tblWPM1MODataTable
    
    Private tabletblWINDMO As tblWINDMODataTable
    
    Private tabletblSOIL_COMP As tblSOIL_COMPDataTable
    
    Private tabletblSOIL_LAYER As tblSOIL_LAYERDataTable
    
    Private tabletblWINDMO_Def As tblWINDMO_DefDataTable
    
    Private tabletblWPM1MO_Def As tblWPM1MO_DefDataTable
    
    Private tabletblSOIL_COMP_Def As tblSOIL_COMP_DefDataTable
    
    Private tabletblSOIL_LAYER_Def As tblSOIL_LAYER_DefDataTable
    
    Private tabletblALMANAC_RUN_Def As tblALMANAC_RUN_DefDataTable
    
    Private tabletblALMANAC_PROJ As tblALMANAC_PROJDataTable
    
    Private tabletblMGT_SCH As tblMGT_SCHDataTable
    
    Private tabletblMGT_OPS As tblMGT_OPSDataTable
    
    Private tabletblALMANAC_RUN As tblALMANAC_RUNDataTable
    
    Private tabletblWPM1MO_Default As tblWPM1MO_DefaultDataTable
    
    Private relationtblSOIL_COMP_tblSOIL_LAYER As Global.System.Data.DataRelation
    
    Private relationtblMGT_SCHtblMGT_OPS As Global.System.Data.DataRelation
    
    Private relationtblALMANAC_PROJtblALMANAC_RUN As Global.System.Data.DataRelation
    
    Private relationtblALMANAC_RUN_tblSOIL_COMP As Global.System.Data.DataRelation
    
    Private relationtblALMANAC_RUN_tblMGT_SCH As Global.System.Data.DataRelation
    
    Private relationtblALMANAC_RUN_tblWPM1MO As Global.System.Data.DataRelation
    
    Private relationtblALMANAC_RUN_tblWINDMO As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ltblTillType")) Is Nothing) Then
                MyBase.Tables.Add(New ltblTillTypeDataTable(ds.Tables("ltblTillType")))
            End If
            If (Not (ds.Tables("tblCROP")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROPDataTable(ds.Tables("tblCROP")))
            End If
            If (Not (ds.Tables("tblTILL")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILLDataTable(ds.Tables("tblTILL")))
            End If
            If (Not (ds.Tables("tblTILL_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILL_DefaultDataTable(ds.Tables("tblTILL_Default")))
            End If
            If (Not (ds.Tables("tblTILL_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILL_DefDataTable(ds.Tables("tblTILL_Def")))
            End If
            If (Not (ds.Tables("tblWINDMO_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMO_DefaultDataTable(ds.Tables("tblWINDMO_Default")))
            End If
            If (Not (ds.Tables("tblCROP_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROP_DefaultDataTable(ds.Tables("tblCROP_Default")))
            End If
            If (Not (ds.Tables("tblCROP_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROP_DefDataTable(ds.Tables("tblCROP_Def")))
            End If
            If (Not (ds.Tables("tblWPM1MO")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MODataTable(ds.Tables("tblWPM1MO")))
            End If
            If (Not (ds.Tables("tblWINDMO")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMODataTable(ds.Tables("tblWINDMO")))
            End If
            If (Not (ds.Tables("tblSOIL_COMP")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_COMPDataTable(ds.Tables("tblSOIL_COMP")))
            End If
            If (Not (ds.Tables("tblSOIL_LAYER")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_LAYERDataTable(ds.Tables("tblSOIL_LAYER")))
            End If
            If (Not (ds.Tables("tblWINDMO_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMO_DefDataTable(ds.Tables("tblWINDMO_Def")))
            End If
            If (Not (ds.Tables("tblWPM1MO_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MO_DefDataTable(ds.Tables("tblWPM1MO_Def")))
            End If
            If (Not (ds.Tables("tblSOIL_COMP_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_COMP_DefDataTable(ds.Tables("tblSOIL_COMP_Def")))
            End If
            If (Not (ds.Tables("tblSOIL_LAYER_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_LAYER_DefDataTable(ds.Tables("tblSOIL_LAYER_Def")))
            End If
            If (Not (ds.Tables("tblALMANAC_RUN_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblALMANAC_RUN_DefDataTable(ds.Tables("tblALMANAC_RUN_Def")))
            End If
            If (Not (ds.Tables("tblALMANAC_PROJ")) Is Nothing) Then
                MyBase.Tables.Add(New tblALMANAC_PROJDataTable(ds.Tables("tblALMANAC_PROJ")))
            End If
            If (Not (ds.Tables("tblMGT_SCH")) Is Nothing) Then
                MyBase.Tables.Add(New tblMGT_SCHDataTable(ds.Tables("tblMGT_SCH")))
            End If
            If (Not (ds.Tables("tblMGT_OPS")) Is Nothing) Then
                MyBase.Tables.Add(New tblMGT_OPSDataTable(ds.Tables("tblMGT_OPS")))
            End If
            If (Not (ds.Tables("tblALMANAC_RUN")) Is Nothing) Then
                MyBase.Tables.Add(New tblALMANAC_RUNDataTable(ds.Tables("tblALMANAC_RUN")))
            End If
            If (Not (ds.Tables("tblWPM1MO_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MO_DefaultDataTable(ds.Tables("tblWPM1MO_Default")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ltblTillType() As ltblTillTypeDataTable
        Get
            Return Me.tableltblTillType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCROP() As tblCROPDataTable
        Get
            Return Me.tabletblCROP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTILL() As tblTILLDataTable
        Get
            Return Me.tabletblTILL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTILL_Default() As tblTILL_DefaultDataTable
        Get
            Return Me.tabletblTILL_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTILL_Def() As tblTILL_DefDataTable
        Get
            Return Me.tabletblTILL_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWINDMO_Default() As tblWINDMO_DefaultDataTable
        Get
            Return Me.tabletblWINDMO_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCROP_Default() As tblCROP_DefaultDataTable
        Get
            Return Me.tabletblCROP_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCROP_Def() As tblCROP_DefDataTable
        Get
            Return Me.tabletblCROP_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWPM1MO() As tblWPM1MODataTable
        Get
            Return Me.tabletblWPM1MO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWINDMO() As tblWINDMODataTable
        Get
            Return Me.tabletblWINDMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSOIL_COMP() As tblSOIL_COMPDataTable
        Get
            Return Me.tabletblSOIL_COMP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSOIL_LAYER() As tblSOIL_LAYERDataTable
        Get
            Return Me.tabletblSOIL_LAYER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWINDMO_Def() As tblWINDMO_DefDataTable
        Get
            Return Me.tabletblWINDMO_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWPM1MO_Def() As tblWPM1MO_DefDataTable
        Get
            Return Me.tabletblWPM1MO_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSOIL_COMP_Def() As tblSOIL_COMP_DefDataTable
        Get
            Return Me.tabletblSOIL_COMP_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSOIL_LAYER_Def() As tblSOIL_LAYER_DefDataTable
        Get
            Return Me.tabletblSOIL_LAYER_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblALMANAC_RUN_Def() As tblALMANAC_RUN_DefDataTable
        Get
            Return Me.tabletblALMANAC_RUN_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblALMANAC_PROJ() As tblALMANAC_PROJDataTable
        Get
            Return Me.tabletblALMANAC_PROJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMGT_SCH() As tblMGT_SCHDataTable
        Get
            Return Me.tabletblMGT_SCH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMGT_OPS() As tblMGT_OPSDataTable
        Get
            Return Me.tabletblMGT_OPS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblALMANAC_RUN() As tblALMANAC_RUNDataTable
        Get
            Return Me.tabletblALMANAC_RUN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWPM1MO_Default() As tblWPM1MO_DefaultDataTable
        Get
            Return Me.tabletblWPM1MO_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAlmanacDb = CType(MyBase.Clone,dsAlmanacDb)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ltblTillType")) Is Nothing) Then
                MyBase.Tables.Add(New ltblTillTypeDataTable(ds.Tables("ltblTillType")))
            End If
            If (Not (ds.Tables("tblCROP")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROPDataTable(ds.Tables("tblCROP")))
            End If
            If (Not (ds.Tables("tblTILL")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILLDataTable(ds.Tables("tblTILL")))
            End If
            If (Not (ds.Tables("tblTILL_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILL_DefaultDataTable(ds.Tables("tblTILL_Default")))
            End If
            If (Not (ds.Tables("tblTILL_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILL_DefDataTable(ds.Tables("tblTILL_Def")))
            End If
            If (Not (ds.Tables("tblWINDMO_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMO_DefaultDataTable(ds.Tables("tblWINDMO_Default")))
            End If
            If (Not (ds.Tables("tblCROP_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROP_DefaultDataTable(ds.Tables("tblCROP_Default")))
            End If
            If (Not (ds.Tables("tblCROP_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROP_DefDataTable(ds.Tables("tblCROP_Def")))
            End If
            If (Not (ds.Tables("tblWPM1MO")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MODataTable(ds.Tables("tblWPM1MO")))
            End If
            If (Not (ds.Tables("tblWINDMO")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMODataTable(ds.Tables("tblWINDMO")))
            End If
            If (Not (ds.Tables("tblSOIL_COMP")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_COMPDataTable(ds.Tables("tblSOIL_COMP")))
            End If
            If (Not (ds.Tables("tblSOIL_LAYER")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_LAYERDataTable(ds.Tables("tblSOIL_LAYER")))
            End If
            If (Not (ds.Tables("tblWINDMO_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMO_DefDataTable(ds.Tables("tblWINDMO_Def")))
            End If
            If (Not (ds.Tables("tblWPM1MO_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MO_DefDataTable(ds.Tables("tblWPM1MO_Def")))
            End If
            If (Not (ds.Tables("tblSOIL_COMP_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_COMP_DefDataTable(ds.Tables("tblSOIL_COMP_Def")))
            End If
            If (Not (ds.Tables("tblSOIL_LAYER_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_LAYER_DefDataTable(ds.Tables("tblSOIL_LAYER_Def")))
            End If
            If (Not (ds.Tables("tblALMANAC_RUN_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblALMANAC_RUN_DefDataTable(ds.Tables("tblALMANAC_RUN_Def")))
            End If
            If (Not (ds.Tables("tblALMANAC_PROJ")) Is Nothing) Then
                MyBase.Tables.Add(New tblALMANAC_PROJDataTable(ds.Tables("tblALMANAC_PROJ")))
            End If
            If (Not (ds.Tables("tblMGT_SCH")) Is Nothing) Then
                MyBase.Tables.Add(New tblMGT_SCHDataTable(ds.Tables("tblMGT_SCH")))
            End If
            If (Not (ds.Tables("tblMGT_OPS")) Is Nothing) Then
                MyBase.Tables.Add(New tblMGT_OPSDataTable(ds.Tables("tblMGT_OPS")))
            End If
            If (Not (ds.Tables("tblALMANAC_RUN")) Is Nothing) Then
                MyBase.Tables.Add(New tblALMANAC_RUNDataTable(ds.Tables("tblALMANAC_RUN")))
            End If
            If (Not (ds.Tables("tblWPM1MO_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MO_DefaultDataTable(ds.Tables("tblWPM1MO_Default")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
End Namespace
