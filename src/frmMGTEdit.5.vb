Namespace Almanac
Partial Public Class frmMGTEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler below has this same body and takes the key from the sender, so it also serves
    ''' any field named the same way.
    ''' </summary>
    Private Sub txtIRI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Name is read late-bound from Object. A name shorter than three characters throws
        ' ArgumentOutOfRangeException.
        Dim strVar As String = sender.Name.Substring(3)
        ' A missing key gives Nothing from the Hashtable rather than throwing, so the box then
        ' shows only "KEY:".
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtLM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtMAT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtMon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtNIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtNRO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtPHU_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtPLANTPO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtVIMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtVIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

    Private Sub txtWFO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strVar As String = sender.Name.Substring(3)
        txtDef.Text = strVar & ":" & htDef.Item(strVar)
    End Sub

End Class
End Namespace
