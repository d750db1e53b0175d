Namespace Almanac
Partial Public Class frmMGTEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler below has this same body and takes the key from the sender, so it also serves
    ''' any field named the same way.
    ''' </summary>
    Private Sub txtIRI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRI.DoubleClick
        ' Name is read late-bound from Object. A name shorter than three characters throws
        ' ArgumentOutOfRangeException.
        Dim strVar As String = sender.Name.Substring(3)
        ' A missing key gives Nothing from the Hashtable rather than throwing, so the box then
        ' shows only "KEY:".
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    ''' <summary>
    ''' The key comes from the sender's Name, not the method name, so txtIRR gives "IRR". It is
    ''' looked up in htDef, which frmMGTEdit_Load fills from the Def column of tblALMANAC_RUN_Def,
    ''' keyed by Parameter.
    ''' </summary>
    Private Sub txtIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRR.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtLM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLM.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtMAT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMAT.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    ''' <summary>
    ''' The method says Mon but it handles txtMON, so the key is "MON". Hashtable keys are
    ''' case-sensitive by default, so the key must equal a Parameter value exactly.
    ''' </summary>
    Private Sub txtMon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMON.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtNIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNIRR.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    ''' <summary>
    ''' txtNRO is also changed by code in the add-year and delete-year handlers; a double-click here
    ''' only shows the NRO definition and leaves the value alone.
    ''' </summary>
    Private Sub txtNRO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNRO.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    ''' <summary>
    ''' PHU, MAT and PLANTPO are hidden while the current operation is FERT; a hidden box gets no
    ''' double-click, so txtDef then keeps its previous text.
    ''' </summary>
    Private Sub txtPHU_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPHU.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    ''' <summary>
    ''' Example: "txtPLANTPO".Substring(3) is "PLANTPO", so the box shows "PLANTPO:" followed by
    ''' that Parameter's Def.
    ''' </summary>
    Private Sub txtPLANTPO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPLANTPO.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtVIMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIMX.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtVIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIRR.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    ''' <summary>
    ''' txtWFO is shown only for a FERT operation, the reverse of the PHU, MAT and PLANTPO boxes, so
    ''' only then can this handler run.
    ''' </summary>
    Private Sub txtWFO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWFO.DoubleClick
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

End Class
End Namespace
