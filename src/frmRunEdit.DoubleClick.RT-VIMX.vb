Imports System.Drawing
Imports VB = Microsoft.VisualBasic

Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' All the handlers below do the same work for their own control. They format the help text as
    ''' "name (unit):definition", or "name:definition" when the unit is "NA".
    ''' </summary>
    Private Sub txtRT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRT.DoubleClick
        Dim nam As String
        ' Strips the three-letter "txt" prefix to get the hashtable key, so a control's name must
        ' be "txt" plus its parameter name. Renaming a control breaks its lookup. Because sender
        ' is typed Object, Name is bound at run time, which needs Option Strict Off.
        nam = sender.Name.Substring(3)
        ' A Hashtable gives Nothing for a key it lacks, and & joins Nothing as an empty string, so
        ' a parameter with no definition still shows its name and colon.
        txtDef.Text = nam & ":" & htDef(nam)
        ' The test is a plain string comparison against "NA", so it is case-sensitive.
        If htUnits(nam) <> "NA" Then
            ' Example: for "TP24" with unit "d", the box shows "TP24 (d):" followed by its
            ' definition.
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            ' Same text as the unconditional assignment above, kept so both branches set the box
            ' explicitly.
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as txtRT's handler. Only the Handles clause differs, so this body works unchanged
    ''' for any control whose name follows the "txt" rule.
    ''' </summary>
    Private Sub txtRTN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRTN.DoubleClick
        Dim nam As String
        ' "txtRTN" yields the key "RTN". The stripped text must exactly match a key in both htDef
        ' and htUnits.
        nam = sender.Name.Substring(3)
        ' This first assignment never lasts: both branches below overwrite txtDef.Text, so the
        ' final text always comes from the If.
        txtDef.Text = nam & ":" & htDef(nam)
        ' If htUnits has no entry for the key, the late-bound comparison treats the missing value
        ' as an empty string. That differs from "NA", so the unit branch runs and shows empty
        ' parentheses, as in "RTN ():".
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtS.DoubleClick
        Dim nam As String
        ' "txtS" leaves the one-letter key "S", because Substring(3) keeps everything after the
        ' third character however little remains.
        nam = sender.Name.Substring(3)
        ' txtDef.Text is replaced, not appended to, so the box shows only the text for the most
        ' recently double-clicked control.
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    ''' <summary>
    ''' Double-clicking changes only txtDef. The clicked box is read for nothing but its Name, so
    ''' its own contents never affect the text shown.
    ''' </summary>
    Private Sub txtSALB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSALB.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        ' Example: if htUnits("SALB") holds "NA", this test fails and the Else branch leaves
        ' "SALB:" followed by the definition, with no parentheses.
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSAN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAN.DoubleClick
        Dim nam As String
        ' Substring(3) throws ArgumentOutOfRangeException for a name shorter than three
        ' characters. Every control wired to these handlers has a longer name.
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSC.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    ''' <summary>
    ''' htDef and htUnits are only read here. They must already hold entries for "SIL" and the other
    ''' keys before a double-click, or the box shows a name with no definition.
    ''' </summary>
    Private Sub txtSIL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIL.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSL.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSMB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSMB.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    ''' <summary>
    ''' "txtSN" and "txtSNO" give the separate keys "SN" and "SNO". Lookups match whole keys, so
    ''' neither handler picks up the other's entries.
    ''' </summary>
    Private Sub txtSN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSNO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSNO.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSTD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTD.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            ' The unit is inserted exactly as stored, with no trimming, so any spaces in it appear
            ' inside the parentheses.
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtSWV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSWV.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    ''' <summary>
    ''' This is the control from the worked example: "txtTP24" gives "TP24", and a unit of "d"
    ''' produces "TP24 (d):" before the definition.
    ''' </summary>
    Private Sub txtTP24_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP24.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    ''' <summary>
    ''' "txtTP5" and "txtTP6" strip to "TP5" and "TP6", and each needs its own entries in both
    ''' tables.
    ''' </summary>
    Private Sub txtTP5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP5.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtTP6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTP6.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub
    Private Sub txtTSLA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSLA.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub

    ''' <summary>
    ''' "txtU" gives the one-letter key "U", the same as the "S" case above.
    ''' </summary>
    Private Sub txtU_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtU.DoubleClick
        Dim nam As String
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If
    End Sub

    ''' <summary>
    ''' Adding a parameter box takes four things: a control named "txt" plus the key, a handler like
    ''' this one, an htDef entry and an htUnits entry.
    ''' </summary>
    Private Sub txtVIMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIMX.DoubleClick
        Dim nam As String

        ' Same prefix rule: "txtVIMX" gives the key "VIMX".
        nam = sender.Name.Substring(3)
        txtDef.Text = nam & ":" & htDef(nam)
        ' A unit of exactly "NA" is the only value that suppresses the parentheses, so "VIMX" then
        ' shows as "VIMX:" and its definition.
        If htUnits(nam) <> "NA" Then
            txtDef.Text = nam & " (" & htUnits(nam) & "):" & htDef(nam)
        Else
            txtDef.Text = nam & ":" & htDef(nam)
        End If

    End Sub
End Class
End Namespace
