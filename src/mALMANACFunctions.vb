Imports System.Data.OleDb
Imports System.IO

Namespace Almanac
''' <summary>
''' Functions shared by the forms: input checks, project database set-up, soils, the model's input
''' files, running the model and reading its output.
''' </summary>
Module mALMANACFunctions
'*************************************************************************************************
'* Almanac: Description
'*
'*  This module holds the functions the forms share
'*
'*************************************************************************************************
    'Station tables picked in frmAccessTable for an Access import, one per kind ("wpm", "wnd")
    Public strAccessWpmTable As String = ""
    Public strAccessWndTable As String = ""

    'Names of the model's input files written by UpdateFiles into the run folder
    Public Const strRunFile As String = "runALNC.dat"
    Public Const strSoilFile As String = "soilALNC.dat"
    Public Const strWpmFile As String = "wpm1moALNC.dat"
    Public Const strWndFile As String = "windmoALNC.dat"
    Public Const strMgtFile As String = "mgtALNC.dat"
    Public Const strCropFile As String = "cropALNC.dat"
    Public Const strTillFile As String = "tillALNC.dat"
    'The crop model program, built next to the application
    Public Const strModelExe As String = "AlncModel.exe"

#Region "Input checks"
    ''' <summary>
    ''' Leave check of a parameter box: the key is the box name without "txt". An empty entry, a
    ''' non-numeric entry or one outside [htMin(key), htMax(key)] is refused and the stored value
    ''' objPrev put back.
    ''' </summary>
    Public Sub InputValidation_Database(ByVal theTextBox As TextBox, ByVal htMax As Hashtable, ByVal htMin As Hashtable, ByVal objPrev As Object)
        Dim strPrev As String = Convert.ToString(objPrev)
        On Error GoTo L0

        Dim strParam As String = theTextBox.Name.Substring(3)
        Dim dblMax As Double
        Dim dblMin As Double
        dblMax = htMax(strParam)
        dblMin = htMin(strParam)

        If theTextBox.Text = "" Then
            MsgBox("You must enter a value for this parameter.", MsgBoxStyle.Information, "ALMANAC")
            theTextBox.Text = strPrev
            Exit Sub
        End If
        If Not IsNumeric(theTextBox.Text) Then
            MsgBox(strParam & " must be a number.", MsgBoxStyle.Exclamation, "ALMANAC")
            theTextBox.Text = strPrev
            Exit Sub
        End If
        If CDbl(theTextBox.Text) < dblMin Or CDbl(theTextBox.Text) > dblMax Then
            MsgBox(strParam & " should be >= " & htMin(strParam) & " and <= " & htMax(strParam), MsgBoxStyle.Exclamation, "ALMANAC")
            theTextBox.Text = strPrev
            Exit Sub
        End If

        Exit Sub
L0:
        MsgBox("Error In mALMANACFunctions.InputValidation_Database()" & vbCrLf & Err.Description, MsgBoxStyle.Information, "Error In Input Validation")
        theTextBox.Text = strPrev
    End Sub
#End Region

#Region "Paths and menus"
    'Folder of a path, without the trailing separator
    Public Function FileDir(ByVal strPath As String) As String
        Dim intPos As Integer = Math.Max(InStrRev(strPath, "\"), InStrRev(strPath, "/"))
        If intPos = 0 Then Return ""
        Return Left(strPath, intPos - 1)
    End Function

    'File name of a path; bNoExtension drops the extension
    Public Function FileName(ByVal strPath As String, ByVal bNoExtension As Boolean) As String
        Dim strName As String = Mid(strPath, Math.Max(InStrRev(strPath, "\"), InStrRev(strPath, "/")) + 1)
        If bNoExtension AndAlso InStrRev(strName, ".") > 0 Then
            strName = Left(strName, InStrRev(strName, ".") - 1)
        End If
        Return strName
    End Function

    'Switches frmMain's project menus on or off, in the order they stand in the menu
    Public Sub EnableMenus(ByVal bEditDatabase As Boolean, ByVal bFieldSoil As Boolean, ByVal bWeather As Boolean, _
                           ByVal bInputs As Boolean, ByVal bRunModel As Boolean, ByVal bOutput As Boolean, _
                           ByVal bBatchRuns As Boolean, ByVal bBatchFile As Boolean)
        frmMain.EditALMANACDatabaseToolStripMenuItem.Enabled = bEditDatabase
        frmMain.DefineFieldSoilToolStripMenuItem.Enabled = bFieldSoil
        frmMain.DefineWeatherStationsToolStripMenuItem.Enabled = bWeather
        frmMain.EditALMANACInputsToolStripMenuItem.Enabled = bInputs
        frmMain.RunALMANACModelToolStripMenuItem.Enabled = bRunModel
        frmMain.ALMANACOutputToolStripMenuItem.Enabled = bOutput
        frmMain.BatchALMANACRunsToolStripMenuItem.Enabled = bBatchRuns
        frmMain.BatchRunsFromFileToolStripMenuItem.Enabled = bBatchFile
    End Sub

    'Index of the first shape whose field intField holds strValue, -1 when none does
    Public Function FindShapeIndByVal(ByVal sf As MapWinGIS.Shapefile, ByVal strValue As String, ByVal intField As Integer) As Integer
        Dim i As Integer
        For i = 0 To sf.NumShapes - 1
            If CStr(sf.CellValue(intField, i)) = strValue Then
                Return i
            End If
        Next i
        Return -1
    End Function
#End Region

#Region "Project database"
    ''' <summary>
    ''' Links strSourceTable of strSourceMdb into the database of cn as strLinkName. A link of that
    ''' name is replaced, so it always points at the current source.
    ''' </summary>
    Public Sub CreateLinkedAccessTable(ByVal cn As ADODB.Connection, ByVal strSourceMdb As String, ByVal strSourceTable As String, ByVal strLinkName As String)
        Dim cat As New ADOX.Catalog
        Dim tbl As ADOX.Table

        cat.ActiveConnection = cn
        Try
            cat.Tables.Delete(strLinkName)
        Catch ex As Exception
            'no link of that name yet
        End Try

        tbl = New ADOX.Table
        tbl.Name = strLinkName
        tbl.Properties("Jet OLEDB:Link Datasource").Value = strSourceMdb
        tbl.Properties("Jet OLEDB:Remote Table Name").Value = strSourceTable
        tbl.Properties("Jet OLEDB:Create Link").Value = True
        cat.Tables.Append(tbl)
    End Sub

    'True when strMdbPath holds a table named strTable
    Public Function AccessTableExists(ByVal strMdbPath As String, ByVal strTable As String) As Boolean
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strMdbPath)
        Dim dtTables As DataTable
        cn.Open()
        Try
            dtTables = cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
        Finally
            cn.Close()
        End Try
        For Each dr As DataRow In dtTables.Rows
            If String.Compare(CStr(dr("TABLE_NAME")), strTable, True) = 0 Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Adds the project's run strRunName to strRunTable: RUN_NAME, TITLE2 and TITLE3 carry the name,
    ''' every other column that strDefTable describes takes its Default.
    ''' </summary>
    Public Sub InsertALMANACRun(ByVal strDefTable As String, ByVal strRunTable As String, ByVal intProjectID As Integer, ByVal strRunName As String)
        Dim adp As OleDbDataAdapter
        Dim dtDef As New DataTable
        Dim dtRun As New DataTable
        Dim cmd As OleDbCommand
        Dim strFields As String
        Dim strValues As String
        Dim intRunID As Integer = 1
        Dim objMax As Object

        adp = New OleDbDataAdapter(New OleDbCommand("SELECT * FROM " & strDefTable & ";", cnALNCDatabase))
        adp.Fill(dtDef)
        adp = New OleDbDataAdapter(New OleDbCommand("SELECT * FROM " & strRunTable & " WHERE RUN_ID < 0;", cnALNCDatabase))
        adp.Fill(dtRun)

        objMax = New OleDbCommand("SELECT MAX(RUN_ID) FROM " & strRunTable & ";", cnALNCDatabase).ExecuteScalar()
        If Not IsDBNull(objMax) AndAlso Not objMax Is Nothing Then
            intRunID = CInt(objMax) + 1
        End If

        cmd = New OleDbCommand
        cmd.Connection = cnALNCDatabase
        strFields = "(PROJ_ID, RUN_ID, RUN_NAME, TITLE2, TITLE3"
        strValues = "VALUES (?, ?, ?, ?, ?"
        cmd.Parameters.AddWithValue("@PROJ_ID", intProjectID)
        cmd.Parameters.AddWithValue("@RUN_ID", intRunID)
        cmd.Parameters.AddWithValue("@RUN_NAME", strRunName)
        cmd.Parameters.AddWithValue("@TITLE2", strRunName)
        cmd.Parameters.AddWithValue("@TITLE3", strRunName)

        For Each drDef As DataRow In dtDef.Rows
            Dim strField As String = CStr(drDef("Parameter"))
            Select Case UCase(strField)
                Case "PROJ_ID", "RUN_ID", "RUN_NAME", "TITLE2", "TITLE3"
                    Continue For
            End Select
            If Not dtRun.Columns.Contains(strField) OrElse IsDBNull(drDef("Default")) Then Continue For
            If CStr(drDef("Default")).Trim = "" Then Continue For

            strFields = strFields & ", [" & dtRun.Columns(strField).ColumnName & "]"
            strValues = strValues & ", ?"
            If dtRun.Columns(strField).DataType Is GetType(String) Then
                cmd.Parameters.AddWithValue("@" & strField, CStr(drDef("Default")))
            Else
                cmd.Parameters.AddWithValue("@" & strField, Val(drDef("Default")))
            End If
        Next

        cmd.CommandText = "INSERT INTO " & strRunTable & " " & strFields & ") " & strValues & ");"
        cmd.ExecuteNonQuery()
    End Sub
#End Region

#Region "Soils"
    ''' <summary>
    ''' Adds the SSURGO map unit strMUKey to tblSOIL_COMP and its horizons to tblSOIL_LAYER (laid out
    ''' by tblSOIL_COMP_Def and tblSOIL_LAYER_Def) unless that SOIL_ID is there already. bShowErrors
    ''' False (batch loading) puts an error into strErrorLine instead of raising it.
    ''' </summary>
    Public Sub InsertSoilRecords(ByVal bShowErrors As Boolean)
        Try
            Dim strSQL As String
            Dim strFields As String
            Dim strValues As String
            Dim cmdALNC As OleDbCommand
            Dim adpALNC As OleDbDataAdapter
            Dim cmdSSURGO As OleDbCommand
            Dim tbSoilAtts As New DataTable
            Dim tbSOIL_COMP_Def As New DataTable
            Dim tbSOIL_LAYER_Def As New DataTable
            Dim tbSOIL_COMP_ID As New DataTable

            strSQL = "SELECT m.mukey, c.cokey, c.compname, c.comppct_r, c.slope_r, c.slopelenusle_r, c.albedodry_r AS SALB, c.hydgrp AS HSG, ch.desgnvert AS Layer, ([hzdepb_r]-[hzdept_r])/100 AS Z, ch.dbthirdbar_r AS BD, [ch.wfifteenbar_r]/100 AS U, [ch.wthirdbar_r]/100 AS FC, ch.sandtotal_r AS SAN, ch.silttotal_r AS SIL, ch.ph1to1h2o_r AS pH, ch.sumbases_r as SMB, [om_r]/1.7 AS CBN, ch.caco3_r AS CAC, ch.cec7_r AS CEC, [fraggt10_r]+[frag3to10_r] AS ROK, ch.dbovendry_r AS BDD, ([ksat_r]/1000)*3600 AS SC FROM (mapunit.txt m INNER JOIN component.txt c ON m.mukey = c.mukey) INNER JOIN chorizon.txt ch ON c.cokey = ch.cokey WHERE ((m.mukey = ?) AND (ch.hzname <> 'R')) ORDER BY comppct_r DESC, compname ASC, desgnvert ASC;"
            cmdSSURGO = New OleDbCommand(strSQL, cnSSURGO)
            cmdSSURGO.Parameters.AddWithValue("@mukey", If(strMUKey, ""))
            adpALNC = New OleDbDataAdapter(cmdSSURGO)
            adpALNC.Fill(tbSoilAtts)

            'ALMANAC soil definitions to be populated from SSURGO
            adpALNC = New OleDbDataAdapter(New OleDbCommand("SELECT * from tblSOIL_COMP_Def;", cnALNCDatabase))
            adpALNC.Fill(tbSOIL_COMP_Def)
            adpALNC = New OleDbDataAdapter(New OleDbCommand("SELECT * from tblSOIL_LAYER_Def;", cnALNCDatabase))
            adpALNC.Fill(tbSOIL_LAYER_Def)
            adpALNC = New OleDbDataAdapter(New OleDbCommand("SELECT SOIL_ID from tblSOIL_COMP;", cnALNCDatabase))
            adpALNC.Fill(tbSOIL_COMP_ID)

            If tbSOIL_COMP_ID.Select("SOIL_ID = '" & Replace(strMUKey, "'", "''") & "'").Length > 0 Then
                Exit Sub
            End If

            Dim lstValues As New List(Of Object)
            Dim i As Integer
            Dim j As Integer

            'Since no soil is defined, add SOIL_COMP record
            strFields = "(SOIL_ID, MUNAME, MUSYM"
            strValues = "VALUES (?, ?, ?"
            AddSoilDefFields(tbSOIL_COMP_Def, tbSoilAtts.Rows(0), strFields, strValues, lstValues, True)
            cmdALNC = New OleDbCommand("INSERT INTO tblSOIL_COMP " & strFields & ") " & strValues & ");", cnALNCDatabase)
            cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
            cmdALNC.Parameters.AddWithValue("@MUNAME", If(strMUNAME, ""))
            cmdALNC.Parameters.AddWithValue("@MUSYM", If(strMUSYM, ""))
            For j = 0 To lstValues.Count - 1
                cmdALNC.Parameters.AddWithValue("@VAL" & j, lstValues(j))
            Next j
            cmdALNC.ExecuteNonQuery()

            'Add SOIL_LAYER records based on horizon data of the main component
            Dim nLayer As Integer = 0
            Dim nLayerLast As Integer = 0
            For i = 0 To tbSoilAtts.Rows.Count - 1
                nLayer = tbSoilAtts.Rows(i).Item("Layer")
                If nLayer <= nLayerLast Then
                    Exit For
                End If

                strFields = "(SOIL_ID"
                strValues = "VALUES (?"
                lstValues.Clear()
                AddSoilDefFields(tbSOIL_LAYER_Def, tbSoilAtts.Rows(i), strFields, strValues, lstValues, False)
                cmdALNC = New OleDbCommand("INSERT INTO tblSOIL_LAYER " & strFields & ") " & strValues & ");", cnALNCDatabase)
                cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
                For j = 0 To lstValues.Count - 1
                    cmdALNC.Parameters.AddWithValue("@VAL" & j, lstValues(j))
                Next j
                cmdALNC.ExecuteNonQuery()

                nLayerLast = nLayer
            Next i

            cmdALNC = New OleDbCommand("UPDATE tblSOIL_COMP SET NLAYER = ? WHERE SOIL_ID = ?", cnALNCDatabase)
            cmdALNC.Parameters.AddWithValue("@NLAYER", nLayerLast)
            cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
            cmdALNC.ExecuteNonQuery()
        Catch ex As Exception
            If bShowErrors Then
                Throw
            End If
            strErrorLine = strErrorLine & ": " & "Error on run " & cntLoadRecs & " of batch run file. Soil " & strMUKey & " not added: " & ex.Message
        End Try
    End Sub

    'DefaultSource 1 takes the Default of the definition, 2 the SSURGO value (Default when empty)
    Private Sub AddSoilDefFields(ByVal tbDef As DataTable, ByVal drSoil As DataRow, ByRef strFields As String, ByRef strValues As String, ByVal lstValues As List(Of Object), ByVal bTextAsString As Boolean)
        Dim strField As String
        For Each drDef As DataRow In tbDef.Rows
            strField = drDef("Parameter")
            If drDef("DefaultSource") = 1 Then
                strFields = strFields & ", " & strField
                strValues = strValues & ", ?"
                lstValues.Add(DefaultValue(drDef("Default")))
            ElseIf drDef("DefaultSource") = 2 Then
                strFields = strFields & ", " & strField
                strValues = strValues & ", ?"
                If IsDBNull(drSoil(strField)) Then
                    lstValues.Add(DefaultValue(drDef("Default")))
                Else
                    If bTextAsString AndAlso Strings.Left(drDef("DataType"), 4) = "Text" Then
                        lstValues.Add(CStr(drSoil(strField)))
                    Else
                        lstValues.Add(drSoil(strField))
                    End If
                End If
            End If
        Next
    End Sub

    'The value of a definition table's Default, written there as a SQL literal ('B', 0.13)
    Private Function DefaultValue(ByVal strDefault As String) As Object
        If strDefault.StartsWith("'") Then Return DefaultText(strDefault)
        Return Val(strDefault)
    End Function
