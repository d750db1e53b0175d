' Lets the user pick a group from one list, then an operation from a second list filled through
' frmMgtEditForm, and reports the choice back through that form's intNewOp and bolOpAdded fields.
' init must run before the form loads, since the load handler reads the stored list.
Namespace Almanac
Public Class frmPickMgtOp

    Dim strArray As ArrayList
    Dim strParam As String

    Public Sub init(ByVal strList As ArrayList, ByVal strCurrParam As String, ByVal strLabel As String)
        strArray = strList
        strParam = strCurrParam
        lblLabel.Text = strLabel
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Tells the caller that no operation was chosen.
        frmMgtEditForm.bolOpAdded = False
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Takes the number before the first colon of the chosen operation via Val, so "12: Disk"
        ' gives 12.
        frmMgtEditForm.intNewOp = Val(Microsoft.VisualBasic.Left(lstOp.SelectedItem, _
                    InStr(lstOp.SelectedItem, ":") - 1))
        frmMgtEditForm.bolOpAdded = True
        Me.Close()
    End Sub

    Private Sub frmPickList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To strArray.Count - 1
            lstItems.Items.Add(strArray(i))
        Next

    End Sub

    Private Sub lstItems_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstItems.SelectedValueChanged
        Dim i As Integer
        ' Each group change passes the selected group to PopTillArray, rebuilds the operation list
        ' from strTillArray, and disables OK until a new operation is picked.
        frmMgtEditForm.PopTillArray(lstItems.SelectedItem)
        lstOp.Items.Clear()
        cmdOK.Enabled = False
        For i = 0 To frmMgtEditForm.strTillArray.Count - 1
            lstOp.Items.Add(frmMgtEditForm.strTillArray(i))
        Next
    End Sub

    Private Sub lstOp_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstOp.SelectedValueChanged
        ' OK stays enabled only while an operation is selected.
        cmdOK.Enabled = (lstOp.SelectedItems.Count >= 1)
    End Sub
End Class
End Namespace
