Imports System.Data.OleDb
Imports System.IO

Namespace Almanac
''' <summary>
''' Shows the yearly results of a run (Scenarios\RUN_NAME\ALNC_Run.out) with the mean and standard
''' deviation of each result.
''' </summary>
Public Class frmAlncOutput

    ''' <summary>
    ''' Fills the run list with the RUN_NAME of each run in project intProjID, in RUN_ID order,
    ''' through the shared connection cnALNCDatabase.
    ''' </summary>
    Private Sub frmAlncOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmdALNC As OleDbCommand
        Dim adpALNC As OleDbDataAdapter
        Dim tbRuns As New DataTable
        Dim i As Integer

        ' OleDb binds "?" placeholders by position, so the parameter's name is only a label and
        ' the order of AddWithValue calls is what matters.
        cmdALNC = New OleDbCommand("SELECT RUN_NAME FROM tblALMANAC_RUN WHERE PROJ_ID = ? ORDER BY RUN_ID;", cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@PROJ_ID", intProjID)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        adpALNC.Fill(tbRuns)

        ' The list is cleared before adding, so loading again does not duplicate names.
        lstRuns.Items.Clear()
        For i = 0 To tbRuns.Rows.Count - 1
            lstRuns.Items.Add(tbRuns.Rows(i).Item("RUN_NAME"))
        Next
    End Sub

    Private Sub lstRuns_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRuns.SelectedValueChanged
        ' With no selection left, the grids keep whatever they last showed.
        If lstRuns.SelectedItems.Count = 0 Then Exit Sub
        ShowRun(CStr(lstRuns.SelectedItem))
    End Sub

    ''' <summary>
    ''' Reads the run's output file into a yearly table, then builds a two-row Mean and Std. Dev.
    ''' table with one column per numeric result.
    ''' </summary>
    Private Sub ShowRun(ByVal strRunName As String)
        Dim strFile As String = strALNCProjPath & "\Scenarios\" & strRunName & "\ALNC_Run.out"
        Dim sd As New claStdDev

        ' The grids are emptied first, so a missing file or a failed read never leaves the
        ' previous run's data on screen.
        dgYears.DataSource = Nothing
        dgStats.DataSource = Nothing
        If Not File.Exists(strFile) Then
            ' For run "Base" the file looked for is strALNCProjPath\Scenarios\Base\ALNC_Run.out.
            lblFile.Text = "No output for " & strRunName & ": run the ALMANAC model first."
            Exit Sub
        End If

        Try
            Dim dtYears As DataTable = ReadAlncOutput(strFile)
            Dim dtStats As New DataTable
            Dim drMean As DataRow
            Dim drSD As DataRow

            dtStats.Columns.Add("STATISTIC", GetType(String))
            ' Only Double columns get statistics, and YEAR is left out even when it is Double.
            ' Other columns appear only in the yearly grid.
            For Each col As DataColumn In dtYears.Columns
                If col.DataType Is GetType(Double) AndAlso col.ColumnName <> "YEAR" Then
                    dtStats.Columns.Add(col.ColumnName, GetType(Double))
                End If
            Next
            drMean = dtStats.NewRow()
            drSD = dtStats.NewRow()
            drMean("STATISTIC") = "Mean"
            drSD("STATISTIC") = "Std. Dev."
            ' STATISTIC holds text, so it is skipped. For yearly values 2, 4 and 6 the mean is 4.
            For Each col As DataColumn In dtStats.Columns
                If col.ColumnName = "STATISTIC" Then Continue For
                Dim dblValues() As Double = ColumnValues(dtYears.Select(), col.ColumnName)
                ' Average throws on an empty array, so the mean stays DBNull when no values are
                ' found. Results are rounded to three decimals, so 1.23456 becomes 1.235.
                If dblValues.Length > 0 Then drMean(col) = Math.Round(dblValues.Average(), 3)
                drSD(col) = Math.Round(sd.CalculateStandardDeviation(dblValues), 3)
            Next
            ' The rows are added only after every statistics column has been filled.
            dtStats.Rows.Add(drMean)
            dtStats.Rows.Add(drSD)

            lblFile.Text = "Yearly results: " & strFile
            dgYears.DataSource = dtYears
            dgStats.DataSource = dtStats
        Catch ex As Exception
            ' Any failure while reading or computing is shown as a message, and both grids stay
            ' empty.
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
End Namespace
