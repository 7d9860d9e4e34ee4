' Sizes a sludge process from per-person loads when OK is clicked and shows the results on the
' form. btnOK_Click reads shared inputs not declared in this class, such as POP, the per-person
' loads, the R fractions, ProcSel, Depth, CT and MaxMLSS. It works down a fixed chain: sludge age,
' yield, volume, MLSS, nitrogen terms, then oxygen and blower figures. Each block feeds the next,
' so their order matters. Results go both to the text boxes and to shared variables such as SAge
' and MLSS.
Imports System.Math

Public Class frmProcessDesign
    ''' <summary>
    ''' These hold per-person design loads after the R and PST factors are applied; only btnOK_Click
    ''' sets and reads them.
    ''' </summary>
    Dim PEBODD As Double
    Dim PECODD As Double
    Dim PESSD As Double
    Dim PETKND As Double
    Dim PETPD As Double
    Private Sub btnOK_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) _
            Handles btnOK.Click
        ' Capping PST at 2 keeps (2 - PST) from going negative; PST = 1 gives PSTBOD 0.723 and
        ' PSTSS 0.452. A negative PST matches neither branch, so the factors keep whatever values
        ' they held before.
        If PST > 2 Then PST = 2
        If PST > 0 Then
            PSTBOD = 0.67 + (2 - PST) * 0.053
            PSTCOD = 0.67 + (2 - PST) * 0.053
            PSTSS = 0.357 + (2 - PST) * 0.095
            PSTTKN = 0.909
            PSTTP = 0.89
        End If
        If PST = 0 Then
            PSTBOD = 1
            PSTCOD = 1
            PSTSS = 1
            PSTTKN = 1
            PSTTP = 1
        End If
        PEBODD = PEBOD * (1 + RBOD) * PSTBOD
        PECODD = PECOD * (1 + RCOD) * PSTCOD
        PESSD = PESS * (1 + RSS) * PSTSS
        PETKND = PETKN * (1 + RTKN) * PSTTKN
        PETPD = PETP * (1 + RTP) * PSTTP
        ' With PSTSS 0.452, PRIMS comes to PESSD times 0.548 / 0.452, about 1.212.
        PRIMS = PESSD * (1 - PSTSS) / PSTSS
        PSize = PEBODD * POP / 1000
        ' Sludge age falls linearly with PSize between 1200 and 6000. PSize 3600 gives 5 -
        ' 0.000208 * 2400 = 4.50, and 6000 gives about 4.0, so the ends nearly meet.
        If ProcSel = 1 Then
            Select Case PSize
                Case Is <= 1200
                    SAge = 5
                Case Is > 6000
                    SAge = 4
                Case Else
                    SAge = 5 - 0.000208 * (PSize - 1200)
            End Select
            ASage = SAge
        End If
        If ProcSel = 2 Then
            Select Case PSize
                Case Is <= 1200
                    SAge = 10
                Case Is > 6000
                    SAge = 8
                Case Else
                    SAge = 10 - 0.000416 * (PSize - 1200)
            End Select
            ASage = SAge
        End If
        If ProcSel = 3 Then
            Dim AgeEntry As String = InputBox("Enter active sludge age within range 12.5-20 days")
            ' Cancel leaves the results as they were. The N-removal terms take a power of SAge - 10,
            ' so an age under 10 days is refused too.
            If AgeEntry = "" Then Exit Sub
            If Not IsNumeric(AgeEntry) OrElse CDbl(AgeEntry) < 10 Then
                MsgBox("Active sludge age must be a number of 10 days or more")
                Exit Sub
            End If
            ' The entry converts implicitly to Double; IsNumeric has already checked it above.
            SAge = AgeEntry
            ' ASage takes the computed age from the ProcSel 2 rule, while SAge keeps the user's
            ' value; the ratio ASage / SAge later scales the per-cell oxygen rates.
            Select Case PSize
                Case Is <= 1200
                    ASage = 10
                Case Is > 6000
                    ASage = 8
                Case Else
                    ASage = 10 - 0.000416 * (PSize - 1200)
            End Select
        End If
        ' At SAge 5 the decay term is 0.3876 / 1.646 = 0.236, so ASYield = 0.514 + 0.6 * PESSD /
        ' PEBODD.
        ASYield = 0.75 + 0.6 * PESSD / PEBODD - _
            0.102 * SAge * 0.76 / (1 + 0.17 * SAge * 0.76)
        PESVol = (SAge / KFactor) * (ASYield * PEBODD + MPrecip) * _
            (DSVI / 1000)
        ' The volume is the sludge volume plus the fill volume Q * CT, enlarged by Depth / (Depth
        ' - SIS/1000). Depth 5 and SIS 500 give a factor of 1.111, so Depth must exceed SIS/1000.
        SBRTotVol = (PESVol * POP / 1000 + Q * CT) * _
            (Depth / (Depth - SIS / 1000))
        SBRPlanA = SBRTotVol / Depth
        LDMin = Depth - (Q * CT / SBRPlanA)
        CellVol = SBRTotVol / CellNum
        CellPlanA = SBRPlanA / CellNum
        MLSS = (SAge / KFactor) * (ASYield * PEBODD + MPrecip) *
            POP / (1000 * SBRTotVol)
        ' MLSS is inversely proportional to SBRTotVol, so scaling the volume by MLSS / MaxMLSS
        ' brings the recomputed MLSS to MaxMLSS. For example, MLSS 5 with MaxMLSS 4 grows the
        ' volume by 1.25. The plan area, LDMin and cell figures are then redone from the new
        ' volume.
        If MLSS > MaxMLSS Then
            SBRTotVol = (SBRTotVol * MLSS) / MaxMLSS
            SBRPlanA = SBRTotVol / Depth
            LDMin = Depth - (Q * CT / SBRPlanA)
            CellVol = SBRTotVol / CellNum
            CellPlanA = SBRPlanA / CellNum
            MLSS = (SAge / KFactor) * (ASYield * PEBODD + MPrecip) *
            POP / (1000 * SBRTotVol)
        End If
        MaxSV = (Q * CT / SBRPlanA + SIS / 1000) / (CT * (1 - KFactor))
        PerSV = 650 / (DSVI * MLSS)
        ' This only warns; the sizing carries on with the same volume.
        If MaxSV > PerSV Then MessageBox.Show("Settling vel.exceeds permissible value", "Settling velocity")
        SECS = ASYield * PEBODD + MPrecip
        If ProcSel = 2 Then
            PENIT = PETKND - PEBODD * 0.05
            ENO3 = PENIT * 1000 / PEDWF
            ENH3 = 0
            PEALK = 7 * PENIT + 0.37 * MPrecip
            AlkDem = PEALK * 1000 / PEDWF
            AlkReq = AlkDem + 75
        End If
        If ProcSel = 3 Then
            ' SAge 20 gives 0.09 * 10^0.22 = 0.149 times PEBODD.
            PEDN = 0.09 * (SAge - 10) ^ 0.22 * PEBODD
            PENIT = PETKND - PEBODD * 0.05 - PEDN
            ENO3 = PENIT * 1000 / PEDWF
            ENH3 = 0
            PEALK = 7 * (PENIT + PEDN) - 3.5 * PEDN + 0.37 * MPrecip
            AlkDem = PEALK * 1000 / PEDWF
            AlkReq = AlkDem + 75
        End If
        If ProcSel = 1 Then
            ENH3 = (PETKND - PEBODD * 0.05) * 1000 / PEDWF
            PEALK = 0
            PEDN = 0
            PENIT = 0
            ENO3 = 0
        End If
        DifSub = Depth - 0.2
        If ProcSel = 1 Then
            OUC = (0.56 + (0.212 * SAge / (1 + (0.241 * SAge)))) * PEBODD
            ' Log is the natural log, so SAge 5 gives PFC = 1.44 - 0.172 = 1.268.
            PFC = 1.44 - (0.107 * Log(SAge))
            OUPeak = OUC * PFC
            ' Dividing OU * POP by 24000 splits the figure over 24 hours and divides it by 1000.
            FTRPeak = (OUPeak * POP) / 24000
            OUAve = OUC
            FTRAve = (OUAve * POP) / 24000
            FTRPeak = FTRPeak / (CellNum * KFactor)
            FTRAve = FTRAve / (CellNum * KFactor)
        End If
        If ProcSel = 2 Then
            OUC = (0.56 + ((0.212 * SAge) / (1 + (0.241 * SAge)))) * PEBODD
            OUN = 4.3 * PENIT
            PFC = 1.44 - (0.107 * Log(SAge))
            PFN = 9 / SAge ^ 0.558
            OUPeakC = (OUC * PFC) + OUN
            OUPeakN = OUN * PFN + OUC
            If OUPeakC > OUPeakN Then
                OUPeak = OUPeakC
                FTRPeak = (OUPeak * POP) / 24000
            Else
                OUPeak = OUPeakN
                FTRPeak = (OUPeak * POP) / 24000
            End If
            OUAve = OUC + OUN
            FTRAve = (OUAve * POP) / 24000
            FTRPeak = FTRPeak / (CellNum * KFactor)
            FTRAve = FTRAve / (CellNum * KFactor)
        End If
        If ProcSel = 3 Then
            OUC = ((0.56 + ((0.212 * SAge) / (1 + (0.241 * SAge)))) * _
                    PEBODD) - (2.9 * PEDN)
            OUN = 4.3 * (PENIT + PEDN)
            PFC = 1.44 - (0.107 * Log(SAge))
            PFN = 9 / SAge ^ 0.558
            OUPeakC = (OUC * PFC) + OUN
            OUPeakN = OUN * PFN + OUC
            If OUPeakC > OUPeakN Then
                OUPeak = OUPeakC
                FTRPeak = (OUPeak * POP) / 24000
            Else
                OUPeak = OUPeakN
                FTRPeak = (OUPeak * POP) / 24000
            End If
            OUAve = OUC + OUN
            FTRAve = (OUAve * POP) / 24000
            ' Here the divisor also carries ASage / SAge. SAge 15 with ASage 10 gives 0.667, which
            ' raises each cell's rate 1.5 times.
            FTRPeak = FTRPeak / (CellNum * KFactor * ASage / SAge)
            FTRAve = FTRAve / (CellNum * KFactor * ASage / SAge)
        End If
        ' With DOX 2 and afactor 0.8, SOTR = FTRPeak * 9.08 / (7.08 * 0.8), about 1.603 times
        ' FTRPeak.
        SOTR = (FTRPeak * 9.08) / ((9.08 - DOX) * afactor)
        BlwrCap = SOTR / (0.01626 * DifSub)
        ' These loads use the raw per-person values, not the design values that include the R and
        ' PST factors.
        txtPEL.Text = POP / 1000
        txtDWFL.Text = PEDWF * POP / 1000
        txtPWWFL.Text = PEDWF * POP * PWWF / 1000

        txtBODL.Text = PEBOD * POP / 1000
        txtCODL.Text = PECOD * POP / 1000
        txtSSL.Text = PESS * POP / 1000
        txtTKNL.Text = PETKN * POP / 1000
        txtTPL.Text = PETP * POP / 1000

        txtMLSS.Text = FormatNumber(MLSS, 3)
        txtDSVI.Text = DSVI
        txtCellNum.Text = CellNum
        txtCT.Text = CT
        txtLDMax.Text = Depth
        txtAlphaF.Text = afactor
        txtCellVol.Text = FormatNumber(CellVol, 1)
        txtTotVol.Text = FormatNumber(SBRTotVol, 1)
        txtCellPlanA.Text = FormatNumber(CellPlanA, 1)
        txtTotPlanA.Text = FormatNumber(SBRPlanA, 1)
        txtLDMin.Text = FormatNumber(LDMin, 2)
        txtMaxSV.Text = FormatNumber(MaxSV, 2)
        txtPerSV.Text = FormatNumber(PerSV, 2)
        txtPeakCO2.Text = FormatNumber(FTRPeak, 2)
        txtDifS.Text = FormatNumber(DifSub, 2)
        txtBlowCap.Text = FormatNumber(BlwrCap, 1)
        txtSYield.Text = FormatNumber(ASYield, 2)
        txtSprod.Text = FormatNumber(SECS * POP / 1000, 2)
    End Sub
    Private Sub Label31_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
           Handles Label31.Click
    End Sub
    ''' <summary>
    ''' Closing does not clear the shared variables, so frmHome and other forms still see the last
    ''' results.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
    Handles btnClose.Click
        Me.Close()
        frmHome.Show()
    End Sub

End Class
