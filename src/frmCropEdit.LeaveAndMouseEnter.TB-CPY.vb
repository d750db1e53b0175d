Option Explicit On

Namespace Almanac
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

#Region "Members"
#End Region

#Region "Leave"

    ''' <summary>
    ''' Each Leave handler is identical. They are kept separate only so that each box has its own
    ''' Handles clause, so a new parameter box needs its own copy.
    ''' </summary>
    Private Sub txtTB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTB.Leave
        ' bsCrop.Current must be a DataRowView. With no current row, Current is Nothing and the
        ' Item call that follows throws.
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        ' The control name minus its three-letter "txt" prefix must equal the data column name and
        ' the key in htMax and htMin. For example, txtTB reads column "TB", so renaming a text box
        ' breaks the lookup.
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    Private Sub txtTG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTG.Leave
        ' CType raises InvalidCastException if Current is an object of another type. A Nothing
        ' Current passes the cast and fails on the Item call instead.
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        ' Because sender is typed Object, sender.Name is bound late at run time. CStr of a DBNull
        ' column value raises InvalidCastException.
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    ''' <summary>
    ''' txtVPD2 maps to column VPD2. Substring(3) keeps everything after the first three characters,
    ''' so the trailing digit stays part of the key.
    ''' </summary>
    Private Sub txtVPD2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVPD2.Leave
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        ' The column value is read again from the current row each time the box is left, not
        ' cached between calls.
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    ''' <summary>
    ''' txtVPTH gives key VPTH. Only the prefix length is fixed, and the suffix may be any length.
    ''' </summary>
    Private Sub txtVPTH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVPTH.Leave
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    ''' <summary>
    ''' txtWA gives the two-letter key WA, which is checked against htMax("WA") and htMin("WA").
    ''' </summary>
    Private Sub txtWA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWA.Leave
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    ''' <summary>
    ''' txtWAC2 maps to WAC2, a key separate from WA, because the column and table lookups use the
    ''' whole name, not a prefix.
    ''' </summary>
    Private Sub txtWAC2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAC2.Leave
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    ''' <summary>
    ''' txtWCY reads column WCY. A box named without the "txt" prefix would give a wrong key here.
    ''' </summary>
    Private Sub txtWCY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWCY.Leave
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
    ''' <summary>
    ''' txtWSYF reads column WSYF and passes its stored value as the fourth argument.
    ''' </summary>
    Private Sub txtWSYF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWSYF.Leave
        Dim drv As DataRowView = CType(bsCrop.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, CStr(drv.Item(sender.Name.Substring(3))))
    End Sub
#End Region

