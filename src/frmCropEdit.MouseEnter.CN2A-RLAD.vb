Option Strict Off
Option Explicit On
Imports System.Collections
Imports VB = Microsoft.VisualBasic
Namespace Almanac
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

#Region "Textbox Hover Logic"

    ''' <summary>
    ''' Every handler in this region has this same body. Only its Handles clause ties it to a box. A
    ''' new parameter box needs its own handler, or an added Handles entry, plus matching keys in
    ''' all three tables.
    ''' </summary>
    Private Sub txtCN2A_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2A.MouseEnter
        ' The key is the control name minus its three-character "txt" prefix, so "txtDLAP1" looks
        ' up "DLAP1". Every handled box must keep that prefix. A name of exactly three characters
        ' gives an empty key, and a shorter one makes Substring throw. Name is read late-bound
        ' from the Object sender, which Option Strict Off allows.
        Dim field As String = sender.Name.Substring(3)
        ' A key missing from a table returns Nothing, which the & operator treats as an empty
        ' string. The tooltip then still shows, with blanks, as "Description: Min  Max .
        ' Double-click for Parameter Detail." If a table itself has never been created, this line
        ' throws instead, so all three must exist before the pointer can reach a box.
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "CN2B". The key comes from the box's runtime Name property, not from the field in
    ''' the Handles clause. Renaming the box in the designer therefore changes the lookup, and the
    ''' entries in all three tables must be renamed to match.
    ''' </summary>
    Private Sub txtCN2B_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2B.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ' SetToolTip replaces any text this box already had. Each entry rebuilds the string from
        ' the current table values, so a table change made while the form is open shows on the
        ' next hover.
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "CN2C". The letter suffix is part of the key, so CN2A to CN2D are four separate
    ''' entries in each table, not one shared entry.
    ''' </summary>
    Private Sub txtCN2C_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2C.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "CN2D", the last of the four lettered keys that share the CN2 stem.
    ''' </summary>
    Private Sub txtCN2D_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2D.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ' The parts appear in a fixed order: description, then minimum, then maximum. If the
        ' tables held "X", 0 and 10 for this key, the tip would read "X: Min 0 Max 10.
        ' Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "CVM". Substring(3) keeps everything from the fourth character on, so a
    ''' three-letter key works the same way as a longer one.
    ''' </summary>
    Private Sub txtCVM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCVM.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "DLAI", a different key from "DLAP1" and "DLAP2" even though the names share a
    ''' stem.
    ''' </summary>
    Private Sub txtDLAI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAI.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "DLAP1". The trailing digit stays in the key, so "DLAP1" and "DLAP2" each need
    ''' their own entries.
    ''' </summary>
    Private Sub txtDLAP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAP1.MouseEnter
        ' Only txtDLAP1 is in this Handles clause, so sender is always that box. If another box
        ' were added to the clause, this same body would look up that box's own key.
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "DLAP2", the second numbered variant beside "DLAP1".
    ''' </summary>
    Private Sub txtDLAP2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAP2.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "DMLA".
    ''' </summary>
    Private Sub txtDMLA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDMLA.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "DMPHT", a five-character key.
    ''' </summary>
    Private Sub txtDMPHT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDMPHT.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "DORMNT", six characters after the prefix. Key length is not limited, because
    ''' Substring(3) has no length argument.
    ''' </summary>
    Private Sub txtDORMNT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDORMNT.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "EXTINC", also six characters long.
    ''' </summary>
    Private Sub txtEXTINC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXTINC.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "FRST1". Like the DLAP and PPL pairs, the digit makes this a separate key from
    ''' "FRST2".
    ''' </summary>
    Private Sub txtFRST1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFRST1.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "FRST2".
    ''' </summary>
    Private Sub txtFRST2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFRST2.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "GSI".
    ''' </summary>
    Private Sub txtGSI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGSI.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "HI", the shortest key in this region.
    ''' </summary>
    Private Sub txtHI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHI.MouseEnter
        ' "txtHI" has five characters, so Substring(3) returns the last two, "HI". Any name longer
        ' than the prefix still gives a non-empty key.
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "HMX".
    ''' </summary>
    Private Sub txtHMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHMX.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "PPL1". The paired "PPL2" below needs its own description, minimum and maximum.
    ''' </summary>
    Private Sub txtPPL1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPPL1.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "PPL2".
    ''' </summary>
    Private Sub txtPPL2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPPL2.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "PRY".
    ''' </summary>
    Private Sub txtPRY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPRY.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "PST".
    ''' </summary>
    Private Sub txtPST_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPST.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "RBMD".
    ''' </summary>
    Private Sub txtRBMD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBMD.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "RDMX".
    ''' </summary>
    Private Sub txtRDMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRDMX.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Looks up "RLAD", the last handler in the region. A box added after it needs the same three
    ''' table keys and either a copy of this handler or an entry in an existing Handles clause.
    ''' </summary>
    Private Sub txtRLAD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRLAD.MouseEnter
        Dim field As String = sender.Name.Substring(3)
        ' The tooltip is set on entry, not when the form loads. A box whose table keys are filled
        ' in late still gets current text the next time the pointer enters it.
        ToolTip1.SetToolTip(sender, htDescription(field) & ": Min " & htMin(field) & " Max " & htMax(field) & _
                            ". Double-click for Parameter Detail.")
    End Sub

#End Region


End Class
End Namespace
