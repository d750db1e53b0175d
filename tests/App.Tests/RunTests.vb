' The jobs of scenarios and model runs: Scenario Definition, Run ALMANAC Model, ALMANAC Output,
' Batch Runs From Database and Batch Runs From File.
Public Class RunTests
    Private Shared Function Query(db As String, sql As String) As DataTable
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & db)
            cn.Open()
            Dim dt As New DataTable
            Using adp As New Mono.Data.Sqlite.SqliteDataAdapter(sql, cn)
                adp.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    Private Shared Function Db(folder As String) As String
        Return Path.Combine(folder, "ALMANAC_" & Path.GetFileName(folder) & ".mdb")
    End Function

    ' A copy of the test SSURGO survey (the program writes into its tabular folder).
    Private Shared Function Survey(folder As String) As String
        Dim ssurgo = Path.Combine(folder, "ssurgo")
        For Each f In Directory.GetFiles("data/ssurgo", "*", SearchOption.AllDirectories)
            Dim target = Path.Combine(ssurgo, f.Substring("data/ssurgo/".Length))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.Copy(f, target)
        Next
        Return ssurgo
    End Function

    ' Calls a control's protected event raiser (OnMouseEnter, OnDoubleClick, OnLeave), as the mouse or focus would.
    Private Shared Sub Raise(c As Control, raiser As String)
        GetType(Control).GetMethod(raiser, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Picks the item starting with text in the program's pick list.
    Private Shared Function Pick(text As String) As Action(Of Form)
        Return Answers.Form(Of frmPickList)(
            Sub(p)
                p.lstItems.SelectedItem = p.lstItems.Items.Cast(Of String)().First(Function(i) i.StartsWith(text))
                p.cmdOK.PerformClick()
            End Sub)
    End Function

    ' A new project whose field soil is Alder silt loam, 0 to 1 percent slopes (900101): the test
    ' SSURGO survey loaded in Define Field Soil, then that map unit taken as the map pick does.
    Private Shared Function ProjectWithSoil(name As String) As String
        Dim main = Program.Start()
        Dim folder = Program.NewProject(name)
        Dim ssurgo = Survey(folder)
        main.DefineFieldSoilToolStripMenuItem.PerformClick()
        Dim f = frmSelSSURGOForm
        f.txtShape.Text = Path.Combine(ssurgo, "spatial", "soilmu_a_np001.shp")
        f.txtTabular.Text = Path.Combine(ssurgo, "tabular")
        f.cmdLoadSoil.Enabled = True 'as the browse buttons leave it
        f.cmdLoadSoil.PerformClick()
        strMUKey = "900101" : strMUSYM = "AbA" : strMUNAME = "Alder silt loam, 0 to 1 percent slopes"
        Using New Answers()
            f.InsertSoilRecords()
        End Using
        f.Close()
        Return folder
    End Function

    <Fact>
    Public Sub ScenarioDefinitionEditsAddsAndDeletesRuns()
        Dim main = Program.Start()
        Dim folder = ProjectWithSoil("Scenario")
        Dim tip = "", detail = "", nbyr = "", title = "", schedule = "", ops = 0, soilName = ""
        Using New Answers(Answers.Form(Of frmRunEdit)(
            Sub(f)
                Raise(f.txtNBYR, "OnMouseEnter")
                tip = f.ToolTip1.GetToolTip(f.txtNBYR)
                Raise(f.txtSALB, "OnDoubleClick")
                detail = f.txtDef.Text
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
                ops = f.dsAlmanacDb.tblMGT_SCH(0).GetChildRows("tblMGT_SCHtblMGT_OPS").Length
                f.tbRun.SelectedTab = f.tpRunInfo
                f.txtNBYR.Text = "500"
                Raise(f.txtNBYR, "OnLeave")
                nbyr = f.txtNBYR.Text
                f.txtTITLE2.Text = "Edited"
                f.cmdSave.PerformClick()
                f.cmdEdit.PerformClick()
                f.txtTITLE2.Text = "Not kept"
                f.cmdCancelEdit.PerformClick()
                title = f.txtTITLE2.Text
                f.cmdAdd.PerformClick()
                f.cmdSave.PerformClick()

                f.cmdDelete.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Pick("900102:"), Pick("NP: Dunmore"), Pick("RV: Red Ford"), Pick("2:"), Answers.Press("OK"),
                                       Answers.Type("Second"), Answers.Press("Yes"))
            main.ALMANACRunsToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("Number of years of the simulation (years): Min 1 Max 100. Double-click for Parameter Detail.", tip)
        Assert.StartsWith("SALB (", detail)
        Assert.Equal("10", nbyr)
        Assert.Equal("Edited", title)
        Assert.Equal("Alder silt loam, 1 to 3 percent slopes", soilName)
        Assert.Equal("Soybean - reduced tillage", schedule)
        Assert.Equal(4, ops)
        Dim run = Query(Db(folder), "SELECT * FROM tblALMANAC_RUN")
        Assert.Equal(1, run.Rows.Count)
        Assert.Equal("900102", run.Rows(0)("SOIL_ID"))
        Assert.Equal(2L, run.Rows(0)("MGT_ID"))
        Assert.Equal(2L, run.Rows(0)("WPM_ID"))
        Assert.Equal(2L, run.Rows(0)("WND_ID"))
        Assert.Equal("Edited", run.Rows(0)("TITLE2"))
        Assert.Equal(1L, Query(Db(folder), "SELECT COUNT(*) FROM tblSOIL_COMP WHERE SOIL_ID = '900102'").Rows(0)(0))
        Assert.False(Directory.Exists(Path.Combine(folder, "Scenarios", "Second")))
    End Sub
End Class
