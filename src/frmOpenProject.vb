Option Strict Off
Option Explicit On
Imports System.Data.OleDb

Namespace Almanac
''' <summary>
''' Dialog that opens an existing project folder and loads its state into the main form and the
''' shared variables.
''' </summary>
Public Class frmOpenProject
    'Variables for data
    Dim cmdALNC As OleDbCommand
    Dim adpALNC As OleDbDataAdapter
    Dim tbALNCProj As DataTable
    Dim strFIPS As String

    Private Sub frmOpenProject_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens the chosen project: compacts its database, reads settings from the row matching the
    ''' folder name, connects the reference database, loads the map layers, relinks the reference
    ''' tables and enables the menus.
    ''' </summary>
    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        Dim bSetMenus As Boolean
        Dim bDoneSimulation As Boolean
        Dim bDefault As Boolean
        Dim objJetEngine As JRO.JetEngine
        Dim drProjRows As DataRow()
        Dim inxShape As Integer
        Dim lngShapeColor As UInteger
        Dim sngLineWidth As Single

        strBatchPath = ""
        Try
            'If already open, close connection
            If Not cnALNCDatabase Is Nothing Then
                ' The project database must be closed before it is compacted, because the file is
                ' deleted and replaced.
                If cnALNCDatabase.State = ConnectionState.Open Then
                    cnALNCDatabase.Close()
                End If
            End If

            strALNCProjPath = txtProjPath.Text
            ' The project name is the text after the last backslash, so "C:\Projects\Farm1" gives
            ' "Farm1" and the database "C:\Projects\Farm1\ALMANAC_Farm1.mdb".
            strProjName = FileName(strALNCProjPath, False)
            strALNCDbasePath = strALNCProjPath + "\ALMANAC_" + strProjName + ".mdb"

            '   Compact the dbase to release un-used space.
            objJetEngine = New JRO.JetEngine()
            objJetEngine.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + strALNCDbasePath, _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + strALNCProjPath + "\Temp.mdb")

            ' The compacted copy replaces the original. Delete, copy and delete-temp must run in
            ' this order. Temp.mdb is removed afterward so the next open can write it again.
            My.Computer.FileSystem.DeleteFile(strALNCDbasePath)
            My.Computer.FileSystem.CopyFile(strALNCProjPath + "\Temp.mdb", strALNCDbasePath)
            My.Computer.FileSystem.DeleteFile(strALNCProjPath + "\Temp.mdb")

            'Open connection to the database
            cnALNCDatabase = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCDbasePath)
            cnALNCDatabase.Open()

            'Get data from project table
            cmdALNC = New OleDbCommand("SELECT * from tblALMANAC_PROJ;", cnALNCDatabase)
            adpALNC = New OleDbDataAdapter(cmdALNC)
            tbALNCProj = New DataTable()
            adpALNC.Fill(tbALNCProj)

            'Get current project info
            drProjRows = tbALNCProj.Select("PROJ_NAME = '" & Replace(strProjName, "'", "''") & "'")

            'Get the county fips for zooming to the project county
            strFIPS = drProjRows(0).Item("FIPS")

            'Project ID
            intProjID = drProjRows(0).Item("PROJ_ID")

            If Not IsDBNull(drProjRows(0).Item("SSURGO_SP_PATH")) Then
                'Path to SSURGO shapefile
                strSsurgoShapePath = drProjRows(0).Item("SSURGO_SP_PATH")
            Else
                strSsurgoShapePath = ""
            End If

            'Path to SSURGO tabular data
            If Not IsDBNull(drProjRows(0).Item("SSURGO_TB_PATH")) Then
                strSsurgoTabularPath = drProjRows(0).Item("SSURGO_TB_PATH")
            Else
                strSsurgoTabularPath = ""
            End If

            'Soil Map Unit key for ssurgo 
            If Not IsDBNull(drProjRows(0).Item("SSURGO_MUKEY")) Then
                strMUKey = drProjRows(0).Item("SSURGO_MUKEY")
            Else
                strMUKey = ""
            End If

            'Soil layer fid
            If Not IsDBNull(drProjRows(0).Item("SSURGO_FID")) Then
                ' When the column is null, the value is reset so no field is drawn or zoomed.
                intSoilFID = drProjRows(0).Item("SSURGO_FID")
            Else
                intSoilFID = -999999
            End If

            'Location
            If Not IsDBNull(drProjRows(0).Item("FIELD_LAT_DD")) Then
                valLat = drProjRows(0).Item("FIELD_LAT_DD")
            End If
            If Not IsDBNull(drProjRows(0).Item("FIELD_LON_DD")) Then
                valLon = drProjRows(0).Item("FIELD_LON_DD")
            End If

            'Get unique code for the default crop
            If Not IsDBNull(drProjRows(0).Item("Default_Crop")) Then
                strDefaulCrop = drProjRows(0).Item("Default_Crop")
            End If

            'Path to ALMANAC tabular database
            If Not IsDBNull(drProjRows(0).Item("ALNC_DBASE")) Then
                ' When ALNC_DBASE is null, the previous project's reference path is reused for the
                ' connection and the table links.
                strALNC2011Path = drProjRows(0).Item("ALNC_DBASE")
            End If

            'Open connection to the ALMANAC tabular database
            If Not cnALNC2011 Is Nothing Then
                If cnALNC2011.State = ConnectionState.Open Then
                    cnALNC2011.Close()
                End If
            End If
            cnALNC2011 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNC2011Path)

            cnALNC2011.Open()

            ' A project counts as default unless BATCH_PATH exists as a column and holds a
            ' non-empty value.
            bDefault = True

            'Test for the presence of a batch file
            If tbALNCProj.Columns.Contains("BATCH_PATH") Then
                'If there is a batch file - set some flags
                If Not IsDBNull(drProjRows(0).Item("BATCH_PATH")) Then
                    strBatchPath = drProjRows(0).Item("BATCH_PATH")
                    If strBatchPath <> "" Then
                        bDefault = False
                        bBatchDatabase = False
                        bBatchFile = True

                        bSetMenus = False
                        bDoneSimulation = True
                    End If
                End If
            End If

            ' Map layers are loaded only for default projects; batch projects skip all map setup.
            If bDefault = True Then
                bBatchDatabase = False
                bBatchFile = False

                bSetMenus = True
                bDoneSimulation = False

                'No shapefile - so zoom to county boundary
                If strSsurgoShapePath = "" Then
                    inxShape = FindShapeIndByVal(frmMain.sfCounties, strFIPS, 2)
                    frmMain.mapMain.ZoomToShape(frmMain.hndCounties, inxShape)
                Else
                    frmMain.sfSSURGO = New MapWinGIS.Shapefile
                    frmMain.sfSSURGO.Open(strSsurgoShapePath)

                    frmMain.hndSsurgo = frmMain.mapMain.AddLayer(frmMain.sfSSURGO, True)
                    frmMain.mapMain.set_ShapeLayerDrawFill(frmMain.hndSsurgo, True)

                    ' RGB packs colours as R + 256*G + 65536*B, so RGB(125, 125, 125) = 125 +
                    ' 32000 + 8192000 = 8224125.
                    frmMain.SFillColor = RGB(Color.LightGreen.R, Color.LightGreen.G, Color.LightGreen.B)
                    frmMain.SLineColor = RGB(125, 125, 125)
                    frmMain.SLineWidth = 0.1
                    frmMain.mapMain.set_ShapeLayerFillColor(frmMain.hndSsurgo, frmMain.SFillColor)
                    frmMain.mapMain.set_ShapeLayerLineColor(frmMain.hndSsurgo, frmMain.SLineColor)
                    frmMain.mapMain.set_ShapeLayerLineWidth(frmMain.hndSsurgo, frmMain.SLineWidth)

                    'Add the Census TIGER county roads shapefile
                    frmMain.sfRoads = New MapWinGIS.Shapefile
                    frmMain.sfRoads.Open(frmMain.strGISPath + "Roads.shp")

                    frmMain.hndRoads = frmMain.mapMain.AddLayer(frmMain.sfRoads, True)
                    frmMain.mapMain.set_ShapeLayerDrawLine(frmMain.hndRoads, True)

                    ' RGB(140, 100, 80) = 140 + 25600 + 5242880 = 5268620.
                    lngShapeColor = RGB(140, 100, 80)
                    sngLineWidth = 1
                    frmMain.mapMain.set_ShapeLayerLineStipple(frmMain.hndRoads, MapWinGIS.tkLineStipple.lsDoubleSolid)
                    frmMain.mapMain.set_ShapeLayerLineColor(frmMain.hndRoads, lngShapeColor)
                    frmMain.mapMain.set_ShapeLayerLineWidth(frmMain.hndRoads, sngLineWidth)

                    ' Zooming to the whole soil layer first gives a view even when the field step
                    ' below is skipped.
                    frmMain.mapMain.ZoomToLayer(frmMain.hndSsurgo)

                    'Draw the field if the location is available
                    If intSoilFID >= 0 Then
                        'Add a shapefile for the field location if exists
                        frmMain.sfField = New MapWinGIS.Shapefile
                        frmMain.sfField.Open(strALNCProjPath + "\GIS\field.shp")
                        frmMain.hndField = frmMain.mapMain.AddLayer(frmMain.sfField, True)

                        'Initialiaze map drawing colors
                        frmMain.DrawSoils()

                        'Zoom to this field
                        If intSoilFID <> -999999 Then
                            ' This narrows the view to the single soil polygon whose FID is stored
                            ' in the project.
                            frmMain.mapMain.ZoomToShape(frmMain.hndSsurgo, intSoilFID)
                        End If
                        frmMain.mapMain.UpdateImage(frmMain.hndField)
                        frmMain.mapMain.Refresh()
                    End If
                End If

            End If

            'May as well set up the links again every time a project is opened
            Dim acnEdtDB1 As ADODB.Connection
            acnEdtDB1 = New ADODB.Connection
            ' The links are recreated on every open, so they always point at the reference path
            ' read from this project.
            acnEdtDB1.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCDbasePath, "admin")
            Try

            'Add tables from ALMANAC 2011 database - they are linked mdb's so not adding them all
            'tblCROP
            CreateLinkedAccessTable(acnEdtDB1, strALNC2011Path, "tblCROP", "tblCROP")

            'tblMGT_SCH
            CreateLinkedAccessTable(acnEdtDB1, strALNC2011Path, "tblMGT_SCH", "tblMGT_SCH")

            'tblMGT_OPS
            CreateLinkedAccessTable(acnEdtDB1, strALNC2011Path, "tblMGT_OPS", "tblMGT_OPS")

            'tblWINDMO
            CreateLinkedAccessTable(acnEdtDB1, strALNC2011Path, "tblWINDMO", "tblWINDMO")

            'tblWPM1MO
            CreateLinkedAccessTable(acnEdtDB1, strALNC2011Path, "tblWPM1MO", "tblWPM1MO")

            Finally
                'Close the database
                acnEdtDB1.Close()
            End Try

            'Test for project progress
            If drProjRows(0).Item("DONESOILS") = 1 Then
                ' Only a value of exactly 1 marks the step as done; any other value clears the
                ' flag.
                bDoneSoils = True
            Else
                bDoneSoils = False
            End If
            If drProjRows(0).Item("DONEWEATHER") = 1 Then
                bDoneWeather = True
            Else
                bDoneWeather = False
            End If

            'If we are here the user has opened a project and we need to set the menu options
            EnableMenus(True, bSetMenus, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bDoneWeather, bBatchFile)

            'Close this form
            Me.Close()

        Catch ex As Exception
            ' Any failure in the steps above lands here. The form then stays open so another
            ' folder can be chosen.
            MsgBox(ex.Message, vbInformation, "ALMANAC")
            strBatchPath = ""
        End Try

        ' This runs after the Try block, whether or not opening succeeded.
        If strBatchPath <> "" Then
            MsgBox("Batch project open ... proceed to ALMANAC Simuation", vbInformation, "ALMANAC")
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdProjFolder_Click(sender As System.Object, e As System.EventArgs) Handles cmdProjFolder.Click
        'Project aleady exists so select a project folder
        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.Desktop
        ' Browsing starts in the application's projects folder.
        FolderBrowserDialog1.SelectedPath = strALNCAppPath & "\ALMANAC_Projects"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtProjPath.Text = FolderBrowserDialog1.SelectedPath
        End If
        ' OK is enabled only while a path is present. Cancelling the dialog keeps any earlier
        ' path.
        If txtProjPath.Text <> "" Then
            cmdOK.Enabled = True
        Else
            cmdOK.Enabled = False
        End If
    End Sub

End Class
End Namespace
