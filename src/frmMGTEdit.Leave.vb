Namespace Almanac
Partial Public Class frmMGTEdit
    Inherits Form

#Region "Validating"
    ''' <summary>
    ''' Each handler derives the column name by dropping the first three characters of the control
    ''' name, so "txtDRT" looks up column "DRT". A control must be named "txt" followed by its exact
    ''' column name, or the lookup reads the wrong column or fails. Because sender is Object, .Name
    ''' is resolved late, which needs Option Strict Off. If the binding source has no current row,
    ''' the cast yields Nothing and reading the column throws.
    ''' </summary>
    Private Sub txtDRT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDRT.Leave
        ' The call gets three values: the box; the htMax and htMin tables that frmMGTEdit_Load
        ' fills from the MAX and MIN columns of tblALMANAC_RUN_Def, keyed by Parameter; and the
        ' current schedule row's DRT value. That third value is read before the call, so a bad
        ' column name throws here and the shared routine never runs.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                  htMax, htMin, _
                                                  CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Leave is raised before Validating, and these bindings push the box's text to the row on
    ''' validation. So the row value passed is the one held before the text just typed is written.
    ''' </summary>
    Private Sub txtEFI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEFI.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                  htMax, htMin, _
                                                  CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' This field reads from bsMGT_OPS, not bsMGT_SCH. Each handler must use the binding source
    ''' whose table owns the column, or the column lookup fails on the other table.
    ''' </summary>
    Private Sub txtFDP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFDP.Leave
        ' The FN, FP, FDP, FNO, FPO and WFO boxes are visible only while the current operation's
        ' MGT_TYPE is FERT. A hidden box cannot hold focus, so this check runs only for fertilizer
        ' operations.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                  htMax, htMin, _
                                                  CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtFDSF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFDSF.Leave
        ' ReadOnly does not stop a text box from taking focus, so tabbing through the schedule
        ' boxes outside edit mode also raises Leave and runs the check.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' A Leave caused by clicking Save or Cancel Edits runs before that button's Click, so the
    ''' check sees the row before EndEdit or CancelEdit touches it.
    ''' </summary>
    Private Sub txtFMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFMX.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "txtFN" yields "FN", which is looked up in the operations row, not the schedule row.
    ''' </summary>
    Private Sub txtFN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFN.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtFNO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNO.Leave
        ' Leave runs before the Click handler of OK or Cancel, so Cancel on a just-added operation
        ' still checks that row before RemoveCurrent drops it.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "txtFNP" yields "FNP" from the schedule row, while the similar FNO, FP and FPO come from the
    ''' operations row.
    ''' </summary>
    Private Sub txtFNP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNP.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))

    End Sub

    Private Sub txtFP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFP.Leave
        ' ValidateChildren in cmdOKOp_Click and cmdSave_Click raises Validating and Validated but
        ' not Leave, so it does not repeat this check.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtFPO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPO.Leave
        ' The value is passed as the Object stored in the row, which is DBNull.Value for a null
        ' column, rather than as the box's text.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                    htMax, htMin, _
                                                    CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIDR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDR.Leave
        ' IDR and the other schedule boxes read bsMGT_SCH.Current, which lstNAME selects, so the
        ' value checked belongs to the schedule shown in the list.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIFA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFA.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIFD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFD.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIFFR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFFR.Leave
        ' The derived name must match the binding: frmMGTEdit_Load binds txtIFFR to IFFR, and this
        ' lookup derives the same name from the control.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIRI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRI.Leave
        ' IRI is also the key shown by the double-click handler, so one Parameter name indexes
        ' htDef there and htMax and htMin here.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIRR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRR.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                  htMax, htMin, _
                                                  CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtLM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLM.Leave
        ' LM is checked against the schedule row, while its double-click handler shows the same
        ' key's entry from htDef.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                  htMax, htMin, _
                                                  CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtMAT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMAT.Leave
        ' If the current schedule has no operations, for example after Delete Year removes its
        ' only year, bsMGT_OPS.Current is Nothing and leaving this visible box throws.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The column name keeps the control name's casing, so "txtMON" yields "MON" (and "txtDAY" "DAY").
    ''' </summary>
    Private Sub txtMon_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMON.Leave, txtDAY.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtNIRR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNIRR.Leave
        ' The whole remainder after "txt" is the key, so "NIRR" and "IRR" are looked up separately
        ' in htMax and htMin.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtNRO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNRO.Leave
        ' cmdAddYear_Click and cmdDelYear_Click set txtNRO.Text by code, which raises no Leave, so
        ' a year count set that way is checked only when the user next leaves the box.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtPHU_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPHU.Leave
        ' This box is hidden for FERT operations, the reverse of the fertilizer boxes, so the
        ' check runs only for other operation types.
        mALMANACFunctions.InputValidation_Database(sender, _
                                                   htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The prefix strip has no length limit, so "txtPLANTPO" yields the whole seven-character name
    ''' "PLANTPO".
    ''' </summary>
    Private Sub txtPLANTPO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPLANTPO.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                    htMax, htMin, _
                                                    CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtVIMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIMX.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                    htMax, htMin, _
                                                    CType(bsMGT_SCH.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "VIRR" is read from the operations row, while IRR, NIRR and VIMX are read from the schedule
    ''' row.
    ''' </summary>
    Private Sub txtVIRR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIRR.Leave
        mALMANACFunctions.InputValidation_Database(sender, _
                                                    htMax, htMin, _
                                                    CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtWFO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWFO.Leave
        ' After cmdCOD_Click sets MGT_TYPE, it calls bsMGT_OPS_CurrentChanged; if the new type is
        ' FERT, that shows this box, which only then can take focus and raise Leave.
        mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, _
                                                   CType(bsMGT_OPS.Current, DataRowView).Item(sender.Name.Substring(3)))
    End Sub
#End Region
End Class
End Namespace
