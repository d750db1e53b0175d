' Starts the program once, as My.Application does (its main form, shown), for every test.
Public Module Program
    Public Function Start() As frmMain
        Dim main = Global.My.MyProject.Forms.frmMain
        If Not main.Visible Then main.Show()
        Application.DoEvents()
        Return main
    End Function
End Module
