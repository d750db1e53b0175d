' Shows a description of a run parameter when the user double-clicks one of the parameter text
' boxes on this form. Every handler takes the sender's control name and drops its first three
' characters to get a key. It then looks that key up in htDef for a definition and in htUnits for
' units. The result is written to txtDef as "key (units):definition", or as "key:definition" when
' the units entry is "NA". The handlers share only these two lookups and the txtDef box, so they
' can fire in any order.
Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The key comes from the sender's name rather than from a literal, so renaming txtIGN changes
    ''' which entries are looked up. Sender is typed Object, so reading Name is late-bound and needs
    ''' Option Strict Off.
    ''' </summary>
    Private Sub txtIGN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGN.DoubleClick

        ' For "txtIGN", Substring(3) removes "txt" and gives "IGN". A name of exactly three
        ' characters would give an empty key, and a shorter one would throw
        ' ArgumentOutOfRangeException.
        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        ' "NA" is the marker for a parameter without units; any other units value is shown in
        ' parentheses between the key and the colon.
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' Same lookup as txtIGN. "txtIGSD" gives the four-letter key "IGSD", because the key length
    ''' follows the control name and not a fixed width.
    ''' </summary>
    Private Sub txtIGSD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGSD.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        ' With units "U", the text becomes "IGSD (U):" followed by the definition.
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtIPD" gives "IPD". Both lookups must hold an entry under exactly this key, including case
    ''' if the tables compare keys that way.
    ''' </summary>
    Private Sub txtIPD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPD.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        ' If htUnits holds "NA" for "IPD", the else branch gives "IPD:" directly followed by the
        ' definition.
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtIRI" gives the key "IRI".
    ''' </summary>
    Private Sub txtIRI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRI.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtIRR" gives "IRR". It is distinct from "NIRR", because only the first three characters
    ''' are removed and nothing else is trimmed.
    ''' </summary>
    Private Sub txtIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRR.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtIYR" gives "IYR".
    ''' </summary>
    Private Sub txtIYR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIYR.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtLM" gives the two-letter key "LM".
    ''' </summary>
    Private Sub txtLM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLM.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtNBYR" gives "NBYR".
    ''' </summary>
    Private Sub txtNBYR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNBYR.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtNGN" gives "NGN", a separate key from "IGN", so each needs its own entries.
    ''' </summary>
    Private Sub txtNGN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNGN.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtNIPD" gives "NIPD".
    ''' </summary>
    Private Sub txtNIPD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNIPD.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtNIRR" gives "NIRR".
    ''' </summary>
    Private Sub txtNIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNIRR.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtNRO" gives "NRO".
    ''' </summary>
    Private Sub txtNRO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNRO.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtPEC" gives "PEC".
    ''' </summary>
    Private Sub txtPEC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPEC.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtPH" gives "PH".
    ''' </summary>
    Private Sub txtPH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPH.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtPSP" gives "PSP".
    ''' </summary>
    Private Sub txtPSP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSP.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtRCN" gives "RCN".
    ''' </summary>
    Private Sub txtRCN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCN.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtRFTT" gives "RFTT".
    ''' </summary>
    Private Sub txtRFTT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTT.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtROK" gives "ROK".
    ''' </summary>
    Private Sub txtROK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtROK.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

    ''' <summary>
    ''' "txtRSD" gives "RSD". As with every handler here, the output depends only on the two
    ''' lookups, so editing the value in the box does not change the description shown.
    ''' </summary>
    Private Sub txtRSD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSD.DoubleClick

        Dim varName As String = sender.Name.Substring(3)

        txtDef.Text = varName & ":" & htDef(varName)
        ' Both branches build the text from the same definition lookup; only the units part
        ' differs, so a wrong or missing units entry changes just the parenthesised part.
        If htUnits(varName) <> "NA" Then
            txtDef.Text = varName & " (" & htUnits(varName) & "):" & htDef(varName)
        Else
            txtDef.Text = varName & ":" & htDef(varName)
        End If

    End Sub

End Class
End Namespace
