Namespace Almanac
Partial Public Class frmMGTEdit

    'loads strTillArray with the tillages (TNUM: TIL) whose IHC is the TILL_TYPE_ID of the
    'operation type (TYPE_DEC) picked in frmPickMgtOp
    Public Sub PopTillArray(ByVal strOpType As String)
        Dim intRecords As Integer
        Dim intType As Integer
        strTillArray = New ArrayList
        For intRecords = 0 To dsAlmanacDb.ltblTillType.Rows.Count - 1
            If dsAlmanacDb.ltblTillType.Rows(intRecords).Item("TYPE_DEC") & "" = strOpType Then
                intType = dsAlmanacDb.ltblTillType.Rows(intRecords).Item("TILL_TYPE_ID")
                For Each rowTill As DataRow In dsAlmanacDb.tblTILL.Select("IHC = " & intType, "TNUM")
                    strTillArray.Add(rowTill.Item("TNUM") & ": " & rowTill.Item("TIL"))
                Next
            End If
        Next
    End Sub
End Class
End Namespace
