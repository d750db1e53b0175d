Namespace Almanac.dsAlmanacDbTableAdapters
    
    Partial Public Class tblWPM1MOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FNAME As String, ByVal STATE As String, ByVal STATION As String, ByVal LAT As Global.System.Nullable(Of Decimal), ByVal LON As Global.System.Nullable(Of Decimal), ByVal ELEV As Global.System.Nullable(Of Decimal), ByVal OBMX_01 As Global.System.Nullable(Of Decimal), ByVal OBMX_02 As Global.System.Nullable(Of Decimal), ByVal OBMX_03 As Global.System.Nullable(Of Decimal), ByVal OBMX_04 As Global.System.Nullable(Of Decimal), ByVal OBMX_05 As Global.System.Nullable(Of Decimal), ByVal OBMX_06 As Global.System.Nullable(Of Decimal), ByVal OBMX_07 As Global.System.Nullable(Of Decimal), ByVal OBMX_08 As Global.System.Nullable(Of Decimal), ByVal OBMX_09 As Global.System.Nullable(Of Decimal), ByVal OBMX_10 As Global.System.Nullable(Of Decimal), ByVal OBMX_11 As Global.System.Nullable(Of Decimal), ByVal OBMX_12 As Global.System.Nullable(Of Decimal), ByVal OBMN_01 As Global.System.Nullable(Of Decimal), ByVal OBMN_02 As Global.System.Nullable(Of Decimal), ByVal OBMN_03 As Global.System.Nullable(Of Decimal), ByVal OBMN_04 As Global.System.Nullable(Of Decimal), ByVal OBMN_05 As Global.System.Nullable(Of Decimal), ByVal OBMN_06 As Global.System.Nullable(Of Decimal), ByVal OBMN_07 As Global.System.Nullable(Of Decimal), ByVal OBMN_08 As Global.System.Nullable(Of Decimal), ByVal OBMN_09 As Global.System.Nullable(Of Decimal), ByVal OBMN_10 As Global.System.Nullable(Of Decimal), ByVal OBMN_11 As Global.System.Nullable(Of Decimal), ByVal OBMN_12 As Global.System.Nullable(Of Decimal), ByVal SDTMX_01 As Global.System.Nullable(Of Decimal), ByVal SDTMX_02 As Global.System.Nullable(Of Decimal), ByVal SDTMX_03 As Global.System.Nullable(Of Decimal), ByVal SDTMX_04 As Global.System.Nullable(Of Decimal), ByVal SDTMX_05 As Global.System.Nullable(Of Decimal), ByVal SDTMX_06 As Global.System.Nullable(Of Decimal), ByVal SDTMX_07 As Global.System.Nullable(Of Decimal), ByVal SDTMX_08 As Global.System.Nullable(Of Decimal), ByVal SDTMX_09 As Global.System.Nullable(Of Decimal), ByVal SDTMX_10 As Global.System.Nullable(Of Decimal), ByVal SDTMX_11 As Global.System.Nullable(Of Decimal), ByVal SDTMX_12 As Global.System.Nullable(Of Decimal), ByVal SDTMN_01 As Global.System.Nullable(Of Decimal), ByVal SDTMN_02 As Global.System.Nullable(Of Decimal), ByVal SDTMN_03 As Global.System.Nullable(Of Decimal), ByVal SDTMN_04 As Global.System.Nullable(Of Decimal), ByVal SDTMN_05 As Global.System.Nullable(Of Decimal), ByVal SDTMN_06 As Global.System.Nullable(Of Decimal), ByVal SDTMN_07 As Global.System.Nullable(Of Decimal), ByVal SDTMN_08 As Global.System.Nullable(Of Decimal), ByVal SDTMN_09 As Global.System.Nullable(Of Decimal), ByVal SDTMN_10 As Global.System.Nullable(Of Decimal), ByVal SDTMN_11 As Global.System.Nullable(Of Decimal), ByVal SDTMN_12 As Global.System.Nullable(Of Decimal), ByVal RMO_01 As Global.System.Nullable(Of Decimal), ByVal RMO_02 As Global.System.Nullable(Of Decimal), ByVal RMO_03 As Global.System.Nullable(Of Decimal), ByVal RMO_04 As Global.System.Nullable(Of Decimal), ByVal RMO_05 As Global.System.Nullable(Of Decimal), ByVal RMO_06 As Global.System.Nullable(Of Decimal), ByVal RMO_07 As Global.System.Nullable(Of Decimal), ByVal RMO_08 As Global.System.Nullable(Of Decimal), ByVal RMO_09 As Global.System.Nullable(Of Decimal), ByVal RMO_10 As Global.System.Nullable(Of Decimal), ByVal RMO_11 As Global.System.Nullable(Of Decimal), ByVal RMO_12 As Global.System.Nullable(Of Decimal), ByVal RST2_01 As Global.System.Nullable(Of Decimal), ByVal RST2_02 As Global.System.Nullable(Of Decimal), ByVal RST2_03 As Global.System.Nullable(Of Decimal), ByVal RST2_04 As Global.System.Nullable(Of Decimal), ByVal RST2_05 As Global.System.Nullable(Of Decimal), ByVal RST2_06 As Global.System.Nullable(Of Decimal), ByVal RST2_07 As Global.System.Nullable(Of Decimal), ByVal RST2_08 As Global.System.Nullable(Of Decimal), ByVal RST2_09 As Global.System.Nullable(Of Decimal), ByVal RST2_10 As Global.System.Nullable(Of Decimal), ByVal RST2_11 As Global.System.Nullable(Of Decimal), ByVal RST2_12 As Global.System.Nullable(Of Decimal), ByVal RST3_01 As Global.System.Nullable(Of Decimal), ByVal RST3_02 As Global.System.Nullable(Of Decimal), ByVal RST3_03 As Global.System.Nullable(Of Decimal), ByVal RST3_04 As Global.System.Nullable(Of Decimal), ByVal RST3_05 As Global.System.Nullable(Of Decimal), ByVal RST3_06 As Global.System.Nullable(Of Decimal), ByVal RST3_07 As Global.System.Nullable(Of Decimal), ByVal RST3_08 As Global.System.Nullable(Of Decimal), ByVal RST3_09 As Global.System.Nullable(Of Decimal), ByVal RST3_10 As Global.System.Nullable(Of Decimal), ByVal RST3_11 As Global.System.Nullable(Of Decimal), ByVal RST3_12 As Global.System.Nullable(Of Decimal), ByVal PRW1_01 As Global.System.Nullable(Of Decimal), ByVal PRW1_02 As Global.System.Nullable(Of Decimal), ByVal PRW1_03 As Global.System.Nullable(Of Decimal), ByVal PRW1_04 As Global.System.Nullable(Of Decimal), ByVal PRW1_05 As Global.System.Nullable(Of Decimal), ByVal PRW1_06 As Global.System.Nullable(Of Decimal), ByVal PRW1_07 As Global.System.Nullable(Of Decimal), ByVal PRW1_08 As Global.System.Nullable(Of Decimal), ByVal PRW1_09 As Global.System.Nullable(Of Decimal), ByVal PRW1_10 As Global.System.Nullable(Of Decimal), ByVal PRW1_11 As Global.System.Nullable(Of Decimal), ByVal PRW1_12 As Global.System.Nullable(Of Decimal), ByVal PRW2_01 As Global.System.Nullable(Of Decimal), ByVal PRW2_02 As Global.System.Nullable(Of Decimal), ByVal PRW2_03 As Global.System.Nullable(Of Decimal), ByVal PRW2_04 As Global.System.Nullable(Of Decimal), ByVal PRW2_05 As Global.System.Nullable(Of Decimal), ByVal PRW2_06 As Global.System.Nullable(Of Decimal), ByVal PRW2_07 As Global.System.Nullable(Of Decimal), ByVal PRW2_08 As Global.System.Nullable(Of Decimal), ByVal PRW2_09 As Global.System.Nullable(Of Decimal), ByVal PRW2_10 As Global.System.Nullable(Of Decimal), ByVal PRW2_11 As Global.System.Nullable(Of Decimal), ByVal PRW2_12 As Global.System.Nullable(Of Decimal), ByVal DAYP_01 As Global.System.Nullable(Of Decimal), ByVal DAYP_02 As Global.System.Nullable(Of Decimal), ByVal DAYP_03 As Global.System.Nullable(Of Decimal), ByVal DAYP_04 As Global.System.Nullable(Of Decimal), ByVal DAYP_05 As Global.System.Nullable(Of Decimal), ByVal DAYP_06 As Global.System.Nullable(Of Decimal), ByVal DAYP_07 As Global.System.Nullable(Of Decimal), ByVal DAYP_08 As Global.System.Nullable(Of Decimal), ByVal DAYP_09 As Global.System.Nullable(Of Decimal), ByVal DAYP_10 As Global.System.Nullable(Of Decimal), ByVal DAYP_11 As Global.System.Nullable(Of Decimal), ByVal DAYP_12 As Global.System.Nullable(Of Decimal), ByVal Original_WPM_ID As Integer) As Integer
            Return Me.Update(Original_WPM_ID, FNAME, STATE, STATION, LAT, LON, ELEV, OBMX_01, OBMX_02, OBMX_03, OBMX_04, OBMX_05, OBMX_06, OBMX_07, OBMX_08, OBMX_09, OBMX_10, OBMX_11, OBMX_12, OBMN_01, OBMN_02, OBMN_03, OBMN_04, OBMN_05, OBMN_06, OBMN_07, OBMN_08, OBMN_09, OBMN_10, OBMN_11, OBMN_12, SDTMX_01, SDTMX_02, SDTMX_03, SDTMX_04, SDTMX_05, SDTMX_06, SDTMX_07, SDTMX_08, SDTMX_09, SDTMX_10, SDTMX_11, SDTMX_12, SDTMN_01, SDTMN_02, SDTMN_03, SDTMN_04, SDTMN_05, SDTMN_06, SDTMN_07, SDTMN_08, SDTMN_09, SDTMN_10, SDTMN_11, SDTMN_12, RMO_01, RMO_02, RMO_03, RMO_04, RMO_05, RMO_06, RMO_07, RMO_08, RMO_09, RMO_10, RMO_11, RMO_12, RST2_01, RST2_02, RST2_03, RST2_04, RST2_05, RST2_06, RST2_07, RST2_08, RST2_09, RST2_10, RST2_11, RST2_12, RST3_01, RST3_02, RST3_03, RST3_04, RST3_05, RST3_06, RST3_07, RST3_08, RST3_09, RST3_10, RST3_11, RST3_12, PRW1_01, PRW1_02, PRW1_03, PRW1_04, PRW1_05, PRW1_06, PRW1_07, PRW1_08, PRW1_09, PRW1_10, PRW1_11, PRW1_12, PRW2_01, PRW2_02, PRW2_03, PRW2_04, PRW2_05, PRW2_06, PRW2_07, PRW2_08, PRW2_09, PRW2_10, PRW2_11, PRW2_12, DAYP_01, DAYP_02, DAYP_03, DAYP_04, DAYP_05, DAYP_06, DAYP_07, DAYP_08, DAYP_09, DAYP_10, DAYP_11, DAYP_12, Original_WPM_ID)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateSecond(ByVal WPM_ID As Integer, ByVal WI_01 As Global.System.Nullable(Of Decimal), ByVal WI_02 As Global.System.Nullable(Of Decimal), ByVal WI_03 As Global.System.Nullable(Of Decimal), ByVal WI_04 As Global.System.Nullable(Of Decimal), ByVal WI_05 As Global.System.Nullable(Of Decimal), ByVal WI_06 As Global.System.Nullable(Of Decimal), ByVal WI_07 As Global.System.Nullable(Of Decimal), ByVal WI_08 As Global.System.Nullable(Of Decimal), ByVal WI_09 As Global.System.Nullable(Of Decimal), ByVal WI_10 As Global.System.Nullable(Of Decimal), ByVal WI_11 As Global.System.Nullable(Of Decimal), ByVal WI_12 As Global.System.Nullable(Of Decimal), ByVal OBSL_01 As Global.System.Nullable(Of Decimal), ByVal OBSL_02 As Global.System.Nullable(Of Decimal), ByVal OBSL_03 As Global.System.Nullable(Of Decimal), ByVal OBSL_04 As Global.System.Nullable(Of Decimal), ByVal OBSL_05 As Global.System.Nullable(Of Decimal), ByVal OBSL_06 As Global.System.Nullable(Of Decimal), ByVal OBSL_07 As Global.System.Nullable(Of Decimal), ByVal OBSL_08 As Global.System.Nullable(Of Decimal), ByVal OBSL_09 As Global.System.Nullable(Of Decimal), ByVal OBSL_10 As Global.System.Nullable(Of Decimal), ByVal OBSL_11 As Global.System.Nullable(Of Decimal), ByVal OBSL_12 As Global.System.Nullable(Of Decimal), ByVal RH_01 As Global.System.Nullable(Of Decimal), ByVal RH_02 As Global.System.Nullable(Of Decimal), ByVal RH_03 As Global.System.Nullable(Of Decimal), ByVal RH_04 As Global.System.Nullable(Of Decimal), ByVal RH_05 As Global.System.Nullable(Of Decimal), ByVal RH_06 As Global.System.Nullable(Of Decimal), ByVal RH_07 As Global.System.Nullable(Of Decimal), ByVal RH_08 As Global.System.Nullable(Of Decimal), ByVal RH_09 As Global.System.Nullable(Of Decimal), ByVal RH_10 As Global.System.Nullable(Of Decimal), ByVal RH_11 As Global.System.Nullable(Of Decimal), ByVal RH_12 As Global.System.Nullable(Of Decimal), ByVal TP5 As Global.System.Nullable(Of Decimal), ByVal TP6 As Global.System.Nullable(Of Decimal), ByVal Original_WPM_ID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(WPM_ID,Integer)
            If (WI_01.HasValue = true) Then
                command.Parameters(1).Value = CType(WI_01.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (WI_02.HasValue = true) Then
                command.Parameters(2).Value = CType(WI_02.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (WI_03.HasValue = true) Then
                command.Parameters(3).Value = CType(WI_03.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (WI_04.HasValue = true) Then
                command.Parameters(4).Value = CType(WI_04.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (WI_05.HasValue = true) Then
                command.Parameters(5).Value = CType(WI_05.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WI_06.HasValue = true) Then
                command.Parameters(6).Value = CType(WI_06.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (WI_07.HasValue = true) Then
                command.Parameters(7).Value = CType(WI_07.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (WI_08.HasValue = true) Then
                command.Parameters(8).Value = CType(WI_08.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (WI_09.HasValue = true) Then
                command.Parameters(9).Value = CType(WI_09.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (WI_10.HasValue = true) Then
                command.Parameters(10).Value = CType(WI_10.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (WI_11.HasValue = true) Then
                command.Parameters(11).Value = CType(WI_11.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (WI_12.HasValue = true) Then
                command.Parameters(12).Value = CType(WI_12.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (OBSL_01.HasValue = true) Then
                command.Parameters(13).Value = CType(OBSL_01.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OBSL_02.HasValue = true) Then
                command.Parameters(14).Value = CType(OBSL_02.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (OBSL_03.HasValue = true) Then
                command.Parameters(15).Value = CType(OBSL_03.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (OBSL_04.HasValue = true) Then
                command.Parameters(16).Value = CType(OBSL_04.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OBSL_05.HasValue = true) Then
                command.Parameters(17).Value = CType(OBSL_05.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (OBSL_06.HasValue = true) Then
                command.Parameters(18).Value = CType(OBSL_06.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (OBSL_07.HasValue = true) Then
                command.Parameters(19).Value = CType(OBSL_07.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (OBSL_08.HasValue = true) Then
                command.Parameters(20).Value = CType(OBSL_08.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (OBSL_09.HasValue = true) Then
                command.Parameters(21).Value = CType(OBSL_09.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (OBSL_10.HasValue = true) Then
                command.Parameters(22).Value = CType(OBSL_10.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (OBSL_11.HasValue = true) Then
                command.Parameters(23).Value = CType(OBSL_11.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OBSL_12.HasValue = true) Then
                command.Parameters(24).Value = CType(OBSL_12.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RH_01.HasValue = true) Then
                command.Parameters(25).Value = CType(RH_01.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (RH_02.HasValue = true) Then
                command.Parameters(26).Value = CType(RH_02.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (RH_03.HasValue = true) Then
                command.Parameters(27).Value = CType(RH_03.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (RH_04.HasValue = true) Then
                command.Parameters(28).Value = CType(RH_04.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (RH_05.HasValue = true) Then
                command.Parameters(29).Value = CType(RH_05.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RH_06.HasValue = true) Then
                command.Parameters(30).Value = CType(RH_06.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (RH_07.HasValue = true) Then
                command.Parameters(31).Value = CType(RH_07.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (RH_08.HasValue = true) Then
                command.Parameters(32).Value = CType(RH_08.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RH_09.HasValue = true) Then
                command.Parameters(33).Value = CType(RH_09.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (RH_10.HasValue = true) Then
                command.Parameters(34).Value = CType(RH_10.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RH_11.HasValue = true) Then
                command.Parameters(35).Value = CType(RH_11.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RH_12.HasValue = true) Then
                command.Parameters(36).Value = CType(RH_12.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TP5.HasValue = true) Then
                command.Parameters(37).Value = CType(TP5.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TP6.HasValue = true) Then
                command.Parameters(38).Value = CType(TP6.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            command.Parameters(39).Value = CType(Original_WPM_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
