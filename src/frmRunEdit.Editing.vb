' Drives a run editor form over the shared typed dataset dsAlmanacDb. On load it fills the
' project's runs plus soil, management, weather, wind and crop tables, chains BindingSources from
' parent to child, binds the text boxes, and builds the parameter range lookups and the pick
' lists. SetEditMode switches the form between browsing and editing, and Add, Edit, Save and
' Cancel Edit each end by calling it. Add and Delete also create or remove the run's folder under
' the project's Scenarios folder, which is named after the run.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO
Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

#Region "Form"
    ''' <summary>
    ''' Load order matters: the run table is filled and bound first because the child BindingSources
    ''' are built on bsRun, and the soil and schedule sections read txtRUN_ID, which has a value
    ''' only once its binding exists. At least one run row for intProjID must be loaded, since
    ''' drC(0) and drS(0) are read without a check.
    ''' </summary>
    Private Sub frmRunEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intRecords As Integer

        'get data
        daRun = New dsAlmanacDbTableAdapters.tblALMANAC_RUNTableAdapter
        daRun.Connection = cnALNCDatabase
        bsRun = New BindingSource(dsAlmanacDb, "tblALMANAC_RUN")
        daRun.FillByPROJ_ID(dsAlmanacDb.tblALMANAC_RUN, intProjID)

        'Get the highest run id to set the AutoIncrementSeed
        Dim drA() As DataRow
        ' Rows are sorted ascending, so the last element holds the largest RUN_ID; column index 1
        ' is RUN_ID, the same slot cmdAdd_Click writes intRunID into. Example: loaded ids 2, 5 and
        ' 9 give a seed of 9.
        drA = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_ID >= 0", "RUN_ID ASC")
        If drA.Length > 0 Then
            dsAlmanacDb.tblALMANAC_RUN.RUN_IDColumn.AutoIncrementSeed = CLng(drA(drA.Length - 1).Item(1))
        End If

        daComp = New dsAlmanacDbTableAdapters.tblSOIL_COMPTableAdapter
        daComp.Connection = cnALNCDatabase
        ' These relation-based soil sources are replaced further down in this method, and the
        ' controls are bound only to the later ones.
        bsComp = New BindingSource(bsRun, "tblALMANAC_RUN_tblSOIL_COMP")
        'this associates bsComp with the form parent (bsRun). Therefore, when the form parent changes bsComp is repopulated.
        daComp.Fill(dsAlmanacDb.tblSOIL_COMP)

        daLayer = New dsAlmanacDbTableAdapters.tblSOIL_LAYERTableAdapter
        daLayer.Connection = cnALNCDatabase
        bsLayer = New BindingSource(bsComp, "tblSOIL_COMP_tblSOIL_LAYER")
        'this associates bsLayer with the form parent (bsComp). Therefore, when the form parent changes bsLayer is repopulated.
        daLayer.Fill(dsAlmanacDb.tblSOIL_LAYER)

        daMGT_SCH = New dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter
        ' ClearBeforeFill is set so the later FillByMGT_ID replaces all schedules with the run's
        ' one; the full table loaded here is what the schedule pick list below is built from.
        daMGT_SCH.ClearBeforeFill = True
        daMGT_SCH.Connection = cnALNC2011
        bsMGT_SCH = New BindingSource(bsRun, "tblALMANAC_RUN_tblMGT_SCH")
        daMGT_SCH.Fill(dsAlmanacDb.tblMGT_SCH)

        daMGT_OPS = New dsAlmanacDbTableAdapters.tblMGT_OPSTableAdapter
        daMGT_OPS.ClearBeforeFill = True
        daMGT_OPS.Connection = cnALNC2011
        bsMGT_OPS = New BindingSource(bsMGT_SCH, "tblMGT_SCHtblMGT_OPS")
        daMGT_OPS.Fill(dsAlmanacDb.tblMGT_OPS)

        daWPM = New dsAlmanacDbTableAdapters.tblWPM1MOTableAdapter
        daWPM.Connection = cnALNC2011
        bsWPM = New BindingSource With {.DataSource = bsRun, .DataMember = "tblALMANAC_RUN_tblWPM1MO"} 'source, then member: under Mono the two-argument constructor does not follow the parent
        daWPM.Fill(dsAlmanacDb.tblWPM1MO)

        daWND = New dsAlmanacDbTableAdapters.tblWINDMOTableAdapter
        daWND.Connection = cnALNC2011
        bsWND = New BindingSource With {.DataSource = bsRun, .DataMember = "tblALMANAC_RUN_tblWINDMO"}
        daWND.Fill(dsAlmanacDb.tblWINDMO)

        daCrop = New dsAlmanacDbTableAdapters.tblCROPTableAdapter
        daCrop.Connection = cnALNC2011
        ' The crop table is only loaded into the dataset; nothing in this method binds it.
        daCrop.Fill(dsAlmanacDb.tblCROP)

        'get ranges
        daRunDef = New dsAlmanacDbTableAdapters.tblALMANAC_RUN_DefTableAdapter
        daRunDef.Connection = cnALNCDatabase
        daRunDef.Fill(dsAlmanacDb.tblALMANAC_RUN_Def)
        ' Each tblALMANAC_RUN_Def row describes one parameter; its MAX, MIN, Description, Def and
        ' Units go into five lookups keyed by the same Parameter value, so all five share one key
        ' set.
        For intRecords = 0 To dsAlmanacDb.tblALMANAC_RUN_Def.Rows.Count - 1
            htMax.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("MAX"))
            htMin.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("MIN"))
            htDescription.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Description"))
            htDef.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Def"))
            htUnits.Add(dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Parameter"), dsAlmanacDb.tblALMANAC_RUN_Def.Rows(intRecords).Item("Units"))
        Next
        'get soil names
        If strBatchPath = "" And cnSSURGO Is Nothing And strSsurgoTabularPath = "" Then
            strSoilsArray = New ArrayList 'no SSURGO tabular data open or given, so there are no county soils to list
        ElseIf strBatchPath = "" Then
            ' Interactive case with SSURGO data: an open cnSSURGO is reused, otherwise a Jet text
            ' connection is opened whose Data Source is the tabular folder, so each .txt file
            ' there reads as a table, with pipe-delimited fields and no header line.
            If cnSSURGO Is Nothing Then
                cnSSURGO = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strSsurgoTabularPath & ";Extended Properties='text;HDR=No;FMT=Delimited(|)'")
                cnSSURGO.Open()
            End If
            cmdSSURGO = New OleDbCommand("Select * from mapunit.txt ORDER BY musym;", cnSSURGO)
            adpSSURGO = New System.Data.OleDb.OleDbDataAdapter(cmdSSURGO)
            tbMapunit = New DataTable
            adpSSURGO.Fill(tbMapunit)
            Dim dvMuNames As New DataView(tbMapunit)
            ' Rows come ordered by map unit symbol; ToTable with distinct set to True keeps one
            ' row per muname, mukey and musym combination, and each becomes a pick list entry with
            ' the key first, such as "123: Some loam".
            tbMuNames = dvMuNames.ToTable("MuNames", True, "muname", "mukey", "musym")
            strSoilsArray = New ArrayList
            For intRecords = 0 To tbMuNames.Rows.Count - 1
                strSoilsArray.Add(tbMuNames.Rows(intRecords).Item("mukey") & ": " & tbMuNames.Rows(intRecords).Item("muname"))
            Next
        Else
            ' Index 2 only matches the Soil tab while it stays the third page; in this branch
            ' strSoilsArray is not assigned.
            tbRun.TabPages.RemoveAt(2) 'loses the Soil tab. The batch process won't handle Soil.
        End If
        'get schedule names
        'loads up an arraylist for the AutoComplete in the Combo
        Dim strMGT_ID As String
        Dim strNAME As String
        Dim strSTATION As String
        Dim strSTATE As String
        ' Built from every schedule row loaded above, before the table is narrowed to the current
        ' run's schedule further down; entries read "MGT_ID: NAME".
        strSchArray = New ArrayList
        For intRecords = 0 To dsAlmanacDb.tblMGT_SCH.Rows.Count - 1
            strMGT_ID = dsAlmanacDb.tblMGT_SCH.Rows(intRecords).Item("MGT_ID")
            strNAME = dsAlmanacDb.tblMGT_SCH.Rows(intRecords).Item("NAME")
            strSchArray.Add(strMGT_ID & ": " & strNAME)
        Next
        'get wpm names
        'loads up an arraylist for the AutoComplete in the Combo
        strWPMArray = New ArrayList
        ' One entry per station row, read as "STATE: STATION", so two rows with the same state and
        ' station give two identical entries; the wind list below is built the same way.
        For intRecords = 0 To dsAlmanacDb.tblWPM1MO.Rows.Count - 1
            strSTATE = dsAlmanacDb.tblWPM1MO.Rows(intRecords).Item("STATE")
            strSTATION = dsAlmanacDb.tblWPM1MO.Rows(intRecords).Item("STATION")
            strWPMArray.Add(strSTATE & ": " & strSTATION)
        Next

        'get wnd names
        'loads up an arraylist for the AutoComplete in the Combo
        strWNDArray = New ArrayList
        For intRecords = 0 To dsAlmanacDb.tblWINDMO.Rows.Count - 1
            strSTATE = dsAlmanacDb.tblWINDMO.Rows(intRecords).Item("STATE")
            strSTATION = dsAlmanacDb.tblWINDMO.Rows(intRecords).Item("STATION")
            strWNDArray.Add(strSTATE & ": " & strSTATION)
        Next

        'bind tblALMANAC_RUN
        lstRUN_NAME.DataSource = bsRun
        ' The list both supplies and displays bsRun, so picking a run moves bsRun's position and
        ' every box bound to bsRun follows.
        lstRUN_NAME.DisplayMember = "RUN_NAME"
        lstRUN_NAME.DataBindings.Add("Text", bsRun, "RUN_NAME")
        txtPROJ_ID.DataBindings.Add("Text", bsRun, "PROJ_ID")
        txtRUN_ID.DataBindings.Add("Text", bsRun, "RUN_ID")
        txtTITLE2.DataBindings.Add("Text", bsRun, "TITLE2")
        txtTITLE3.DataBindings.Add("Text", bsRun, "TITLE3")
        txtNBYR.DataBindings.Add("Text", bsRun, "NBYR")
        txtIYR.DataBindings.Add("Text", bsRun, "IYR")
        txtIBM.DataBindings.Add("Text", bsRun, "IBM")
        txtIDM.DataBindings.Add("Text", bsRun, "IDM")
        txtNIPD.DataBindings.Add("Text", bsRun, "NIPD")
        txtIPD.DataBindings.Add("Text", bsRun, "IPD")
        txtNGN.DataBindings.Add("Text", bsRun, "NGN")
        txtIGN.DataBindings.Add("Text", bsRun, "IGN")
        txtIGSD.DataBindings.Add("Text", bsRun, "IGSD")
        txtET.DataBindings.Add("Text", bsRun, "ET")
        txtCO2.DataBindings.Add("Text", bsRun, "CO2")
        txtGZLM.DataBindings.Add("Text", bsRun, "GZLM")
        txtDA.DataBindings.Add("Text", bsRun, "DA")
        txtCN2.DataBindings.Add("Text", bsRun, "CN2")
        txtCHL.DataBindings.Add("Text", bsRun, "CHL")
        txtCHS.DataBindings.Add("Text", bsRun, "CHS")
        txtCHN.DataBindings.Add("Text", bsRun, "CHN")
        txtSN.DataBindings.Add("Text", bsRun, "SN")
        txtAPM.DataBindings.Add("Text", bsRun, "APM")
        txtYLT.DataBindings.Add("Text", bsRun, "YLT")
        txtELEV.DataBindings.Add("Text", bsRun, "ELEV")
        txtSNO.DataBindings.Add("Text", bsRun, "SNO")
        txtRCN.DataBindings.Add("Text", bsRun, "RCN")
        txtRTN.DataBindings.Add("Text", bsRun, "RTN")
        txtSL.DataBindings.Add("Text", bsRun, "SL")
        txtS.DataBindings.Add("Text", bsRun, "S")
        txtPEC.DataBindings.Add("Text", bsRun, "PEC")
        txtEQ.DataBindings.Add("Text", bsRun, "EQ")
        txtTP5.DataBindings.Add("Text", bsRun, "TP5")
        txtTP6.DataBindings.Add("Text", bsRun, "TP6")
        txtTP24.DataBindings.Add("Text", bsRun, "TP24")
        txtBTA.DataBindings.Add("Text", bsRun, "BTA")
        txtEXPK.DataBindings.Add("Text", bsRun, "EXPK")
        txtFL.DataBindings.Add("Text", bsRun, "FL")
        txtFW.DataBindings.Add("Text", bsRun, "FW")
        txtANG.DataBindings.Add("Text", bsRun, "ANG")
        txtSTD.DataBindings.Add("Text", bsRun, "STD")
        txtSWV.DataBindings.Add("Text", bsRun, "SWV")
        txtCF.DataBindings.Add("Text", bsRun, "CF")
        txtACW.DataBindings.Add("Text", bsRun, "ACW")
        txtWPM_ID.DataBindings.Add("Text", bsRun, "WPM_ID")
        ' STATE and STATION come from the station row linked to the current run, not from the run
        ' row; cmdSave_Click discards whatever these boxes write into the station rows.
        txtSTATE.DataBindings.Add("Text", bsWPM, "STATE")
        txtSTATION.DataBindings.Add("Text", bsWPM, "STATION")
        txtWND_ID.DataBindings.Add("Text", bsRun, "WND_ID")
        txtSTATE_WND.DataBindings.Add("Text", bsWND, "STATE")
        txtSTATION_WND.DataBindings.Add("Text", bsWND, "STATION")

        txtPRNT_ID.DataBindings.Add("Text", bsRun, "PRNT_ID")
        txtWTH.DataBindings.Add("Text", bsRun, "WTH")
        txtSOIL_ID.DataBindings.Add("Text", bsRun, "SOIL_ID")

        'bind tblSOIL_COMP
        Dim drC() As DataRow
        ' Val of the bound RUN_ID text gives the current run's id, and an empty box gives 0; that
        ' row's SOIL_ID picks the soil to load. Example: text "8" gives the filter "RUN_ID = 8".
        drC = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_ID = " & (Val(txtRUN_ID.Text)))
        strSOIL_ID = drC(0).Item("SOIL_ID")
        ' bsComp is rebuilt over the whole tblSOIL_COMP table instead of the run relation, and
        ' FillBySOIL_ID loads only that soil's components, so the soil boxes show the soil of the
        ' run current at load time and do not follow later moves in the run list.
        bsComp = New BindingSource(dsAlmanacDb, "tblSOIL_COMP")
        daComp.FillBySOIL_ID(dsAlmanacDb.tblSOIL_COMP, strSOIL_ID)

        ' Layers stay relation-bound to the new bsComp, so although the whole layer table is
        ' filled, cboLAYER lists only the current component's layers.
        bsLayer = New BindingSource With {.DataSource = bsComp, .DataMember = "tblSOIL_COMP_tblSOIL_LAYER"}
        daLayer.Fill(dsAlmanacDb.tblSOIL_LAYER)
        txtMUNAME.DataBindings.Add("Text", bsComp, "MUNAME")
        txtMUSYM.DataBindings.Add("Text", bsComp, "MUSYM")
        txtCOMPNAME.DataBindings.Add("Text", bsComp, "COMPNAME")
        txtNLAYER.DataBindings.Add("Text", bsComp, "NLAYER")
        txtHSG.DataBindings.Add("Text", bsComp, "HSG")
        txtSALB.DataBindings.Add("Text", bsComp, "SALB")
        txtTSLA.DataBindings.Add("Text", bsComp, "TSLA")
        txtZQT.DataBindings.Add("Text", bsComp, "ZQT")
        txtZF.DataBindings.Add("Text", bsComp, "ZF")
        txtFFC.DataBindings.Add("Text", bsComp, "FFC")
        txtWTMN.DataBindings.Add("Text", bsComp, "WTMN")
        txtWTMX.DataBindings.Add("Text", bsComp, "WTMX")
        txtWTBL.DataBindings.Add("Text", bsComp, "WTBL")
        txtXIDS.DataBindings.Add("Text", bsComp, "XIDS")
        txtRFTT.DataBindings.Add("Text", bsComp, "RFTT")

        ' Picking a layer in cboLAYER moves bsLayer, and the layer boxes below follow it.
        cboLAYER.DataSource = bsLayer
        cboLAYER.DisplayMember = "LAYER"
        txtZ.DataBindings.Add("Text", bsLayer, "Z")
        txtBD.DataBindings.Add("Text", bsLayer, "BD")
        txtU.DataBindings.Add("Text", bsLayer, "U")
        txtFC.DataBindings.Add("Text", bsLayer, "FC")
        txtSAN.DataBindings.Add("Text", bsLayer, "SAN")
        txtSIL.DataBindings.Add("Text", bsLayer, "SIL")
        txtWN.DataBindings.Add("Text", bsLayer, "WN")
        txtPH.DataBindings.Add("Text", bsLayer, "PH")
        txtSMB.DataBindings.Add("Text", bsLayer, "SMB")
        txtCBN.DataBindings.Add("Text", bsLayer, "CBN")
        txtCAC.DataBindings.Add("Text", bsLayer, "CAC")
        txtCEC.DataBindings.Add("Text", bsLayer, "CEC")
        txtROK.DataBindings.Add("Text", bsLayer, "ROK")
        txtWNO3.DataBindings.Add("Text", bsLayer, "WNO3")
        txtAP.DataBindings.Add("Text", bsLayer, "AP")
        txtRSD.DataBindings.Add("Text", bsLayer, "RSD")
        txtBDD.DataBindings.Add("Text", bsLayer, "BDD")
        txtPSP.DataBindings.Add("Text", bsLayer, "PSP")
        txtSC.DataBindings.Add("Text", bsLayer, "SC")
        txtRT.DataBindings.Add("Text", bsLayer, "RT")
        txtWP.DataBindings.Add("Text", bsLayer, "WP")

        'bind tblMGT_SCH
        txtMGT_ID.DataBindings.Add("Text", bsRun, "MGT_ID")
        Dim drS() As DataRow
        drS = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_ID = " & (Val(txtRUN_ID.Text)))
        valMGT_ID = drS(0).Item("MGT_ID")
        ' As with the soil, the schedule source is rebuilt over the plain table; with
        ' ClearBeforeFill on, FillByMGT_ID leaves only the load-time run's schedule in tblMGT_SCH,
        ' and its operations follow through the relation.
        bsMGT_SCH = New BindingSource(dsAlmanacDb, "tblMGT_SCH")
        daMGT_SCH.FillByMGT_ID(dsAlmanacDb.tblMGT_SCH, valMGT_ID)
        bsMGT_OPS = New BindingSource With {.DataSource = bsMGT_SCH, .DataMember = "tblMGT_SCHtblMGT_OPS"}
        daMGT_OPS.Fill(dsAlmanacDb.tblMGT_OPS)

        txtNAME.DataBindings.Add("Text", bsMGT_SCH, "NAME")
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

        'bind datagrid
        dgMGT_OPS.AllowUserToAddRows = False
        ' The column settings below need the columns the grid generates from bsMGT_OPS, so they
        ' come after DataSource is set; among the named columns, only operation type, year, month
        ' and day stay visible.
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
        dgMGT_OPS.Columns("VIRR").Visible = False
        dgMGT_OPS.Columns("FN").Visible = False
        dgMGT_OPS.Columns("FP").Visible = False
        dgMGT_OPS.Columns("FDP").Visible = False
        dgMGT_OPS.Columns("FNO").Visible = False
        dgMGT_OPS.Columns("FPO").Visible = False
        dgMGT_OPS.Columns("WFO").Visible = False
        dgMGT_OPS.Columns("COD").Visible = False
        dgMGT_OPS.Columns("CRP").Visible = False
        dgMGT_OPS.Columns("MAT").Visible = False
        dgMGT_OPS.Columns("PHU").Visible = False
        dgMGT_OPS.Columns("CND").Visible = False
        dgMGT_OPS.Columns("PLANTPO").Visible = False
        dgMGT_OPS.Refresh()

        ' The form opens in browse mode, and frmLoaded is set last, once every binding exists.
        SetEditMode(False)
        frmLoaded = True

    End Sub

