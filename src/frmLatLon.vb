' Collects a longitude and latitude in a dialog; OK copies both into frmSelSSURGOForm's text boxes
' and sets its bolUpdateField flag to True, while Cancel sets that flag to False.
Namespace Almanac
Public Class frmLatLon

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        frmSelSSURGOForm.bolUpdateField = False
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        frmSelSSURGOForm.txtLon.Text = txtLon.Text
        frmSelSSURGOForm.txtLat.Text = txtLat.Text
        frmSelSSURGOForm.bolUpdateField = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each text-changed handler tests both boxes, so OK is enabled only when neither box is empty,
    ''' no matter which box changed.
    ''' </summary>
    Private Sub txtLat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLon.TextChanged
        If txtLon.Text <> "" And txtLat.Text <> "" Then
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If

    End Sub

    Private Sub txtLon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLat.TextChanged
        If txtLon.Text <> "" And txtLat.Text <> "" Then
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If
    End Sub

End Class
End Namespace
