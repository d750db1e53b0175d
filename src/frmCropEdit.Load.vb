' Loads crop records and their parameter rules into a shared dataset, binds the editing controls
' to the crop table, and writes crop changes back to the database when the form closes. On load,
' each table adapter uses the shared connection before it fills its table. The crop table is then
' bound through a single BindingSource, so the selected list entry drives every bound field.
' Per-parameter limits, descriptions and defaults are loaded into lookup tables, and scheduling
' names into a list, before the form enters display mode and is flagged as loaded.
Namespace Almanac
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    Private Sub frmCropEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Commits any pending edit on the current row into the table first; otherwise the last
        ' change typed into a bound control would not be seen by Update.
        bsCrop.EndEdit()
        ' Sends every added, changed or deleted crop row back through the adapter.
        daCrop.Update(dsAlmanacDb.tblCROP)

    End Sub
    Private Sub frmCropEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Get crop data
        daCrop = New dsAlmanacDbTableAdapters.tblCROPTableAdapter
        daCrop.Connection = cnALNC2011
        ' Binding to the dataset plus the member name lets the binding pick up the rows that Fill
        ' loads next.
        bsCrop = New BindingSource(dsAlmanacDb, "tblCROP")
        daCrop.Fill(dsAlmanacDb.tblCROP)

        'Get scheduling info
        daMGT_SCH = New dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter
        daMGT_SCH.Connection = cnALNC2011
        daMGT_SCH.Fill(dsAlmanacDb.tblMGT_SCH)


        'Get maximum CNUM value
        Dim dRows() As DataRow = dsAlmanacDb.tblCROP.Select("CNUM >= 0", "CNUM ASC")
        If dRows.Length > 0 Then
            ' Reads column 0 of that row, which holds CNUM only if it is the table's first column.
            ' New rows then number from this value rather than from the default seed. Skipped when
            ' the table is empty.
            dsAlmanacDb.tblCROP.CNUMColumn.AutoIncrementSeed = CLng(dRows(dRows.Length - 1).Item(0))
        End If

        'Set up the data binding
        lstCROPNAME.DataSource = bsCrop
        lstCROPNAME.DisplayMember = "CROPNAME"
        lstCROPNAME.DataBindings.Add("Text", bsCrop, "CROPNAME")

        txtCNUM.DataBindings.Add("Text", bsCrop, "CNUM")
        txtCPNM.DataBindings.Add("Text", bsCrop, "CPNM")
        txtWA.DataBindings.Add("Text", bsCrop, "WA")
        txtHI.DataBindings.Add("Text", bsCrop, "HI")
        txtTB.DataBindings.Add("Text", bsCrop, "TB")
        txtTG.DataBindings.Add("Text", bsCrop, "TG")
        txtDMLA.DataBindings.Add("Text", bsCrop, "DMLA")
        txtDLAI.DataBindings.Add("Text", bsCrop, "DLAI")
        txtDLAP1.DataBindings.Add("Text", bsCrop, "DLAP1")
        txtDLAP2.DataBindings.Add("Text", bsCrop, "DLAP2")
        txtRLAD.DataBindings.Add("Text", bsCrop, "RLAD")
        txtRBMD.DataBindings.Add("Text", bsCrop, "RBMD")
        txtALT.DataBindings.Add("Text", bsCrop, "ALT")
        txtPPL1.DataBindings.Add("Text", bsCrop, "PPL1")
        txtCAF.DataBindings.Add("Text", bsCrop, "CAF")
        txtSDW.DataBindings.Add("Text", bsCrop, "SDW")
        txtHMX.DataBindings.Add("Text", bsCrop, "HMX")
        txtRDMX.DataBindings.Add("Text", bsCrop, "RDMX")
        txtPPL2.DataBindings.Add("Text", bsCrop, "PPL2")
        txtCVM.DataBindings.Add("Text", bsCrop, "CVM")
        txtCNY.DataBindings.Add("Text", bsCrop, "CNY")
        txtCPY.DataBindings.Add("Text", bsCrop, "CPY")
        txtWSYF.DataBindings.Add("Text", bsCrop, "WSYF")
        txtPST.DataBindings.Add("Text", bsCrop, "PST")
        txtCOSD.DataBindings.Add("Text", bsCrop, "COSD")
        txtPRY.DataBindings.Add("Text", bsCrop, "PRY")
        txtWCY.DataBindings.Add("Text", bsCrop, "WCY")
        txtBN1.DataBindings.Add("Text", bsCrop, "BN1")
        txtBN2.DataBindings.Add("Text", bsCrop, "BN2")
        txtBN3.DataBindings.Add("Text", bsCrop, "BN3")
        txtBP1.DataBindings.Add("Text", bsCrop, "BP1")
        txtBP2.DataBindings.Add("Text", bsCrop, "BP2")
        txtBP3.DataBindings.Add("Text", bsCrop, "BP3")
        txtBW1.DataBindings.Add("Text", bsCrop, "BW1")
        txtBW2.DataBindings.Add("Text", bsCrop, "BW2")
        txtBW3.DataBindings.Add("Text", bsCrop, "BW3")
        cboIDC.DataBindings.Add("Text", bsCrop, "IDC")
        txtFRST1.DataBindings.Add("Text", bsCrop, "FRST1")
        txtFRST2.DataBindings.Add("Text", bsCrop, "FRST2")
        txtCLAIYR.DataBindings.Add("Text", bsCrop, "CLAIYR")
        txtVPTH.DataBindings.Add("Text", bsCrop, "VPTH")
        txtVPD2.DataBindings.Add("Text", bsCrop, "VPD2")
        txtSM42.DataBindings.Add("Text", bsCrop, "SM42")
        txtGSI.DataBindings.Add("Text", bsCrop, "GSI")
        txtWAC2.DataBindings.Add("Text", bsCrop, "WAC2")
        txtEXTINC.DataBindings.Add("Text", bsCrop, "EXTINC")
        txtDORMNT.DataBindings.Add("Text", bsCrop, "DORMNT")
        txtDMPHT.DataBindings.Add("Text", bsCrop, "DMPHT")
        txtCHTYR.DataBindings.Add("Text", bsCrop, "CHTYR")
        txtRTPRT1.DataBindings.Add("Text", bsCrop, "RTPRT1")
        txtRTPRT2.DataBindings.Add("Text", bsCrop, "RTPRT2")
        txtOPS_NAME.DataBindings.Add("Text", bsCrop, "OPS_NAME")
        txtCN2A.DataBindings.Add("Text", bsCrop, "CN2A1")
        txtCN2B.DataBindings.Add("Text", bsCrop, "CN2B1")
        txtCN2C.DataBindings.Add("Text", bsCrop, "CN2C1")
        txtCN2D.DataBindings.Add("Text", bsCrop, "CN2D1")

        'Get default crop data
        daCropDef = New dsAlmanacDbTableAdapters.tblCROP_DefTableAdapter
        daCropDef.Connection = cnALNC2011
        daCropDef.Fill(dsAlmanacDb.tblCROP_Def)

        'Set up min/max/def
        Dim n As Integer
        Dim strParam As String
        ' Each limit row fills four lookups keyed by its Parameter value: maximum, minimum,
        ' description and default.
        For n = 0 To dsAlmanacDb.tblCROP_Def.Rows.Count - 1
            htMax.Add(dsAlmanacDb.tblCROP_Def.Rows(n).Item("Parameter"), dsAlmanacDb.tblCROP_Def.Rows(n).Item("MAX"))
            htMin.Add(dsAlmanacDb.tblCROP_Def.Rows(n).Item("Parameter"), dsAlmanacDb.tblCROP_Def.Rows(n).Item("MIN"))
            htDescription.Add(dsAlmanacDb.tblCROP_Def.Rows(n).Item("Parameter"), dsAlmanacDb.tblCROP_Def.Rows(n).Item("Description"))
            htDef.Add(dsAlmanacDb.tblCROP_Def.Rows(n).Item("Parameter"), dsAlmanacDb.tblCROP_Def.Rows(n).Item("Def"))
        Next

        'Get default crop data
        daCropDefault = New dsAlmanacDbTableAdapters.tblCROP_DefaultTableAdapter
        daCropDefault.Connection = cnALNC2011
        daCropDefault.Fill(dsAlmanacDb.tblCROP_Default)

        'Build a string array containing all the labels
        strSchArray = New ArrayList
        For n = 0 To dsAlmanacDb.tblMGT_SCH.Rows.Count - 1
            ' CStr raises InvalidCastException if a schedule row has a null NAME.
            strParam = CStr(dsAlmanacDb.tblMGT_SCH.Rows(n).Item("NAME"))
            strSchArray.Add(strParam)
        Next n

        'Set to display mode
        SetEditMode(False)

        'Mark form as loaded
        frmLoaded = True


    End Sub


End Class
End Namespace
