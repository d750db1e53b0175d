' Edits the monthly weather parameters of stations kept in tblWPM1MO, loading tables through table
' adapters on the shared connection mGlobals.cnALNC2011. Load fills the station, default and
' definition tables, builds the station list and turns the definition rows into hashtables of
' limits, descriptions, units and defaults. Choosing a station binds drvRowView to its row, and
' the twelve month boxes show the columns named by the cboParam code plus a suffix from _01 to
' _12. SetEditMode switches between browsing and editing, and the edit, cancel, default, delete,
' save and add buttons all work on drvRowView. Save and add push the table through Update and then
' UpdateSecond, and each box's Leave handler checks its value against the limits for its
' parameter.
Namespace Almanac
Public Class frmWeatherEdit

    ''' <summary>
    ''' Holds the station, default and definition tables; every view and row view in this form
    ''' points into it.
    ''' </summary>
    Dim dsAlmanacDb As New dsAlmanacDb
    Dim daWPM1MO As dsAlmanacDbTableAdapters.tblWPM1MOTableAdapter
    ''' <summary>
    ''' Rebuilt on each station selection and filtered to that station; cmdAdd_Click also adds new
    ''' rows through it.
    ''' </summary>
    Dim dvTableView As System.Data.DataView
    ''' <summary>
    ''' The current station row, shared by every handler: display, edit, cancel, save, default,
    ''' delete, and the Leave validators, which read their fallback values from it.
    ''' </summary>
    Dim drvRowView As System.Data.DataRowView

    Dim daWPM1MODef As dsAlmanacDbTableAdapters.tblWPM1MO_DefTableAdapter
    Dim daWPM1MODefault As dsAlmanacDbTableAdapters.tblWPM1MO_DefaultTableAdapter

    ''' <summary>
    ''' Set only at the end of Load, so cboParam_SelectedValueChanged does nothing while Load is
    ''' still setting up the list and hashtables.
    ''' </summary>
    Dim frmLoaded As Boolean = False
    Dim strCurrWPM1MO As String
    Dim intCurrRow As Integer
    Const cntBindings As Integer = 30

    ''' <summary>
    ''' Keyed by the Parameter column of tblWPM1MO_Def and filled once in Load; Hashtable.Add throws
    ''' if two definition rows share a Parameter.
    ''' </summary>
    Dim htMax As New Hashtable
    Dim htMin As New Hashtable
    Dim htDescription As New Hashtable
    Dim htUnits As New Hashtable
    Dim htDef As New Hashtable

    Dim adpApexGDB As OleDb.OleDbDataAdapter
    Dim cmdApexGDB As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Column ordinals cached in Load before RefreshStationList uses them to build the list
    ''' entries.
    ''' </summary>
    Dim colStation As Integer
    Dim colState As Integer

    Private Sub frmWeatherEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' The order matters: the station table is filled and the ordinals cached before
    ''' RefreshStationList selects the first station, while the definition hashtables are filled
    ''' only afterwards, which is why the units label and tooltips are set at the end.
    ''' </summary>
    Private Sub frmWeatherEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'NOTE: This line of code loads data into the 'DsAlmanacDb.tblWPM1MO' table. You can move, or remove it, as needed.
        daWPM1MO = New dsAlmanacDbTableAdapters.tblWPM1MOTableAdapter
        daWPM1MO.Connection = mGlobals.cnALNC2011
        daWPM1MO.Fill(Me.dsAlmanacDb.tblWPM1MO)

        Dim drMaxID() As DataRow
        ' Sorted by WPM_ID ascending, so the last element holds the largest ID; an empty result
        ' makes the index -1 and throws.
        drMaxID = Me.dsAlmanacDb.tblWPM1MO.Select("WPM_ID >= 0", "WPM_ID ASC")
        ' For example, stored IDs 3, 7 and 12 give a seed of 12.
        Me.dsAlmanacDb.tblWPM1MO.WPM_IDColumn.AutoIncrementSeed = drMaxID(drMaxID.Length - 1)(0)

        'NOTE: This line of code loads data into the 'DsAlmanacDb.tblWPM1MO_Default' table. You can move, or remove it, as needed.
        daWPM1MODefault = New dsAlmanacDbTableAdapters.tblWPM1MO_DefaultTableAdapter
        daWPM1MODefault.Connection = mGlobals.cnALNC2011
        daWPM1MODefault.Fill(Me.dsAlmanacDb.tblWPM1MO_Default)

        colStation = Me.dsAlmanacDb.tblWPM1MO.STATIONColumn.Ordinal
        colState = Me.dsAlmanacDb.tblWPM1MO.STATEColumn.Ordinal

        ' An empty argument selects the first entry, which fires lstStation_SelectedValueChanged
        ' and sets drvRowView; frmLoaded is still False, so the parameter handler is skipped.
        RefreshStationList("")

        daWPM1MODef = New dsAlmanacDbTableAdapters.tblWPM1MO_DefTableAdapter
        daWPM1MODef.Connection = mGlobals.cnALNC2011
        daWPM1MODef.Fill(Me.dsAlmanacDb.tblWPM1MO_Def)

        For i As Integer = 0 To Me.dsAlmanacDb.tblWPM1MO_Def.Rows.Count - 1
            htMax.Add(Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Parameter"), Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("MAX"))
            htMin.Add(Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Parameter"), Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("MIN"))
            htDescription.Add(Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Parameter"), Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Description"))
            htUnits.Add(Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Parameter"), Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Units"))
            htDef.Add(Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Parameter"), Me.dsAlmanacDb.tblWPM1MO_Def.Rows(i)("Def"))
        Next

        ' RefreshStationList has set cboParam to OBMX by now; unlike
        ' cboParam_SelectedValueChanged, a Units value of "NA" is shown as it stands here.
        lblWeatherUnits.Text = htUnits(Me.cboParam.Text)
        SetToolTips("OBMX")

        SetEditMode(False)

        frmLoaded = True

    End Sub

    ''' <summary>
    ''' In edit mode the station fields and month boxes unlock and the station list locks, so
    ''' drvRowView cannot change during an edit; browse mode does the reverse. txtWID and txtSTATE
    ''' are never unlocked here.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        txtLAT.ReadOnly = Not (IsEdit)
        txtLON.ReadOnly = Not (IsEdit)
        txtELEV.ReadOnly = Not (IsEdit)
        txtTP5.ReadOnly = Not (IsEdit)
        txtTP6.ReadOnly = Not (IsEdit)
        cboParam.Enabled = IsEdit

        txtJan.ReadOnly = Not (IsEdit)
        txtFeb.ReadOnly = Not (IsEdit)
        txtMar.ReadOnly = Not (IsEdit)
        txtApr.ReadOnly = Not (IsEdit)
        txtMay.ReadOnly = Not (IsEdit)
        txtJun.ReadOnly = Not (IsEdit)
        txtJul.ReadOnly = Not (IsEdit)
        txtAug.ReadOnly = Not (IsEdit)
        txtSep.ReadOnly = Not (IsEdit)
        txtOct.ReadOnly = Not (IsEdit)
        txtNov.ReadOnly = Not (IsEdit)
        txtDec.ReadOnly = Not (IsEdit)

        lstStation.Enabled = Not (IsEdit)
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit
        cmdEdit.Enabled = Not (IsEdit)
        cmdDelete.Enabled = Not (IsEdit)
        cmdCancel.Enabled = Not (IsEdit)
        cmdAdd.Enabled = Not (IsEdit)

    End Sub

    Private Sub lstStation_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstStation.SelectedValueChanged

        ' List entries have the form "ST: Name", built by RefreshStationList. Left takes the
        ' state, and Right drops the four-character prefix; for example, "TX: Temple" has length
        ' 10, so Right keeps 6 characters, "Temple".
        Dim theState As String = Microsoft.VisualBasic.Left(lstStation.SelectedItem, 2)
        Dim theStation As String = Microsoft.VisualBasic.Right(lstStation.SelectedItem, Len(lstStation.SelectedItem) - 4)

        dvTableView = New DataView(Me.dsAlmanacDb.tblWPM1MO)
        ' Single quotes are doubled so that names containing an apostrophe still form a valid
        ' RowFilter literal.
        dvTableView.RowFilter = "STATE = '" & Replace(theState, "'", "''") & "' AND STATION = '" & Replace(theStation, "'", "''") & "'"
        dvTableView.AllowDelete = True
        dvTableView.AllowEdit = True
        dvTableView.AllowNew = True

        ' Only the first matching row is used, and no match throws. cmdAdd_Click refuses a
        ' repeated state and station pair, and a state ID that is not two characters.
        drvRowView = dvTableView(0)

        txtWID.Text = drvRowView("WPM_ID")
        txtSTATE.Text = drvRowView("STATE")
        txtLAT.Text = drvRowView("LAT")
        txtLON.Text = drvRowView("LON")
        txtELEV.Text = drvRowView("ELEV")
        txtTP5.Text = drvRowView("TP5")
        txtTP6.Text = drvRowView("TP6")


        ' The column name is the parameter code plus the month suffix; for example, with OBMX
        ' selected, January reads OBMX_01.
        txtJan.Text = drvRowView(cboParam.Text & "_01")
        txtFeb.Text = drvRowView(cboParam.Text & "_02")
        txtMar.Text = drvRowView(cboParam.Text & "_03")
        txtApr.Text = drvRowView(cboParam.Text & "_04")
        txtMay.Text = drvRowView(cboParam.Text & "_05")
        txtJun.Text = drvRowView(cboParam.Text & "_06")

        txtJul.Text = drvRowView(cboParam.Text & "_07")
        txtAug.Text = drvRowView(cboParam.Text & "_08")
        txtSep.Text = drvRowView(cboParam.Text & "_09")
        txtOct.Text = drvRowView(cboParam.Text & "_10")
        txtNov.Text = drvRowView(cboParam.Text & "_11")
        txtDec.Text = drvRowView(cboParam.Text & "_12")

    End Sub

    ''' <summary>
    ''' DropDown fires before the new choice, while cboParam.Text still names the old parameter, so
    ''' the twelve boxes are written into the row under the old code and a switch does not lose
    ''' typed values.
    ''' </summary>
    Private Sub cboParam_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboParam.DropDown

        drvRowView(cboParam.Text & "_01") = txtJan.Text
        drvRowView(cboParam.Text & "_02") = txtFeb.Text
        drvRowView(cboParam.Text & "_03") = txtMar.Text
        drvRowView(cboParam.Text & "_04") = txtApr.Text
        drvRowView(cboParam.Text & "_05") = txtMay.Text
        drvRowView(cboParam.Text & "_06") = txtJun.Text

        drvRowView(cboParam.Text & "_07") = txtJul.Text
        drvRowView(cboParam.Text & "_08") = txtAug.Text
        drvRowView(cboParam.Text & "_09") = txtSep.Text
        drvRowView(cboParam.Text & "_10") = txtOct.Text
        drvRowView(cboParam.Text & "_11") = txtNov.Text
        drvRowView(cboParam.Text & "_12") = txtDec.Text

    End Sub

    ''' <summary>
    ''' Runs after the new choice and refills the boxes from the new parameter's columns. Before
    ''' Load finishes, drvRowView and the hashtables are not ready yet, so frmLoaded keeps this from
    ''' running.
    ''' </summary>
    Private Sub cboParam_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboParam.SelectedValueChanged

        If frmLoaded Then
            txtJan.Text = drvRowView(cboParam.Text & "_01")
            txtFeb.Text = drvRowView(cboParam.Text & "_02")
            txtMar.Text = drvRowView(cboParam.Text & "_03")
            txtApr.Text = drvRowView(cboParam.Text & "_04")
            txtMay.Text = drvRowView(cboParam.Text & "_05")
            txtJun.Text = drvRowView(cboParam.Text & "_06")

            txtJul.Text = drvRowView(cboParam.Text & "_07")
            txtAug.Text = drvRowView(cboParam.Text & "_08")
            txtSep.Text = drvRowView(cboParam.Text & "_09")
            txtOct.Text = drvRowView(cboParam.Text & "_10")
            txtNov.Text = drvRowView(cboParam.Text & "_11")
            txtDec.Text = drvRowView(cboParam.Text & "_12")

            SetToolTips(cboParam.Text)

            ' A Units value of "NA" in the definition table shows as an empty label.
            If htUnits(Me.cboParam.Text) = "NA" Then
                lblWeatherUnits.Text = ""
            Else
                lblWeatherUnits.Text = htUnits(Me.cboParam.Text)
            End If
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' CancelEdit rolls the row back to its state at BeginEdit in cmdEdit_Click, including values
    ''' stored by cboParam_DropDown. Calling the selection handler then reloads every box from that
    ''' row.
    ''' </summary>
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click

        drvRowView.CancelEdit()
        ' The handler reads only lstStation, so it can be called directly with Nothing arguments.
        lstStation_SelectedValueChanged(Nothing, Nothing)
        SetEditMode(False)

    End Sub

    ''' <summary>
    ''' Copies the default values for the selected state and station from tblWPM1MO_Default into the
    ''' current row and the boxes; with no match, a message is shown and the row is left unchanged.
    ''' </summary>
    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click

        Dim i As Integer
        Dim theState As String = Microsoft.VisualBasic.Left(lstStation.SelectedItem, 2)
        Dim theStation As String = Microsoft.VisualBasic.Right(lstStation.SelectedItem, Len(lstStation.SelectedItem) - 4)

        Dim drMaxID() As DataRow
        drMaxID = Me.dsAlmanacDb.tblWPM1MO_Default.Select("STATE = '" & Replace(theState, "'", "''") & "' AND STATION = '" & Replace(theStation, "'", "''") & "'")

        If drMaxID.Length >= 1 Then
            ' Copies by position from 1 to Count-2, skipping column 0 and the default table's last
            ' column, so both tables need the same column order at those positions; for example, a
            ' 10-column default table copies positions 1 to 8.
            For i = 1 To Me.dsAlmanacDb.tblWPM1MO_Default.Columns.Count - 2
                drvRowView(i) = drMaxID(0)(i)
            Next

            txtSTATE.Text = drMaxID(0)("STATE")
            txtLAT.Text = drMaxID(0)("LAT")
            txtLON.Text = drMaxID(0)("LON")
            txtELEV.Text = drMaxID(0)("ELEV")
            txtTP5.Text = drMaxID(0)("TP5")
            txtTP6.Text = drMaxID(0)("TP6")

            ' Only the current parameter's months are shown; the other parameters' values are
            ' already in the row from the loop above.
            txtJan.Text = drMaxID(0)(cboParam.Text & "_01")
            txtFeb.Text = drMaxID(0)(cboParam.Text & "_02")
            txtMar.Text = drMaxID(0)(cboParam.Text & "_03")
            txtApr.Text = drMaxID(0)(cboParam.Text & "_04")
            txtMay.Text = drMaxID(0)(cboParam.Text & "_05")
            txtJun.Text = drMaxID(0)(cboParam.Text & "_06")

            txtJul.Text = drMaxID(0)(cboParam.Text & "_07")
            txtAug.Text = drMaxID(0)(cboParam.Text & "_08")
            txtSep.Text = drMaxID(0)(cboParam.Text & "_09")
            txtOct.Text = drMaxID(0)(cboParam.Text & "_10")
            txtNov.Text = drMaxID(0)(cboParam.Text & "_11")
            txtDec.Text = drMaxID(0)(cboParam.Text & "_12")

        Else
            MsgBox("The weather station " & lstStation.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ALMANAC")
        End If

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        If MsgBox("Are you sure you want to delete the curret weather station?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
            ' The list rebuild below shows OBMX: switch to it while the row can still be read.
            cboParam.SelectedItem = "OBMX"
            ' Removes the stored row by its WPM_ID through the adapter, then marks the local row
            ' deleted.
            daWPM1MO.Delete(drvRowView(0))
            drvRowView.BeginEdit()
            drvRowView.Delete()
            ' Refilling brings the table back in line with the database, and the seed is
            ' recomputed from the largest remaining ID, as in Load.
            daWPM1MO.Fill(Me.dsAlmanacDb.tblWPM1MO)
            Dim drMaxID() As DataRow
            drMaxID = Me.dsAlmanacDb.tblWPM1MO.Select("WPM_ID >= 0", "WPM_ID ASC")
            Me.dsAlmanacDb.tblWPM1MO.WPM_IDColumn.AutoIncrementSeed = drMaxID(drMaxID.Length - 1)(0)
            drvRowView.EndEdit()
            ' AcceptChanges drops the deleted local row, so a later Update sends no second delete
            ' for it.
            Me.dsAlmanacDb.tblWPM1MO.AcceptChanges()
            ' An empty argument reselects the first entry, which rebinds drvRowView to a remaining
            ' station.
            RefreshStationList("")
            SetEditMode(False)
        End If

    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        SetEditMode(True)
        ' Opens the edit that cmdCancelEdit_Click rolls back with CancelEdit and cmdSave_Click
        ' commits with EndEdit.
        drvRowView.BeginEdit()

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        ' Browse mode is restored first; the values below are written from the boxes whatever
        ' their lock state.
        SetEditMode(False)

        ' txtWID is never unlocked, so this writes back the ID that was shown.
        drvRowView("WPM_ID") = txtWID.Text
        drvRowView("STATE") = txtSTATE.Text
        drvRowView("LAT") = txtLAT.Text
        drvRowView("LON") = txtLON.Text
        drvRowView("ELEV") = txtELEV.Text
        drvRowView("TP5") = txtTP5.Text
        drvRowView("TP6") = txtTP6.Text

        drvRowView(cboParam.Text & "_01") = txtJan.Text
        drvRowView(cboParam.Text & "_02") = txtFeb.Text
        drvRowView(cboParam.Text & "_03") = txtMar.Text
        drvRowView(cboParam.Text & "_04") = txtApr.Text
        drvRowView(cboParam.Text & "_05") = txtMay.Text
        drvRowView(cboParam.Text & "_06") = txtJun.Text

        drvRowView(cboParam.Text & "_07") = txtJul.Text
        drvRowView(cboParam.Text & "_08") = txtAug.Text
        drvRowView(cboParam.Text & "_09") = txtSep.Text
        drvRowView(cboParam.Text & "_10") = txtOct.Text
        drvRowView(cboParam.Text & "_11") = txtNov.Text
        drvRowView(cboParam.Text & "_12") = txtDec.Text

        ' EndEdit commits the row so that Update sees it as modified and sends it.
        drvRowView.EndEdit()
        daWPM1MO.Update(Me.dsAlmanacDb.tblWPM1MO)
        ' UpdateSecond receives WPM_ID, then the values at row positions 127 to 164 (38 values) as
        ' Double, then WPM_ID again; CDbl throws on a value that is not numeric or is DBNull.
        daWPM1MO.UpdateSecond( _
        CInt(drvRowView(0)), _
        CDbl(drvRowView(127)), CDbl(drvRowView(128)), CDbl(drvRowView(129)), CDbl(drvRowView(130)), CDbl(drvRowView(131)), CDbl(drvRowView(132)), CDbl(drvRowView(133)), _
        CDbl(drvRowView(134)), CDbl(drvRowView(135)), CDbl(drvRowView(136)), CDbl(drvRowView(137)), CDbl(drvRowView(138)), CDbl(drvRowView(139)), CDbl(drvRowView(140)), _
        CDbl(drvRowView(141)), CDbl(drvRowView(142)), CDbl(drvRowView(143)), CDbl(drvRowView(144)), CDbl(drvRowView(145)), CDbl(drvRowView(146)), CDbl(drvRowView(147)), _
        CDbl(drvRowView(148)), CDbl(drvRowView(149)), CDbl(drvRowView(150)), CDbl(drvRowView(151)), CDbl(drvRowView(152)), CDbl(drvRowView(153)), CDbl(drvRowView(154)), _
        CDbl(drvRowView(155)), CDbl(drvRowView(156)), CDbl(drvRowView(157)), CDbl(drvRowView(158)), CDbl(drvRowView(159)), CDbl(drvRowView(160)), CDbl(drvRowView(161)), _
        CDbl(drvRowView(162)), CDbl(drvRowView(163)), CDbl(drvRowView(164)), CInt(drvRowView(0)) _
        )
    End Sub

    ''' <summary>
    ''' Adds a station by copying the current row into a new one, asking for a name and a state,
    ''' giving it the next free ID and saving.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click

        Dim theNewStatinoName As String = ""
        ' Add some records.

        Dim drvNewRow As DataRowView = dvTableView.AddNew
        drvNewRow.BeginEdit()

        ' Copies positions 0 to 164 from the current station, so the row needs at least 165
        ' columns; the ID, station and state are replaced later.
        For i As Integer = 0 To 164
            drvNewRow(i) = drvRowView(i)
        Next

        Dim NewStationOK As Boolean = False
        Dim theNewState As String
        ' A state ID that is not two characters asks again; every other pass either exits the sub or
        ' sets NewStationOK.
        Do While Not NewStationOK 'DO NOT ADD IF THE STATION NAME AND STATE ALREADY EXIST
            theNewStatinoName = InputBox("Enter the new weather station name:", "Weather Station Name", "NewWeather")
            ' InputBox returns an empty string when cancelled, so Cancel ends the add and discards
            ' the pending row.
            If theNewStatinoName.Length = 0 Then
                SetEditMode(False)
                drvNewRow.CancelEdit()
                Exit Sub
            End If

            theNewState = InputBox("Enter the state ID (e.g., TX) for the weather station:", "Weather Station State", "TX")
            If theNewState.Length = 0 Then
                SetEditMode(False)
                drvNewRow.CancelEdit()
                Exit Sub
            End If

            Dim drMyRow() As DataRow
            drMyRow = Me.dsAlmanacDb.tblWPM1MO.Select("STATE = '" & Replace(theNewState, "'", "''") & "' AND STATION = '" & Replace(theNewStatinoName, "'", "''") & "'")
            ' The length is checked before duplicates; a duplicate ends the whole add instead of
            ' asking again.
            If theNewState.Length <> 2 Then
                MsgBox("The state ID must be exactly two characters.", MsgBoxStyle.Information, "ALMANAC")
            ElseIf drMyRow.Length > 0 Then
                MsgBox("The station name '" & theNewStatinoName & "' already exists for the state '" & theNewState & "'", MsgBoxStyle.Information, "ALMANAC")
                drvNewRow.CancelEdit()
                Exit Sub
            Else
                NewStationOK = True
                drvNewRow("STATION") = theNewStatinoName
                drvNewRow("STATE") = theNewState
            End If

        Loop

        Dim drMaxID() As DataRow
        drMaxID = Me.dsAlmanacDb.tblWPM1MO.Select("WPM_ID >= 0", "WPM_ID ASC")
        ' The new ID is the current largest plus one; for example, a largest ID of 12 gives 13.
        drvNewRow(0) = drMaxID(drMaxID.Length - 1)(0) + 1
        drvNewRow.EndEdit()

        ' A non-empty argument skips the automatic selection of the first entry.
        RefreshStationList(theNewStatinoName)

        ' Update inserts the committed new row.
        daWPM1MO.Update(Me.dsAlmanacDb.tblWPM1MO)
        daWPM1MO.UpdateSecond( _
        CInt(drvRowView(0)), _
        CDbl(drvRowView(127)), CDbl(drvRowView(128)), CDbl(drvRowView(129)), CDbl(drvRowView(130)), CDbl(drvRowView(131)), CDbl(drvRowView(132)), CDbl(drvRowView(133)), _
        CDbl(drvRowView(134)), CDbl(drvRowView(135)), CDbl(drvRowView(136)), CDbl(drvRowView(137)), CDbl(drvRowView(138)), CDbl(drvRowView(139)), CDbl(drvRowView(140)), _
        CDbl(drvRowView(141)), CDbl(drvRowView(142)), CDbl(drvRowView(143)), CDbl(drvRowView(144)), CDbl(drvRowView(145)), CDbl(drvRowView(146)), CDbl(drvRowView(147)), _
        CDbl(drvRowView(148)), CDbl(drvRowView(149)), CDbl(drvRowView(150)), CDbl(drvRowView(151)), CDbl(drvRowView(152)), CDbl(drvRowView(153)), CDbl(drvRowView(154)), _
        CDbl(drvRowView(155)), CDbl(drvRowView(156)), CDbl(drvRowView(157)), CDbl(drvRowView(158)), CDbl(drvRowView(159)), CDbl(drvRowView(160)), CDbl(drvRowView(161)), _
        CDbl(drvRowView(162)), CDbl(drvRowView(163)), CDbl(drvRowView(164)), CInt(drvRowView(0)) _
        )
        SetEditMode(False)

    End Sub

    ''' <summary>
    ''' Rebuilds the list in table row order using the cached column ordinals, resets the parameter
    ''' to OBMX, selects the first entry only when the argument is empty, and then sorts the list.
    ''' </summary>
    Public Sub RefreshStationList(ByVal strNewWeather As String)

        lstStation.Items.Clear()
        For i As Integer = 0 To Me.dsAlmanacDb.tblWPM1MO.Rows.Count - 1
            lstStation.Items.Add(Me.dsAlmanacDb.tblWPM1MO.Rows(i)(colState) & ": " & Me.dsAlmanacDb.tblWPM1MO.Rows(i)(colStation))
        Next

        cboParam.SelectedItem = "OBMX"

        ' Index 0 is set before sorting, so it is the entry of the table's first row, not the
        ' first entry alphabetically.
        If strNewWeather = "" Then lstStation.SelectedIndex = 0

        lstStation.Sorted = True

    End Sub

    ''' <summary>
    ''' Builds a "Description: Min x Max y" tooltip for the month boxes from the hashtables and
    ''' shows the parameter's default in txtDef; TP5 and TP6 always get their own fixed tooltips. A
    ''' missing key yields Nothing, which joins as an empty string.
    ''' </summary>
    Private Sub SetToolTips(ByVal theFieldName As String)

        Dim strToolTip As String = htDescription(theFieldName) & ": Min " & htMin(theFieldName) & " Max " & htMax(theFieldName)
        Dim strDefValue As String = htDef(theFieldName)
        ToolTip1.SetToolTip(txtJan, strToolTip)
        ToolTip1.SetToolTip(txtFeb, strToolTip)
        ToolTip1.SetToolTip(txtMar, strToolTip)
        ToolTip1.SetToolTip(txtApr, strToolTip)
        ToolTip1.SetToolTip(txtMay, strToolTip)
        ToolTip1.SetToolTip(txtJun, strToolTip)

        ToolTip1.SetToolTip(txtJul, strToolTip)
        ToolTip1.SetToolTip(txtAug, strToolTip)
        ToolTip1.SetToolTip(txtSep, strToolTip)
        ToolTip1.SetToolTip(txtOct, strToolTip)
        ToolTip1.SetToolTip(txtNov, strToolTip)
        ToolTip1.SetToolTip(txtDec, strToolTip)

        txtDef.Text = strDefValue

        strToolTip = htDescription("TP5") & ": Min " & htMin("TP5") & " Max " & htMax("TP5")
        strDefValue = htDef("TP5")
        ToolTip1.SetToolTip(txtTP5, strToolTip)

        strToolTip = htDescription("TP6") & ": Min " & htMin("TP6") & " Max " & htMax("TP6")
        strDefValue = htDef("TP6")
        ToolTip1.SetToolTip(txtTP6, strToolTip)

    End Sub

    ''' <summary>
    ''' Clears nothing and returns silently when the value is in range; an empty or out-of-range
    ''' value shows a message and puts theDefValue back. With limits 0 and 50, "60" fails the Max
    ''' test and is replaced.
    ''' </summary>
    Private Sub InputValidation_Weather(ByVal strParam As String, ByVal theTextBox As TextBox, ByVal hashTabMax As Hashtable, ByVal hashTabMin As Hashtable, ByRef theDefValue As String)
        ' Text that cannot be converted for the comparison raises an error, which lands at L0 and
        ' restores theDefValue.
        On Error GoTo L0

        Dim dblMax As Double
        Dim dblMin As Double
        ' A parameter missing from the hashtables gives Nothing, which becomes 0 when assigned to
        ' a Double.
        dblMax = hashTabMax(strParam)
        dblMin = hashTabMin(strParam)

        'This is for all text boxes
        If theTextBox.Text = "" Then
            MsgBox("You must eneter a value for this parameter.", MsgBoxStyle.Information, "ALMANAC")
            theTextBox.Text = theDefValue
            Exit Sub
        ElseIf theTextBox.Text <> "" Then
            ' The text is converted to Double for each comparison, so "7.5" is compared as 7.5.
            If theTextBox.Text < dblMin Or theTextBox.Text > dblMax Then
                MsgBox(strParam & " should be >= " & hashTabMin(strParam) & " and <= " & hashTabMax(strParam), MsgBoxStyle.Exclamation, "ALMANAC")
                theTextBox.Text = theDefValue
                Exit Sub
            End If
        End If

        Exit Sub
L0:
        MsgBox("Error In frmWeatherEdit.InputValidation_Weather()" & vbCrLf & Err.Description, MsgBoxStyle.Information, "Error In Input Validation")
        theTextBox.Text = theDefValue

    End Sub

    Private Sub txtJan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJan.Leave
        ' The fallback is the value stored in the row for this month under the current parameter,
        ' so rejected input reverts to the last stored value, not to the definition default.
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_01")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtFeb_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeb.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_02")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtMar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMar.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_03")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtApr_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApr.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_04")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtMay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMay.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_05")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtJun_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJun.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_06")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtJul_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJul.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_07")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtAug_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAug.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_08")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtSep_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSep.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_09")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtOct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOct.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_10")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtNov_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNov.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_11")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtDec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDec.Leave
        Dim theCurrVal As String = drvRowView(cboParam.Text & "_12")
        InputValidation_Weather(cboParam.Text, sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtTP5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP5.Leave
        ' TP5 and TP6 use fixed keys instead of the cboParam code, since their limits do not
        ' change with the parameter.
        Dim theCurrVal As String = drvRowView("TP5")
        InputValidation_Weather("TP5", sender, htMax, htMin, theCurrVal)
    End Sub

    Private Sub txtTP6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP6.Leave
        Dim theCurrVal As String = drvRowView("TP6")
        InputValidation_Weather("TP6", sender, htMax, htMin, theCurrVal)
    End Sub

End Class
End Namespace
