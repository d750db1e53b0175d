Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblALMANAC_RUNRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.SNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNO' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.SNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCN() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.RCNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCN' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.RCNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTN() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.RTNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTN' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.RTNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SL() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.SLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SL' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.SLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.SColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.PECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEC' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.PECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.EQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQ' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.EQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.TP5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TP5' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.TP5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP6() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.TP6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TP6' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.TP6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP24() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.TP24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TP24' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.TP24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTA() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.BTAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTA' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.BTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPK() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.EXPKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPK' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.EXPKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WPM_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.WPM_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPM_ID' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.WPM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FL() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.FLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.FLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.FWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.FWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANG() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.ANGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ANG' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.ANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.STDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STD' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.STDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SWV() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.SWVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SWV' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.SWVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.CFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CF' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACW() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.ACWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACW' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.ACWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WND_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.WND_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WND_ID' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.WND_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOIL_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.SOIL_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOIL_ID' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.SOIL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MGT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.MGT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGT_ID' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.MGT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRNT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.PRNT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRNT_ID' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.PRNT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WTH() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.WTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTH' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.WTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.CO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.CO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GZLM() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblALMANAC_RUN.GZLMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GZLM' in table 'tblALMANAC_RUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblALMANAC_RUN.GZLMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblALMANAC_PROJRow() As tblALMANAC_PROJRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblALMANAC_PROJtblALMANAC_RUN")),tblALMANAC_PROJRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblALMANAC_PROJtblALMANAC_RUN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROJ_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.PROJ_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROJ_IDNull()
            Me(Me.tabletblALMANAC_RUN.PROJ_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRUN_NAMENull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.RUN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRUN_NAMENull()
            Me(Me.tabletblALMANAC_RUN.RUN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTITLE2Null() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.TITLE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTITLE2Null()
            Me(Me.tabletblALMANAC_RUN.TITLE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTITLE3Null() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.TITLE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTITLE3Null()
            Me(Me.tabletblALMANAC_RUN.TITLE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNBYRNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.NBYRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNBYRNull()
            Me(Me.tabletblALMANAC_RUN.NBYRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIYRNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.IYRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIYRNull()
            Me(Me.tabletblALMANAC_RUN.IYRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIBMNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.IBMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIBMNull()
            Me(Me.tabletblALMANAC_RUN.IBMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDMNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.IDMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDMNull()
            Me(Me.tabletblALMANAC_RUN.IDMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNIPDNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.NIPDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNIPDNull()
            Me(Me.tabletblALMANAC_RUN.NIPDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIPDNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.IPDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIPDNull()
            Me(Me.tabletblALMANAC_RUN.IPDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNGNNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.NGNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNGNNull()
            Me(Me.tabletblALMANAC_RUN.NGNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIGNNull() As Boolean
            Return Me.IsNull(Me.tabletblALMANAC_RUN.IGNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIGNNull()
            Me(Me.tabletblALMANAC_RUN.IGNColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
