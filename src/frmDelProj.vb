Imports System.Data
Imports System.Data.OleDb

Namespace Almanac
Public Class frmDelProj
    Private cmdALNC As OleDbCommand
    Private adpALNC As OleDbDataAdapter
    Private tbALNCProj As DataTable



    ''' <summary>
    ''' Loads every project row into tbALNCProj, which the delete step searches by the name shown in
    ''' the list.
    ''' </summary>
    Private Sub frmDelProj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'fill the project list box
        cmdALNC = New OleDbCommand("SELECT * from tblALMANAC_PROJ;", cnALNCDatabase)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        tbALNCProj = New DataTable
        adpALNC.Fill(tbALNCProj)
        lstProjects.Items.Clear()

        Dim i As Integer

        For i = 0 To tbALNCProj.Rows.Count - 1
            lstProjects.Items.Add(tbALNCProj.Rows(i).Item("PROJ_NAME"))
        Next
    End Sub

    Private Sub lstProjects_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstProjects.SelectedValueChanged
        'enable the OK button only if a project has been selected
        If lstProjects.SelectedItems.Count > 0 Then
            '返回被选择那行，代码等同下面的
            Dim dr() As DataRow = tbALNCProj.Select("PROJ_NAME = '" & CStr(lstProjects.SelectedItem).Replace("'", "''") & "'")
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim strProjName As String
        Dim intProjID As Integer
        Dim drc() As DataRow
        Dim strProjPath As String

        'get the currently selected project
        strProjName = CStr(lstProjects.SelectedItem)
        'get the local project file path and ID
        drc = tbALNCProj.Select("PROJ_NAME = '" & strProjName.Replace("'", "''") & "'")
        ' Projects are found by name, so if names repeat, the first matching row's ID and path are
        ' used.
        intProjID = drc(0).Item("PROJ_ID")
        strProjPath = drc(0).Item("PROJ_PATH")

        ' Choosing No returns before anything is deleted.
        Try
            'ask the user if they want to delete
            If MsgBox("Are you sure you want to delete the ALMANAC project '" & strProjName & "'? All associated ALMANAC runs will be deleted as well.", vbYesNo) = vbNo Then
                'send user back to the form
                Exit Sub
            End If

            'delete the entire project directory
            If My.Computer.FileSystem.DirectoryExists(strProjPath) Then
                My.Computer.FileSystem.DeleteDirectory(strProjPath, Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If

            'delete any records from the tblALMANAC_PROJ table that have the deleted ID
            Dim strSQL As String
            ' This runs only after the folder is removed, so a DeleteDirectory error leaves both
            ' tables unchanged and goes to the Catch.
            strSQL = "DELETE * FROM tblALMANAC_PROJ WHERE PROJ_ID = " & CStr(intProjID) & ";"
            cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
            cmdALNC.ExecuteNonQuery()

            'delete any records from the tblALMANAC_RUN table that have the deleted ID
            strSQL = "DELETE * FROM tblALMANAC_RUN WHERE PROJ_ID = " & CStr(intProjID) & ";"
            cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
            cmdALNC.ExecuteNonQuery()

            'refill the project list box
            cmdALNC = New OleDbCommand("SELECT * from tblALMANAC_PROJ;", cnALNCDatabase)
            ' Reloads the table as well as the list, because later name lookups read tbALNCProj
            ' rather than the database.
            adpALNC = New OleDbDataAdapter(cmdALNC)
            tbALNCProj = New DataTable
            adpALNC.Fill(tbALNCProj)
            lstProjects.Items.Clear()

            Dim i As Integer

            For i = 0 To tbALNCProj.Rows.Count - 1
                lstProjects.Items.Add(tbALNCProj.Rows(i).Item("PROJ_NAME"))
            Next

            MsgBox("ALMANAC project deleted!", vbInformation, "ALMANAC")
        Catch ex As Exception
            ' Any step can end up here, and the steps already done, such as the folder deletion,
            ' are not undone.
            MsgBox(ex.Message & " The current project cannot be deleted.")
            Exit Sub
        End Try

    End Sub
End Class
End Namespace
