Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Namespace Almanac
Public Class frmSoilImport
    Dim cmdSSURGO As OleDbCommand
    Dim adpSSURGO As OleDbDataAdapter
    Public tbMuNames As DataTable


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If Not cnSSURGO Is Nothing Then
            cnSSURGO.Close()
        End If
        Me.Close()
    End Sub

    Private Sub cmdTabular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabular.Click

        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.Description = "Select the SSURGO 'tabular' folder:"
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Just set the Text property of the TextBox to selected path
            txtTabular.Text = FolderBrowserDialog1.SelectedPath
        End If
        'Enable Import All button when a database is selected
        If txtTabular.Text <> "" Then
            cmdImportAll.Enabled = True
        End If
    End Sub

    Private Sub cmdImportAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportAll.Click
        Dim x As Integer
        Try
            If Not cnSSURGO Is Nothing Then
                cnSSURGO.Close()
            End If

            'Copy the schema.ini file to 'official' MUAggregation folder
            If File.Exists(txtTabular.Text & "\schema.ini") Then
                File.Delete(txtTabular.Text & "\schema.ini")
            End If
            'Using File.Copy below will cause an error if the file already exists
            File.Copy(strALNCAppPath & "\Databases\schema.ini", txtTabular.Text & "\schema.ini")
            File.Copy(txtTabular.Text & "\comp.txt", txtTabular.Text & "\component.txt", True)
            'Open a connection to this SSURGO state
            cnSSURGO = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtTabular.Text & ";Extended Properties='text;HDR=No;FMT=Delimited(|)'")
            cnSSURGO.Open()
            'Create a data adapter for the mapunit.txt file, 'mukey' column;
            'order by is to fix a bug/feature in ACE OLEDB
            cmdSSURGO = New OleDbCommand("Select * from mapunit.txt ORDER BY mukey;", cnSSURGO)
            adpSSURGO = New OleDbDataAdapter(cmdSSURGO)
            tbMapunit = New DataTable
            ' With HDR=No the text driver takes column names such as mukey, muname and musym from
            ' the schema.ini copied above, so these lookups depend on that file.
            adpSSURGO.Fill(tbMapunit)

            prgMapUnits.Maximum = tbMapunit.Rows.Count
            For x = 0 To tbMapunit.Rows.Count - 1
                ' Value runs 1 to Count, e.g. 40 units end at 40 of 40; with no rows the loop is
                ' skipped and the finish message still shows.
                prgMapUnits.Value = x + 1
                stlMapUnits.Text = "Processing " & x + 1 & " of " & tbMapunit.Rows.Count & " map units."
                ' The loop runs on the UI thread, so the strip is repainted here or progress would
                ' only show once the loop ends.
                stsUnits.Refresh()
                strMUKey = tbMapunit.Rows(x).Item("mukey")
                strMUNAME = tbMapunit.Rows(x).Item("muname")
                strMUSYM = tbMapunit.Rows(x).Item("musym")
                Call InsertSoilRecords(True)
            Next
            MsgBox("Finished importing all soils!", MsgBoxStyle.Information, "ALMANAC")
            stlMapUnits.Text = ""
            prgMapUnits.Value = 0
        Catch ex As Exception
            ' An error stops the import at the current row; earlier rows are not undone here.
            MsgBox(ex.Message, MsgBoxStyle.Information, "ALMANAC")
        Finally
            ' Runs on success and failure, so the next import or Cancel finds no open connection.
            If Not cnSSURGO Is Nothing Then
                cnSSURGO.Close()
            End If
            cnSSURGO = Nothing

        End Try
    End Sub
End Class
End Namespace