#End Region 'Form

#Region "Sub Routines"
    ''' <summary>
    ''' Browsing and editing exclude each other: the run list is disabled while editing so the
    ''' current row cannot change under an open edit, and Edit, Delete, Cancel and Add are enabled
    ''' exactly when Save and Cancel Edit are not. Boxes for ids, station names, soil names and the
    ''' management schedule are not in this list, so their ReadOnly state is left as is, while the
    ''' select buttons and cmdMgtOp are enabled only in edit mode.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        'Form controls
        lstRUN_NAME.Enabled = Not (IsEdit)
        'tbRun controls
        txtTITLE2.ReadOnly = Not IsEdit
        txtTITLE3.ReadOnly = Not IsEdit
        txtNBYR.ReadOnly = Not IsEdit
        txtIYR.ReadOnly = Not IsEdit
        txtIBM.ReadOnly = Not IsEdit
        txtIDM.ReadOnly = Not IsEdit
        txtNIPD.ReadOnly = Not IsEdit
        txtIPD.ReadOnly = Not IsEdit
        txtNGN.ReadOnly = Not IsEdit
        txtIGN.ReadOnly = Not IsEdit
        txtIGSD.ReadOnly = Not IsEdit
        txtET.ReadOnly = Not IsEdit
        txtCO2.ReadOnly = Not IsEdit
        txtGZLM.ReadOnly = Not IsEdit
        txtDA.ReadOnly = Not IsEdit
        txtCN2.ReadOnly = Not IsEdit
        txtCHL.ReadOnly = Not IsEdit
        txtCHS.ReadOnly = Not IsEdit
        txtCHN.ReadOnly = Not IsEdit
        txtSN.ReadOnly = Not IsEdit
        txtAPM.ReadOnly = Not IsEdit
        txtYLT.ReadOnly = Not IsEdit
        txtELEV.ReadOnly = Not IsEdit
        txtSNO.ReadOnly = Not IsEdit
        txtRCN.ReadOnly = Not IsEdit
        txtRTN.ReadOnly = Not IsEdit
        txtSL.ReadOnly = Not IsEdit
        txtS.ReadOnly = Not IsEdit
        txtPEC.ReadOnly = Not IsEdit
        txtEQ.ReadOnly = Not IsEdit
        txtTP5.ReadOnly = Not IsEdit
        txtTP6.ReadOnly = Not IsEdit
        txtTP24.ReadOnly = Not IsEdit
        txtBTA.ReadOnly = Not IsEdit
        txtEXPK.ReadOnly = Not IsEdit
        txtFL.ReadOnly = Not IsEdit
        txtFW.ReadOnly = Not IsEdit
        txtANG.ReadOnly = Not IsEdit
        txtSTD.ReadOnly = Not IsEdit
        txtSWV.ReadOnly = Not IsEdit
        txtCF.ReadOnly = Not IsEdit
        txtACW.ReadOnly = Not IsEdit
        'tbSoil controls
        txtSALB.ReadOnly = Not IsEdit
        txtTSLA.ReadOnly = Not IsEdit
        txtZQT.ReadOnly = Not IsEdit
        txtZF.ReadOnly = Not IsEdit
        txtFFC.ReadOnly = Not IsEdit
        txtWTMN.ReadOnly = Not IsEdit
        txtWTMX.ReadOnly = Not IsEdit
        txtWTBL.ReadOnly = Not IsEdit
        txtXIDS.ReadOnly = Not IsEdit
        txtRFTT.ReadOnly = Not IsEdit
        txtZ.ReadOnly = Not IsEdit
        txtBD.ReadOnly = Not IsEdit
        txtU.ReadOnly = Not IsEdit
        txtFC.ReadOnly = Not IsEdit
        txtSAN.ReadOnly = Not IsEdit
        txtSIL.ReadOnly = Not IsEdit
        txtWN.ReadOnly = Not IsEdit
        txtPH.ReadOnly = Not IsEdit
        txtSMB.ReadOnly = Not IsEdit
        txtCBN.ReadOnly = Not IsEdit
        txtCAC.ReadOnly = Not IsEdit
        txtCEC.ReadOnly = Not IsEdit
        txtROK.ReadOnly = Not IsEdit
        txtWNO3.ReadOnly = Not IsEdit
        txtAP.ReadOnly = Not IsEdit
        txtRSD.ReadOnly = Not IsEdit
        txtBDD.ReadOnly = Not IsEdit
        txtPSP.ReadOnly = Not IsEdit
        txtSC.ReadOnly = Not IsEdit
        txtRT.ReadOnly = Not IsEdit
        txtWP.ReadOnly = Not IsEdit
        'tbWPM controls
        cmdSelWPM.Enabled = IsEdit
        'tbWND controls
        cmdSelWND.Enabled = IsEdit
        'Soil controls
        cmdSelSoil.Enabled = IsEdit
        'Mgt ops button
        cmdMgtOp.Enabled = IsEdit
        'Buttons
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
    End Sub
