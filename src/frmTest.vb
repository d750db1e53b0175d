' Loads every row of the mapunit table from an Access database at a fixed path into a shared table
' and binds it to a list box, which shows musym and holds muname as each item's value. The button
' shows the selected muname. A recursive helper searches a form's control tree for a control by
' name.
Imports Almanac.mGlobals
Namespace Almanac
Public Class frmTest

    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strSQL As String

        cnSSURGO = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\soil_vt015\soildb_VT_2002\soildb_VT_2002.mdb")

        ' Fill runs on this already-open connection and leaves it open after the form loads.
        cnSSURGO.Open()

        Dim daMapunit As OleDb.OleDbDataAdapter

        'Retrieve mapunits
        Dim cmMapunit As New OleDb.OleDbCommand("Select * from mapunit ORDER BY musym;", cnSSURGO)
        daMapunit = New OleDb.OleDbDataAdapter(cmMapunit)

        tbMapunit = New DataTable

        ' Rows arrive sorted by musym, so the list box shows them in that order.
        daMapunit.Fill(tbMapunit)

        ListBox1.DataSource = tbMapunit
        ListBox1.DisplayMember = "musym"
        ' SelectedValue therefore returns the muname of the chosen row.
        ListBox1.ValueMember = "muname"

    End Sub

    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click
        MsgBox(ListBox1.SelectedValue)
    End Sub

    ''' <summary>
    ''' Only the descendants of ctrl are searched, depth first, not ctrl itself. The first control
    ''' found with the name is returned, or Nothing if none has it.
    ''' </summary>
    Private Function findchildcontrol(ByVal ctrl As Control, ByVal strCtrlName As String) As Control

        Dim ctl As Control
        Dim childCtrl As Control = Nothing
        Dim blnFound As Boolean

        blnFound = False

        For Each ctl In ctrl.Controls
            ' Controls with children are compared by name before their children are searched.
            If ctl.Name <> strCtrlName AndAlso ctl.Controls.Count > 0 Then
                ' A match in a nested branch ends the scan of the remaining siblings.
                childCtrl = findchildcontrol(ctl, strCtrlName)
                If childCtrl Is Nothing Then
                    ' do nothing
                Else
                    findchildcontrol = childCtrl
                    Exit For
                End If
            ElseIf ctl.Name = strCtrlName Then
                childCtrl = ctl
                findchildcontrol = childCtrl
                Exit For
            End If
            'if control found exit
        Next
    End Function
End Class
End Namespace
