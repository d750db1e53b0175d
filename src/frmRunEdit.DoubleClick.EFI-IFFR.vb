Option Strict Off
Option Explicit On
Namespace Almanac
Partial Public Class frmRunEdit
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every double-click handler below follows this same pattern and differs only in the control
    ''' it handles. A new field needs a control named "txt" plus its code, with entries in both
    ''' tables.
    ''' </summary>
    Private Sub txtEFI_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtEFI.DoubleClick
        ' id is the one key used for both htDef and htUnits. String keys in a Hashtable match
        ' whole and case-sensitively, so both tables must spell each code exactly as the control
        ' name does.
        Dim id As String
        ' This drops the first three characters of the control name, so "txtEFI" gives "EFI".
        ' Reading Name from an Object sender relies on late binding, which Option Strict Off
        ' allows. Renaming the control changes the key that is looked up.
        id = sender.Name.Substring(3)
        ' htDef.Item returns an Object, and the & operator turns it into text at run time, which
        ' Option Strict Off permits without an explicit conversion.
        txtDef.Text = id & ":" & htDef.Item(id)
        ' Hashtable.Item returns Nothing for a missing key rather than throwing. A code absent
        ' from a table therefore still shows the code, without its definition.
        If Not htUnits.Item(id) = "NA" Then
            ' With a unit, for example "m", the text reads "EFI (m):" followed by the definition,
            ' with no space after the colon.
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            ' Without a unit, the text is just the code, a colon and the definition.
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' Handles ties this method to txtELEV alone, so sender is that box. "txtELEV" has seven
    ''' characters, and Substring(3) starts at index 3, giving "ELEV".
    ''' </summary>
    Private Sub txtELEV_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtELEV.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        ' When htUnits has no entry for the code, Item returns Nothing. A string comparison treats
        ' Nothing as an empty string, so it differs from "NA" and the unit branch runs, producing
        ' "ELEV ():" followed by the definition.
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' "txtEQ" has five characters, so Substring(3) gives the two-letter key "EQ". Short codes go
    ''' through the same lookups as long ones.
    ''' </summary>
    Private Sub txtEQ_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtEQ.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        ' Only the exact value "NA" means "no unit". Any other stored value, including an empty
        ' string, is shown inside parentheses, as in "EQ ():".
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' Each double-click replaces the whole text of txtDef, so it describes only the most recently
    ''' double-clicked field. Earlier definitions are not kept.
    ''' </summary>
    Private Sub txtET_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtET.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' eventArgs is never read. The text shown depends only on the sender's name and the contents
    ''' of the two tables.
    ''' </summary>
    Private Sub txtEXPK_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtEXPK.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        ' The Hashtable value is an Object and "NA" is a String, so this comparison is resolved at
        ' run time. Under Option Strict On, it and the concatenations below would need explicit
        ' conversions.
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' The key comes from the control's Name, not from its Text. Whatever the user has typed in the
    ''' box does not change which definition appears.
    ''' </summary>
    Private Sub txtFC_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFC.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' Both tables are read at the moment of the double-click. An entry changed after the form
    ''' opens appears on the next double-click of that field.
    ''' </summary>
    Private Sub txtFDSF_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFDSF.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' htDef and htUnits must exist before any double-click arrives. If either is Nothing, calling
    ''' Item on it raises a NullReferenceException.
    ''' </summary>
    Private Sub txtFFC_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFFC.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    Private Sub txtFL_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFL.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' htUnits is looked up twice, once for the test and once for the text. Both reads return the
    ''' same value, because nothing between them changes the table.
    ''' </summary>
    Private Sub txtFMX_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFMX.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    Private Sub txtFNP_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFNP.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' The definition is appended after the colon exactly as stored. Any colons or parentheses
    ''' inside it are shown unchanged.
    ''' </summary>
    Private Sub txtFW_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtFW.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' A Handles clause requires txtHSG to be declared WithEvents elsewhere in this partial class.
    ''' Removing or renaming that declaration stops the handler from compiling.
    ''' </summary>
    Private Sub txtHSG_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtHSG.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    Private Sub txtIBM_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtIBM.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    Private Sub txtIDM_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtIDM.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' Name is found by late binding on the Object sender, so the member is looked up at run time
    ''' rather than checked when compiling. Only the TextBox named in Handles reaches this code, and
    ''' it has a Name.
    ''' </summary>
    Private Sub txtIDR_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtIDR.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' Codes sharing the letters "IF", such as IFA, IFD and IFFR, are separate keys. A Hashtable
    ''' matches the whole key, never a prefix.
    ''' </summary>
    Private Sub txtIFA_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtIFA.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    Private Sub txtIFD_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtIFD.DoubleClick
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
    ''' <summary>
    ''' Only the prefix length is fixed, so "txtIFFR" keeps all four letters of "IFFR". Codes of any
    ''' length work as long as the "txt" prefix stays.
    ''' </summary>
    Private Sub txtIFFR_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles txtIFFR.DoubleClick
        ' "txtIFFR" has seven characters, so Substring(3) keeps the four-letter key "IFFR".
        Dim id As String
        id = sender.Name.Substring(3)
        txtDef.Text = id & ":" & htDef.Item(id)
        If Not htUnits.Item(id) = "NA" Then
            ' The unit goes through & just like the definition, so a stored unit such as "m"
            ' appears as "IFFR (m):" directly before the definition text.
            txtDef.Text = id & " (" & htUnits.Item(id) & "):" & htDef.Item(id)
        Else
            txtDef.Text = id & ":" & htDef.Item(id)
        End If
    End Sub
End Class
End Namespace
