' A dialog that gathers a project folder, a source database, a state, a county and a crop, then
' builds a new project from them. The choices cascade: loading fills the states, a state fills its
' counties with their FIPS codes, a county fills the crop list, and a crop enables OK. Each step
' clears and disables the controls below it, so a stale choice cannot reach OK. OK creates GIS and
' Scenarios folders and copies a template database. It then writes one project row, links five
' tables from the source database, adds a default run, zooms the main map to the county and resets
' the shared project flags.
Imports System.IO
Imports System.Data
Imports System.Data.odbc
Imports System.Data.OleDb
Imports AxMapWinGIS

Namespace Almanac 
Public Class frmNewProject

    ''' <summary>
    ''' Every query reuses these two fields, building a fresh command and adapter each time.
    ''' </summary>
    Dim cmdALNC As OleDbCommand
    Dim adpALNC As OleDbDataAdapter
    Dim tbStates As DataTable
    ''' <summary>
    ''' tbCnty is kept so the county handler can find the picked county's FIPS, and tbCrop so OK can
    ''' map the crop name back to its CPNM code.
    ''' </summary>
    Dim tbCnty As DataTable
    Dim tbCrop As DataTable
    Dim tbALNCProj As DataTable

    ''' <summary>
    ''' These hold the selections between events until OK writes them into the project row.
    ''' </summary>
    Dim strState As String
    Dim strCnty As String
    Dim strCrop As String
    Dim strFIPS As String

    Private Sub cmdProjFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjFolder.Click

        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        ' Browsing starts in the application's project folder, while the Desktop root still lets
        ' the user go elsewhere.
        FolderBrowserDialog1.SelectedPath = strALNCAppPath & "\ALMANAC_Projects"
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtProjPath.Text = FolderBrowserDialog1.SelectedPath
        End If

        ' This check runs even when the dialog is cancelled, so an earlier path keeps these
        ' controls enabled.
        If Not txtProjPath.Text = "" Then
            txtProjDatabase.Enabled = True
            cmdProjDatabase.Enabled = True
            cboState.Enabled = True
        Else
            txtProjDatabase.Enabled = False
            cmdProjDatabase.Enabled = False
            cboState.Enabled = False
        End If

    End Sub

    Private Sub cmdProjDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjDatabase.Click

        OpenFileDialog1.Filter = "access databases (*.mdb)|*.mdb"
        ' The chosen file becomes the source database that OK opens and links tables from. Load
        ' pre-fills a default path.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtProjDatabase.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub frmNewProject_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GROUP BY STATE returns one row per distinct state, so the combo gets no duplicates.
        cmdALNC = New OleDbCommand("SELECT STATE from ltblStateCnty GROUP BY STATE;", cnALNCMaster)
        adpALNC = New OleDbDataAdapter(cmdALNC)

        tbStates = New DataTable
        Call adpALNC.Fill(tbStates)

        cboState.Items.Clear()
        For i As Integer = 0 To tbStates.Rows.Count - 1
            cboState.Items.Add(tbStates.Rows(i).Item(0))
        Next i

        txtProjDatabase.Text = strALNCAppPath & "\Databases\ALMANAC2011.mdb"
        ' The template's project table is emptied in OK, so ID 1 is never taken when the row is
        ' inserted.
        intProjID = 1

    End Sub

    Private Sub cboState_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboState.SelectedValueChanged

        Dim sSQL As String

        strState = cboState.SelectedItem
        ' HAVING filters the grouped rows to the chosen state, giving each county and FIPS pair
        ' once. OleDb binds the ? by position, not by the parameter name.
        sSQL = "SELECT COUNTY, FIPS FROM ltblStateCnty GROUP BY STATE, COUNTY, FIPS HAVING STATE = ?;"
        cmdALNC = New OleDbCommand(sSQL, cnALNCMaster)
        cmdALNC.Parameters.AddWithValue("@STATE", If(strState, ""))
        adpALNC = New OleDbDataAdapter(cmdALNC)

        tbCnty = New DataTable
        Call adpALNC.Fill(tbCnty)
        cboCounty.Enabled = True
        ' A new state blanks the county, empties and disables the crops, and disables OK.
        cboCounty.Text = ""
        lstCrops.Enabled = False
        lstCrops.Items.Clear()
        cmdOK.Enabled = False

        cboCounty.Items.Clear()
        For i As Integer = 0 To tbCnty.Rows.Count - 1
            cboCounty.Items.Add(tbCnty.Rows(i).Item(0))
        Next i

    End Sub

    Private Sub cboCounty_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCounty.SelectedValueChanged

        Dim sSQL As String

        strCnty = cboCounty.SelectedItem
        ' Quotes are doubled for the DataTable filter, so a county name with an apostrophe still
        ' matches. The first matching row supplies the FIPS used for the project row and the map
        ' zoom.
        Dim selectedRows As DataRow() = tbCnty.Select("COUNTY = '" & Replace(strCnty, "'", "''") & "'")
        strFIPS = selectedRows(0)("FIPS")
        ' The crop list does not depend on the state or county. It is reloaded each time a county
        ' is picked.
        sSQL = "SELECT CPNM, CROPNAME FROM tblCROP ORDER BY CROPNAME;"
        cmdALNC = New OleDbCommand(sSQL, cnALNCMaster)
        adpALNC = New OleDbDataAdapter(cmdALNC)

        tbCrop = New DataTable
        Call adpALNC.Fill(tbCrop)
        lstCrops.Enabled = True
        lstCrops.Items.Clear()
        cmdOK.Enabled = False

        For i As Integer = 0 To tbCrop.Rows.Count - 1
            lstCrops.Items.Add(tbCrop.Rows(i).Item(1)) '(0) - CPNM code, (1) - CROPNAME
        Next i

    End Sub

    Private Sub lstCrops_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCrops.SelectedValueChanged

        ' Only a non-empty selection enables OK. Deselecting leaves OK as it was.
        If Len(lstCrops.SelectedItem) > 0 Then
            strCrop = lstCrops.SelectedItem
            cmdOK.Enabled = True
        End If

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Dim sSQL As String
        Dim cnADOX As ADODB.Connection
        Dim intFndInd As Integer
        Dim selectedRows As DataRow()

        strALNC2011Path = txtProjDatabase.Text
        ' Any earlier connection to a source database is closed before it is replaced with the one
        ' named in the textbox.
        If cnALNC2011 IsNot Nothing Then cnALNC2011.Close()
        cnALNC2011 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNC2011Path)
        cnALNC2011.Open()

        strALNCProjPath = txtProjPath.Text
        strProjName = FileName(strALNCProjPath, False) 'Name of the Folder..Name of Project file could be made here.
        ' An existing GIS subfolder marks an earlier project. Yes deletes GIS and Scenarios, while
        ' No returns before anything is written to disk.
        If My.Computer.FileSystem.DirectoryExists(strALNCProjPath & "\GIS") Then
            If MsgBox("An ALMANAC directory structure already exists in: " & strALNCProjPath & ". Continuing will delete existing content ... continue?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteDirectory(strALNCProjPath & "\GIS", FileIO.DeleteDirectoryOption.DeleteAllContents)
                If My.Computer.FileSystem.DirectoryExists(strALNCProjPath & "\Scenarios") Then
                    My.Computer.FileSystem.DeleteDirectory(strALNCProjPath & "\Scenarios", FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If
            Else
                MsgBox("Please choose an empty project folder and try again.", MsgBoxStyle.Information, "ALMANAC")
                Return
            End If
        End If
        My.Computer.FileSystem.CreateDirectory(strALNCProjPath & "\GIS")
        My.Computer.FileSystem.CreateDirectory(strALNCProjPath & "\Scenarios")

        strALNCDbasePath = strALNCProjPath & "\ALMANAC_" & strProjName & ".mdb"
        ' Declining here exits after the GIS and Scenarios folders have already been recreated.
        If My.Computer.FileSystem.FileExists(strALNCDbasePath) Then
            If MsgBox("An ALMANAC database already exists in: " & strALNCProjPath & ". Continuing will delete existing database ... continue?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(strALNCDbasePath)
            Else
                Exit Sub
            End If
        End If
        ' The True flag overwrites any file at the destination.
        My.Computer.FileSystem.CopyFile(strALNCAppPath & "\Databases\ALMANAC_Project.mdb", strALNCDbasePath, True)

        cnALNCDatabase = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCDbasePath)
        cnALNCDatabase.Open()

        ' The template's project and run tables are emptied, so the project holds only the row
        ' inserted below and the run added by InsertALMANACRun.
        sSQL = "DELETE * FROM tblALMANAC_PROJ;"
        cmdALNC = New OleDbCommand(sSQL, cnALNCDatabase)
        Call cmdALNC.ExecuteNonQuery()

        sSQL = "DELETE * FROM tblALMANAC_RUN;"
        cmdALNC = New OleDbCommand(sSQL, cnALNCDatabase)
        Call cmdALNC.ExecuteNonQuery()

        ' This maps the displayed crop name back to its CPNM code in column 0.
        selectedRows = tbCrop.Select("CROPNAME = '" & Replace(CStr(lstCrops.SelectedItem), "'", "''") & "'")
        strDefaulCrop = selectedRows(0)(0)

        ' Values bind in the order of the ? placeholders. DONESOILS and DONEWEATHER start at 0 and
        ' BATCH_PATH is empty, matching the flags reset below.
        sSQL = "INSERT INTO tblALMANAC_Proj (PROJ_ID, PROJ_NAME, PROJ_PATH, ALNC_DBASE, STATE, COUNTY, FIPS, Default_Crop, DONESOILS, DONEWEATHER, BATCH_PATH)" & _
                " VALUES (?, ?, ?, ?, ?, ?, ?, ?, 0, 0, '');"
        cmdALNC = New OleDbCommand(sSQL, cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@PROJ_ID", intProjID)
        cmdALNC.Parameters.AddWithValue("@PROJ_NAME", If(strProjName, ""))
        cmdALNC.Parameters.AddWithValue("@PROJ_PATH", txtProjPath.Text)
        cmdALNC.Parameters.AddWithValue("@ALNC_DBASE", If(strALNC2011Path, ""))
        cmdALNC.Parameters.AddWithValue("@STATE", If(strState, ""))
        cmdALNC.Parameters.AddWithValue("@COUNTY", If(strCnty, ""))
        cmdALNC.Parameters.AddWithValue("@FIPS", If(strFIPS, ""))
        cmdALNC.Parameters.AddWithValue("@Default_Crop", If(strDefaulCrop, ""))
        Call cmdALNC.ExecuteNonQuery()

        'adding mgt_sch, mgt_ops and windmo tables into project db
        cnADOX = New ADODB.ConnectionClass
        ' A separate ADODB connection is passed to CreateLinkedAccessTable, once for each of the
        ' five tables, with the source database path and the same name for each table.
        cnADOX.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCDbasePath, "admin", "", -1)
        Call CreateLinkedAccessTable(cnADOX, strALNC2011Path, "tblCROP", "tblCROP")
        Call CreateLinkedAccessTable(cnADOX, strALNC2011Path, "tblMGT_SCH", "tblMGT_SCH")
        Call CreateLinkedAccessTable(cnADOX, strALNC2011Path, "tblMGT_OPS", "tblMGT_OPS")
        Call CreateLinkedAccessTable(cnADOX, strALNC2011Path, "tblWINDMO", "tblWINDMO")
        Call CreateLinkedAccessTable(cnADOX, strALNC2011Path, "tblWPM1MO", "tblWPM1MO")
        cnADOX.Close()

        ' The connection is reopened after the ADODB work and before InsertALMANACRun runs against
        ' it.
        cnALNCDatabase.Close()
        cnALNCDatabase.Open()

        ' The default run is named after the project folder. A folder named Iowa1 gives the run
        ' Iowa1_Default.
        Call InsertALMANACRun("tblALMANAC_RUN_Def", "tblALMANAC_RUN", intProjID, (strProjName & "_Default"))

        'Zoom to new state county
        intFndInd = FindShapeIndByVal(frmMain.sfCounties, strFIPS, 2)
        Call frmMain.mapMain.ZoomToShape(frmMain.hndCounties, intFndInd)

        MsgBox("New ALMANAC Project Created!", MsgBoxStyle.Information, "ALMANAC")

        ' The shared state is reset so the new project starts with soils, weather and runs not
        ' done and no SSURGO, batch or map unit data.
        bDoneSoils = False
        bDoneWeather = False
        bALNCRun = False
        strSsurgoShapePath = ""
        strSsurgoTabularPath = ""
        strBatchPath = ""
        strMUKey = ""

        ' Menus are enabled according to the flags just reset.
        EnableMenus(True, True, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bALNCRun, False)
        Me.Close()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Cancel creates nothing, because folders, files and database rows are only touched by OK.
        Me.Close()

    End Sub

End Class
End Namespace
