Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class dsAlmanacDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMGT_SCHRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblMGT_OPSRows() As tblMGT_OPSRow()
            If (Me.Table.ChildRelations("tblMGT_SCHtblMGT_OPS") Is Nothing) Then
                Return New tblMGT_OPSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMGT_SCHtblMGT_OPS")),tblMGT_OPSRow())
            End If
        End Function
    End Class
    
End Class
End Namespace
