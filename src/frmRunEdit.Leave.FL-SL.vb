Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Leave handler below follows the same pattern. They differ only in which binding source
    ''' supplies the current record.
    ''' </summary>
    Private Sub txtFL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFL.Leave
        ' Current is Nothing when the bound list is empty, so a run record must be selected before
        ' any run field loses focus.
        Dim drv As DataRowView = bsRun.Current
        ' The column to check is the text box name minus its first three characters, so txtIGSD
        ' reads column IGSD of the current record. A box renamed without a matching column makes
        ' the lookup fail.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Leave fires before Validating in the Windows Forms focus sequence, so this check runs before
    ''' any write-back that happens during validation, while the box still shows what was typed.
    ''' </summary>
    Private Sub txtFW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFW.Leave
        ' Current is typed Object, so assigning it straight to a DataRowView is an implicit
        ' narrowing conversion, and sender.Name is a late-bound call on an Object; both compile in
        ' every handler only with Option Strict Off.
        Dim drv As DataRowView = bsRun.Current
        ' The fourth argument is the value held in the record's column, not the box's Text, and a
        ' null field arrives as DBNull.Value rather than Nothing.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIBM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIBM.Leave
        Dim drv As DataRowView = bsRun.Current
        ' The prefix "txt" covers indices 0 to 2, so for txtIBM Substring(3) returns "IBM" and the
        ' run record's IBM column is read.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIDM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDM.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIGN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGN.Leave
        Dim drv As DataRowView = bsRun.Current
        ' Each Handles clause wires one box to its handler, so sender is always that box and its
        ' name always yields this handler's column.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIGSD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGSD.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIPD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPD.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIYR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIYR.Leave
        Dim drv As DataRowView = bsRun.Current
        ' txtIYR minus its prefix gives "IYR", read from the current run record.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtNBYR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNBYR.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtNGN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNGN.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtNIPD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNIPD.Leave
        Dim drv As DataRowView = bsRun.Current
        ' Substring(3) keeps every remaining character, so txtNIPD maps to the four-letter column
        ' NIPD; a name of any length maps to a column of that length.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtPEC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPEC.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtPH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPH.Leave
        ' The soil fields PH, PSP, ROK, RSD, RT, SAN, SC and SIL belong to the selected layer, not
        ' the run, so they read from bsLayer.
        Dim drv As DataRowView = bsLayer.Current
        ' When the layer list is empty, bsLayer.Current is Nothing and drv.Item throws
        ' NullReferenceException, just as an empty run list does for run fields.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtPSP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSP.Leave
        Dim drv As DataRowView = bsLayer.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtRCN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCN.Leave
        Dim drv As DataRowView = bsRun.Current
        ' RCN is a run field placed among the layer handlers, so the binding source follows each
        ' field's table, not the alphabetical order of the handlers; check this line when copying
        ' a neighbouring handler.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtRFTT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTT.Leave
        ' RFTT and SALB are component fields and take their record from bsComp. If a box is moved
        ' to another table, the binding source here must change with it.
        Dim drv As DataRowView = bsComp.Current
        ' An empty component list leaves bsComp.Current as Nothing, and drv.Item then throws
        ' NullReferenceException.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtROK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtROK.Leave
        Dim drv As DataRowView = bsLayer.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtRSD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSD.Leave
        Dim drv As DataRowView = bsLayer.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtRT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRT.Leave
        Dim drv As DataRowView = bsLayer.Current
        ' txtRT gives "RT", a prefix of the RTN column in the next handler; Substring returns the
        ' whole remaining name, so the two never read each other's column.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtRTN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRTN.Leave
        Dim drv As DataRowView = bsRun.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS.Leave
        Dim drv As DataRowView = bsRun.Current
        ' txtS has length 4, so Substring(3) gives the single-letter column "S"; a box name
        ' shorter than three characters would make Substring throw ArgumentOutOfRangeException.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtSALB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSALB.Leave
        Dim drv As DataRowView = bsComp.Current
        ' SALB, like RFTT, reads the current component record, so the value passed comes from
        ' whichever component bsComp has selected.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtSAN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAN.Leave
        Dim drv As DataRowView = bsLayer.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtSC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSC.Leave
        Dim drv As DataRowView = bsLayer.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtSIL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIL.Leave
        Dim drv As DataRowView = bsLayer.Current
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtSL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSL.Leave
        Dim drv As DataRowView = bsRun.Current
        ' Every handler passes the same htMax and htMin, whichever binding source it reads, so
        ' run, layer and component fields all share that pair in InputValidation_Database.
        Call mALMANACFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
End Class
End Namespace
