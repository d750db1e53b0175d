' The editors of "Edit ALMANAC Databases" (crop, tillage) and "Edit ALMANAC Inputs" (management
' schedules), each on a project with its own copy of the reference database.
Public Class EditorTests
    ''' <summary>
    ''' Values fill the query's ? placeholders in order, as in the tblMGT_OPS lookup by MGT_ID
    ''' below, so ids read from one result are not pasted into the SQL text.
    ''' </summary>
    Private Shared Function Query(sql As String, ParamArray values As Object()) As DataTable
        Return Program.Query(mGlobals.strALNC2011Path, sql, values)
    End Function

    ' Types a value into a box and moves on to the next one, as a person tabbing through.
    Private Shared Sub Enter(box As TextBox, value As String, nextBox As Control)
        ' The value is set while the box has focus and focus then moves away, so the form's leave
        ' and validation handling sees the change. The refused entries below depend on this: HI
        ' 99, EMX 5 and IRR 9 each read back at their old value.
        box.Focus()
        box.Text = value
        nextBox.Focus()
    End Sub

    <Fact>
    Public Sub CropEditorAddsEditsPicksScheduleRefusesOutOfRangeAndDeletes()
        ' The answers queue matches the order in which windows open. The editor opens first.
        ' cmdAdd opens two input boxes, for the name and the code. HI 99 opens a box answered OK.
        ' cmdOPS_NAME opens the pick list. Deleting Winter Wheat opens a box answered Yes.
        Dim main = Program.Start()
        Program.NewProject("CropEdit", True)
        Dim tip As String = "", detail As String = "", hi As String = "", wa As String = "", cancelled As String = ""
        Using answers As New Answers(Answers.Form(Of frmCropEdit)(
            Sub(f)
                Raise(f.txtWA, "OnMouseEnter")
                tip = f.ToolTip1.GetToolTip(f.txtWA)
                Raise(f.txtWA, "OnDoubleClick")
                detail = f.txtDef.Text
                f.lstCROPNAME.SelectedIndex = 0
                f.cmdAdd.PerformClick()
                f.cmdEdit.PerformClick()
                Enter(f.txtWA, "45", f.txtHI)
                Enter(f.txtHI, "99", f.txtWA)
                hi = f.txtHI.Text
                f.cmdOPS_NAME.PerformClick()
                f.cmdSave.PerformClick()
                ' Soybean back to its default biomass-energy ratio
                f.lstCROPNAME.SelectedIndex = f.lstCROPNAME.FindStringExact("Soybean")
                f.cmdEdit.PerformClick()
                Enter(f.txtWA, "50", f.txtHI)
                f.cmdSave.PerformClick()
                f.cmdEdit.PerformClick()
                Enter(f.txtWA, "60", f.txtHI)
                f.cmdCancelEdit.PerformClick()
                cancelled = f.txtWA.Text
                f.cmdEdit.PerformClick()
                f.cmdDefault.PerformClick()
                wa = f.txtWA.Text
                f.cmdSave.PerformClick()
                f.lstCROPNAME.SelectedIndex = f.lstCROPNAME.FindStringExact("Winter Wheat")
                f.cmdDelete.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub),
            Answers.Type("Test Crop"), Answers.Type("TCRP"), Answers.Press("OK"),
            Answers.Form(Of frmPickList)(Sub(p)
                                             p.lstItems.SelectedIndex = p.lstItems.FindStringExact("Soybean - reduced tillage")
                                             p.cmdOK.PerformClick()
                                         End Sub),
            Answers.Press("Yes"))
            ' PerformClick returns only after the modal editor is closed by cmdCancel. Meanwhile
            ' the Answers timer drives every window from inside that modal loop.
            main.CropToolStripMenuItem.PerformClick()
            ' Each message box is recorded as its label texts followed by its caption, so an entry
            ' of exactly "ALMANAC" counts here. The two expected entries match the two message-box
            ' answers in the queue, OK and Yes.
            Assert.Equal(2, answers.Messages.Where(Function(m) m = "ALMANAC").Count())
        End Using
        ' These checks run after End Using, whose Dispose throws if any queued answer failed. A
        ' broken answer is therefore reported before any of these values.
        Assert.StartsWith("Biomass-energy ratio: Min 10 Max 90", tip)
        Assert.StartsWith("WA:WA: Biomass-energy ratio", detail)
        ' HI 99 was refused and the box went back to the copied 0.5, which is also what was saved
        ' for Test Crop. WA 45 was kept.
        Assert.Equal("0.5", hi)
        ' The Soybean WA was saved as 50, then 60 was typed and cancelled, so the box shows the
        ' saved 50 again. cmdDefault then gives 25, which is saved and checked in the database as
        ' the SOYB row.
        Assert.Equal("50", cancelled)
        Assert.Equal("25", wa)
        Dim added = Query("SELECT * FROM tblCROP WHERE CROPNAME = 'Test Crop'")
        Assert.Equal(1, added.Rows.Count)
        Assert.Equal("TCRP", added.Rows(0)("CPNM"))
        Assert.Equal(45.0, CDbl(added.Rows(0)("WA")))
        Assert.Equal(0.5, CDbl(added.Rows(0)("HI")))
        Assert.Equal("Soybean - reduced tillage", added.Rows(0)("OPS_NAME"))
        Assert.Equal(25.0, CDbl(Query("SELECT WA FROM tblCROP WHERE CPNM = 'SOYB'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM tblCROP WHERE CPNM = 'WWHT'").Rows.Count)
        ' CORN, SOYB and the new TCRP all remain, while the WWHT row is gone after the Yes
        ' confirmation.
        Assert.Equal(3, Query("SELECT * FROM tblCROP WHERE CPNM IN ('CORN', 'SOYB', 'TCRP')").Rows.Count)
    End Sub

    <Fact>
    Public Sub TillEditorAddsEditsSetsDefaultRefusesOutOfRangeAndDeletes()
        Dim main = Program.Start()
        ' Queue order: the editor, then the name box for the copy of DISK, then OK for the refused
        ' EMX 5. Next comes Yes for deleting DRILL, then Cancel for the second cmdAdd's name box.
        Program.NewProject("TillEdit", True)
        Dim tip As String = "", detail As String = "", emx As String = "", cotl As String = "", cancelled As String = ""
        Using answers As New Answers(Answers.Form(Of frmTillEdit)(
            Sub(f)
                Raise(f.txtCOTL, "OnMouseEnter")
                tip = f.ToolTip1.GetToolTip(f.txtCOTL)
                Raise(f.txtEMX, "OnDoubleClick")
                detail = f.txtDef.Text
                f.lstTIL.SelectedIndex = f.lstTIL.FindStringExact("DISK")
                f.cmdAdd.PerformClick()
                f.cmdEdit.PerformClick()
                Enter(f.txtCOTL, "20", f.txtEMX)
                Enter(f.txtEMX, "5", f.txtCOTL)
                emx = f.txtEMX.Text
                f.cmdSave.PerformClick()
                f.lstTIL.SelectedIndex = f.lstTIL.FindStringExact("FLDCULT")
                f.cmdEdit.PerformClick()
                Enter(f.txtCOTL, "50", f.txtEMX)
                f.cmdSave.PerformClick()
                f.cmdEdit.PerformClick()
                Enter(f.txtCOTL, "70", f.txtEMX)
                f.cmdCancelEdit.PerformClick()
                cancelled = f.txtCOTL.Text
                f.cmdEdit.PerformClick()
                f.cmdDefault.PerformClick()
                cotl = f.txtCOTL.Text
                f.cmdSave.PerformClick()
                f.lstTIL.SelectedIndex = f.lstTIL.FindStringExact("DRILL")
                f.cmdDelete.PerformClick()
                f.cmdAdd.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Answers.Type("CHISEL"), Answers.Press("OK"), Answers.Press("Yes"), Answers.Press("Cancel"))
            main.TillToolStripMenuItem.PerformClick()
            Assert.Equal(2, answers.Messages.Where(Function(m) m = "ALMANAC").Count())
        End Using
        Assert.StartsWith("Cost of the operation: Min 0 Max 500", tip)
        Assert.StartsWith("EMX:EMX: Mixing efficiency", detail)
        ' EMX 5 was refused, so the box reverts to 0.6, the value the new CHISEL row keeps. Its
        ' TNUM is 10 and its COTL is the typed 20.
        Assert.Equal("0.6", emx)
        Assert.Equal("50", cancelled)
        ' FLDCULT COTL was saved as 50, then 70 was typed and cancelled, giving 50 back.
        ' cmdDefault then sets 9, which is saved and checked in tblTILL.
        Assert.Equal("9", cotl)
        Dim added = Query("SELECT * FROM tblTILL WHERE TIL = 'CHISEL'")
        Assert.Equal(1, added.Rows.Count)
        Assert.Equal(10, CInt(added.Rows(0)("TNUM")))
        Assert.Equal(20.0, CDbl(added.Rows(0)("COTL")))
        Assert.Equal(0.6, CDbl(added.Rows(0)("EMX")))
        Assert.Equal(9.0, CDbl(Query("SELECT COTL FROM tblTILL WHERE TIL = 'FLDCULT'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM tblTILL WHERE TIL = 'DRILL'").Rows.Count)
        ' The name box answered Cancel must not leave a row with an empty TIL. DISK, the source of
        ' the copy, is still there exactly once.
        Assert.Equal(0, Query("SELECT * FROM tblTILL WHERE TIL = ''").Rows.Count)
        Assert.Equal(1, Query("SELECT * FROM tblTILL WHERE TIL = 'DISK'").Rows.Count)
    End Sub

    ' Selects the first operation of this type in the schedule's grid.
    Private Shared Sub SelectOp(f As frmMGTEdit, type As String)
        ' First throws when the grid has no operation of this type, failing the test at that step.
        ' type.Equals(cell value) gives False for an empty cell instead of throwing.
        Dim row = f.dgMGT_OPS.Rows.Cast(Of DataGridViewRow)().First(Function(r) type.Equals(r.Cells("MGT_TYPE").Value))
        ' Setting CurrentCell moves the grid's selection, so cmdEditOp, cmdDelOp, cmdAddYear and
        ' cmdDelYear act on this operation.
        f.dgMGT_OPS.CurrentCell = row.Cells("MGT_TYPE")
    End Sub

    <Fact>
    Public Sub ScheduleEditorCopiesEditsOperationsAndYearsRefusesOutOfRangeAndDeletes()
        Dim main = Program.Start()
        ' Queue order: the editor, then the name box for the copy of "Corn - conventional
        ' tillage", then OK for the refused IRR 9. The operation picker follows (Pesticide
        ' application, first entry), then the crop pick list ("2: Soybean"), then Yes answers for
        ' the two confirmations that open next.
        Program.NewProject("MgtEdit", True)
        Dim tip As String = "", detail As String = "", irr As String = "", cancelled As String = ""
        Dim shown As New List(Of Boolean)
        Using answers As New Answers(Answers.Form(Of frmMGTEdit)(
            Sub(f)
                Raise(f.txtDRT, "OnMouseEnter")
                tip = f.ToolTip1.GetToolTip(f.txtDRT)
                Raise(f.txtDAY, "OnDoubleClick")
                detail = f.txtDef.Text
                f.lstNAME.SelectedIndex = f.lstNAME.FindStringExact("Corn - conventional tillage")
                f.cmdAdd.PerformClick()
                Enter(f.txtDRT, "5", f.txtIRR)
                Enter(f.txtIRR, "9", f.txtDRT)
                irr = f.txtIRR.Text
                SelectOp(f, "FERT")
                ' The first pair is read while FERT is selected, the second after cmdCOD picked a
                ' pesticide. The assertion after End Using expects FN shown and COD hidden for
                ' FERT, then the reverse.
                shown.AddRange({f.txtFN.Visible, f.txtCOD.Visible})
                f.cmdEditOp.PerformClick()
                Enter(f.txtFN, "120", f.txtFP)
                f.cmdOKOp.PerformClick()
                f.cmdAddOp.PerformClick()
                f.cmdCOD.PerformClick()
                shown.AddRange({f.txtFN.Visible, f.txtCOD.Visible})
                Enter(f.txtMON, "6", f.txtDAY)
                f.cmdCRP.PerformClick()
                f.cmdOKOp.PerformClick()
                f.cmdAddOp.PerformClick()
                f.cmdCancelOp.PerformClick()
                SelectOp(f, "KILL")
                f.cmdDelOp.PerformClick()
                f.cmdAddYear.PerformClick()
                f.cmdOKOp.PerformClick()
                f.cmdSave.PerformClick()
                f.lstNAME.SelectedIndex = f.lstNAME.FindStringExact("Winter wheat - no tillage")
                f.cmdDelete.PerformClick()
                f.lstNAME.SelectedIndex = f.lstNAME.FindStringExact("Soybean - reduced tillage")
                f.cmdEdit.PerformClick()
                Enter(f.txtDRT, "7", f.txtIRR)
                f.cmdCancelEdits.PerformClick()
                cancelled = f.txtDRT.Text
                f.cmdCancel.PerformClick()
            End Sub),
            Answers.Type("Corn copy"), Answers.Press("OK"),
            Answers.Form(Of frmPickMgtOp)(Sub(p)
                                              p.lstItems.SelectedItem = "Pesticide application"
                                              p.lstOp.SelectedIndex = 0
                                              p.cmdOK.PerformClick()
                                          End Sub),
            Answers.Form(Of frmPickList)(Sub(p)
                                             p.lstItems.SelectedItem = "2: Soybean"
                                             p.cmdOK.PerformClick()
                                         End Sub),
            Answers.Press("Yes"), Answers.Press("Yes"))
            main.ManagementSchedulesToolStripMenuItem.PerformClick()
            ' Three "ALMANAC" boxes are expected, one for each of the OK and two Yes answers.
            Assert.Equal(3, answers.Messages.Where(Function(m) m = "ALMANAC").Count())
        End Using
        Assert.StartsWith("Time for drainage to reduce plant stress: Min 0 Max 30", tip)
        Assert.StartsWith("DAY:DAY: Day of the month", detail)
        ' IRR 9 was refused and shows 0, which the saved schedule also has. DRT 5 was kept and
        ' saved.
        Assert.Equal("0", irr)
        ' the fertilizer amounts for the FERT operation, the operation's code once a pesticide is picked
        Assert.Equal({True, False, False, True}, shown)
        ' The Soybean DRT 7 was thrown away by cmdCancelEdits, so the box shows 0 and schedule
        ' MGT_ID 2 still stores 0.
        Assert.Equal("0", cancelled)
        Dim sch = Query("SELECT * FROM tblMGT_SCH WHERE NAME = 'Corn copy'")
        Assert.Equal(1, sch.Rows.Count)
        Assert.Equal(5.0, CDbl(sch.Rows(0)("DRT")))
        Assert.Equal(0, CInt(sch.Rows(0)("IRR")))
        ' NRO is 2 for the copy, matching the year added with cmdAddYear.
        Assert.Equal(2, CInt(sch.Rows(0)("NRO")))
        Dim ops = Query("SELECT * FROM tblMGT_OPS WHERE MGT_ID = ? ORDER BY YEAR, MON, DAY", sch.Rows(0)("MGT_ID"))
        ' the year 2 operation starts as a copy of the one selected (the new pesticide application)
        Assert.Equal({"TILL", "TILL", "PLNT", "FERT", "PEST", "HARV", "PEST"}, ops.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("MGT_TYPE"))).ToArray())
        Assert.Equal(120.0, CDbl(ops.Rows(3)("FN")))
        ' Row 4 is the new pesticide: COD 9 from the picker, CRP 2 from "2: Soybean", YEAR 1, and
        ' MON 6 as typed.
        Assert.Equal({9, 2, 1, 6}, {CInt(ops.Rows(4)("COD")), CInt(ops.Rows(4)("CRP")), CInt(ops.Rows(4)("YEAR")), CInt(ops.Rows(4)("MON"))})
        Assert.Equal(2, CInt(ops.Rows(6)("YEAR")))
        ' The row with MGTOP_ID 4 still has FN 150, so typing 120 changed only the copy's FERT
        ' operation, checked above as row 3.
        Assert.Equal(150.0, CDbl(Query("SELECT FN FROM tblMGT_OPS WHERE MGTOP_ID = 4").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM tblMGT_SCH WHERE MGT_ID = 3").Rows.Count)
        ' Schedule MGT_ID 3 is gone together with its operations, since no tblMGT_OPS rows still
        ' point to it.
        Assert.Equal(0, Query("SELECT * FROM tblMGT_OPS WHERE MGT_ID = 3").Rows.Count)
        Assert.Equal(0.0, CDbl(Query("SELECT DRT FROM tblMGT_SCH WHERE MGT_ID = 2").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ScheduleEditorDeletesAYearAndMovesTheLaterYearsUp()
        Dim main = Program.Start()
        ' Worked case on Soybean (MGT_ID 2). Copying PLNT into a new year gives year 2. Deleting
        ' the year of TILL, year 1, removes its operations and moves year 2 up to year 1. That
        ' leaves a single PLNT in year 1 and NRO 1. The single Yes answers the confirmation that
        ' opens during the edit.
        Program.NewProject("MgtYear", True)
        Using New Answers(Answers.Form(Of frmMGTEdit)(
            Sub(f)
                f.lstNAME.SelectedIndex = f.lstNAME.FindStringExact("Soybean - reduced tillage")
                f.cmdEdit.PerformClick()
                SelectOp(f, "PLNT")
                f.cmdAddYear.PerformClick()
                f.cmdOKOp.PerformClick()
                SelectOp(f, "TILL")
                f.cmdDelYear.PerformClick()
                f.cmdSave.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Answers.Press("Yes"))
            main.ManagementSchedulesToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(1, CInt(Query("SELECT NRO FROM tblMGT_SCH WHERE MGT_ID = 2").Rows(0)(0)))
        Dim ops = Query("SELECT MGT_TYPE, YEAR FROM tblMGT_OPS WHERE MGT_ID = 2")
        Assert.Equal(1, ops.Rows.Count)
        Assert.Equal({"PLNT", "1"}, {CStr(ops.Rows(0)(0)), CStr(ops.Rows(0)(1))})
    End Sub
End Class
