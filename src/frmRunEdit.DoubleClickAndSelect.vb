' Handles double-click and selection events on the RunBook tab of the run editor. Each
' double-click handler drops the first three characters of the clicked text box's name to get a
' key, looks it up in htDef and htUnits, and writes the definition into txtDef. The unit is
' included unless it is "NA". Pick buttons open a new frmPickList modally over a list array. The
' run, soil and management ID boxes refill the soil and management tables through their data
' adapters when their text changes, and txtHSG sets txtCN2 from the default crop's row.
Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

#Region "RunBook Tab"

    ''' <summary>
    ''' sender is typed Object, so sender.Name is resolved late. For txtWN, Substring(3) gives "WN",
    ''' and txtDef reads "WN (unit):definition", or "WN:definition" when htUnits("WN") is "NA". Both
    ''' branches of the If reassign txtDef, so the first assignment is replaced every time.
    ''' </summary>
    Private Sub txtWN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWN.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup as txtWN_DoubleClick; "txtWNO3" yields the key "WNO3".
    ''' </summary>
    Private Sub txtWNO3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWNO3.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "WP".
    ''' </summary>
    Private Sub txtWP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWP.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "WTBL".
    ''' </summary>
    Private Sub txtWTBL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTBL.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "WTMN".
    ''' </summary>
    Private Sub txtWTMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMN.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "WTMX".
    ''' </summary>
    Private Sub txtWTMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMX.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "XIDS".
    ''' </summary>
    Private Sub txtXIDS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXIDS.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "YLT".
    ''' </summary>
    Private Sub txtYLT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLT.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' The key here is the single letter "Z", since only the "txt" prefix is removed.
    ''' </summary>
    Private Sub txtZ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZ.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "ZF".
    ''' </summary>
    Private Sub txtZF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZF.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    ''' <summary>
    ''' Same lookup, keyed on "ZQT".
    ''' </summary>
    Private Sub txtZQT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZQT.DoubleClick
        Dim strKey As String = sender.Name.Substring(3) 'trim prefix from txt box name
        txtDef.Text = strKey & ":" & htDef(strKey)
        If htUnits(strKey) <> "NA" Then txtDef.Text = strKey & " (" & htUnits(strKey) & "):" & htDef(strKey) Else txtDef.Text = strKey & ":" & htDef(strKey)
    End Sub

    Private Sub txtRUN_ID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRUN_ID.TextChanged
        ' Reloads only after the form has loaded and while an existing run is being edited, not
        ' while a new one is added.
        If frmLoaded = True And bAddRun = False Then
            Dim myRow() As System.Data.DataRow = Nothing
            ' Val turns non-numeric text into 0. If no run has that ID, myRow is empty and
            ' nothing is reloaded.
            myRow = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_ID = " & Val(txtRUN_ID.Text))
            If myRow.Length = 0 Then Exit Sub
            ' The soil ID is read from the run's row, while the component fill below is keyed on
            ' the current text of txtSOIL_ID.
            strSOIL_ID = myRow(0)("SOIL_ID")
            daComp.FillBySOIL_ID(dsAlmanacDb.tblSOIL_COMP, txtSOIL_ID.Text)
            ' Fill has no filter, so the whole soil layer table is reloaded.
            daLayer.Fill(dsAlmanacDb.tblSOIL_LAYER)
            ' The run is selected again by the same RUN_ID filter to read its MGT_ID.
            myRow = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_ID = " & Val(txtRUN_ID.Text))
            valMGT_ID = myRow(0)("MGT_ID")

            ' valMGT_ID filters the schedule rows, and daMGT_OPS then reloads every operation.
            daMGT_SCH.FillByMGT_ID(dsAlmanacDb.tblMGT_SCH, valMGT_ID)
            daMGT_OPS.Fill(dsAlmanacDb.tblMGT_OPS)

            ' The ID columns are hidden again after the refill, keeping only the descriptive
            ' columns visible in the grid.
            dgMGT_OPS.Columns("MGTOP_ID").Visible = False
            dgMGT_OPS.Columns("MGT_ID").Visible = False

        End If
    End Sub

    Private Sub cmdSelSoil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelSoil.Click
        ' A new pick list is built on each click. init takes the array of entries, a type code and
        ' a window caption, and ShowDialog blocks until the list is closed.
        frmPickListForm = New frmPickList
        frmPickListForm.init(strSoilsArray, "SOIL", "County Soils")

        frmPickListForm.ShowDialog()
    End Sub

    Private Sub txtSOIL_ID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOIL_ID.TextChanged

        ' The global key is set before the fills so it matches the soil now in the box.
        mGlobals.strMUKey = txtSOIL_ID.Text
        daComp.FillBySOIL_ID(dsAlmanacDb.tblSOIL_COMP, txtSOIL_ID.Text)
        daLayer.Fill(dsAlmanacDb.tblSOIL_LAYER)

    End Sub

    Private Sub cmdMgtOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMgtOp.Click
        frmPickListForm = New frmPickList
        ' Same pattern as soil selection, over the management schedule array with code "SCH".
        frmPickListForm.init(strSchArray, "SCH", "Management Schedules")

        frmPickListForm.ShowDialog()
    End Sub

    Private Sub txtMGT_ID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMGT_ID.TextChanged
        ' Val turns empty or non-numeric text into 0 before it reaches the schedule fill.
        daMGT_SCH.FillByMGT_ID(dsAlmanacDb.tblMGT_SCH, Val(txtMGT_ID.Text))
        daMGT_OPS.Fill(dsAlmanacDb.tblMGT_OPS)
    End Sub

    Private Sub cmdSelWPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelWPM.Click
        frmPickListForm = New frmPickList
        ' Weather station list, type code "WPM".
        frmPickListForm.init(strWPMArray, "WPM", "Weather Stations")

        frmPickListForm.ShowDialog()
    End Sub

    Private Sub cmdSelWND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelWND.Click
        frmPickListForm = New frmPickList
        ' Wind station list, type code "WND".
        frmPickListForm.init(strWNDArray, "WND", "Wind Stations")

        frmPickListForm.ShowDialog()
    End Sub

    Private Sub txtHSG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHSG.TextChanged
        ' The default crop's row is looked up by name. Reading oRow(0) below needs at least one
        ' match whenever the text is A to D.
        Dim oRow() As System.Data.DataRow = dsAlmanacDb.tblCROP.Select("CPNM = '" & strDefaulCrop & "'")
        Dim valCN2 As Integer

        ' Only the exact texts "A", "B", "C" and "D" pick a column; "B", for example, reads CN2B1.
        ' Any other text, including empty, leaves valCN2 at 0.
        Select Case txtHSG.Text
            Case "A"
                valCN2 = oRow(0)("CN2A1")
            Case "B"
                valCN2 = oRow(0)("CN2B1")
            Case "C"
                valCN2 = oRow(0)("CN2C1")
            Case "D"
                valCN2 = oRow(0)("CN2D1")
        End Select

        ' The Integer is converted to text implicitly, so a non-matching group shows "0".
        txtCN2.Text = valCN2
    End Sub


#End Region


End Class
End Namespace
