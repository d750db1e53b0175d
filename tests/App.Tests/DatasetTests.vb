' The typed dataset and its table adapters, as the forms use them: filled through the project
' database, whose schedules and operations are tables linked from the reference database.
Public Class DatasetTests
    <Fact>
    Public Sub AdaptersFillTypedRowsAndTheScheduleToOperationsRelation()
        Program.NewProject("Dataset")
        Dim ds As New dsAlmanacDb
        Dim taSch As New dsAlmanacDbTableAdapters.tblMGT_SCHTableAdapter With {.Connection = mGlobals.cnALNCDatabase}
        Dim taOps As New dsAlmanacDbTableAdapters.tblMGT_OPSTableAdapter With {.Connection = mGlobals.cnALNCDatabase}
        taSch.Fill(ds.tblMGT_SCH)
        taOps.Fill(ds.tblMGT_OPS)

        Assert.NotEmpty(ds.tblMGT_SCH.Rows)
        Dim withOps = ds.tblMGT_SCH.Cast(Of dsAlmanacDb.tblMGT_SCHRow)().Where(Function(s) s.GettblMGT_OPSRows().Length > 0).ToList()
        Assert.NotEmpty(withOps)
        For Each op In withOps(0).GettblMGT_OPSRows()
            Assert.Equal(withOps(0).MGT_ID, op.MGT_ID)
            Assert.Same(withOps(0), op.tblMGT_SCHRow)
        Next
        Assert.Equal(ds.tblMGT_OPS.Rows.Count, ds.tblMGT_SCH.Cast(Of dsAlmanacDb.tblMGT_SCHRow)().Sum(Function(s) s.GettblMGT_OPSRows().Length))
    End Sub

    ' New Project's state and county lists: the program's GROUP BY ... HAVING STATE = ? query on the
    ' master database.
    <Fact>
    Public Sub NewProjectListsTheStatesAndTheCountiesOfTheChosenState()
        Dim main = Program.Start()
        Dim states As String() = Nothing, counties As String() = Nothing
        Using New Answers(Answers.Form(Of frmNewProject)(
            Sub(f)
                states = f.cboState.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
                f.cboState.SelectedItem = "Red River"
                counties = f.cboCounty.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray()
                f.cmdCancel.PerformClick()
            End Sub))
            main.NewALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({"North Plains", "Red River"}, states)
        Assert.Equal({"Elk Valley", "Fairview"}, counties)
    End Sub
End Class
