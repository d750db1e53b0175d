' Starts the program once, as My.Application does (its main form, shown), for every test, and makes
' the project most jobs begin from, through the real New Project dialog.
Public Module Program
    Public Function Start() As frmMain
        Dim main = Global.My.MyProject.Forms.frmMain
        If Not main.Visible Then main.Show()
        Application.DoEvents()
        Return main
    End Function

    ' A new folder under the system's temporary folder, as the folder browser would give it.
    Public Function NewFolder(name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "almanac-tests", name & "_" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' New Project from the main window: folder, North Plains / Alder, the first crop, OK.
    ' ownReference: the project takes a copy of the reference database (ALMANAC2011.mdb) of its own,
    ' in a folder beside it, so a job that writes to it leaves the shared one as built.
    Public Function NewProject(name As String, Optional ownReference As Boolean = False) As String
        Dim main = Start()
        Dim folder = NewFolder(name)
        Dim reference As String = Nothing
        If ownReference Then
            reference = Path.Combine(NewFolder(name & "_ref"), "ALMANAC2011.mdb")
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases", "ALMANAC2011.mdb"), reference)
        End If
        Using New Answers(Answers.Form(Of frmNewProject)(
            Sub(f)
                f.txtProjPath.Text = folder
                If reference IsNot Nothing Then f.txtProjDatabase.Text = reference
                f.cboState.SelectedItem = "North Plains"
                f.cboCounty.SelectedItem = "Alder"
                f.lstCrops.SelectedIndex = 0
                f.cmdOK.PerformClick()
            End Sub))
            main.NewALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        Return folder
    End Function

    ' Define Field Soil from the main window on the test survey, copied into <folder>\SSURGO: the
    ' folder browsers' choices in the boxes, then Load SSURGO Data. Gives the open dialog.
    Public Function LoadSsurgo(folder As String) As frmSelSSURGO
        Dim survey = Path.Combine(folder, "SSURGO")
        FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "ssurgo"), survey)
        Start().DefineFieldSoilToolStripMenuItem.PerformClick()
        Dim f = mGlobals.frmSelSSURGOForm
        f.txtShape.Text = Path.Combine(survey, "spatial", "soilmu_a_np001.shp")
        f.txtTabular.Text = Path.Combine(survey, "tabular")
        f.cmdLoadSoil.Enabled = True
        f.cmdLoadSoil.PerformClick()
        Return f
    End Function

    ' A left click on the main map at these map coordinates, as the mouse gives it.
    Public Sub ClickMap(lon As Double, lat As Double)
        Dim map = Start().mapMain
        Dim x0, y0, x1, y1 As Double
        map.PixelToProj(0, 0, x0, y0)
        map.PixelToProj(1, 1, x1, y1)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, CInt((lon - x0) / (x1 - x0)), CInt((lat - y0) / (y1 - y0)), 0)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(map, {args})
    End Sub

    ' The rows a query gives on a database the program made (a SQLite file), read beside the program's
    ' connection; its ? take the values in order.
    Public Function Query(db As String, sql As String, ParamArray values As Object()) As DataTable
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & db)
            cn.Open()
            Dim dt As New DataTable
            Using adp As New Mono.Data.Sqlite.SqliteDataAdapter(sql, cn)
                For Each v In values
                    adp.SelectCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
                Next
                adp.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    ' Calls a control's protected event raiser (OnMouseEnter, OnDoubleClick, OnLeave), as the mouse or focus would.
    Public Sub Raise(c As Control, raiser As String)
        GetType(Control).GetMethod(raiser, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' The field and its soil of the project just made: the survey loaded, Pick Field on Map, a click
    ' in Alder silt loam, 0 to 1 percent slopes (map unit 900101), Yes to it, and the dialog closed.
    Public Sub DefineFieldSoil(folder As String)
        LoadSsurgo(folder).cmdSketch.PerformClick()
        Using New Answers(Answers.Press("Yes"))
            ClickMap(-97.8, 39.3)
        End Using
        mGlobals.frmSelSSURGOForm.cmdCancel.PerformClick()
    End Sub
End Module
