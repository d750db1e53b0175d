Option Strict Off
Option Explicit On

Namespace Almanac
Partial Public Class frmMGTEdit
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "


#End Region
    ''' <summary>
    ''' The body reads everything from sender, so it builds the right tooltip for whichever box
    ''' raised the event.
    ''' </summary>
    Private Sub txtARMN_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtARMN.MouseEnter
        ' The key is the control name after its first three characters, so txtIFFR looks up "IFFR"
        ' and txtDAY looks up "DAY". Hashtable keys compare case-sensitively by default, so the
        ' table keys must use that exact casing. A name shorter than three characters makes
        ' Substring throw.
        Dim data As String = sender.Name.Substring(3)
        ' A key missing from a table yields Nothing, which the & operator turns into an empty
        ' string. A missing entry therefore shows a blank part, such as ": Min  Max ", rather than
        ' raising an error. With Option Strict Off, sender.Name is resolved at run time, and CType
        ' throws if sender is not a Control.
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' This works the same as txtARMN_MouseEnter. Only the sender decides which parameter is shown.
    ''' </summary>
    Private Sub txtARMX_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtARMX.MouseEnter
        ' For txtARMX the key is "ARMX". The three tables are read on their own, so each of
        ' htDescription, htMin and htMax needs an "ARMX" entry for the tooltip to show all three
        ' parts.
        Dim data As String = sender.Name.Substring(3)
        ' SetToolTip replaces whatever text this box had before, so each entry of the pointer
        ' rebuilds the text from the tables as they stand at that moment.
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties this body to txtBFT, and the key "BFT" comes
    ''' from that control's Name. Renaming the box in the designer means updating the Handles clause
    ''' and the table keys together.
    ''' </summary>
    Private Sub txtBFT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBFT.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtBIR the key is "BIR". Min and max are joined with &amp;, so a numeric entry is turned
    ''' into text by the current culture; 0.5 can show as "0,5" under a culture that uses a decimal
    ''' comma.
    ''' </summary>
    Private Sub txtBIR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBIR.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtCND the key is "CND", three letters like most codes here. The key length simply
    ''' follows the control name, because Substring(3) keeps everything after the prefix.
    ''' </summary>
    Private Sub txtCND_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCND.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtCOD the key is "COD", with the same three lookups and the same fixed wording around
    ''' them.
    ''' </summary>
    Private Sub txtCOD_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOD.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtCRP the key is "CRP". The tooltip text always ends with the double-click hint, even
    ''' when every table lookup comes back blank.
    ''' </summary>
    Private Sub txtCRP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCRP.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The control is txtDAY, so the key is "DAY" like the upper-case codes of the other boxes.
    ''' </summary>
    Private Sub txtDay_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDAY.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtDRT the key is "DRT".
    ''' </summary>
    Private Sub txtDRT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDRT.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtEFI the key is "EFI".
    ''' </summary>
    Private Sub txtEFI_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEFI.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFDP the key is "FDP".
    ''' </summary>
    Private Sub txtFDP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFDP.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFDSF the name has seven characters, so Substring(3) yields the four-character key
    ''' "FDSF".
    ''' </summary>
    Private Sub txtFDSF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFDSF.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFMX the key is "FMX".
    ''' </summary>
    Private Sub txtFMX_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFMX.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFN the name has only five characters, and Substring(3) leaves the two-character key
    ''' "FN". The call works because the name is at least three characters long.
    ''' </summary>
    Private Sub txtFN_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFN.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFNO the key is "FNO", which differs from "FN" only by its last letter. Lookups are
    ''' exact matches, so "FN" and "FNO" need separate entries in every table.
    ''' </summary>
    Private Sub txtFNO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNO.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFNP the key is "FNP", a third code in the same family as "FN" and "FNO".
    ''' </summary>
    Private Sub txtFNP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNP.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFP the key is the two-character "FP".
    ''' </summary>
    Private Sub txtFP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFP.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtFPO the key is "FPO", distinct from "FP" in each table.
    ''' </summary>
    Private Sub txtFPO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFPO.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtIDR the key is "IDR".
    ''' </summary>
    Private Sub txtIDR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDR.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtIFA the key is "IFA".
    ''' </summary>
    Private Sub txtIFA_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIFA.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtIFD the key is "IFD".
    ''' </summary>
    Private Sub txtIFD_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIFD.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtIFFR the key is "IFFR", which is four characters.
    ''' </summary>
    Private Sub txtIFFR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIFFR.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtIRI the key is "IRI".
    ''' </summary>
    Private Sub txtIRI_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIRI.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtIRR the key is "IRR". Its body is the same as every handler above, so any change to
    ''' the tooltip wording has to be made in each one.
    ''' </summary>
    Private Sub txtIRR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIRR.MouseEnter
        Dim data As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(data) & ": Min " & htMin(data) & " Max " & htMax(data) & ". Double-click for Parameter Detail.")
    End Sub
End Class
End Namespace
