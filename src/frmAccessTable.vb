Imports System.Data.OleDb

Namespace Almanac
''' <summary>
''' Lists the tables of an Access database so the user picks the station table to import. The pick
''' is kept per kind ("wpm" weather, "wnd" wind) for ImportWeatherStationsFromAccess2.
''' </summary>
Public Class frmAccessTable

    Dim strKind As String

    ''' <summary>
    ''' Call before ShowDialog: fills the list with the tables of strMdbPath.
    ''' </summary>
    Public Sub init(ByVal strMdbPath As String, ByVal strTableKind As String)
        Dim cn As OleDbConnection
        Dim tbTables As DataTable
        Dim i As Integer

        strKind = strTableKind
        SetPick("")
        Label1.Text = "Select the " & IIf(strKind = "wnd", "wind", "weather") & " station table"

        Try
            cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strMdbPath)
            cn.Open()
            tbTables = cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            cn.Close()

            lstTables.Items.Clear()
            For i = 0 To tbTables.Rows.Count - 1
                lstTables.Items.Add(tbTables.Rows(i).Item("TABLE_NAME"))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        End Try
    End Sub

    Private Sub SetPick(ByVal strTable As String)
        If strKind = "wnd" Then
            strAccessWndTable = strTable
        Else
            strAccessWpmTable = strTable
        End If
    End Sub

    Private Sub lstTables_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTables.SelectedValueChanged
        cmdOK.Enabled = lstTables.SelectedItems.Count > 0
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SetPick(CStr(lstTables.SelectedItem))
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
