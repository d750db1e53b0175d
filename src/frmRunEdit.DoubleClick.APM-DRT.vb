Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

#Region "Main Control Panel Variables"
    ''' <summary>
    ''' Each handler below has this same body and differs only in its Handles clause. A new
    ''' parameter box needs its own handler, or its control added to a Handles list, plus entries in
    ''' both tables.
    ''' </summary>
    Private Sub txtAPM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAPM.DoubleClick
        ' sender is typed as Object, so Name is looked up at run time. Substring(3) strips the
        ' three-character "txt" prefix, so txtAPM gives the key "APM".
        Dim textname As String = sender.Name.Substring(3)
        ' Both branches of the If below assign txtDef.Text again, so the text the user finally
        ' sees is decided by the htUnits test.
        Me.txtDef.Text = textname & ":" & htDef(textname)

        ' Only the exact string "NA" hides the units. Any other value goes in brackets after the
        ' code, giving "APM (units):definition" instead of "APM:definition".
        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' The key comes from sender.Name at run time, not from this handler's name, so renaming the
    ''' control changes the looked-up key to the new name minus its first three characters, even if
    ''' the handler keeps its old name.
    ''' </summary>
    Private Sub txtARMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARMN.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            ' If htUnits("ARMN") held "m" and htDef("ARMN") held "def", the box would read "ARMN
            ' (m):def", with no space after the colon.
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' txtARMX gives "ARMX", a different key from "ARMN" even though both share their first three
    ''' letters, so each needs its own entry in htDef and htUnits.
    ''' </summary>
    Private Sub txtARMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARMX.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' Substring(3) keeps everything after the prefix whatever its length, so this short name gives
    ''' the two-character key "BD".
    ''' </summary>
    Private Sub txtBD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBD.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' Substring returns the whole rest of the name, so txtBDD gives "BDD" and never "BD". The two
    ''' boxes look up separate entries.
    ''' </summary>
    Private Sub txtBDD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBDD.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' All these handlers write to the same txtDef box, so each double-click replaces whatever text
    ''' was there, and only the most recently clicked parameter stays visible.
    ''' </summary>
    Private Sub txtBFT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBFT.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' Because Name is late-bound, sender must expose a Name property when this runs, or the call
    ''' fails at run time rather than at compile time.
    ''' </summary>
    Private Sub txtBIR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBIR.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' A Handles clause can list several controls. Since the key is read from sender, one body
    ''' attached to many boxes would still give each box its own key.
    ''' </summary>
    Private Sub txtBTA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBTA.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' When htUnits("CAC") holds exactly "NA", the Else branch runs and the box reads "CAC:"
    ''' followed directly by the definition, with no brackets.
    ''' </summary>
    Private Sub txtCAC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAC.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' The key keeps the control name's casing, so the string passed to both tables is upper-case
    ''' "CBN".
    ''' </summary>
    Private Sub txtCBN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCBN.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' Only txtDef changes here. The double-clicked box's own text is left as it was.
    ''' </summary>
    Private Sub txtCEC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCEC.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' Substring(3) would fail only on a name shorter than three characters. "txtCF" has five, so
    ''' the key is "CF".
    ''' </summary>
    Private Sub txtCF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCF.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' txtCHL, txtCHN and txtCHS share "CH" after the prefix but give three distinct keys: "CHL",
    ''' "CHN" and "CHS".
    ''' </summary>
    Private Sub txtCHL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHL.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    Private Sub txtCHN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHN.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        ' htUnits is read once for the test and again inside the concatenation. Both reads use the
        ' same key within one call, so the shown units match the value tested.
        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    Private Sub txtCHS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHS.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        ' Example: units "NA" for "CHS" give "CHS:definition", while any other units value, say
        ' "x", gives "CHS (x):definition".
        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' Digits in the name stay in the key, so txtCN2 gives "CN2", and htDef and htUnits must hold
    ''' "CN2" with the digit included.
    ''' </summary>
    Private Sub txtCN2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN2.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        ' The same "NA" test applies to digit-bearing keys, so htUnits("CN2") decides between "CN2
        ' (units):..." and "CN2:...".
        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' The order of these handlers has no effect on behaviour. Each one fires only for the control
    ''' named in its Handles clause.
    ''' </summary>
    Private Sub txtGZLM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZLM.DoubleClick
        ' txtGZLM yields the four-character key "GZLM". Key length varies from box to box and the
        ' handler does not depend on it.
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause ties this handler to txtDA's DoubleClick event only, and the key read
    ''' from sender is "DA".
    ''' </summary>
    Private Sub txtDA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDA.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

    ''' <summary>
    ''' The key here is "DRT". A box named differently in this form gets no definition on
    ''' double-click unless it is listed in some Handles clause.
    ''' </summary>
    Private Sub txtDRT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDRT.DoubleClick
        Dim textname As String = sender.Name.Substring(3)
        Me.txtDef.Text = textname & ":" & htDef(textname)

        If htUnits(textname) <> "NA" Then
            Me.txtDef.Text = textname & " (" & htUnits(textname) & "):" & htDef(textname)
        Else
            ' In this branch the output is the same form as the first assignment: key, colon,
            ' definition.
            Me.txtDef.Text = textname & ":" & htDef(textname)
        End If
    End Sub

#End Region

End Class
End Namespace
