Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports System.Math

Namespace Almanac
''' <summary>
''' Two-step batch. Load Batch Runs fills tblALMANAC_RUN_Batch, tblCROP_Batch and tblMGT_OPS_Batch
''' from a CSV, using the selected run as a template. Run Model then runs each loaded row and keeps
''' its output in a timestamped folder.
''' </summary>
Public Class frmBatchFile
    Public dsAlmanacDb As New dsAlmanacDb
    Dim daRun As dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
    Dim daRunDef As dsAlmanacDbTableAdapters.tblALMANAC_RUN_DefTableAdapter

    Dim bsRun As BindingSource

    Private Declare Function RefreshScreen Lib "user32" Alias "InvalidateRect" (ByVal hwnd As Long, ByVal lpRect As Long, ByVal bErase As Long) As Long

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        Dim FileTimeStamp As String = ""
        Dim strALNCRunFiles(1000) As String
        Dim intFile As Integer
        Dim i As Integer
        Dim daRunBatch As OleDbDataAdapter
        Dim cmdRunBatch As OleDbCommand

        Dim dtRunBatches As DataTable

        Dim strRunID As String
        Dim strSoilID As String
        Dim strCrop As String

        Try
            Application.DoEvents()

            ' The INNER JOIN keeps only batch rows whose Soil_ID has a tblSOIL_COMP row, and a
            ' batch row is run once per matching soil row.
            cmdRunBatch = New OleDbCommand("SELECT tblALMANAC_RUN_Batch.*, tblSOIL_COMP.MUNAME, tblSoil_COMP.MUSYM, tblSOIL_COMP.COMPNAME FROM tblALMANAC_RUN_Batch INNER JOIN tblSOIL_COMP on tblALMANAC_RUN_Batch.Soil_ID = tblSOIL_COMP.SOIL_ID", cnALNCDatabase)
            daRunBatch = New OleDbDataAdapter(cmdRunBatch)
            dtRunBatches = New DataTable
            daRunBatch.Fill(dtRunBatches)

            'Reset soil lookup table
            strCrop = "99999"

            'Specify the run directory
            strALNCRunPath = txtOutFolder.Text

            'Timestamp first, then specify the directory
            FileTimeStamp = DateTime.Now.ToFileTime()
            ' ToFileTime counts 100-nanosecond intervals, so each batch gets its own output
            ' folder. It is the only entry filled in strALNCRunFiles.
            My.Computer.FileSystem.CreateDirectory(strALNCRunPath & "\BatchRun_" & FileTimeStamp)
            strALNCRunFiles(intFile) = strALNCRunPath & "\BatchRun_" & FileTimeStamp
            intFile = intFile + 1

            stripLabel1.Text = "Executing Batch Run ..."
            strip1.Refresh()
            For i = 0 To dtRunBatches.Rows.Count - 1
                'Display value 
                stripLabel1.Text = "Executing Batch Run: " & i + 1
                strip1.Refresh()
                Me.Refresh()

                'This is to do the auto updating of the DATA parameters
                Cursor.Current = Cursors.WaitCursor

                strRunID = dtRunBatches.Rows(i)("RUN_ID")
                strSoilID = dtRunBatches.Rows(i)("Soil_ID")
                UpdateFiles("tblALMANAC_RUN_Batch", dtRunBatches.Rows(i)("WPM1MO_Table"), dtRunBatches.Rows(i)("WINDMO_Table"), CInt(strRunID), strSoilID)

                'Create crop file
                PrintFileCrop_Batch(FileDir(strALNC2011Path), "tblCROP_Def", "tblCROP_Batch", "cropALNC.dat", "CNUM", " WHERE RUN_ID = " & dtRunBatches.Rows(i)("RUN_ID"))

                'Change directory to the almanac 2011 appliation folder
                Dim sSourcePath As String = FileDir(strALNC2011Path)

                'Copy the crop file to each outdirecctory
                My.Computer.FileSystem.CopyFile(sSourcePath & "\cropALNC.dat", strALNCRunPath & "\cropALNC.dat", True)

                ' The crop file for this row has been copied into the run folder, overwriting the
                ' previous row's file, before the model starts.
                RunALMANAC()

                'Extractign key files from it
                'File used for parsing is the ALNC.run 
                'Keep output files!!!!!
                My.Computer.FileSystem.CopyFile(strALNCRunPath & "\ALNC_Run.out", strALNCRunPath & "\BatchRun_" & FileTimeStamp & "\" & strRunID & "_" & strSoilID & "_ALNC_Run.out")
                ' These copies pass no overwrite flag and throw when the target exists. A repeated
                ' RUN_ID and Soil_ID pair therefore ends the whole batch with the failure message.
                My.Computer.FileSystem.CopyFile(strALNCRunPath & "\ALNC_Run.dat", strALNCRunPath & "\BatchRun_" & FileTimeStamp & "\" & strRunID & "_" & strSoilID & "_ALNC_Run.dat")
            Next

            ' The skip box is only converted here, after every run has finished. A non-integer
            ' value sends the batch to the failure message.
            ParseFiles(strALNCRunFiles, dtRunBatches, "tblALMANAC_RUN_Batch", CInt(txtSkip.Text), True)

            'Need to set back to current project directory
            ChDir(strALNCProjPath)

            stripLabel1.Text = "Batch runs completed."
            strip1.Refresh()
            Me.Refresh()

            MsgBox("Batch runs successful!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
        Catch ex As Exception
            ' An exception on any row stops the remaining rows and skips ParseFiles.
            MsgBox("Batch runs NOT successful!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")

        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub

    Private Sub cmdBatchPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBatchPath.Click
        OpenFileDialog1.Filter = "csv file (*.csv)|" & "*.csv"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtBatchPath.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub frmBatchFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        daRun = New dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
        daRun.Connection = cnALNCDatabase

        bsRun = New BindingSource(dsAlmanacDb, "tblALMANAC_RUN")
        ' Only runs of the current project are listed, and the selected one supplies the RUN_ID
        ' used as the load template.
        daRun.FillByPROJ_ID(dsAlmanacDb.tblALMANAC_RUN, intProjID)

        lstRUN_NAME.DataSource = bsRun
        lstRUN_NAME.DisplayMember = "RUN_NAME"
        lstRUN_NAME.DataBindings.Add("Text", bsRun, "RUN_NAME")
        txtRUN_ID.DataBindings.Add("Text", bsRun, "RUN_ID")

        txtBatchPath.Text = strBatchPath

    End Sub

    Private Sub cmdOutputFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOutputFolder.Click

        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        FolderBrowserDialog1.SelectedPath = strALNCAppPath + "\ALMANAC_Projects"


        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtOutFolder.Text = FolderBrowserDialog1.SelectedPath
        End If

        ' Load Batch Runs stays disabled until an output folder is set. Cancelling the dialog
        ' keeps the previous folder.
        If Not txtOutFolder.Text = "" Then
            cmdLoadBatchRuns.Enabled = True
        Else
            cmdLoadBatchRuns.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Finds the nearest station in the monthly weather table and, separately, in the wind table.
    ''' It writes both IDs plus the weather station's ELEV, TP5 and TP6 to the batch row. xWs is a
    ''' positive longitude and yWs the latitude.
    ''' </summary>
    Private Sub CalcClosestMonthly(ByVal xWs As Double, ByVal yWs As Double, ByVal strWPMDB As String, ByVal strWNDDB As String, ByVal intRunID As Integer)
        Dim val As Double
        Dim cmdYRS As OleDbCommand
        Dim drYRS As OleDbDataReader
        Dim cmdUpdate As OleDbCommand

        cmdYRS = New OleDbCommand
        cmdUpdate = New OleDbCommand
        cmdUpdate.Connection = cnALNCDatabase

        ' Both searches start at 9999, so any station closer than 9999 degrees qualifies. With an
        ' empty table, WPM_ID, WND_ID, ELEV, TP5 and TP6 are written as 0.
        Dim minVal As Double = 9999

        ' SqlTableName throws on an empty or bracketed name. The exception reaches the load loop's
        ' handler, which logs the line and drops the run.
        cmdYRS.CommandText = "SELECT * FROM " + SqlTableName(strWPMDB) + ";"

        cmdYRS.Connection = cnALNCDatabase
        Dim dtCurrentWPM As Double
        Dim dtClosestWPM As Integer
        Dim itemp As Integer
        Dim dLat As Double
        Dim dLong As Double

        'New vars
        Dim dElev As Double
        Dim dTp5 As Double
        Dim dTp6 As Double
        Dim strStation As String

        'Run WPM routine
        drYRS = cmdYRS.ExecuteReader()

        While drYRS.Read()
            ' Station longitudes are compared as absolute values, which is why the caller passes
            ' the site longitude negated. An XLON of -97.5 arrives here as 97.5.
            dLong = Abs(drYRS("LON"))
            dLat = Abs(drYRS("LAT"))
            itemp = drYRS("WPM_ID")

            ' Distance is plain Euclidean in degrees. A site at (97.5, 31.0) and a station at
            ' (98.0, 31.3) give Sqrt(0.25 + 0.09), about 0.583.
            dtCurrentWPM = Math.Sqrt((xWs - dLong) ^ 2 + (yWs - dLat) ^ 2)

            ' With <= a later row at the same distance replaces an earlier one. ELEV, station and
            ' TP5/TP6 are read only from the current closest row, so they stay in step with
            ' WPM_ID.
            If dtCurrentWPM <= minVal Then
                minVal = dtCurrentWPM
                dtClosestWPM = itemp

                dElev = drYRS("ELEV")
                strStation = drYRS("STATION") & "," & drYRS("STATE")
                ' A non-positive TP5 or TP6 on the closest station is replaced by a fixed default
                ' rather than written through.
                If drYRS("TP5") > 0 Then
                    dTp5 = drYRS("TP5")
                Else
                    dTp5 = 67.6
                End If

                If drYRS("TP6") > 0 Then
                    dTp6 = drYRS("TP6")
                Else
                    dTp6 = 122.4
                End If
            End If
        End While
        drYRS.Close()

        val = 9999
        ' The wind table is searched on its own, so WND_ID may belong to a different station than
        ' WPM_ID.
        cmdYRS.CommandText = "SELECT * FROM " + SqlTableName(strWNDDB) + ";"
        Dim dtCurrentWND As Double
        Dim dtClosestWND As Integer
        drYRS = cmdYRS.ExecuteReader()

        While drYRS.Read()
            dLong = Abs(drYRS("LON"))
            dLat = Abs(drYRS("LAT"))
            itemp = drYRS("WND_ID")

            dtCurrentWND = Math.Sqrt((xWs - dLong) ^ 2 + (yWs - dLat) ^ 2)

            If dtCurrentWND <= val Then
                val = dtCurrentWND
                dtClosestWND = itemp
            End If
        End While
        drYRS.Close()

        cmdUpdate.CommandText = "UPDATE tblALMANAC_RUN_Batch" & _
                                " SET WPM_ID = " & dtClosestWPM & _
                                ", WND_ID = " & dtClosestWND & _
                                ", ELEV = " & dElev.ToString(CultureInfo.InvariantCulture) & _
                                ", TP5 = " & dTp5.ToString(CultureInfo.InvariantCulture) & _
                                ", TP6 = " & dTp6.ToString(CultureInfo.InvariantCulture) & _
                                " WHERE PROJ_ID = " & intProjID & _
                                " AND RUN_ID = " & intRunID & ";"
        cmdUpdate.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Finds the soil map unit under the site in the SSURGO shapefile under strPath\spatial, loads
    ''' its tabular data, and stores its MUKEY as the run's SOIL_ID. Errors are appended to
    ''' strErrorLine instead of being thrown.
    ''' </summary>
    Public Sub LoadSSURGO(ByVal intRunID As Integer, ByVal xSta As Double, ByVal ySta As Double, ByVal strPath As String)
        Dim cmdSoillst As OleDbCommand
        Dim strSQLCom As String = ""
        Dim cmdUpdate As OleDbCommand
        Dim strFile As String
        Dim dvMapunit As DataView
        Dim extent As MapWinGIS.Extents
        extent = New MapWinGIS.Extents
        Dim pnt As MapWinGIS.Point
        pnt = New MapWinGIS.Point
        Dim shp As MapWinGIS.Shapefile = Nothing
        Dim shpField As Object = Nothing
        Dim i As Integer

        cmdUpdate = New OleDbCommand

        'Set ssurgo paths
        strSsurgoShapePath = strPath & "\spatial"
        strSsurgoTabularPath = strPath & "\tabular"

        Try
            'Find the county abbrev and load the ssurgo project data
            Dim bFound As Boolean = False
            Dim sCounty As String = ""
            Dim fileEntries() As String = Directory.GetFiles(strSsurgoShapePath, "soilmu_a*")
            If fileEntries.Length = 0 Then
                'shapefile does not exist
                strErrorLine = strErrorLine & ": " & "A properly names SSURGO shapefile, beginning with 'soilmu_a' does not exist in the specified spatial folder."
                Exit Sub
            End If

            For Each fileName As String In fileEntries
                'look for shapefile
                If Strings.Right(fileName, 4) = ".shp" Then
                    sCounty = fileName
                    bFound = True
                    Exit For
                End If
            Next
            If Not bFound Then
                'shapefile does not exist
                strErrorLine = strErrorLine & ": " & "A properly names SSURGO shapefile, beginning with 'soilmu_a' does not exist in the specified spatial folder."
                Exit Sub
            End If

            'Load the soil shapefile
            shp = New MapWinGIS.Shapefile
            shp.Open(sCounty, Nothing)

            'Load the given coordinates that the user selected
            pnt.x = xSta
            pnt.y = ySta

            'Get a square grid around the selected coords to look within for MapUnits
            extent = New MapWinGIS.Extents
            ' The box spans 0.0001 either side of the point in the shapefile's units; x = -97.5
            ' gives -97.5001 to -97.4999. The longitude arrives here with its sign, unlike in
            ' CalcClosestMonthly.
            extent.SetBounds(pnt.x + 0.0001, pnt.y + 0.0001, 0, pnt.x - 0.0001, pnt.y - 0.0001, 0)

            If shp.SelectShapes(extent, 0.0, MapWinGIS.SelectMode.INTERSECTION, shpField) Then
                ' When several shapes intersect, the last one selected wins. Columns 2 and 3 are
                ' read as MUSYM and MUKEY by position, so the shapefile's field order must match.
                For i = 0 To shpField.GetUpperBound(0)
                    'Set global variables with current SSURGO export read in
                    strMUSYM = shp.CellValue(2, shpField(i))
                    strMUKey = shp.CellValue(3, shpField(i))
                Next i
            Else
                ' Failures here are appended to strErrorLine and the method returns normally. The
                ' caller treats any text there as a failed run and rolls it back.
                strErrorLine = strErrorLine & ": " & "Error on run " & cntLoadRecs & " of batch run file. Error thrown was: " & "The given cooridnates are outside the bounds of the specified county."
                Exit Sub
            End If


            'Simply copy the comp file to a component.txt file and load the soil data from SSURGO
            strFile = ""
            strSQLCom = ""

            'Query for the soil info for the selected coords
            If File.Exists(strSsurgoTabularPath & "\schema.ini") Then
                ' schema.ini is replaced on every call so the Jet text driver takes column names
                ' and types from the application's copy. With HDR=No the .txt files have no header
                ' row, so those names come only from schema.ini.
                File.Delete(strSsurgoTabularPath & "\schema.ini")
            End If
            File.Copy(strALNCAppPath + "\Databases\schema.ini", strSsurgoTabularPath & "\schema.ini")
            My.Computer.FileSystem.CopyFile(strSsurgoTabularPath & "\comp.txt", strSsurgoTabularPath & "\component.txt", True)

            'Open connection to Tabular files
            cnSsurgo = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strSsurgoTabularPath & ";Extended Properties='text;HDR=No;FMT=Delimited(|)'")
            cnSsurgo.Open()
            cmdSoillst = New OleDbCommand("Select * from mapunit.txt ORDER BY musym;", cnSsurgo)
            Dim da As New OleDbDataAdapter(cmdSoillst)
            tbMapunit = New DataTable
            da.Fill(tbMapunit)

            'Load the mukey values to use in the setting of the component name
            dvMapunit = New DataView(tbMapunit)
            ' If the mukey matches no mapunit row, strMUNAME keeps its previous value.
            dvMapunit.RowFilter = "mukey = '" & strMUKey & "'"
            If dvMapunit.Count > 0 Then
                strMUNAME = dvMapunit(0)("muname")
            End If

            'This inserts data into soil_comp table using mukey and SSURGO data.
            InsertSoilRecords(False)

            'Update the current picked soil ID!
            strSQLCom = "UPDATE tblALMANAC_RUN_Batch" & _
                        " SET SOIL_ID = '" & strMUKey & "'" & _
                        " WHERE PROJ_ID = " & intProjID & _
                        " AND RUN_ID = " & intRunID & ";"
            ' The slope update and the run query both join on this SOIL_ID. A run whose SOIL_ID
            ' has no tblSOIL_COMP row is left out of both.
            cmdUpdate = New OleDbCommand(strSQLCom, cnALNCDatabase)
            cmdUpdate.ExecuteNonQuery()

            Exit Sub
        Catch ex As Exception
            strErrorLine = strErrorLine & ": " & "Error on run " & cntLoadRecs & " of batch run file. Error thrown was: " & ex.Message
        Finally
            If shp IsNot Nothing Then shp.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Reads the header row, then one scenario per line. A failed line is logged and removed, and
    ''' the other lines still load.
    ''' </summary>
    Private Sub cmdLoadBatchRuns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadBatchRuns.Click
        'New variables
        Dim fparser As FileIO.TextFieldParser = Nothing
        Dim fields() As String
        Dim field As String
        Dim isDone As Boolean
        Dim colNames As Hashtable
        Dim cmdRUNPlaceHolder As OleDbCommand
        Dim dataRows As Hashtable
        Dim errBool As Boolean = False
        Dim da As OleDbDataAdapter
        Dim tempRecord As String
        Dim i As Integer

        'Set up a log file to put everything that doesn't parse into
        Dim logFile As String = FileDir(strBatchPath) & "\BatchLoadLog.txt"
        ' Output mode truncates any log left by an earlier load. The log sits beside strBatchPath,
        ' which need not be the CSV chosen in txtBatchPath. File number 1 stays open until
        ' FileClose after the loop, or until the Finally at the end when the load fails.
        FileOpen(1, logFile, OpenMode.Output)
        Try

        'First delete everything from the batch run table
        cmdRUNPlaceHolder = New OleDbCommand("DELETE * FROM tblALMANAC_RUN_Batch;", cnALNCDatabase)
        ' Each load replaces the whole batch: the three batch tables are emptied before any record
        ' is read.
        cmdRUNPlaceHolder.ExecuteNonQuery()


        'Need to build the cropbatch and the opbatch tables with the original imported values
        'Then when we update those vars in the gui we also update it in the batch table.
        'This all allows us to not have to have the same crop name and management name or type in the batch file.

        cmdRUNPlaceHolder = New OleDbCommand("SELECT * FROM tblALMANAC_RUN WHERE Run_ID = " & txtRUN_ID.Text & ";", cnALNCDatabase)
        da = New OleDbDataAdapter(cmdRUNPlaceHolder)
        Dim dtRunTable As New DataTable
        ' The run selected in the list is the template for every record.
        da.Fill(dtRunTable)

        'First delete everything from the crop batch
        cmdRUNPlaceHolder = New OleDbCommand("DELETE * FROM tblCROP_Batch;", cnALNCDatabase)
        cmdRUNPlaceHolder.ExecuteNonQuery()

        'Now delete everything from the management ops batch
        cmdRUNPlaceHolder = New OleDbCommand("DELETE * FROM tblMGT_OPS_Batch;", cnALNCDatabase)
        cmdRUNPlaceHolder.ExecuteNonQuery()

        'Create the parser object
        fparser = My.Computer.FileSystem.OpenTextFieldParser(txtBatchPath.Text)

        'Set fparser to look for comma delimitation
        fparser.TextFieldType = FileIO.FieldType.Delimited
        fparser.Delimiters = New String() {","}

        colNames = New Hashtable
        isDone = False
        Dim counter As Integer = 0

        'List is not done yet
        'Grab the headers first''
        fields = fparser.ReadFields
        'Add to hash
        For Each field In fields
            ' Header position maps to name, and data fields are keyed by these names. A duplicate
            ' header, or a line with more fields than headers, throws while dataRows is built and
            ' is reported through the outer handler.
            colNames.Add(counter, field)
            counter = counter + 1
        Next


        'Grab each record after the header
        stripLabel1.Text = "Loading Batch Run ..."
        strip1.Refresh()
        'cntRecord will store the current record of interest
        Dim cntRecord As Integer = -1
        While Not fparser.EndOfData
            Try
                'Need to initialize all vars used to avoid DB locks

                strErrorLine = ""
                ' strErrorLine has just been cleared and must stay empty until a step fails,
                ' because the rollback below keys on it. cntLoadRecs counts data lines and is the
                ' number quoted in the log.
                cntLoadRecs += 1

                Try
                    'Grab each record after the header
                    fields = fparser.ReadFields
                    counter = 0
                    isDone = True

                    'Make a hashtable for adding to db
                    dataRows = New Hashtable
                    For Each field In fields
                        dataRows.Add(colNames(counter), field)
                        counter += 1
                    Next
                Catch excp As FileIO.MalformedLineException
                    ' A malformed line sets isDone False, which skips every insert for it. Nothing
                    ' is written to the log for it.
                    MsgBox("Run " & excp.Message & "is not valid and will be skipped.")
                    isDone = False
                End Try


                'Next we must update the Crop Values by replacing the imported crop name with the proper values
                'First read in the contents of the crop name text from the .crp file
                cmdRUNPlaceHolder = New OleDbCommand("SELECT * FROM tblCROP WHERE CNUM = " & SqlNumber(dataRows("CRP")) & ";", cnALNCDatabase)
                Dim dtCrop As DataTable
                da = New OleDbDataAdapter(cmdRUNPlaceHolder)
                dtCrop = New DataTable
                da.Fill(dtCrop)

                'Want to read in the op type by joining from the man number present in op batch to 
                cmdRUNPlaceHolder = New OleDbCommand("SELECT * FROM tblMGT_OPS WHERE MGT_ID = " & SqlNumber(dataRows("MGT_ID")) & " ORDER BY MGTOP_ID;", cnALNCDatabase)
                da = New OleDbDataAdapter(cmdRUNPlaceHolder)
                Dim dtMgnt As DataTable
                dtMgnt = New DataTable
                da.Fill(dtMgnt)

                If isDone Then
                    'All will load either as text strings or as double char values

                    '*************************BUILD THE RUN BATCH SQL STRING**********************
                    'Use da run to get the field names instead of dt run batch becuaes batch run chanegs from table to table and fields may be diff
                    Dim strInsertRun1 As String
                    Dim strInsertRun2 As String
                    Dim tempType As String
                    Dim dtemp As Double

                    'First the first half
                    strInsertRun1 = "INSERT INTO tblALMANAC_RUN_Batch ( PROJ_ID, RUN_ID, RUN_NAME, TITLE2, TITLE3, NBYR, IYR, IBM, IDM, NIPD, IPD, NGN, IGN, IGSD, ET, DA, CN2, CHL, CHS, CHN, SN, APM, YLT, ELEV, SNO, RCN, RTN, SL, S, PEC, EQ, TP5, TP6, TP24, BTA, EXPK, WPM_ID, FL, FW, ANG, STD, SWV, CF, ACW, WND_ID, SOIL_ID, MGT_ID, PRNT_ID, WTH, CO2, GZLM, WPM1MO_Table, WINDMO_Table, XLON ) "
                    'Now the second half
                    strInsertRun2 = "VALUES ("

                    'Now have to read in all of the variables except the wpm, wdn, ops, etc. Since they are text not doubles
                    For i = 0 To dtRunTable.Columns.Count - 1
                        ' Values are written by position in tblALMANAC_RUN column order against
                        ' the fixed list above. That table must therefore hold exactly the 51
                        ' columns listed before WPM1MO_Table, in that order. WPM1MO_Table,
                        ' WINDMO_Table and XLON are appended separately below.
                        tempType = dtRunTable.Columns(i).DataType.Name
                        ' CSV headers are matched to column names as case-sensitive Hashtable
                        ' keys. A column missing from the CSV keeps the template run's value from
                        ' Rows(0).
                        If dataRows.ContainsKey(dtRunTable.Columns(i).ColumnName) Then
                            If dtRunTable.Columns(i).DataType.Name = "String" Then
                                'Must add quotes around it for the inserta
                                If i = 0 Then
                                    strInsertRun2 = strInsertRun2 & "'" & SqlText(dataRows(dtRunTable.Columns(i).ColumnName)) & "'"
                                Else
                                    strInsertRun2 = strInsertRun2 & ", '" & SqlText(dataRows(dtRunTable.Columns(i).ColumnName)) & "'"
                                End If
                            Else
                                'If the val is blank then make it -99
                                If Len(dataRows(dtRunTable.Columns(i).ColumnName)) = 0 Then
                                    dtemp = -99
                                Else
                                    ' Non-numeric text in a numeric column fails this conversion.
                                    ' The handler then logs the line and the run is removed.
                                    dtemp = dataRows(dtRunTable.Columns(i).ColumnName)
                                End If

                                ' The i = 0 test only drops the leading comma for the first value.
                                If i = 0 Then
                                    'This is RUN_ID which is an auto num
                                    strInsertRun2 = strInsertRun2 & dtemp.ToString(CultureInfo.InvariantCulture)
                                Else

                                    strInsertRun2 = strInsertRun2 & ", " & dtemp.ToString(CultureInfo.InvariantCulture)
                                End If
                            End If
                        Else
                            'Since this value was not present in the text file we need to preserve the value in the table!

                            'If its a string then use quotes
                            If dtRunTable.Columns(i).DataType.Name = "String" Then
                                'Must add quotes around it for the inserta
                                If i = 0 Then
                                    strInsertRun2 = strInsertRun2 & "'" & SqlText(dtRunTable.Rows(0).Item(i)) & "'"
                                Else
                                    strInsertRun2 = strInsertRun2 & ", '" & SqlText(dtRunTable.Rows(0).Item(i)) & "'"
                                End If

                            Else
                                'If the val is blank then make it -99
                                'Here we may have issues as the val may be null and cannot be converted to a double
                                'so first use IsDBNull to check if its null or not
                                If IsDBNull(dtRunTable.Rows(0).Item(i)) Then
                                    dtemp = -99
                                Else
                                    dtemp = dtRunTable.Rows(0).Item(i)
                                End If


                                If i = 0 Then
                                    'This is RUN_ID which is an auto num
                                    strInsertRun2 = strInsertRun2 & dtemp.ToString(CultureInfo.InvariantCulture)
                                Else

                                    strInsertRun2 = strInsertRun2 & ", " & dtemp.ToString(CultureInfo.InvariantCulture)
                                End If
                            End If

                        End If
                    Next

                    'Add in the lookup tables
                    strInsertRun2 = strInsertRun2 & ", '" & SqlText(dataRows("WPM1MO_DB")) & "', '" & SqlText(dataRows("WINDMO_DB")) & "'"

                    'Add in the XLON
                    strInsertRun2 = strInsertRun2 & ", " & SqlNumber(dataRows("XLON"))

                    'Now concatenate the two strings and add the final parentheis
                    tempRecord = strInsertRun1 & strInsertRun2 & ");"

                    'Execute this record!
                    cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                    ' WPM1MO_DB and WINDMO_DB are stored as text and later used as table names,
                    ' and XLON must be numeric.
                    cmdRUNPlaceHolder.ExecuteNonQuery()

                    'Do crop here!
                    'Crop will be passed with only a CROP value UNLESS the user chooses to export Crop to csv file
                    '*************************BUILD THE CROP BATCH SQL STRING**********************
                    'Same appraoch as above...

                    'First the first half
                    strInsertRun1 = "INSERT INTO tblCROP_Batch " & _
                    " ( RUN_ID, CNUM, CPNM, WA, HI, TB, TG, DMLA, DLAI, DLAP1, DLAP2, RLAD, RBMD, ALT, PPL1, CAF, SDW, HMX, RDMX, PPL2, CVM," & _
                    " CNY, CPY, WSYF, PST, COSD, PRY, WCY, BN1, BN2, BN3, BP1, BP2, BP3, BW1, BW2, BW3, IDC, FRST1, FRST2, CLAIYR, VPTH," & _
                    " VPD2, SM42, GSI, WAC2, EXTINC, DORMNT, DMPHT, CHTYR, RTPRT1, RTPRT2, CN2A, CN2B, CN2C, CN2D, CROPNAME, OPS_NAME )"

                    'Now the second half
                    strInsertRun2 = "VALUES (" & SqlNumber(dataRows("RUN_ID"))

                    'Now have to read in all of the variables from crop ops that are text  
                    For i = 0 To dtCrop.Columns.IndexOf("OPS_NAME") 'tblCROP's columns up to OPS_NAME are those listed; CN2A1 to CN2D1 have no place in tblCROP_Batch

                        tempType = dtCrop.Columns(i).DataType.Name
                        ' Same positional rule as for the run: tblCROP's columns must match the
                        ' list after RUN_ID, in order. A CRP with no tblCROP row fails at Rows(0)
                        ' as soon as a crop column is absent from the CSV.
                        If dataRows.ContainsKey(dtCrop.Columns(i).ColumnName) Then
                            If dtCrop.Columns(i).DataType.Name = "String" Then
                                'Must add quotes around it for the inserta
                                strInsertRun2 = strInsertRun2 & ", '" & SqlText(dataRows(dtCrop.Columns(i).ColumnName)) & "'"
                            Else
                                'If the val is blank then make it -99
                                If Len(dataRows(dtCrop.Columns(i).ColumnName)) = 0 Then
                                    dtemp = -99
                                Else
                                    dtemp = dataRows(dtCrop.Columns(i).ColumnName)
                                End If

                                strInsertRun2 = strInsertRun2 & ", " & dtemp.ToString(CultureInfo.InvariantCulture)
                            End If
                        Else
                            'If its a string then use quotes
                            If dtCrop.Columns(i).DataType.Name = "String" Then
                                'Must add quotes around it for the insert

                                strInsertRun2 = strInsertRun2 & ", '" & SqlText(dtCrop.Rows(0).Item(i)) & "'"

                            Else
                                'If the val is blank then make it -99
                                'Again have to check if the val is dbnull
                                If IsDBNull(dtCrop.Rows(0).Item(i)) Then
                                    dtemp = -99
                                Else
                                    dtemp = dtCrop.Rows(0).Item(i)
                                End If

                                strInsertRun2 = strInsertRun2 & ", " & dtemp.ToString(CultureInfo.InvariantCulture)
                            End If
                        End If
                    Next

                    'Now concatenate the two strings and add the final parentheis
                    tempRecord = strInsertRun1 & strInsertRun2 & ");"

                    'Execute this record!
                    cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                    cmdRUNPlaceHolder.ExecuteNonQuery()

                    'First the first half
                    strInsertRun1 = "INSERT INTO tblMGT_OPS_Batch ( RUN_ID, MGTOP_ID, MGT_ID, MGT_TYPE, [YEAR], MON, [DAY], VIRR, FN, FP, FDP, FNO, FPO, WFO, COD, CRP, MAT, PHU, CND, PLANTPO )"
                    'Now the second half
                    strInsertRun2 = " SELECT " & SqlNumber(dataRows("RUN_ID")) & " as expr1, tblMGT_OPS.MGTOP_ID, tblMGT_OPS.MGT_ID, tblMGT_OPS.MGT_TYPE, tblMGT_OPS.YEAR, tblMGT_OPS.MON, tblMGT_OPS.DAY, tblMGT_OPS.VIRR, " & _
                    " tblMGT_OPS.FN, tblMGT_OPS.FP, tblMGT_OPS.FDP, tblMGT_OPS.FNO, tblMGT_OPS.FPO, tblMGT_OPS.WFO, tblMGT_OPS.COD, tblMGT_OPS.CRP, " & _
                    " tblMGT_OPS.MAT, tblMGT_OPS.PHU, tblMGT_OPS.CND, tblMGT_OPS.PLANTPO" & _
                    " FROM tblMGT_OPS WHERE MGT_ID = " & SqlNumber(dataRows("MGT_ID")) & ";"

                    'Now concatenate the two strings
                    tempRecord = strInsertRun1 & strInsertRun2

                    'Execute this record!
                    cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                    ' Copies every tblMGT_OPS row of the CSV's MGT_ID under this RUN_ID.
                    cmdRUNPlaceHolder.ExecuteNonQuery()

                    'Now Update the relevant mgt tables with all of the other values
                    'Have to handle cases for string or not
                    'Also only use fields present in the text file

                    tempRecord = "UPDATE tblMGT_OPS_Batch SET "
                    ' dtMgnt only supplies column names and types. Each matching CSV value is
                    ' applied to every operation row of the run, not to a single operation.
                    Dim tempUpdates As String = ""
                    For i = 0 To dtMgnt.Columns.Count - 1

                        tempType = dtMgnt.Columns(i).DataType.Name
                        If dataRows.ContainsKey(dtMgnt.Columns(i).ColumnName) Then
                            If dtMgnt.Columns(i).DataType.Name = "String" Then
                                If tempUpdates = "" Then
                                    tempUpdates = tempUpdates & dtMgnt.Columns(i).ColumnName & " = " & "'" & SqlText(dataRows(dtMgnt.Columns(i).ColumnName)) & "'"
                                Else
                                    tempUpdates = tempUpdates & ", " & dtMgnt.Columns(i).ColumnName & " = '" & SqlText(dataRows(dtMgnt.Columns(i).ColumnName)) & "'"
                                End If
                            Else
                                If tempUpdates = "" Then
                                    tempUpdates = tempUpdates & dtMgnt.Columns(i).ColumnName & " = " & SqlNumber(dataRows(dtMgnt.Columns(i).ColumnName))
                                Else
                                    tempUpdates = tempUpdates & ", " & dtMgnt.Columns(i).ColumnName & " = " & SqlNumber(dataRows(dtMgnt.Columns(i).ColumnName))
                                End If
                            End If
                        End If

                    Next
                    tempRecord = tempRecord & tempUpdates & " WHERE RUN_ID = " & SqlNumber(dataRows("RUN_ID")) & ";"

                    'Execute this record!
                    cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                    cmdRUNPlaceHolder.ExecuteNonQuery()

                    'Update the wpm, wnd, elev, lets do that here...
                    'Find the closest monthly values and the associated weather stations!
                    'Also will have to add in the wpm num, wnd num, smerate and slplng
                    CalcClosestMonthly(-1 * dataRows("XLON"), dataRows("YLT"), dataRows("WPM1MO_DB"), dataRows("WINDMO_DB"), dataRows("RUN_ID"))

                    'Now we have just to add the proper soil number to the data and then we are done!!!!
                    'Here we will also add ssurgo functionality
                    LoadSSURGO(dataRows("RUN_ID"), dataRows("XLON"), dataRows("YLT"), dataRows("SSURGO_Path"))

                    'Must update the batch table to set the slope, slope run, slope length
                    'S 	 	SL  	 
                    'Here we update s and sl in the batch run table based on the value of slope_r in the soil table
                    tempRecord = "UPDATE tblALMANAC_RUN_Batch INNER JOIN tblSOIL_COMP ON tblALMANAC_RUN_Batch.SOIL_ID = tblSOIL_COMP.SOIL_ID" & _
                    " SET tblALMANAC_RUN_Batch.S = ([SLOPE_R] / 100), SL = iif([S] < .02, 122, iif([S] >= .02 AND [S] < 0.05, 91, iif([S] >= 0.05 AND [S] " & _
                    "< 0.12, 61, iif([S] >= 0.12 AND [S] < 0.16, 24, iif([S] >= 0.16 AND [S] < 0.2, 18, iif([S] >= 0.2 AND [S] < 0.58, 15, 9))))));"
                    ' This must run after LoadSSURGO has set SOIL_ID. The join reaches every batch
                    ' row with a matching soil, not only this run, so earlier runs are recomputed
                    ' each time. S is SLOPE_R percent as a fraction (8 gives 0.08). SL comes from
                    ' bands of [S]: below 0.02 gives 122, 0.05 to 0.12 gives 61, and 0.58 and
                    ' above gives 9.
                    cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                    cmdRUNPlaceHolder.ExecuteNonQuery()


                End If

                cntRecord += 1

            Catch ex As Exception
                strErrorLine = strErrorLine & ": " & "Error on run " & cntLoadRecs & " of batch run file. Error thrown was: " & ex.Message
            End Try

            'If exception exists then need to write out to the log file and remove run from batch run data...
            If Not strErrorLine = "" Then
                PrintLine(1, strErrorLine)
                errBool = True
            End If


            'If we have a problem then lets clear everything from each run file by run id, so just skip this run
            If Not strErrorLine = "" Then
                ' Any text in strErrorLine removes this run from all three batch tables. That
                ' includes messages LoadSSURGO appends without throwing, so a run is kept only
                ' when every step left strErrorLine empty.
                Try
                tempRecord = "DELETE * FROM tblALMANAC_RUN_Batch WHERE RUN_ID = " & SqlNumber(dataRows("RUN_ID")) & ";"
                cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                cmdRUNPlaceHolder.ExecuteNonQuery()

                tempRecord = "DELETE * FROM tblCROP_Batch WHERE RUN_ID = " & SqlNumber(dataRows("RUN_ID")) & ";"
                cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                cmdRUNPlaceHolder.ExecuteNonQuery()

                tempRecord = "DELETE * FROM tblMGT_OPS_Batch WHERE RUN_ID = " & SqlNumber(dataRows("RUN_ID")) & ";"
                cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
                cmdRUNPlaceHolder.ExecuteNonQuery()
                Catch exRollback As Exception
                    PrintLine(1, "Error on run " & cntLoadRecs & " of batch run file. Error thrown was: " & exRollback.Message)
                End Try
            End If

            stripLabel1.Text = "Loading Batch Run ... " & cntLoadRecs
            strip1.Refresh()

            'Close db connection between runs or make another db connnection for batch files....
            cnALNCDatabase.Close()
            cnALNCDatabase.Open()
        End While
        stripLabel1.Text = "Batch Runs Loaded"
        strip1.Refresh()


        FileClose(1)

        'Now must set the crop num to be equal to 1 table wide or the weird scenario naming happens...

        tempRecord = "UPDATE tblCROP_Batch SET CNUM = 1"
        cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
        cmdRUNPlaceHolder.ExecuteNonQuery()

        tempRecord = "UPDATE tblMGT_OPS_Batch SET CRP = 1"
        cmdRUNPlaceHolder = New OleDbCommand(tempRecord, cnALNCDatabase)
        cmdRUNPlaceHolder.ExecuteNonQuery()

        If errBool Then
            MsgBox("Done! Some errors were encountered during batch file loading ... please review log file: " & logFile)

        Else
            MsgBox("Done!")

        End If

        ' Run Model becomes available only after a load finishes, even one with logged errors.
        cmdRun.Enabled = True
        Finally
            FileClose(1)
            If fparser IsNot Nothing Then fparser.Close()
        End Try
    End Sub

    'Quotes a text value for use inside a single-quoted SQL literal
    Private Function SqlText(ByVal value As Object) As String
        ' Doubles each single quote, so O'Neil becomes O''Neil. Nothing and DBNull both become an
        ' empty string.
        Return Replace(Convert.ToString(value), "'", "''")
    End Function

    'Wraps a table name in brackets so it is read as a single identifier
    Private Function SqlTableName(ByVal value As Object) As String
        Dim name As String = Convert.ToString(value)
        ' A bracket inside the name would end the bracketed identifier early, so such names are
        ' rejected. WPM1MO becomes [WPM1MO].
        If name.Length = 0 OrElse name.IndexOfAny(New Char() {"["c, "]"c}) >= 0 Then
            Throw New ArgumentException("Invalid table name: " & name)
        End If
        Return "[" & name & "]"
    End Function

    'Only lets a numeric value through into the SQL text
    Private Function SqlNumber(ByVal value As Object) As String
        ' The text is returned unchanged, so the SQL receives exactly the form IsNumeric accepted.
        ' Nothing fails the check.
        If Not IsNumeric(value) Then
            Throw New ArgumentException("Invalid numeric value: " & Convert.ToString(value))
        End If
        Return Convert.ToString(value)
    End Function
End Class
End Namespace
