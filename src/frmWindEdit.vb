Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Imports ADODB
Imports ADOX.Catalog
Imports ADOX
Imports System.Data.DataTable
Imports System.Data.DataRowView
Imports System.Data.DataView


Namespace Almanac
''' <summary>
''' Editor for tblWINDMO. It shows one station row at a time, with its monthly values for the
''' parameter chosen in cboParam, and writes edits back to the dataset and then to the database.
''' </summary>
Public Class frmWindEdit
    Dim dsAlmanacDb As New dsAlmanacDb
    Dim daWINDMO As dsAlmanacDbTableAdapters.tblWINDMOTableAdapter
    Dim dvTableView As DataView
    Dim drvRowView As DataRowView
    Dim daWINDMODef As dsAlmanacDbTableAdapters.tblWINDMO_DefTableAdapter
    Dim daWINDMODefault As dsAlmanacDbTableAdapters.tblWINDMO_DefaultTableAdapter
    Dim frmLoaded As Boolean = False ' used so that cbo select event doesn't fire before form load
    Dim strCurrWINDMO As String
    Dim intCurrRow As Integer
    Private Const cntBindings As Integer = 30

    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htUnits As New Hashtable
    Private htDef As New Hashtable
    Dim adpApexGDB As OleDbDataAdapter
    Dim cmdApexGDB As OleDbCommand

    Dim colStation As Integer
    Dim colState As Integer

    Private Sub frmWindEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub frmWindEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctr As Integer

        ' Use data adapter
        daWINDMO = New dsAlmanacDbTableAdapters.tblWINDMOTableAdapter
        daWINDMO.Connection = cnALNC2011
        daWINDMO.Fill(dsAlmanacDb.tblWINDMO)

        ' Set the value of the Auto Increment Seed to the last BAS ID number in the database, so that when a new reocord
        ' is createed the value of the WND ID field is the next unique number.
        Dim EntireDataTable As DataRow() = dsAlmanacDb.tblWINDMO.Select("WND_ID >= 0", "WND_ID ASC")
        ' Sorting by WND_ID ascending and taking the last element gives the highest ID; for IDs 3,
        ' 7 and 12 the seed becomes 12. At least one row must have WND_ID >= 0, or the index is -1
        ' and this throws.
        dsAlmanacDb.tblWINDMO.WND_IDColumn.AutoIncrementSeed = EntireDataTable(EntireDataTable.Length - 1).Item(0)

        ' Use data adapter
        daWINDMODefault = New dsAlmanacDbTableAdapters.tblWINDMO_DefaultTableAdapter
        daWINDMODefault.Connection = cnALNC2011
        daWINDMODefault.Fill(dsAlmanacDb.tblWINDMO_Default)

        ' These ordinals must be set before RefreshStationList runs, because it reads them to
        ' build the list items.
        colStation = dsAlmanacDb.tblWINDMO.STATIONColumn.Ordinal
        colState = dsAlmanacDb.tblWINDMO.STATEColumn.Ordinal

        ' Populate list of stations in APEX.mdb
        RefreshStationList("")

        ' Use data adapter
        daWINDMODef = New dsAlmanacDbTableAdapters.tblWINDMO_DefTableAdapter
        daWINDMODef.Connection = cnALNC2011
        daWINDMODef.Fill(dsAlmanacDb.tblWINDMO_Def)
        ' Each Parameter value in tblWINDMO_Def must be unique, since Hashtable.Add throws on a
        ' duplicate key.
        For ctr = 0 To dsAlmanacDb.tblWINDMO_Def.Rows.Count - 1
            htMax.Add(dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Parameter"), dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("MAX"))
            htMin.Add(dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Parameter"), dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("MIN"))
            htDescription.Add(dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Parameter"), dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Description"))
            htUnits.Add(dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Parameter"), dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Units"))
            htDef.Add(dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Parameter"), dsAlmanacDb.tblWINDMO_Def.Rows(ctr).Item("Def"))
        Next

        ' Set Units
        lblWeatherUnits.Text = htUnits.Item(cboParam.Text)

        ' Set tool tips
        SetToolTips("WVL")

        ' Opens in browse mode: fields are read-only and only Edit, Add, Delete and Exit are
        ' enabled.
        SetEditMode(False)

        ' Set last on purpose. RefreshStationList sets cboParam before any station is selected, so
        ' the handler must not run until drvRowView and the hashtables are filled.
        frmLoaded = True
    End Sub

    ''' <summary>
    ''' Loads the selected station into the form. It is also called directly with Nothing arguments,
    ''' which works because neither argument is read.
    ''' </summary>
    Private Sub lstStation_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstStation.SelectedValueChanged
        ' Items have the form "ST: Station" from RefreshStationList. For "TX: Temple", Left(2)
        ' gives "TX" and dropping the first 4 characters gives "Temple". This split assumes a
        ' state code of exactly two characters, which cmdAdd_Click requires.
        Dim strState As String = Strings.Left(lstStation.SelectedItem, 2)
        Dim strStation As String = Strings.Right(lstStation.SelectedItem, Len(lstStation.SelectedItem) - 4)

        dvTableView = New DataView(dsAlmanacDb.tblWINDMO)

        ' Single quotes are doubled so the value stays one RowFilter literal; O'Neill becomes
        ' 'O''Neill'.
        dvTableView.RowFilter = "STATE = '" & Replace(strState, "'", "''") & "' AND STATION = '" & Replace(strStation, "'", "''") & "'"
        dvTableView.AllowDelete = True
        dvTableView.AllowEdit = True
        dvTableView.AllowNew = True

        ' Only the first match is used. If STATE plus STATION repeats, the other rows are never
        ' shown; if nothing matches, Item(0) throws.
        drvRowView = dvTableView.Item(0)

        txtWID.Text = drvRowView("WND_ID")
        txtSTATE.Text = drvRowView("STATE")
        txtLAT.Text = drvRowView("LAT")
        txtLON.Text = drvRowView("LON")
        txtELEV.Text = drvRowView("ELEV")

        ' Monthly columns are named parameter plus a two-digit month, so DIR3 in July is
        ' "DIR3_07".
        txtJan.Text = drvRowView.Item(cboParam.Text & "_01")
        txtFeb.Text = drvRowView.Item(cboParam.Text & "_02")
        txtMar.Text = drvRowView.Item(cboParam.Text & "_03")
        txtApr.Text = drvRowView.Item(cboParam.Text & "_04")
        txtMay.Text = drvRowView.Item(cboParam.Text & "_05")
        txtJun.Text = drvRowView.Item(cboParam.Text & "_06")
        txtJul.Text = drvRowView.Item(cboParam.Text & "_07")
        txtAug.Text = drvRowView.Item(cboParam.Text & "_08")
        txtSep.Text = drvRowView.Item(cboParam.Text & "_09")
        txtOct.Text = drvRowView.Item(cboParam.Text & "_10")
        txtNov.Text = drvRowView.Item(cboParam.Text & "_11")
        txtDec.Text = drvRowView.Item(cboParam.Text & "_12")

    End Sub

    ''' <summary>
    ''' Runs before the selection changes. It stores the boxes under the parameter still shown,
    ''' because the change handler then overwrites the boxes with the new parameter's values.
    ''' </summary>
    Private Sub cboParam_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboParam.DropDown
        drvRowView.Item(cboParam.Text & "_01") = txtJan.Text
        drvRowView.Item(cboParam.Text & "_02") = txtFeb.Text
        drvRowView.Item(cboParam.Text & "_03") = txtMar.Text
        drvRowView.Item(cboParam.Text & "_04") = txtApr.Text
        drvRowView.Item(cboParam.Text & "_05") = txtMay.Text
        drvRowView.Item(cboParam.Text & "_06") = txtJun.Text
        drvRowView.Item(cboParam.Text & "_07") = txtJul.Text
        drvRowView.Item(cboParam.Text & "_08") = txtAug.Text
        drvRowView.Item(cboParam.Text & "_09") = txtSep.Text
        drvRowView.Item(cboParam.Text & "_10") = txtOct.Text
        drvRowView.Item(cboParam.Text & "_11") = txtNov.Text
        drvRowView.Item(cboParam.Text & "_12") = txtDec.Text
    End Sub

    Private Sub cboParam_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboParam.SelectedValueChanged
        ' Skips the handler during load, when drvRowView and the hashtables may not be set yet.
        If frmLoaded = True Then
            txtJan.Text = drvRowView.Item(cboParam.Text & "_01")
            txtFeb.Text = drvRowView.Item(cboParam.Text & "_02")
            txtMar.Text = drvRowView.Item(cboParam.Text & "_03")
            txtApr.Text = drvRowView.Item(cboParam.Text & "_04")
            txtMay.Text = drvRowView.Item(cboParam.Text & "_05")
            txtJun.Text = drvRowView.Item(cboParam.Text & "_06")
            txtJul.Text = drvRowView.Item(cboParam.Text & "_07")
            txtAug.Text = drvRowView.Item(cboParam.Text & "_08")
            txtSep.Text = drvRowView.Item(cboParam.Text & "_09")
            txtOct.Text = drvRowView.Item(cboParam.Text & "_10")
            txtNov.Text = drvRowView.Item(cboParam.Text & "_11")
            txtDec.Text = drvRowView.Item(cboParam.Text & "_12")

            SetToolTips(cboParam.Text)
            ' A units value of "NA" shows as a blank label instead of the literal text.
            If htUnits.Item(cboParam.Text) = "NA" Then
                lblWeatherUnits.Text = ""
            Else
                lblWeatherUnits.Text = htUnits.Item(cboParam.Text)
            End If
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        ' Reverts the row to its values at BeginEdit. The reload that follows repaints the boxes
        ' from the reverted row.
        drvRowView.CancelEdit()
        lstStation_SelectedValueChanged(Nothing, Nothing)

        SetEditMode(False)
    End Sub

    ''' <summary>
    ''' Copies the matching tblWINDMO_Default row into the current row and the boxes. Nothing
    ''' changes if the station has no default row.
    ''' </summary>
    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
        Dim ctr As Integer
        Dim strState As String = Strings.Left(lstStation.SelectedItem, 2)
        Dim strStation As String = Strings.Right(lstStation.SelectedItem, Len(lstStation.SelectedItem) - 4)
        ' The station is matched by STATE and STATION, not by WND_ID, so the default row may have
        ' a different ID.
        Dim foundRows As DataRow() = dsAlmanacDb.tblWINDMO_Default.Select("STATE = '" & Replace(strState, "'", "''") & "' AND STATION = '" & Replace(strStation, "'", "''") & "'")
        If foundRows.Length >= 1 Then
            ' Copies every column but WND_ID (column 0) by name: the default table holds WND_ID
            ' last and DATETOUCHED before it.
            For ctr = 1 To dsAlmanacDb.tblWINDMO_Default.Columns.Count - 2
                drvRowView.Item(ctr) = foundRows(0).Item(dsAlmanacDb.tblWINDMO.Columns(ctr).ColumnName)
            Next

            ' The boxes are refreshed too, because Save writes the boxes back over the row.
            txtSTATE.Text = foundRows(0).Item("STATE")
            txtLAT.Text = foundRows(0).Item("LAT")
            txtLON.Text = foundRows(0).Item("LON")
            txtELEV.Text = foundRows(0).Item("ELEV")

            txtJan.Text = foundRows(0).Item(cboParam.Text & "_01")
            txtFeb.Text = foundRows(0).Item(cboParam.Text & "_02")
            txtMar.Text = foundRows(0).Item(cboParam.Text & "_03")
            txtApr.Text = foundRows(0).Item(cboParam.Text & "_04")
            txtMay.Text = foundRows(0).Item(cboParam.Text & "_05")
            txtJun.Text = foundRows(0).Item(cboParam.Text & "_06")
            txtJul.Text = foundRows(0).Item(cboParam.Text & "_07")
            txtAug.Text = foundRows(0).Item(cboParam.Text & "_08")
            txtSep.Text = foundRows(0).Item(cboParam.Text & "_09")
            txtOct.Text = foundRows(0).Item(cboParam.Text & "_10")
            txtNov.Text = foundRows(0).Item(cboParam.Text & "_11")
            txtDec.Text = foundRows(0).Item(cboParam.Text & "_12")
        Else
            MsgBox("The weather station " & lstStation.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ALMANAC")
        End If
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        'Delete a record from the database and from the dataset
        If MsgBox("Are you sure you want to delete the curret weather station?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
            ' The list rebuild below shows WVL: switch to it while the row can still be read.
            cboParam.SelectedItem = "WVL"
            ' Removes the row from the database by its WND_ID, in column 0. The dataset is then
            ' brought in line with it.
            daWINDMO.Delete(drvRowView.Item(0))

            drvRowView.BeginEdit()
            drvRowView.Delete()
            ' Reloads the table from the database, so the seed below is taken from the rows that
            ' remain.
            daWINDMO.Fill(dsAlmanacDb.tblWINDMO)

            ' Set the value of the Auto Increment Seed to the last BAS ID number in the database, so that when a new reocord
            ' is createed the value of the WND ID field is the next unique number.
            Dim EntireDataTable As DataRow() = dsAlmanacDb.tblWINDMO.Select("WND_ID >= 0", "WND_ID ASC")
            dsAlmanacDb.tblWINDMO.WND_IDColumn.AutoIncrementSeed = EntireDataTable(EntireDataTable.Length - 1).Item(0)

            ' Now flush out the cancel changes. 
            drvRowView.EndEdit()
            ' Accepting changes drops the deleted row from the table, so a later Update does not
            ' send the delete again.
            dsAlmanacDb.tblWINDMO.AcceptChanges()
            ' The list is rebuilt and the first station is reselected, because the deleted row can
            ' no longer be shown.
            RefreshStationList("")
            SetEditMode(False)
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        SetEditMode(True)
        ' BeginEdit starts the point that Cancel Edits returns to with CancelEdit.
        drvRowView.BeginEdit()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SetEditMode(False)

        ' Write new records into APEX database
        drvRowView.Item("WND_ID") = txtWID.Text
        drvRowView.Item("STATE") = txtSTATE.Text
        drvRowView.Item("LAT") = txtLAT.Text
        drvRowView.Item("LON") = txtLON.Text
        drvRowView.Item("ELEV") = txtELEV.Text
     
        ' Only the parameter now shown is read from the boxes. Other parameters were already
        ' stored by the DropDown handler when the user switched away.
        drvRowView.Item(cboParam.Text & "_01") = txtJan.Text
        drvRowView.Item(cboParam.Text & "_02") = txtFeb.Text
        drvRowView.Item(cboParam.Text & "_03") = txtMar.Text
        drvRowView.Item(cboParam.Text & "_04") = txtApr.Text
        drvRowView.Item(cboParam.Text & "_05") = txtMay.Text
        drvRowView.Item(cboParam.Text & "_06") = txtJun.Text
        drvRowView.Item(cboParam.Text & "_07") = txtJul.Text
        drvRowView.Item(cboParam.Text & "_08") = txtAug.Text
        drvRowView.Item(cboParam.Text & "_09") = txtSep.Text
        drvRowView.Item(cboParam.Text & "_10") = txtOct.Text
        drvRowView.Item(cboParam.Text & "_11") = txtNov.Text
        drvRowView.Item(cboParam.Text & "_12") = txtDec.Text

        drvRowView.EndEdit()

        ' Sends the dataset changes first, then passes WND_ID, columns 126 through 209 and WND_ID
        ' again by position, so those column positions must not move.
        daWINDMO.Update(dsAlmanacDb.tblWINDMO)
        daWINDMO.UpdateSecond(drvRowView.Item(0), drvRowView.Item(126), drvRowView.Item(127), drvRowView.Item(128), drvRowView.Item(129), drvRowView.Item(130), drvRowView.Item(131), drvRowView.Item(132), drvRowView.Item(133), drvRowView.Item(134), drvRowView.Item(135), drvRowView.Item(136), drvRowView.Item(137), drvRowView.Item(138), drvRowView.Item(139), drvRowView.Item(140), drvRowView.Item(141), drvRowView.Item(142), drvRowView.Item(143), drvRowView.Item(144), drvRowView.Item(145), drvRowView.Item(146), drvRowView.Item(147), drvRowView.Item(148), drvRowView.Item(149), drvRowView.Item(150), drvRowView.Item(151), drvRowView.Item(152), drvRowView.Item(153), drvRowView.Item(154), drvRowView.Item(155), drvRowView.Item(156), drvRowView.Item(157), drvRowView.Item(158), drvRowView.Item(159), drvRowView.Item(160), drvRowView.Item(161), drvRowView.Item(162), drvRowView.Item(163), drvRowView.Item(164), drvRowView.Item(165), drvRowView.Item(166), drvRowView.Item(167), drvRowView.Item(168), drvRowView.Item(169), drvRowView.Item(170), drvRowView.Item(171), drvRowView.Item(172), drvRowView.Item(173), drvRowView.Item(174), drvRowView.Item(175), drvRowView.Item(176), drvRowView.Item(177), drvRowView.Item(178), drvRowView.Item(179), drvRowView.Item(180), drvRowView.Item(181), drvRowView.Item(182), drvRowView.Item(183), drvRowView.Item(184), drvRowView.Item(185), drvRowView.Item(186), drvRowView.Item(187), drvRowView.Item(188), drvRowView.Item(189), drvRowView.Item(190), drvRowView.Item(191), drvRowView.Item(192), drvRowView.Item(193), drvRowView.Item(194), drvRowView.Item(195), drvRowView.Item(196), drvRowView.Item(197), drvRowView.Item(198), drvRowView.Item(199), drvRowView.Item(200), drvRowView.Item(201), drvRowView.Item(202), drvRowView.Item(203), drvRowView.Item(204), drvRowView.Item(205), drvRowView.Item(206), drvRowView.Item(207), drvRowView.Item(208), drvRowView.Item(209), drvRowView.Item(0))
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim i As Integer
        Dim drvRowViewNew As DataRowView
        Dim foundRows As DataRow()
        Dim strNewWeather As String = ""
        Dim strState As String
        Dim strWeatherParams As String = ""
        Dim boolGoodName As Boolean

        ' Iterate through the columns of the current row of data and copy their values to the new row
        ' Note that this assumes that the new row can accept all the values of the old row. I.e., the new row
        ' and the current row have the same constraints
        drvRowViewNew = dvTableView.AddNew
        ' The new row starts as a copy of the selected station. Cancelling it below discards it
        ' from the view.
        drvRowViewNew.BeginEdit()

        ' Copies all 211 columns, 0 to 210, by index. The copied WND_ID, STATION and STATE are
        ' replaced further down.
        For i = 0 To 210
            drvRowViewNew.Item(i) = drvRowView.Item(i)
        Next

        ' Get the name of the new station
        boolGoodName = False
        Do While boolGoodName = False
            ' InputBox returns an empty string both for Cancel and for an empty entry, and either
            ' one ends the add.
            strNewWeather = InputBox("Enter the new weather station name:", "Weather Station Name", "NewWeather")

            ' Check to see if the name entered is valid - non zero length
            If strNewWeather.Length = 0 Then
                ' If user presses "cancel" then cancel adding a new station, revert control back to edit browser
                SetEditMode(False)

                ' Cancel changes and bail out of procedure
                drvRowViewNew.CancelEdit()
                Exit Sub
            End If

            ' User specifies a state for the weather station that they are adding
            strState = InputBox("Enter the state ID (e.g., TX) for the weather station:", "Weather Station State", "TX")

            ' Check to see if the name entered is valid - non zero length
            If strState.Length = 0 Then
                ' If user presses "cancel" then cancel adding a new station, revert control back to edit browser
                SetEditMode(False)

                ' Cancel changes and bail out of procedure
                drvRowViewNew.CancelEdit()
                Exit Sub
            End If

            ' Check to see if the station name specified already exists (for the state specified)
            foundRows = dsAlmanacDb.tblWINDMO.Select("STATE = '" & Replace(strState, "'", "''") & "' AND STATION = '" & Replace(strNewWeather, "'", "''") & "'")

            ' On a duplicate, the loop asks again for both the name and the state.
            If strState.Length <> 2 Then
                MsgBox("The state ID must be exactly two characters.", MsgBoxStyle.Information, "ALMANAC")
            ElseIf foundRows.Length > 0 Then
                MsgBox("The station name '" & strNewWeather & "' already exists for the state '" & strState & "'", MsgBoxStyle.Information, "ALMANAC")
            Else
                ' We should be good, as long as there are no nasty characters that we need to trap!
                boolGoodName = True

                ' Add the name of the new station
                drvRowViewNew.Item("STATION") = strNewWeather

                ' Add the state for the new station (specified by the user above)
                drvRowViewNew.Item("STATE") = strState
            End If
        Loop

        ' Set the value of the Auto Increment Seed to the last WND ID number in the database, so that when a new record
        ' is updated to the database it will have a unique value for the WND ID field.
        foundRows = dsAlmanacDb.tblWINDMO.Select("WND_ID >= 0", "WND_ID ASC")
        ' The new ID is the highest existing ID plus one; with 12 as the highest, the new row gets
        ' 13.
        drvRowViewNew.Item(0) = foundRows(foundRows.Length - 1).Item(0) + 1

        ' End the editing process of the new row, and commit changes into the dataset
        drvRowViewNew.EndEdit()

        ' Update dataset to refect changes in the actual list of stations
        RefreshStationList(strNewWeather)
        lstStation.SelectedItem = strState & ": " & strNewWeather

        ' *** INSERT A NEW WEATHER STATION INTO THE APEX.mdb DATABASE ***

        daWINDMO.Update(dsAlmanacDb.tblWINDMO)
        daWINDMO.UpdateSecond(drvRowView.Item(0), drvRowView.Item(126), drvRowView.Item(127), drvRowView.Item(128), drvRowView.Item(129), drvRowView.Item(130), drvRowView.Item(131), drvRowView.Item(132), drvRowView.Item(133), drvRowView.Item(134), drvRowView.Item(135), drvRowView.Item(136), drvRowView.Item(137), drvRowView.Item(138), drvRowView.Item(139), drvRowView.Item(140), drvRowView.Item(141), drvRowView.Item(142), drvRowView.Item(143), drvRowView.Item(144), drvRowView.Item(145), drvRowView.Item(146), drvRowView.Item(147), drvRowView.Item(148), drvRowView.Item(149), drvRowView.Item(150), drvRowView.Item(151), drvRowView.Item(152), drvRowView.Item(153), drvRowView.Item(154), drvRowView.Item(155), drvRowView.Item(156), drvRowView.Item(157), drvRowView.Item(158), drvRowView.Item(159), drvRowView.Item(160), drvRowView.Item(161), drvRowView.Item(162), drvRowView.Item(163), drvRowView.Item(164), drvRowView.Item(165), drvRowView.Item(166), drvRowView.Item(167), drvRowView.Item(168), drvRowView.Item(169), drvRowView.Item(170), drvRowView.Item(171), drvRowView.Item(172), drvRowView.Item(173), drvRowView.Item(174), drvRowView.Item(175), drvRowView.Item(176), drvRowView.Item(177), drvRowView.Item(178), drvRowView.Item(179), drvRowView.Item(180), drvRowView.Item(181), drvRowView.Item(182), drvRowView.Item(183), drvRowView.Item(184), drvRowView.Item(185), drvRowView.Item(186), drvRowView.Item(187), drvRowView.Item(188), drvRowView.Item(189), drvRowView.Item(190), drvRowView.Item(191), drvRowView.Item(192), drvRowView.Item(193), drvRowView.Item(194), drvRowView.Item(195), drvRowView.Item(196), drvRowView.Item(197), drvRowView.Item(198), drvRowView.Item(199), drvRowView.Item(200), drvRowView.Item(201), drvRowView.Item(202), drvRowView.Item(203), drvRowView.Item(204), drvRowView.Item(205), drvRowView.Item(206), drvRowView.Item(207), drvRowView.Item(208), drvRowView.Item(209), drvRowView.Item(0))

        ' Exit edit mode
        SetEditMode(False)
    End Sub

    ''' <summary>
    ''' Switches the form between browse and edit. Editing fields and moving to another station or
    ''' action are mutually exclusive.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        txtLAT.ReadOnly = Not IsEdit
        txtLON.ReadOnly = Not IsEdit
        txtELEV.ReadOnly = Not IsEdit
       
        ' cboParam is enabled only while editing, so the DropDown write-back happens only inside a
        ' BeginEdit.
        cboParam.Enabled = IsEdit
        
        txtJan.ReadOnly = Not IsEdit
        txtFeb.ReadOnly = Not IsEdit
        txtMar.ReadOnly = Not IsEdit
        txtApr.ReadOnly = Not IsEdit
        txtMay.ReadOnly = Not IsEdit
        txtJun.ReadOnly = Not IsEdit
        txtJul.ReadOnly = Not IsEdit
        txtAug.ReadOnly = Not IsEdit
        txtSep.ReadOnly = Not IsEdit
        txtOct.ReadOnly = Not IsEdit
        txtNov.ReadOnly = Not IsEdit
        txtDec.ReadOnly = Not IsEdit

        ' Only makes sense to allow users to select another station when they are in browse mode.
        lstStation.Enabled = Not IsEdit

        ' ISEdit determines the state of all the control buttons...if  you are editing the various fields, then 
        ' you cannot Edit, Add or Delete, move to another station, you CAN only Cancel or SAve
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
    End Sub

    ''' <summary>
    ''' Rebuilds the station list from tblWINDMO and resets the parameter to WVL. The argument is
    ''' only tested for being empty.
    ''' </summary>
    Sub RefreshStationList(ByVal strNewWeather As String)
        Dim rowctr As Integer

        ' Empty list so that we can repopulate
        lstStation.Items.Clear()

        ' Get list of weather stations currently in database specified in the form
        For rowctr = 0 To dsAlmanacDb.tblWINDMO.Rows.Count - 1
            ' The "STATE: STATION" format here is what the handlers split apart with Left(2) and
            ' by dropping 4 characters.
            lstStation.Items.Add(dsAlmanacDb.tblWINDMO.Rows(rowctr).Item(colState) & ": " & dsAlmanacDb.tblWINDMO.Rows(rowctr).Item(colStation))
        Next
        ' During load this runs while frmLoaded is False, so the parameter change handler does not
        ' repaint the boxes.
        cboParam.SelectedItem = ("WVL")

        ' When not adding a new record to the database, default to the first station in the list
        If strNewWeather = "" Then
            ' Selecting index 0 raises SelectedValueChanged, which sets drvRowView. With an empty
            ' table this index is out of range.
            lstStation.SelectedIndex = 0
        End If
        ' Always sort list of stations
        lstStation.Sorted = True
    End Sub

    ''' <summary>
    ''' Shows the allowed range for the chosen parameter on all twelve month boxes, as
    ''' "&lt;Description&gt;: Min &lt;MIN&gt; Max &lt;MAX&gt;". The Def text goes into txtDef.
    ''' </summary>
    Private Sub SetToolTips(ByVal theFieldName As String)
        Dim strTip As String
        Dim strDefTip As String
        ' Set tool tips to show range of possible values that can be entered in the database
        strTip = htDescription.Item(theFieldName) & ": Min " & htMin.Item(theFieldName) & " Max " & htMax.Item(theFieldName)
        strDefTip = htDef.Item(theFieldName)

        ToolTip1.SetToolTip(txtJan, strTip)
        ToolTip1.SetToolTip(txtFeb, strTip)
        ToolTip1.SetToolTip(txtMar, strTip)
        ToolTip1.SetToolTip(txtApr, strTip)
        ToolTip1.SetToolTip(txtMay, strTip)
        ToolTip1.SetToolTip(txtJun, strTip)
        ToolTip1.SetToolTip(txtJul, strTip)
        ToolTip1.SetToolTip(txtAug, strTip)
        ToolTip1.SetToolTip(txtSep, strTip)
        ToolTip1.SetToolTip(txtOct, strTip)
        ToolTip1.SetToolTip(txtNov, strTip)
        ToolTip1.SetToolTip(txtDec, strTip)
        txtDef.Text = strDefTip
    End Sub

    ''' <summary>
    ''' Checks one month box against the MIN and MAX of strParam. An empty box, an out-of-range
    ''' value or text that CDbl cannot convert puts theDefValue back into the box.
    ''' </summary>
    Private Sub InputValidation_Weather(ByVal strParam As String, ByVal theTextBox As TextBox, ByVal hashTabMax As Hashtable, ByVal hashTabMin As Hashtable, ByRef theDefValue As String)
        On Error GoTo ErrHandler

        ' Every parameter in cboParam needs a row in tblWINDMO_Def. A missing key returns Nothing,
        ' which converts to 0 for the limit.
        Dim maxThresh As Double = hashTabMax(strParam)
        Dim minThresh As Double = hashTabMin(strParam)

        ' Verify that the value can be read in as a double.
        ' Verify value within acceptable range
        If theTextBox.Text = "" Then
            MsgBox("You must eneter a value for this parameter.", vbOKOnly + vbInformation, "ALMANAC")
            ' Put the default value back into the screen
            theTextBox.Text = theDefValue

        ElseIf theTextBox.Text <> "" Then
            ' Both limits are inclusive, so a value equal to MIN or MAX is accepted.
            If CDbl(theTextBox.Text) < minThresh Or CDbl(theTextBox.Text) > maxThresh Then
                MsgBox(strParam & " should be >= " & hashTabMin(strParam) & " and <= " & hashTabMax(strParam), vbOKOnly + vbExclamation, "ALMANAC")

                ' Put the default value back into the screen
                theTextBox.Text = theDefValue
            End If
        End If

        Exit Sub

' Reached when CDbl fails on non-numeric text, among other errors. The box is still reset, so no
' unparsable text stays on screen.
ErrHandler:
        MsgBox("Error In frmWeatherEdit.InputValidation_Weather()" & vbCrLf & Err.Description, vbOKOnly Or vbInformation, "Error In Input Validation")
        theTextBox.Text = theDefValue
    End Sub

    Private Sub txtJan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJan.Leave
        ' The fallback is the value already stored in the row for this month, not the default
        ' table value. A rejected entry therefore returns to the last stored value.
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_01")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtFeb_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeb.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_02")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtMar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMar.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_03")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtApr_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApr.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_04")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtMay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMay.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_05")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtJun_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJun.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_06")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtJul_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJul.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_07")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtAug_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAug.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_08")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtSep_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSep.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_09")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtOct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOct.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_10")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtNov_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNov.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_11")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

    Private Sub txtDec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDec.Leave
        Dim strDef As String = drvRowView.Item(cboParam.Text & "_12")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, strDef)
    End Sub

End Class
End Namespace
