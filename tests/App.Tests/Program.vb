' Starts the program once, as My.Application does (its main form, shown), for every test, and makes
' the project most jobs begin from, through the real New Project dialog.
Public Module Program
    Public Function Start() As frmMain
        Dim main = Global.My.MyProject.Forms.frmMain
        If Not main.Visible Then main.Show()
        Application.DoEvents()
        Return main
    End Function

    ' A new folder under the system's temporary folder, as the folder browser would give it.
    Public Function NewFolder(name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "almanac-tests", name & "_" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' New Project from the main window: folder, North Plains / Alder, the first crop, OK.
    ' ownReference: the project takes a copy of the reference database (ALMANAC2011.mdb) of its own,
    ' in a folder beside it, so a job that writes to it leaves the shared one as built.
    Public Function NewProject(name As String, Optional ownReference As Boolean = False) As String
        Dim main = Start()
        Dim folder = NewFolder(name)
        Dim reference As String = Nothing
        If ownReference Then
            reference = Path.Combine(NewFolder(name & "_ref"), "ALMANAC2011.mdb")
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases", "ALMANAC2011.mdb"), reference)
        End If
        Using New Answers(Answers.Form(Of frmNewProject)(
            Sub(f)
                f.txtProjPath.Text = folder
                If reference IsNot Nothing Then f.txtProjDatabase.Text = reference
                f.cboState.SelectedItem = "North Plains"
                f.cboCounty.SelectedItem = "Alder"
                f.lstCrops.SelectedIndex = 0
                f.cmdOK.PerformClick()
            End Sub))
            main.NewALMANACProjectToolStripMenuItem.PerformClick()
        End Using
        Return folder
    End Function
End Module
