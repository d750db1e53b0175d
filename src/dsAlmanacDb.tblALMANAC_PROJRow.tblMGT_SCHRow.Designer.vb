Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblALMANAC_PROJRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD_LON_DD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_PROJ.FIELD_LON_DDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_LON_DD' in table 'tblALMANAC_PROJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_PROJ.FIELD_LON_DDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DONEWEATHER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_PROJ.DONEWEATHERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DONEWEATHER' in table 'tblALMANAC_PROJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_PROJ.DONEWEATHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROJ_NAMENull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.PROJ_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROJ_NAMENull()
            Me(Me.tabletblALMANAC_PROJ.PROJ_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROJ_PATHNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.PROJ_PATHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROJ_PATHNull()
            Me(Me.tabletblALMANAC_PROJ.PROJ_PATHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTATENull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTATENull()
            Me(Me.tabletblALMANAC_PROJ.STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOUNTYNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.COUNTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOUNTYNull()
            Me(Me.tabletblALMANAC_PROJ.COUNTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFIPSNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.FIPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFIPSNull()
            Me(Me.tabletblALMANAC_PROJ.FIPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSURGO_SP_PATHNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.SSURGO_SP_PATHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSURGO_SP_PATHNull()
            Me(Me.tabletblALMANAC_PROJ.SSURGO_SP_PATHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSURGO_TB_PATHNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.SSURGO_TB_PATHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSURGO_TB_PATHNull()
            Me(Me.tabletblALMANAC_PROJ.SSURGO_TB_PATHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSURGO_FIDNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.SSURGO_FIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSURGO_FIDNull()
            Me(Me.tabletblALMANAC_PROJ.SSURGO_FIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSURGO_MUKEYNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.SSURGO_MUKEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSURGO_MUKEYNull()
            Me(Me.tabletblALMANAC_PROJ.SSURGO_MUKEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFIELD_LAT_DDNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.FIELD_LAT_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFIELD_LAT_DDNull()
            Me(Me.tabletblALMANAC_PROJ.FIELD_LAT_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFIELD_LON_DDNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.FIELD_LON_DDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFIELD_LON_DDNull()
            Me(Me.tabletblALMANAC_PROJ.FIELD_LON_DDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDONEWEATHERNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_PROJ.DONEWEATHERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDONEWEATHERNull()
            Me(Me.tabletblALMANAC_PROJ.DONEWEATHERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblALMANAC_RUNRows() As tblALMANAC_RUNRow()
            If (Me.Table.ChildRelations("tblALMANAC_PROJtblALMANAC_RUN") Is Nothing) Then
                Return New tblALMANAC_RUNRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblALMANAC_PROJtblALMANAC_RUN")),tblALMANAC_RUNRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMGT_SCHRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMGT_SCH As tblMGT_SCHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMGT_SCH = CType(Me.Table,tblMGT_SCHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MGT_ID() As Integer
            Get
                Return CType(Me(Me.tabletblMGT_SCH.MGT_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMGT_SCH.MGT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESC' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.NROColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NRO' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.NROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIRR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.NIRRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIRR' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.NIRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IRR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.IRRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRR' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.IRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IRI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.IRIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRI' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.IRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IFA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.IFAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IFA' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.IFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.LMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LM' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.LMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IFD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.IFDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IFD' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.IFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.IDRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDR' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.IDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IFFR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.IFFRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IFFR' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.IFFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.BIRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIR' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.BIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.EFIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFI' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.EFIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.VIMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIMX' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.VIMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.ARMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARMN' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.ARMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.ARMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARMX' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.ARMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BFT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.BFTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFT' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.BFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FNP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.FNPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNP' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.FNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.FMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FMX' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.FMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DRT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.DRTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRT' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.DRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FDSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMGT_SCH.FDSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FDSF' in table 'tblMGT_SCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMGT_SCH.FDSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblALMANAC_RUNRow() As tblALMANAC_RUNRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblALMANAC_RUN_tblMGT_SCH")),tblALMANAC_RUNRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblALMANAC_RUN_tblMGT_SCH"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tabletblMGT_SCH.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAMENull()
            Me(Me.tabletblMGT_SCH.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCNull() As Boolean
            Return Me.IsNull(Me.tabletblMGT_SCH.DESCColumn)
        End Function
        
    End Class
    
End Class
End Namespace
