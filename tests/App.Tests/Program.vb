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
    Public Function NewProject(name As String) As String
        Dim main = Start()
        Dim folder = NewFolder(name)
        Using New Answers(Answers.Form(Of frmNewProject)(
            Sub(f)
                f.txtProjPath.Text = folder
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
