' Stand-in for the crop model that the program runs for each scenario (RunALMANAC starts it in the
' run folder). It reads the fixed-column input files UpdateFiles wrote there (laid out by the *_Def
' tables of the databases) and simulates each year day by day from them: a weather year generated
' from the monthly station statistics, a soil water balance over the soil layers, the management
' operations, and crop growth from heat units, intercepted radiation and water, temperature and
' nitrogen stress. It writes ALNC_Run.out (one line per harvest) and ALNC_Run.dat (one line per
' month). A missing or unreadable input stops it with a message on standard error and exit code 1.
Imports System.Globalization
Imports System.IO
Imports System.Text

Module Model

    ' A field of an input file: line of the file or record (1-based), first and last column.
    Private Structure Field
        Public Line As Integer
        Public ColMin As Integer
        Public ColMax As Integer
        Public Sub New(ByVal intLine As Integer, ByVal intColMin As Integer, ByVal intColMax As Integer)
            Line = intLine : ColMin = intColMin : ColMax = intColMax
        End Sub
    End Structure

    ' Input layout (the Line, ColMin, ColMax of the *_Def tables)
    ' runALNC.dat: tblALMANAC_RUN_Def
    Private ReadOnly fRUN_NAME As New Field(1, 1, 50)
    Private ReadOnly fTITLE2 As New Field(2, 1, 80)
    Private ReadOnly fNBYR As New Field(4, 1, 8)
    Private ReadOnly fIYR As New Field(4, 9, 16)
    Private ReadOnly fIGN As New Field(4, 57, 64)
    Private ReadOnly fYLT As New Field(5, 57, 64)
    Private ReadOnly fCO2 As New Field(7, 65, 72)
    ' wpm1moALNC.dat (tblWPM1MO_Def) and windmoALNC.dat (tblWINDMO_Def): twelve months from column 1 to 72
    Private ReadOnly fSTATION As New Field(1, 1, 40)
    Private ReadOnly fSTATE As New Field(1, 41, 42)
    Private Const intOBMX As Integer = 3, intOBMN As Integer = 4, intSDTMX As Integer = 5, intSDTMN As Integer = 6
    Private Const intRMO As Integer = 7, intRST2 As Integer = 8, intDAYP As Integer = 12, intOBSL As Integer = 14
    Private Const intWVL As Integer = 3
    ' soilALNC.dat: tblSOIL_COMP_Def (2 header lines), then one line per layer by tblSOIL_LAYER_Def
    Private Const intSoilHeader As Integer = 2
    Private ReadOnly fCOMPNAME As New Field(1, 1, 40)
    Private ReadOnly fHSG As New Field(1, 41, 43)
    Private ReadOnly fFFC As New Field(2, 33, 40)
    Private ReadOnly fZ As New Field(1, 9, 16)
    Private ReadOnly fU As New Field(1, 25, 32)
    Private ReadOnly fFC As New Field(1, 33, 40)
    Private ReadOnly fCBN As New Field(1, 81, 88)
    Private ReadOnly fROK As New Field(1, 105, 112)
    ' mgtALNC.dat: schedule (3 header lines of tblALMANAC_RUN_Def, JoinTable tblMGT_SCH), then one line per operation
    Private Const intMgtHeader As Integer = 3
    Private ReadOnly fNRO As New Field(2, 1, 8)
    Private ReadOnly fYEAR As New Field(1, 1, 4)
    Private ReadOnly fMON As New Field(1, 5, 8)
    Private ReadOnly fDAY As New Field(1, 9, 12)
    Private ReadOnly fCOD As New Field(1, 13, 20)
    Private ReadOnly fCRP As New Field(1, 21, 28)
    Private ReadOnly fPHU As New Field(1, 37, 44)
    Private ReadOnly fVIRR As New Field(1, 45, 52)
    Private ReadOnly fFN As New Field(1, 53, 60)
    ' cropALNC.dat: tblCROP_Def, six lines per crop
    Private Const intCropLines As Integer = 6
    Private ReadOnly fCNUM As New Field(1, 1, 8)
    Private ReadOnly fCPNM As New Field(1, 9, 16)
    Private ReadOnly fWA As New Field(1, 17, 24)
    Private ReadOnly fHI As New Field(1, 25, 32)
    Private ReadOnly fTB As New Field(1, 33, 40)
    Private ReadOnly fTG As New Field(1, 41, 48)
    Private ReadOnly fDMLA As New Field(1, 49, 56)
    Private ReadOnly fDLAI As New Field(1, 57, 64)
    Private ReadOnly fRDMX As New Field(2, 57, 64)
    Private ReadOnly fWSYF As New Field(3, 17, 24)
    Private ReadOnly fBN3 As New Field(3, 73, 80)
    Private ReadOnly fEXTINC As New Field(5, 41, 48)
    Private ReadOnly fRTPRT2 As New Field(6, 1, 8)
    ' tillALNC.dat: tblTILL_Def, one line per operation
    Private ReadOnly fTNUM As New Field(1, 1, 8)
    Private ReadOnly fIHC As New Field(1, 81, 88)

    ' Operation types (IHC, ltblTillType)
    Private Const IHC_KILL As Integer = 1, IHC_HARVEST As Integer = 2, IHC_HARVEST_KILL As Integer = 3
    Private Const IHC_PLANT_ROWS As Integer = 4, IHC_PLANT_DRILL As Integer = 5

    Private Class Crop
        Public CNUM As Integer, CPNM As String
        Public WA, HI, TB, TG, DMLA, DLAI, RDMX, WSYF, BN3, EXTINC, RTPRT2 As Double
    End Class

    Private Class Operation
        Public Year, Mon, Day, Cod, Crp, Ihc As Integer
        Public Phu, Virr, Fn As Double
    End Class

    Private Class Layer
        Public Z, U, FC, CBN, ROK As Double
    End Class

    Private ReadOnly inv As CultureInfo = CultureInfo.InvariantCulture
    Private lngSeed As Long = 1234567

    Function Main() As Integer
        Try
            Run()
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("ALNC model: " & ex.Message)
            Return 1
        End Try
    End Function

    Private Sub Run()
        Dim astrRun() As String = ReadInput("runALNC.dat")
        Dim astrWpm() As String = ReadInput("wpm1moALNC.dat")
        Dim astrWnd() As String = ReadInput("windmoALNC.dat")
        Dim astrSoil() As String = ReadInput("soilALNC.dat")
        Dim astrMgt() As String = ReadInput("mgtALNC.dat")
        Dim astrCrop() As String = ReadInput("cropALNC.dat")
        Dim astrTill() As String = ReadInput("tillALNC.dat")

        ' run
        Dim intYears As Integer = CInt(Num(astrRun, "runALNC.dat", fNBYR, 0))
        Dim intFirstYear As Integer = CInt(Num(astrRun, "runALNC.dat", fIYR, 0))
        Dim dblLat As Double = Num(astrRun, "runALNC.dat", fYLT, 0)
        Dim dblCO2 As Double = Num(astrRun, "runALNC.dat", fCO2, 0)
        For i As Integer = 1 To CInt(Num(astrRun, "runALNC.dat", fIGN, 0))
            NextUniform()
        Next
        If intYears < 1 Then Throw New Exception("runALNC.dat: NBYR must be at least 1.")

        ' monthly weather and wind
        Dim dblTmx() As Double = Months(astrWpm, "wpm1moALNC.dat", intOBMX)
        Dim dblTmn() As Double = Months(astrWpm, "wpm1moALNC.dat", intOBMN)
        Dim dblSdTmx() As Double = Months(astrWpm, "wpm1moALNC.dat", intSDTMX)
        Dim dblSdTmn() As Double = Months(astrWpm, "wpm1moALNC.dat", intSDTMN)
        Dim dblRmo() As Double = Months(astrWpm, "wpm1moALNC.dat", intRMO)
        Dim dblRst2() As Double = Months(astrWpm, "wpm1moALNC.dat", intRST2)
        Dim dblDayp() As Double = Months(astrWpm, "wpm1moALNC.dat", intDAYP)
        Dim dblSlr() As Double = Months(astrWpm, "wpm1moALNC.dat", intOBSL)
        Dim dblWind() As Double = Months(astrWnd, "windmoALNC.dat", intWVL)

        ' soil
        Dim lstLayers As New List(Of Layer)
        For r As Integer = intSoilHeader To astrSoil.Length - 1
            If astrSoil(r).Trim() = "" Then Continue For
            Dim ly As New Layer
            ly.Z = Num(astrSoil, "soilALNC.dat", fZ, r) : ly.U = Num(astrSoil, "soilALNC.dat", fU, r)
            ly.FC = Num(astrSoil, "soilALNC.dat", fFC, r) : ly.CBN = Num(astrSoil, "soilALNC.dat", fCBN, r)
            ly.ROK = Num(astrSoil, "soilALNC.dat", fROK, r)
            lstLayers.Add(ly)
        Next
        If lstLayers.Count = 0 Then Throw New Exception("soilALNC.dat holds no soil layers.")
        Dim dblProfileDepth As Double = 0, dblAwcProfile As Double = 0
        For Each ly As Layer In lstLayers
            dblProfileDepth += ly.Z
            dblAwcProfile += Math.Max(0, ly.FC - ly.U) * ly.Z * 1000 * (1 - ly.ROK / 100)
        Next
        If dblAwcProfile <= 0 Then Throw New Exception("soilALNC.dat: the soil holds no plant available water.")

        ' operations, crops
        Dim dicIhc As New Dictionary(Of Integer, Integer)
        For r As Integer = 0 To astrTill.Length - 1
            If astrTill(r).Trim() = "" Then Continue For
            dicIhc(CInt(Num(astrTill, "tillALNC.dat", fTNUM, r))) = CInt(Num(astrTill, "tillALNC.dat", fIHC, r))
        Next
        Dim dicCrops As New Dictionary(Of Integer, Crop)
        For r As Integer = 0 To astrCrop.Length - 1 Step intCropLines
            If astrCrop(r).Trim() = "" Then Continue For
            Dim c As New Crop
            c.CNUM = CInt(Num(astrCrop, "cropALNC.dat", fCNUM, r))
            c.CPNM = Text(astrCrop, fCPNM, r).Replace(" "c, "_"c)
            c.WA = Num(astrCrop, "cropALNC.dat", fWA, r) : c.HI = Num(astrCrop, "cropALNC.dat", fHI, r)
            c.TB = Num(astrCrop, "cropALNC.dat", fTB, r) : c.TG = Num(astrCrop, "cropALNC.dat", fTG, r)
            c.DMLA = Num(astrCrop, "cropALNC.dat", fDMLA, r) : c.DLAI = Num(astrCrop, "cropALNC.dat", fDLAI, r)
            c.RDMX = Num(astrCrop, "cropALNC.dat", fRDMX, r) : c.WSYF = Num(astrCrop, "cropALNC.dat", fWSYF, r)
            c.BN3 = Num(astrCrop, "cropALNC.dat", fBN3, r) : c.EXTINC = Num(astrCrop, "cropALNC.dat", fEXTINC, r)
            c.RTPRT2 = Num(astrCrop, "cropALNC.dat", fRTPRT2, r)
            dicCrops(c.CNUM) = c
        Next
        Dim intRotation As Integer = Math.Max(1, CInt(Num(astrMgt, "mgtALNC.dat", fNRO, 0)))
        Dim lstOps As New List(Of Operation)
        For r As Integer = intMgtHeader To astrMgt.Length - 1
            If astrMgt(r).Trim() = "" Then Continue For
            Dim op As New Operation
            op.Year = CInt(Num(astrMgt, "mgtALNC.dat", fYEAR, r)) : op.Mon = CInt(Num(astrMgt, "mgtALNC.dat", fMON, r))
            op.Day = CInt(Num(astrMgt, "mgtALNC.dat", fDAY, r)) : op.Cod = CInt(Num(astrMgt, "mgtALNC.dat", fCOD, r))
            op.Crp = CInt(Num(astrMgt, "mgtALNC.dat", fCRP, r)) : op.Phu = Num(astrMgt, "mgtALNC.dat", fPHU, r)
            op.Virr = Num(astrMgt, "mgtALNC.dat", fVIRR, r) : op.Fn = Num(astrMgt, "mgtALNC.dat", fFN, r)
            If Not dicIhc.ContainsKey(op.Cod) Then Throw New Exception("mgtALNC.dat: operation " & op.Cod & " is not in tillALNC.dat.")
            op.Ihc = dicIhc(op.Cod)
            If (op.Ihc = IHC_PLANT_ROWS Or op.Ihc = IHC_PLANT_DRILL) AndAlso Not dicCrops.ContainsKey(op.Crp) Then
                Throw New Exception("mgtALNC.dat: crop " & op.Crp & " is not in cropALNC.dat.")
            End If
            lstOps.Add(op)
        Next

        ' output headers
        Dim sbOut As New StringBuilder, sbDat As New StringBuilder
        sbOut.AppendLine(" ALNC crop model: yearly results")
        sbOut.AppendLine(" RUN: " & Text(astrRun, fRUN_NAME, 0) & " " & Text(astrRun, fTITLE2, 0))
        sbOut.AppendLine(" SOIL: " & Text(astrSoil, fCOMPNAME, 0) & " (" & Text(astrSoil, fHSG, 0) & ")  WEATHER: " & _
                         Text(astrWpm, fSTATION, 0) & ", " & Text(astrWpm, fSTATE, 0))
        sbOut.AppendLine(String.Format(inv, "{0,8}{1,6}{2,9}{3,9}{4,9}{5,9}{6,9}{7,9}{8,9}{9,9}{10,9}", _
                         "YEAR", "CROP", "YLD", "BIOM", "PRCP", "IRGA", "ET", "HUI", "WS", "NS", "LAI"))
        sbDat.AppendLine(" ALNC crop model: monthly values")
        sbDat.AppendLine(String.Format(inv, "{0,8}{1,5}{2,9}{3,9}{4,9}{5,9}{6,9}{7,9}{8,9}", _
                         "YEAR", "MON", "TMX", "TMN", "PRCP", "SRAD", "PET", "ET", "SW"))

        ' state
        Dim dblN0 As Double = 25 * lstLayers(0).CBN + 10     'nitrogen the soil supplies in a season, kg/ha
        Dim dblSW As Double = dblAwcProfile * Math.Min(1, Math.Max(0, Num(astrSoil, "soilALNC.dat", fFFC, 0)))
        Dim crpNow As Crop = Nothing
        Dim dblPhu, dblHu, dblBio, dblLai, dblLaiMax, dblWsSum, dblN, dblPrcp, dblIrr, dblEt As Double
        Dim intGrowDays As Integer
        Dim intDays() As Integer = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}

        For iy As Integer = 0 To intYears - 1
            Dim intYear As Integer = intFirstYear + iy
            Dim intRotYear As Integer = (iy Mod intRotation) + 1
            For m As Integer = 0 To 11
                ' the month's weather this year
                Dim dblMx As Double = dblTmx(m) + 0.25 * dblSdTmx(m) * NextNormal()
                Dim dblMn As Double = Math.Min(dblTmn(m) + 0.25 * dblSdTmn(m) * NextNormal(), dblMx - 1)
                Dim dblCv As Double = Math.Min(0.8, dblRst2(m) * Math.Sqrt(Math.Max(1, dblDayp(m))) / Math.Max(1, dblRmo(m)))
                Dim dblRain As Double = dblRmo(m) * Math.Max(0.05, 1 + dblCv * NextNormal())
                Dim dblSrad As Double = dblSlr(m) * Math.Min(1.3, Math.Max(0.5, 1 - 0.15 * (dblRain / Math.Max(1, dblRmo(m)) - 1)))
                Dim intWet As Integer = Math.Max(1, CInt(Math.Round(dblDayp(m))))
                Dim intNd As Integer = intDays(m)
                Dim dblMonPet As Double = 0, dblMonEt As Double = 0

                For d As Integer = 1 To intNd
                    Dim dblT As Double = (dblMx + dblMn) / 2
                    Dim dblPet As Double = Math.Max(0, 0.0135 * (dblT + 17.8) * dblSrad / 2.45 * (1 + 0.03 * (dblWind(m) - 2)))
                    Dim dblP As Double = 0
                    If (d * intWet) \ intNd <> ((d - 1) * intWet) \ intNd Then dblP = dblRain / intWet

                    ' operations of the day
                    For Each op As Operation In lstOps
                        If op.Year <> intRotYear OrElse op.Mon <> m + 1 OrElse op.Day <> d Then Continue For
                        dblN += op.Fn
                        dblIrr += op.Virr
                        dblSW += op.Virr
                        Select Case op.Ihc
                            Case IHC_PLANT_ROWS, IHC_PLANT_DRILL
                                crpNow = dicCrops(op.Crp)
                                dblPhu = IIf(op.Phu > 0, op.Phu, 1500)
                                dblHu = 0 : dblBio = 0 : dblLai = 0 : dblLaiMax = 0 : dblWsSum = 0 : intGrowDays = 0
                                dblPrcp = 0 : dblEt = 0
                            Case IHC_HARVEST, IHC_HARVEST_KILL
                                If crpNow IsNot Nothing Then
                                    Dim dblWs As Double = IIf(intGrowDays > 0, dblWsSum / Math.Max(1, intGrowDays), 1)
                                    Dim dblAbove As Double = dblBio * (1 - crpNow.RTPRT2)
                                    Dim dblNs As Double = Math.Min(1, Math.Sqrt((dblN + dblN0) / Math.Max(1, dblAbove * crpNow.BN3)))
                                    Dim dblHi As Double = crpNow.WSYF + (crpNow.HI - crpNow.WSYF) * dblWs
                                    Dim dblYld As Double = dblAbove * dblHi * dblNs / 1000
                                    sbOut.AppendLine(String.Format(inv, "{0,8}{1,6}{2,9:F3}{3,9:F3}{4,9:F1}{5,9:F1}{6,9:F1}{7,9:F3}{8,9:F3}{9,9:F3}{10,9:F2}", _
                                        intYear, crpNow.CPNM, dblYld, dblAbove / 1000, dblPrcp, dblIrr, dblEt, dblHu / dblPhu, dblWs, dblNs, dblLaiMax))
                                    If op.Ihc = IHC_HARVEST_KILL Then
                                        crpNow = Nothing : dblN = 0 : dblIrr = 0
                                    Else
                                        dblBio = dblBio * (1 - dblHi) : dblLai = dblLai * 0.5
                                    End If
                                End If
                            Case IHC_KILL
                                If crpNow IsNot Nothing Then dblN = 0 : dblIrr = 0
                                crpNow = Nothing
                        End Select
                    Next

                    ' water
                    dblSW = Math.Min(dblAwcProfile, dblSW + dblP)
                    Dim dblTr As Double = 0
                    If crpNow IsNot Nothing Then
                        Dim dblHui As Double = dblHu / dblPhu
                        If dblHui < 1.2 Then
                            dblHu += Math.Max(0, dblT - crpNow.TG)
                            dblHui = dblHu / dblPhu
                            If dblHui <= crpNow.DLAI Then
                                dblLai = crpNow.DMLA * dblHui / (dblHui + Math.Exp(5 - 10 * dblHui))
                            Else
                                dblLai = Math.Max(0, dblLaiMax * (1 - (dblHui - crpNow.DLAI) / (1.2 - crpNow.DLAI)))
                            End If
                            dblLaiMax = Math.Max(dblLaiMax, dblLai)
                            Dim dblRoot As Double = Math.Min(1, Math.Min(crpNow.RDMX, dblProfileDepth) / dblProfileDepth * Math.Min(1, 0.2 + dblHui))
                            Dim dblDemand As Double = dblPet * Math.Min(1, dblLai / 3)
                            dblTr = Math.Min(dblDemand, dblSW * dblRoot * 0.5)
                            Dim dblWsDay As Double = IIf(dblDemand > 0.001, dblTr / Math.Max(0.001, dblDemand), 1)
                            Dim dblTs As Double
                            If dblT <= crpNow.TG Then
                                dblTs = 0
                            ElseIf dblT < crpNow.TB Then
                                dblTs = Math.Sin(Math.PI / 2 * (dblT - crpNow.TG) / (crpNow.TB - crpNow.TG))
                            Else
                                dblTs = Math.Max(0, 1 - (dblT - crpNow.TB) / (crpNow.TB - crpNow.TG + 10))
                            End If
                            Dim dblPar As Double = 0.5 * dblSrad * (1 - Math.Exp(-crpNow.EXTINC * dblLai))
                            Dim dblCo2f As Double = IIf(dblCO2 > 0, 1 + 0.12 * Math.Log(Math.Max(dblCO2, 1) / 330), 1)
                            dblBio += crpNow.WA * dblPar * dblCo2f * Math.Min(dblWsDay, dblTs)
                            dblWsSum += dblWsDay : intGrowDays += 1
                        End If
                        dblPrcp += dblP
                    End If
                    Dim dblEs As Double = Math.Min(dblSW - dblTr, dblPet * Math.Exp(-0.5 * dblLai) * 0.5 * dblSW / dblAwcProfile)
                    dblSW = Math.Max(0, dblSW - dblTr - dblEs)
                    dblEt += IIf(crpNow IsNot Nothing, dblTr + dblEs, 0)
                    dblMonPet += dblPet : dblMonEt += dblTr + dblEs
                Next d

                sbDat.AppendLine(String.Format(inv, "{0,8}{1,5}{2,9:F2}{3,9:F2}{4,9:F1}{5,9:F2}{6,9:F1}{7,9:F1}{8,9:F1}", _
                                 intYear, m + 1, dblMx, dblMn, dblRain, dblSrad, dblMonPet, dblMonEt, dblSW))
            Next m
        Next iy

        File.WriteAllText("ALNC_Run.out", sbOut.ToString())
        File.WriteAllText("ALNC_Run.dat", sbDat.ToString())
    End Sub

    Private Function ReadInput(ByVal strFile As String) As String()
        If Not File.Exists(strFile) Then Throw New Exception(strFile & " is missing in " & Environment.CurrentDirectory & ".")
        Return File.ReadAllLines(strFile)
    End Function

    ' The text of field f in record line intRecord + f.Line (0-based record start)
    Private Function Text(ByVal astrLines() As String, ByVal f As Field, ByVal intRecord As Integer) As String
        Dim intLine As Integer = intRecord + f.Line - 1
        If intLine >= astrLines.Length Then Return ""
        Dim strLine As String = astrLines(intLine).PadRight(f.ColMax)
        Return strLine.Substring(f.ColMin - 1, f.ColMax - f.ColMin + 1).Trim()
    End Function

    Private Function Num(ByVal astrLines() As String, ByVal strFile As String, ByVal f As Field, ByVal intRecord As Integer) As Double
        Dim strValue As String = Text(astrLines, f, intRecord)
        Dim dblValue As Double
        If Not Double.TryParse(strValue, NumberStyles.Float, inv, dblValue) Then
            Throw New Exception(String.Format("{0}: no number at line {1}, columns {2}-{3} (""{4}"").", _
                                              strFile, intRecord + f.Line, f.ColMin, f.ColMax, strValue))
        End If
        Return dblValue
    End Function

    ' The twelve monthly values of a line: twelve fields of six columns from column 1
    Private Function Months(ByVal astrLines() As String, ByVal strFile As String, ByVal intLine As Integer) As Double()
        Dim dbl(11) As Double
        For m As Integer = 0 To 11
            dbl(m) = Num(astrLines, strFile, New Field(intLine, 1 + 6 * m, 6 * (m + 1)), 0)
        Next
        Return dbl
    End Function

    ' Uniform numbers of the weather generator (linear congruential), standard normals by Box-Muller
    Private Function NextUniform() As Double
        lngSeed = (lngSeed * 16807) Mod 2147483647
        Return lngSeed / 2147483647.0
    End Function

    Private Function NextNormal() As Double
        Return Math.Sqrt(-2 * Math.Log(NextUniform())) * Math.Cos(2 * Math.PI * NextUniform())
    End Function
End Module
