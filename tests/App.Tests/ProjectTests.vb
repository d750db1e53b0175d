' The jobs of the menu "ALMANAC Project Setup": new, open and batch projects, and About.
Public Class ProjectTests
    ' The five reference tables answer through the project database's own connection.
    Private Shared Sub AssertLinked()
        ' Typed as the common base class so the test can build commands through CreateCommand
        ' whichever provider the program's connection uses.
        Dim cn As Common.DbConnection = mGlobals.cnALNCDatabase
        ' The test passes only if each of these five tables answers with at least one row through
        ' that one connection.
        For Each t In {"tblCROP", "tblMGT_SCH", "tblMGT_OPS", "tblWINDMO", "tblWPM1MO"}
            Using cmd = cn.CreateCommand()
                ' A table name cannot be a command parameter, so each fixed name is joined into
                ' the text.
                cmd.CommandText = "SELECT COUNT(*) FROM " & t & ";"
                ' The table name is the failure message, so a failing run names the table that
                ' came back empty.
                Assert.True(CInt(cmd.ExecuteScalar()) > 0, t)
            End Using
        Next
    End Sub

    ' The map's centre is the centre of the county with this FIPS.
    Private Shared Sub AssertZoomedTo(main As frmMain, fips As String)
        ' Finds the county's shape by its FIPS value in the counties layer and takes that shape's
        ' bounding box.
        Dim ext = main.sfCounties.Shape(mALMANACFunctions.FindShapeIndByVal(main.sfCounties, fips, 2)).Extents
        Dim x, y As Double
        ' Converts the pixel at the middle of the map control's client area into map coordinates,
        ' giving the point the map is centred on.
        main.mapMain.PixelToProj(main.mapMain.ClientSize.Width / 2, main.mapMain.ClientSize.Height / 2, x, y)
        ' Compared to six decimal places, so the centre must match the box's midpoint almost
        ' exactly, not just fall inside the county.
        Assert.Equal((ext.xMin + ext.xMax) / 2, x, 6)
        Assert.Equal((ext.yMin + ext.yMax) / 2, y, 6)
    End Sub

    <Fact>
    Public Sub NewProjectMakesFoldersDatabaseLinksAndDefaultRun()
        ' Zooming out to the states layer first means a later centre on the county shows that the
        ' new project moved the map, not an earlier test.
        Dim main = Program.Start()
        main.mapMain.ZoomToLayer(main.hndStates)
        ' The folder's leaf name carries a random suffix, and the project name, database file and
        ' default run name all come from that leaf.
        Dim folder = Program.NewProject("NewProj")
        Dim name = Path.GetFileName(folder)
        ' Although the file ends in .mdb, the test reads it through the SQLite helper.
        Dim db = Path.Combine(folder, "ALMANAC_" & name & ".mdb")
        Assert.True(Directory.Exists(Path.Combine(folder, "GIS")))
        Assert.True(Directory.Exists(Path.Combine(folder, "Scenarios")))
        Assert.True(File.Exists(db))
        ' A new project writes exactly one project row.
        Dim proj = Query(db, "SELECT * FROM tblALMANAC_PROJ")
        Assert.Equal(1, proj.Rows.Count)
        Assert.Equal(name, proj.Rows(0)("PROJ_NAME"))
        Assert.Equal("Alder", proj.Rows(0)("COUNTY"))
        Dim run = Query(db, "SELECT RUN_NAME FROM tblALMANAC_RUN")
        ' The default run is named after the project with "_Default" appended, e.g.
        ' "NewProj_1a2b3c_Default".
        Assert.Equal(name & "_Default", run.Rows(0)(0))
        AssertLinked()
        ' 91001 is the FIPS this test expects for the county Alder chosen in NewProject.
        AssertZoomedTo(main, "91001")
        ' Soil definition is available as soon as the project exists, while weather stations stay
        ' off; the open-with-soil test shows them enabled once soils are done.
        Assert.True(main.DefineFieldSoilToolStripMenuItem.Enabled)
        Assert.False(main.DefineWeatherStationsToolStripMenuItem.Enabled)
    End Sub

    ' New Project's state and county lists: the program's GROUP BY ... HAVING STATE = ? query on the
    ' master database.
    <Fact>
    Public Sub NewProjectListsTheStatesAndTheCountiesOfTheChosenState()
        Dim main = Program.Start()
        Dim states As String() = Nothing, counties As String() = Nothing
        Using New Answers(Answers.Form(Of frmNewProject)(
            Sub(f)
                ' The state list is captured before any choice, because choosing a state refills
                ' the county list.
                states = f.cboState.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
                ' Choosing "Red River" makes the dialog reload its counties for that state.
                f.cboState.SelectedItem = "Red River"
                counties = f.cboCounty.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
                ' Cancel closes the dialog without making a project.
                f.cmdCancel.PerformClick()
            End Sub))
            main.NewALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        ' Array equality is order-sensitive, so this also checks the order in which the states
        ' come back.
        Assert.Equal({"North Plains", "Red River"}, states)
        Assert.Equal({"Elk Valley", "Fairview"}, counties)
    End Sub

    <Fact>
    Public Sub NewProjectInAFolderHoldingAProjectKeepsItWhenToldNo()
        Dim main = Program.Start()
        ' The folder already holds a full project, and its GIS folder gets a marker file to detect
        ' any wipe.
        Dim folder = Program.NewProject("KeepProj")
        Dim db = Path.Combine(folder, "ALMANAC_" & Path.GetFileName(folder) & ".mdb")
        File.WriteAllText(Path.Combine(folder, "GIS", "field.txt"), "kept")
        ' The database's write time is recorded so the test can prove the file was never
        ' rewritten.
        Dim written = File.GetLastWriteTimeUtc(db)
        Dim stillOpen As Boolean
        Using New Answers(Answers.Form(Of frmNewProject)(
            Sub(f)
                f.txtProjPath.Text = folder
                f.cboState.SelectedItem = "North Plains"
                ' A different county is chosen, so an overwritten project would show "Birch"
                ' instead of "Alder".
                f.cboCounty.SelectedItem = "Birch"
                f.lstCrops.SelectedIndex = 0
                ' OK on an occupied folder raises a question; the "No" answer given after the form
                ' handler answers it.
                f.cmdOK.PerformClick()
                ' Captured before Cancel: after "No" the dialog must still be open so the user can
                ' pick another folder.
                stillOpen = f.Visible
                f.cmdCancel.PerformClick()
            End Sub), Answers.Press("No"))
            main.NewALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        Assert.True(stillOpen)
        ' The marker file, the unchanged write time and the county still "Alder" together show the
        ' old project was left untouched.
        Assert.True(File.Exists(Path.Combine(folder, "GIS", "field.txt")))
        Assert.Equal(written, File.GetLastWriteTimeUtc(db))
        Assert.Equal("Alder", Query(db, "SELECT COUNTY FROM tblALMANAC_PROJ").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub OpenProjectReadsTheProjectRowRelinksAndEnablesMenus()
        Dim main = Program.Start()
        Dim folder = Program.NewProject("OpenProj")
        Dim name = Path.GetFileName(folder)
        ' All menus are switched off and the connection and project globals cleared, so every
        ' value asserted below must come from opening the project.
        mALMANACFunctions.EnableMenus(False, False, False, False, False, False, False, False)
        main.mapMain.ZoomToLayer(main.hndStates)
        mGlobals.cnALNC2011.Close()
        mGlobals.strProjName = ""
        mGlobals.intProjID = 0
        mGlobals.strDefaulCrop = ""
        Using New Answers(Answers.Form(Of frmOpenProject)(
            Sub(f)
                f.txtProjPath.Text = folder
                ' Clicking the folder button after setting the path lets the dialog handle the
                ' folder as it would after a browse.
                f.cmdProjFolder.PerformClick()
                f.cmdOK.PerformClick()
            End Sub), Answers.Press("Cancel"))
            main.OpenALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(name, mGlobals.strProjName)
        ' The project's only row has ID 1.
        Assert.Equal(1, mGlobals.intProjID)
        Assert.NotEqual("", mGlobals.strDefaulCrop)
        Assert.Equal(ConnectionState.Open, mGlobals.cnALNC2011.State)
        ' Opening must not leave a Temp.mdb file behind in the project folder.
        Assert.False(File.Exists(Path.Combine(folder, "Temp.mdb")))
        AssertLinked()
        AssertZoomedTo(main, "91001")
        Assert.True(main.EditALMANACDatabaseToolStripMenuItem.Enabled)
        Assert.True(main.DefineFieldSoilToolStripMenuItem.Enabled)
        Assert.False(main.DefineWeatherStationsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub OpenProjectWithItsSoilDefinedShowsTheSoilLayerAndFieldPoint()
        Dim main = Program.Start()
        Dim folder = Program.NewProject("OpenSoil")
        Dim soils = Path.Combine(folder, "soilmu_a_np001.shp")
        ' A shapefile needs its .shp, .shx and .dbf files together; all three are copied under one
        ' base name.
        For Each ext In {".shp", ".shx", ".dbf"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "ssurgo", "spatial", "soilmu_a_np001" & ext), Path.ChangeExtension(soils, ext))
        Next
        Dim sfSoils As New MapWinGIS.Shapefile
        sfSoils.Open(soils)
        ' The first soil polygon's bounding box; its midpoint becomes the field point, so the
        ' expected map centre is known.
        Dim ext0 = sfSoils.Shape(0).Extents
        Dim sf As New MapWinGIS.Shapefile
        Dim pt As New MapWinGIS.Point With {.x = (ext0.xMin + ext0.xMax) / 2, .y = (ext0.yMin + ext0.yMax) / 2}
        Dim shp As New MapWinGIS.Shape
        ' A one-point field layer with a 24-character FieldName text column, written to
        ' GIS\field.shp.
        sf.CreateNew(Path.Combine(folder, "GIS", "field.shp"), MapWinGIS.ShpfileType.SHP_POINT)
        sf.EditInsertField(New MapWinGIS.Field With {.Name = "FieldName", .Type = MapWinGIS.FieldType.STRING_FIELD, .Width = 24}, 0)
        shp.Create(MapWinGIS.ShpfileType.SHP_POINT)
        shp.InsertPoint(pt, 0)
        sf.EditInsertShape(shp, 0)
        ' True saves the edits, so the shapefile is complete on disk before the program opens it.
        sf.StopEditingShapes(True)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(folder, "ALMANAC_" & Path.GetFileName(folder) & ".mdb"))
            cn.Open()
            ' Records the soil layer path, feature 0 and DONESOILS = 1, so opening the project
            ' follows the soils-done path.
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("UPDATE tblALMANAC_PROJ SET SSURGO_SP_PATH = @p, SSURGO_FID = 0, DONESOILS = 1", cn)
                cmd.Parameters.AddWithValue("@p", soils)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Using New Answers(Answers.Form(Of frmOpenProject)(
            Sub(f)
                f.txtProjPath.Text = folder
                f.cmdProjFolder.PerformClick()
                f.cmdOK.PerformClick()
            End Sub), Answers.Press("Cancel"))
            main.OpenALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(soils, mGlobals.strSsurgoShapePath)
        Assert.Equal(1, main.sfField.NumShapes)
        ' The map must hold the form's own shapefile objects under their handles, not separate
        ' copies.
        Assert.Same(main.sfField, main.mapMain.get_GetObject(main.hndField))
        Assert.Same(main.sfSSURGO, main.mapMain.get_GetObject(main.hndSsurgo))
        Dim x, y As Double
        main.mapMain.PixelToProj(main.mapMain.ClientSize.Width / 2, main.mapMain.ClientSize.Height / 2, x, y)
        ' After opening, the map is centred on the field point, not on the county as in a project
        ' without soils.
        Assert.Equal(pt.x, x, 6)
        Assert.Equal(pt.y, y, 6)
        ' Weather stations become available once the project's soils are done.
        Assert.True(main.DefineWeatherStationsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub NewBatchProjectMarksTheProjectNotApplicableWithBatchSoil()
        Dim main = Program.Start()
        Dim folder = Program.NewFolder("BatchProj")
        Dim name = Path.GetFileName(folder)
        Dim csv = Path.Combine(folder, "batch.csv")
        ' An empty batch file is enough for the project to be made.
        File.WriteAllText(csv, "")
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
        Dim db = Path.Combine(folder, "ALMANAC_" & name & ".mdb")
        Dim proj = Query(db, "SELECT * FROM tblALMANAC_PROJ").Rows(0)
        Assert.Equal("N/A", proj("FIPS"))
        ' CStr compares the soil key as text, whatever type the column returns.
        Assert.Equal("999999999", CStr(proj("SSURGO_MUKEY")))
        Assert.Equal(csv, proj("BATCH_PATH"))
        Dim run = Query(db, "SELECT RUN_NAME, SOIL_ID FROM tblALMANAC_RUN").Rows(0)
        Assert.Equal(name & "_Default", run("RUN_NAME"))
        Assert.Equal("999999999", CStr(run("SOIL_ID")))
        AssertLinked()
        Assert.True(main.EditALMANACInputsToolStripMenuItem.Enabled)
        Assert.True(main.BatchRunsFromFileToolStripMenuItem.Enabled)
        ' A batch project has no single field, so Define Field Soil stays disabled.
        Assert.False(main.DefineFieldSoilToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim main = Program.Start()
        Dim version As String = Nothing
        Using New Answers(Answers.Form(Of frmAbout)(
            Sub(f)
                version = f.lblVersion.Text
                f.cmdOK.PerformClick()
            End Sub))
            main.AboutALMANACToolStripMenuItem.PerformClick()
        End Using
        ' Only the prefix is checked, so the test does not depend on the version number itself.
        Assert.StartsWith("Version ", version)
    End Sub
End Class
