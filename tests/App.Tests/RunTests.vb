' The jobs of scenarios and model runs: Scenario Definition, Run ALMANAC Model, ALMANAC Output,
' Batch Runs From Database and Batch Runs From File.
Public Class RunTests
    ''' <summary>
    ''' The same naming rule NewProject uses: ALMANAC_&lt;folder leaf&gt;.mdb inside the folder.
    ''' </summary>
    Private Shared Function Db(folder As String) As String
        Return Path.Combine(folder, "ALMANAC_" & Path.GetFileName(folder) & ".mdb")
    End Function

    ' Picks the item starting with text in the program's pick list.
    Private Shared Function Pick(text As String) As Action(Of Form)
        ' Returns an answer for one pick-list dialog, so answers can be queued in the order the
        ' program asks.
        Return Answers.Form(Of frmPickList)(
            Sub(p)
                ' First selects the first item starting with the text and throws if none does; a
                ' prefix like "900102:" chooses by key.
                p.lstItems.SelectedItem = p.lstItems.Items.Cast(Of String)().First(Function(i) i.StartsWith(text))
                p.cmdOK.PerformClick()
            End Sub)
    End Function

    ' What Scenario Definition shows for the current run: its soil and the soil of each layer listed,
    ' its weather and wind stations, its schedule and the operations in the grid.
    Private Shared Function Shown(f As frmRunEdit) As String
        ' For example, the first run gives "900102 | 900102,900102,900102 | Dunmore | Red Ford |
        ' Soybean - reduced tillage | TILL,PLNT,HARV,KILL".
        Return String.Join(" | ", f.txtSOIL_ID.Text, String.Join(",", f.cboLAYER.Items.Cast(Of DataRowView)().Select(Function(v) v("SOIL_ID"))),
                           f.txtSTATION.Text, f.txtSTATION_WND.Text, f.txtNAME.Text,
                           String.Join(",", f.dgMGT_OPS.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("MGT_TYPE").Value)))
    End Function

    ' A new project with its field soil (Alder silt loam, 0 to 1 percent slopes, 900101) and the
    ' weather and wind stations nearest the field, defined from the main window.
    Private Shared Function ProjectWithSoil(name As String) As String
        Dim main = Program.Start()
        Dim folder = Program.NewProject(name)
        Program.DefineFieldSoil(folder)
        Using New Answers(Answers.Form(Of frmWeather)(
            Sub(f)
                ' OK finds the stations and Cancel then closes the dialog.
                f.cmdOK.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub))
            main.DefineWeatherStationsToolStripMenuItem.PerformClick()
        End Using
        Return folder
    End Function

    <Fact>
    Public Sub ScenarioDefinitionEditsAddsAndDeletesRuns()
        Dim main = Program.Start()
        Dim folder = ProjectWithSoil("Scenario")
        ' A run with an empty column (no parent run) can still be deleted.
        Query(Db(folder), "UPDATE tblALMANAC_RUN SET PRNT_ID = NULL")
        ' The handler only records values; they are checked after the dialog closes, so a failure
        ' does not leave the dialog open.
        Dim tip = "", detail = "", nbyr = "", title = "", schedule = "", ops = 0, soilName = "", added = 0L, first = "", second = ""
        Using New Answers(Answers.Form(Of frmRunEdit)(
            Sub(f)
                ' Raising mouse-enter sets the tooltip text read next.
                Raise(f.txtNBYR, "OnMouseEnter")
                tip = f.ToolTip1.GetToolTip(f.txtNBYR)
                ' A double-click puts the parameter's detail into txtDef.
                Raise(f.txtSALB, "OnDoubleClick")
                detail = f.txtDef.Text
                ' Each Sel and Mgt button below opens a pick list answered in order: soil 900102,
                ' weather Dunmore, wind Red Ford, schedule 2.
                f.cmdEdit.PerformClick()
                f.tbRun.SelectedTab = f.tpSoilComp
                f.cmdSelSoil.PerformClick()
                soilName = f.txtMUNAME.Text
                f.tbRun.SelectedTab = f.tpSiteInfo
                f.cmdSelWPM.PerformClick()
                f.cmdSelWND.PerformClick()
                f.tbRun.SelectedTab = f.tpMgt
                f.cmdMgtOp.PerformClick()
                schedule = f.txtNAME.Text
                ops = f.dgMGT_OPS.Rows.Count
                f.tbRun.SelectedTab = f.tpRunInfo
                ' 500 is over the stated maximum of 100; leaving the box brings back "10", as
                ' asserted.
                f.txtNBYR.Text = "500"
                Raise(f.txtNBYR, "OnLeave")
                nbyr = f.txtNBYR.Text
                f.txtTITLE2.Text = "Edited"
                ' Saving brings up a message, answered by the queued "OK".
                f.cmdSave.PerformClick()
                f.cmdEdit.PerformClick()
                ' Focus is moved between the title boxes as a user would before cancelling.
                f.ActiveControl = f.txtTITLE2
                f.txtTITLE2.Text = "Not kept"
                f.ActiveControl = f.txtTITLE3
                f.cmdCancelEdit.PerformClick()
                ' Cancelling the edit must restore the saved "Edited" and drop "Not kept".
                title = f.txtTITLE2.Text
                ' Add asks for a name, answered "Second", then the picks 900103, Alder, Saline and
                ' schedule 1 follow.
                f.cmdAdd.PerformClick()
                f.tbRun.SelectedTab = f.tpSoilComp
                f.cmdSelSoil.PerformClick()
                f.tbRun.SelectedTab = f.tpSiteInfo
                f.cmdSelWPM.PerformClick()
                f.cmdSelWND.PerformClick()
                f.tbRun.SelectedTab = f.tpMgt
                f.cmdMgtOp.PerformClick()
                f.cmdSave.PerformClick()
                ' Counted now, before the delete below removes the run; counted only if the run's
                ' scenario folder was made.
                If Directory.Exists(Path.Combine(folder, "Scenarios", "Second")) Then added = Query(Db(folder), "SELECT COUNT(*) FROM tblALMANAC_RUN WHERE RUN_NAME = 'Second' AND SOIL_ID = '900103' AND MGT_ID = 1").Rows(0)(0)
                ' The current cell is put on the sixth row, which the first run's four operations
                ' do not have, before switching runs.
                f.dgMGT_OPS.CurrentCell = f.dgMGT_OPS.Rows(5).Cells("MGT_TYPE")
                f.lstRUN_NAME.SelectedIndex = 0
                first = Shown(f)
                f.lstRUN_NAME.SelectedIndex = 1
                second = Shown(f)
                f.tbRun.SelectedTab = f.tpRunInfo
                ' Deletes the selected second run; the queued "Yes" confirms it, leaving one run
                ' and no Second folder.
                f.cmdDelete.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Pick("900102:"), Pick("NP: Dunmore"), Pick("RV: Red Ford"), Pick("2:"), Answers.Press("OK"),
                                       Answers.Type("Second"), Pick("900103:"), Pick("NP: Alder"), Pick("NP: Saline"), Pick("1:"), Answers.Press("Yes"))
            main.ALMANACRunsToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("Number of years of the simulation (years): Min 1 Max 100. Double-click for Parameter Detail.", tip)
        Assert.StartsWith("SALB (", detail)
        Assert.Equal("10", nbyr)
        Assert.Equal("Edited", title)
        Assert.Equal("Alder silt loam, 1 to 3 percent slopes", soilName)
        Assert.Equal("Soybean - reduced tillage", schedule)
        ' Schedule 2 has four operations: TILL, PLNT, HARV, KILL.
        Assert.Equal(4, ops)
        Dim run = Query(Db(folder), "SELECT * FROM tblALMANAC_RUN")
        Assert.Equal(1, run.Rows.Count)
        Assert.Equal("900102", run.Rows(0)("SOIL_ID"))
        Assert.Equal(2L, run.Rows(0)("MGT_ID"))
        Assert.Equal(2L, run.Rows(0)("WPM_ID"))
        Assert.Equal(2L, run.Rows(0)("WND_ID"))
        Assert.Equal("Edited", run.Rows(0)("TITLE2"))
        ' Choosing soil 900102 adds exactly one row for it to tblSOIL_COMP.
        Assert.Equal(1L, Query(Db(folder), "SELECT COUNT(*) FROM tblSOIL_COMP WHERE SOIL_ID = '900102'").Rows(0)(0))
        Assert.Equal(1L, added)
        Assert.Equal("900102 | 900102,900102,900102 | Dunmore | Red Ford | Soybean - reduced tillage | TILL,PLNT,HARV,KILL", first)
        Assert.Equal("900103 | 900103,900103 | Alder Springs | Saline Flats | Corn - conventional tillage | TILL,TILL,PLNT,FERT,HARV,KILL", second)
        Assert.False(Directory.Exists(Path.Combine(folder, "Scenarios", "Second")))
    End Sub

    ' Run ALMANAC Model on the default run: its input files in Scenarios\<run>, the model's output
    ' made from them, and ALMANAC Output enabled.
    Private Shared Function RunModel(main As frmMain, folder As String) As String
        Dim runName = Path.GetFileName(folder) & "_Default"
        Using New Answers(Answers.Form(Of frmRunALNC)(
            Sub(f)
                ' Selects the default run by name, runs it, then closes the dialog.
                f.lstRuns.SelectedItem = runName
                f.cmdRun.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub))
            main.RunALMANACModelToolStripMenuItem.PerformClick()
        End Using
        ' The run's files are written under Scenarios\<project>_Default.
        Return Path.Combine(folder, "Scenarios", runName)
    End Function

    <Fact>
    Public Sub RunModelWritesTheRunsFilesAndTheModelsOutput()
        Dim main = Program.Start()
        Dim folder = ProjectWithSoil("RunModel")
        Dim runDir = RunModel(main, folder)
        ' The program's global run flag is set after a model run.
        Assert.True(bALNCRun)
        Assert.True(main.ALMANACOutputToolStripMenuItem.Enabled)
        Dim run = File.ReadAllLines(Path.Combine(runDir, "runALNC.dat"))
        Assert.Equal(Path.GetFileName(folder) & "_Default", run(0).Trim())
        ' The input files use fixed-width columns; the first 8 characters of line four hold the
        ' number of years, 10.
        Assert.Equal("10", run(3).Substring(0, 8).Trim())
        ' The soil name takes the first 40 characters of soilALNC.dat's first line.
        Assert.Equal("Alder", File.ReadAllLines(Path.Combine(runDir, "soilALNC.dat"))(0).Substring(0, 40).Trim())
        Assert.StartsWith("Alder Springs", File.ReadAllLines(Path.Combine(runDir, "wpm1moALNC.dat"))(0))
        Dim out = File.ReadAllLines(Path.Combine(runDir, "ALNC_Run.out"))
        Assert.Contains("Alder", out(2))
        ' After four header lines, each non-blank line is one simulated year.
        Dim years = out.Skip(4).Where(Function(l) l.Trim() <> "").ToArray()
        ' Ten years starting at 2000, in the first 8 characters of each line.
        Assert.Equal(Enumerable.Range(2000, 10).Select(Function(y) y.ToString()), years.Select(Function(l) l.Substring(0, 8).Trim()))
        ' Characters 8 to 13 hold the crop, CORN in every year.
        Assert.All(years, Sub(l) Assert.Equal("CORN", l.Substring(8, 6).Trim()))
        Assert.True(File.Exists(Path.Combine(runDir, "ALNC_Run.dat")))
    End Sub

    <Fact>
    Public Sub OutputShowsTheRunsYearsWithMeanAndStandardDeviation()
        Dim main = Program.Start()
        Dim folder = ProjectWithSoil("Output")
        Dim runDir = RunModel(main, folder)
        ' The yield sits in characters 14 to 22 and is read with the invariant culture, so a
        ' decimal point parses on any system locale.
        Dim yields = File.ReadAllLines(Path.Combine(runDir, "ALNC_Run.out")).Skip(4).Where(Function(l) l.Trim() <> "").
            Select(Function(l) Double.Parse(l.Substring(14, 9), Globalization.CultureInfo.InvariantCulture)).ToArray()
        Dim nYears = 0, mean = 0.0, sd = 0.0
        Using New Answers(Answers.Form(Of frmAlncOutput)(
            Sub(f)
                f.lstRuns.SelectedIndex = 0
                nYears = CType(f.dgYears.DataSource, DataTable).Rows.Count
                Dim stats = CType(f.dgStats.DataSource, DataTable)
                ' Row 0 of the statistics table holds the mean and row 1 the standard deviation.
                mean = stats.Rows(0)("YLD")
                sd = stats.Rows(1)("YLD")
                f.cmdExit.PerformClick()
            End Sub))
            main.ALMANACOutputToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(10, nYears)
        Assert.Equal(yields.Average(), mean, 3)
        Dim m = yields.Average()
        ' The expected value divides by n, not n − 1: yields 2 and 4 give mean 3 and deviation 1.
        Assert.Equal(Math.Sqrt(yields.Sum(Function(y) (y - m) ^ 2) / yields.Length), sd, 3)
    End Sub

    <Fact>
    Public Sub BatchRunsFromDatabaseRunEachRunOnEachSoilAndSummarize()
        Dim main = Program.Start()
        Dim folder = ProjectWithSoil("Batch")
        ' a second soil of the survey in the project, picked in Scenario Definition, the edit then cancelled
        Using New Answers(Answers.Form(Of frmRunEdit)(
            Sub(f)
                f.cmdEdit.PerformClick()
                f.tbRun.SelectedTab = f.tpSoilComp
                f.cmdSelSoil.PerformClick()
                f.cmdCancelEdit.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Pick("900102:"))
            main.ALMANACRunsToolStripMenuItem.PerformClick()
        End Using
        Using New Answers(Answers.Form(Of frmBatchRuns)(
            Sub(f)
                f.dgRuns.ClearSelection()
                f.dgRuns.CurrentCell = f.dgRuns.Rows(0).Cells("RUN_NAME") 'a click on the scenario's cell, not its row header
                ' Runs the scenario on every soil in the project: 900101 and the 900102 added
                ' above.
                f.chkAll.Checked = True
                ' Skipping 3 years leaves 7 of the 10 in each summary, matching the "7" asserted
                ' below.
                f.txtSkip.Text = "3"
                f.cmdRun.PerformClick()
                f.cmdExit.PerformClick()
            End Sub))
            main.BatchALMANACRunsToolStripMenuItem.PerformClick()
        End Using
        Dim runDir = Path.Combine(folder, "Scenarios", Path.GetFileName(folder) & "_Default")
        ' Single fails unless exactly one BatchRun_ folder was made.
        Dim batch = Directory.GetDirectories(runDir, "BatchRun_*").Single()
        Dim summary As New List(Of String())
        Using csv As New FileIO.TextFieldParser(Path.Combine(batch, "ALNC_Summary.csv")) With {.Delimiters = {","}}
            While Not csv.EndOfData
                summary.Add(csv.ReadFields())
            End While
        End Using
        ' A header line plus one line per soil.
        Assert.Equal(3, summary.Count)
        For Each soil In {"900101", "900102"}
            Dim out = File.ReadAllLines(Path.Combine(batch, "1_" & soil & "_ALNC_Run.out"))
            Assert.Contains("SOIL: Alder", out(2))
            ' Skips the four header lines and the three skipped years; the output file still lists
            ' all ten years.
            Dim yields = out.Skip(4 + 3).Select(Function(l) Double.Parse(l.Substring(14, 9), Globalization.CultureInfo.InvariantCulture)).ToArray()
            ' Summary columns: 2 is the soil key, 3 its name, 4 the years counted, 5 the mean
            ' yield.
            Dim line = summary.Single(Function(l) l(2) = soil)
            Assert.StartsWith("Alder silt loam", line(3))
            Assert.Equal("7", line(4))
            Assert.Equal(yields.Average(), Double.Parse(line(5), Globalization.CultureInfo.InvariantCulture), 3)
        Next
        ' Two soils times 7 kept years gives 14 rows below the header.
        Assert.Equal(14, File.ReadAllLines(Path.Combine(batch, "ALNC_Yearly.csv")).Length - 1)
    End Sub

    <Fact>
    Public Sub BatchRunsFromFileLoadsGoodLinesLogsTheBadOneAndRunsTheModel()
        Dim main = Program.Start()
        Dim folder = Program.NewFolder("BatchFile")
        Dim survey = Path.Combine(folder, "SSURGO")
        FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "ssurgo"), survey)
        Dim csv = Path.Combine(folder, "batch.csv")
        ' Row 13's longitude of −90.0 puts it outside the copied survey, so loading it fails and
        ' is logged as run 3.
        File.WriteAllLines(csv, {
            "RUN_ID,RUN_NAME,CRP,MGT_ID,WPM1MO_DB,WINDMO_DB,XLON,YLT,SSURGO_Path,NBYR,WA,FN",
            "11,North,1,1,tblWPM1MO,tblWINDMO,-97.8,39.3," & survey & ",5,45,120",
            "12,East,2,2,tblWPM1MO,tblWINDMO,-97.7,39.3," & survey & ",4,25,0",
            "13,Away,1,1,tblWPM1MO,tblWINDMO,-90.0,39.3," & survey & ",5,45,120"})
        Using New Answers(Answers.Form(Of frmNewBatchProject)(
            Sub(f)
                f.txtProjPath.Text = folder
                f.cmdProjFolder.PerformClick()
                f.txtBatchPath.Text = csv
                f.cmdBatchPath.PerformClick()
                f.lstCrops.SelectedIndex = 0
                f.cmdOK.PerformClick()
            End Sub), Answers.Press("Cancel"), Answers.Press("Cancel"))
            main.NewBatchProjectToolStripMenuItem.PerformClick()
        End Using
        Dim out = Program.NewFolder("BatchOut")
        Using New Answers(Answers.Form(Of frmBatchFile)(
            Sub(f)
                f.txtOutFolder.Text = out
                f.cmdLoadBatchRuns.Enabled = True 'as the output folder's browse leaves it
                f.cmdLoadBatchRuns.PerformClick()
                ' With one year skipped, the output files still list all NBYR years: 5 for North,
                ' 4 for East.
                f.txtSkip.Text = "1"
                f.cmdRun.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub))
            main.BatchRunsFromFileToolStripMenuItem.PerformClick()
        End Using

        Dim db = Path.Combine(folder, "ALMANAC_" & Path.GetFileName(folder) & ".mdb")
        Assert.Contains("Error on run 3 of batch run file", File.ReadAllText(Path.Combine(folder, "BatchLoadLog.txt")))
        Dim runs = Query(db, "SELECT RUN_ID, SOIL_ID, NBYR, YLT, WPM_ID, WND_ID, WPM1MO_Table FROM tblALMANAC_RUN_Batch ORDER BY RUN_ID")
        Assert.Equal({11L, 12L}, runs.Rows.Cast(Of DataRow)().Select(Function(r) CLng(r("RUN_ID"))))
        ' Each batch row's soil comes from its point in the survey: −97.8 gives 900101 and −97.7
        ' gives 900102.
        Assert.Equal({"900101", "900102"}, runs.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("SOIL_ID"))))
        Assert.Equal(39.3, runs.Rows(0)("YLT"))
        Assert.Equal("tblWPM1MO", runs.Rows(0)("WPM1MO_Table"))
        ' WA and FN from the batch file are stored with the run's crop and operations.
        Assert.Equal(45.0, Query(db, "SELECT WA FROM tblCROP_Batch WHERE RUN_ID = 11").Rows(0)(0))
        Assert.Equal(6L, Query(db, "SELECT COUNT(*) FROM tblMGT_OPS_Batch WHERE RUN_ID = 11 AND FN = 120").Rows(0)(0))
        ' The failed row leaves no crop row behind.
        Assert.Equal(0L, Query(db, "SELECT COUNT(*) FROM tblCROP_Batch WHERE RUN_ID = 13").Rows(0)(0))

        Dim batch = Directory.GetDirectories(out, "BatchRun_*").Single()
        ' Output files are named <RUN_ID>_<SOIL_ID>_ALNC_Run.out.
        Dim north = File.ReadAllLines(Path.Combine(batch, "11_900101_ALNC_Run.out")).Skip(4).ToArray()
        Assert.Equal(5, north.Length)
        Assert.All(north, Sub(l) Assert.Equal("CORN", l.Substring(8, 6).Trim()))
        Dim east = File.ReadAllLines(Path.Combine(batch, "12_900102_ALNC_Run.out")).Skip(4).ToArray()
        Assert.Equal(4, east.Length)
        ' CRP 2 gives SOYB, while CRP 1 for North gives CORN.
        Assert.All(east, Sub(l) Assert.Equal("SOYB", l.Substring(8, 6).Trim()))
        ' Even with FN 0, every East year must report a yield above zero.
        Assert.All(east, Sub(l) Assert.True(Double.Parse(l.Substring(14, 9), Globalization.CultureInfo.InvariantCulture) > 0))
        Dim summary = File.ReadAllText(Path.Combine(batch, "ALNC_Summary.csv"))
        Assert.Contains("11,North,900101,", summary)
        Assert.Contains("12,East,900102,", summary)
        ' The row that failed to load produces no output file.
        Assert.False(File.Exists(Path.Combine(batch, "13_900101_ALNC_Run.out")))
    End Sub
End Class
