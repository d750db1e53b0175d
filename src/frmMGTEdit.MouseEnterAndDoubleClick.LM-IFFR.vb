' Shows help for the form's parameter text boxes, using the box's own control name as the lookup
' key. Hovering over a box sets its tooltip to a description plus minimum and maximum, read from
' three tables. Double-clicking a box writes that parameter's definition from a fourth table into
' the shared txtDef box. Each handler gets its key by removing the first three characters of the
' sender's Name, so every text box name must carry a three-character prefix before the key. The
' four tables are filled elsewhere and must hold entries under exactly those keys.
#Region "Imports"
Imports System
Imports System.Collections
Imports ADODB
Imports System.Data.OleDb
Imports System.Math
Imports VB = Microsoft.VisualBasic
#End Region

Namespace Almanac
Partial Public Class frmMGTEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any field can share it, because the key comes from the sender rather than the method
    ''' name. The tables must be
    ''' created before the first hover, or the lookups below throw NullReferenceException.
    ''' </summary>
    Private Sub txtLM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLM.MouseEnter
        ' Removes the first three characters of the runtime Name, so "txtLM" gives "LM". The
        ' sender is typed as Object, so Name is resolved late-bound at run time. A name shorter
        ' than three characters would make Substring throw ArgumentOutOfRangeException.
        Dim strName As String = sender.Name.Substring(3)
        ' Joins the three table values into one string. For example, with description "X", min 0
        ' and max 5 the tooltip reads "X: Min 0 Max 5. Double-click for Parameter Detail." The &
        ' operator turns Nothing into empty text. So a table that returns Nothing for a missing
        ' key leaves a blank in the tooltip instead of failing.
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Identical to the LM handler. Only the Handles clause ties it to a different box, because the
    ''' key comes from that box's Name.
    ''' </summary>
    Private Sub txtMAT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMAT.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The method is spelled txtMon, but the key is taken from the control's runtime Name. With the
    ''' control named txtMON, the lookup uses "MON", and the tables must match that casing.
    ''' </summary>
    Private Sub txtMon_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMON.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtNIRR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNIRR.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtNRO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNRO.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtPHU_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPHU.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Keys are not limited to two or three letters. "txtPLANTPO" loses only its prefix and looks
    ''' up "PLANTPO".
    ''' </summary>
    Private Sub txtPLANTPO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPLANTPO.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtVIMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIMX.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtVIRR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIRR.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtWFO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWFO.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ' The tooltip text is rebuilt on every hover, so changes to the tables appear the next
        ' time the pointer enters. SetToolTip replaces whatever text this box had before.
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' As with the hover handlers, this needs a table built before it runs. It fills
    ''' the shared detail box, so each double-click replaces the definition shown before.
    ''' </summary>
    Private Sub txtARMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARMN.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        ' For the box txtARMN, this shows "ARMN:" followed by the definition, with no space after
        ' the colon. If the table gives Nothing for the key, only "ARMN:" appears.
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtARMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARMX.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    ''' <summary>
    ''' The double-click handlers only write to txtDef. They do not touch the tooltip or the box's
    ''' own Text, so the parameter value being edited is left as it is.
    ''' </summary>
    Private Sub txtBFT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBFT.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtBIR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBIR.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtCND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCND.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtCOD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOD.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtCRP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCRP.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    ''' <summary>
    ''' Hashtable keys are case-sensitive by default; the control is txtDAY, so the key is "DAY".
    ''' </summary>
    Private Sub txtDay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDAY.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtDRT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDRT.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtEFI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEFI.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtFDP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFDP.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtFDSF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFDSF.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtFMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFMX.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    ''' <summary>
    ''' "txtFN" gives the two-letter key "FN". Lookups match keys exactly, so FN, FNO and FNP read
    ''' three separate entries.
    ''' </summary>
    Private Sub txtFN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFN.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtFNO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNO.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtFNP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNP.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    ''' <summary>
    ''' Double-clicking a different box overwrites txtDef. Only one definition is visible at a time.
    ''' </summary>
    Private Sub txtFP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFP.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtFPO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPO.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtIDR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDR.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtIFA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFA.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    Private Sub txtIFD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFD.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

    ''' <summary>
    ''' To add another parameter, connect its box through a Handles clause on a handler like this
    ''' one. Its definition must be stored under the box name minus the first three characters.
    ''' </summary>
    Private Sub txtIFFR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFFR.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        ' This is the same lookup as the other double-click handlers. A box wired to one of these
        ' handlers but missing from htDef shows only its key and a colon.
        txtDef.Text = strName & ":" & htDef.Item(strName)
    End Sub

End Class
End Namespace
