' Main map window: on load it opens the master Jet database named in the app config and draws
' county and state shapefiles, and a map click drops a field point, finds the soil polygon beneath
' it and, once the user confirms, writes the location and soil key to the project tables. It
' shares state such as cnALNCDatabase, strProjName, intProjID, tbMapunit and frmSelSSURGOForm with
' other code, none of it declared in this class. Before a map click is handled, sfField, sfSSURGO
' and hndSsurgo must already be set and frmSelSSURGOForm must exist. Menu items open the other
' editors, most of them as modal dialogs.
Option Explicit On
Imports MapWinGIS
Imports ADODB
Imports System.IO
Imports System.Data.OleDb
Imports System.Data
Imports System
Imports System.Configuration
Imports System.Reflection

Namespace Almanac
Public Class frmMain

    ''' <summary>
    ''' Rebuilt for every UPDATE in UpdateFieldShape, so no parameters carry over from one statement
    ''' to the next.
    ''' </summary>
    Dim cmdALNC As OleDbCommand
    Dim cmdSSURGO As OleDbCommand
    Dim adpSSURGO As OleDbDataAdapter
    Dim tbMapunitCur As DataTable

#Region "Form-level Variables"
    ''' <summary>
    ''' Point shapefile for the picked field location; it is never created here, so it must be
    ''' assigned before UpdateFieldShape runs.
    ''' </summary>
    Public sfField As Shapefile
    ''' <summary>
    ''' A single Shape reused for every click; each click inserts its new point at vertex 0 of this
    ''' same object.
    ''' </summary>
    Public shpField As Shape = New Shape
    ''' <summary>
    ''' Soil polygons; UpdateFieldShape reads the map symbol from field 2 and the key from field 3.
    ''' </summary>
    Public sfSSURGO As Shapefile
    Public hndCounties As Integer
    Public hndStates As Integer
    Public hndRoads As Integer
    Public hndCities As Integer
    Public hndSsurgo As Integer
    ''' <summary>
    ''' -1 means the field layer is not on the map. UpdateFieldShape adds the layer only in that
    ''' state and sets the value back to -1 after it removes the layer.
    ''' </summary>
    Public hndField As Integer = -1
    ''' <summary>
    ''' SLineColor and SLineWidth are the outline settings used to restore a soil polygon after the
    ''' user rejects it.
    ''' </summary>
    Public SFillColor As UInt32
    Public SLineColor As UInt32
    Public SLineWidth As Single
    Public FldFillColor As UInt32
    Public FldSize As Single
    Public strGISPath As String
    ''' <summary>
    ''' These shapefiles are created here so that Load can call Open on them directly.
    ''' </summary>
    Public sfCounties As Shapefile = New Shapefile
    Public sfStates As Shapefile = New Shapefile
    Public sfRoads As Shapefile = New Shapefile
    Public sfCities As Shapefile = New Shapefile

