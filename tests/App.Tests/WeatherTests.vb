' Weather and wind: Define Weather Stations on a project's field, and the weather and wind station
' editors of Edit ALMANAC Databases, through the program's own forms.
Public Class WeatherTests

    ''' <summary>
    ''' Chooses custom weather stations from a text file, wind stations from a table in a database,
    ''' and an observed file, then checks the run row, the project flag, the copied user stations
    ''' and the menus.
    ''' </summary>
    <Fact>
    Public Sub DefineWeatherStationsSetsTheNearestStationsCustomTablesAndObservedData()
        ' Here the project is made before Start, the reverse of the soil tests.
        Dim folder = Program.NewProject("weather")
        Dim main = Program.Start()
        Program.DefineFieldSoil(folder)
        ' A user's weather stations as comma delimited text, and wind stations in an Access database.
        Dim src = Program.NewFolder("stations")
        ' A header row and two stations; the asserts below find both in tblUserWpm with their ids
        ' and elevations.
        File.WriteAllText(Path.Combine(src, "mywpm.txt"), "WPM_ID,STATE,STATION,LAT,LON,ELEV" & vbCrLf & "7,ZZ,Hilltop,40.5,-98.25,610" & vbCrLf & "8,ZZ,Lowland,40.1,-98.5,500" & vbCrLf)
        Dim mdb = Path.Combine(src, "mywind.mdb")
        ' The wind database is written with Mono's SQLite provider, and the extra Notes table
        ' means the table pick has to choose MyWind from more than one table.
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & mdb)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "CREATE TABLE Notes (Txt TEXT); CREATE TABLE MyWind (WND_ID INTEGER, STATE TEXT, STATION TEXT, LAT DOUBLE, LON DOUBLE); INSERT INTO MyWind VALUES (4, 'ZZ', 'Ridge', 40.2, -98.1);"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' A single observed line; the test only checks that the file's name is stored in the run.
        File.WriteAllText(Path.Combine(src, "obs.WTH"), "  2001   1   1  -2.0 -10.0   3.5  0.0" & vbCrLf)
        Dim closest As String = Nothing
        Using New Answers(Answers.Form(Of frmWeather)(
            Sub(f)
                f.optWpmCust.Checked = True
                f.txtWpmCust.Text = Path.Combine(src, "mywpm.txt")
                ' The browse dialog's OK for an .mdb: the file, then the table pick of its database.
                f.optWndCust.Checked = True
                f.txtWndCust.Text = mdb
                ' Sets the global frmAccessTableForm and shows it as a dialog, which the second
                ' handler answers by picking MyWind and pressing OK.
                frmAccessTableForm = New frmAccessTable
                frmAccessTableForm.init(mdb, "wnd")
                frmAccessTableForm.ShowDialog()
                ' The observed file, as cmdObs's OK copies it into the project.
                f.chkPcp.CheckState = CheckState.Checked
                f.chkTmp.CheckState = CheckState.Checked
                ' Only a name goes into txtObs, so the file is copied into the project folder
                ' first.
                File.Copy(Path.Combine(src, "obs.WTH"), Path.Combine(folder, "obs.WTH"))
                f.txtObs.Text = "obs.WTH"
                f.cmdOK.PerformClick()
                ' txtClosest is read after OK and before Cancel closes the form.
                closest = f.txtClosest.Text
                f.cmdCancel.PerformClick()
            End Sub),
            Answers.Form(Of frmAccessTable)(
            Sub(t)
                t.lstTables.SelectedItem = "MyWind"
                t.cmdOK.PerformClick()
            End Sub))
            main.DefineWeatherStationsToolStripMenuItem.PerformClick()
        End Using

        Dim db = mGlobals.strALNCDbasePath
        Dim run = Query(db, "SELECT * FROM tblALMANAC_RUN WHERE PROJ_ID = ?", mGlobals.intProjID).Rows(0)
        ' The closest station text and the run's station ids, elevation, TP5 and TP6 are the
        ' values OK wrote, checked separately from the copied custom stations below.
        Assert.Equal("Alder Springs,NP", closest)
        Assert.Equal(1L, run("WPM_ID"))
        Assert.Equal(1L, run("WND_ID"))
        Assert.Equal(421.0, run("ELEV"))
        Assert.Equal(64.5, run("TP5"))
        Assert.Equal(118.2, run("TP6"))
        ' With both chkPcp and chkTmp checked, NGN is 2.
        Assert.Equal(2L, run("NGN"))
        Assert.Equal("obs.WTH", run("WTH"))
        ' DONEWEATHER is 1, and both of the menus checked last are enabled.
        Assert.Equal(1L, Query(db, "SELECT DONEWEATHER FROM tblALMANAC_PROJ WHERE PROJ_ID = ?", mGlobals.intProjID).Rows(0)(0))
        Assert.Equal("Lowland", Query(db, "SELECT STATION FROM tblUserWpm WHERE WPM_ID = 8").Rows(0)(0))
        Assert.Equal(610.0, Query(db, "SELECT ELEV FROM tblUserWpm WHERE STATION = 'Hilltop'").Rows(0)(0))
        Assert.Equal(-98.1, Query(db, "SELECT LON FROM tblUserWnd WHERE WND_ID = 4").Rows(0)(0))
        Assert.True(main.EditALMANACInputsToolStripMenuItem.Enabled)
        Assert.True(main.BatchALMANACRunsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub WeatherEditorSetsADefaultAddsAStationSavesAnEditedMonthAndDeletesIt()
        ' The edits below go to the database at mGlobals.strALNC2011Path of a project made with
        ' ownReference:=True.
        Program.NewProject("weatheredit", ownReference:=True)
        Dim main = Program.Start()
        Dim ref = mGlobals.strALNC2011Path
        Dim shown, added, saved As Object
        Dim fromDefault As String = Nothing
        Using New Answers(Answers.Form(Of frmWeatherEdit)(
            Sub(f)
                f.lstStation.SelectedItem = "NP: Dunmore"
                f.cmdEdit.PerformClick()
                f.txtJan.Text = "1"
                ' Default replaces the typed 1 with 4.8, which is asserted after the form closes.
                f.cmdDefault.PerformClick()
                fromDefault = f.txtJan.Text
                f.cmdCancelEdit.PerformClick()
                ' The answers after the handler come in order: Cancel ends the first Add,
                ' Testville and ZZ name the second, and Yes confirms the Delete.
                f.cmdAdd.PerformClick()
                f.cmdAdd.PerformClick()
                ' The new station starts with February WI 12.6, the same as Dunmore's value
                ' asserted below.
                added = Query(ref, "SELECT WI_02 FROM tblWPM1MO WHERE STATION = 'Testville'").Rows(0)(0)
                f.lstStation.SelectedItem = "ZZ: Testville"
                f.cmdEdit.PerformClick()
                f.cboParam.SelectedItem = "WI"
                shown = f.txtFeb.Text
                f.txtFeb.Text = "9.9"
                f.cmdSave.PerformClick()
                ' Read after Save and before Delete, so it shows the saved 9.9.
                saved = Query(ref, "SELECT WI_02 FROM tblWPM1MO WHERE STATION = 'Testville'").Rows(0)(0)
                f.cmdDelete.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Answers.Press("Cancel"), Answers.Type("Testville"), Answers.Type("ZZ"), Answers.Press("Yes"))
            main.WeatherToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal("4.8", fromDefault)
        Assert.Equal("12.6", shown)
        Assert.Equal(12.6, added)
        Assert.Equal(9.9, saved)
        ' Dunmore keeps 12.6 and no Testville row remains after the delete.
        Assert.Equal(12.6, Query(ref, "SELECT WI_02 FROM tblWPM1MO WHERE STATION = 'Dunmore'").Rows(0)(0))
        Assert.Equal(0L, Query(ref, "SELECT COUNT(*) FROM tblWPM1MO WHERE STATION = 'Testville'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub WeatherEditorRefusesAMonthOutsideTheParameterRange()
        Program.NewProject("weatherrange", ownReference:=True)
        Dim main = Program.Start()
        Dim restored As String = Nothing
        Dim message As String = Nothing
        Using New Answers(Answers.Form(Of frmWeatherEdit)(
            Sub(f)
                f.lstStation.SelectedItem = "NP: Dunmore"
                f.cmdEdit.PerformClick()
                ' Moving ActiveControl from txtJan to txtFeb takes focus away, which makes the
                ' January box check its value.
                f.ActiveControl = f.txtJan
                f.txtJan.Text = "500"
                f.ActiveControl = f.txtFeb
                restored = f.txtJan.Text
                f.cmdCancelEdit.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub),
            Sub(box)
                ' Mono's message box draws its text itself, from its msgbox_text field.
                message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                Answers.Press("OK")(box)
            End Sub)
            main.WeatherToolStripMenuItem.PerformClick()
        End Using

        ' The refused 500 is put back to 4.8, and the message gives the OBMX limits of -40 and 50.
        Assert.Equal("4.8", restored)
        Assert.Equal("OBMX should be >= -40 and <= 50", message)
    End Sub

    <Fact>
    Public Sub WindEditorCancelsAnEditSetsTheDefaultStationAndAddsAndDeletesAStation()
        Program.NewProject("windedit", ownReference:=True)
        Dim main = Program.Start()
        Dim ref = mGlobals.strALNC2011Path
        Dim cancelled, fromDefault As String
        Dim addedDir16 As Object = Nothing
        Using New Answers(Answers.Form(Of frmWindEdit)(
            Sub(f)
                f.lstStation.SelectedItem = "NP: Saline Flats"
                f.cmdEdit.PerformClick()
                f.txtJan.Text = "7.7"
                ' Cancelling the edit brings January back to its stored 5.4.
                f.cmdCancelEdit.PerformClick()
                cancelled = f.txtJan.Text
                f.cmdEdit.PerformClick()
                f.cboParam.SelectedItem = "DIR2"
                f.txtJan.Text = "1"
                ' Default on DIR2 gives 7, and Save stores it as DIR2_01, as asserted below.
                f.cmdDefault.PerformClick()
                fromDefault = f.txtJan.Text
                f.cmdSave.PerformClick()
                ' The answers come in order: a name with state Z, an OK, the name again with state
                ' ZZ, then Yes for the delete; only ZZ: Saline Copy is selected afterwards.
                f.cmdAdd.PerformClick()
                addedDir16 = Query(ref, "SELECT DIR16_12 FROM tblWINDMO WHERE STATION = 'Saline Copy'").Rows(0)(0)
                f.lstStation.SelectedItem = "ZZ: Saline Copy"
                f.cmdDelete.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Answers.Type("Saline Copy"), Answers.Type("Z"), Answers.Press("OK"), Answers.Type("Saline Copy"), Answers.Type("ZZ"), Answers.Press("Yes"))
            main.WindToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal("5.4", cancelled)
        Assert.Equal("7", fromDefault)
        ' Shared tail for the queries on station 1.
        Dim row = " FROM tblWINDMO WHERE WND_ID = 1"
        Assert.Equal("Saline Flats", Query(ref, "SELECT STATION" & row).Rows(0)(0))
        Assert.Equal("NPSALINE.WND", Query(ref, "SELECT FNAME" & row).Rows(0)(0))
        Assert.Equal(7.0, Query(ref, "SELECT DIR2_01" & row).Rows(0)(0))
        ' The saved station's December DIR16 still equals the value in the default table.
        Assert.Equal(Query(ref, "SELECT DIR16_12 FROM tblWINDMO_Default WHERE WND_ID = 1").Rows(0)(0), Query(ref, "SELECT DIR16_12" & row).Rows(0)(0))
        ' The added station copied its DIR16_12 from Saline Flats.
        Assert.Equal(Query(ref, "SELECT DIR16_12" & row).Rows(0)(0), addedDir16)
        Assert.Equal(0L, Query(ref, "SELECT COUNT(*) FROM tblWINDMO WHERE STATION = 'Saline Copy'").Rows(0)(0))
    End Sub
End Class