#End Region

#Region "Weather station imports"
    'Station table of a dBase file strDir\strFile
    Public Function ImportWeatherStationsFromDbase2(ByVal cnRef As OleDbConnection, ByVal strDir As String, ByVal strFile As String, ByVal strDestMdb As String, ByVal strDestTable As String) As Boolean
        Return ImportWeatherStations(cnRef, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDir & ";Extended Properties=dBASE IV", _
                                     FileName(strFile, True), strDestMdb, strDestTable)
    End Function

    'Station table of a comma delimited text file strDir\strFile with a header line
    Public Function ImportWeatherStationsFromText2(ByVal cnRef As OleDbConnection, ByVal strDir As String, ByVal strFile As String, ByVal strDestMdb As String, ByVal strDestTable As String) As Boolean
        Return ImportWeatherStations(cnRef, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDir & ";Extended Properties='text;HDR=Yes;FMT=Delimited'", _
                                     strFile, strDestMdb, strDestTable)
    End Function

    'Station table picked in frmAccessTable from the Access database strDir\strFile
    Public Function ImportWeatherStationsFromAccess2(ByVal cnRef As OleDbConnection, ByVal strDir As String, ByVal strFile As String, ByVal strDestMdb As String, ByVal strDestTable As String) As Boolean
        Dim strTable As String = IIf(strDestTable = "tblUserWnd", strAccessWndTable, strAccessWpmTable)
        If strTable = "" Then
            MsgBox("No station table was chosen in " & strFile & ".", MsgBoxStyle.Information, "ALMANAC")
            Return False
        End If
        Return ImportWeatherStations(cnRef, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDir & "\" & strFile, _
                                     strTable, strDestMdb, strDestTable)
    End Function

    ''' <summary>
    ''' Copies the station table strSourceTable into strDestMdb as strDestTable, with the columns of
    ''' the reference station table of cnRef (tblWINDMO for wind, tblWPM1MO for weather). A column
    ''' the source lacks stays empty.
    ''' </summary>
    Private Function ImportWeatherStations(ByVal cnRef As OleDbConnection, ByVal strSourceConnection As String, ByVal strSourceTable As String, ByVal strDestMdb As String, ByVal strDestTable As String) As Boolean
        Dim cnSource As OleDbConnection = Nothing
        Dim cnDest As OleDbConnection = Nothing
        Try
            Dim dtRef As New DataTable
            Dim dtSource As New DataTable
            Dim strRefTable As String = IIf(strDestTable = "tblUserWnd", "tblWINDMO", "tblWPM1MO")
            Dim adp As OleDbDataAdapter
            Dim cmd As OleDbCommand
            Dim strCreate As String = ""
            Dim strFields As String = ""
            Dim strValues As String = ""

            adp = New OleDbDataAdapter(New OleDbCommand("SELECT * FROM " & strRefTable & " WHERE 1 = 0;", cnRef))
            adp.Fill(dtRef)

            cnSource = New OleDbConnection(strSourceConnection)
            cnSource.Open()
            adp = New OleDbDataAdapter(New OleDbCommand("SELECT * FROM [" & strSourceTable & "];", cnSource))
            adp.Fill(dtSource)
            cnSource.Close()

            For Each col As DataColumn In dtRef.Columns
                Dim strType As String
                Select Case col.DataType.Name
                    Case "String" : strType = "Text(255)"
                    Case "Int16", "Int32", "Int64", "Byte" : strType = "Long"
                    Case "DateTime" : strType = "DateTime"
                    Case Else : strType = "Double"
                End Select
                strCreate = strCreate & IIf(strCreate = "", "", ", ") & "[" & col.ColumnName & "] " & strType
                strFields = strFields & IIf(strFields = "", "", ", ") & "[" & col.ColumnName & "]"
                strValues = strValues & IIf(strValues = "", "", ", ") & "?"
            Next

            cnDest = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDestMdb)
            cnDest.Open()
            If AccessTableExists(strDestMdb, strDestTable) Then
                cmd = New OleDbCommand("DROP TABLE " & strDestTable & ";", cnDest)
                cmd.ExecuteNonQuery()
            End If
            cmd = New OleDbCommand("CREATE TABLE " & strDestTable & " (" & strCreate & ");", cnDest)
            cmd.ExecuteNonQuery()

            For Each drSource As DataRow In dtSource.Rows
                cmd = New OleDbCommand("INSERT INTO " & strDestTable & " (" & strFields & ") VALUES (" & strValues & ");", cnDest)
                For Each col As DataColumn In dtRef.Columns
                    If dtSource.Columns.Contains(col.ColumnName) Then
                        cmd.Parameters.AddWithValue("@" & col.ColumnName, drSource(col.ColumnName))
                    Else
                        cmd.Parameters.AddWithValue("@" & col.ColumnName, DBNull.Value)
                    End If
                Next
                cmd.ExecuteNonQuery()
            Next
            cnDest.Close()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
            If Not cnSource Is Nothing Then cnSource.Close()
            If Not cnDest Is Nothing Then cnDest.Close()
            Return False
        End Try
    End Function
#End Region

#Region "Model input files"
    ''' <summary>
    ''' Writes the model's input files for run intRunID with soil strSoilID into strALNCRunPath:
    ''' run parameters, soil, monthly weather and wind of the run's stations, management schedule
    ''' and operations, the operations of tblTILL, crops. Each file is laid out by its definition
    ''' table (see WriteDefRecords). Repeated records (soil layers, operations, crops) follow the
    ''' file's header lines. Batch runs (strRunTable ending in "_Batch") take their operations from
    ''' tblMGT_OPS_Batch.
    ''' </summary>
    Public Sub UpdateFiles(ByVal strRunTable As String, ByVal strWPMTable As String, ByVal strWNDTable As String, ByVal intRunID As Integer, ByVal strSoilID As String)
        Dim dtRun As DataTable
        Dim drRun As DataRow
        Dim dtRunDef As DataTable
        Dim dtSch As DataTable
        Dim dtOps As DataTable
        Dim strOpsTable As String
        Dim lstLines As List(Of String)
        Dim intLines As Integer

        My.Computer.FileSystem.CreateDirectory(strALNCRunPath)

        dtRun = FillTable("SELECT * FROM " & strRunTable & " WHERE RUN_ID = ?;", cnALNCDatabase, intRunID)
        drRun = dtRun.Rows(0)
        dtRunDef = FillDefTable("tblALMANAC_RUN_Def")

        If UCase(strRunTable).EndsWith("_BATCH") Then
            strOpsTable = "tblMGT_OPS_Batch"
            dtOps = FillTable("SELECT * FROM tblMGT_OPS_Batch WHERE RUN_ID = ? ORDER BY [YEAR], MON, [DAY], MGTOP_ID;", cnALNCDatabase, intRunID)
        Else
            strOpsTable = "tblMGT_OPS"
            dtOps = FillTable("SELECT * FROM tblMGT_OPS WHERE MGT_ID = ? ORDER BY [YEAR], MON, [DAY], MGTOP_ID;", cnALNCDatabase, CInt(drRun("MGT_ID")))
        End If
        dtSch = FillTable("SELECT * FROM tblMGT_SCH WHERE MGT_ID = ?;", cnALNCDatabase, CInt(drRun("MGT_ID")))

        'run parameters
        lstLines = New List(Of String)
        WriteDefRecords(lstLines, RunDefRows(dtRunDef, strRunTable), New DataRow() {drRun}, 0)
        WriteLines(strALNCRunPath & "\" & strRunFile, lstLines)

        'soil: the component, then one record per layer
        Dim dtComp As DataTable = FillTable("SELECT * FROM tblSOIL_COMP WHERE SOIL_ID = ?;", cnALNCDatabase, strSoilID)
        Dim dtLayer As DataTable = FillTable("SELECT * FROM tblSOIL_LAYER WHERE SOIL_ID = ? ORDER BY LAYER;", cnALNCDatabase, strSoilID)
        If dtComp.Rows.Count = 0 Then
            Throw New Exception("Soil " & strSoilID & " is not in tblSOIL_COMP.")
        End If
        lstLines = New List(Of String)
        intLines = WriteDefRecords(lstLines, FillDefTable("tblSOIL_COMP_Def"), New DataRow() {dtComp.Rows(0)}, 0)
        WriteDefRecords(lstLines, FillDefTable("tblSOIL_LAYER_Def"), dtLayer.Select(), intLines)
        WriteLines(strALNCRunPath & "\" & strSoilFile, lstLines)

        'monthly weather and wind of the run's stations
        lstLines = New List(Of String)
        WriteDefRecords(lstLines, FillDefTable("tblWPM1MO_Def"), _
            FillTable("SELECT * FROM [" & strWPMTable & "] WHERE WPM_ID = ?;", cnALNCDatabase, CInt(drRun("WPM_ID"))).Select(), 0)
        WriteLines(strALNCRunPath & "\" & strWpmFile, lstLines)

        lstLines = New List(Of String)
        WriteDefRecords(lstLines, FillDefTable("tblWINDMO_Def"), _
            FillTable("SELECT * FROM [" & strWNDTable & "] WHERE WND_ID = ?;", cnALNCDatabase, CInt(drRun("WND_ID"))).Select(), 0)
        WriteLines(strALNCRunPath & "\" & strWndFile, lstLines)

        'management: the schedule, then one record per operation
        lstLines = New List(Of String)
        intLines = WriteDefRecords(lstLines, RunDefRows(dtRunDef, "tblMGT_SCH"), dtSch.Select(), 0)
        WriteDefRecords(lstLines, RunDefRows(dtRunDef, strOpsTable), dtOps.Select(), intLines)
        WriteLines(strALNCRunPath & "\" & strMgtFile, lstLines)

        'operations (tillage, planting, harvest ...) of the reference database
        lstLines = New List(Of String)
        WriteDefRecords(lstLines, FillDefTable("tblTILL_Def"), FillTable("SELECT * FROM tblTILL ORDER BY TNUM;", cnALNC2011).Select(), 0)
        WriteLines(strALNCRunPath & "\" & strTillFile, lstLines)

        'crops (a batch run writes its own crop file after this)
        PrintFileCrop_Batch(strALNCRunPath, "tblCROP_Def", "tblCROP", strCropFile, "CNUM", "")
    End Sub

    ''' <summary>
    ''' Writes strDir\strFile from the rows of strDataTable (strWhere, e.g. " WHERE RUN_ID = 3",
    ''' ordered by strKey), laid out by strDefTable.
    ''' </summary>
    Public Sub PrintFileCrop_Batch(ByVal strDir As String, ByVal strDefTable As String, ByVal strDataTable As String, ByVal strFile As String, ByVal strKey As String, ByVal strWhere As String)
        Dim lstLines As New List(Of String)
        Dim dtData As DataTable = FillTable("SELECT * FROM " & strDataTable & strWhere & " ORDER BY " & strKey & ";", cnALNCDatabase)
        WriteDefRecords(lstLines, FillDefTable(strDefTable), dtData.Select(), 0)
        WriteLines(strDir & "\" & strFile, lstLines)
    End Sub

    ''' <summary>
    ''' The rows of tblALMANAC_RUN_Def whose JoinTable names strTable (a batch table answers to the
    ''' name without "_Batch").
    ''' </summary>
    Private Function RunDefRows(ByVal dtDef As DataTable, ByVal strTable As String) As DataTable
        Dim dtRows As DataTable = dtDef.Clone()
        For Each drDef As DataRow In dtDef.Rows
            If Replace(UCase(Trim(Convert.ToString(drDef("JoinTable")))), "_BATCH", "") = Replace(UCase(strTable), "_BATCH", "") Then
                dtRows.ImportRow(drDef)
            End If
        Next
        Return dtRows
    End Function

    ''' <summary>
    ''' Places the values of each data row into lstLines by the definition rows, record k starting
    ''' after intStartLine + k * (highest Line) lines. Line 0 is not written; a NULL Dec marks text
    ''' (left-justified), numbers are right-justified with Dec decimals. A monthly parameter P
    ''' (columns P_01 to P_12) fills twelve equal fields from ColMin to ColMax. Returns the number
    ''' of lines the records take.
    ''' </summary>
    Private Function WriteDefRecords(ByVal lstLines As List(Of String), ByVal dtDef As DataTable, ByVal drData() As DataRow, ByVal intStartLine As Integer) As Integer
        Dim intBlock As Integer = 0
        Dim k As Integer
        Dim m As Integer

        For Each drDef As DataRow In dtDef.Rows
            If Not IsDBNull(drDef("Line")) AndAlso Not IsDBNull(drDef("ColMin")) AndAlso Not IsDBNull(drDef("ColMax")) Then
                intBlock = Math.Max(intBlock, CInt(drDef("Line")))
            End If
        Next

        For k = 0 To drData.Length - 1
            Dim colData As DataColumnCollection = drData(k).Table.Columns
            For Each drDef As DataRow In dtDef.Rows
                If IsDBNull(drDef("Line")) OrElse IsDBNull(drDef("ColMin")) OrElse IsDBNull(drDef("ColMax")) Then Continue For
                If CInt(drDef("Line")) < 1 OrElse CInt(drDef("ColMin")) < 1 Then Continue For
                Dim strParam As String = CStr(drDef("Parameter"))
                Dim intLine As Integer = intStartLine + k * intBlock + CInt(drDef("Line"))
                Dim intColMin As Integer = CInt(drDef("ColMin"))
                Dim intColMax As Integer = CInt(drDef("ColMax"))
                Dim bText As Boolean = IsDBNull(drDef("Dec"))
                Dim strDec As String = IIf(bText, "", Trim(Convert.ToString(drDef("Dec"))))

                If colData.Contains(strParam) Then
                    PutField(lstLines, intLine, intColMin, intColMax, _
                             FormatField(DefValue(drData(k)(strParam), drDef), intColMax - intColMin + 1, bText, strDec))
                ElseIf colData.Contains(strParam & "_01") Then
                    Dim intWidth As Integer = (intColMax - intColMin + 1) \ 12
                    For m = 1 To 12
                        PutField(lstLines, intLine, intColMin + (m - 1) * intWidth, intColMin + m * intWidth - 1, _
                                 FormatField(DefValue(drData(k)(strParam & "_" & Format(m, "00")), drDef), intWidth, bText, strDec))
                    Next m
                End If
            Next
        Next
        Return drData.Length * intBlock
    End Function

    'The value, or the Default of its definition when it is empty
    Private Function DefValue(ByVal objValue As Object, ByVal drDef As DataRow) As Object
        If Not IsDBNull(objValue) Then Return objValue
        Return DefaultText(Convert.ToString(drDef("Default")))
    End Function

    'The text of a Default written as a SQL literal: 'O''Neil' gives O'Neil, an unquoted one stays as it is
    Private Function DefaultText(ByVal strDefault As String) As String
        If strDefault.Length >= 2 AndAlso strDefault.StartsWith("'") AndAlso strDefault.EndsWith("'") Then
            Return strDefault.Substring(1, strDefault.Length - 2).Replace("''", "'")
        End If
        Return strDefault
    End Function

    'A text left-justified, a number right-justified with Dec decimals (fewer when it would fill the field)
    Private Function FormatField(ByVal objValue As Object, ByVal intWidth As Integer, ByVal bText As Boolean, ByVal strDec As String) As String
        Dim strOut As String = Convert.ToString(objValue)
        If bText Then
            Return Left(strOut.PadRight(intWidth), intWidth)
        End If
        If TypeOf objValue Is Boolean Then
            strOut = IIf(objValue, "1", "0")
        ElseIf IsNumeric(objValue) Then
            Dim intDec As Integer = IIf(IsNumeric(strDec), Val(strDec), 0)
            Dim dblValue As Double = CDbl(objValue)
            strOut = dblValue.ToString("F" & intDec, Globalization.CultureInfo.InvariantCulture)
            Do While strOut.Length >= intWidth AndAlso intDec > 0
                intDec -= 1
                strOut = dblValue.ToString("F" & intDec, Globalization.CultureInfo.InvariantCulture)
            Loop
        End If
        Return Right(strOut.PadLeft(intWidth), intWidth)
    End Function

    Private Sub PutField(ByVal lstLines As List(Of String), ByVal intLine As Integer, ByVal intColMin As Integer, ByVal intColMax As Integer, ByVal strField As String)
        Do While lstLines.Count < intLine
            lstLines.Add("")
        Loop
        Dim strLine As String = lstLines(intLine - 1).PadRight(intColMax)
        lstLines(intLine - 1) = strLine.Substring(0, intColMin - 1) & strField & strLine.Substring(intColMax)
    End Sub

    Private Sub WriteLines(ByVal strPath As String, ByVal lstLines As List(Of String))
        Dim sb As New System.Text.StringBuilder
        For Each strLine As String In lstLines
            sb.Append(strLine.TrimEnd()).Append(vbCrLf)
        Next
        My.Computer.FileSystem.WriteAllText(strPath, sb.ToString(), False, System.Text.Encoding.ASCII)
    End Sub

    'The rows of strSQL, its ? taking objValues in order
    Private Function FillTable(ByVal strSQL As String, ByVal cn As OleDbConnection, ByVal ParamArray objValues() As Object) As DataTable
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand(strSQL, cn)
        For i As Integer = 0 To objValues.Length - 1
            cmd.Parameters.AddWithValue("@P" & i, objValues(i))
        Next
        Dim adp As New OleDbDataAdapter(cmd)
        adp.Fill(dt)
        Return dt
    End Function

    'A definition table of the project database, else of the ALMANAC reference database
    Private Function FillDefTable(ByVal strDefTable As String) As DataTable
        If AccessTableExists(cnALNCDatabase.DataSource, strDefTable) Then
            Return FillTable("SELECT * FROM " & strDefTable & ";", cnALNCDatabase)
        End If
        Return FillTable("SELECT * FROM " & strDefTable & ";", cnALNC2011)
    End Function
