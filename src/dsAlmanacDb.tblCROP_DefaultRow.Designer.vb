Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROP_DefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCROP_Default As tblCROP_DefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RDMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.RDMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RDMX' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.RDMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPL2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.PPL2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPL2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.PPL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CVMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVM' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CVMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CNYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNY' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CNYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CPYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPY' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CPYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSYF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.WSYFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSYF' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.WSYFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PST() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.PSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PST' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.PSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COSD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.COSDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COSD' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.COSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.PRYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRY' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.PRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WCY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.WCYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCY' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.WCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BN1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN1' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BN2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BN3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN3' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BN3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BP1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP1' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BP2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BP3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP3' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BW1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW1' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BW2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BW2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.BW3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW3' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.BW3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.IDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDC' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.IDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.FRST1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST1' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.FRST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.FRST2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.FRST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLAIYR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CLAIYRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLAIYR' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CLAIYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPTH() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.VPTHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPTH' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.VPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPD2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.VPD2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPD2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.VPD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SM42() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.SM42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SM42' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.SM42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.GSIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSI' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.GSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAC2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.WAC2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAC2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.WAC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXTINC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.EXTINCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTINC' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.EXTINCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DORMNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.DORMNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DORMNT' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.DORMNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DMPHT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.DMPHTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DMPHT' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.DMPHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHTYR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CHTYRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHTYR' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CHTYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTPRT1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.RTPRT1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTPRT1' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.RTPRT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTPRT2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.RTPRT2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTPRT2' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.RTPRT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CN2AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2A' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CN2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2B() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CN2BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2B' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CN2BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2C() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CN2CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2C' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CN2CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CN2D() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCROP_Default.CN2DColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CN2D' in table 'tblCROP_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROP_Default.CN2DColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
