' Lets the user choose project runs in a grid and soils in a list, then processes every chosen run
' against every chosen soil. On load, both controls are filled from the shared connection
' cnALNCDatabase. The Run button rebuilds tblBatchRuns with one row per run/soil pairing and
' passes that table's name to MakeBatchRuns. MakeBatchRuns reads the pairings back joined to soil
' details, calls UpdateFiles and RunALMANAC for each one, and copies the outputs into one
' timestamped folder per run. It then hands those folders to ParseFiles.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Namespace Almanac
Public Class frmBatchRuns
    ''' <summary>
    ''' One typed dataset holds both the run table and the soil table that the grid and list are
    ''' built from.
    ''' </summary>
    Dim dsAlmanacDb As New dsAlmanacDb
    Dim daRun As dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
    Dim daComp As dsAlmanacDbTableAdapters.tblSOIL_COMPTableAdapter
    Dim bLoaded As Boolean = False

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub frmBatchRuns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' fill in the grid
        daRun = New dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
        daRun.Connection = cnALNCDatabase
        ' Only the runs whose project matches intProjID are loaded.
        daRun.FillByPROJ_ID(dsAlmanacDb.tblALMANAC_RUN, intProjID)

        dgRuns.DataSource = dsAlmanacDb.tblALMANAC_RUN
        dgRuns.Columns(0).Visible = False
        ' Columns 0 and 5 onward are hidden, so only columns 1 to 4 show; cmdRun_Click still reads
        ' the hidden Run_ID cell by name.
        For i As Integer = 5 To dsAlmanacDb.tblALMANAC_RUN.Columns.Count - 1
            dgRuns.Columns(i).Visible = False
        Next
        ' This sets the column's Name, which is what Cells(...) lookups use; the header text is a
        ' separate property.
        dgRuns.Columns(3).Name = "Scenario"

        ' fill in the list of soils
        daComp = New dsAlmanacDbTableAdapters.tblSOIL_COMPTableAdapter
        daComp.Connection = cnALNCDatabase
        daComp.Fill(dsAlmanacDb.tblSOIL_COMP)

        lstItems.Items.Clear()
        For i As Integer = 0 To dsAlmanacDb.tblSOIL_COMP.Rows.Count - 1
            ' Each item's text is "Soil_ID: muname", and cmdRun_Click recovers the ID by cutting
            ' the text at the first colon, so soil IDs must not contain a colon.
            lstItems.Items.Add(dsAlmanacDb.tblSOIL_COMP.Rows(i)("Soil_ID") & ": " & dsAlmanacDb.tblSOIL_COMP.Rows(i)("muname"))
        Next
        bLoaded = True
    End Sub

    Private Declare Function RefreshScreen Lib "user32" Alias "InvalidateRect" (ByVal hwnd As IntPtr, ByVal lpRect As IntPtr, ByVal bErase As Integer) As Integer

    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        Try
            If chkAll.Checked = True Then
                For i As Integer = 0 To lstItems.Items.Count - 1
                    ' Each SetSelected raises SelectedValueChanged, so cmdRun is enabled or
                    ' disabled as a side effect; any exception is only shown in a message box.
                    lstItems.SetSelected(i, True)
                Next
            Else
                For i As Integer = 0 To lstItems.Items.Count - 1
                    lstItems.SetSelected(i, False)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        End Try

    End Sub

    Private Sub lstItems_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstItems.SelectedValueChanged
        ' The Run button is usable only while at least one soil is selected; grid selection is not
        ' checked.
        If lstItems.SelectedItems.Count > 0 Then
            cmdRun.Enabled = True
        Else
            cmdRun.Enabled = False
        End If
    End Sub

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        Try
            ' remove the tblBatchRuns and re-create it
            If AccessTableExists(cnALNCDatabase.DataSource, "tblBatchRuns") Then
                ' Dropping and recreating the table discards every pairing from a previous batch.
                Dim cmdt1 As OleDbCommand = New OleDbCommand("DROP TABLE tblBatchRuns", cnALNCDatabase)
                cmdt1.ExecuteNonQuery()
            End If
            Dim strSQL As String = "CREATE TABLE tblBatchRuns (Run_ID Long, RUN_NAME Text(50), Soil_ID Text(10))"
            Dim cmd As OleDbCommand = New OleDbCommand(strSQL, cnALNCDatabase)
            cmd.ExecuteNonQuery()

            ' now, read selected rows in the dgrid and selected soils in the listview...
            For r As Integer = 0 To dgRuns.RowCount - 2
                If dgRuns.Rows(r).Selected Then
                    Dim iRunID As Integer = CInt(dgRuns.Rows(r).Cells("Run_ID").Value)
                    Dim strRunName As String = CStr(dgRuns.Rows(r).Cells("RUN_NAME").Value)
                    ' pick the soil...
                    For s As Integer = 0 To lstItems.SelectedItems.Count - 1
                        ' InStr is 1-based, so for "12: Loam" the colon is at position 3 and Left
                        ' takes 2 characters, giving "12".
                        Dim strSoil As String = Strings.Left(CStr(lstItems.SelectedItems(s)), InStr(CStr(lstItems.SelectedItems(s)), ":") - 1)
                        ' One row is written per selected run per selected soil; for example, 2
                        ' runs and 3 soils insert 6 rows.
                        strSQL = "INSERT INTO tblBatchRuns (Run_ID, RUN_NAME, Soil_ID) VALUES (?, ?, ?);"
                        cmd = New OleDbCommand(strSQL, cnALNCDatabase)
                        ' OleDb binds "?" placeholders by position, not by parameter name, so
                        ' these three Add calls must stay in the column order of the INSERT.
                        cmd.Parameters.AddWithValue("Run_ID", CStr(iRunID))
                        cmd.Parameters.AddWithValue("RUN_NAME", strRunName)
                        cmd.Parameters.AddWithValue("Soil_ID", strSoil)
                        cmd.ExecuteNonQuery()
                    Next
                End If
            Next
            Application.DoEvents()

            If MakeBatchRuns("tblBatchRuns") Then
                MsgBox("Batch runs successful!", vbInformation, "ALMANAC")
            Else
                MsgBox("Batch runs NOT successful!", vbInformation, "ALMANAC")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        End Try
        ' This message appears after both success and failure, including after an exception was
        ' already reported.
        MsgBox("Done Batch ALMANAC Runs", vbInformation, "ALMANAC")
    End Sub

    Public Function MakeBatchRuns( _
                ByVal strTableName As String) As Boolean

        Dim cmdBatch As OleDbCommand
        Dim daBatch As OleDbDataAdapter
        Dim dtBatch As Data.DataTable
        Dim strLastRunName As String = "", strCurrentRun As String = "", strCurrentSoil As String = ""
        Dim strRunID As String, strSoilID As String

        Dim strFolders(1000) As String 'path to each folder where we'll make a batch run
        Dim iFolders As Integer = 0
        Dim strFolderName As String = ""
        Dim dt As Date
        Try
            ' The inner join drops any pairing whose Soil_ID has no tblSOIL_COMP row. Sorting by
            ' Run_ID keeps each run's soils together, which the folder logic below relies on.
            cmdBatch = New Data.OleDb.OleDbCommand("SELECT tblBatchRuns.*, tblSOIL_COMP.MUNAME, tblSoil_COMP.MUSYM, tblSOIL_COMP.COMPNAME " & _
                                                   "FROM tblBatchRuns INNER JOIN tblSOIL_COMP on tblBatchRuns.Soil_ID = tblSOIL_COMP.SOIL_ID ORDER BY tblBatchRuns.Run_ID", cnALNCDatabase)
            daBatch = New Data.OleDb.OleDbDataAdapter(cmdBatch)
            dtBatch = New Data.DataTable
            daBatch.Fill(dtBatch)

            ' This is the starting value that the first row's run ID is compared against, so a new
            ' run opens a fresh folder.
            strCurrentRun = "99999"

            For i As Integer = 0 To dtBatch.Rows.Count - 1
                ' Repaints the form, keeping the screen painted during the long loop (user32's
                ' InvalidateRect, declared above, exists on Windows only).
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor
                ' strALNCRunPath is not local to this class; it is reassigned for every row, and
                ' the copies below read from it.
                strALNCRunPath = strALNCProjPath & "\Scenarios\" & dtBatch.Rows(i)("RUN_NAME")
                strRunID = CStr(dtBatch.Rows(i)("RUN_ID"))
                strSoilID = CStr(dtBatch.Rows(i)("Soil_ID"))

                ' update the ALMANAC files
                UpdateFiles("tblALMANAC_RUN", "tblWPM1MO", "tblWINDMO", CInt(strRunID), strSoilID)

                RunALMANAC()

                ' save the ALNC_Run.out file to the BatchRuns folder...
                If Not strRunID = strCurrentRun Then
                    dt = Date.Now()
                    strFolderName = dt.ToFileTime()   ' Number of 100-nanosecond intervals since January 1, 1601 (UTC).
                    My.Computer.FileSystem.CreateDirectory(strALNCRunPath & "\BatchRun_" & strFolderName)
                    strCurrentRun = strRunID
                    ' The array has 1001 slots, so a 1002nd distinct run raises an exception that
                    ' the Catch reports. Unused slots stay Nothing when the array is passed to
                    ' ParseFiles.
                    strFolders(iFolders) = strALNCRunPath & "\BatchRun_" & strFolderName
                    iFolders += 1
                End If
                ' The copies carry the run and soil IDs in their names, for example
                ' "7_12_ALNC_Run.out", so each pairing's output is kept separately in the run's
                ' folder.
                My.Computer.FileSystem.CopyFile(strALNCRunPath & "\ALNC_Run.out", _
                    strALNCRunPath & "\BatchRun_" & strFolderName & "\" & strRunID & _
                    "_" & strSoilID & "_ALNC_Run.out")
                My.Computer.FileSystem.CopyFile(strALNCRunPath & "\ALNC_Run.dat", _
                    strALNCRunPath & "\BatchRun_" & strFolderName & "\" & strRunID & _
                    "_" & strSoilID & "_ALNC_Run.dat")
            Next

            ' got the run done and put into each of the folders....now, put the run files back into the main ScenarioName folder
            Call ParseFiles(strFolders, dtBatch, "tblALMANAC_RUN", CInt(txtSkip.Text), True)
            ChDir(strALNCProjPath)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
            ' Setting the function name and then jumping to Exit Function returns False. Return
            ' True is reached only when no exception occurred.
            MakeBatchRuns = False
            GoTo PROC_EXIT
        End Try

        Return True

PROC_EXIT:
        Exit Function
    End Function

End Class
End Namespace
