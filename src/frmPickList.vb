' Shows a caller-supplied list of "key: text" strings and, on OK, writes the chosen entry into
' fields of other forms according to a mode code. init must run before the form loads, because the
' load handler copies the stored list into the list box. The OK handler splits the selected string
' at its first colon, may look up matching rows in tables held by frmRunEditForm, and fills text
' boxes on frmRunEditForm, frmCropEditForm or frmMgtEditForm before closing. Cancel closes without
' writing anything.
Namespace Almanac
Public Class frmPickList

    ''' <summary>
    ''' Items to display, held by reference rather than copied, so the caller's list is what gets
    ''' shown.
    ''' </summary>
    Dim strArray As ArrayList
    ''' <summary>
    ''' Mode code chosen by the caller; it selects which branch of the OK handler runs.
    ''' </summary>
    Dim strParam As String

    Public Sub init(ByVal strList As ArrayList, ByVal strCurrParam As String, ByVal strLabel As String)
        strArray = strList
        strParam = strCurrParam
        lblLabel.Text = strLabel
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim intCrop As Integer
        ' With nothing selected the click is ignored and the form stays open.
        If lstItems.SelectedItem Is Nothing Then Exit Sub
        ' A code matching no case writes nothing, and the form still closes.
        Select Case strParam
            Case "SOIL" 'user has choosen soil
                ' The key is the text before the first colon, and the name starts two characters
                ' after it, skipping the colon and a following space; for "123: Loam" InStr
                ' returns 4, Left takes "123" and Mid from position 6 gives "Loam".
                strMUKey = Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1)
                strMUNAME = Microsoft.VisualBasic.Mid(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") + 2)

                ' Single quotes are doubled so the key stays one string literal in the Select
                ' filter expression; the first matching row supplies the symbol.
                Dim rows() As DataRow = frmRunEditForm.tbMuNames.Select("mukey = '" & Replace(strMUKey, "'", "''") & "'")
                strMUSYM = rows(0).Item("musym")

                ' Runs only after the key, name and symbol have all been set.
                Call InsertSoilRecords(True)
                frmRunEditForm.txtSOIL_ID.Text = strMUKey
            Case "SCH"
                ' Val turns the leading text into a number, so "5: Spring" gives 5.
                Dim intScheduleNumber As Integer = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, _
                    InStr(lstItems.SelectedItem, ":") - 1))
                frmRunEditForm.txtMGT_ID.Text = intScheduleNumber
            Case "SCH_CROP"
                ' The full list text, prefix included, is copied.
                frmCropEditForm.txtOPS_NAME.Text = lstItems.SelectedItem
            Case "CROP"
                intCrop = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, _
                    InStr(lstItems.SelectedItem, ":") - 1))
                frmMgtEditForm.txtCRP.Text = intCrop
            Case "WPM"
                Dim strState As String
                Dim rsWPM As DataRow()
                Dim strStation As String
                Dim wpmID As Integer
                Dim elev As Double
                Dim ylt As Double
                Dim tp5 As Double
                Dim tp6 As Double
                ' State is the text before the colon and station the text after the colon and
                ' space; both are quoted the same way as the soil key for the filter.
                strState = Microsoft.VisualBasic.Left(lstItems.SelectedItem, _
                       InStr(lstItems.SelectedItem, ":") - 1)
                strStation = Microsoft.VisualBasic.Mid(lstItems.SelectedItem, _
                    InStr(lstItems.SelectedItem, ":") + 2)
                rsWPM = frmRunEditForm.dsAlmanacDb.tblWPM1MO.Select("STATE = '" & Replace(strState, "'", "''") & _
                    "' AND STATION = '" & Replace(strStation, "'", "''") & "'")
                ' Every value is read from the first row matching both state and station.
                wpmID = rsWPM(0).Item("WPM_ID")
                elev = rsWPM(0).Item("ELEV")
                ylt = rsWPM(0).Item("LAT")
                tp5 = rsWPM(0).Item("TP5")
                tp6 = rsWPM(0).Item("TP6")
                frmRunEditForm.txtWPM_ID.Text = wpmID
                frmRunEditForm.txtSTATE.Text = strState
                frmRunEditForm.txtSTATION.Text = strStation
                frmRunEditForm.txtELEV.Text = elev
                frmRunEditForm.txtYLT.Text = ylt
                frmRunEditForm.txtTP5.Text = tp5
                frmRunEditForm.txtTP6.Text = tp6
            Case "WND"
                Dim strState As String
                Dim strStation As String
                Dim wndID As Integer
                strState = Microsoft.VisualBasic.Left(lstItems.SelectedItem, _
                       InStr(lstItems.SelectedItem, ":") - 1)
                strStation = Microsoft.VisualBasic.Mid(lstItems.SelectedItem, _
                    InStr(lstItems.SelectedItem, ":") + 2)
                ' Uses the same state and station lookup as the WPM branch, but against the wind
                ' table.
                Dim rsWND As DataRow() = frmRunEditForm.dsAlmanacDb.tblWINDMO.Select("STATE = '" & Replace(strState, "'", "''") & _
                    "' AND STATION = '" & Replace(strStation, "'", "''") & "'")
                wndID = rsWND(0).Item("WND_ID")
                frmRunEditForm.txtWND_ID.Text = wndID
                frmRunEditForm.txtSTATE_WND.Text = strState
                frmRunEditForm.txtSTATION_WND.Text = strStation
        End Select
        Me.Close()
    End Sub

    Private Sub frmPickList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To strArray.Count - 1
            lstItems.Items.Add(strArray(i))
        Next

    End Sub
End Class
End Namespace