#End Region

#Region "Model run and output"
    ''' <summary>
    ''' Runs the crop model in strALNCRunPath and waits for it; ALNC_Run.out and ALNC_Run.dat are
    ''' there on return. The current folder is left at the run folder.
    ''' </summary>
    Public Sub RunALMANAC()
        Dim psi As New ProcessStartInfo
        Dim strExe As String = Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), strModelExe)
        Dim strRunDir As String = strALNCRunPath

        If Path.DirectorySeparatorChar <> "\"c Then
            strRunDir = strRunDir.Replace("\"c, Path.DirectorySeparatorChar)
        End If
        ChDir(strRunDir)

        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            psi.FileName = "mono"
            psi.Arguments = """" & strExe & """"
        Else
            psi.FileName = strExe
        End If
        psi.WorkingDirectory = strRunDir
        psi.UseShellExecute = False
        psi.CreateNoWindow = True
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True

        Using p As Process = Process.Start(psi)
            Dim strOut As String = p.StandardOutput.ReadToEnd()
            Dim strErr As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then
                Throw New Exception("The ALMANAC model stopped in " & strALNCRunPath & ": " & Trim(strErr & " " & strOut))
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Reads the yearly results of an ALNC_Run.out file: the column names of its header line and
    ''' one row per harvest (YEAR, CROP, then numbers).
    ''' </summary>
    Public Function ReadAlncOutput(ByVal strFile As String) As DataTable
        Dim dt As New DataTable
        Dim strNames() As String = Nothing

        For Each strLine As String In File.ReadAllLines(strFile)
            Dim strItems() As String = strLine.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If strItems.Length = 0 Then Continue For
            If strNames Is Nothing Then
                If strItems(0) = "YEAR" Then
                    strNames = strItems
                    For i As Integer = 0 To strNames.Length - 1
                        dt.Columns.Add(strNames(i), IIf(strNames(i) = "CROP", GetType(String), GetType(Double)))
                    Next
                End If
            ElseIf strItems.Length = strNames.Length AndAlso IsNumeric(strItems(0)) Then
                Dim dr As DataRow = dt.NewRow()
                For i As Integer = 0 To strNames.Length - 1
                    If strNames(i) = "CROP" Then
                        dr(i) = strItems(i)
                    Else
                        dr(i) = Double.Parse(strItems(i), Globalization.CultureInfo.InvariantCulture)
                    End If
                Next
                dt.Rows.Add(dr)
            End If
        Next
        If strNames Is Nothing Then
            Throw New Exception(strFile & " holds no yearly results.")
        End If
        Return dt
    End Function

    'The values of a number column over these rows
    Public Function ColumnValues(ByVal drRows() As DataRow, ByVal strColumn As String) As Double()
        Return drRows.Select(Function(dr) CDbl(dr(strColumn))).ToArray()
    End Function

    'Rows of the years after the first intSkipYears years of the run
    Public Function KeptYears(ByVal dt As DataTable, ByVal intSkipYears As Integer) As DataRow()
        If dt.Rows.Count = 0 Then Return dt.Select()
        Dim dblFirst As Double = dt.Compute("MIN(YEAR)", "")
        Return dt.Select("YEAR >= " & (dblFirst + intSkipYears), "YEAR ASC")
    End Function

    ''' <summary>
    ''' Summarises the batch outputs: for each row of dt, the file &lt;RUN_ID&gt;_&lt;Soil_ID&gt;_ALNC_Run.out
    ''' of its folder, without the first intSkipYears years, gives one line of ALNC_Summary.csv in
    ''' that folder (the run's name from strRunTable, soil, number of years, then mean and standard
    ''' deviation of each result). bYearly also writes the kept years into ALNC_Yearly.csv.
    ''' </summary>
    Public Sub ParseFiles(ByVal strFolders() As String, ByVal dt As DataTable, ByVal strRunTable As String, ByVal intSkipYears As Integer, ByVal bYearly As Boolean)
        Dim sd As New claStdDev
        Dim dtRuns As DataTable = FillTable("SELECT RUN_ID, RUN_NAME FROM " & strRunTable & ";", cnALNCDatabase)

        For Each strFolder As String In strFolders
            If strFolder Is Nothing OrElse strFolder = "" Then Continue For
            Dim sbSummary As New System.Text.StringBuilder
            Dim sbYearly As New System.Text.StringBuilder
            Dim bHeader As Boolean = False

            For Each drBatch As DataRow In dt.Rows
                Dim strRunID As String = CStr(drBatch("RUN_ID"))
                Dim strSoilID As String = CStr(drBatch("Soil_ID"))
                Dim strOut As String = strFolder & "\" & strRunID & "_" & strSoilID & "_ALNC_Run.out"
                If Not File.Exists(strOut) Then Continue For

                Dim dtOut As DataTable = ReadAlncOutput(strOut)
                Dim drKept() As DataRow = KeptYears(dtOut, intSkipYears)
                Dim strRunName As String = ""
                Dim drRun() As DataRow = dtRuns.Select("RUN_ID = " & strRunID)
                If drRun.Length > 0 Then strRunName = CStr(drRun(0)("RUN_NAME"))

                If Not bHeader Then
                    sbSummary.Append("RUN_ID,RUN_NAME,SOIL_ID,MUNAME,YEARS")
                    sbYearly.Append("RUN_ID,RUN_NAME,SOIL_ID")
                    For Each col As DataColumn In dtOut.Columns
                        sbYearly.Append(",").Append(col.ColumnName)
                        If col.DataType Is GetType(Double) AndAlso col.ColumnName <> "YEAR" Then
                            sbSummary.Append(",").Append(col.ColumnName).Append("_MEAN,").Append(col.ColumnName).Append("_SD")
                        End If
                    Next
                    sbSummary.AppendLine()
                    sbYearly.AppendLine()
                    bHeader = True
                End If

                sbSummary.Append(strRunID).Append(",").Append(CsvText(strRunName)).Append(",").Append(CsvText(strSoilID)).Append(",")
                sbSummary.Append(CsvText(If(dt.Columns.Contains("MUNAME"), Convert.ToString(drBatch("MUNAME")), ""))).Append(",").Append(drKept.Length)
                For Each col As DataColumn In dtOut.Columns
                    If col.DataType Is GetType(Double) AndAlso col.ColumnName <> "YEAR" Then
                        Dim dblValues() As Double = ColumnValues(drKept, col.ColumnName)
                        Dim dblMean As Double = 0
                        If dblValues.Length > 0 Then dblMean = dblValues.Average()
                        sbSummary.Append(",").Append(NumText(dblMean)).Append(",").Append(NumText(sd.CalculateStandardDeviation(dblValues)))
                    End If
                Next
                sbSummary.AppendLine()

                For Each drYear As DataRow In drKept
                    sbYearly.Append(strRunID).Append(",").Append(CsvText(strRunName)).Append(",").Append(CsvText(strSoilID))
                    For Each col As DataColumn In dtOut.Columns
                        If col.DataType Is GetType(Double) Then
                            sbYearly.Append(",").Append(NumText(drYear(col)))
                        Else
                            sbYearly.Append(",").Append(CsvText(CStr(drYear(col))))
                        End If
                    Next
                    sbYearly.AppendLine()
                Next
            Next

            If bHeader Then
                My.Computer.FileSystem.WriteAllText(strFolder & "\ALNC_Summary.csv", sbSummary.ToString(), False)
                If bYearly Then
                    My.Computer.FileSystem.WriteAllText(strFolder & "\ALNC_Yearly.csv", sbYearly.ToString(), False)
                End If
            End If
        Next
    End Sub

    Private Function CsvText(ByVal strValue As String) As String
        If strValue.IndexOfAny(New Char() {","c, """"c}) >= 0 Then
            Return """" & Replace(strValue, """", """""") & """"
        End If
        Return strValue
    End Function

    Private Function NumText(ByVal dblValue As Double) As String
        Return dblValue.ToString("0.####", Globalization.CultureInfo.InvariantCulture)
    End Function
#End Region

End Module
End Namespace