#End Region 'Sub Routines

#Region "Controls"

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim RowView1 As DataRowView
        Dim RowView2 As DataRowView
        Dim intField As Integer
        Dim strNAME As String
        Dim cmdMaxID As OleDbCommand
        Dim adpMaxID As OleDbDataAdapter
        Dim tbMaxID As DataTable

        'Get the next available RUN_ID
        cmdMaxID = New OleDbCommand("SELECT RUN_ID FROM tblALMANAC_RUN ORDER BY RUN_ID DESC;", cnALNCDatabase)
        adpMaxID = New OleDbDataAdapter(cmdMaxID)
        tbMaxID = New DataTable
        adpMaxID.Fill(tbMaxID)
        ' The next RUN_ID is read from the stored table across every project, not just the loaded
        ' rows. Example: stored ids 3 and 7 give Rows(0) = 7 and intRunID = 8; an empty table
        ' gives 1.
        If tbMaxID.Rows.Count = 0 Then
            intRunID = 1
        Else
            intRunID = tbMaxID.Rows(0).Item("RUN_ID") + 1
        End If
        'bAddRun flags that a run is being added
        bAddRun = True
        RowView1 = CType(bsRun.Current(), DataRowView) 'the RowView1 is to hold the current values in tblRun. It will be used to fill in the new values in tblRun.
        bsRun.AddNew() 'when adding a new row the values of the prior row are NOT maintained in the new row.
        bsRun.Position = bsRun.Count - 1 'the new row, where not every runtime moves by itself
        RowView2 = CType(bsRun.Current(), DataRowView)  'RowView2 is the new row.
        ' Columns 2 through 50 are copied, while columns 0 and 1, PROJ_ID and RUN_ID, are set just
        ' below, so the new run starts as a copy of the one that was current.
        For intField = 2 To 50
            RowView2.Item(intField) = RowView1.Item(intField) 'copy the current run's values into the new run
        Next

        RowView2.Item(0) = intProjID 'PROJ_IDs are numbers.
        RowView2.Item(1) = intRunID
        strNAME = InputBox("Enter the new ALMANAC run name:", "Run Name", "New Run")
        ' InputBox returns an empty string when the user cancels or clears the box; CancelEdit
        ' then discards the pending new row before anything is saved.
        If strNAME = "" Then
            bsRun.CancelEdit()
            Exit Sub
        End If

        RowView2.Item("RUN_NAME") = strNAME
        RowView2.Item("TITLE2") = strNAME
        RowView2.Item("TITLE3") = strNAME

        ' Makes the bound boxes show the copied values and the new name.
        bsRun.ResetCurrentItem()
        ' The folder is made before the row is written to the database. The run name is used as
        ' the folder name, so it must be a valid folder name.
        Try
            ' My.Computer.FileSystem.CreateDirectory does not fail when the folder already exists,
            ' so a run named like an existing one shares its folder, which cmdDelete_Click takes
            ' into account.
            My.Computer.FileSystem.CreateDirectory(strALNCProjPath & "\Scenarios\" & strNAME)
        Catch ex As Exception
            bsRun.CancelEdit()
            MsgBox("The run name cannot be used as a folder name: " & ex.Message, MsgBoxStyle.OkOnly, "ALMANAC")
            Exit Sub
        End Try
        ' The row is committed and written only once the folder exists, so a rejected name leaves
        ' the database unchanged; the form then stays in edit mode on the new run.
        bsRun.EndEdit()
        daRun.Update(dsAlmanacDb.tblALMANAC_RUN)
        strALNCRunPath = strALNCProjPath & "\Scenarios\" & strNAME

        'datGrid controls
        SetEditMode(True)
    End Sub

    ''' <summary>
    ''' Cancel is disabled while editing, so an open edit must be saved or cancelled before the form
    ''' can be closed here.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'Unlike the project form the whole application does not close when the run form is closed.
        frmRunEditForm.Close()
    End Sub

    Private Sub cmdCancelEdit_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        ' Each source drops its uncommitted edits and ResetBindings(False) redraws its boxes from
        ' the row values; the layer rows are also refilled from the database so they match what is
        ' stored.
        bsRun.CancelEdit()
        bsRun.ResetBindings(False)
        bsWPM.CancelEdit()
        bsWPM.ResetBindings(False)
        bsWND.CancelEdit()
        bsWND.ResetBindings(False)
        bsComp.CancelEdit()
        bsComp.ResetBindings(False)
        bsLayer.CancelEdit()
        daLayer.Fill(dsAlmanacDb.tblSOIL_LAYER)
        bsLayer.ResetBindings(False)
        SetEditMode(False)
        bAddRun = False
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Me.ValidateChildren(ValidationConstraints.None) 'every bound box hands its text to its row, the picked ones too
        dsAlmanacDb.tblWPM1MO.RejectChanges() 'but the station rows keep their names: the boxes showed the picked stations
        dsAlmanacDb.tblWINDMO.RejectChanges()
        ' Commits the run row, closing the edit opened by cmdEdit_Click or cmdAdd_Click, so the
        ' adapters below see it as changed.
        bsRun.EndEdit()
        bsRun.ResetBindings(False) 'bsWPM and bsWND move to the run's saved stations
        bsComp.EndEdit()
        bsLayer.EndEdit()
        ' Update sends only changed rows, in the order run, component, layer; the station tables
        ' are never written here.
        daRun.Update(dsAlmanacDb.tblALMANAC_RUN)
        daComp.Update(dsAlmanacDb.tblSOIL_COMP)
        daLayer.Update(dsAlmanacDb.tblSOIL_LAYER)
        SetEditMode(False)
        bAddRun = False
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The name is read before RemoveCurrent, because afterwards the list's selection moves to
        ' another run.
        Dim drvSelected As DataRowView = CType(lstRUN_NAME.SelectedItem, DataRowView)
        Dim drAlmanacDb() As DataRow
        Dim strRunName As String = drvSelected("RUN_NAME")

        If MsgBox("Are you sure you want to delete the current run?", MsgBoxStyle.YesNo, "ALMANAC") = MsgBoxResult.Yes Then
            ' RemoveCurrent marks the row deleted and the Update below sends the delete; Select
            ' skips deleted rows, so the seed is recomputed from the runs left, as on load.
            bsRun.RemoveCurrent()

            'Reset the AutoIncrementSeed
            drAlmanacDb = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_ID >= 0", "RUN_ID ASC")
            If drAlmanacDb.Length > 0 Then
                dsAlmanacDb.tblALMANAC_RUN.RUN_IDColumn.AutoIncrementSeed = CLng(drAlmanacDb(drAlmanacDb.Length - 1).Item(1))
            End If

            bsRun.EndEdit()
            'Update backend table with BindingSource
            daRun.Update(dsAlmanacDb.tblALMANAC_RUN)

            'remove folder
            ' A run left with the same name (in any case) shares the folder, so it stays.
            Dim bShared As Boolean = dsAlmanacDb.tblALMANAC_RUN.Select("RUN_NAME = '" & Replace(strRunName, "'", "''") & "'").Length > 0
            ' Single quotes are doubled for the filter expression, so a name such as O'Brien
            ' becomes 'O''Brien'. The folder and all its contents are removed only when no
            ' remaining loaded run has the name and the folder exists.
            If Not bShared AndAlso My.Computer.FileSystem.DirectoryExists(strALNCProjPath & "\Scenarios\" & strRunName) Then
                My.Computer.FileSystem.DeleteDirectory(strALNCProjPath & "\Scenarios\" & strRunName, DeleteDirectoryOption.DeleteAllContents)
            End If
            ' The current run path is cleared whether or not the folder was removed.
            strALNCRunPath = ""
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ' Under Mono the bound boxes write straight into the row: an open edit lets Cancel Edits undo them.
        CType(bsRun.Current, DataRowView).BeginEdit()
        ' Edit only opens the edit and unlocks the boxes; nothing is written until cmdSave_Click.
        SetEditMode(True)
    End Sub

#End Region 'Controls

End Class
End Namespace