#Region "Entry"
    ''' <summary>
    ''' These hover handlers cover a different set of boxes from the Leave handlers. A box gets a
    ''' tooltip or a range check only if it has the matching handler.
    ''' </summary>
    Private Sub txtALT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtALT.MouseEnter, _
            txtRTPRT1.MouseEnter, txtRTPRT2.MouseEnter, txtSDW.MouseEnter, txtSM42.MouseEnter, txtTB.MouseEnter, _
            txtTG.MouseEnter, txtVPD2.MouseEnter, txtVPTH.MouseEnter, txtWA.MouseEnter, txtWAC2.MouseEnter, _
            txtWCY.MouseEnter, txtWSYF.MouseEnter, cboIDC.MouseEnter
        ' Same rule as in the Leave handlers: txtCHTYR looks up "CHTYR" in all three tables.
        Dim Item As String = CStr(sender.Name.Substring(3))
        ' A key missing from any of the three tables yields Nothing, which "&" treats as an empty
        ' string. The tooltip then shows blanks instead of raising an error.
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBN1 has its own handler instead of joining the shared Handles list above. The text it
    ''' builds is the same. With htMin "0.1" and htMax "0.5" the tip ends "Min 0.1 Max 0.5.
    ''' Double-click for Parameter Detail."
    ''' </summary>
    Private Sub txtBN1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN1.MouseEnter
        ' sender.Name comes back late-bound as Object, and CStr turns it into the String key
        ' "BN1".
        Dim Item As String = CStr(sender.Name.Substring(3))
        ' SetToolTip replaces any earlier text for this control, so each hover rebuilds the tip
        ' from the current contents of the three tables.
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    Private Sub txtBN2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN2.MouseEnter
        ' txtBN2 yields key BN2, and the description, minimum and maximum all come from that one
        ' key.
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBN3 yields BN3. Adding a new box means adding its key to htDescription, htMin and htMax,
    ''' or the tip shows blanks.
    ''' </summary>
    Private Sub txtBN3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN3.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBP1 yields BP1. The tip is set on hover, so it appears only after the mouse has entered
    ''' the box.
    ''' </summary>
    Private Sub txtBP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP1.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBP2 yields BP2. The description is joined to the range by a colon and a space.
    ''' </summary>
    Private Sub txtBP2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP2.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBP3 yields BP3. The CType to String changes nothing, because "&amp;" already produces a
    ''' String.
    ''' </summary>
    Private Sub txtBP3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP3.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBW1 yields BW1. CType(sender, Control) accepts a TextBox here and also the ComboBox in
    ''' the shared handler.
    ''' </summary>
    Private Sub txtBW1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW1.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBW2 yields BW2, and its tip follows the same Min-then-Max order.
    ''' </summary>
    Private Sub txtBW2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW2.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtBW3 yields BW3. Its tip is set only through this handler.
    ''' </summary>
    Private Sub txtBW3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW3.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtCAF yields CAF. Values are shown exactly as stored in the tables, with no formatting.
    ''' </summary>
    Private Sub txtCAF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAF.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtCHTYR yields the five-letter key CHTYR.
    ''' </summary>
    Private Sub txtCHTYR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHTYR.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtCLAIYR yields CLAIYR, and all three lookups use it.
    ''' </summary>
    Private Sub txtCLAIYR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCLAIYR.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtCNY yields CNY, which is a different key from CN2A to CN2D.
    ''' </summary>
    Private Sub txtCNY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNY.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtCOSD yields COSD. This box has a tooltip here, but no Leave check in this file.
    ''' </summary>
    Private Sub txtCOSD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOSD.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub
    ''' <summary>
    ''' txtCPY yields CPY. It is the last per-box hover handler in this file.
    ''' </summary>
    Private Sub txtCPY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPY.MouseEnter
        Dim Item As String = CStr(sender.Name.Substring(3))
        ToolTip1.SetToolTip(CType(sender, Control), CType(htDescription(Item) & ": Min " & htMin(Item) & " Max " & htMax(Item) & ". Double-click for Parameter Detail.", String))
    End Sub

    ''' <summary>
    ''' Shows the parameter detail of the box double-clicked (the crop category combo on a click).
    ''' </summary>
    Private Sub txtALT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtALT.DoubleClick, _
            txtBN1.DoubleClick, txtBN2.DoubleClick, txtBN3.DoubleClick, txtBP1.DoubleClick, txtBP2.DoubleClick, _
            txtBP3.DoubleClick, txtBW1.DoubleClick, txtBW2.DoubleClick, txtBW3.DoubleClick, txtCAF.DoubleClick, _
            txtCHTYR.DoubleClick, txtCLAIYR.DoubleClick, txtCN2A.DoubleClick, txtCN2B.DoubleClick, txtCN2C.DoubleClick, _
            txtCN2D.DoubleClick, txtCNY.DoubleClick, txtCOSD.DoubleClick, txtCPY.DoubleClick, txtCVM.DoubleClick, _
            txtDLAI.DoubleClick, txtDLAP1.DoubleClick, txtDLAP2.DoubleClick, txtDMLA.DoubleClick, txtDMPHT.DoubleClick, _
            txtDORMNT.DoubleClick, txtEXTINC.DoubleClick, txtFRST1.DoubleClick, txtFRST2.DoubleClick, txtGSI.DoubleClick, _
            txtHI.DoubleClick, txtHMX.DoubleClick, txtPPL1.DoubleClick, txtPPL2.DoubleClick, txtPRY.DoubleClick, _
            txtPST.DoubleClick, txtRBMD.DoubleClick, txtRDMX.DoubleClick, txtRLAD.DoubleClick, txtRTPRT1.DoubleClick, _
            txtRTPRT2.DoubleClick, txtSDW.DoubleClick, txtSM42.DoubleClick, txtTB.DoubleClick, txtTG.DoubleClick, _
            txtVPD2.DoubleClick, txtVPTH.DoubleClick, txtWA.DoubleClick, txtWAC2.DoubleClick, txtWCY.DoubleClick, _
            txtWSYF.DoubleClick, cboIDC.Click
        ' For cboIDC, Substring(3) drops "cbo" and gives IDC, so every sender in the list needs a
        ' three-letter prefix.
        Dim Item As String = CStr(sender.Name.Substring(3))
        ' txtDef is overwritten, not appended. For txtTB it shows "TB:" followed directly by
        ' htDef("TB"), with no space.
        txtDef.Text = Item & ":" & htDef(Item)
    End Sub
#End Region

    ''' <summary>
    ''' SetEditMode enables this button only during an edit, so a schedule can be picked only while
    ''' the crop is being edited.
    ''' </summary>
    Private Sub cmdOPS_NAME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOPS_NAME.Click
        'Choose the crop's default management schedule
        frmPickListForm = New frmPickList
        ' init must run before ShowDialog so that the list is filled before the dialog appears.
        frmPickListForm.init(strSchArray, "SCH_CROP", "Management Schedules")
        ' ShowDialog blocks until the pick list closes. Nothing in this method reads the choice
        ' back afterwards.
        frmPickListForm.ShowDialog()
    End Sub

End Class
End Namespace
