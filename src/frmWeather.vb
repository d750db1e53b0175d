' Collects the weather choices for the current project and writes them to the project's run
' record. The OK handler first imports any custom monthly-station (wpm) or wind-station (wnd)
' location files into tblUserWpm and tblUserWnd on cnALNC2011. CalcClosestMonthly then picks the
' nearest station from tblWPM1MO and from tblWINDMO and stores their IDs and values in
' tblALMANAC_RUN on cnALNCDatabase. Next the handler encodes the ticked observed-weather boxes
' into NGN, records the observed .WTH file name, marks the project's weather step done and
' re-enables menus. The option and checkbox handlers keep the pickers and text boxes enabled in
' step with the user's choices, and cmdOK_Click reads the enabled state of txtObs to decide
' whether observed data is in use.
Imports System.Data.OleDb

Namespace Almanac
Public Class frmWeather

    ''' <summary>
    ''' Command, adapter and table used by CalcClosestMonthly to load the project row; each call
    ''' replaces them with new instances.
    ''' </summary>
    Dim cmdALNC As OleDbCommand
    Dim adpALNC As OleDbDataAdapter
    Dim tbALNCProj As DataTable

    ''' <summary>
    ''' Win32 Sleep import, which blocks the calling thread for the given number of milliseconds.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Long)

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the weather setup in a fixed order. Imports come first, and a failed import exits
    ''' before CalcClosestMonthly or any database update runs, so tblALMANAC_RUN and the DONEWEATHER
    ''' flag are left untouched.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim cmdCommand As OleDbCommand
        Dim sngNGN As String = "0"

        'Set up weather stations ...
        If optWpmCust.Checked = True Then
            ' The importer is chosen from the last three characters of the path, lowercased.
            ' Anything that is not dbf or txt goes to the Access importer, including an .mdb path
            ' or an empty box. Each importer gets the folder and file name split from the path,
            ' the database path and the target table name.
            If LCase(Microsoft.VisualBasic.Right(txtWpmCust.Text, 3)) = "dbf" Then
                If Not ImportWeatherStationsFromDbase2(cnALNC2011, FileDir(txtWpmCust.Text), FileName(txtWpmCust.Text, False), strALNCDbasePath, "tblUserWpm") Then
                    MsgBox("Weather Station locations file NOT imported.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
                    Exit Sub
                End If
            ElseIf LCase(Microsoft.VisualBasic.Right(txtWpmCust.Text, 3)) = "txt" Then
                If Not ImportWeatherStationsFromText2(cnALNC2011, FileDir(txtWpmCust.Text), FileName(txtWpmCust.Text, False), strALNCDbasePath, "tblUserWpm") Then
                    MsgBox("Weather Station locations file NOT imported.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
                    Exit Sub
                End If
            Else
                If Not ImportWeatherStationsFromAccess2(cnALNC2011, FileDir(txtWpmCust.Text), FileName(txtWpmCust.Text, False), strALNCDbasePath, "tblUserWpm") Then
                    MsgBox("Weather Station locations file NOT imported.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
                    Exit Sub
                End If
            End If
        End If
        ' Same import for the wind-station file into tblUserWnd. It runs after the monthly-station
        ' import, so a failure here still leaves any tblUserWpm import already done.
        If optWndCust.Checked = True Then
            If LCase(Microsoft.VisualBasic.Right(txtWndCust.Text, 3)) = "dbf" Then
                If Not ImportWeatherStationsFromDbase2(cnALNC2011, FileDir(txtWndCust.Text), FileName(txtWndCust.Text, False), strALNCDbasePath, "tblUserWnd") Then
                    MsgBox("Weather Station locations file NOT imported.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
                    Exit Sub
                End If
            ElseIf LCase(Microsoft.VisualBasic.Right(txtWndCust.Text, 3)) = "txt" Then
                If Not ImportWeatherStationsFromText2(cnALNC2011, FileDir(txtWndCust.Text), FileName(txtWndCust.Text, False), strALNCDbasePath, "tblUserWnd") Then
                    MsgBox("Weather Station locations file NOT imported.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
                    Exit Sub
                End If
            Else
                If Not ImportWeatherStationsFromAccess2(cnALNC2011, FileDir(txtWndCust.Text), FileName(txtWndCust.Text, False), strALNCDbasePath, "tblUserWnd") Then
                    MsgBox("Weather Station locations file NOT imported.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ALMANAC")
                    Exit Sub
                End If
            End If
        End If
        ' DoEvents lets the wait cursor and status text repaint before the blocking
        ' nearest-station calculation starts.
        Cursor.Current = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "Status: Calculating closest monthly stations ..."
        Application.DoEvents()
        'Calculate closest monthly stations in ALMANAC_RUN ...
        CalcClosestMonthly()
        ToolStripStatusLabel1.Text = "Status: Loading daily stations ..."
        'Set up observed data ...
        If txtObs.Enabled = True Then
            sngNGN = "1"
            If chkTmp.Checked = True Then
                sngNGN = sngNGN & "2"
                sngNGN = Replace(sngNGN, "1", "")
            End If
            If chkSlr.Checked = True Then
                sngNGN = sngNGN & "3"
                sngNGN = Replace(sngNGN, "1", "")
            End If
            If chkWnd.Checked = True Then
                sngNGN = sngNGN & "4"
                sngNGN = Replace(sngNGN, "1", "")
            End If
            If chkRh.Checked = True Then
                sngNGN = sngNGN & "5"
                sngNGN = Replace(sngNGN, "1", "")
            End If
        End If
        'Set weather data inputs/outputs ...
        If txtObs.Enabled = True Then
            cmdCommand = New OleDbCommand("UPDATE tblALMANAC_RUN SET NBYR = 1, IYR = 1, NGN = " & sngNGN & ", WTH = ? WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
        Else
            cmdCommand = New OleDbCommand("UPDATE tblALMANAC_RUN SET NGN = " & sngNGN & ", WTH = ? WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
        End If
        ' The stored name matches the copy cmdObs_Click placed in the project folder. When txtObs
        ' is disabled, whatever text it holds is still written.
        cmdCommand.Parameters.AddWithValue("@WTH", FileName(txtObs.Text, False))
        cmdCommand.ExecuteNonQuery()
        ' bDoneWeather is set in memory and persisted as DONEWEATHER = 1 on the project row;
        ' EnableMenus then receives it in three of its arguments.
        bDoneWeather = True
        cmdCommand = New OleDbCommand("UPDATE tblALMANAC_PROJ SET DONEWEATHER = 1 WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
        cmdCommand.ExecuteNonQuery()
        ToolStripStatusLabel1.Text = "Status:"
        Application.DoEvents()
        Cursor.Current = Cursors.Default
        MsgBox("Weather stations successfully imported.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ALMANAC")
        EnableMenus(True, True, bDoneSoils, bDoneWeather, bDoneWeather, bALNCRun, bDoneWeather, False)
    End Sub

    ''' <summary>
    ''' The custom monthly-station path box and browse button are usable only while this option is
    ''' selected, which is also the only case in which cmdOK_Click imports from txtWpmCust.
    ''' </summary>
    Private Sub optWpmCust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWpmCust.CheckedChanged
        If optWpmCust.Checked = True Then
            txtWpmCust.Enabled = True : cmdWpmCust.Enabled = True
        Else
            txtWpmCust.Enabled = False : cmdWpmCust.Enabled = False
        End If
    End Sub
    Private Sub optWndCust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWndCust.CheckedChanged
        If optWndCust.Checked = True Then
            txtWndCust.Enabled = True : cmdWndCust.Enabled = True
        Else
            txtWndCust.Enabled = False : cmdWndCust.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The five checkbox handlers share one rule: txtObs and cmdObs are enabled when any of
    ''' precipitation, temperature, humidity, wind or solar is ticked, and disabled when none is.
    ''' The If chain only tests whether any box is set, so its order does not matter. Changing the
    ''' rule means changing all five handlers alike.
    ''' </summary>
    Private Sub chkPcp_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPcp.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        Else
            txtObs.Enabled = False : cmdObs.Enabled = False
        End If
    End Sub
    Private Sub chkRh_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRh.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        Else
            txtObs.Enabled = False : cmdObs.Enabled = False
        End If
    End Sub
    Private Sub chkSlr_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSlr.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        Else
            txtObs.Enabled = False : cmdObs.Enabled = False
        End If
    End Sub
    Private Sub chkTmp_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTmp.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        Else
            txtObs.Enabled = False : cmdObs.Enabled = False
        End If
    End Sub
    Private Sub chkWnd_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkWnd.CheckStateChanged
        If chkPcp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkTmp.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkRh.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkWnd.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        ElseIf chkSlr.Checked = True Then
            txtObs.Enabled = True : cmdObs.Enabled = True
        Else
            txtObs.Enabled = False : cmdObs.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick the monthly-station locations file, testing the last three characters
    ''' lowercased. For an .mdb the path is stored and frmAccessTable is shown modally with the wpm
    ''' tag before returning, while .dbf and .txt paths are only stored. Cancelling leaves
    ''' txtWpmCust unchanged.
    ''' </summary>
    Private Sub cmdWpmCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWpmCust.Click
        OpenFileDialog1.InitialDirectory = strALNCDbasePath
        OpenFileDialog1.Filter = "Text (*.txt)|*.txt|MS Access (*.mdb)|*.mdb|dBase (*.dbf)|*.dbf"
        OpenFileDialog1.RestoreDirectory = False
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If LCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 3)) = "mdb" Then
                'Connect to Access database ...
                txtWpmCust.Text = OpenFileDialog1.FileName
                frmAccessTableForm = New frmAccessTable
                frmAccessTableForm.init(OpenFileDialog1.FileName, "wpm")
                frmAccessTableForm.ShowDialog()
            ElseIf LCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 3)) = "dbf" Then
                'Connect to dbf ...
                txtWpmCust.Text = OpenFileDialog1.FileName
            ElseIf LCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 3)) = "txt" Then
                'Connect to text ...
                txtWpmCust.Text = OpenFileDialog1.FileName
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same picker for the wind-station file, opening frmAccessTable with the wnd tag for an .mdb;
    ''' this filter offers only text and Access files.
    ''' </summary>
    Private Sub cmdWndCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWndCust.Click
        OpenFileDialog1.InitialDirectory = strALNCDbasePath
        OpenFileDialog1.Filter = "Text (*.txt)|*.txt|MS Access (*.mdb)|*.mdb"
        OpenFileDialog1.RestoreDirectory = False
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If LCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 3)) = "mdb" Then
                'Connect to Access database ...
                txtWndCust.Text = OpenFileDialog1.FileName
                frmAccessTableForm = New frmAccessTable
                frmAccessTableForm.init(OpenFileDialog1.FileName, "wnd")
                frmAccessTableForm.ShowDialog()
            ElseIf LCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 3)) = "dbf" Then
                'Connect to dbf ...
                txtWndCust.Text = OpenFileDialog1.FileName
            ElseIf LCase(Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, 3)) = "txt" Then
                'Connect to text ...
                txtWndCust.Text = OpenFileDialog1.FileName
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the chosen .WTH file into the project folder, overwriting any file of the same name,
    ''' and shows only the file name, which cmdOK_Click later stores as WTH.
    ''' </summary>
    Private Sub cmdObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdObs.Click
        OpenFileDialog1.InitialDirectory = strALNCDbasePath
        OpenFileDialog1.Filter = "Weather (*.WTH)|*.WTH"
        OpenFileDialog1.RestoreDirectory = False
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, strALNCProjPath & "\" & FileName(OpenFileDialog1.FileName, False), True)
            txtObs.Text = FileName(OpenFileDialog1.FileName, False)
        End If
    End Sub
    ''' <summary>
    ''' Finds the nearest monthly station and nearest wind station to the project's field location
    ''' by scanning every row. It writes their IDs, along with the monthly station's elevation, TP5
    ''' and TP6, into the project's tblALMANAC_RUN row.
    ''' </summary>
    Private Sub CalcClosestMonthly()
        'Calculate closest monthly stations for project ...
        Dim cmdCalc As New OleDbCommand
        Dim cmdWPM1MO As OleDbCommand
        Dim cmdCommand As New OleDbCommand
        Dim rdrWPM1MO As OleDbDataReader
        Dim rdrWND As OleDbDataReader
        Dim sngDistance As Double
        Dim sngClosestDistance As Double
        Dim intClosestWPMID As Integer
        Dim intClosestWNDID As Integer
        Dim intWPMID As Integer
        Dim intWNDID As Integer
        Dim sngClosestElev As Double
        Dim sngClosestTP5 As Double
        Dim sngClosestTP6 As Double
        Dim strClosest As String
        Dim sngFieldLat As Double
        Dim sngFieldLon As Double
        Dim sngArcLat As Double
        Dim sngArcLon As Double

        'Get project centroid ...
        cmdALNC = New OleDbCommand("SELECT * from tblALMANAC_PROJ WHERE PROJ_ID = " & intProjID & ";", cnALNCDatabase)
        adpALNC = New OleDbDataAdapter(cmdALNC)
        tbALNCProj = New DataTable
        adpALNC.Fill(tbALNCProj)
        ' Rows(0) requires a project row for intProjID; with none the indexer throws. The field
        ' longitude is negated while station coordinates are made absolute, so both compare as
        ' positive numbers: a field at -97.5 becomes 97.5.
        sngFieldLat = tbALNCProj.Rows(0).Item("FIELD_LAT_DD")
        sngFieldLon = -1 * tbALNCProj.Rows(0).Item("FIELD_LON_DD")

        strClosest = ""
        cmdCommand.Connection = cnALNC2011
        'Calculate distance to each station ...
        sngClosestDistance = 9999.0
        cmdWPM1MO = New OleDbCommand("SELECT * FROM tblWPM1MO;", cnALNC2011)
        rdrWPM1MO = cmdWPM1MO.ExecuteReader
        Do While rdrWPM1MO.Read
            sngArcLon = Math.Abs(rdrWPM1MO.Item("LON"))
            sngArcLat = Math.Abs(rdrWPM1MO.Item("LAT"))
            intWPMID = rdrWPM1MO.Item("WPM_ID")
            sngDistance = Math.Sqrt((sngFieldLon - sngArcLon) ^ 2 + (sngFieldLat - sngArcLat) ^ 2)
            If sngDistance <= sngClosestDistance Then
                sngClosestDistance = sngDistance
                intClosestWPMID = intWPMID
                sngClosestElev = rdrWPM1MO.Item("ELEV")
                strClosest = rdrWPM1MO.Item("STATION") & "," & rdrWPM1MO.Item("STATE")
                ' TP5 and TP6 take the station value only when it is above zero; zero or negative
                ' values fall back to the constants 67.6 and 122.4.
                If rdrWPM1MO.Item("TP5") > 0 Then
                    sngClosestTP5 = rdrWPM1MO.Item("TP5")
                Else
                    sngClosestTP5 = 67.6
                End If
                If rdrWPM1MO.Item("TP6") > 0 Then
                    sngClosestTP6 = rdrWPM1MO.Item("TP6")
                Else
                    sngClosestTP6 = 122.4
                End If
            End If
        Loop
        ' The reader is closed before the same command is reused with new text for tblWINDMO. The
        ' distance is reset so the wind search does not compare against the monthly result; only
        ' the wind station ID is kept from it.
        rdrWPM1MO.Close()
        sngClosestDistance = 9999.0
        cmdWPM1MO.CommandText = "SELECT * FROM tblWINDMO;"
        rdrWND = cmdWPM1MO.ExecuteReader
        Do While rdrWND.Read
            sngArcLon = Math.Abs(rdrWND.Item("LON"))
            sngArcLat = Math.Abs(rdrWND.Item("LAT"))
            intWNDID = rdrWND.Item("WND_ID")
            sngDistance = Math.Sqrt((sngFieldLon - sngArcLon) ^ 2 + (sngFieldLat - sngArcLat) ^ 2)
            If sngDistance <= sngClosestDistance Then
                sngClosestDistance = sngDistance
                intClosestWNDID = intWNDID
            End If
        Loop
        rdrWND.Close()
        cmdCommand.Connection = cnALNCDatabase
        ' Decimals are formatted with the invariant culture so the SQL uses a dot as the decimal
        ' separator whatever the user's regional settings.
        cmdCommand.CommandText = "UPDATE tblALMANAC_RUN SET WPM_ID = " & intClosestWPMID & ", WND_ID = " & intClosestWNDID & ", ELEV = " & sngClosestElev.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", TP5 = " & sngClosestTP5.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", TP6 = " & sngClosestTP6.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE PROJ_ID = " & intProjID & ";"
        cmdCommand.ExecuteNonQuery()
        ' Shows the chosen monthly station as STATION,STATE.
        txtClosest.Text = strClosest
    End Sub

    ''' <summary>
    ''' For each subbasin in Watershed, scans every station in tblUserDly and writes the nearest
    ''' station's WID and its distance into that subbasin's SubWeather row. Here both coordinate
    ''' pairs are made absolute, so signs are ignored on both sides.
    ''' </summary>
    Private Sub CalcClosestDaily()
        'Calculate closest daily stations for each subbasin ...
        Dim cmdSub As New OleDbCommand
        Dim cmdWPM1DY As New OleDbCommand
        Dim cmdCommand As New OleDbCommand
        Dim rdrSub As OleDbDataReader
        Dim rdrWPM1DY As OleDbDataReader
        Dim sngDistance As Double
        Dim sngArcLon As Double
        Dim sngArcLat As Double
        Dim sngClosestDistance As Double
        Dim intClosestWPDID As Integer
        Dim intWPDID As Integer
        Dim sngFieldLat As Double
        Dim sngFieldLon As Double
        Dim intSubb As Integer

        cmdSub.Connection = cnALNCDatabase
        cmdWPM1DY.Connection = cnALNCDatabase
        cmdSub.CommandText = "SELECT * FROM Watershed;"
        rdrSub = cmdSub.ExecuteReader
        cmdCommand.Connection = cnALNCDatabase
        ' The closest distance is reset for each subbasin, but intClosestWPDID is not. If
        ' tblUserDly has no rows, each subbasin gets the previous subbasin's ID (0 for the first)
        ' with distance 9999.
        Do While rdrSub.Read
            sngClosestDistance = 9999.0
            sngFieldLon = Math.Abs(rdrSub.Item("Long_"))
            sngFieldLat = Math.Abs(rdrSub.Item("Lat"))
            intSubb = rdrSub.Item("Subbasin")
            cmdWPM1DY.CommandText = "SELECT * FROM tblUserDly;"
            rdrWPM1DY = cmdWPM1DY.ExecuteReader
            Do While rdrWPM1DY.Read
                sngArcLon = Math.Abs(rdrWPM1DY.Item("LON"))
                sngArcLat = Math.Abs(rdrWPM1DY.Item("LAT"))
                intWPDID = rdrWPM1DY.Item("WID")
                sngDistance = Math.Sqrt((sngFieldLon - sngArcLon) ^ 2 + (sngFieldLat - sngArcLat) ^ 2)
                ' As in the monthly search, <= lets a tie go to the later station row.
                If sngDistance <= sngClosestDistance Then
                    sngClosestDistance = sngDistance
                    intClosestWPDID = intWPDID
                End If
            Loop
            rdrWPM1DY.Close()
            cmdCommand.CommandText = "UPDATE SubWeather SET WDayID = " & intClosestWPDID & ", WDayDist = " & sngClosestDistance & " WHERE Subbasin = " & intSubb & ";"
            cmdCommand.ExecuteNonQuery()
        Loop
        rdrSub.Close()
    End Sub
End Class
End Namespace