#End Region

    ''' <summary>
    ''' The master and 2011 connections are closed only when they exist. cnALNCDatabase is closed
    ''' without that check.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' close all data connections
        cnALNCDatabase.Close()
        If Not cnALNCMaster Is Nothing Then
            cnALNCMaster.Close()
        End If
        If Not cnALNC2011 Is Nothing Then
            cnALNC2011.Close()
        End If

    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim config As System.Configuration.Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

        Dim settings As AppSettingsSection = config.AppSettings

        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        ' GetDirectoryName returns the folder with no trailing separator, so the ALNC_Database
        ' setting must itself begin with a backslash for the concatenation below to form a valid
        ' path.
        strALNCAppPath = Path.GetDirectoryName(asm.Location)

        ' open the master database
        Dim setting As KeyValueConfigurationElement = settings.Settings("ALNC_Database")
        strALNCMaster = strALNCAppPath & setting.Value
        strGISPath = FileDir(strALNCMaster) & "\GIS\"

        ' The Jet 4.0 provider reads .mdb files and loads only in a 32-bit process.
        cnALNCMaster = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strALNCMaster)
        cnALNCMaster.Open()

        ' add counties and states shapefiles to map
        sfCounties.Open(strGISPath & "Counties.shp")
        hndCounties = mapMain.AddLayer(sfCounties, True)

        sfStates.Open(strGISPath & "States.shp")
        hndStates = mapMain.AddLayer(sfStates, True)


        Dim sfCountyFillColor As UInt32
        Dim StatesColor As UInt32
        Dim sfCountyLineColor As UInt32
        Dim sfCountyLineWidth As Single
        Dim StatesLineWidth As Single

        ' set layer colors and line widths
        mapMain.set_ShapeLayerDrawFill(hndCounties, True)
        ' RGB packs red into the low byte; the map API takes UInt32, hence the conversion.
        sfCountyFillColor = Convert.ToUInt32(RGB(Drawing.Color.Khaki.R, Drawing.Color.Khaki.G, Drawing.Color.Khaki.B))
        sfCountyLineColor = Convert.ToUInt32(RGB(50, 50, 50))
        sfCountyLineWidth = 0.2
        mapMain.set_ShapeLayerFillColor(hndCounties, sfCountyFillColor)
        mapMain.set_ShapeLayerLineColor(hndCounties, sfCountyLineColor)
        mapMain.set_ShapeLayerLineWidth(hndCounties, sfCountyLineWidth)

        mapMain.set_ShapeLayerDrawFill(hndStates, True)
        ' RGB drops the alpha channel of Color.Transparent, so the see-through look of the state
        ' fill comes only from the fill transparency set further down.
        StatesColor = Convert.ToUInt32(RGB(Drawing.Color.Transparent.R, Drawing.Color.Transparent.G, Drawing.Color.Transparent.B))
        ' The county line-colour variable is reused here to hold the grey for the state borders.
        sfCountyLineColor = Convert.ToUInt32(RGB(150, 150, 150))
        StatesLineWidth = 2
        mapMain.set_ShapeLayerFillColor(hndStates, StatesColor)
        mapMain.set_ShapeLayerLineColor(hndStates, sfCountyLineColor)
        mapMain.set_ShapeLayerLineWidth(hndStates, StatesLineWidth)


        mapMain.set_ShapeLayerFillTransparency(hndStates, 0.0)


    End Sub

    ''' <summary>
    ''' Each of the three buttons only switches the map cursor mode, and the map carries out the
    ''' zoom or pan itself.
    ''' </summary>
    Private Sub btnZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoomIN.Click
        mapMain.CursorMode = MapWinGIS.tkCursorMode.cmZoomIn
    End Sub

    Private Sub btnZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoomOUt.Click
        mapMain.CursorMode = MapWinGIS.tkCursorMode.cmZoomOut
    End Sub

    Private Sub btnPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPan.Click
        mapMain.CursorMode = MapWinGIS.tkCursorMode.cmPan
    End Sub

    ''' <summary>
    ''' Converts the click from screen pixels into map coordinates and shows them on the soil
    ''' selection form. That form must already exist, since it is created from the Define Field Soil
    ''' menu.
    ''' </summary>
    Private Sub mapMain_MouseDownEvent(ByVal sender As Object, ByVal e As AxMapWinGIS._DMapEvents_MouseDownEvent) Handles mapMain.MouseDownEvent
        Dim TL As New MapWinGIS.Point

        mapMain.PixelToProj(e.x, e.y, TL.x, TL.y)

        ' Got TL coordinates, now select SSURGO shape
        frmSelSSURGOForm.txtLon.Text = TL.x
        frmSelSSURGOForm.txtLat.Text = TL.y

        UpdateFieldShape(TL)

    End Sub

    ''' <summary>
    ''' Places the field point at TL, styles the field layer and selects the soil polygons under the
    ''' point. For each polygon the user accepts, it updates tblALMANAC_PROJ and tblALMANAC_RUN and
    ''' fills the soil selection form. On rejection it removes the field layer and deletes its
    ''' files.
    ''' </summary>
    Public Sub UpdateFieldShape(ByVal TL As MapWinGIS.Point)
        Dim SelExt As New Extents
        Dim strRecs As String
        Dim i As Integer
        Dim FID As Object = Nothing
        Dim iFid As String
        Dim sfPointFillColor As UInt32
        sfPointFillColor = 16776960
        valLat = TL.y
        valLon = TL.x
        'Insert point and add to Field shapefile
        shpField.InsertPoint(TL, 0)
        sfField.EditInsertShape(shpField, 0)
        ' Add value in attribute table
        sfField.StopEditingShapes(True)
        sfField.StartEditingTable()
        sfField.EditCellValue(0, 0, "MyField")

        sfField.StopEditingTable(True)
        ' The layer is added only once; later clicks reuse the existing handle.
        If hndField = -1 Then
            hndField = mapMain.AddLayer(sfField, True)
        End If
        ' DrawSoils styles the layer through hndField, so it must run after the layer has been
        ' added.
        DrawSoils()
        mapMain.SendMouseDown = False
        mapMain.CursorMode = tkCursorMode.cmNone
        SelExt = New Extents
        ' Builds a tiny box 0.0001 map units to each side of the click. For example, x = -97.5
        ' gives a range of -97.5001 to -97.4999.
        SelExt.SetBounds(TL.x + 0.0001, TL.y + 0.0001, 0, TL.x - 0.0001, TL.y - 0.0001, 0)

        ' get shapeid of the soil that intersects point
        If sfSSURGO.SelectShapes(SelExt, 0, SelectMode.INTERSECTION, FID) Then

            ' Overlapping polygons each produce a hit, and the user is asked about each one in
            ' turn.
            For i = 0 To FID.GetUpperBound(0)
                strMUSYM = sfSSURGO.CellValue(2, FID(i))
                strMUKey = sfSSURGO.CellValue(3, FID(i))
                iFid = FID(i)
                mapMain.set_ShapeLineWidth(hndSsurgo, FID(i), 1.0)
                mapMain.set_ShapeLineColor(hndSsurgo, FID(i), sfPointFillColor)
                ' Only Yes saves. No and Cancel both fall through to the reject branch.
                If MsgBox("Soil at the selected location is: " & strMUSYM & ". Do you want to keep this field locatoin? ", MsgBoxStyle.YesNoCancel, "ALMANAC") = MsgBoxResult.Yes Then
                    ' Numbers are built into the text with the invariant culture so the decimal
                    ' mark is always "." for Jet. OleDb binds ? markers by position, so the
                    ' parameters must be added in this order: mukey, then project name.
                    strRecs = "UPDATE tblALMANAC_PROJ SET SSURGO_FID = " & iFid & ", SSURGO_MUKEY = ?, FIELD_LAT_DD = " & TL.y.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", FIELD_LON_DD = " & TL.x.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE PROJ_NAME = ?;"

                    cmdALNC = New OleDbCommand(strRecs, cnALNCDatabase)
                    cmdALNC.Parameters.AddWithValue("@mukey", If(strMUKey, ""))
                    cmdALNC.Parameters.AddWithValue("@projname", If(strProjName, ""))
                    cmdALNC.ExecuteNonQuery()
                    ' Load shows a soil picked here in the map boxes, not in the list.
                    intSoilFID = iFid

                    ' Writes the latitude to YLT on the run rows that belong to the current
                    ' project ID.
                    strRecs = "UPDATE tblALMANAC_RUN SET YLT = " & TL.y.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE PROJ_ID = " & intProjID & ";"

                    cmdALNC = New OleDbCommand(strRecs, cnALNCDatabase)
                    cmdALNC.ExecuteNonQuery()

                    ' dvMuCurr(0) throws if tbMapunit has no row with this mukey.
                    dvMuCurr = New DataView(tbMapunit)
                    dvMuCurr.RowFilter = "mukey = '" & strMUKey & "'"
                    strMUNAME = dvMuCurr(0).Item("muname")

                    frmSelSSURGOForm.txtSelSOil.Text = strMUNAME
                    frmSelSSURGOForm.txtSelSym.Text = dvMuCurr(0).Item("musym")
                    frmSelSSURGOForm.txtSelSym2.Clear()
                    frmSelSSURGOForm.lstSoils.Items.Clear()
                    frmSelSSURGOForm.cmdLoadSelSoil.Enabled = True
                    MsgBox("Field location and soil has been selected!", MsgBoxStyle.Information, "ALMANAC")
                    mapMain.SendMouseDown = False
                    mapMain.CursorMode = tkCursorMode.cmNone ' Not to allow user to drag add'l field(s)
                    frmSelSSURGOForm.InsertSoilRecords()
                    ' Str puts a leading space before positive numbers, and Left keeps three
                    ' places after the point. For example, " 35.123456" has its "." at position 4,
                    ' and Left(s, 8) gives " 35.123".
                    frmSelSSURGOForm.txtLat.Text = Microsoft.VisualBasic.Left(Str(valLat), InStr(Str(valLat), ".") + 4)
                    frmSelSSURGOForm.txtLon.Text = Microsoft.VisualBasic.Left(Str(valLon), InStr(Str(valLon), ".") + 4)
                Else
                    MsgBox("Please identifiy a new field location.", MsgBoxStyle.Information, "ALMANAC")

                    ' Restores the polygon's outline and clears the field point. File.Delete
                    ' raises no error when a file is already absent.
                    mapMain.set_ShapeLineColor(hndSsurgo, FID(i), SLineColor)
                    mapMain.set_ShapeLineWidth(hndSsurgo, FID(i), SLineWidth)
                    mapMain.RemoveLayer(hndField)
                    hndField = -1
                    System.IO.File.Delete(strALNCProjPath & "\GIS\field.shp")
                    System.IO.File.Delete(strALNCProjPath & "\GIS\field.dbf")
                    System.IO.File.Delete(strALNCProjPath & "\GIS\field.shx")
                    mapMain.SendMouseDown = False
                    mapMain.CursorMode = tkCursorMode.cmNone ' Not to allow user to drag add'l field(s)

                End If

            Next
        End If
        ' Runs whether or not any soil polygon was hit.
        frmSelSSURGOForm.Show()


    End Sub

    ''' <summary>
    ''' Checks the counties shapefile type: point and multipoint types in plain, M and Z forms give
    ''' "Point", the polyline types give "Line", and every other type gives "Polygon".
    ''' </summary>
    Private ReadOnly Property [myClass]() As String
        Get
            Dim ShapeDesc As String

            With sfCounties
                If .ShapefileType = ShpfileType.SHP_MULTIPOINT Or .ShapefileType = ShpfileType.SHP_MULTIPOINTM _
                    Or .ShapefileType = ShpfileType.SHP_MULTIPOINTZ Or .ShapefileType = ShpfileType.SHP_POINT _
                    Or .ShapefileType = ShpfileType.SHP_POINTM Or .ShapefileType = ShpfileType.SHP_POINTZ Then
                    ShapeDesc = "Point"
                ElseIf .ShapefileType = ShpfileType.SHP_POLYLINE _
                    Or .ShapefileType = ShpfileType.SHP_POLYLINEM Or .ShapefileType = ShpfileType.SHP_POLYLINEZ Then
                    ShapeDesc = "Line"
                Else
                    ShapeDesc = "Polygon"
                End If
            End With

            Return ShapeDesc
        End Get
    End Property

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new instance replaces the shared form each time, and UpdateFieldShape writes into that
    ''' instance. It is shown modeless so the map still takes clicks.
    ''' </summary>
    Private Sub DefineFieldSoilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefineFieldSoilToolStripMenuItem.Click

        frmSelSSURGOForm = New frmSelSSURGO
        frmSelSSURGOForm.Show()

    End Sub

    ''' <summary>
    ''' This and the other editor menu items create a fresh form and show it modally, so the main
    ''' window waits until the dialog closes.
    ''' </summary>
    Private Sub NewALMANACProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewALMANACProjectToolStripMenuItem.Click


        frmNewProjectForm = New frmNewProject
        frmNewProjectForm.ShowDialog()

    End Sub

    Private Sub OpenALMANACProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenALMANACProjectToolStripMenuItem.Click
        ' Opens ALMANAC project

        frmOpenProjectForm = New frmOpenProject
        frmOpenProjectForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Zooms to the first shape of whichever layer sits at position 0 in the layer order.
    ''' </summary>
    Private Sub ZoomToShape()

        Dim hndl As Integer

        hndl = mapMain.get_LayerHandle(0)
        mapMain.ZoomToShape(hndl, 0)

    End Sub


    Private Sub DeleteALMANACProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmDelProjForm = New frmDelProj
        frmDelProjForm.ShowDialog()

    End Sub

    Private Sub AboutALMANACToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutALMANACToolStripMenuItem.Click

        frmAboutForm = New frmAbout
        frmAboutForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Styles the field point layer as 16-unit yellow squares. UpdateImage redraws that layer, and
    ''' Refresh repaints the control.
    ''' </summary>
    Public Sub DrawSoils()
        Dim sfFldFillColor As UInt32
        mapMain.set_ShapeLayerDrawPoint(hndField, True)
        sfFldFillColor = Convert.ToUInt32(RGB(Drawing.Color.Yellow.R, Drawing.Color.Yellow.G, Drawing.Color.Yellow.B))
        FldFillColor = sfFldFillColor
        FldSize = 16.0
        mapMain.set_ShapeLayerPointColor(hndField, FldFillColor)
        mapMain.set_ShapeLayerPointType(hndField, tkPointType.ptSquare)
        mapMain.set_ShapeLayerPointSize(hndField, FldSize)
        mapMain.UpdateImage(hndField)
        mapMain.Refresh()

    End Sub

    Private Sub DefineWeatherStationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefineWeatherStationsToolStripMenuItem.Click

        frmWeatherForm = New frmWeather
        frmWeatherForm.ShowDialog()

    End Sub

    Private Sub WeatherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeatherToolStripMenuItem.Click

        frmWeatherEditForm = New frmWeatherEdit
        frmWeatherEditForm.ShowDialog()

    End Sub

    Private Sub WindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindToolStripMenuItem.Click

        frmWindEditForm = New frmWindEdit
        frmWindEditForm.ShowDialog()

    End Sub

    Private Sub TillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TillToolStripMenuItem.Click

        frmTillEditForm = New frmTillEdit
        frmTillEditForm.ShowDialog()

    End Sub


    Private Sub CropToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CropToolStripMenuItem.Click

        frmCropEditForm = New frmCropEdit
        frmCropEditForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Labels every shape with the value of the given attribute column, placed at the centre of the
    ''' shape's bounding box. For concave polygons that point can fall outside the shape.
    ''' </summary>
    Private Sub AddLabel(ByVal hndl As Integer, ByVal field As Integer)

        'Add labels of County name
        Dim fldNum As Integer
        Dim CntyName As String
        Dim sf As Shapefile
        Dim lcolor As UInt32
        Dim x As Double
        Dim y As Double

        ' The object is used as a Shapefile, so hndl must be a shapefile layer.
        sf = mapMain.get_GetObject(hndl)


        lcolor = Convert.ToUInt32(RGB(100, 100, 100))

        For fldNum = 0 To sf.NumShapes - 1
            CntyName = sf.CellValue(field, fldNum)
            x = (sf.Shape(fldNum).Extents.xMin + sf.Shape(fldNum).Extents.xMax) / 2
            y = (sf.Shape(fldNum).Extents.yMin + sf.Shape(fldNum).Extents.yMax) / 2
            mapMain.AddLabel(hndl, CntyName, lcolor, x, y, tkHJustification.hjCenter)
        Next

    End Sub

    ''' <summary>
    ''' Only hides the labels; they stay on the layer so they can be shown again without rebuilding
    ''' them.
    ''' </summary>
    Private Sub ClearAllLabels(ByVal hndl As Integer)

        mapMain.set_LayerLabelsVisible(hndl, False)

    End Sub

    ''' <summary>
    ''' The labels are built on the first check only; after that, checking just makes the existing
    ''' labels visible again.
    ''' </summary>
    Private Sub chkLabelCnty_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLabelCnty.CheckStateChanged
        If chkLabelCnty.Checked Then
            If bCntyLabels = False Then 'check if you have already get and put labels
                AddLabel(hndCounties, 0) 'Fill in labels
                bCntyLabels = True 'Change variable to add for checking next time
            Else
                mapMain.set_LayerLabelsVisible(hndCounties, True)
            End If
        Else
            ClearAllLabels(hndCounties)
        End If

    End Sub

    ''' <summary>
    ''' Soil labels use attribute column 2, the same map-symbol column that UpdateFieldShape reads.
    ''' </summary>
    Private Sub chkLabelSoil_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLabelSoil.CheckedChanged
        If chkLabelSoil.Checked Then
            If bSoilLabels = False Then 'check if you have already get and put labels
                AddLabel(hndSsurgo, 2) 'Fill in labels
                bSoilLabels = True 'Change variable to add for checking next time
            Else
                mapMain.set_LayerLabelsVisible(hndSsurgo, True)
            End If
        Else
            ClearAllLabels(hndSsurgo)
        End If

    End Sub


    Private Sub ALMANACRunsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALMANACRunsToolStripMenuItem.Click

        frmRunEditForm = New frmRunEdit
        frmRunEditForm.ShowDialog()

    End Sub

    Private Sub ManagementSchedulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManagementSchedulesToolStripMenuItem.Click

        frmMgtEditForm = New frmMGTEdit
        frmMgtEditForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' As with the other menu items, the main window stays blocked while the run dialog is open.
    ''' </summary>
    Private Sub RunALMANACModelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunALMANACModelToolStripMenuItem.Click

        frmRunALNCForm = New frmRunALNC
        frmRunALNCForm.ShowDialog()

    End Sub

    Private Sub ALMANACOutputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALMANACOutputToolStripMenuItem.Click

        frmAlncOutputForm = New frmAlncOutput
        frmAlncOutputForm.ShowDialog()
    End Sub

    Private Sub ImportSoilsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSoilsToolStripMenuItem.Click

        frmSoilImportForm = New frmSoilImport
        frmSoilImportForm.ShowDialog()
    End Sub


    Private Sub BatchALMANACRunsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchALMANACRunsToolStripMenuItem.Click

        frmBatchRunsForm = New frmBatchRuns
        frmBatchRunsForm.ShowDialog()

    End Sub

    Private Sub BatchRunsFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchRunsFromFileToolStripMenuItem.Click

        frmBatchFileForm = New frmBatchFile
        frmBatchFileForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Creates a new batch-project dialog on each click, so no state remains from an earlier use.
    ''' </summary>
    Private Sub NewBatchProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBatchProjectToolStripMenuItem.Click

        frmNewBatchProjectForm = New frmNewBatchProject
        frmNewBatchProjectForm.ShowDialog()

    End Sub
End Class
End Namespace
