Option Strict Off
Option Explicit On

Namespace Almanac.dsAlmanacDbTableAdapters
    
    Partial Public Class tblCROPTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CNUM As Global.System.Nullable(Of Integer), ByVal CPNM As String, ByVal WA As Global.System.Nullable(Of Double), ByVal HI As Global.System.Nullable(Of Double), ByVal TB As Global.System.Nullable(Of Double), ByVal TG As Global.System.Nullable(Of Double), ByVal DMLA As Global.System.Nullable(Of Double), ByVal DLAI As Global.System.Nullable(Of Double), ByVal DLAP1 As Global.System.Nullable(Of Double), ByVal DLAP2 As Global.System.Nullable(Of Double), ByVal RLAD As Global.System.Nullable(Of Double), ByVal RBMD As Global.System.Nullable(Of Double), ByVal ALT As Global.System.Nullable(Of Double), ByVal PPL1 As Global.System.Nullable(Of Double), ByVal CAF As Global.System.Nullable(Of Double), ByVal SDW As Global.System.Nullable(Of Double), ByVal HMX As Global.System.Nullable(Of Double), ByVal RDMX As Global.System.Nullable(Of Double), ByVal PPL2 As Global.System.Nullable(Of Double), ByVal CVM As Global.System.Nullable(Of Double), ByVal CNY As Global.System.Nullable(Of Double), ByVal CPY As Global.System.Nullable(Of Double), ByVal WSYF As Global.System.Nullable(Of Double), ByVal PST As Global.System.Nullable(Of Double), ByVal COSD As Global.System.Nullable(Of Double), ByVal PRY As Global.System.Nullable(Of Double), ByVal WCY As Global.System.Nullable(Of Double), ByVal BN1 As Global.System.Nullable(Of Double), ByVal BN2 As Global.System.Nullable(Of Double), ByVal BN3 As Global.System.Nullable(Of Double), ByVal BP1 As Global.System.Nullable(Of Double), ByVal BP2 As Global.System.Nullable(Of Double), ByVal BP3 As Global.System.Nullable(Of Double), ByVal BW1 As Global.System.Nullable(Of Double), ByVal BW2 As Global.System.Nullable(Of Double), ByVal BW3 As Global.System.Nullable(Of Double), ByVal IDC As Global.System.Nullable(Of Double), ByVal FRST1 As Global.System.Nullable(Of Double), ByVal FRST2 As Global.System.Nullable(Of Double), ByVal CLAIYR As Global.System.Nullable(Of Double), ByVal VPTH As Global.System.Nullable(Of Double), ByVal VPD2 As Global.System.Nullable(Of Double), ByVal SM42 As Global.System.Nullable(Of Double), ByVal GSI As Global.System.Nullable(Of Double), ByVal WAC2 As Global.System.Nullable(Of Double), ByVal EXTINC As Global.System.Nullable(Of Double), ByVal DORMNT As Global.System.Nullable(Of Double), ByVal DMPHT As Global.System.Nullable(Of Double), ByVal CHTYR As Global.System.Nullable(Of Double), ByVal RTPRT1 As Global.System.Nullable(Of Double), ByVal RTPRT2 As Global.System.Nullable(Of Double), ByVal CN2A As Global.System.Nullable(Of Double), ByVal CN2B As Global.System.Nullable(Of Double), ByVal CN2C As Global.System.Nullable(Of Double), ByVal CN2D As Global.System.Nullable(Of Double), ByVal CROPNAME As String, ByVal OPS_NAME As String) As Integer
            If (CNUM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CNUM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CPNM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CPNM,String)
            End If
            If (WA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(WA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (HI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(HI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TG.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DMLA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DMLA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DLAI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DLAI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DLAP1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DLAP1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DLAP2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DLAP2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RLAD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RLAD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RBMD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RBMD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ALT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ALT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PPL1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PPL1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CAF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CAF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SDW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SDW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(HMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RDMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RDMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (PPL2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PPL2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CVM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CVM.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CNY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CNY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CPY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CPY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (WSYF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(WSYF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PST.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (COSD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(COSD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PRY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PRY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (WCY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WCY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BN1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(BN1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BN2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BN2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BN3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BN3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BP1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BP1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BP2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BP2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BP3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BP3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BW1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BW1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BW2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BW2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BW3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BW3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (IDC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(IDC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FRST1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FRST1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FRST2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FRST2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (CLAIYR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CLAIYR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (VPTH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(VPTH.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (VPD2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(VPD2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SM42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SM42.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (GSI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(GSI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (WAC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(WAC2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EXTINC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EXTINC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DORMNT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DORMNT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DMPHT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DMPHT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (CHTYR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(CHTYR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RTPRT1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(RTPRT1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RTPRT2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RTPRT2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (CN2A.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CN2A.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (CN2B.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(CN2B.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CN2C.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CN2C.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (CN2D.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CN2D.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (CROPNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(CROPNAME,String)
            End If
            If (OPS_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(OPS_NAME,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
