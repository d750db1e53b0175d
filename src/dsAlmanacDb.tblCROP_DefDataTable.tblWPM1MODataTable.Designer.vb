Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROP_DefDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDef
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCROP_DefRow
            Get
                Return CType(Me.Rows(index),tblCROP_DefRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROP_DefRowChanging As tblCROP_DefRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROP_DefRowChanged As tblCROP_DefRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROP_DefRowDeleting As tblCROP_DefRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROP_DefRowDeleted As tblCROP_DefRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblCROP_DefRow(ByVal row As tblCROP_DefRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblCROP_DefRow( _
                    ByVal Parameter As String,  _
                    ByVal Description As String,  _
                    ByVal Units As String,  _
                    ByVal DataType As String,  _
                    ByVal Min As Double,  _
                    ByVal Max As Double,  _
                    ByVal _Default As String,  _
                    ByVal Required As String,  _
                    ByVal Line As Double,  _
                    ByVal ColMin As Double,  _
                    ByVal ColMax As Double,  _
                    ByVal Dec As String,  _
                    ByVal Def As String) As tblCROP_DefRow
            Dim rowtblCROP_DefRow As tblCROP_DefRow = CType(Me.NewRow,tblCROP_DefRow)
            Dim columnValuesArray() As Object = New Object() {Parameter, Description, Units, DataType, Min, Max, _Default, Required, Line, ColMin, ColMax, Dec, Def}
            rowtblCROP_DefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCROP_DefRow)
            Return rowtblCROP_DefRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCROP_DefDataTable = CType(MyBase.Clone,tblCROP_DefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCROP_DefDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDataType = MyBase.Columns("DataType")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnDefault = MyBase.Columns("Default")
            Me.columnRequired = MyBase.Columns("Required")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnColMin = MyBase.Columns("ColMin")
            Me.columnColMax = MyBase.Columns("ColMax")
            Me.columnDec = MyBase.Columns("Dec")
            Me.columnDef = MyBase.Columns("Def")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnDataType = New Global.System.Data.DataColumn("DataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataType)
            Me.columnMin = New Global.System.Data.DataColumn("Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin)
            Me.columnMax = New Global.System.Data.DataColumn("Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax)
            Me.columnDefault = New Global.System.Data.DataColumn("Default", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DefaultColumn")
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDefault")
            Me.columnDefault.ExtendedProperties.Add("Generator_UserColumnName", "Default")
            MyBase.Columns.Add(Me.columnDefault)
            Me.columnRequired = New Global.System.Data.DataColumn("Required", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequired)
            Me.columnLine = New Global.System.Data.DataColumn("Line", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnColMin = New Global.System.Data.DataColumn("ColMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColMin)
            Me.columnColMax = New Global.System.Data.DataColumn("ColMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColMax)
            Me.columnDec = New Global.System.Data.DataColumn("Dec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDec)
            Me.columnDef = New Global.System.Data.DataColumn("Def", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDef)
            Me.columnParameter.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnUnits.MaxLength = 255
            Me.columnDataType.MaxLength = 255
            Me.columnDefault.MaxLength = 255
            Me.columnRequired.MaxLength = 255
            Me.columnDec.MaxLength = 255
            Me.columnDef.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblCROP_DefRow() As tblCROP_DefRow
            Return CType(Me.NewRow,tblCROP_DefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCROP_DefRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCROP_DefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCROP_DefRowChanged(Me, New tblCROP_DefRowChangeEvent(CType(e.Row,tblCROP_DefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCROP_DefRowChanging(Me, New tblCROP_DefRowChangeEvent(CType(e.Row,tblCROP_DefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCROP_DefRowDeleted(Me, New tblCROP_DefRowChangeEvent(CType(e.Row,tblCROP_DefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCROP_DefRowDeleting(Me, New tblCROP_DefRowChangeEvent(CType(e.Row,tblCROP_DefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblCROP_DefRow(ByVal row As tblCROP_DefRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsAlmanacDb = New dsAlmanacDb
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblCROP_DefDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblWPM1MODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnWPM_ID As Global.System.Data.DataColumn
        
        Private columnFNAME As Global.System.Data.DataColumn
        
        Private columnSTATE As Global.System.Data.DataColumn
        
        Private columnSTATION As Global.System.Data.DataColumn
        
        Private columnLAT As Global.System.Data.DataColumn
        
        Private columnLON As Global.System.Data.DataColumn
        
        Private columnELEV As Global.System.Data.DataColumn
        
        Private columnOBMX_01 As Global.System.Data.DataColumn
        
        Private columnOBMX_02 As Global.System.Data.DataColumn
        
        Private columnOBMX_03 As Global.System.Data.DataColumn
        
        Private columnOBMX_04 As Global.System.Data.DataColumn
        
        Private columnOBMX_05 As Global.System.Data.DataColumn
        
        Private columnOBMX_06 As Global.System.Data.DataColumn
        
        Private columnOBMX_07 As Global.System.Data.DataColumn
        
        Private columnOBMX_08 As Global.System.Data.DataColumn
        
        Private columnOBMX_09 As Global.System.Data.DataColumn
        
        Private columnOBMX_10 As Global.System.Data.DataColumn
        
        Private columnOBMX_11 As Global.System.Data.DataColumn
        
        Private columnOBMX_12 As Global.System.Data.DataColumn
        
        Private columnOBMN_01 As Global.System.Data.DataColumn
        
        Private columnOBMN_02 As Global.System.Data.DataColumn
        
        Private columnOBMN_03 As Global.System.Data.DataColumn
        
        Private columnOBMN_04 As Global.System.Data.DataColumn
        
        Private columnOBMN_05 As Global.System.Data.DataColumn
        
        Private columnOBMN_06 As Global.System.Data.DataColumn
        
        Private columnOBMN_07 As Global.System.Data.DataColumn
        
        Private columnOBMN_08 As Global.System.Data.DataColumn
        
        Private columnOBMN_09 As Global.System.Data.DataColumn
        
        Private columnOBMN_10 As Global.System.Data.DataColumn
        
        Private columnOBMN_11 As Global.System.Data.DataColumn
        
        Private columnOBMN_12 As Global.System.Data.DataColumn
        
        Private columnSDTMX_01 As Global.System.Data.DataColumn
        
        Private columnSDTMX_02 As Global.System.Data.DataColumn
        
        Private columnSDTMX_03 As Global.System.Data.DataColumn
        
        Private columnSDTMX_04 As Global.System.Data.DataColumn
        
        Private columnSDTMX_05 As Global.System.Data.DataColumn
        
        Private columnSDTMX_06 As Global.System.Data.DataColumn
        
        Private columnSDTMX_07 As Global.System.Data.DataColumn
        
        Private columnSDTMX_08 As Global.System.Data.DataColumn
        
        Private columnSDTMX_09 As Global.System.Data.DataColumn
        
        Private columnSDTMX_10 As Global.System.Data.DataColumn
        
        Private columnSDTMX_11 As Global.System.Data.DataColumn
        
        Private columnSDTMX_12 As Global.System.Data.DataColumn
        
        Private columnSDTMN_01 As Global.System.Data.DataColumn
        
        Private columnSDTMN_02 As Global.System.Data.DataColumn
        
        Private columnSDTMN_03 As Global.System.Data.DataColumn
        
        Private columnSDTMN_04 As Global.System.Data.DataColumn
        
        Private columnSDTMN_05 As Global.System.Data.DataColumn
        
        Private columnSDTMN_06 As Global.System.Data.DataColumn
        
        Private columnSDTMN_07 As Global.System.Data.DataColumn
        
        Private columnSDTMN_08 As Global.System.Data.DataColumn
        
        Private columnSDTMN_09 As Global.System.Data.DataColumn
        
        Private columnSDTMN_10 As Global.System.Data.DataColumn
        
        Private columnSDTMN_11 As Global.System.Data.DataColumn
        
        Private columnSDTMN_12 As Global.System.Data.DataColumn
        
        Private columnRMO_01 As Global.System.Data.DataColumn
        
        Private columnRMO_02 As Global.System.Data.DataColumn
        
        Private columnRMO_03 As Global.System.Data.DataColumn
        
        Private columnRMO_04 As Global.System.Data.DataColumn
        
        Private columnRMO_05 As Global.System.Data.DataColumn
        
        Private columnRMO_06 As Global.System.Data.DataColumn
        
        Private columnRMO_07 As Global.System.Data.DataColumn
        
        Private columnRMO_08 As Global.System.Data.DataColumn
        
        Private columnRMO_09 As Global.System.Data.DataColumn
        
        Private columnRMO_10 As Global.System.Data.DataColumn
        
        Private columnRMO_11 As Global.System.Data.DataColumn
        
        Private columnRMO_12 As Global.System.Data.DataColumn
        
        Private columnRST2_01 As Global.System.Data.DataColumn
        
        Private columnRST2_02 As Global.System.Data.DataColumn
        
        Private columnRST2_03 As Global.System.Data.DataColumn
        
        Private columnRST2_04 As Global.System.Data.DataColumn
        
        Private columnRST2_05 As Global.System.Data.DataColumn
        
        Private columnRST2_06 As Global.System.Data.DataColumn
        
        Private columnRST2_07 As Global.System.Data.DataColumn
        
        Private columnRST2_08 As Global.System.Data.DataColumn
        
        Private columnRST2_09 As Global.System.Data.DataColumn
        
        Private columnRST2_10 As Global.System.Data.DataColumn
        
        Private columnRST2_11 As Global.System.Data.DataColumn
        
        Private columnRST2_12 As Global.System.Data.DataColumn
        
        Private columnRST3_01 As Global.System.Data.DataColumn
        
        Private columnRST3_02 As Global.System.Data.DataColumn
        
        Private columnRST3_03 As Global.System.Data.DataColumn
        
        Private columnRST3_04 As Global.System.Data.DataColumn
        
        Private columnRST3_05 As Global.System.Data.DataColumn
        
        Private columnRST3_06 As Global.System.Data.DataColumn
        
        Private columnRST3_07 As Global.System.Data.DataColumn
        
        Private columnRST3_08 As Global.System.Data.DataColumn
        
        Private columnRST3_09 As Global.System.Data.DataColumn
        
        Private columnRST3_10 As Global.System.Data.DataColumn
        
        Private columnRST3_11 As Global.System.Data.DataColumn
        
        Private columnRST3_12 As Global.System.Data.DataColumn
        
        Private columnPRW1_01 As Global.System.Data.DataColumn
        
        Private columnPRW1_02 As Global.System.Data.DataColumn
        
        Private columnPRW1_03 As Global.System.Data.DataColumn
        
        Private columnPRW1_04 As Global.System.Data.DataColumn
        
        Private columnPRW1_05 As Global.System.Data.DataColumn
        
        Private columnPRW1_06 As Global.System.Data.DataColumn
        
        Private columnPRW1_07 As Global.System.Data.DataColumn
        
        Private columnPRW1_08 As Global.System.Data.DataColumn
        
        Private columnPRW1_09 As Global.System.Data.DataColumn
        
        Private columnPRW1_10 As Global.System.Data.DataColumn
        
        Private columnPRW1_11 As Global.System.Data.DataColumn
        
        Private columnPRW1_12 As Global.System.Data.DataColumn
        
        Private columnPRW2_01 As Global.System.Data.DataColumn
        
        Private columnPRW2_02 As Global.System.Data.DataColumn
        
        Private columnPRW2_03 As Global.System.Data.DataColumn
        
        Private columnPRW2_04 As Global.System.Data.DataColumn
        
        Private columnPRW2_05 As Global.System.Data.DataColumn
        
        Private columnPRW2_06 As Global.System.Data.DataColumn
        
        Private columnPRW2_07 As Global.System.Data.DataColumn
        
        Private columnPRW2_08 As Global.System.Data.DataColumn
        
        Private columnPRW2_09 As Global.System.Data.DataColumn
        
        Private columnPRW2_10 As Global.System.Data.DataColumn
        
        Private columnPRW2_11 As Global.System.Data.DataColumn
        
        Private columnPRW2_12 As Global.System.Data.DataColumn
        
        Private columnDAYP_01 As Global.System.Data.DataColumn
        
        Private columnDAYP_02 As Global.System.Data.DataColumn
        
        Private columnDAYP_03 As Global.System.Data.DataColumn
        
        Private columnDAYP_04 As Global.System.Data.DataColumn
        
        Private columnDAYP_05 As Global.System.Data.DataColumn
        
        Private columnDAYP_06 As Global.System.Data.DataColumn
        
        Private columnDAYP_07 As Global.System.Data.DataColumn
        
        Private columnDAYP_08 As Global.System.Data.DataColumn
        
        Private columnDAYP_09 As Global.System.Data.DataColumn
        
        Private columnDAYP_10 As Global.System.Data.DataColumn
        
        Private columnDAYP_11 As Global.System.Data.DataColumn
        
        Private columnDAYP_12 As Global.System.Data.DataColumn
        
        Private columnWI_01 As Global.System.Data.DataColumn
        
        Private columnWI_02 As Global.System.Data.DataColumn
        
        Private columnWI_03 As Global.System.Data.DataColumn
        
        Private columnWI_04 As Global.System.Data.DataColumn
        
        Private columnWI_05 As Global.System.Data.DataColumn
        
        Private columnWI_06 As Global.System.Data.DataColumn
        
        Private columnWI_07 As Global.System.Data.DataColumn
        
        Private columnWI_08 As Global.System.Data.DataColumn
        
        Private columnWI_09 As Global.System.Data.DataColumn
        
        Private columnWI_10 As Global.System.Data.DataColumn
        
        Private columnWI_11 As Global.System.Data.DataColumn
        
        Private columnWI_12 As Global.System.Data.DataColumn
        
        Private columnOBSL_01 As Global.System.Data.DataColumn
        
        Private columnOBSL_02 As Global.System.Data.DataColumn
        
        Private columnOBSL_03 As Global.System.Data.DataColumn
        
        Private columnOBSL_04 As Global.System.Data.DataColumn
        
        Private columnOBSL_05 As Global.System.Data.DataColumn
        
        Private columnOBSL_06 As Global.System.Data.DataColumn
        
        Private columnOBSL_07 As Global.System.Data.DataColumn
        
        Private columnOBSL_08 As Global.System.Data.DataColumn
        
        Private columnOBSL_09 As Global.System.Data.DataColumn
        
        Private columnOBSL_10 As Global.System.Data.DataColumn
        
        Private columnOBSL_11 As Global.System.Data.DataColumn
        
        Private columnOBSL_12 As Global.System.Data.DataColumn
        
        Private columnRH_01 As Global.System.Data.DataColumn
        
        Private columnRH_02 As Global.System.Data.DataColumn
        
        Private columnRH_03 As Global.System.Data.DataColumn
        
        Private columnRH_04 As Global.System.Data.DataColumn
        
        Private columnRH_05 As Global.System.Data.DataColumn
        
        Private columnRH_06 As Global.System.Data.DataColumn
        
        Private columnRH_07 As Global.System.Data.DataColumn
        
        Private columnRH_08 As Global.System.Data.DataColumn
        
        Private columnRH_09 As Global.System.Data.DataColumn
        
        Private columnRH_10 As Global.System.Data.DataColumn
        
        Private columnRH_11 As Global.System.Data.DataColumn
        
        Private columnRH_12 As Global.System.Data.DataColumn
        
        Private columnTP5 As Global.System.Data.DataColumn
        
        Private columnTP6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWPM1MO"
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
        Public ReadOnly Property WPM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWPM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
