Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The body works for any "txt" control because it reads everything from the sender's name, so
    ''' every parameter box is wired to it.
    ''' </summary>
    Private Sub txtZQT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtACW.MouseEnter, txtANG.MouseEnter, txtAP.MouseEnter, txtAPM.MouseEnter, txtARMN.MouseEnter, txtARMX.MouseEnter, txtBD.MouseEnter, txtBDD.MouseEnter, _
        txtBFT.MouseEnter, txtBIR.MouseEnter, txtBTA.MouseEnter, txtCAC.MouseEnter, txtCBN.MouseEnter, txtCEC.MouseEnter, txtCF.MouseEnter, txtCHL.MouseEnter, _
        txtCHN.MouseEnter, txtCHS.MouseEnter, txtCN2.MouseEnter, txtCO2.MouseEnter, txtDA.MouseEnter, txtDRT.MouseEnter, txtEFI.MouseEnter, txtELEV.MouseEnter, _
        txtEQ.MouseEnter, txtET.MouseEnter, txtEXPK.MouseEnter, txtFC.MouseEnter, txtFDSF.MouseEnter, txtFFC.MouseEnter, txtFL.MouseEnter, txtFMX.MouseEnter, _
        txtFNP.MouseEnter, txtFW.MouseEnter, txtGZLM.MouseEnter, txtHSG.MouseEnter, txtIBM.MouseEnter, txtIDM.MouseEnter, txtIDR.MouseEnter, txtIFA.MouseEnter, _
        txtIFD.MouseEnter, txtIFFR.MouseEnter, txtIGN.MouseEnter, txtIGSD.MouseEnter, txtIPD.MouseEnter, txtIRI.MouseEnter, txtIRR.MouseEnter, txtIYR.MouseEnter, _
        txtLM.MouseEnter, txtNBYR.MouseEnter, txtNGN.MouseEnter, txtNIPD.MouseEnter, txtNIRR.MouseEnter, txtNRO.MouseEnter, txtPEC.MouseEnter, txtPH.MouseEnter, _
        txtPSP.MouseEnter, txtRCN.MouseEnter, txtRFTT.MouseEnter, txtROK.MouseEnter, txtRSD.MouseEnter, txtRT.MouseEnter, txtRTN.MouseEnter, txtS.MouseEnter, _
        txtSALB.MouseEnter, txtSAN.MouseEnter, txtSC.MouseEnter, txtSIL.MouseEnter, txtSL.MouseEnter, txtSMB.MouseEnter, txtSN.MouseEnter, txtSNO.MouseEnter, _
        txtSTD.MouseEnter, txtSWV.MouseEnter, txtTP24.MouseEnter, txtTP5.MouseEnter, txtTP6.MouseEnter, txtTSLA.MouseEnter, txtU.MouseEnter, txtVIMX.MouseEnter, _
        txtWN.MouseEnter, txtWNO3.MouseEnter, txtWP.MouseEnter, txtWTBL.MouseEnter, txtWTMN.MouseEnter, txtWTMX.MouseEnter, txtXIDS.MouseEnter, txtYLT.MouseEnter, _
        txtZ.MouseEnter, txtZF.MouseEnter, txtZQT.MouseEnter
        ' Drops the three-character "txt" prefix to get the field code: txtZQT gives "ZQT".
        ' Renaming a control to a different prefix length breaks every lookup.
        Dim sItem As String = sender.Name.Substring(3)
        ' A units value of "NA" leaves the bracketed units out of the tooltip text.
        If htUnits(sItem) <> "NA" Then
            ' With description "Width", units "m", Min 0 and Max 5, this gives "Width (m): Min 0
            ' Max 5. Double-click for Parameter Detail." A key missing from a hashtable reads as
            ' Nothing, and & joins that as empty text, so the tip still shows but with blank
            ' parts.
            ToolTip1.SetToolTip(sender, htDescription(sItem) & " (" & htUnits(sItem) & "): Min " & htMin(sItem) & " Max " & htMax(sItem) & ". Double-click for Parameter Detail.")
        Else
            ' Same text as the units case but without the bracketed units, for example "Width: Min
            ' 0 Max 5. Double-click for Parameter Detail."
            ToolTip1.SetToolTip(sender, htDescription(sItem) & ": Min " & htMin(sItem) & " Max " & htMax(sItem) & ". Double-click for Parameter Detail.")
        End If
    End Sub
    ''' <summary>
    ''' Leave check for ACW. InputValidation_Database uses the same three-letter-stripped name as
    ''' the key into htMax and htMin. The row cell passed in here is the value put back when the
    ''' typed text is empty, not numeric or outside [Min, Max]. The check shows a message box and
    ''' restores the text but does not cancel the Leave, so focus still moves on.
    ''' </summary>
    Private Sub txtACW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtACW.Leave
        ' Run-level field. The column name must exist in the current run row, or DataRowView.Item
        ' throws. If the binding source has no rows, Current is Nothing and the cast fails.
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field, read from bsRun like txtACW.
    ''' </summary>
    Private Sub txtANG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANG.Leave
        ' sender is passed where InputValidation_Database expects a TextBox, so wiring this
        ' handler to another kind of control fails at this call.
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtAP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAP.Leave
        ' Soil-layer field, so the value comes from the selected layer row, not the run. Moving a
        ' field between tables means switching its binding source here too.
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Back to a run-level field. The binding source is written into each handler and is not worked
    ''' out from the name, so it must name the table that actually holds this column.
    ''' </summary>
    Private Sub txtAPM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAPM.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Soil-layer field read from bsLayer. The value restored on a refused entry is the one in the
    ''' layer row current at that moment.
    ''' </summary>
    Private Sub txtBD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBD.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Soil-layer field.
    ''' </summary>
    Private Sub txtBDD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBDD.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtBTA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBTA.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Soil-layer field, read from bsLayer like txtAP.
    ''' </summary>
    Private Sub txtCAC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAC.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Soil-layer field.
    ''' </summary>
    Private Sub txtCBN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCBN.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Soil-layer field.
    ''' </summary>
    Private Sub txtCEC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCEC.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtCF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCF.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field. The Min and Max limits come from htMin and htMax whatever the binding
    ''' source, so every table's fields share one pair of hashtables.
    ''' </summary>
    Private Sub txtCHL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHL.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtCHN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHN.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtCHS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHS.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtCN2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtCO2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCO2.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field. Its key is the four characters after "txt", so the column and hashtable key
    ''' must both be "GZLM".
    ''' </summary>
    Private Sub txtGZLM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZLM.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtDA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDA.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtELEV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtELEV.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtEQ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEQ.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field.
    ''' </summary>
    Private Sub txtET_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtET.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Run-level field with a four-character key, "EXPK".
    ''' </summary>
    Private Sub txtEXPK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXPK.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsRun.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Soil-layer field, read from bsLayer.
    ''' </summary>
    Private Sub txtFC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFC.Leave
        InputValidation_Database(sender, htMax, htMin, CType(bsLayer.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The component row comes from bsComp, which is separate from bsRun and bsLayer. A component
    ''' field therefore fails on Leave when bsComp has no current row, even if the run and layer
    ''' sources have one.
    ''' </summary>
    Private Sub txtFFC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFFC.Leave
        ' Component field, so the value comes from the component row selected in bsComp.
        InputValidation_Database(sender, htMax, htMin, CType(bsComp.Current, System.Data.DataRowView).Item(sender.Name.Substring(3)))
    End Sub

End Class
End Namespace
