#Region ""
'  Filename: frmNewBatchProject.vb
'
'  Description: Form used for the creation of new batch processing projects
#End Region

Option Explicit On

Imports System.Data.OleDb

Namespace Almanac
''' <summary>
''' Guides the user through creating a batch project: pick a project folder, a shared ALMANAC
''' database and a batch CSV file, then a default crop. The order is enforced by enabling each
''' control only after the one before it has a value. Clicking OK builds the GIS and Scenarios
''' folders, copies the template project database, and writes one project row. It then links shared
''' tables into the project database and inserts a default run. State passes through module-level
''' variables such as strALNC2011Path, cnALNC2011, cnALNCDatabase and intProjID, which other parts
''' of the program also read.
''' </summary>
Public Class frmNewBatchProject

    Dim cmdALNC As OleDbCommand
    Dim adpALNC As OleDbDataAdapter
    ''' <summary>
    ''' tbCrop is filled only in cmdBatchPath_Click, and cmdOK_Click reads it to map the chosen crop
    ''' name back to its code, so OK depends on a batch file having been chosen first.
    ''' </summary>
    Dim tbStates As DataTable, tbCnty As DataTable, tbCrop As DataTable
    Dim tbALNCProj As DataTable

    ''' <summary>
    ''' strState, strCnty and strFIPS are all set to "N/A" in cmdOK_Click before the project row is
    ''' written.
    ''' </summary>
    Dim strState As String, strCnty As String, strCrop As String, strFIPS As String

    Private Sub cmdProjFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjFolder.Click

        ' Opens the browser at the ALMANAC_Projects folder under the application path.
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        FolderBrowserDialog1.SelectedPath = strALNCAppPath & "\ALMANAC_Projects"
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then txtProjPath.Text = FolderBrowserDialog1.SelectedPath
        ' Tests the text rather than the dialog result, so a cancelled dialog keeps any earlier
        ' path and the controls stay enabled.
        If txtProjPath.Text <> "" Then
            txtProjDatabase.Enabled = True
            cmdProjDatabase.Enabled = True
            txtBatchPath.Enabled = True
            cmdBatchPath.Enabled = True
        Else
            txtProjDatabase.Enabled = False
            cmdProjDatabase.Enabled = False
            txtBatchPath.Enabled = False
            cmdBatchPath.Enabled = False
        End If

    End Sub

    Private Sub cmdProjDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjDatabase.Click

        ' Whether or not the dialog is cancelled, the current text (by default set in Load)
        ' becomes the shared database path.
        OpenFileDialog1.Filter = "access databases (*.mdb)|*.mdb"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then txtProjDatabase.Text = OpenFileDialog1.FileName

        If txtProjDatabase.Text <> "" Then
            txtBatchPath.Enabled = True
            cmdBatchPath.Enabled = True
            strALNC2011Path = txtProjDatabase.Text
            ' Closes any open shared connection before replacing it, so only one connection to the
            ' shared database is left open.
            If cnALNC2011 IsNot Nothing AndAlso cnALNC2011.State = ConnectionState.Open Then cnALNC2011.Close()
            cnALNC2011 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNC2011Path)
            cnALNC2011.Open()
        Else
            txtBatchPath.Enabled = False
            cmdBatchPath.Enabled = False
        End If

    End Sub

    Private Sub frmNewBatchProject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Prefills the shared database path, so the user can skip the database button entirely;
        ' intProjID is fixed at 1 for the single project row.
        txtProjDatabase.Text = strALNCAppPath & "\Databases\ALMANAC2011.mdb"
        intProjID = 1
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        'Create directory structure within ALMANAC_Projects folder in location specified by user 
        strALNCProjPath = txtProjPath.Text
        strProjName = FileName(strALNCProjPath, False)

        ' An existing GIS subfolder marks an existing project; Yes deletes GIS and Scenarios with
        ' all their contents, No jumps to EndSub and leaves the form open.
        If My.Computer.FileSystem.DirectoryExists(strALNCProjPath & "\GIS") Then
            Dim iMsg As MsgBoxResult
            iMsg = MsgBox("An ALMANAC directory structure already exists in: " & strALNCProjPath & _
                              ". Continuing will delete existing content ... continue?", MsgBoxStyle.YesNo, "ALMANAC")
            If iMsg = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteDirectory(strALNCProjPath & "\GIS", FileIO.DeleteDirectoryOption.DeleteAllContents)
                If My.Computer.FileSystem.DirectoryExists(strALNCProjPath & "\Scenarios") Then
                    My.Computer.FileSystem.DeleteDirectory(strALNCProjPath & "\Scenarios", FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If
            Else
                MsgBox("Please choose an empty project folder and try again.", MsgBoxStyle.Information, "ALMANAC")
                GoTo EndSub
            End If
        End If

        ' Both folders are recreated here whether or not they were deleted above.
        My.Computer.FileSystem.CreateDirectory(strALNCProjPath & "\GIS")
        My.Computer.FileSystem.CreateDirectory(strALNCProjPath & "\Scenarios")

        'Check for existing ALMANAC Project databases
        strALNCDbasePath = strALNCProjPath & "\ALMANAC_" & strProjName & ".mdb"

        ' Answering No here jumps to EndSub after the GIS and Scenarios folders have already been
        ' recreated.
        If My.Computer.FileSystem.FileExists(strALNCDbasePath) Then
            Dim iMsg As MsgBoxResult
            iMsg = MsgBox("An ALMANAC database already exists in: " & strALNCProjPath & _
                                 ". Continuing will delete existing database ... continue?", MsgBoxStyle.YesNo, "ALMANAC")
            If iMsg = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(strALNCDbasePath)
            Else
                GoTo EndSub
            End If
        End If

        'If the user answered yes or there is no existing file ... create new db
        My.Computer.FileSystem.CopyFile(strALNCAppPath & "\Databases\ALMANAC_Project.mdb", strALNCDbasePath, True)

        'Open connection to newly created project-based ALMANAC database
        If cnALNCDatabase Is Nothing Then
        ElseIf cnALNCDatabase.State = ConnectionState.Open Then
            ' Closes any earlier project connection before pointing it at the newly copied
            ' database.
            cnALNCDatabase.Close()
        End If

        cnALNCDatabase = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCDbasePath)
        cnALNCDatabase.Open()

        Dim db As ADODB.Connection

        'Delete existing records from tblALMANAC_PROJ
        Dim strSQL As String = "DELETE * FROM tblALMANAC_PROJ;"
        ' Empties the project and run tables of the copied template, so the inserts below leave
        ' exactly the rows this form writes.
        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.ExecuteNonQuery()

        'Delete existing records from tblALMANAC_RUN
        strSQL = "DELETE * FROM tblALMANAC_RUN;"
        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.ExecuteNonQuery()

        Dim rowArr As DataRow()

        'Fill proj. dbase with project info.
        rowArr = tbCrop.Select("CROPNAME = '" & lstCrops.SelectedItem & "'")
        ' Column 0 of the matching row is CPNM; if no CROPNAME matches the selection, indexing
        ' rowArr(0) raises an exception.
        strDefaulCrop = rowArr(0).Item(0)
        strState = "N/A"
        strCnty = "N/A"
        strFIPS = "N/A"

        strBatchPath = txtBatchPath.Text

        ' OleDb binds "?" placeholders by position, so the AddWithValue calls must follow the
        ' column order; SSURGO_MUKEY is fixed at 999999999 and both done flags start at 0.
        strSQL = "INSERT INTO tblALMANAC_Proj (PROJ_ID, PROJ_NAME, PROJ_PATH, ALNC_DBASE, STATE, COUNTY, FIPS, SSURGO_MUKEY, Default_Crop, DONESOILS, DONEWEATHER, BATCH_PATH) " & _
                 "VALUES (?, ?, ?, ?, ?, ?, ?, 999999999, ?, 0, 0, ?);"
        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@PROJ_ID", intProjID)
        cmdALNC.Parameters.AddWithValue("@PROJ_NAME", strProjName)
        cmdALNC.Parameters.AddWithValue("@PROJ_PATH", txtProjPath.Text)
        ' Records which shared database the project was built from, the same path the linked
        ' tables point to.
        cmdALNC.Parameters.AddWithValue("@ALNC_DBASE", strALNC2011Path)
        cmdALNC.Parameters.AddWithValue("@STATE", strState)
        cmdALNC.Parameters.AddWithValue("@COUNTY", strCnty)
        cmdALNC.Parameters.AddWithValue("@FIPS", strFIPS)
        cmdALNC.Parameters.AddWithValue("@Default_Crop", strDefaulCrop)
        cmdALNC.Parameters.AddWithValue("@BATCH_PATH", strBatchPath)
        cmdALNC.ExecuteNonQuery()

        'Create project-specific database tables
        db = New ADODB.Connection
        ' CreateLinkedAccessTable takes an ADODB connection, so the project database is opened a
        ' second time through ADODB.
        db.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCDbasePath, "admin", "")

        'Get tables from shared database
        CreateLinkedAccessTable(db, strALNC2011Path, "tblCROP", "tblCROP")
        CreateLinkedAccessTable(db, strALNC2011Path, "tblMGT_SCH", "tblMGT_SCH")
        CreateLinkedAccessTable(db, strALNC2011Path, "tblMGT_OPS", "tblMGT_OPS")
        CreateLinkedAccessTable(db, strALNC2011Path, "tblWINDMO", "tblWINDMO")
        CreateLinkedAccessTable(db, strALNC2011Path, "tblWPM1MO", "tblWPM1MO")

        db.Close()
        ' The OleDb connection is reopened after the ADODB session has added the links and been
        ' closed, before InsertALMANACRun and the update use it.
        cnALNCDatabase.Close() : cnALNCDatabase.Open()

        ' Builds a run from tblALMANAC_RUN_Def into tblALMANAC_RUN for project 1, named after the
        ' project with "_Default" appended.
        InsertALMANACRun("tblALMANAC_RUN_Def", "tblALMANAC_RUN", intProjID, strProjName & "_Default")

        ' Gives every run the same SOIL_ID placeholder as the project's SSURGO_MUKEY value.
        strSQL = "UPDATE tblALMANAC_RUN SET SOIL_ID = '999999999';"
        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.ExecuteNonQuery()

        MsgBox("New batch project created ... proceed to ALMANAC Simuation", MsgBoxStyle.Information, "ALMANAC")


        ' Resets the shared progress flags and SSURGO paths so that EnableMenus sees a fresh
        ' project.
        bDoneSoils = False
        bDoneWeather = False
        bALNCRun = False

        strSsurgoShapePath = ""
        strSsurgoTabularPath = ""
        strMUKey = ""

        'Call function that enables/disables appropriate menus
        EnableMenus(True, bDoneSoils, bDoneWeather, True, bDoneWeather, bALNCRun, False, True)

        Me.Close()

' Target of every abort path; the form stays open so the user can change the inputs.
EndSub:
    End Sub

    Private Sub cmdBatchPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBatchPath.Click

        OpenFileDialog1.Filter = "csv file (*.csv)|*.csv"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then txtBatchPath.Text = OpenFileDialog1.FileName

        ' Reopens the shared connection from the current text even if the dialog was cancelled, so
        ' the default path from Load is used when the database button was never clicked.
        strALNC2011Path = txtProjDatabase.Text
        If cnALNC2011 IsNot Nothing AndAlso cnALNC2011.State = ConnectionState.Open Then cnALNC2011.Close()
        cnALNC2011 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNC2011Path)
        cnALNC2011.Open()

        ' Crops are loaded only when a batch file is set; otherwise the list is disabled and OK
        ' cannot become enabled.
        If txtBatchPath.Text <> "" Then
            Dim strSQL As String = "SELECT CPNM, CROPNAME FROM tblCROP ORDER BY CROPNAME;"
            cmdALNC = New OleDbCommand(strSQL, cnALNC2011)
            adpALNC = New OleDbDataAdapter(cmdALNC)
            tbCrop = New DataTable
            adpALNC.Fill(tbCrop)

            'Populate list box of crop types
            lstCrops.Enabled = True
            lstCrops.Items.Clear()
            Dim i As Integer
            For i = 0 To (tbCrop.Rows.Count - 1)
                ' Only CROPNAME (column 1) is shown; cmdOK_Click finds the code again by name, not
                ' by list position.
                lstCrops.Items.Add(tbCrop.Rows(i).Item(1))
            Next
            lstCrops.Enabled = True
        Else
            lstCrops.Enabled = False
        End If

    End Sub

    Private Sub lstCrops_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCrops.SelectedValueChanged

        ' With no selection, SelectedItem is Nothing and Len returns 0, which disables OK.
        If Len(lstCrops.SelectedItem) > 0 Then
            strCrop = lstCrops.SelectedItem
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If

    End Sub

End Class
End Namespace
