Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblALMANAC_RUNDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPROJ_ID = MyBase.Columns("PROJ_ID")
            Me.columnRUN_ID = MyBase.Columns("RUN_ID")
            Me.columnRUN_NAME = MyBase.Columns("RUN_NAME")
            Me.columnTITLE2 = MyBase.Columns("TITLE2")
            Me.columnTITLE3 = MyBase.Columns("TITLE3")
            Me.columnNBYR = MyBase.Columns("NBYR")
            Me.columnIYR = MyBase.Columns("IYR")
            Me.columnIBM = MyBase.Columns("IBM")
            Me.columnIDM = MyBase.Columns("IDM")
            Me.columnNIPD = MyBase.Columns("NIPD")
            Me.columnIPD = MyBase.Columns("IPD")
            Me.columnNGN = MyBase.Columns("NGN")
            Me.columnIGN = MyBase.Columns("IGN")
            Me.columnIGSD = MyBase.Columns("IGSD")
            Me.columnET = MyBase.Columns("ET")
            Me.columnDA = MyBase.Columns("DA")
            Me.columnCN2 = MyBase.Columns("CN2")
            Me.columnCHL = MyBase.Columns("CHL")
            Me.columnCHS = MyBase.Columns("CHS")
            Me.columnCHN = MyBase.Columns("CHN")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnAPM = MyBase.Columns("APM")
            Me.columnYLT = MyBase.Columns("YLT")
            Me.columnELEV = MyBase.Columns("ELEV")
            Me.columnSNO = MyBase.Columns("SNO")
            Me.columnRCN = MyBase.Columns("RCN")
            Me.columnRTN = MyBase.Columns("RTN")
            Me.columnSL = MyBase.Columns("SL")
            Me._columnS = MyBase.Columns("S")
            Me.columnPEC = MyBase.Columns("PEC")
            Me.columnEQ = MyBase.Columns("EQ")
            Me.columnTP5 = MyBase.Columns("TP5")
            Me.columnTP6 = MyBase.Columns("TP6")
            Me.columnTP24 = MyBase.Columns("TP24")
            Me.columnBTA = MyBase.Columns("BTA")
            Me.columnEXPK = MyBase.Columns("EXPK")
            Me.columnWPM_ID = MyBase.Columns("WPM_ID")
            Me.columnFL = MyBase.Columns("FL")
            Me.columnFW = MyBase.Columns("FW")
            Me.columnANG = MyBase.Columns("ANG")
            Me.columnSTD = MyBase.Columns("STD")
            Me.columnSWV = MyBase.Columns("SWV")
            Me.columnCF = MyBase.Columns("CF")
            Me.columnACW = MyBase.Columns("ACW")
            Me.columnWND_ID = MyBase.Columns("WND_ID")
            Me.columnSOIL_ID = MyBase.Columns("SOIL_ID")
            Me.columnMGT_ID = MyBase.Columns("MGT_ID")
            Me.columnPRNT_ID = MyBase.Columns("PRNT_ID")
            Me.columnWTH = MyBase.Columns("WTH")
            Me.columnCO2 = MyBase.Columns("CO2")
            Me.columnGZLM = MyBase.Columns("GZLM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPROJ_ID = New Global.System.Data.DataColumn("PROJ_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJ_ID)
            Me.columnRUN_ID = New Global.System.Data.DataColumn("RUN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUN_ID)
            Me.columnRUN_NAME = New Global.System.Data.DataColumn("RUN_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUN_NAME)
            Me.columnTITLE2 = New Global.System.Data.DataColumn("TITLE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE2)
            Me.columnTITLE3 = New Global.System.Data.DataColumn("TITLE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE3)
            Me.columnNBYR = New Global.System.Data.DataColumn("NBYR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBYR)
            Me.columnIYR = New Global.System.Data.DataColumn("IYR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIYR)
            Me.columnIBM = New Global.System.Data.DataColumn("IBM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBM)
            Me.columnIDM = New Global.System.Data.DataColumn("IDM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDM)
            Me.columnNIPD = New Global.System.Data.DataColumn("NIPD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIPD)
            Me.columnIPD = New Global.System.Data.DataColumn("IPD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPD)
            Me.columnNGN = New Global.System.Data.DataColumn("NGN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNGN)
            Me.columnIGN = New Global.System.Data.DataColumn("IGN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGN)
            Me.columnIGSD = New Global.System.Data.DataColumn("IGSD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGSD)
            Me.columnET = New Global.System.Data.DataColumn("ET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnET)
            Me.columnDA = New Global.System.Data.DataColumn("DA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA)
            Me.columnCN2 = New Global.System.Data.DataColumn("CN2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2)
            Me.columnCHL = New Global.System.Data.DataColumn("CHL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHL)
            Me.columnCHS = New Global.System.Data.DataColumn("CHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHS)
            Me.columnCHN = New Global.System.Data.DataColumn("CHN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHN)
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnAPM = New Global.System.Data.DataColumn("APM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPM)
            Me.columnYLT = New Global.System.Data.DataColumn("YLT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYLT)
            Me.columnELEV = New Global.System.Data.DataColumn("ELEV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELEV)
            Me.columnSNO = New Global.System.Data.DataColumn("SNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNO)
            Me.columnRCN = New Global.System.Data.DataColumn("RCN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCN)
            Me.columnRTN = New Global.System.Data.DataColumn("RTN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTN)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me._columnS = New Global.System.Data.DataColumn("S", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnS")
            Me._columnS.ExtendedProperties.Add("Generator_UserColumnName", "S")
            MyBase.Columns.Add(Me._columnS)
            Me.columnPEC = New Global.System.Data.DataColumn("PEC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEC)
            Me.columnEQ = New Global.System.Data.DataColumn("EQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQ)
            Me.columnTP5 = New Global.System.Data.DataColumn("TP5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP5)
            Me.columnTP6 = New Global.System.Data.DataColumn("TP6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP6)
            Me.columnTP24 = New Global.System.Data.DataColumn("TP24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP24)
            Me.columnBTA = New Global.System.Data.DataColumn("BTA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTA)
            Me.columnEXPK = New Global.System.Data.DataColumn("EXPK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPK)
            Me.columnWPM_ID = New Global.System.Data.DataColumn("WPM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPM_ID)
            Me.columnFL = New Global.System.Data.DataColumn("FL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL)
            Me.columnFW = New Global.System.Data.DataColumn("FW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFW)
            Me.columnANG = New Global.System.Data.DataColumn("ANG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANG)
            Me.columnSTD = New Global.System.Data.DataColumn("STD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTD)
            Me.columnSWV = New Global.System.Data.DataColumn("SWV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWV)
            Me.columnCF = New Global.System.Data.DataColumn("CF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCF)
            Me.columnACW = New Global.System.Data.DataColumn("ACW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACW)
            Me.columnWND_ID = New Global.System.Data.DataColumn("WND_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWND_ID)
            Me.columnSOIL_ID = New Global.System.Data.DataColumn("SOIL_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOIL_ID)
            Me.columnMGT_ID = New Global.System.Data.DataColumn("MGT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGT_ID)
            Me.columnPRNT_ID = New Global.System.Data.DataColumn("PRNT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRNT_ID)
            Me.columnWTH = New Global.System.Data.DataColumn("WTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTH)
            Me.columnCO2 = New Global.System.Data.DataColumn("CO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2)
            Me.columnGZLM = New Global.System.Data.DataColumn("GZLM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGZLM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRUN_ID}, true))
            Me.columnRUN_ID.AutoIncrement = true
            Me.columnRUN_ID.AutoIncrementSeed = -1
            Me.columnRUN_ID.AllowDBNull = false
            Me.columnRUN_ID.Unique = true
            Me.columnRUN_NAME.MaxLength = 50
            Me.columnTITLE2.MaxLength = 50
            Me.columnTITLE3.MaxLength = 50
            Me.columnSOIL_ID.MaxLength = 10
            Me.columnWTH.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblALMANAC_RUNRow() As tblALMANAC_RUNRow
            Return CType(Me.NewRow,tblALMANAC_RUNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblALMANAC_RUNRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblALMANAC_RUNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblALMANAC_RUNRowChanged(Me, New tblALMANAC_RUNRowChangeEvent(CType(e.Row,tblALMANAC_RUNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblALMANAC_RUNRowChanging(Me, New tblALMANAC_RUNRowChangeEvent(CType(e.Row,tblALMANAC_RUNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblALMANAC_RUNRowDeleted(Me, New tblALMANAC_RUNRowChangeEvent(CType(e.Row,tblALMANAC_RUNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblALMANAC_RUNRowDeleting(Me, New tblALMANAC_RUNRowChangeEvent(CType(e.Row,tblALMANAC_RUNRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblALMANAC_RUNRow(ByVal row As tblALMANAC_RUNRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAlmanacDb = New dsAlmanacDb()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblALMANAC_RUNDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblWPM1MO_DefaultDataTable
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
            Me.TableName = "tblWPM1MO_Default"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWPM1MO_DefaultRowChanging As tblWPM1MO_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWPM1MO_DefaultRowChanged As tblWPM1MO_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWPM1MO_DefaultRowDeleting As tblWPM1MO_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWPM1MO_DefaultRowDeleted As tblWPM1MO_DefaultRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
