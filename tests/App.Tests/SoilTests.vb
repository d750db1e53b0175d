' The jobs of field location and soil: Define Field Soil (the SSURGO survey, the field on the map or
' by latitude and longitude, a soil from the list) and Import Soils.
Public Class SoilTests
    ''' <summary>
    ''' Reads the database at mGlobals.strALNCDbasePath as it stands at the moment of the call, so
    ''' it only sees a project after Program.NewProject has run.
    ''' </summary>
    Private Shared Function Query(sql As String, ParamArray values As Object()) As DataTable
        Return Program.Query(mGlobals.strALNCDbasePath, sql, values)
    End Function

    ' The soil map unit's rows: its tblSOIL_COMP row and the number of its tblSOIL_LAYER rows.
    Private Shared Sub AssertSoil(mukey As String, layers As Integer)
        Dim comp = Query("SELECT * FROM tblSOIL_COMP WHERE SOIL_ID = ?", mukey)
        ' Each map unit key must have exactly one component row, and its NLAYER must equal the
        ' number of layer rows, so a soil saved twice or saved with missing layers fails here.
        Assert.Equal(1, comp.Rows.Count)
        Assert.Equal(layers, CInt(comp.Rows(0)("NLAYER")))
        Assert.Equal(layers, Query("SELECT * FROM tblSOIL_LAYER WHERE SOIL_ID = ?", mukey).Rows.Count)
    End Sub

    ''' <summary>
    ''' Runs the whole Define Field Soil path through Program.DefineFieldSoil, checks the survey
    ''' layer, the project and run rows and the soil of key 900101, then makes a second pick that
    ''' must leave everything unchanged.
    ''' </summary>
    <Fact>
    Public Sub DefineFieldSoilLoadsSurveyAndPicksFieldOnMap()
        Dim main = Program.Start()
        Dim folder = Program.NewProject("FieldMap")
        Program.DefineFieldSoil(folder)
        ' The survey shapefile the form loaded must be the same object the map holds under
        ' hndSsurgo.
        Assert.Same(main.sfSSURGO, main.mapMain.get_GetObject(main.hndSsurgo))
        ' The test survey has four map units, the same four that ImportSoilsCopiesEveryMapUnit
        ' imports.
        Assert.Equal(4, mGlobals.tbMapunit.Rows.Count)
        Assert.True(File.Exists(Path.Combine(folder, "GIS", "field.shp")))
        Dim proj = Query("SELECT * FROM tblALMANAC_PROJ").Rows(0)
        Assert.EndsWith("soilmu_a_np001.shp", CStr(proj("SSURGO_SP_PATH")))
        Assert.EndsWith("tabular", CStr(proj("SSURGO_TB_PATH")))
        ' The field falls on shape 0, whose map unit key is 900101.
        Assert.Equal(0, CInt(proj("SSURGO_FID")))
        Assert.Equal("900101", proj("SSURGO_MUKEY"))
        ' The map click gives an inexact point, so latitude and longitude are compared to two
        ' decimal places only.
        Assert.Equal(39.3, CDbl(proj("FIELD_LAT_DD")), 2)
        Assert.Equal(-97.8, CDbl(proj("FIELD_LON_DD")), 2)
        Assert.Equal(1, CInt(proj("DONESOILS")))
        Dim run = Query("SELECT * FROM tblALMANAC_RUN").Rows(0)
        ' The run's YLT must carry the project's field latitude.
        Assert.Equal(CDbl(proj("FIELD_LAT_DD")), CDbl(run("YLT")), 6)
        Assert.Equal("900101", run("SOIL_ID"))
        AssertSoil("900101", 3)
        ' Once the field and soil are done, Define Weather Stations is the next step and must be
        ' enabled.
        Assert.True(main.DefineWeatherStationsToolStripMenuItem.Enabled)
        ' A second map pick answered No to deleting the field ends there: a click on the map keeps it.
        Dim fieldFiles = Function() {"field.shp", "field.shx", "field.dbf"}.Select(Function(n) File.ReadAllBytes(Path.Combine(folder, "GIS", n))).ToList()
        Dim files = fieldFiles()
        main.DefineFieldSoilToolStripMenuItem.PerformClick()
        Dim f = mGlobals.frmSelSSURGOForm
        f.tbSoils.SelectedTab = f.tpLocation
        Using New Answers(Answers.Press("No"), Answers.Press("OK"), Answers.Press("No"), Answers.Press("OK"))
            f.cmdSketch.PerformClick()
            Program.ClickMap(-97.65, 39.15)
        End Using
        ' The declined pick leaves the form open.
        Assert.True(f.Visible)
        Assert.Equal(files, fieldFiles())
        ' Comparing the whole ItemArray catches a change in any column of the project row.
        Assert.Equal(proj.ItemArray, Query("SELECT * FROM tblALMANAC_PROJ").Rows(0).ItemArray)
        f.cmdCancel.PerformClick()
    End Sub

    ' The Lat/Lon dialog given these coordinates.
    Private Shared Function LatLon(lat As String, lon As String) As Action(Of Form)
        ' The handler types both values as text and presses OK, so the form itself parses and
        ' checks them.
        Return Answers.Form(Of frmLatLon)(
            Sub(l)
                l.txtLat.Text = lat
                l.txtLon.Text = lon
                l.cmdOK.PerformClick()
            End Sub)
    End Function

    ' A second pick answered No to deleting the field keeps the first field and its soil.
    <Fact>
    Public Sub PickFieldFromLatLonSavesTheSoilThere()
        Dim main = Program.Start()
        Dim folder = Program.NewProject("FieldLatLon")
        Dim f = Program.LoadSsurgo(folder)
        ' Yes accepts the soil at this point, which lies on shape 1 with key 900102.
        Using New Answers(LatLon("39.3", "-97.65"), Answers.Press("Yes"))
            f.cmdLatLon.PerformClick()
        End Using
        main.DefineFieldSoilToolStripMenuItem.PerformClick()
        f = mGlobals.frmSelSSURGOForm
        f.tbSoils.SelectedTab = f.tpLocation
        ' The second point is answered No and then OK, so the asserts below must still show the
        ' first pick.
        Using New Answers(LatLon("39.15", "-97.65"), Answers.Press("No"), Answers.Press("OK"))
            f.cmdLatLon.PerformClick()
        End Using
        Assert.True(File.Exists(Path.Combine(folder, "GIS", "field.shp")))
        Dim proj = Query("SELECT * FROM tblALMANAC_PROJ").Rows(0)
        Assert.Equal(1, CInt(proj("SSURGO_FID")))
        Assert.Equal("900102", proj("SSURGO_MUKEY"))
        ' The coordinates were typed, so they are compared exactly, unlike the map click.
        Assert.Equal(39.3, CDbl(proj("FIELD_LAT_DD")))
        Assert.Equal(-97.65, CDbl(proj("FIELD_LON_DD")))
        Assert.Equal(39.3, CDbl(Query("SELECT YLT FROM tblALMANAC_RUN").Rows(0)(0)))
        AssertSoil("900102", 3)
        Assert.True(main.DefineWeatherStationsToolStripMenuItem.Enabled)
    End Sub

    ' A soil changed from the list asks for the weather again, as a soil picked on the map does.
    <Fact>
    Public Sub ChangeToSelectedSoilFromTheList()
        Dim main = Program.Start()
        Dim folder = Program.NewProject("SoilList")
        Program.DefineFieldSoil(folder)
        ' The weather as Define Weather Stations leaves it.
        mGlobals.bDoneWeather = True
        main.EditALMANACInputsToolStripMenuItem.Enabled = True
        main.DefineFieldSoilToolStripMenuItem.PerformClick()
        Dim f = mGlobals.frmSelSSURGOForm
        ' The form opens on the symbol of the current soil, 900101.
        Assert.Equal("AbA", f.txtSelSym.Text)
        Assert.Same(f, f.lstSoils.FindForm())
        ' The list sits on a tab page, so it only becomes visible once its parent tab is selected.
        f.tbSoils.SelectedTab = f.lstSoils.Parent
        Assert.True(f.lstSoils.Visible And f.cmdLoadSelSoil.Visible)
        Assert.Equal(4, f.lstSoils.Items.Count)
        ' Selecting the item by its text fills the second symbol box before anything is loaded.
        f.lstSoils.SelectedItem = "Cottonwood-Sandbar complex, 3 to 7 percent slopes"
        Assert.Equal("CfC", f.txtSelSym2.Text)
        Using New Answers(Answers.Press("Yes"))
            f.cmdLoadSelSoil.PerformClick()
        End Using
        Dim proj = Query("SELECT * FROM tblALMANAC_PROJ").Rows(0)
        ' A soil taken from the list stores -999999 as SSURGO_FID, while the latitude from the map
        ' pick is kept.
        Assert.Equal(-999999, CInt(proj("SSURGO_FID")))
        Assert.Equal("900103", proj("SSURGO_MUKEY"))
        Assert.Equal(39.3, CDbl(proj("FIELD_LAT_DD")), 2)
        Assert.Equal(1, CInt(proj("DONESOILS")))
        ' A new soil clears DONEWEATHER and disables Edit ALMANAC Inputs, so the weather has to be
        ' defined again.
        Assert.Equal(0, CInt(proj("DONEWEATHER")))
        Assert.Equal("900103", Query("SELECT SOIL_ID FROM tblALMANAC_RUN").Rows(0)(0))
        AssertSoil("900103", 2)
        Assert.Equal("Cottonwood", Query("SELECT compname FROM tblSOIL_COMP WHERE SOIL_ID = '900103'").Rows(0)(0))
        Assert.True(main.DefineWeatherStationsToolStripMenuItem.Enabled)
        Assert.False(main.EditALMANACInputsToolStripMenuItem.Enabled)
        f.cmdCancel.PerformClick()
    End Sub

    ' No to the soil under the click takes the field away; a second click places it again.
    <Fact>
    Public Sub SoilAnsweredNoRemovesTheFieldUntilPickedAgain()
        Dim main = Program.Start()
        Dim folder = Program.NewProject("FieldNo")
        ' Loads the survey and starts a sketch, so the next map click places a field.
        Program.LoadSsurgo(folder).cmdSketch.PerformClick()
        Using New Answers(Answers.Press("No"))
            Program.ClickMap(-97.8, 39.3)
        End Using
        ' Answering No deletes the field shapefile, nulls SSURGO_MUKEY, leaves no component rows
        ' and keeps weather disabled.
        Assert.False(File.Exists(Path.Combine(folder, "GIS", "field.shp")))
        Assert.True(IsDBNull(Query("SELECT SSURGO_MUKEY FROM tblALMANAC_PROJ").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM tblSOIL_COMP").Rows.Count)
        Assert.False(main.DefineWeatherStationsToolStripMenuItem.Enabled)
        Dim f = mGlobals.frmSelSSURGOForm
        Assert.True(f.Visible)
        f.cmdSketch.PerformClick()
        Using New Answers(Answers.Press("Yes"))
            Program.ClickMap(-97.65, 39.15)
        End Using
        ' The new field layer must be the object the map holds under hndField.
        Assert.Same(main.sfField, main.mapMain.get_GetObject(main.hndField))
        Assert.Equal("900104", Query("SELECT SSURGO_MUKEY FROM tblALMANAC_PROJ").Rows(0)(0))
        AssertSoil("900104", 2)
        Assert.True(f.Visible)
        ' The symbol box follows the newly accepted soil.
        Assert.Equal("RoE", f.txtSelSym.Text)
        f.cmdCancel.PerformClick()
    End Sub

    <Fact>
    Public Sub ImportSoilsCopiesEveryMapUnit()
        Dim main = Program.Start()
        Program.NewProject("SoilImport")
        ' The import reads a copy of the test survey's tabular folder placed in a fresh folder.
        Dim tabular = Path.Combine(Program.NewFolder("ssurgo"), "tabular")
        FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "ssurgo", "tabular"), tabular)
        Dim steps = 0
        Using New Answers(Answers.Form(Of frmSoilImport)(
            Sub(f)
                f.txtTabular.Text = tabular
                ' Enables Import All directly, since only the text box is filled.
                f.cmdImportAll.Enabled = True
                ' Whenever the status text changes with progress above zero, steps takes the bar's
                ' Maximum, so it ends up as the number of map units the import went through.
                AddHandler f.stlMapUnits.TextChanged, Sub() If f.prgMapUnits.Value > 0 Then steps = f.prgMapUnits.Maximum
                f.cmdImportAll.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub))
            main.ImportSoilsToolStripMenuItem.PerformClick()
        End Using
        ' All four map units are imported, each with the layer counts that the map tests also see.
        Assert.Equal(4, steps)
        AssertSoil("900101", 3)
        AssertSoil("900102", 3)
        AssertSoil("900103", 2)
        AssertSoil("900104", 2)
    End Sub
End Class
