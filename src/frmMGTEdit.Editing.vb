Namespace Almanac
Partial Public Class frmMGTEdit

#Region "Form"
    Private Sub frmMGTEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intRecords As Integer

        'get schedules and their operations
        daMGT_SCH = New dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter
        daMGT_SCH.Connection = cnALNC2011
        bsMGT_SCH = New BindingSource(dsAlmanacDb, "tblMGT_SCH")
        daMGT_SCH.Fill(dsAlmanacDb.tblMGT_SCH)

        daMGT_OPS = New dsAlmanacDbTableAdapters.tblMGT_OPSTableAdapter
        daMGT_OPS.Connection = cnALNC2011
        'this associates bsMGT_OPS with the form parent (bsMGT_SCH): the grid shows the operations of the current schedule.
        'Source and member are set one after the other: under Mono the two-argument constructor does not follow the parent.
        bsMGT_OPS = New BindingSource
        AddHandler bsMGT_SCH.CurrencyManager.CurrentChanged, AddressOf bsMGT_SCH_CurrentChanged
        bsMGT_OPS.DataSource = bsMGT_SCH
        bsMGT_OPS.DataMember = "tblMGT_SCHtblMGT_OPS"
        AddHandler bsMGT_OPS.CurrentChanged, AddressOf bsMGT_OPS_CurrentChanged
        daMGT_OPS.Fill(dsAlmanacDb.tblMGT_OPS)

        'Sets the auto increment seeds to the highest ids
        Dim drA() As DataRow = dsAlmanacDb.tblMGT_SCH.Select("MGT_ID >= 0", "MGT_ID ASC")
        If drA.Length > 0 Then dsAlmanacDb.tblMGT_SCH.MGT_IDColumn.AutoIncrementSeed = CLng(drA(drA.Length - 1).Item("MGT_ID"))
        drA = dsAlmanacDb.tblMGT_OPS.Select("MGTOP_ID >= 0", "MGTOP_ID ASC")
        If drA.Length > 0 Then dsAlmanacDb.tblMGT_OPS.MGTOP_IDColumn.AutoIncrementSeed = CLng(drA(drA.Length - 1).Item("MGTOP_ID"))

        'tillages, their types and crops for the pick lists
        daTill = New dsAlmanacDbTableAdapters.tblTILLTableAdapter
        daTill.Connection = cnALNC2011
        daTill.Fill(dsAlmanacDb.tblTILL)
        daTillType = New dsAlmanacDbTableAdapters.ltblTillTypeTableAdapter
        daTillType.Connection = cnALNC2011
        daTillType.Fill(dsAlmanacDb.ltblTillType)
        daCrop = New dsAlmanacDbTableAdapters.tblCROPTableAdapter
        daCrop.Connection = cnALNC2011
        daCrop.Fill(dsAlmanacDb.tblCROP)

        'get ranges
        daRunDef = New dsAlmanacDbTableAdapters.tblALMANAC_RUN_DefTableAdapter
        daRunDef.Connection = cnALNCDatabase
        daRunDef.Fill(dsAlmanacDb.tblALMANAC_RUN_Def)
        For intRecords = 0 To dsAlmanacDb.tblALMANAC_RUN_Def.Rows.Count - 1
            htMax.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("MAX"))
            htMin.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("MIN"))
            htDescription.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Description"))
            htDef.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Def"))
        Next

        'bind tblMGT_SCH
        lstNAME.DataSource = bsMGT_SCH
        lstNAME.DisplayMember = "NAME"
        lstNAME.DataBindings.Add("Text", bsMGT_SCH, "NAME")
        txtDESC.DataBindings.Add("Text", bsMGT_SCH, "DESC")
        txtNRO.DataBindings.Add("Text", bsMGT_SCH, "NRO")
        txtNIRR.DataBindings.Add("Text", bsMGT_SCH, "NIRR")
        txtIRR.DataBindings.Add("Text", bsMGT_SCH, "IRR")
        txtIRI.DataBindings.Add("Text", bsMGT_SCH, "IRI")
        txtIFA.DataBindings.Add("Text", bsMGT_SCH, "IFA")
        txtLM.DataBindings.Add("Text", bsMGT_SCH, "LM")
        txtIFD.DataBindings.Add("Text", bsMGT_SCH, "IFD")
        txtIDR.DataBindings.Add("Text", bsMGT_SCH, "IDR")
        txtIFFR.DataBindings.Add("Text", bsMGT_SCH, "IFFR")
        txtBIR.DataBindings.Add("Text", bsMGT_SCH, "BIR")
        txtEFI.DataBindings.Add("Text", bsMGT_SCH, "EFI")
        txtVIMX.DataBindings.Add("Text", bsMGT_SCH, "VIMX")
        txtARMN.DataBindings.Add("Text", bsMGT_SCH, "ARMN")
        txtARMX.DataBindings.Add("Text", bsMGT_SCH, "ARMX")
        txtBFT.DataBindings.Add("Text", bsMGT_SCH, "BFT")
        txtFNP.DataBindings.Add("Text", bsMGT_SCH, "FNP")
        txtFMX.DataBindings.Add("Text", bsMGT_SCH, "FMX")
        txtDRT.DataBindings.Add("Text", bsMGT_SCH, "DRT")
        txtFDSF.DataBindings.Add("Text", bsMGT_SCH, "FDSF")

        'bind tblMGT_OPS
        txtYear.DataBindings.Add("Text", bsMGT_OPS, "YEAR")
        txtMON.DataBindings.Add("Text", bsMGT_OPS, "MON")
        txtDAY.DataBindings.Add("Text", bsMGT_OPS, "DAY")
        txtCOD.DataBindings.Add("Text", bsMGT_OPS, "COD")
        txtCRP.DataBindings.Add("Text", bsMGT_OPS, "CRP")
        txtCND.DataBindings.Add("Text", bsMGT_OPS, "CND")
        txtPHU.DataBindings.Add("Text", bsMGT_OPS, "PHU")
        txtMAT.DataBindings.Add("Text", bsMGT_OPS, "MAT")
        txtPLANTPO.DataBindings.Add("Text", bsMGT_OPS, "PLANTPO")
        txtVIRR.DataBindings.Add("Text", bsMGT_OPS, "VIRR")
        txtFN.DataBindings.Add("Text", bsMGT_OPS, "FN")
        txtFP.DataBindings.Add("Text", bsMGT_OPS, "FP")
        txtFDP.DataBindings.Add("Text", bsMGT_OPS, "FDP")
        txtFNO.DataBindings.Add("Text", bsMGT_OPS, "FNO")
        txtFPO.DataBindings.Add("Text", bsMGT_OPS, "FPO")
        txtWFO.DataBindings.Add("Text", bsMGT_OPS, "WFO")

        'bind datagrid (read only: no row for new entries)
        dgMGT_OPS.AllowUserToAddRows = False
        dgMGT_OPS.DataSource = bsMGT_OPS
        dgMGT_OPS.Columns("MGTOP_ID").Visible = False
        dgMGT_OPS.Columns("MGT_ID").Visible = False
        dgMGT_OPS.Columns("MGT_TYPE").Width = 75
        dgMGT_OPS.Columns("MGT_TYPE").HeaderText = "Operation"
        dgMGT_OPS.Columns("YEAR").Width = 50
        dgMGT_OPS.Columns("YEAR").HeaderText = "Year"
        dgMGT_OPS.Columns("MON").Width = 50
        dgMGT_OPS.Columns("MON").HeaderText = "Month"
        dgMGT_OPS.Columns("DAY").Width = 50
        dgMGT_OPS.Columns("DAY").HeaderText = "Day"
        For Each strColumn As String In New String() {"VIRR", "FN", "FP", "FDP", "FNO", "FPO", "WFO", "COD", "CRP", "MAT", "PHU", "CND", "PLANTPO"}
            dgMGT_OPS.Columns(strColumn).Visible = False
        Next

        SetEditMode(False)
        SetOpEditMode(False)
    End Sub

    'Runs before bsMGT_OPS follows a new schedule: under Mono the grid would keep the old row
    'number, past the end of a shorter list.
    Private Sub bsMGT_SCH_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If bsMGT_OPS.Count > 0 Then bsMGT_OPS.Position = 0
    End Sub

    'P1 to P6 show the fertilizer amounts for a FERT operation and COD, CRP, MAT, PHU, CND and
    'PLANTPO for the others: both sets of boxes stand at the same places.
    Private Sub bsMGT_OPS_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bolFert As Boolean = False
        If Not bsMGT_OPS.Current Is Nothing Then bolFert = CType(bsMGT_OPS.Current, DataRowView).Item("MGT_TYPE") & "" = "FERT"
        For Each txtParam As TextBox In New TextBox() {txtFN, txtFP, txtFDP, txtFNO, txtFPO, txtWFO}
            txtParam.Visible = bolFert
        Next
        For Each txtParam As TextBox In New TextBox() {txtCOD, txtCRP, txtMAT, txtPHU, txtCND, txtPLANTPO}
            txtParam.Visible = Not bolFert
        Next
    End Sub
