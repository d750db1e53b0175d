' Validates edited fields when the user leaves their text boxes, and shows a parameter's
' definition when a box is double-clicked. Each Leave handler strips the three-character prefix
' from the control's name to get a column name. It reads that column from the current row of the
' binding source the field belongs to (bsLayer, bsRun or bsComp), then hands the stored value to
' InputValidation_Database with the shared htMax and htMin tables. The DoubleClick handlers use
' the same prefix-stripped name as the key into htDef and htUnits and write the result to txtDef.
' Every Leave handler needs its binding source to have a current record.
Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

    Private Sub txtSMB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSMB.Leave
        ' Layer fields such as SMB read from bsLayer, and the binding source chosen decides which
        ' table the column name is looked up in.
        Dim drv As DataRowView = bsLayer.Current
        Dim strParam As String
        ' The value is read from the current record, and a column missing from that table throws
        ' here. A DBNull cell is read as an empty string.
        Dim objValue As Object = drv.Item(sender.Name.Substring(3))
        If IsDBNull(objValue) Then strParam = "" Else strParam = objValue

        ' Every Leave handler in this class passes these same four arguments, so a change to the
        ' validator's parameters touches each of them.
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtSN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN.Leave
        ' Run-level fields (SN, SNO, STD, SWV, TP5, TP6, TP24, YLT) read from bsRun, so txtSN
        ' checks the SN column of the current run row.
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        ' Substring(3) drops the txt prefix, so txtSN yields SN. The cell is assigned to a String,
        ' which converts the column's value to text before validation.
        strParam = drv.Item(sender.Name.Substring(3))

        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtSNO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSNO.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtSTD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTD.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtSWV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSWV.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtTP24_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP24.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        ' For txtTP24 the name gives TP24, so the digits are part of the column name and the
        ' column must be spelled exactly that way.
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtTP5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP5.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtTP6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP6.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtTSLA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSLA.Leave
        ' Component fields (TSLA, WTBL, WTMN, WTMX, XIDS, ZF, ZQT) read from bsComp rather than
        ' from bsRun or bsLayer.
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtU_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtU.Leave
        ' bsLayer also backs U, WN, WNO3, WP and Z. Moving a field to another table means changing
        ' which binding source its handler reads.
        Dim drv As DataRowView = bsLayer.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtWN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWN.Leave
        Dim drv As DataRowView = bsLayer.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtWNO3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWNO3.Leave
        Dim drv As DataRowView = bsLayer.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtWP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWP.Leave
        Dim drv As DataRowView = bsLayer.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtWTBL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTBL.Leave
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtWTMN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMN.Leave
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtWTMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMX.Leave
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        ' txtWTMX becomes WTMX. The control name is the only link to the column, so renaming one
        ' without the other breaks the lookup.
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtXIDS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXIDS.Leave
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtYLT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLT.Leave
        Dim drv As DataRowView = bsRun.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtZ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZ.Leave
        Dim drv As DataRowView = bsLayer.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtZF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZF.Leave
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtZQT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZQT.Leave
        Dim drv As DataRowView = bsComp.Current
        Dim strParam As String
        strParam = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strParam)
    End Sub

    Private Sub txtACW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtACW.DoubleClick
        Dim strParam As String
        ' The parameter key is the control name without its prefix, so txtACW looks up ACW in
        ' htDef and htUnits.
        strParam = sender.Name.Substring(3)

        txtDef.Text = strParam & ":" & htDef(strParam)
        ' Units appear in parentheses unless htUnits stores NA for the key. With units m the text
        ' reads ACW (m): and then the definition; with NA it reads ACW: and then the definition.
        ' Both branches overwrite the text set just above.
        If htUnits(strParam) <> "NA" Then
            txtDef.Text = strParam & " (" & htUnits(strParam) & "):" & htDef(strParam)
        Else
            txtDef.Text = strParam & ":" & htDef(strParam)
        End If

    End Sub

    Private Sub txtANG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANG.DoubleClick
        Dim strParam As String
        strParam = sender.Name.Substring(3)

        txtDef.Text = strParam & ":" & htDef(strParam)
        ' txtANG uses the same format, so an ANG entry whose units are NA shows as ANG: followed
        ' by its definition.
        If htUnits(strParam) <> "NA" Then
            txtDef.Text = strParam & " (" & htUnits(strParam) & "):" & htDef(strParam)
        Else
            txtDef.Text = strParam & ":" & htDef(strParam)
        End If
    End Sub

    Private Sub txtAP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAP.DoubleClick
        Dim strParam As String
        strParam = sender.Name.Substring(3)

        txtDef.Text = strParam & ":" & htDef(strParam)
        ' For txtAP the key is AP. In the units branch htUnits is read twice, once to choose the
        ' branch and once to build the label.
        If htUnits(strParam) <> "NA" Then
            txtDef.Text = strParam & " (" & htUnits(strParam) & "):" & htDef(strParam)
        Else
            txtDef.Text = strParam & ":" & htDef(strParam)
        End If
    End Sub

End Class
End Namespace
