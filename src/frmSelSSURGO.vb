' Lets the user choose a SSURGO spatial folder and tabular folder, draws the map unit polygons on
' the main map, and sets the project's soil either from a list of map unit names or from a field
' point. Loading opens a pipe-delimited text connection on the tabular folder and reads
' mapunit.txt into the shared tbMapunit table. The form's Load, the list handler and the record
' insertion all read that table. Picking a name stores the map unit key, name and symbol in shared
' variables and in the project row. cmdLoadSelSoil then copies the top-ranked component and its
' horizons into the ALMANAC soil tables, links the soil to the run, and marks soils done and
' weather not done. cmdSketch and cmdLatLon both call MakeNewFieldShapefile to prepare the field
' point shapefile before a point is placed.
Option Strict Off
Option Explicit On
Imports MapWinGIS
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports ADODB
Namespace Almanac
Public Class frmSelSSURGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Commands and adapters are rebuilt for every query, so these fields only hold the most recent
    ''' ones.
    ''' </summary>
    Private cmdALNC As OleDbCommand
    Private adpALNC As OleDbDataAdapter
    Private cmdSSURGO As OleDbCommand
    Private adpSSURGO As OleDbDataAdapter

    ''' <summary>
    ''' Distinct muname/musym pairs taken from tbMapunit, in musym order, used to fill lstSoils.
    ''' </summary>
    Private tbMuNames As DataTable
    ''' <summary>
    ''' Rows of the component/horizon join for one mukey, sorted so that row 0 belongs to the
    ''' component with the highest comppct_r.
    ''' </summary>
    Private tbSoilAtts As DataTable
    Private frmLoaded As Boolean = False
    Public bolUpdateField As Boolean = False

    ''' <summary>
    ''' Keeps the first file matching soilmu_a* whose name ends in ".shp", compared case-sensitively
    ''' under the default binary compare. The load button is enabled only once both path boxes hold
    ''' text.
    ''' </summary>
    Private Sub cmdShape_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShape.Click
        'Choose mapunit shapefile through windows dialog
        Dim bFound As Boolean = False
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.Description = "Select the SSURGO 'spatial' folder:"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtShape.Text = FolderBrowserDialog1.SelectedPath
        Else
            Exit Sub
        End If

        ' If the folder has no soilmu_a files at all, txtShape keeps the folder path just chosen
        ' and the method returns without changing cmdLoadSoil.
        Dim strFiles() As String = Directory.GetFiles(txtShape.Text, "soilmu_a*")

        If strFiles.Length = 0 Then
            MsgBox("A properly names SSURGO shapefile, beginning with 'soilmu_a' does not exist in the specified spatial folder. Please correct this by locating the correct spatial folder, or correcting the name of the SSURGO shapefile to begin with the characters 'soilmu_a'.")
            Exit Sub
        End If

        For Each strFile As String In strFiles
            If Strings.Right(strFile, 4) = ".shp" Then
                txtShape.Text = strFile
                bFound = True
                Exit For
            End If
        Next

        ' Matching files exist here but none ends in .shp, for example only a .dbf. In that case
        ' the path is cleared and loading is disabled.
        If Not bFound Then
            MsgBox("A properly names SSURGO shapefile, beginning with 'soilmu_a' does not exist in the specified spatial folder. Please correct this by locating the correct spatial folder, or correcting the name of the SSURGO shapefile to begin with the characters 'soilmu_a'.")
            txtShape.Text = ""
            Me.cmdLoadSoil.Enabled = False
            Exit Sub
        End If

        If (txtShape.Text <> "") And (txtTabular.Text <> "") Then
            Me.cmdLoadSoil.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves txtTabular unchanged, and the enable check still runs with
    ''' whatever both boxes already hold.
    ''' </summary>
    Private Sub cmdTabular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabular.Click
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.Description = "Select the SSURGO 'tabular' folder:"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtTabular.Text = FolderBrowserDialog1.SelectedPath
        End If

        If (txtShape.Text <> "") And (txtTabular.Text <> "") Then
            Me.cmdLoadSoil.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' cnSSURGO is shared, so it is closed only if it was ever created.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If Not cnSSURGO Is Nothing Then cnSSURGO.Close()
        Me.Close()
    End Sub

    Private Sub cmdSketch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSketch.Click
        ' Declining to delete the current field ends the pick with that field kept.
        If Not MakeNewFieldShapefile() Then Exit Sub
        ' The dialog hides, and the field point is then placed by clicking the main map in
        ' selection mode; the click shows it again with the soil found there.
        frmMain.mapMain.SendMouseDown = True
        ' SendMouseDown makes the map control raise MouseDown events, so the main form can handle
        ' the click that places the point.
        frmMain.mapMain.CursorMode = tkCursorMode.cmSelection
        ' Later adapter fills on cnSSURGO still work after this close, because a data adapter
        ' opens a closed connection for the fill and closes it again.
        cnSSURGO.Close()
        Me.Hide()
    End Sub

    Private Sub cmdLoadSoil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadSoil.Click

        Dim strSQL As String

        strSsurgoShapePath = txtShape.Text
        strSsurgoTabularPath = txtTabular.Text

        ' The application's schema.ini replaces any copy already in the tabular folder. Because of
        ' HDR=No, the text driver takes column names such as mukey and musym from that file.
        ' File.Copy without overwrite would throw if the old file were still there, which is why
        ' the delete comes first.
        If System.IO.File.Exists(strSsurgoTabularPath & "\schema.ini") Then
            System.IO.File.Delete(strSsurgoTabularPath & "\schema.ini")
        End If
        System.IO.File.Copy(strALNCAppPath & "\Databases\schema.ini", strSsurgoTabularPath & "\schema.ini")

        ' The connection and tbMapunit are built when no connection exists yet or when it points
        ' at another folder. One on the same folder is reused as it is.
        If cnSSURGO Is Nothing OrElse cnSSURGO.DataSource <> strSsurgoTabularPath Then
            If Not cnSSURGO Is Nothing Then cnSSURGO.Close()
            ' Jet's text driver treats the folder as the database and each .txt file as a table,
            ' with fields split on the pipe character.
            cnSSURGO = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strSsurgoTabularPath & ";Extended Properties='text;HDR=No;FMT=Delimited(|)'")
            cnSSURGO.Open()

            cmdSSURGO = New OleDbCommand("Select * from mapunit.txt ORDER BY musym;", cnSSURGO)
            adpSSURGO = New OleDbDataAdapter(cmdSSURGO)

            ' tbMapunit holds every map unit row. Load, the list and the name lookup all filter
            ' this one table.
            tbMapunit = New DataTable
            adpSSURGO.Fill(tbMapunit)

        End If

        ' Each load opens a new Shapefile and adds it as a new layer. The handle returned by
        ' AddLayer is kept for the styling and zoom calls.
        frmMain.sfSSURGO = New MapWinGIS.Shapefile
        frmMain.sfSSURGO.Open(strSsurgoShapePath)

        frmMain.hndSsurgo = frmMain.mapMain.AddLayer(frmMain.sfSSURGO, True)
        frmMain.mapMain.set_ShapeLayerDrawFill(frmMain.hndSsurgo, True)

        ' RGB packs red + green*256 + blue*65536. LightGreen (144, 238, 144) gives 144 + 60928 +
        ' 9437184 = 9498256, and gray 125 gives 8224125. MapWinGIS takes these colors as UInt32.
        frmMain.SFillColor = System.Convert.ToUInt32(RGB(Color.LightGreen.R, Color.LightGreen.G, Color.LightGreen.B))
        frmMain.SLineColor = System.Convert.ToUInt32(RGB(125, 125, 125))
        frmMain.SLineWidth = 0.1

        frmMain.mapMain.set_ShapeLayerFillColor(frmMain.hndSsurgo, frmMain.SFillColor)
        frmMain.mapMain.set_ShapeLayerLineColor(frmMain.hndSsurgo, frmMain.SLineColor)
        frmMain.mapMain.set_ShapeLayerLineWidth(frmMain.hndSsurgo, frmMain.SLineWidth)

        frmMain.mapMain.ZoomToLayer(frmMain.hndSsurgo)

        frmMain.mapMain.Refresh()

        ' OleDb binds parameters by position, so the AddWithValue calls must follow the order of
        ' the question marks; their names are ignored. If(x, "") sends an empty string when a path
        ' or project name is Nothing.
        strSQL = "UPDATE tblALMANAC_Proj SET SSURGO_SP_PATH = ?, SSURGO_TB_PATH = ? WHERE PROJ_NAME = ?;"

        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@SP_PATH", If(strSsurgoShapePath, ""))
        cmdALNC.Parameters.AddWithValue("@TB_PATH", If(strSsurgoTabularPath, ""))
        cmdALNC.Parameters.AddWithValue("@PROJ_NAME", If(strProjName, ""))
        cmdALNC.ExecuteNonQuery()

        ' The horizon query joins component.txt, so comp.txt is copied under that name,
        ' overwriting any earlier copy, before a soil can be loaded.
        My.Computer.FileSystem.CopyFile(strSsurgoTabularPath & "\comp.txt", strSsurgoTabularPath & "\component.txt", True)

        ' After loading, the load group is locked and the second tab, which holds the by-location
        ' controls, is shown.
        grpLoad.Enabled = False
        grpByLoc.Enabled = True
        tbSoils.SelectTab(1)


    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the form from shared state. When a tabular path is stored, it reopens the
    ''' connection, reloads tbMapunit and shows the saved paths and current soil. When soils are
    ''' already done, it refills the list.
    ''' </summary>
    Private Sub frmSelSSURGO_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        If strSsurgoTabularPath <> "" Then
            If Not cnSSURGO Is Nothing Then cnSSURGO.Close()
            cnSSURGO = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strSsurgoTabularPath & ";Extended Properties='text;HDR=No;FMT=Delimited(|)'")
            cnSSURGO.Open()

            cmdSSURGO = New OleDbCommand("Select * from mapunit.txt ORDER BY musym;", cnSSURGO)
            adpSSURGO = New OleDbDataAdapter(cmdSSURGO)
            tbMapunit = New DataTable
            adpSSURGO.Fill(tbMapunit)


            If strSsurgoShapePath <> "" Then
                txtShape.Text = strSsurgoShapePath
            End If

            If strSsurgoTabularPath <> "" Then
                txtTabular.Text = strSsurgoTabularPath
            End If

            If (strSsurgoShapePath <> "") And (strSsurgoTabularPath <> "") Then
                Me.grpByLoc.Enabled = True
                Me.cmdLoadSoil.Enabled = True
            End If

            If strMUKey <> "" Then
                ' dvMuCurr(0) needs strMUKey to match a row of tbMapunit; a key with no match
                ' throws here.
                dvMuCurr = New DataView(tbMapunit)
                dvMuCurr.RowFilter = "mukey = '" & strMUKey & "'"

                ' An intSoilFID of -999999 marks a soil chosen from the list rather than from the
                ' map. In that case the name goes to the list selection instead of txtSelSOil.
                If intSoilFID <> -999999 Then
                    txtSelSOil.Text = dvMuCurr(0)("muname")
                    txtSelSym.Text = dvMuCurr(0)("musym")
                Else
                    ' lstSoils may not be filled yet at this point, so this selection can find no
                    ' item. The list is selected again after it is refilled below.
                    lstSoils.SelectedItem = dvMuCurr(0)("muname")
                    txtSelSym2.Text = dvMuCurr(0)("musym")
                End If

                ' Str adds a leading space for positive values, and the cut keeps four digits
                ' after the point: 44.123456 becomes " 44.1234". A value with no point makes InStr
                ' return 0, which keeps four characters.
                If valLat <> 0 And valLon <> 0 Then
                    txtLat.Text = Strings.Left(Str(valLat), InStr(Str(valLat), ".") + 4)
                    txtLon.Text = Strings.Left(Str(valLon), InStr(Str(valLon), ".") + 4)

                End If

            End If


        End If

        If bDoneSoils Then
            grpLoad.Enabled = False
            grpByLoc.Enabled = True

            Dim i As Integer
            Dim dv1 As New DataView(tbMapunit)
            ' ToTable with distinct set to True removes duplicates over both columns together, so
            ' a name that carries two symbols is listed twice.
            tbMuNames = dv1.ToTable("MuNames", True, "muname", "musym")

            lstSoils.Items.Clear()
            For i = 0 To tbMuNames.Rows.Count - 1
                lstSoils.Items.Add(tbMuNames.Rows(i).Item("muname"))
            Next i

            ' Setting SelectedItem raises SelectedValueChanged, which writes the project row and
            ' enables cmdLoadSelSoil.
            If strMUKey <> "" And intSoilFID = -999999 And strSsurgoTabularPath <> "" Then
                lstSoils.SelectedItem = dvMuCurr(0)("muname")
            End If
        End If

        frmLoaded = True

    End Sub

    ''' <summary>
    ''' After a Yes, it writes tblSOIL_COMP and tblSOIL_LAYER rows only when no row with this
    ''' SOIL_ID exists yet. Whether the soil is new or reused, it then points the run at the soil
    ''' and resets the project flags. Answering No changes nothing.
    ''' </summary>
    Private Sub cmdLoadSelSoil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadSelSoil.Click

        Dim i As Integer
        Dim j As Integer
        Dim strField As String

        Dim strSQL As String = ""
        Dim strFields As String = ""
        Dim strValues As String = ""

        If MsgBox("Are you sure you want to change your field soil to the selected one?", MsgBoxStyle.YesNo, "New Soil") = MsgBoxResult.Yes Then
            ' Z is the horizon thickness hzdepb_r minus hzdept_r, divided by 100, so 0 to 25 gives
            ' 0.25. U and FC are the water values divided by 100, CBN is om_r divided by 1.7, and
            ' ROK adds the two fragment classes. SC is ksat_r / 1000 * 3600, so 9 gives 32.4.
            ' Horizons named R are dropped.
            strSQL = "SELECT m.mukey, c.cokey, c.compname, c.comppct_r, c.slope_r, c.slopelenusle_r, c.albedodry_r AS SALB, c.hydgrp AS HSG, ch.desgnvert AS Layer, ([hzdepb_r]-[hzdept_r])/100 AS Z, ch.dbthirdbar_r AS BD, [ch.wfifteenbar_r]/100 AS U, [ch.wthirdbar_r]/100 AS FC, ch.sandtotal_r AS SAN, ch.silttotal_r AS SIL, ch.ph1to1h2o_r AS pH, ch.sumbases_r as SMB, [om_r]/1.7 AS CBN, ch.caco3_r AS CAC, ch.cec7_r AS CEC, [fraggt10_r]+[frag3to10_r] AS ROK, ch.dbovendry_r AS BDD, ([ksat_r]/1000)*3600 AS SC FROM (mapunit.txt m INNER JOIN component.txt c ON m.mukey = c.mukey) INNER JOIN chorizon.txt ch ON c.cokey = ch.cokey WHERE ((m.mukey = ?) AND (ch.hzname <> 'R')) ORDER BY comppct_r DESC, compname ASC, desgnvert ASC;"

            cmdSSURGO = New OleDbCommand(strSQL, cnSSURGO)
            ' strMUKey binds to the single question mark in the WHERE clause.
            cmdSSURGO.Parameters.AddWithValue("@mukey", If(strMUKey, ""))
            adpSSURGO = New OleDbDataAdapter(cmdSSURGO)
            tbSoilAtts = New DataTable
            adpSSURGO.Fill(tbSoilAtts)

            'Fetch ALMANAC soil definitions to be populated from SSURGO
            cmdALNC = New OleDbCommand("SELECT * from tblSOIL_COMP_Def;", cnALNCDatabase)
            adpALNC = New OleDbDataAdapter(cmdALNC)
            Dim tbSOIL_COMP_Def As DataTable
            tbSOIL_COMP_Def = New DataTable
            adpALNC.Fill(tbSOIL_COMP_Def)

            cmdALNC = New OleDbCommand("SELECT * from tblSOIL_LAYER_Def;", cnALNCDatabase)
            adpALNC = New OleDbDataAdapter(cmdALNC)
            Dim tbSOIL_LAYER_Def As DataTable
            tbSOIL_LAYER_Def = New DataTable
            adpALNC.Fill(tbSOIL_LAYER_Def)

            cmdALNC = New OleDbCommand("SELECT SOIL_ID from tblSOIL_COMP;", cnALNCDatabase)
            adpALNC = New OleDbDataAdapter(cmdALNC)
            Dim tbSOIL_COMP_ID As DataTable
            tbSOIL_COMP_ID = New DataTable
            adpALNC.Fill(tbSOIL_COMP_ID)


            ' Single quotes in the key are doubled so the Select filter stays a valid literal. A
            ' soil that already exists is reused as stored, with none of its fields refreshed.
            If tbSOIL_COMP_ID.Select("SOIL_ID = '" & Replace(strMUKey, "'", "''") & "'").Length = 0 Then
                Dim lstValues As New List(Of Object)
                strFields = "(SOIL_ID, MUNAME, MUSYM"
                strValues = "VALUES (?, ?, ?"

                ' Parameter names the target column. With DefaultSource 1, the Default text is
                ' spliced straight into the SQL. With 2, the value comes from row 0 of tbSoilAtts,
                ' or from Default when that value is null. Any other source leaves the column out.
                ' Only source-2 values become parameters, and an empty tbSoilAtts makes Rows(0)
                ' throw.
                For i = 0 To tbSOIL_COMP_Def.Rows.Count - 1
                    strField = tbSOIL_COMP_Def.Rows(i)("Parameter")
                    If tbSOIL_COMP_Def.Rows(i).Item("DefaultSource") = 1 Then
                        strFields = strFields & ", " & strField
                        strValues = strValues & ", " & tbSOIL_COMP_Def.Rows(i).Item("Default")
                    ElseIf tbSOIL_COMP_Def.Rows(i).Item("DefaultSource") = 2 Then
                        If IsDBNull(tbSoilAtts.Rows(0).Item(strField)) Then
                            strFields = strFields & ", " & strField
                            strValues = strValues & ", " & tbSOIL_COMP_Def.Rows(i).Item("Default")
                        Else
                            strFields = strFields & ", " & strField
                            strValues = strValues & ", ?"
                            ' Definitions whose DataType starts with "Text" have their value
                            ' converted to String before it is bound.
                            If Strings.Left(tbSOIL_COMP_Def.Rows(i).Item("DataType"), 4) = "Text" Then
                                lstValues.Add(CStr(tbSoilAtts.Rows(0).Item(strField)))
                            Else
                                lstValues.Add(tbSoilAtts.Rows(0).Item(strField))
                            End If
                        End If
                    End If
                Next i

                strFields = strFields & ")"
                strValues = strValues & ")"

                'Since no soil is defined, add SOIL_COMP record
                strSQL = "INSERT INTO tblSOIL_COMP " & strFields & " " & strValues & ";"

                ' Parameters are added in the order of the placeholders: SOIL_ID, MUNAME and MUSYM
                ' first, then lstValues in the order its question marks were appended.
                cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
                cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
                cmdALNC.Parameters.AddWithValue("@MUNAME", If(strMUNAME, ""))
                cmdALNC.Parameters.AddWithValue("@MUSYM", If(strMUSYM, ""))
                For j = 0 To lstValues.Count - 1
                    cmdALNC.Parameters.AddWithValue("@VAL" & j, lstValues(j))
                Next j
                cmdALNC.ExecuteNonQuery()


                'Add SOIL_LAYER records based on horizon data from SSURGO
                Dim nLayer As Integer
                Dim nLayerLast As Integer
                nLayer = 0
                nLayerLast = 0

                ' Only the first component's horizons are written. desgnvert starts over for the
                ' next component, so the first Layer that is not above the previous one ends the
                ' loop. Layers 1, 2, 3, 1, 2 give three layer rows and NLAYER 3, while a first
                ' Layer of 0 or less writes none.
                For i = 0 To tbSoilAtts.Rows.Count - 1
                    nLayer = tbSoilAtts.Rows(i).Item("Layer")
                    If nLayer <= nLayerLast Then
                        Exit For
                    End If

                    strFields = "(SOIL_ID"
                    strValues = "VALUES (?"
                    lstValues.Clear()

                    ' Follows the same source rules as the component fields but reads from the
                    ' current horizon row, with no Text conversion.
                    For j = 0 To tbSOIL_LAYER_Def.Rows.Count - 1
                        strField = tbSOIL_LAYER_Def.Rows(j)("Parameter")

                        If tbSOIL_LAYER_Def.Rows(j).Item("DefaultSource") = 1 Then
                            strFields = strFields & ", " & strField
                            strValues = strValues & ", " & tbSOIL_LAYER_Def.Rows(j).Item("Default")
                        ElseIf tbSOIL_LAYER_Def.Rows(j).Item("DefaultSource") = 2 Then
                            If IsDBNull(tbSoilAtts.Rows(i).Item(strField)) Then
                                strFields = strFields & ", " & strField
                                strValues = strValues & ", " & tbSOIL_LAYER_Def.Rows(j).Item("Default")
                            Else
                                strFields = strFields & ", " & strField
                                strValues = strValues & ", ?"
                                lstValues.Add(tbSoilAtts.Rows(i).Item(strField))
                            End If
                        End If
                    Next j

                    strFields = strFields & ")"
                    strValues = strValues & ")"

                    'Add SOIL_LAYER record 
                    strSQL = "INSERT INTO tblSOIL_LAYER " & strFields & " " & strValues & ";"

                    cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
                    cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
                    For j = 0 To lstValues.Count - 1
                        cmdALNC.Parameters.AddWithValue("@VAL" & j, lstValues(j))
                    Next j
                    cmdALNC.ExecuteNonQuery()

                    nLayerLast = nLayer
                Next i

                ' nLayerLast is an Integer and is spliced into the SQL, while the key is still
                ' bound as a parameter.
                strSQL = "UPDATE tblSOIL_COMP SET NLAYER = " & nLayerLast & " WHERE SOIL_ID = ?"

                cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
                cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
                cmdALNC.ExecuteNonQuery()

            End If

            ' These updates run whether the soil was just inserted or already existed. Weather is
            ' marked not done, and the menus are refreshed from the new flags.
            strSQL = "UPDATE tblALMANAC_RUN SET SOIL_ID = ? WHERE PROJ_ID = " & intProjID & ";"
            cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
            cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
            cmdALNC.ExecuteNonQuery()

            cmdALNC = New OleDbCommand("UPDATE tblALMANAC_PROJ SET DONESOILS = 1, DONEWEATHER = 0 WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
            cmdALNC.ExecuteNonQuery()
            bDoneSoils = True
            bDoneWeather = False
            Call EnableMenus(True, True, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bDoneWeather, False)

            ' The message reports txtSelSym2, the symbol set when a name was picked from the list.
            MsgBox("The soil for the current project has been updated to " & Me.txtSelSym2.Text & ".", MsgBoxStyle.Information, "ALMANAC")
        Else
            MsgBox("Current soil will not be changed.", MsgBoxStyle.Information, "ALMANAC")
        End If

    End Sub

    ''' <summary>
    ''' Writes a schema.ini listing the columns of an Access database's component table. Each line
    ''' has the form "ColN=name type", with N counting from 1 and the type given as a .NET type name
    ''' such as System.String. It uses file number 1 through FileOpen, PrintLine and FileClose.
    ''' </summary>
    Private Sub MakeSchem()

        Dim i As Integer
        Dim cnAccess As OleDbConnection
        Dim tbComp As DataTable
        tbComp = New DataTable
        Dim schem As String

        cnAccess = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "C:\soil_vt015\soildb_VT_2002\soildb_VT_2002.mdb")
        cnAccess.Open()

        cmdSSURGO = New OleDbCommand("Select * from component;", cnAccess)
        adpSSURGO = New OleDbDataAdapter(cmdSSURGO)
        tbComp = New DataTable
        adpSSURGO.Fill(tbComp)

        FileOpen(1, "C:\soil_vt015\soildb_VT_2002\schema.ini", OpenMode.Output)

        For i = 0 To tbComp.Columns.Count - 1
            schem = "Col" & i + 1 & "=" & tbComp.Columns(i).ColumnName & " " & tbComp.Columns(i).DataType.ToString()
            PrintLine(1, schem)
        Next i

        FileClose(1)

    End Sub

    ''' <summary>
    ''' Maps the chosen name to the first tbMapunit row with that name, with quotes doubled in the
    ''' filter. It stores that row's key, name and symbol in the shared variables and saves the key
    ''' to the project with SSURGO_FID set to -999999, the marker for a list choice.
    ''' </summary>
    Private Sub lstSoils_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSoils.SelectedValueChanged

        ' The event can fire while no item is selected; nothing is looked up or stored then.
        If lstSoils.SelectedItem Is Nothing Then Exit Sub
        strMUNAME = lstSoils.SelectedItem
        dvMuCurr = New DataView(tbMapunit)
        dvMuCurr.RowFilter = "muname = '" & Replace(strMUNAME, "'", "''") & "'"
        strMUSYM = dvMuCurr(0)("musym")
        txtSelSym2.Text = strMUSYM
        strMUKey = dvMuCurr(0)("mukey")
        intSoilFID = -999999

        Dim strSQL As String
        strSQL = "UPDATE tblALMANAC_PROJ SET SSURGO_FID = ?, SSURGO_MUKEY = ? WHERE PROJ_NAME = ?;"

        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@SSURGO_FID", intSoilFID)
        cmdALNC.Parameters.AddWithValue("@SSURGO_MUKEY", If(strMUKey, ""))
        cmdALNC.Parameters.AddWithValue("@PROJ_NAME", If(strProjName, ""))
        cmdALNC.ExecuteNonQuery()

        ' The button is enabled through the shared frmSelSSURGOForm reference, not through Me.
        frmSelSSURGOForm.cmdLoadSelSoil.Enabled = True

    End Sub

    ''' <summary>
    ''' The soil rows are written by mALMANACFunctions.InsertSoilRecords before the Try, so a
    ''' failure there is not caught here. Failures in the run and project updates and in the list
    ''' refill that follow are shown in a message box.
    ''' </summary>
    Public Sub InsertSoilRecords()

        mALMANACFunctions.InsertSoilRecords(True)

        Try
            Dim strSQL As String
            strSQL = "UPDATE tblALMANAC_RUN SET SOIL_ID = ? WHERE PROJ_ID = " & intProjID & ";"
            cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
            cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
            cmdALNC.ExecuteNonQuery()

            cmdALNC = New OleDbCommand("UPDATE tblALMANAC_PROJ SET DONESOILS = 1, DONEWEATHER = 0 WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
            cmdALNC.ExecuteNonQuery()

            MsgBox("Please proceed to weather definition.", MsgBoxStyle.Information, "ALMANAC")
            bDoneSoils = True
            bDoneWeather = False 'Since soil is associated with weather, if any changes have been made, the weather needs to be defined again.

            Call EnableMenus(True, True, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bDoneWeather, False)

            Dim i As Integer

            ' The list is refilled from tbMapunit, which must already be loaded, or the DataView
            ' constructor fails.
            Dim dv1 As New DataView(tbMapunit)
            tbMuNames = dv1.ToTable("MuNames", True, "muname", "musym")

            lstSoils.Items.Clear()
            For i = 0 To tbMuNames.Rows.Count - 1
                lstSoils.Items.Add(tbMuNames.Rows(i).Item("muname"))
            Next i
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        End Try


    End Sub

    ''' <summary>
    ''' Performs the same insertion as cmdLoadSelSoil without asking for confirmation. It then
    ''' updates the run and project, refreshes the menus and refills lstSoils.
    ''' </summary>
    Public Sub InsertSoilRecordsOLD()

        Dim strSQL As String = ""
        Dim strFields As String = ""
        Dim strValues As String = ""

        strSQL = "SELECT m.mukey, c.cokey, c.compname, c.comppct_r, c.slope_r, c.slopelenusle_r, c.albedodry_r AS SALB, c.hydgrp AS HSG, ch.desgnvert AS Layer, ([hzdepb_r]-[hzdept_r])/100 AS Z, ch.dbthirdbar_r AS BD, [ch.wfifteenbar_r]/100 AS U, [ch.wthirdbar_r]/100 AS FC, ch.sandtotal_r AS SAN, ch.silttotal_r AS SIL, ch.ph1to1h2o_r AS pH, ch.sumbases_r as SMB, [om_r]/1.7 AS CBN, ch.caco3_r AS CAC, ch.cec7_r AS CEC, [fraggt10_r]+[frag3to10_r] AS ROK, ch.dbovendry_r AS BDD, ([ksat_r]/1000)*3600 AS SC FROM (mapunit.txt m INNER JOIN component.txt c ON m.mukey = c.mukey) INNER JOIN chorizon.txt ch ON c.cokey = ch.cokey WHERE ((m.mukey = ?) AND (ch.hzname <> 'R')) ORDER BY comppct_r DESC, compname ASC, desgnvert ASC;"

        cmdSSURGO = New OleDbCommand(strSQL, cnSSURGO)
        cmdSSURGO.Parameters.AddWithValue("@mukey", If(strMUKey, ""))
        adpSSURGO = New OleDbDataAdapter(cmdSSURGO)
        tbSoilAtts = New DataTable
        adpSSURGO.Fill(tbSoilAtts)

        'Fetch ALMANAC soil definitions to be populated from SSURGO
        cmdALNC = New OleDbCommand("SELECT * from tblSOIL_COMP_Def;", cnALNCDatabase)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        Dim tbSOIL_COMP_Def As DataTable
        tbSOIL_COMP_Def = New DataTable
        adpALNC.Fill(tbSOIL_COMP_Def)


        cmdALNC = New OleDbCommand("SELECT * from tblSOIL_LAYER_Def;", cnALNCDatabase)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        Dim tbSOIL_LAYER_Def As DataTable
        tbSOIL_LAYER_Def = New DataTable
        adpALNC.Fill(tbSOIL_LAYER_Def)

        cmdALNC = New OleDbCommand("SELECT SOIL_ID from tblSOIL_COMP;", cnALNCDatabase)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        Dim tbSOIL_COMP_ID As DataTable
        tbSOIL_COMP_ID = New DataTable
        adpALNC.Fill(tbSOIL_COMP_ID)

        Dim i As Integer
        Dim j As Integer
        Dim strField As String

        ' A soil already present under this SOIL_ID is kept as stored; only the run link and flags
        ' below change.
        If tbSOIL_COMP_ID.Select("SOIL_ID = '" & Replace(strMUKey, "'", "''") & "'").Length = 0 Then
            Dim lstValues As New List(Of Object)
            strFields = "(SOIL_ID, MUNAME, MUSYM"
            strValues = "VALUES (?, ?, ?"

            For i = 0 To tbSOIL_COMP_Def.Rows.Count - 1
                strField = tbSOIL_COMP_Def.Rows(i)("Parameter")
                If tbSOIL_COMP_Def.Rows(i).Item("DefaultSource") = 1 Then
                    strFields = strFields & ", " & strField
                    strValues = strValues & ", " & tbSOIL_COMP_Def.Rows(i).Item("Default")
                ElseIf tbSOIL_COMP_Def.Rows(i).Item("DefaultSource") = 2 Then
                    If IsDBNull(tbSoilAtts.Rows(0).Item(strField)) Then
                        strFields = strFields & ", " & strField
                        strValues = strValues & ", " & tbSOIL_COMP_Def.Rows(i).Item("Default")
                    Else
                        strFields = strFields & ", " & strField
                        strValues = strValues & ", ?"
                        If Strings.Left(tbSOIL_COMP_Def.Rows(i).Item("DataType"), 4) = "Text" Then
                            lstValues.Add(CStr(tbSoilAtts.Rows(0).Item(strField)))
                        Else
                            lstValues.Add(tbSoilAtts.Rows(0).Item(strField))
                        End If
                    End If
                End If
            Next i

            strFields = strFields & ")"
            strValues = strValues & ")"

            'Since no soil is defined, add SOIL_COMP record
            strSQL = "INSERT INTO tblSOIL_COMP " & strFields & " " & strValues & ";"

            cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
            cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
            cmdALNC.Parameters.AddWithValue("@MUNAME", If(strMUNAME, ""))
            cmdALNC.Parameters.AddWithValue("@MUSYM", If(strMUSYM, ""))
            For j = 0 To lstValues.Count - 1
                cmdALNC.Parameters.AddWithValue("@VAL" & j, lstValues(j))
            Next j
            cmdALNC.ExecuteNonQuery()


            'Add SOIL_LAYER records based on horizon data from SSURGO
            Dim nLayer As Integer
            Dim nLayerLast As Integer
            nLayer = 0
            nLayerLast = 0

            ' Stops at the first Layer that is not above the previous one, so only the top-ranked
            ' component's horizons are written.
            For i = 0 To tbSoilAtts.Rows.Count - 1
                nLayer = tbSoilAtts.Rows(i).Item("Layer")
                If nLayer <= nLayerLast Then
                    Exit For
                End If

                strFields = "(SOIL_ID"
                strValues = "VALUES (?"
                lstValues.Clear()

                For j = 0 To tbSOIL_LAYER_Def.Rows.Count - 1
                    strField = tbSOIL_LAYER_Def.Rows(j)("Parameter")

                    If tbSOIL_LAYER_Def.Rows(j).Item("DefaultSource") = 1 Then
                        strFields = strFields & ", " & strField
                        strValues = strValues & ", " & tbSOIL_LAYER_Def.Rows(j).Item("Default")
                    ElseIf tbSOIL_LAYER_Def.Rows(j).Item("DefaultSource") = 2 Then
                        If IsDBNull(tbSoilAtts.Rows(i).Item(strField)) Then
                            strFields = strFields & ", " & strField
                            strValues = strValues & ", " & tbSOIL_LAYER_Def.Rows(j).Item("Default")
                        Else
                            strFields = strFields & ", " & strField
                            strValues = strValues & ", ?"
                            lstValues.Add(tbSoilAtts.Rows(i).Item(strField))
                        End If
                    End If
                Next j

                strFields = strFields & ")"
                strValues = strValues & ")"

                'Add SOIL_LAYER record 
                strSQL = "INSERT INTO tblSOIL_LAYER " & strFields & " " & strValues & ";"

                cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
                cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
                For j = 0 To lstValues.Count - 1
                    cmdALNC.Parameters.AddWithValue("@VAL" & j, lstValues(j))
                Next j
                cmdALNC.ExecuteNonQuery()

                nLayerLast = nLayer
            Next i

            strSQL = "UPDATE tblSOIL_COMP SET NLAYER = " & nLayerLast & " WHERE SOIL_ID = ?"

            cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
            cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
            cmdALNC.ExecuteNonQuery()

        End If

        'Now add soil id to run
        strSQL = "UPDATE tblALMANAC_RUN SET SOIL_ID = ? WHERE PROJ_ID = " & intProjID & ";"

        cmdALNC = New OleDbCommand(strSQL, cnALNCDatabase)
        cmdALNC.Parameters.AddWithValue("@SOIL_ID", If(strMUKey, ""))
        cmdALNC.ExecuteNonQuery()

        cmdALNC = New OleDbCommand("UPDATE tblALMANAC_PROJ SET DONESOILS = 1, DONEWEATHER = 0 WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
        cmdALNC.ExecuteNonQuery()

        MsgBox("Please proceed to weather definition.", MsgBoxStyle.Information, "ALMANAC")
        bDoneSoils = True
        bDoneWeather = False 'Since soil is associated with weather, if any changes have been made, the weather needs to be defined again.
        Call EnableMenus(True, True, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bALNCRun, False)

        Dim dv1 As New DataView(tbMapunit)
        tbMuNames = dv1.ToTable("MuNames", True, "muname", "musym")

        lstSoils.Items.Clear()
        For i = 0 To tbMuNames.Rows.Count - 1
            lstSoils.Items.Add(tbMuNames.Rows(i).Item("muname"))
        Next i

    End Sub

    Private Sub cmdLatLon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLatLon.Click
        frmLatLonForm = New frmLatLon
        frmLatLonForm.ShowDialog()

        ' bolUpdateField is public so that frmLatLon can set it while shown modally. It is read
        ' only after that dialog returns.
        ' Declining to delete the current field ends the pick with that field kept.
        If bolUpdateField AndAlso MakeNewFieldShapefile() Then
            ' Under Option Strict Off the text box strings convert implicitly to Double, so text
            ' that is not a number throws here. y takes the latitude and x the longitude.
            Dim pointField As New MapWinGIS.Point
            pointField.y = txtLat.Text
            pointField.x = txtLon.Text
            frmMain.UpdateFieldShape(pointField)
        End If

        ' The connection and the form are closed whether or not a point was placed.
        cnSSURGO.Close()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns False only when a field already exists and the user keeps it; an existing field is
    ''' detected by field.dbf. Otherwise frmMain.sfField is left in editing mode, either with its
    ''' shape at index 0 deleted or as a new point shapefile. Either way, a fresh empty point shape
    ''' is placed in frmMain.shpField for the caller to fill.
    ''' </summary>
    Private Function MakeNewFieldShapefile() As Boolean

        Dim shpFieldWork As New MapWinGIS.Shape

        If System.IO.File.Exists(strALNCProjPath & "\GIS\field.dbf") Then
            If MsgBox("Do you want to delete your current field location?", MsgBoxStyle.YesNo, "New Field") = MsgBoxResult.Yes Then
                frmMain.sfField.StartEditingShapes(True)
                frmMain.sfField.EditDeleteShape(0)
            Else
                MsgBox("Yout current location will be saved.", MsgBoxStyle.Information, "ALMANAC")
                Return False
            End If
        Else
            frmMain.sfField = New MapWinGIS.Shapefile
            frmMain.sfField.CreateNew(strALNCProjPath & "\GIS\" & "field.shp", ShpfileType.SHP_POINT)
            frmMain.sfField.StartEditingShapes(True)

            ' A new shapefile gets one string attribute, FieldName, 24 characters wide, inserted
            ' at index 0.
            Dim fldApplication As New MapWinGIS.Field
            fldApplication.Name = "FieldName"
            fldApplication.Type = FieldType.STRING_FIELD
            fldApplication.Width = 24
            frmMain.sfField.EditInsertField(fldApplication, 0)
        End If


        frmMain.shpField = New MapWinGIS.Shape
        frmMain.shpField.Create(ShpfileType.SHP_POINT)
        Return True

    End Function

End Class
End Namespace
