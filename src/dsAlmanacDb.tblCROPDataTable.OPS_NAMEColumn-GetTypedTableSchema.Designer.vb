Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPS_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPS_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CN2A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCN2A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CN2B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCN2B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CN2C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCN2C1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CN2D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCN2D1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCROPRow
            Get
                Return CType(Me.Rows(index),tblCROPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPRowChanging As tblCROPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPRowChanged As tblCROPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPRowDeleting As tblCROPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPRowDeleted As tblCROPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblCROPRow(ByVal row As tblCROPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblCROPRow( _
                    ByVal CPNM As String,  _
                    ByVal WA As Double,  _
                    ByVal HI As Double,  _
                    ByVal TB As Double,  _
                    ByVal TG As Double,  _
                    ByVal DMLA As Double,  _
                    ByVal DLAI As Double,  _
                    ByVal DLAP1 As Double,  _
                    ByVal DLAP2 As Double,  _
                    ByVal RLAD As Double,  _
                    ByVal RBMD As Double,  _
                    ByVal ALT As Double,  _
                    ByVal PPL1 As Double,  _
                    ByVal CAF As Double,  _
                    ByVal SDW As Double,  _
                    ByVal HMX As Double,  _
                    ByVal RDMX As Double,  _
                    ByVal PPL2 As Double,  _
                    ByVal CVM As Double,  _
                    ByVal CNY As Double,  _
                    ByVal CPY As Double,  _
                    ByVal WSYF As Double,  _
                    ByVal PST As Double,  _
                    ByVal COSD As Double,  _
                    ByVal PRY As Double,  _
                    ByVal WCY As Double,  _
                    ByVal BN1 As Double,  _
                    ByVal BN2 As Double,  _
                    ByVal BN3 As Double,  _
                    ByVal BP1 As Double,  _
                    ByVal BP2 As Double,  _
                    ByVal BP3 As Double,  _
                    ByVal BW1 As Double,  _
                    ByVal BW2 As Double,  _
                    ByVal BW3 As Double,  _
                    ByVal IDC As Double,  _
                    ByVal FRST1 As Double,  _
                    ByVal FRST2 As Double,  _
                    ByVal CLAIYR As Double,  _
                    ByVal VPTH As Double,  _
                    ByVal VPD2 As Double,  _
                    ByVal SM42 As Double,  _
                    ByVal GSI As Double,  _
                    ByVal WAC2 As Double,  _
                    ByVal EXTINC As Double,  _
                    ByVal DORMNT As Double,  _
                    ByVal DMPHT As Double,  _
                    ByVal CHTYR As Double,  _
                    ByVal RTPRT1 As Double,  _
                    ByVal RTPRT2 As Double,  _
                    ByVal CN2A As Integer,  _
                    ByVal CN2B As Integer,  _
                    ByVal CN2C As Integer,  _
                    ByVal CN2D As Integer,  _
                    ByVal CROPNAME As String,  _
                    ByVal OPS_NAME As String,  _
                    ByVal CN2A1 As Double,  _
                    ByVal CN2B1 As Double,  _
                    ByVal CN2C1 As Double,  _
                    ByVal CN2D1 As Double) As tblCROPRow
            Dim rowtblCROPRow As tblCROPRow = CType(Me.NewRow,tblCROPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CPNM, WA, HI, TB, TG, DMLA, DLAI, DLAP1, DLAP2, RLAD, RBMD, ALT, PPL1, CAF, SDW, HMX, RDMX, PPL2, CVM, CNY, CPY, WSYF, PST, COSD, PRY, WCY, BN1, BN2, BN3, BP1, BP2, BP3, BW1, BW2, BW3, IDC, FRST1, FRST2, CLAIYR, VPTH, VPD2, SM42, GSI, WAC2, EXTINC, DORMNT, DMPHT, CHTYR, RTPRT1, RTPRT2, CN2A, CN2B, CN2C, CN2D, CROPNAME, OPS_NAME, CN2A1, CN2B1, CN2C1, CN2D1}
            rowtblCROPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCROPRow)
            Return rowtblCROPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCNUM(ByVal CNUM As Integer) As tblCROPRow
            Return CType(Me.Rows.Find(New Object() {CNUM}),tblCROPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCROPDataTable = CType(MyBase.Clone,tblCROPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCROPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCNUM = MyBase.Columns("CNUM")
            Me.columnCPNM = MyBase.Columns("CPNM")
            Me.columnWA = MyBase.Columns("WA")
            Me.columnHI = MyBase.Columns("HI")
            Me.columnTB = MyBase.Columns("TB")
            Me.columnTG = MyBase.Columns("TG")
            Me.columnDMLA = MyBase.Columns("DMLA")
            Me.columnDLAI = MyBase.Columns("DLAI")
            Me.columnDLAP1 = MyBase.Columns("DLAP1")
            Me.columnDLAP2 = MyBase.Columns("DLAP2")
            Me.columnRLAD = MyBase.Columns("RLAD")
            Me.columnRBMD = MyBase.Columns("RBMD")
            Me.columnALT = MyBase.Columns("ALT")
            Me.columnPPL1 = MyBase.Columns("PPL1")
            Me.columnCAF = MyBase.Columns("CAF")
            Me.columnSDW = MyBase.Columns("SDW")
            Me.columnHMX = MyBase.Columns("HMX")
            Me.columnRDMX = MyBase.Columns("RDMX")
            Me.columnPPL2 = MyBase.Columns("PPL2")
            Me.columnCVM = MyBase.Columns("CVM")
            Me.columnCNY = MyBase.Columns("CNY")
            Me.columnCPY = MyBase.Columns("CPY")
            Me.columnWSYF = MyBase.Columns("WSYF")
            Me.columnPST = MyBase.Columns("PST")
            Me.columnCOSD = MyBase.Columns("COSD")
            Me.columnPRY = MyBase.Columns("PRY")
            Me.columnWCY = MyBase.Columns("WCY")
            Me.columnBN1 = MyBase.Columns("BN1")
            Me.columnBN2 = MyBase.Columns("BN2")
            Me.columnBN3 = MyBase.Columns("BN3")
            Me.columnBP1 = MyBase.Columns("BP1")
            Me.columnBP2 = MyBase.Columns("BP2")
            Me.columnBP3 = MyBase.Columns("BP3")
            Me.columnBW1 = MyBase.Columns("BW1")
            Me.columnBW2 = MyBase.Columns("BW2")
            Me.columnBW3 = MyBase.Columns("BW3")
            Me.columnIDC = MyBase.Columns("IDC")
            Me.columnFRST1 = MyBase.Columns("FRST1")
            Me.columnFRST2 = MyBase.Columns("FRST2")
            Me.columnCLAIYR = MyBase.Columns("CLAIYR")
            Me.columnVPTH = MyBase.Columns("VPTH")
            Me.columnVPD2 = MyBase.Columns("VPD2")
            Me.columnSM42 = MyBase.Columns("SM42")
            Me.columnGSI = MyBase.Columns("GSI")
            Me.columnWAC2 = MyBase.Columns("WAC2")
            Me.columnEXTINC = MyBase.Columns("EXTINC")
            Me.columnDORMNT = MyBase.Columns("DORMNT")
            Me.columnDMPHT = MyBase.Columns("DMPHT")
            Me.columnCHTYR = MyBase.Columns("CHTYR")
            Me.columnRTPRT1 = MyBase.Columns("RTPRT1")
            Me.columnRTPRT2 = MyBase.Columns("RTPRT2")
            Me.columnCN2A = MyBase.Columns("CN2A")
            Me.columnCN2B = MyBase.Columns("CN2B")
            Me.columnCN2C = MyBase.Columns("CN2C")
            Me.columnCN2D = MyBase.Columns("CN2D")
            Me.columnCROPNAME = MyBase.Columns("CROPNAME")
            Me.columnOPS_NAME = MyBase.Columns("OPS_NAME")
            Me.columnCN2A1 = MyBase.Columns("CN2A1")
            Me.columnCN2B1 = MyBase.Columns("CN2B1")
            Me.columnCN2C1 = MyBase.Columns("CN2C1")
            Me.columnCN2D1 = MyBase.Columns("CN2D1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCNUM = New Global.System.Data.DataColumn("CNUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNUM)
            Me.columnCPNM = New Global.System.Data.DataColumn("CPNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPNM)
            Me.columnWA = New Global.System.Data.DataColumn("WA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWA)
            Me.columnHI = New Global.System.Data.DataColumn("HI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHI)
            Me.columnTB = New Global.System.Data.DataColumn("TB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB)
            Me.columnTG = New Global.System.Data.DataColumn("TG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTG)
            Me.columnDMLA = New Global.System.Data.DataColumn("DMLA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMLA)
            Me.columnDLAI = New Global.System.Data.DataColumn("DLAI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLAI)
            Me.columnDLAP1 = New Global.System.Data.DataColumn("DLAP1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLAP1)
            Me.columnDLAP2 = New Global.System.Data.DataColumn("DLAP2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLAP2)
            Me.columnRLAD = New Global.System.Data.DataColumn("RLAD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLAD)
            Me.columnRBMD = New Global.System.Data.DataColumn("RBMD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBMD)
            Me.columnALT = New Global.System.Data.DataColumn("ALT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT)
            Me.columnPPL1 = New Global.System.Data.DataColumn("PPL1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPL1)
            Me.columnCAF = New Global.System.Data.DataColumn("CAF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAF)
            Me.columnSDW = New Global.System.Data.DataColumn("SDW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDW)
            Me.columnHMX = New Global.System.Data.DataColumn("HMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMX)
            Me.columnRDMX = New Global.System.Data.DataColumn("RDMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRDMX)
            Me.columnPPL2 = New Global.System.Data.DataColumn("PPL2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPL2)
            Me.columnCVM = New Global.System.Data.DataColumn("CVM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVM)
            Me.columnCNY = New Global.System.Data.DataColumn("CNY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNY)
            Me.columnCPY = New Global.System.Data.DataColumn("CPY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPY)
            Me.columnWSYF = New Global.System.Data.DataColumn("WSYF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYF)
            Me.columnPST = New Global.System.Data.DataColumn("PST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPST)
            Me.columnCOSD = New Global.System.Data.DataColumn("COSD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOSD)
            Me.columnPRY = New Global.System.Data.DataColumn("PRY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRY)
            Me.columnWCY = New Global.System.Data.DataColumn("WCY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCY)
            Me.columnBN1 = New Global.System.Data.DataColumn("BN1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBN1)
            Me.columnBN2 = New Global.System.Data.DataColumn("BN2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBN2)
            Me.columnBN3 = New Global.System.Data.DataColumn("BN3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBN3)
            Me.columnBP1 = New Global.System.Data.DataColumn("BP1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP1)
            Me.columnBP2 = New Global.System.Data.DataColumn("BP2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP2)
            Me.columnBP3 = New Global.System.Data.DataColumn("BP3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP3)
            Me.columnBW1 = New Global.System.Data.DataColumn("BW1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBW1)
            Me.columnBW2 = New Global.System.Data.DataColumn("BW2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBW2)
            Me.columnBW3 = New Global.System.Data.DataColumn("BW3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBW3)
            Me.columnIDC = New Global.System.Data.DataColumn("IDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDC)
            Me.columnFRST1 = New Global.System.Data.DataColumn("FRST1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRST1)
            Me.columnFRST2 = New Global.System.Data.DataColumn("FRST2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRST2)
            Me.columnCLAIYR = New Global.System.Data.DataColumn("CLAIYR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLAIYR)
            Me.columnVPTH = New Global.System.Data.DataColumn("VPTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPTH)
            Me.columnVPD2 = New Global.System.Data.DataColumn("VPD2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPD2)
            Me.columnSM42 = New Global.System.Data.DataColumn("SM42", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM42)
            Me.columnGSI = New Global.System.Data.DataColumn("GSI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSI)
            Me.columnWAC2 = New Global.System.Data.DataColumn("WAC2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAC2)
            Me.columnEXTINC = New Global.System.Data.DataColumn("EXTINC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTINC)
            Me.columnDORMNT = New Global.System.Data.DataColumn("DORMNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDORMNT)
            Me.columnDMPHT = New Global.System.Data.DataColumn("DMPHT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMPHT)
            Me.columnCHTYR = New Global.System.Data.DataColumn("CHTYR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHTYR)
            Me.columnRTPRT1 = New Global.System.Data.DataColumn("RTPRT1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTPRT1)
            Me.columnRTPRT2 = New Global.System.Data.DataColumn("RTPRT2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTPRT2)
            Me.columnCN2A = New Global.System.Data.DataColumn("CN2A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2A)
            Me.columnCN2B = New Global.System.Data.DataColumn("CN2B", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2B)
            Me.columnCN2C = New Global.System.Data.DataColumn("CN2C", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2C)
            Me.columnCN2D = New Global.System.Data.DataColumn("CN2D", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2D)
            Me.columnCROPNAME = New Global.System.Data.DataColumn("CROPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCROPNAME)
            Me.columnOPS_NAME = New Global.System.Data.DataColumn("OPS_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPS_NAME)
            Me.columnCN2A1 = New Global.System.Data.DataColumn("CN2A1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2A1)
            Me.columnCN2B1 = New Global.System.Data.DataColumn("CN2B1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2B1)
            Me.columnCN2C1 = New Global.System.Data.DataColumn("CN2C1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2C1)
            Me.columnCN2D1 = New Global.System.Data.DataColumn("CN2D1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN2D1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCNUM}, true))
            Me.columnCNUM.AutoIncrement = true
            Me.columnCNUM.AutoIncrementSeed = -1
            Me.columnCNUM.AllowDBNull = false
            Me.columnCNUM.Unique = true
            Me.columnCPNM.MaxLength = 255
            Me.columnCROPNAME.MaxLength = 255
            Me.columnOPS_NAME.MaxLength = 4
            Me.columnCN2A1.Caption = "CN2A"
            Me.columnCN2B1.Caption = "CN2B"
            Me.columnCN2C1.Caption = "CN2C"
            Me.columnCN2D1.Caption = "CN2D"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblCROPRow() As tblCROPRow
            Return CType(Me.NewRow,tblCROPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCROPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCROPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCROPRowChanged(Me, New tblCROPRowChangeEvent(CType(e.Row,tblCROPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCROPRowChanging(Me, New tblCROPRowChangeEvent(CType(e.Row,tblCROPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCROPRowDeleted(Me, New tblCROPRowChangeEvent(CType(e.Row,tblCROPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCROPRowDeleting(Me, New tblCROPRowChangeEvent(CType(e.Row,tblCROPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblCROPRow(ByVal row As tblCROPRow)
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
            attribute2.FixedValue = "tblCROPDataTable"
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
    
End Class
End Namespace
