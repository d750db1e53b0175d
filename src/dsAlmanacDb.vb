' Defines a typed ADO.NET DataSet that holds two tables of parameter definitions, each with string
' columns for name, description, units, type, default and flags, and Double columns for Min, Max,
' Line, ColMin and ColMax. The run table adds a JoinTable string column and the soil layer table
' adds an Integer DefaultSource column. Each table creates its columns in InitClass and keeps them
' in private fields, while InitVars rebinds those fields by name when the columns already exist,
' as after Clone or deserialization. Rows are built through NewRow and NewRowFromBuilder so they
' arrive as typed rows, and the OnRow overrides call the base handler before raising the typed
' events. GetTypedTableSchema gives XML serialization a schema type for a table and adds the
' DataSet's schema to the caller's set only when no matching copy is already there.
Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits System.Data.DataSet
    
    Partial Public Class tblSOIL_LAYER_DefDataTable
        Inherits System.Data.DataTable
        
        ''' <summary>
        ''' Each column field points at a DataColumn in this table's Columns collection, so typed
        ''' code reaches a column without a name lookup; InitClass sets them when it creates the
        ''' columns and InitVars sets them when the columns already exist.
        ''' </summary>
        Private columnParameter As System.Data.DataColumn
        
        Private columnDescription As System.Data.DataColumn
        
        Private columnUnits As System.Data.DataColumn
        
        Private columnDataType As System.Data.DataColumn
        
        Private columnMin As System.Data.DataColumn
        
        Private columnMax As System.Data.DataColumn
        
        Private columnDefault As System.Data.DataColumn
        
        ''' <summary>
        ''' DefaultSource is held as an Integer, unlike the string Default column; the run table has
        ''' JoinTable in its place.
        ''' </summary>
        Private columnDefaultSource As System.Data.DataColumn
        
        Private columnRequired As System.Data.DataColumn
        
        ''' <summary>
        ''' Line, ColMin and ColMax are typed Double, like Min and Max, so a value that cannot
        ''' convert to a number is refused when it is assigned.
        ''' </summary>
        Private columnLine As System.Data.DataColumn
        
        Private columnColMin As System.Data.DataColumn
        
        Private columnColMax As System.Data.DataColumn
        
        Private columnDec As System.Data.DataColumn
        
        ''' <summary>
        ''' Def is the one string column with a much larger MaxLength than the 255-character cap on
        ''' the others.
        ''' </summary>
        Private columnDef As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDataType = MyBase.Columns("DataType")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnDefault = MyBase.Columns("Default")
            Me.columnDefaultSource = MyBase.Columns("DefaultSource")
            Me.columnRequired = MyBase.Columns("Required")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnColMin = MyBase.Columns("ColMin")
            Me.columnColMax = MyBase.Columns("ColMax")
            Me.columnDec = MyBase.Columns("Dec")
            Me.columnDef = MyBase.Columns("Def")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnParameter = New System.Data.DataColumn("Parameter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnits = New System.Data.DataColumn("Units", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnDataType = New System.Data.DataColumn("DataType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataType)
            Me.columnMin = New System.Data.DataColumn("Min", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin)
            Me.columnMax = New System.Data.DataColumn("Max", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax)
            Me.columnDefault = New System.Data.DataColumn("Default", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The Default column carries extended properties that record its table property name
            ' and field name apart from the column name, because Default is a Visual Basic
            ' keyword; the value parameter in the run table's add method is named _Default for the
            ' same reason.
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DefaultColumn")
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDefault")
            Me.columnDefault.ExtendedProperties.Add("Generator_UserColumnName", "Default")
            MyBase.Columns.Add(Me.columnDefault)
            Me.columnDefaultSource = New System.Data.DataColumn("DefaultSource", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSource)
            Me.columnRequired = New System.Data.DataColumn("Required", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequired)
            Me.columnLine = New System.Data.DataColumn("Line", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnColMin = New System.Data.DataColumn("ColMin", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColMin)
            Me.columnColMax = New System.Data.DataColumn("ColMax", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColMax)
            Me.columnDec = New System.Data.DataColumn("Dec", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDec)
            Me.columnDef = New System.Data.DataColumn("Def", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDef)
            ' MaxLength is enforced when a value is set, so writing a string longer than 255
            ' characters into any of these columns raises an exception rather than truncating it.
            Me.columnParameter.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnUnits.MaxLength = 255
            Me.columnDataType.MaxLength = 255
            Me.columnDefault.MaxLength = 255
            Me.columnRequired.MaxLength = 255
            Me.columnDec.MaxLength = 255
            ' Def gets a far larger limit than the other string columns, so long text fits there
            ' but nowhere else in the row.
            Me.columnDef.MaxLength = 536870910
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSOIL_LAYER_DefRow() As tblSOIL_LAYER_DefRow
            ' The cast succeeds because NewRow builds its row through NewRowFromBuilder below. The
            ' new row is detached and has to be added to Rows before it belongs to the table.
            Return CType(Me.NewRow,tblSOIL_LAYER_DefRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this whenever it needs a row object, including while loading or
            ' merging, which is why every row in this table is a tblSOIL_LAYER_DefRow.
            Return New tblSOIL_LAYER_DefRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to DataTable so that the row arrays it creates use that
            ' type.
            Return GetType(tblSOIL_LAYER_DefRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the untyped RowChanged event fires before the typed
            ' one; handlers on both see the same row.
            MyBase.OnRowChanged(e)
            ' The row is cast to the typed row, and e.Action passes through unchanged so handlers
            ' can tell an add from a change or a commit.
            RaiseEvent tblSOIL_LAYER_DefRowChanged(Me, New tblSOIL_LAYER_DefRowChangeEvent(CType(e.Row,tblSOIL_LAYER_DefRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' OnRowChanging runs before the change is applied, so the typed Changing handlers
            ' still see the row's old values.
            MyBase.OnRowChanging(e)
            RaiseEvent tblSOIL_LAYER_DefRowChanging(Me, New tblSOIL_LAYER_DefRowChangeEvent(CType(e.Row,tblSOIL_LAYER_DefRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' A row that has just been deleted is in the Deleted state, so handlers that read its
            ' current column values get an exception; they have to read the original version.
            RaiseEvent tblSOIL_LAYER_DefRowDeleted(Me, New tblSOIL_LAYER_DefRowChangeEvent(CType(e.Row,tblSOIL_LAYER_DefRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The base handler runs before the typed Deleting event here as well, in the same
            ' order as the change events.
            RaiseEvent tblSOIL_LAYER_DefRowDeleting(Me, New tblSOIL_LAYER_DefRowChangeEvent(CType(e.Row,tblSOIL_LAYER_DefRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSOIL_LAYER_DefRow(ByVal row As tblSOIL_LAYER_DefRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no delete remains pending for a later save.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies both the namespace value and the schema below.
            Dim ds As dsAlmanacDb = New dsAlmanacDb()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard takes any number of elements from the W3C XML Schema namespace,
            ' from zero up to Decimal.MaxValue, and Lax processing validates them only where a
            ' declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard takes the diffgram element: MinOccurs is 1 and MaxOccurs keeps
            ' its default of 1, so exactly one is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties this type to the DataSet's namespace, and the
            ' tableTypeName attribute names the typed table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSOIL_LAYER_DefDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds schemas for the same target
            ' namespace; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and each candidate in the set is
                    ' written into s2 so the two can be compared as bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so that leftover bytes from the
                        ' previous schema do not change its length or content.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without a byte
                        ' comparison; for example a 900-byte and a 905-byte serialization never
                        ' reach the inner loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per pass, and the loop stops at the
                            ' first unequal pair or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 is read through to its end, the candidate counts as the same
                            ' schema and the type is returned without adding a duplicate to the
                            ' set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally closes both streams on every way out, including the early Return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, so the DataSet schema joins the set
            ' before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblALMANAC_RUN_DefDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column fields, set by InitClass in the public constructor and by InitVars after
        ''' Clone or deserialization; they stay Nothing until one of those has run.
        ''' </summary>
        Private columnParameter As System.Data.DataColumn
        
        Private columnDescription As System.Data.DataColumn
        
        Private columnUnits As System.Data.DataColumn
        
        Private columnDataType As System.Data.DataColumn
        
        Private columnMin As System.Data.DataColumn
        
        Private columnMax As System.Data.DataColumn
        
        Private columnDefault As System.Data.DataColumn
        
        Private columnRequired As System.Data.DataColumn
        
        ''' <summary>
        ''' JoinTable is a string column found only in the run table, placed between Required and
        ''' Line in column order.
        ''' </summary>
        Private columnJoinTable As System.Data.DataColumn
        
        Private columnLine As System.Data.DataColumn
        
        Private columnColMin As System.Data.DataColumn
        
        Private columnColMax As System.Data.DataColumn
        
        Private columnDec As System.Data.DataColumn
        
        Private columnDef As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' TableName is set before the columns are built, and InitClass runs between BeginInit
            ' and EndInit so that the table finishes initializing only once every column exists.
            MyBase.New
            Me.TableName = "tblALMANAC_RUN_Def"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies table-level settings from an existing table but creates no columns, and it
            ' reads table.DataSet, so the source table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise this table keeps inheriting them from whatever
            ' DataSet it joins.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitVars
            ' rebinds the cached fields instead of calling InitClass, which would try to add the
            ' same columns again.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParameterColumn() As System.Data.DataColumn
            Get
                ' The column properties return the cached fields, so they return Nothing if
                ' neither InitClass nor InitVars has run.
                Return Me.columnParameter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnDataType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinColumn() As System.Data.DataColumn
            Get
                Return Me.columnMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnMax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultColumn() As System.Data.DataColumn
            Get
                Return Me.columnDefault
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequiredColumn() As System.Data.DataColumn
            Get
                Return Me.columnRequired
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JoinTableColumn() As System.Data.DataColumn
            Get
                Return Me.columnJoinTable
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineColumn() As System.Data.DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColMinColumn() As System.Data.DataColumn
            Get
                Return Me.columnColMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColMaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnColMax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DecColumn() As System.Data.DataColumn
            Get
                Return Me.columnDec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefColumn() As System.Data.DataColumn
            Get
                Return Me.columnDef
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted; Browsable(false) hides the property from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblALMANAC_RUN_DefRow
            Get
                ' Indexes Rows by position and casts to the typed row. An index outside zero to
                ' Count minus one throws, and a Deleted row is returned like any other.
                Return CType(Me.Rows(index),tblALMANAC_RUN_DefRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblALMANAC_RUN_DefRowChanging As tblALMANAC_RUN_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblALMANAC_RUN_DefRowChanged As tblALMANAC_RUN_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblALMANAC_RUN_DefRowDeleting As tblALMANAC_RUN_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblALMANAC_RUN_DefRowDeleted As tblALMANAC_RUN_DefRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblALMANAC_RUN_DefRow(ByVal row As tblALMANAC_RUN_DefRow)
            ' The row must come from this table's NewtblALMANAC_RUN_DefRow or NewRow; a row that
            ' already belongs to a table cannot be added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblALMANAC_RUN_DefRow(ByVal Parameter As String, ByVal Description As String, ByVal Units As String, ByVal DataType As String, ByVal Min As Double, ByVal Max As Double, ByVal _Default As String, ByVal Required As String, ByVal JoinTable As String, ByVal Line As Double, ByVal ColMin As Double, ByVal ColMax As Double, ByVal Dec As String, ByVal Def As String) As tblALMANAC_RUN_DefRow
            ' Creates a detached typed row, fills it through ItemArray and then adds it to the
            ' table.
            Dim rowtblALMANAC_RUN_DefRow As tblALMANAC_RUN_DefRow = CType(Me.NewRow,tblALMANAC_RUN_DefRow)
            ' Values are placed by position, so this list must follow the column order in
            ' InitClass: for example Min goes to index 4, JoinTable to index 8 and Def to index
            ' 13. A string over its column's MaxLength makes the ItemArray assignment throw before
            ' the row is added.
            Dim columnValuesArray() As Object = New Object() {Parameter, Description, Units, DataType, Min, Max, _Default, Required, JoinTable, Line, ColMin, ColMax, Dec, Def}
            rowtblALMANAC_RUN_DefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblALMANAC_RUN_DefRow)
            Return rowtblALMANAC_RUN_DefRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so For Each over the table yields the rows typed as
            ' Object, Deleted rows included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the structure, not the data, and builds the new object through
            ' CreateInstance, so the cast holds; InitVars then points the clone's fields at its
            ' own columns rather than at this table's.
            Dim cln As tblALMANAC_RUN_DefDataTable = CType(MyBase.Clone,tblALMANAC_RUN_DefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Returning the typed class here is what lets Clone and the other DataTable copy
            ' operations produce a tblALMANAC_RUN_DefDataTable instead of a plain DataTable.
            Return New tblALMANAC_RUN_DefDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinds every cached field by column name, so a renamed column leaves its field as
            ' Nothing without raising an error here.
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDataType = MyBase.Columns("DataType")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnDefault = MyBase.Columns("Default")
            Me.columnRequired = MyBase.Columns("Required")
            Me.columnJoinTable = MyBase.Columns("JoinTable")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnColMin = MyBase.Columns("ColMin")
            Me.columnColMax = MyBase.Columns("ColMax")
            Me.columnDec = MyBase.Columns("Dec")
            Me.columnDef = MyBase.Columns("Def")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here sets the positions that the value-based add method relies on, so
            ' any change must be made in both places together.
            Me.columnParameter = New System.Data.DataColumn("Parameter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnits = New System.Data.DataColumn("Units", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnDataType = New System.Data.DataColumn("DataType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataType)
            Me.columnMin = New System.Data.DataColumn("Min", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMin)
            Me.columnMax = New System.Data.DataColumn("Max", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax)
            Me.columnDefault = New System.Data.DataColumn("Default", GetType(String), Nothing, System.Data.MappingType.Element)
            ' These extended properties record the names used for the Default column's table
            ' property and field, since Default is a Visual Basic keyword and cannot be used
            ' plainly as a name.
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DefaultColumn")
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDefault")
            Me.columnDefault.ExtendedProperties.Add("Generator_UserColumnName", "Default")
            MyBase.Columns.Add(Me.columnDefault)
            Me.columnRequired = New System.Data.DataColumn("Required", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequired)
            Me.columnJoinTable = New System.Data.DataColumn("JoinTable", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJoinTable)
            Me.columnLine = New System.Data.DataColumn("Line", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnColMin = New System.Data.DataColumn("ColMin", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColMin)
            Me.columnColMax = New System.Data.DataColumn("ColMax", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColMax)
            Me.columnDec = New System.Data.DataColumn("Dec", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDec)
            Me.columnDef = New System.Data.DataColumn("Def", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDef)
            ' Every string column except Def is capped at 255 characters, and an assignment over
            ' the cap throws.
            Me.columnParameter.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnUnits.MaxLength = 255
            Me.columnDataType.MaxLength = 255
            Me.columnDefault.MaxLength = 255
            Me.columnRequired.MaxLength = 255
            Me.columnJoinTable.MaxLength = 255
            Me.columnDec.MaxLength = 255
            ' Def accepts far longer text than the 255-character columns.
            Me.columnDef.MaxLength = 536870910
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblALMANAC_RUN_DefRow() As tblALMANAC_RUN_DefRow
            ' Returns a detached typed row; it is not part of Rows until AddtblALMANAC_RUN_DefRow
            ' or Rows.Add is called.
            Return CType(Me.NewRow,tblALMANAC_RUN_DefRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row DataTable creates, including rows made while loading data, is built here,
            ' so casts to tblALMANAC_RUN_DefRow elsewhere rely on this override.
            Return New tblALMANAC_RUN_DefRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class so that arrays of rows created by DataTable use that
            ' type.
            Return GetType(tblALMANAC_RUN_DefRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first and raises the untyped RowChanged event, then the typed
            ' event fires with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent tblALMANAC_RUN_DefRowChanged(Me, New tblALMANAC_RUN_DefRowChangeEvent(CType(e.Row,tblALMANAC_RUN_DefRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
