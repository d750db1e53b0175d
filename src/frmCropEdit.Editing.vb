' Switches the crop editor between browsing and editing, and handles its add, delete, edit, save,
' cancel and load-defaults buttons over the crop rows bound through bsCrop. Edit opens an edit on
' the current row view and unlocks the boxes. Save validates the boxes, relocks them and ends the
' edit, while Cancel Edits discards the open edit. Add copies the current row's values into a new
' row named by two prompts, and Delete removes the current row and resets the CNUM seed. Set
' Default fills the boxes from tblCROP_Default by crop code, and each Leave handler hands its box
' to InputValidation_Database.
Namespace Almanac
Partial Public Class frmCropEdit
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Puts the form in one of two exclusive states: with IsEdit True the parameter boxes become
   ''' writable, cboIDC is enabled and only Cancel Edits, Save, Set Default and cmdOPS_NAME can be
   ''' clicked; with False the boxes lock and only Edit, Delete, Cancel and Add can be clicked.
   ''' txtCPNM is not among the boxes changed here.
   ''' </summary>
   Private Sub SetEditMode(ByVal IsEdit As Boolean)
      txtWA.ReadOnly = Not IsEdit
      txtHI.ReadOnly = Not IsEdit
      txtTB.ReadOnly = Not IsEdit
      txtTG.ReadOnly = Not IsEdit
      txtDMLA.ReadOnly = Not IsEdit
      txtDLAI.ReadOnly = Not IsEdit
      txtDLAP1.ReadOnly = Not IsEdit
      txtDLAP2.ReadOnly = Not IsEdit
      txtRLAD.ReadOnly = Not IsEdit
      txtRBMD.ReadOnly = Not IsEdit
      txtALT.ReadOnly = Not IsEdit
      txtPPL1.ReadOnly = Not IsEdit
      txtCAF.ReadOnly = Not IsEdit
      txtSDW.ReadOnly = Not IsEdit
      txtHMX.ReadOnly = Not IsEdit
      txtRDMX.ReadOnly = Not IsEdit
      txtPPL2.ReadOnly = Not IsEdit
      txtCVM.ReadOnly = Not IsEdit
      txtCNY.ReadOnly = Not IsEdit
      txtCPY.ReadOnly = Not IsEdit
      txtWSYF.ReadOnly = Not IsEdit
      txtPST.ReadOnly = Not IsEdit
      txtCOSD.ReadOnly = Not IsEdit
      txtPRY.ReadOnly = Not IsEdit
      txtWCY.ReadOnly = Not IsEdit
      txtBN1.ReadOnly = Not IsEdit
      txtBN2.ReadOnly = Not IsEdit
      txtBN3.ReadOnly = Not IsEdit
      txtBP1.ReadOnly = Not IsEdit
      txtBP2.ReadOnly = Not IsEdit
      txtBP3.ReadOnly = Not IsEdit
      txtBW1.ReadOnly = Not IsEdit
      txtBW2.ReadOnly = Not IsEdit
      txtBW3.ReadOnly = Not IsEdit
      ' The combo box has no ReadOnly property, so it is locked by disabling it instead.
      cboIDC.Enabled = IsEdit
      txtFRST1.ReadOnly = Not IsEdit
      txtFRST2.ReadOnly = Not IsEdit
      txtCLAIYR.ReadOnly = Not IsEdit
      txtVPTH.ReadOnly = Not IsEdit
      txtVPD2.ReadOnly = Not IsEdit
      txtSM42.ReadOnly = Not IsEdit
      txtGSI.ReadOnly = Not IsEdit
      txtWAC2.ReadOnly = Not IsEdit
      txtEXTINC.ReadOnly = Not IsEdit
      txtDORMNT.ReadOnly = Not IsEdit
      txtDMPHT.ReadOnly = Not IsEdit
      txtCHTYR.ReadOnly = Not IsEdit
      txtRTPRT1.ReadOnly = Not IsEdit
      txtRTPRT2.ReadOnly = Not IsEdit
      txtOPS_NAME.ReadOnly = Not IsEdit
      txtCN2A.ReadOnly = Not IsEdit
      txtCN2B.ReadOnly = Not IsEdit
      txtCN2C.ReadOnly = Not IsEdit
      txtCN2D.ReadOnly = Not IsEdit

      cmdCancelEdit.Enabled = IsEdit
      cmdSave.Enabled = IsEdit
      cmdDefault.Enabled = IsEdit

      ' These buttons take the inverse of IsEdit, so adding, deleting or closing cannot start
      ' while a row edit is still open.
      cmdEdit.Enabled = Not IsEdit
      cmdDelete.Enabled = Not IsEdit
      cmdCancel.Enabled = Not IsEdit
      cmdAdd.Enabled = Not IsEdit

      cmdOPS_NAME.Enabled = IsEdit
   End Sub
   ''' <summary>
   ''' Creates a crop by cloning the current one, so the previous current row must exist when Add is
   ''' pressed.
   ''' </summary>
   Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
      Dim drv As System.Data.DataRowView, drv2 As System.Data.DataRowView
      Dim i As Integer, sInputString As String

      ' Captured before AddNew, because afterwards Current refers to the new row.
      drv = bsCrop.Current
      bsCrop.AddNew()
      ' Mono's AddNew leaves Position on the old row: move to the new one, as .NET does.
      bsCrop.Position = bsCrop.Count - 1
      drv2 = bsCrop.Current
      ' Copies columns 1 through 60 from the old row. Column 0 is not copied, so the new row keeps
      ' the value AddNew gave it.
      For i = 1 To 60
         drv2(i) = drv(i)
      Next
      sInputString = InputBox("Enter the new crop name:", "Crop Name", "New Crop")
      ' Cancel also returns an empty string. Either empty answer cancels the added row and leaves
      ' before EndEdit.
      If sInputString = "" Then
         bsCrop.CancelEdit()
         Exit Sub
      End If
      ' The name is written straight to the new row view; the bound boxes show it only after
      ' ResetCurrentItem below.
      drv2("CROPNAME") = sInputString
      ' A second empty answer also discards the whole new row, including the name already set
      ' above.
      sInputString = InputBox("Enter the new 4-character crop code:", "Crop Code", "New Crop Code")
      If sInputString = "" Then
         bsCrop.CancelEdit()
         Exit Sub
      End If
      drv2("CPNM") = sInputString

      ' Refreshes the bound controls from the row values set through drv2. EndEdit then commits
      ' the added row to the list.
      bsCrop.ResetCurrentItem()
      bsCrop.EndEdit()
   End Sub

   Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
      ' Closes the form through the frmCropEditForm reference rather than Me. It is only enabled
      ' outside edit mode, so no row edit is pending.
      frmCropEditForm.Close()
   End Sub

   Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
      ' Rolls back the edit opened by cmdEdit_Click, restoring the values the boxes wrote into the
      ' row, before the boxes are locked again.
      bsCrop.CancelEdit()
      SetEditMode(False)
   End Sub
   Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
      Dim res As MsgBoxResult, aryCurrentRows() As System.Data.DataRow
      res = MsgBox("Are you sure you want to delete the current crop?", MsgBoxStyle.YesNo, "ALMANAC")
      If res = MsgBoxResult.Yes Then
         ' Removes the row under the current position of bsCrop. The Select below uses the table's
         ' current rows, so a row marked deleted is not counted.
         bsCrop.RemoveCurrent()

         'reset the AutoIncrementSeed on field "CNUM"
         aryCurrentRows = dsAlmanacDb.tblCROP.Select("CNUM >= 0", "CNUM ASC")
         ' Sets the seed to the largest remaining CNUM, read from column 0 of the last row in
         ' ascending order. For example, with remaining CNUM values 1, 2 and 5 the seed becomes 5.
         ' When no row with CNUM >= 0 remains, the seed is left as it is.
         If aryCurrentRows.Length > 0 Then
            dsAlmanacDb.tblCROP.CNUMColumn.AutoIncrementSeed = aryCurrentRows(aryCurrentRows.Length - 1)(0)
         End If

         ' Commits the removal through the binding source once the seed has been updated.
         bsCrop.EndEdit()
      End If
   End Sub
   Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
      ' Under Mono the bound boxes write straight into the row: an open edit lets Cancel Edits undo them.
      CType(bsCrop.Current, DataRowView).BeginEdit()
      ' Unlocking comes after BeginEdit so every change typed in the boxes falls inside the open
      ' edit.
      SetEditMode(True)
   End Sub

   Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
      ' Boxes filled by code (Set Default, Select) reach the row only when validated.
      Me.ValidateChildren()
      ' Locking the boxes before EndEdit stops further typing once the values are about to be
      ' committed.
      SetEditMode(False)
      ' Commits the edit opened by cmdEdit_Click, including values pushed in by ValidateChildren.
      bsCrop.EndEdit()
   End Sub

   ''' <summary>
   ''' Overwrites the parameter boxes with the default row whose CPNM matches the code shown in
   ''' txtCPNM. Only the boxes change here; the row receives them when Save validates the children.
   ''' </summary>
   Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
      Dim aryCrops() As System.Data.DataRow

      ' Single quotes in the code are doubled so the filter literal stays closed, for example a
      ' code O'X becomes CPNM = 'O''X'.
      aryCrops = dsAlmanacDb.tblCROP_Default.Select("CPNM = '" & txtCPNM.Text.Replace("'", "''") & "'")
      ' When several default rows share the code, only the first one returned is used.
      If aryCrops.Length >= 1 Then
         txtWA.Text = aryCrops(0)("WA")
         txtHI.Text = aryCrops(0)("HI")
         txtTB.Text = aryCrops(0)("TB")
         txtTG.Text = aryCrops(0)("TG")
         txtDMLA.Text = aryCrops(0)("DMLA")
         txtDLAI.Text = aryCrops(0)("DLAI")
         txtDLAP1.Text = aryCrops(0)("DLAP1")
         txtDLAP2.Text = aryCrops(0)("DLAP2")
         txtRLAD.Text = aryCrops(0)("RLAD")
         txtRBMD.Text = aryCrops(0)("RBMD")
         txtALT.Text = aryCrops(0)("ALT")
         txtPPL1.Text = aryCrops(0)("PPL1")
         txtCAF.Text = aryCrops(0)("CAF")
         txtSDW.Text = aryCrops(0)("SDW")
         txtHMX.Text = aryCrops(0)("HMX")
         txtRDMX.Text = aryCrops(0)("RDMX")
         txtPPL2.Text = aryCrops(0)("PPL2")
         txtCVM.Text = aryCrops(0)("CVM")
         txtCNY.Text = aryCrops(0)("CNY")
         txtCPY.Text = aryCrops(0)("CPY")
         txtWSYF.Text = aryCrops(0)("WSYF")
         txtPST.Text = aryCrops(0)("PST")
         txtCOSD.Text = aryCrops(0)("COSD")
         txtPRY.Text = aryCrops(0)("PRY")
         txtWCY.Text = aryCrops(0)("WCY")
         txtBN1.Text = aryCrops(0)("BN1")
         txtBN2.Text = aryCrops(0)("BN2")
         txtBN3.Text = aryCrops(0)("BN3")
         txtBP1.Text = aryCrops(0)("BP1")
         txtBP2.Text = aryCrops(0)("BP2")
         txtBP3.Text = aryCrops(0)("BP3")
         txtBW1.Text = aryCrops(0)("BW1")
         txtBW2.Text = aryCrops(0)("BW2")
         txtBW3.Text = aryCrops(0)("BW3")
         ' The stored IDC is truncated with Int and turned into a string so it can match a string
         ' item in the combo box, for example 4.0 becomes "4".
         cboIDC.SelectedItem = CStr(Int(aryCrops(0)("IDC")))
         txtFRST1.Text = aryCrops(0)("FRST1")
         txtFRST2.Text = aryCrops(0)("FRST2")
         txtCLAIYR.Text = aryCrops(0)("CLAIYR")
         txtVPTH.Text = aryCrops(0)("VPTH")
         txtVPD2.Text = aryCrops(0)("VPD2")
         txtSM42.Text = aryCrops(0)("SM42")
         txtGSI.Text = aryCrops(0)("GSI")
         txtWAC2.Text = aryCrops(0)("WAC2")
         txtEXTINC.Text = aryCrops(0)("EXTINC")
         txtDORMNT.Text = aryCrops(0)("DORMNT")
         txtDMPHT.Text = aryCrops(0)("DMPHT")
         txtCHTYR.Text = aryCrops(0)("CHTYR")
         txtRTPRT1.Text = aryCrops(0)("RTPRT1")
         txtRTPRT2.Text = aryCrops(0)("RTPRT2")
         txtOPS_NAME.Text = aryCrops(0)("OPS_NAME")
         txtCN2A.Text = aryCrops(0)("CN2A")
         txtCN2B.Text = aryCrops(0)("CN2B")
         txtCN2C.Text = aryCrops(0)("CN2C")
         txtCN2D.Text = aryCrops(0)("CN2D")
      Else
         ' The message names the crop by the text of lstCROPNAME, not by the code that was
         ' searched for.
         MsgBox("The crop " & lstCROPNAME.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ALMANAC")
      End If
   End Sub

   ''' <summary>
   ''' Each Leave handler reads the current row's value for the column named by the box name without
   ''' its three-letter prefix, so txtALT reads column ALT. That value is passed as sMemberName,
   ''' together with the box and htMax and htMin, to InputValidation_Database.
   ''' </summary>
   Private Sub txtALT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtALT.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      ' CStr turns the column value into text; a box whose name has no matching column would make
      ' the lookup fail.
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBN1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN1.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBN2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN2.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBN3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN3.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBP1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP1.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP2.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBP3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP3.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBW1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW1.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBW2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW2.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtBW3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW3.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCAF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAF.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCHTYR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHTYR.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCLAIYR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCLAIYR.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCNY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNY.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(sender.Name.Substring(3)))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   ''' <summary>
   ''' The four CN2 boxes read their values by fixed column position, 57 to 60, instead of by the
   ''' box name.
   ''' </summary>
   Private Sub txtCN2A_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2A.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(57))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCN2B_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2B.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(58))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCN2C_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2C.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(59))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub
   Private Sub txtCN2D_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2D.Leave
      Dim drv As System.Data.DataRowView, sMemberName As String
      drv = bsCrop.Current
      sMemberName = CStr(drv.Item(60))
      InputValidation_Database(sender, htMax, htMin, sMemberName)
   End Sub

End Class
End Namespace
