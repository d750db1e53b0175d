Imports System.Data.OleDb
Namespace Almanac
''' <summary>
''' Edits the tillage table of the project database through one data-bound BindingSource. Range,
''' description and detail text come from tblTILL_Def, and the restore values come from
''' tblTILL_Default.
''' </summary>
Public Class frmTillEdit

    Private dsAlmanacDb As New dsAlmanacDb
    Private daTill As dsAlmanacDbTableAdapters.tblTILLTableAdapter
    Private daTillDef As dsAlmanacDbTableAdapters.tblTILL_DefTableAdapter
    Private daTillDefault As dsAlmanacDbTableAdapters.tblTILL_DefaultTableAdapter
    Private bsTill As BindingSource
    Private frmLoaded As Boolean = False
    Private strCurrTill As String
    Private intCurrRow As Integer
    Private Const cntBindings As Integer = 14
    ''' <summary>
    ''' Lookups of MAX, MIN, Description and Def, keyed by the Parameter name from tblTILL_Def.
    ''' </summary>
    Private htMax As New Hashtable, htMin As New Hashtable, htDescription As New Hashtable, htDef As New Hashtable

    'Add-in database query
    Private adpAlnc As OleDbDataAdapter
    Private cmdAlnc As OleDbCommand

    Private Sub frmTillEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save changes to database adapter
        bsTill.EndEdit()
        ' Only here are inserts, deletes and edits written to the database, on any kind of close.
        ' EndEdit must come first so an uncommitted edit on the current row is included in the
        ' update.
        daTill.Update(dsAlmanacDb.tblTILL)
    End Sub

    Private Sub frmTillEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load the till data, bind them to text boxes.
        daTill = New dsAlmanacDbTableAdapters.tblTILLTableAdapter
        daTill.Connection = cnALNC2011
        bsTill = New BindingSource(dsAlmanacDb, "tblTill")
        daTill.Fill(dsAlmanacDb.tblTILL)

        'Sets the auto increment seed to the last value (can not start from last TNUM+1 in case TNUM 1 was deleted)
        Dim rowTIL As DataRow() = dsAlmanacDb.tblTILL.Select("TNUM >= 0", "TNUM ASC")
        ' Makes the highest existing TNUM the auto-increment seed. The rows are sorted by TNUM, so
        ' the last one is the largest; for example, with TNUMs 2, 5 and 9 the seed becomes 9.
        ' Column 0 must be TNUM for this to hold. With no row with TNUM >= 0 the seed is left as it
        ' is.
        If rowTIL.Length > 0 Then
            dsAlmanacDb.tblTILL.TNUMColumn.AutoIncrementSeed = rowTIL(rowTIL.Length - 1)(0)
        End If

        'Bind data controls
        lstTIL.DataSource = bsTill
        lstTIL.DisplayMember = "TIL"
        lstTIL.DataBindings.Add("Text", bsTill, "TIL")
        txtTNUM.DataBindings.Add("Text", bsTill, "TNUM")
        txtCOTL.DataBindings.Add("Text", bsTill, "COTL")
        txtEMX.DataBindings.Add("Text", bsTill, "EMX")
        txtRR.DataBindings.Add("Text", bsTill, "RR")
        txtTLD.DataBindings.Add("Text", bsTill, "TLD")
        txtRHT.DataBindings.Add("Text", bsTill, "RHT")
        txtRIN.DataBindings.Add("Text", bsTill, "RIN")
        txtDKH.DataBindings.Add("Text", bsTill, "DKH")
        txtDKI.DataBindings.Add("Text", bsTill, "DKI")
        cboIHC.DataBindings.Add("Text", bsTill, "IHC")
        txtHE.DataBindings.Add("Text", bsTill, "HE")
        txtORHI.DataBindings.Add("Text", bsTill, "ORHI")
        txtSM14.DataBindings.Add("Text", bsTill, "SM14")

        'Loads the range values of till operations from Till_Def table to an hash table.
        daTillDef = New dsAlmanacDbTableAdapters.tblTILL_DefTableAdapter
        daTillDef.Connection = cnALNC2011
        daTillDef.Fill(dsAlmanacDb.tblTILL_Def)
        For i As Integer = 0 To dsAlmanacDb.tblTILL_Def.Rows.Count - 1
            ' Keys are the Parameter values and must be unique. Hashtable.Add throws on a
            ' duplicate Parameter row, which stops the form from loading.
            htMax.Add(dsAlmanacDb.tblTILL_Def.Rows(i).Item("Parameter"), dsAlmanacDb.tblTILL_Def.Rows(i).Item("MAX"))
            htMin.Add(dsAlmanacDb.tblTILL_Def.Rows(i).Item("Parameter"), dsAlmanacDb.tblTILL_Def.Rows(i).Item("MIN"))
            htDescription.Add(dsAlmanacDb.tblTILL_Def.Rows(i).Item("Parameter"), dsAlmanacDb.tblTILL_Def.Rows(i).Item("Description"))
            htDef.Add(dsAlmanacDb.tblTILL_Def.Rows(i).Item("Parameter"), dsAlmanacDb.tblTILL_Def.Rows(i).Item("Def"))
        Next

        'Load Default values.
        daTillDefault = New dsAlmanacDbTableAdapters.tblTILL_DefaultTableAdapter
        daTillDefault.Connection = cnALNC2011
        daTillDefault.Fill(dsAlmanacDb.tblTILL_Default)

        ' Starts in browse mode, so fields are read-only until Edit is pressed.
        SetEditMode(False)

        frmLoaded = True

    End Sub

    ''' <summary>
    ''' Switches between browsing and editing. While editing, the parameter fields and the Save,
    ''' Cancel Edits and Set Default buttons are active, and navigation, Add, Delete and Exit are
    ''' disabled.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        ' txtTNUM is also disabled in the designer, so clearing ReadOnly here does not make TNUM
        ' editable.
        txtTNUM.ReadOnly = Not (IsEdit)
        ' Disabling the list keeps the current row fixed while it is being edited. Add, Delete and
        ' Exit are also blocked until the edit is saved or cancelled.
        lstTIL.Enabled = Not (IsEdit)
        txtCOTL.ReadOnly = Not (IsEdit)
        txtEMX.ReadOnly = Not (IsEdit)
        txtRR.ReadOnly = Not (IsEdit)
        txtTLD.ReadOnly = Not (IsEdit)
        txtRHT.ReadOnly = Not (IsEdit)
        txtRIN.ReadOnly = Not (IsEdit)
        txtDKH.ReadOnly = Not (IsEdit)
        txtDKI.ReadOnly = Not (IsEdit)
        cboIHC.Enabled = IsEdit
        txtHE.ReadOnly = Not (IsEdit)
        txtORHI.ReadOnly = Not (IsEdit)
        txtSM14.ReadOnly = Not (IsEdit)
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit
        cmdEdit.Enabled = Not (IsEdit)
        cmdDelete.Enabled = Not (IsEdit)
        cmdCancel.Enabled = Not (IsEdit)
        cmdAdd.Enabled = Not (IsEdit)
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        'Add a new till operation, transfter other parameters from the current selected till operation.
        Dim drv As DataRowView = bsTill.Current()
        Dim i As Integer
        ' AddNew moves Current to the new row. That is why the source row is captured in drv
        ' first; reading Current after this line would copy the blank row onto itself.
        bsTill.AddNew()
        ' Mono's AddNew leaves Position on the old row: move to the new one, as .NET does.
        bsTill.Position = bsTill.Count - 1
        Dim drvCurr As DataRowView = bsTill.Current()
        'Loop through the parameter, excep for INDEX (first fieled)
        For i = 1 To 13
            ' Copies columns 1 to 13 from the source row. Column 0 is left alone so the new row
            ' keeps its auto-incremented TNUM, and this bound must match the column layout of
            ' tblTILL.
            drvCurr.Item(i) = drv.Item(i)
        Next
        'Get the name of the till operation
        Dim NewTIL As String
        ' InputBox returns an empty string when the user cancels. The new row has already been
        ' added at that point, so it is cancelled and removed again.
        NewTIL = InputBox("Enter the new Tillage name:", "Tillage Name", "NewTill")
        If NewTIL = "" Then
            bsTill.CancelEdit()
            Exit Sub
        End If
        drvCurr.Item("TIL") = NewTIL
        bsTill.ResetCurrentItem()
        ' Commits the new row to tblTILL, so it is inserted into the database when the form
        ' closes.
        bsTill.EndEdit()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'Exit the form
        frmTillEditForm.Close()
        Exit Sub
    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        'Make changes read only by setting textbox to read only.
        bsTill.CancelEdit()
        SetEditMode(False)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        'delete the current row

        Dim nMsg As MsgBoxResult
        nMsg = MsgBox("Are you sure you want to delete the current tillage operation?", MsgBoxStyle.YesNo, "ALMANAC")

        If nMsg = MsgBoxResult.Yes Then

            ' Marks the current row as Deleted in the table; the database delete happens when the
            ' form closes.
            bsTill.RemoveCurrent()

            'Sets the auto increment seed to the last value (can not start from last TNUM+1 in case TNUM 1 was deleted)
            Dim rowTIL As DataRow() = dsAlmanacDb.tblTILL.Select("TNUM >= 0", "TNUM ASC")
            ' Re-seeds after the delete. Select skips rows marked Deleted, so if TNUMs were 3, 7
            ' and 12 and row 12 was removed, the seed drops to 7. Deleting the last remaining row
            ' leaves the array empty, and the seed is then left as it is.
            If rowTIL.Length > 0 Then
                dsAlmanacDb.tblTILL.TNUMColumn.AutoIncrementSeed = rowTIL(rowTIL.Length - 1)(0)
            End If
            bsTill.EndEdit()
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        'Enable edit of the current till operation.
        ' Under Mono the bound boxes write straight into the row: an open edit lets Cancel Edits undo them.
        CType(bsTill.Current, DataRowView).BeginEdit()
        SetEditMode(True)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Boxes filled by code (Set Default) reach the row only when validated.
        Me.ValidateChildren()
        'Change editing mode
        SetEditMode(False)
        ' Commits the current row to the in-memory table only; the database write happens when the
        ' form closes.
        bsTill.EndEdit()
    End Sub

    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click

        'Fill the current row with the default values.
        Dim rowDefault As DataRow() = dsAlmanacDb.tblTILL_Default.Select("TIL = '" & lstTIL.Text.Replace("'", "''") & "'")

        ' Restoring defaults needs a row in tblTILL_Default with the same TIL name. A renamed or
        ' newly added operation has no such row and only gets the message.
        If rowDefault.Length >= 1 Then

            txtCOTL.Text = rowDefault(0).Item("COTL")
            txtEMX.Text = rowDefault(0).Item("EMX")
            txtRR.Text = rowDefault(0).Item("RR")
            txtTLD.Text = rowDefault(0).Item("TLD")
            txtRHT.Text = rowDefault(0).Item("RHT")
            txtRIN.Text = rowDefault(0).Item("RIN")
            txtDKH.Text = rowDefault(0).Item("DKH")
            txtDKI.Text = rowDefault(0).Item("DKI")
            ' IHC is floored with Int and turned into a string so it matches the combo items "-2"
            ' to "7"; for example 3.0 becomes "3" and -1.5 becomes "-2".
            cboIHC.SelectedItem = CStr(Int(rowDefault(0).Item("IHC")))
            txtHE.Text = rowDefault(0).Item("HE")
            txtORHI.Text = rowDefault(0).Item("ORHI")
            txtSM14.Text = rowDefault(0).Item("SM14")

        Else
            MsgBox("The tillage operation " & lstTIL.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ALMANAC")
        End If

    End Sub

    ''' <summary>
    ''' The control name without its three-letter prefix must equal a Parameter in tblTILL_Def. A
    ''' missing key gives Nothing, so only "COTL:" is shown.
    ''' </summary>
    Private Sub txtCOTL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOTL.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtCOTL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOTL.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        ' Reads the value stored in the bound row for the column named after the control, not the
        ' text currently typed in the box.
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtDKH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDKH.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtDKH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDKH.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtDKI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDKI.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtDKI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDKI.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtEMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEMX.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtEMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEMX.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtHE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHE.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtHE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHE.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtORHI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtORHI.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtORHI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtORHI.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtRHT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRHT.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtRHT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRHT.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtRIN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRIN.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtRIN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRIN.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRR.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtRR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRR.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtSM14_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSM14.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtSM14_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSM14.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtTLD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTLD.DoubleClick
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtTLD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTLD.Leave
        Dim drv As DataRowView = bsTill.Current
        Dim strOut As String
        strOut = drv.Item(sender.Name.Substring(3))
        InputValidation_Database(sender, htMax, htMin, strOut)
    End Sub

    Private Sub txtCOTL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOTL.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ' The tooltip is rebuilt on every hover from the range tables. A parameter missing from
        ' tblTILL_Def shows blank Min and Max values.
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtDKH_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDKH.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtDKI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDKI.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtEMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEMX.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtHE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHE.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtORHI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtORHI.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRHT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRHT.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRIN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRIN.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRR.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSM14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSM14.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtTLD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTLD.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The prefix "cbo" is also three characters long, so the lookup key becomes "IHC" like the
    ''' text boxes. This control shows its detail on a single click.
    ''' </summary>
    Private Sub cboIHC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIHC.Click
        'skip the first three characters to get name in the hash keys
        Dim strName As String = sender.Name.Substring(3)
        'Smaple of using a variable key to do the lookup
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub cboIHC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIHC.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

End Class
End Namespace
