Namespace Almanac
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leave fires whenever focus moves off the box, even when nothing was typed, so the check runs
    ''' on every exit. All handlers below share this body and differ only in the control that raises
    ''' the event.
    ''' </summary>
    Private Sub txtCOSD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOSD.Leave
        ' Current is Nothing when bsCrop has no rows, so drv is then Nothing and the lookup below
        ' fails. These handlers assume a crop record is selected. The cast also needs bsCrop's
        ' items to be DataRowView, as they are when it is bound to a DataTable or DataView.
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' The column name is the control name with its first three characters dropped, so txtDLAP1
        ' reads column "DLAP1" and txtSM42 reads "SM42". Every handler here relies on this. A text
        ' box not named "txt" plus its exact column name looks up the wrong field or none at all.
        ' sender is typed as Object, so the Name access is late-bound and compiles only with
        ' Option Strict Off.
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The column is taken from the runtime Name of sender, not from this method's name, so
    ''' txtCPY's Leave reads column "CPY".
    ''' </summary>
    Private Sub txtCPY_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCPY.Leave
        ' Current is read when focus leaves, so the row used is whichever crop record bsCrop
        ' points at then, not one captured when editing began.
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' The fourth argument is the value stored in the bound row's column, not the box's Text.
        ' InputValidation_Database receives the box itself separately through sender.
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Same body as above: txtCVM yields column "CVM".
    ''' </summary>
    Private Sub txtCVM_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVM.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' EventArgs carries no Cancel flag, so nothing in this handler can keep focus on the box.
        ' Any reaction to a bad value must come from InputValidation_Database.
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "txtDLAI" has seven characters, and Substring(3) keeps those from index 3 onward, giving
    ''' "DLAI".
    ''' </summary>
    Private Sub txtDLAI_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDLAI.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtDLAP1 and txtDLAP2 differ only in their last digit, and each reads its own column,
    ''' "DLAP1" or "DLAP2", because the digit survives the Substring.
    ''' </summary>
    Private Sub txtDLAP1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDLAP1.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "DLAP2" from the current row.
    ''' </summary>
    Private Sub txtDLAP2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDLAP2.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "DMLA".
    ''' </summary>
    Private Sub txtDMLA_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDMLA.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "txtDMPHT" minus its first three characters gives "DMPHT".
    ''' </summary>
    Private Sub txtDMPHT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDMPHT.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "txtDORMNT" has nine characters, and Substring(3) returns the remaining six, "DORMNT".
    ''' </summary>
    Private Sub txtDORMNT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDORMNT.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "EXTINC" from the same current row as every other handler here.
    ''' </summary>
    Private Sub txtEXTINC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEXTINC.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Paired with txtFRST2 and read as column "FRST1".
    ''' </summary>
    Private Sub txtFRST1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFRST1.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "FRST2".
    ''' </summary>
    Private Sub txtFRST2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFRST2.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "GSI".
    ''' </summary>
    Private Sub txtGSI_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGSI.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' "txtHI" is the shortest name here, and Substring(3) leaves "HI". A Name shorter than three
    ''' characters would make Substring throw ArgumentOutOfRangeException before validation runs.
    ''' </summary>
    Private Sub txtHI_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHI.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "HMX".
    ''' </summary>
    Private Sub txtHMX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHMX.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Paired with txtPPL2 and read as column "PPL1".
    ''' </summary>
    Private Sub txtPPL1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPPL1.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "PPL2".
    ''' </summary>
    Private Sub txtPPL2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPPL2.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "PRY".
    ''' </summary>
    Private Sub txtPRY_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPRY.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "PST".
    ''' </summary>
    Private Sub txtPST_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPST.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "RBMD".
    ''' </summary>
    Private Sub txtRBMD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRBMD.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "RDMX".
    ''' </summary>
    Private Sub txtRDMX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRDMX.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "RLAD".
    ''' </summary>
    Private Sub txtRLAD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRLAD.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Paired with txtRTPRT2, and "txtRTPRT1" maps to column "RTPRT1".
    ''' </summary>
    Private Sub txtRTPRT1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRTPRT1.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "RTPRT2".
    ''' </summary>
    Private Sub txtRTPRT2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRTPRT2.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "SDW".
    ''' </summary>
    Private Sub txtSDW_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSDW.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Reads column "SM42". A new box added to this set needs its own handler with a matching
    ''' Handles clause, plus a column named after its text box.
    ''' </summary>
    Private Sub txtSM42_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSM42.Leave
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' Every handler passes the same htMax and htMin objects. Nothing in these handlers picks
        ' bounds per field, so any per-field choice must come from what InputValidation_Database
        ' receives: the sender and the row value.
        Call InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

End Class
End Namespace
