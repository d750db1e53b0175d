Imports System.Reflection

' The editors of "Edit ALMANAC Databases" (crop, tillage) and "Edit ALMANAC Inputs" (management
' schedules), each on a project with its own copy of the reference database.
Public Class EditorTests
    Private Shared Function Query(sql As String) As DataTable
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & mGlobals.strALNC2011Path)
            cn.Open()
            Dim dt As New DataTable
            Using adp As New Mono.Data.Sqlite.SqliteDataAdapter(sql, cn)
                adp.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    ' Raises a control's event as the pointer would (MouseEnter, DoubleClick).
    Private Shared Sub Raise(c As Control, onEvent As String)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Types a value into a box and moves on to the next one, as a person tabbing through.
    Private Shared Sub Enter(box As TextBox, value As String, nextBox As Control)
        box.Focus()
        box.Text = value
        nextBox.Focus()
    End Sub

    <Fact>
    Public Sub CropEditorAddsEditsPicksScheduleRefusesOutOfRangeAndDeletes()
        Dim main = Program.Start()
        Program.NewProject("CropEdit", True)
        Dim tip As String = "", detail As String = "", hi As String = "", wa As String = ""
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
            main.CropToolStripMenuItem.PerformClick()
            Assert.Equal(2, answers.Messages.Where(Function(m) m = "ALMANAC").Count())
        End Using
        Assert.StartsWith("Biomass-energy ratio: Min 10 Max 90", tip)
        Assert.StartsWith("WA:WA: Biomass-energy ratio", detail)
        Assert.Equal("0.5", hi)
        Assert.Equal("25", wa)
        Dim added = Query("SELECT * FROM tblCROP WHERE CROPNAME = 'Test Crop'")
        Assert.Equal(1, added.Rows.Count)
        Assert.Equal("TCRP", added.Rows(0)("CPNM"))
        Assert.Equal(45.0, CDbl(added.Rows(0)("WA")))
        Assert.Equal(0.5, CDbl(added.Rows(0)("HI")))
        Assert.Equal("Soybean - reduced tillage", added.Rows(0)("OPS_NAME"))
        Assert.Equal(25.0, CDbl(Query("SELECT WA FROM tblCROP WHERE CPNM = 'SOYB'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM tblCROP WHERE CPNM = 'WWHT'").Rows.Count)
        Assert.Equal(3, Query("SELECT * FROM tblCROP WHERE CPNM IN ('CORN', 'SOYB', 'TCRP')").Rows.Count)
    End Sub

    <Fact>
    Public Sub TillEditorAddsEditsSetsDefaultRefusesOutOfRangeAndDeletes()
        Dim main = Program.Start()
        Program.NewProject("TillEdit", True)
        Dim tip As String = "", detail As String = "", emx As String = "", cotl As String = ""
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
                f.cmdDefault.PerformClick()
                cotl = f.txtCOTL.Text
                f.cmdSave.PerformClick()
                f.lstTIL.SelectedIndex = f.lstTIL.FindStringExact("DRILL")
                f.cmdDelete.PerformClick()
                f.cmdCancel.PerformClick()
            End Sub), Answers.Type("CHISEL"), Answers.Press("OK"), Answers.Press("Yes"))
            main.TillToolStripMenuItem.PerformClick()
            Assert.Equal(2, answers.Messages.Where(Function(m) m = "ALMANAC").Count())
        End Using
        Assert.StartsWith("Cost of the operation: Min 0 Max 500", tip)
        Assert.StartsWith("EMX:EMX: Mixing efficiency", detail)
        Assert.Equal("0.6", emx)
        Assert.Equal("9", cotl)
        Dim added = Query("SELECT * FROM tblTILL WHERE TIL = 'CHISEL'")
        Assert.Equal(1, added.Rows.Count)
        Assert.Equal(10, CInt(added.Rows(0)("TNUM")))
        Assert.Equal(20.0, CDbl(added.Rows(0)("COTL")))
        Assert.Equal(0.6, CDbl(added.Rows(0)("EMX")))
        Assert.Equal(9.0, CDbl(Query("SELECT COTL FROM tblTILL WHERE TIL = 'FLDCULT'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM tblTILL WHERE TIL = 'DRILL'").Rows.Count)
        Assert.Equal(1, Query("SELECT * FROM tblTILL WHERE TIL = 'DISK'").Rows.Count)
    End Sub
End Class
