Imports System.Data.OleDb

Namespace Almanac
''' <summary>
''' Runs the model for one run of the project: writes the run's input files into
''' Scenarios\RUN_NAME, runs the model there and enables the output menu.
''' </summary>
Public Class frmRunALNC
    ''' <summary>
    ''' Holds one row per run of the current project, in RUN_ID order. cmdRun_Click indexes this
    ''' table by the list's SelectedIndex, so the rows and the list items must stay in the same
    ''' order.
    ''' </summary>
    Dim tbRuns As DataTable

    Private Sub frmRunALNC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmdALNC As OleDbCommand
        Dim adpALNC As OleDbDataAdapter
        Dim i As Integer

        ' OleDb parameters are matched by position, not by name, so the single "?" takes the first
        ' value added below whatever name it is given.
        cmdALNC = New OleDbCommand("SELECT RUN_ID, RUN_NAME, SOIL_ID FROM tblALMANAC_RUN WHERE PROJ_ID = ? ORDER BY RUN_ID;", cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@PROJ_ID", intProjID)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        tbRuns = New DataTable
        adpALNC.Fill(tbRuns)

        lstRuns.Items.Clear()
        ' Runs are added in table order, so list item i is row i of tbRuns.
        For i = 0 To tbRuns.Rows.Count - 1
            lstRuns.Items.Add(tbRuns.Rows(i).Item("RUN_NAME"))
        Next
    End Sub

    Private Sub lstRuns_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRuns.SelectedValueChanged
        ' The button is enabled only while a run is selected, which keeps SelectedIndex at zero or
        ' above when cmdRun_Click reads it.
        cmdRun.Enabled = lstRuns.SelectedItems.Count > 0
    End Sub

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        Dim drRun As DataRow = tbRuns.Rows(lstRuns.SelectedIndex)
        Try
            Cursor.Current = Cursors.WaitCursor
            lblStatus.Text = "Status: Writing ALMANAC input files ..."
            ' Refresh repaints the label at once, because the work that follows runs on the UI
            ' thread and would otherwise keep the old text on screen.
            lblStatus.Refresh()
            ' With project path C:\P and run "Base" this gives C:\P\Scenarios\Base.
            strALNCRunPath = strALNCProjPath & "\Scenarios\" & drRun("RUN_NAME")
            UpdateFiles("tblALMANAC_RUN", "tblWPM1MO", "tblWINDMO", CInt(drRun("RUN_ID")), Convert.ToString(drRun("SOIL_ID")))

            lblStatus.Text = "Status: Running ALMANAC ..."
            lblStatus.Refresh()
            RunALMANAC()
            ChDir(strALNCProjPath)

            ' The flag is set only after the run returns without throwing, so a failed run leaves
            ' the menus as they were.
            bALNCRun = True
            EnableMenus(True, True, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bDoneWeather, bBatchFile)
            lblStatus.Text = "Status: Done " & drRun("RUN_NAME")
            Cursor.Current = Cursors.Default
            MsgBox("ALMANAC run " & drRun("RUN_NAME") & " done. See ALMANAC Output.", MsgBoxStyle.Information, "ALMANAC")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            lblStatus.Text = "Status: Run NOT successful"
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