#End Region 'Form

#Region "Sub Routines"
    ''' <summary>
    ''' Browse or edit the current schedule: while editing, its settings and the operation buttons
    ''' are active and the schedule list, Add, Delete and Exit are not.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        lstNAME.Enabled = Not IsEdit
        txtDESC.ReadOnly = Not IsEdit
        txtNIRR.ReadOnly = Not IsEdit
        txtIRR.ReadOnly = Not IsEdit
        txtIRI.ReadOnly = Not IsEdit
        txtIFA.ReadOnly = Not IsEdit
        txtLM.ReadOnly = Not IsEdit
        txtIFD.ReadOnly = Not IsEdit
        txtIDR.ReadOnly = Not IsEdit
        txtIFFR.ReadOnly = Not IsEdit
        txtBIR.ReadOnly = Not IsEdit
        txtEFI.ReadOnly = Not IsEdit
        txtVIMX.ReadOnly = Not IsEdit
        txtARMN.ReadOnly = Not IsEdit
        txtARMX.ReadOnly = Not IsEdit
        txtBFT.ReadOnly = Not IsEdit
        txtFNP.ReadOnly = Not IsEdit
        txtFMX.ReadOnly = Not IsEdit
        txtDRT.ReadOnly = Not IsEdit
        txtFDSF.ReadOnly = Not IsEdit
        cmdAddYear.Enabled = IsEdit
        cmdDelYear.Enabled = IsEdit
        cmdAddOp.Enabled = IsEdit
        cmdEditOp.Enabled = IsEdit
        cmdDelOp.Enabled = IsEdit
        cmdCancelEdits.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
    End Sub

    ''' <summary>
    ''' Edit the current operation: its parameters, the crop and operation picks and OK/Cancel are
    ''' active; the grid and the schedule's buttons wait until OK or Cancel.
    ''' </summary>
    Private Sub SetOpEditMode(ByVal IsEdit As Boolean)
        txtMON.ReadOnly = Not IsEdit
        txtDAY.ReadOnly = Not IsEdit
        txtCOD.ReadOnly = Not IsEdit
        txtCRP.ReadOnly = Not IsEdit
        txtCND.ReadOnly = Not IsEdit
        txtPHU.ReadOnly = Not IsEdit
        txtMAT.ReadOnly = Not IsEdit
        txtPLANTPO.ReadOnly = Not IsEdit
        txtVIRR.ReadOnly = Not IsEdit
        txtFN.ReadOnly = Not IsEdit
        txtFP.ReadOnly = Not IsEdit
        txtFDP.ReadOnly = Not IsEdit
        txtFNO.ReadOnly = Not IsEdit
        txtFPO.ReadOnly = Not IsEdit
        txtWFO.ReadOnly = Not IsEdit
        cmdCRP.Enabled = IsEdit
        cmdCOD.Enabled = IsEdit
        cmdOKOp.Enabled = IsEdit
        cmdCancelOp.Enabled = IsEdit
        dgMGT_OPS.Enabled = Not IsEdit
        grpMgtOps.Enabled = Not IsEdit
        grpOps.Enabled = Not IsEdit
    End Sub

    'the operation being added, dropped again by Cancel
    Private rowOpAdded As DataRow

    'adds an operation in year intYear of the current schedule, with the values of the selected
    'operation, and opens it for editing
    Private Sub AddOperation(ByVal intYear As Integer)
        Dim drvOp As DataRowView = bsMGT_OPS.Current
        Dim intField As Integer
        rowOpAdded = dsAlmanacDb.tblMGT_OPS.NewRow()
        If Not drvOp Is Nothing Then
            'copy all but MGTOP_ID and MGT_ID
            For intField = 2 To dsAlmanacDb.tblMGT_OPS.Columns.Count - 1
                rowOpAdded.Item(intField) = drvOp.Item(intField)
            Next
        End If
        rowOpAdded.Item("MGT_ID") = CType(bsMGT_SCH.Current, DataRowView).Item("MGT_ID")
        rowOpAdded.Item("YEAR") = intYear
        dsAlmanacDb.tblMGT_OPS.Rows.Add(rowOpAdded)
        bsMGT_OPS.Position = bsMGT_OPS.Find("MGTOP_ID", rowOpAdded.Item("MGTOP_ID"))
        CType(bsMGT_OPS.Current, DataRowView).BeginEdit()
        SetOpEditMode(True)
    End Sub
#End Region 'Sub Routines

#Region "Schedules"
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        'Add a new schedule, copy of the current one and of its operations
        Dim drvSch As DataRowView = bsMGT_SCH.Current
        Dim rowSch As DataRow
        Dim rowNew As DataRow
        Dim intField As Integer
        Dim strNAME As String
        strNAME = InputBox("Enter the new management schedule name:", "Schedule Name", "New Schedule")
        If strNAME = "" Then Exit Sub

        rowSch = dsAlmanacDb.tblMGT_SCH.NewRow()
        'copy all but MGT_ID
        For intField = 1 To cntBindingsMGT_SCH - 1
            rowSch.Item(intField) = drvSch.Item(intField)
        Next
        rowSch.Item("NAME") = strNAME
        dsAlmanacDb.tblMGT_SCH.Rows.Add(rowSch)
        For Each rowOp As DataRow In drvSch.Row.GetChildRows("tblMGT_SCHtblMGT_OPS")
            rowNew = dsAlmanacDb.tblMGT_OPS.NewRow()
            For intField = 2 To dsAlmanacDb.tblMGT_OPS.Columns.Count - 1
                rowNew.Item(intField) = rowOp.Item(intField)
            Next
            rowNew.Item("MGT_ID") = rowSch.Item("MGT_ID")
            dsAlmanacDb.tblMGT_OPS.Rows.Add(rowNew)
        Next
        daMGT_SCH.Update(dsAlmanacDb.tblMGT_SCH)
        daMGT_OPS.Update(dsAlmanacDb.tblMGT_OPS)
        bsMGT_SCH.Position = bsMGT_SCH.Find("MGT_ID", rowSch.Item("MGT_ID"))
        SetEditMode(True)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim drvSch As DataRowView = bsMGT_SCH.Current
        If MsgBox("Are you sure you want to delete the current management schedule?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
            'its operations go with it
            For Each rowOp As DataRow In drvSch.Row.GetChildRows("tblMGT_SCHtblMGT_OPS")
                rowOp.Delete()
            Next
            bsMGT_SCH.RemoveCurrent()
            bsMGT_SCH.EndEdit()
            daMGT_OPS.Update(dsAlmanacDb.tblMGT_OPS)
            daMGT_SCH.Update(dsAlmanacDb.tblMGT_SCH)
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ' Under Mono the bound boxes write straight into the row: an open edit lets Cancel Edits undo them.
        CType(bsMGT_SCH.Current, DataRowView).BeginEdit()
        SetEditMode(True)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Boxes filled by code reach the row only when validated.
        Me.ValidateChildren()
        bsMGT_OPS.EndEdit()
        bsMGT_SCH.EndEdit()
        daMGT_SCH.Update(dsAlmanacDb.tblMGT_SCH)
        daMGT_OPS.Update(dsAlmanacDb.tblMGT_OPS)
        SetEditMode(False)
    End Sub

    Private Sub cmdCancelEdits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdits.Click
        'back to the schedule and operations as last saved
        bsMGT_OPS.CancelEdit()
        bsMGT_SCH.CancelEdit()
        dsAlmanacDb.tblMGT_OPS.RejectChanges()
        dsAlmanacDb.tblMGT_SCH.RejectChanges()
        bsMGT_SCH.ResetBindings(False)
        bsMGT_OPS.ResetBindings(False)
        SetEditMode(False)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click, Button1.Click
        frmMgtEditForm.Close()
    End Sub
#End Region 'Schedules

#Region "Operations"
    Private Sub cmdAddYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddYear.Click
        'one more year in the rotation, and its first operation
        txtNRO.Text = Val(txtNRO.Text) + 1
        AddOperation(Val(txtNRO.Text))
    End Sub

    Private Sub cmdDelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelYear.Click
        'delete the operations of the selected operation's year; the later years move up one
        Dim drvSch As DataRowView = bsMGT_SCH.Current
        Dim drvOp As DataRowView = bsMGT_OPS.Current
        If drvOp Is Nothing Then Exit Sub
        Dim intYear As Integer = drvOp.Item("YEAR")
        If MsgBox("Are you sure you want to delete all operations of year " & intYear & "?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
            For Each rowOp As DataRow In drvSch.Row.GetChildRows("tblMGT_SCHtblMGT_OPS")
                If rowOp.Item("YEAR") = intYear Then
                    rowOp.Delete()
                ElseIf rowOp.Item("YEAR") > intYear Then
                    rowOp.Item("YEAR") = rowOp.Item("YEAR") - 1
                End If
            Next
            bsMGT_OPS.ResetBindings(False)
            If Val(txtNRO.Text) > 1 Then txtNRO.Text = Val(txtNRO.Text) - 1
        End If
    End Sub

    Private Sub cmdAddOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddOp.Click
        'in the year of the selected operation
        Dim drvOp As DataRowView = bsMGT_OPS.Current
        If drvOp Is Nothing Then AddOperation(1) Else AddOperation(drvOp.Item("YEAR"))
    End Sub

    Private Sub cmdEditOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditOp.Click
        If bsMGT_OPS.Current Is Nothing Then Exit Sub
        CType(bsMGT_OPS.Current, DataRowView).BeginEdit()
        SetOpEditMode(True)
    End Sub

    Private Sub cmdDelOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelOp.Click
        If bsMGT_OPS.Current Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to delete the selected operation?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
            bsMGT_OPS.RemoveCurrent()
        End If
    End Sub

    Private Sub cmdOKOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOKOp.Click
        ' Boxes filled by code (the crop and operation picks) reach the row only when validated.
        Me.ValidateChildren()
        bsMGT_OPS.EndEdit()
        rowOpAdded = Nothing
        SetOpEditMode(False)
    End Sub

    Private Sub cmdCancelOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelOp.Click
        'drops the edits, or the operation just added
        bsMGT_OPS.CancelEdit()
        If Not rowOpAdded Is Nothing Then bsMGT_OPS.RemoveCurrent()
        rowOpAdded = Nothing
        bsMGT_OPS_CurrentChanged(bsMGT_OPS, EventArgs.Empty)
        SetOpEditMode(False)
    End Sub

    Private Sub cmdCRP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCRP.Click
        'choose the crop (CNUM: CROPNAME)
        Dim strCropArray As New ArrayList
        For Each rowCrop As DataRow In dsAlmanacDb.tblCROP.Rows
            strCropArray.Add(rowCrop.Item("CNUM") & ": " & rowCrop.Item("CROPNAME"))
        Next
        frmPickListForm = New frmPickList
        frmPickListForm.init(strCropArray, "CROP", "Crops")
        frmPickListForm.ShowDialog()
    End Sub

    Private Sub cmdCOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCOD.Click
        'choose the operation type, then the operation (tillage) of that type
        Dim strTypeArray As New ArrayList
        For Each rowType As DataRow In dsAlmanacDb.ltblTillType.Rows
            strTypeArray.Add(rowType.Item("TYPE_DEC") & "")
        Next
        bolOpAdded = False
        frmPickMgtOpForm = New frmPickMgtOp
        frmPickMgtOpForm.init(strTypeArray, "COD", "Operation Type")
        frmPickMgtOpForm.ShowDialog()
        If bolOpAdded Then
            txtCOD.Text = intNewOp
            'the operation's type, shortened to the four letters MGT_TYPE holds
            Dim rowTill() As DataRow = dsAlmanacDb.tblTILL.Select("TNUM = " & intNewOp)
            Dim rowType() As DataRow = dsAlmanacDb.ltblTillType.Select("TILL_TYPE_ID = " & Int(rowTill(0).Item("IHC")))
            If rowType.Length > 0 Then CType(bsMGT_OPS.Current, DataRowView).Item("MGT_TYPE") = UCase(Microsoft.VisualBasic.Left(rowType(0).Item("TYPE_DEC"), 4))
            bsMGT_OPS_CurrentChanged(bsMGT_OPS, EventArgs.Empty)
        End If
    End Sub
#End Region 'Operations


    'loads strTillArray with the tillages (TNUM: TIL) whose IHC is the TILL_TYPE_ID of the
    'operation type (TYPE_DEC) picked in frmPickMgtOp
    Public Sub PopTillArray(ByVal strOpType As String)
        Dim intRecords As Integer
        Dim intType As Integer
        strTillArray = New ArrayList
        For intRecords = 0 To dsAlmanacDb.ltblTillType.Rows.Count - 1
            If dsAlmanacDb.ltblTillType.Rows(intRecords).Item("TYPE_DEC") & "" = strOpType Then
                intType = dsAlmanacDb.ltblTillType.Rows(intRecords).Item("TILL_TYPE_ID")
                For Each rowTill As DataRow In dsAlmanacDb.tblTILL.Select("IHC = " & intType, "TNUM")
                    strTillArray.Add(rowTill.Item("TNUM") & ": " & rowTill.Item("TIL"))
                Next
            End If
        Next
    End Sub
End Class
End Namespace
