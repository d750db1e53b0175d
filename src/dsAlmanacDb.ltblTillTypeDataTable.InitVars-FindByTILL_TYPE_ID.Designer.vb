Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableltblTillType = CType(MyBase.Tables("ltblTillType"),ltblTillTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableltblTillType) Is Nothing) Then
                Me.tableltblTillType.InitVars
            End If
        End If
        Me.tabletblCROP = CType(MyBase.Tables("tblCROP"),tblCROPDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCROP) Is Nothing) Then
                Me.tabletblCROP.InitVars
            End If
        End If
        Me.tabletblTILL = CType(MyBase.Tables("tblTILL"),tblTILLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTILL) Is Nothing) Then
                Me.tabletblTILL.InitVars
            End If
        End If
        Me.tabletblTILL_Default = CType(MyBase.Tables("tblTILL_Default"),tblTILL_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTILL_Default) Is Nothing) Then
                Me.tabletblTILL_Default.InitVars
            End If
        End If
        Me.tabletblTILL_Def = CType(MyBase.Tables("tblTILL_Def"),tblTILL_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTILL_Def) Is Nothing) Then
                Me.tabletblTILL_Def.InitVars
            End If
        End If
        Me.tabletblWINDMO_Default = CType(MyBase.Tables("tblWINDMO_Default"),tblWINDMO_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWINDMO_Default) Is Nothing) Then
                Me.tabletblWINDMO_Default.InitVars
            End If
        End If
        Me.tabletblCROP_Default = CType(MyBase.Tables("tblCROP_Default"),tblCROP_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCROP_Default) Is Nothing) Then
                Me.tabletblCROP_Default.InitVars
            End If
        End If
        Me.tabletblCROP_Def = CType(MyBase.Tables("tblCROP_Def"),tblCROP_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCROP_Def) Is Nothing) Then
                Me.tabletblCROP_Def.InitVars
            End If
        End If
        Me.tabletblWPM1MO = CType(MyBase.Tables("tblWPM1MO"),tblWPM1MODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWPM1MO) Is Nothing) Then
                Me.tabletblWPM1MO.InitVars
            End If
        End If
        Me.tabletblWINDMO = CType(MyBase.Tables("tblWINDMO"),tblWINDMODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWINDMO) Is Nothing) Then
                Me.tabletblWINDMO.InitVars
            End If
        End If
        Me.tabletblSOIL_COMP = CType(MyBase.Tables("tblSOIL_COMP"),tblSOIL_COMPDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSOIL_COMP) Is Nothing) Then
                Me.tabletblSOIL_COMP.InitVars
            End If
        End If
        Me.tabletblSOIL_LAYER = CType(MyBase.Tables("tblSOIL_LAYER"),tblSOIL_LAYERDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSOIL_LAYER) Is Nothing) Then
                Me.tabletblSOIL_LAYER.InitVars
            End If
        End If
        Me.tabletblWINDMO_Def = CType(MyBase.Tables("tblWINDMO_Def"),tblWINDMO_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWINDMO_Def) Is Nothing) Then
                Me.tabletblWINDMO_Def.InitVars
            End If
        End If
        Me.tabletblWPM1MO_Def = CType(MyBase.Tables("tblWPM1MO_Def"),tblWPM1MO_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWPM1MO_Def) Is Nothing) Then
                Me.tabletblWPM1MO_Def.InitVars
            End If
        End If
        Me.tabletblSOIL_COMP_Def = CType(MyBase.Tables("tblSOIL_COMP_Def"),tblSOIL_COMP_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSOIL_COMP_Def) Is Nothing) Then
                Me.tabletblSOIL_COMP_Def.InitVars
            End If
        End If
        Me.tabletblSOIL_LAYER_Def = CType(MyBase.Tables("tblSOIL_LAYER_Def"),tblSOIL_LAYER_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSOIL_LAYER_Def) Is Nothing) Then
                Me.tabletblSOIL_LAYER_Def.InitVars
            End If
        End If
        Me.tabletblALMANAC_RUN_Def = CType(MyBase.Tables("tblALMANAC_RUN_Def"),tblALMANAC_RUN_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblALMANAC_RUN_Def) Is Nothing) Then
                Me.tabletblALMANAC_RUN_Def.InitVars
            End If
        End If
        Me.tabletblALMANAC_PROJ = CType(MyBase.Tables("tblALMANAC_PROJ"),tblALMANAC_PROJDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblALMANAC_PROJ) Is Nothing) Then
                Me.tabletblALMANAC_PROJ.InitVars
            End If
        End If
        Me.tabletblMGT_SCH = CType(MyBase.Tables("tblMGT_SCH"),tblMGT_SCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMGT_SCH) Is Nothing) Then
                Me.tabletblMGT_SCH.InitVars
            End If
        End If
        Me.tabletblMGT_OPS = CType(MyBase.Tables("tblMGT_OPS"),tblMGT_OPSDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMGT_OPS) Is Nothing) Then
                Me.tabletblMGT_OPS.InitVars
            End If
        End If
        Me.tabletblALMANAC_RUN = CType(MyBase.Tables("tblALMANAC_RUN"),tblALMANAC_RUNDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblALMANAC_RUN) Is Nothing) Then
                Me.tabletblALMANAC_RUN.InitVars
            End If
        End If
        Me.tabletblWPM1MO_Default = CType(MyBase.Tables("tblWPM1MO_Default"),tblWPM1MO_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWPM1MO_Default) Is Nothing) Then
                Me.tabletblWPM1MO_Default.InitVars
            End If
        End If
        Me.relationtblSOIL_COMP_tblSOIL_LAYER = Me.Relations("tblSOIL_COMP_tblSOIL_LAYER")
        Me.relationtblMGT_SCHtblMGT_OPS = Me.Relations("tblMGT_SCHtblMGT_OPS")
        Me.relationtblALMANAC_PROJtblALMANAC_RUN = Me.Relations("tblALMANAC_PROJtblALMANAC_RUN")
        Me.relationtblALMANAC_RUN_tblSOIL_COMP = Me.Relations("tblALMANAC_RUN_tblSOIL_COMP")
        Me.relationtblALMANAC_RUN_tblMGT_SCH = Me.Relations("tblALMANAC_RUN_tblMGT_SCH")
        Me.relationtblALMANAC_RUN_tblWPM1MO = Me.Relations("tblALMANAC_RUN_tblWPM1MO")
        Me.relationtblALMANAC_RUN_tblWINDMO = Me.Relations("tblALMANAC_RUN_tblWINDMO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAlmanacDb"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAlmanacDb.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableltblTillType = New ltblTillTypeDataTable()
        MyBase.Tables.Add(Me.tableltblTillType)
        Me.tabletblCROP = New tblCROPDataTable()
        MyBase.Tables.Add(Me.tabletblCROP)
        Me.tabletblTILL = New tblTILLDataTable()
        MyBase.Tables.Add(Me.tabletblTILL)
        Me.tabletblTILL_Default = New tblTILL_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblTILL_Default)
        Me.tabletblTILL_Def = New tblTILL_DefDataTable()
        MyBase.Tables.Add(Me.tabletblTILL_Def)
        Me.tabletblWINDMO_Default = New tblWINDMO_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblWINDMO_Default)
        Me.tabletblCROP_Default = New tblCROP_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblCROP_Default)
        Me.tabletblCROP_Def = New tblCROP_DefDataTable()
        MyBase.Tables.Add(Me.tabletblCROP_Def)
        Me.tabletblWPM1MO = New tblWPM1MODataTable()
        MyBase.Tables.Add(Me.tabletblWPM1MO)
        Me.tabletblWINDMO = New tblWINDMODataTable()
        MyBase.Tables.Add(Me.tabletblWINDMO)
        Me.tabletblSOIL_COMP = New tblSOIL_COMPDataTable()
        MyBase.Tables.Add(Me.tabletblSOIL_COMP)
        Me.tabletblSOIL_LAYER = New tblSOIL_LAYERDataTable()
        MyBase.Tables.Add(Me.tabletblSOIL_LAYER)
        Me.tabletblWINDMO_Def = New tblWINDMO_DefDataTable()
        MyBase.Tables.Add(Me.tabletblWINDMO_Def)
        Me.tabletblWPM1MO_Def = New tblWPM1MO_DefDataTable()
        MyBase.Tables.Add(Me.tabletblWPM1MO_Def)
        Me.tabletblSOIL_COMP_Def = New tblSOIL_COMP_DefDataTable()
        MyBase.Tables.Add(Me.tabletblSOIL_COMP_Def)
        Me.tabletblSOIL_LAYER_Def = New tblSOIL_LAYER_DefDataTable()
        MyBase.Tables.Add(Me.tabletblSOIL_LAYER_Def)
        Me.tabletblALMANAC_RUN_Def = New tblALMANAC_RUN_DefDataTable()
        MyBase.Tables.Add(Me.tabletblALMANAC_RUN_Def)
        Me.tabletblALMANAC_PROJ = New tblALMANAC_PROJDataTable()
        MyBase.Tables.Add(Me.tabletblALMANAC_PROJ)
        Me.tabletblMGT_SCH = New tblMGT_SCHDataTable()
        MyBase.Tables.Add(Me.tabletblMGT_SCH)
        Me.tabletblMGT_OPS = New tblMGT_OPSDataTable()
        MyBase.Tables.Add(Me.tabletblMGT_OPS)
        Me.tabletblALMANAC_RUN = New tblALMANAC_RUNDataTable()
        MyBase.Tables.Add(Me.tabletblALMANAC_RUN)
        Me.tabletblWPM1MO_Default = New tblWPM1MO_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblWPM1MO_Default)
        Me.relationtblSOIL_COMP_tblSOIL_LAYER = New Global.System.Data.DataRelation("tblSOIL_COMP_tblSOIL_LAYER", New Global.System.Data.DataColumn() {Me.tabletblSOIL_COMP.SOIL_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSOIL_LAYER.SOIL_IDColumn}, false)
        Me.Relations.Add(Me.relationtblSOIL_COMP_tblSOIL_LAYER)
        Me.relationtblMGT_SCHtblMGT_OPS = New Global.System.Data.DataRelation("tblMGT_SCHtblMGT_OPS", New Global.System.Data.DataColumn() {Me.tabletblMGT_SCH.MGT_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMGT_OPS.MGT_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMGT_SCHtblMGT_OPS)
        Me.relationtblALMANAC_PROJtblALMANAC_RUN = New Global.System.Data.DataRelation("tblALMANAC_PROJtblALMANAC_RUN", New Global.System.Data.DataColumn() {Me.tabletblALMANAC_PROJ.PROJ_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblALMANAC_RUN.PROJ_IDColumn}, false)
        Me.Relations.Add(Me.relationtblALMANAC_PROJtblALMANAC_RUN)
        Me.relationtblALMANAC_RUN_tblSOIL_COMP = New Global.System.Data.DataRelation("tblALMANAC_RUN_tblSOIL_COMP", New Global.System.Data.DataColumn() {Me.tabletblALMANAC_RUN.SOIL_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSOIL_COMP.SOIL_IDColumn}, false)
        Me.Relations.Add(Me.relationtblALMANAC_RUN_tblSOIL_COMP)
        Me.relationtblALMANAC_RUN_tblMGT_SCH = New Global.System.Data.DataRelation("tblALMANAC_RUN_tblMGT_SCH", New Global.System.Data.DataColumn() {Me.tabletblALMANAC_RUN.MGT_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMGT_SCH.MGT_IDColumn}, false)
        Me.Relations.Add(Me.relationtblALMANAC_RUN_tblMGT_SCH)
        Me.relationtblALMANAC_RUN_tblWPM1MO = New Global.System.Data.DataRelation("tblALMANAC_RUN_tblWPM1MO", New Global.System.Data.DataColumn() {Me.tabletblALMANAC_RUN.WPM_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblWPM1MO.WPM_IDColumn}, false)
        Me.Relations.Add(Me.relationtblALMANAC_RUN_tblWPM1MO)
        Me.relationtblALMANAC_RUN_tblWINDMO = New Global.System.Data.DataRelation("tblALMANAC_RUN_tblWINDMO", New Global.System.Data.DataColumn() {Me.tabletblALMANAC_RUN.WND_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblWINDMO.WND_IDColumn}, false)
        Me.Relations.Add(Me.relationtblALMANAC_RUN_tblWINDMO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeltblTillType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCROP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTILL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTILL_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTILL_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWINDMO_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCROP_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCROP_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWPM1MO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWINDMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSOIL_COMP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSOIL_LAYER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWINDMO_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWPM1MO_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSOIL_COMP_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSOIL_LAYER_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblALMANAC_RUN_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblALMANAC_PROJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMGT_SCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMGT_OPS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblALMANAC_RUN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWPM1MO_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsAlmanacDb = New dsAlmanacDb()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ltblTillTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTILL_TYPE_ID As Global.System.Data.DataColumn
        
        Private columnTYPE_DEC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ltblTillType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TILL_TYPE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTILL_TYPE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TYPE_DECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_DEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ltblTillTypeRow
            Get
                Return CType(Me.Rows(index),ltblTillTypeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ltblTillTypeRowChanging As ltblTillTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ltblTillTypeRowChanged As ltblTillTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ltblTillTypeRowDeleting As ltblTillTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ltblTillTypeRowDeleted As ltblTillTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddltblTillTypeRow(ByVal row As ltblTillTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddltblTillTypeRow(ByVal TILL_TYPE_ID As Integer, ByVal TYPE_DEC As String) As ltblTillTypeRow
            Dim rowltblTillTypeRow As ltblTillTypeRow = CType(Me.NewRow,ltblTillTypeRow)
            Dim columnValuesArray() As Object = New Object() {TILL_TYPE_ID, TYPE_DEC}
            rowltblTillTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowltblTillTypeRow)
            Return rowltblTillTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTILL_TYPE_ID(ByVal TILL_TYPE_ID As Integer) As ltblTillTypeRow
            Return CType(Me.Rows.Find(New Object() {TILL_TYPE_ID}),ltblTillTypeRow)
        End Function
        
    End Class
    
End Class
End Namespace
