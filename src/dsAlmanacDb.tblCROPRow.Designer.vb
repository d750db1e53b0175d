Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BN2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BN3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN3' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BN3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BP1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BP2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BP3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP3' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BW1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BW2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BW2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.BW3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW3' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.BW3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.IDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDC' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.IDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.FRST1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.FRST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.FRST2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.FRST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLAIYR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CLAIYRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLAIYR' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CLAIYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPTH() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.VPTHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPTH' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.VPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPD2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.VPD2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPD2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.VPD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SM42() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.SM42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SM42' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.SM42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.GSIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSI' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.GSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAC2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.WAC2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAC2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.WAC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXTINC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.EXTINCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTINC' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.EXTINCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DORMNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.DORMNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DORMNT' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.DORMNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DMPHT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.DMPHTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DMPHT' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.DMPHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHTYR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CHTYRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHTYR' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CHTYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTPRT1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.RTPRT1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTPRT1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.RTPRT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTPRT2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.RTPRT2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTPRT2' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.RTPRT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2A' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2B() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2B' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2C() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2C' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2D() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2DColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2D' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CROPNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CROPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CROPNAME' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CROPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPS_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.OPS_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPS_NAME' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.OPS_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2A1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2A1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2A1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2B1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2B1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2B1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2C1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2C1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2C1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2D1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP.CN2D1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2D1' in table 'tblCROP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP.CN2D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCPNMNull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.CPNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCPNMNull()
            Me(Me.tabletblCROP.CPNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWANull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.WAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWANull()
            Me(Me.tabletblCROP.WAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHINull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.HIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHINull()
            Me(Me.tabletblCROP.HIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBNull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.TBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBNull()
            Me(Me.tabletblCROP.TBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTGNull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.TGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTGNull()
            Me(Me.tabletblCROP.TGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDMLANull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.DMLAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDMLANull()
            Me(Me.tabletblCROP.DMLAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLAINull() As Boolean
            Return Me.IsNull(Me.tabletblCROP.DLAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLAINull()
            Me(Me.tabletblCROP.DLAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLAP1Null() As Boolean
            Return Me.IsNull(Me.tabletblCROP.DLAP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLAP1Null()
            Me(Me.tabletblCROP.DLAP1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
