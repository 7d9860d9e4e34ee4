''' <summary>
''' Fills Sheet1 of an existing Excel workbook with a process design summary: the job heading from
''' txtHeading and labelled design figures (capacity, loadings, process sizes, aeration, sludge,
''' primary tanks and effluent quality), then saves, closes and quits Excel. The layout is fixed:
''' column A holds the left-hand blocks, column D holds the recycle percentages beside rows 14 to
''' 18, and column F holds the right-hand blocks. The close button instead closes this form and
''' shows frmHome again.
''' </summary>
Public Class frmOutputF

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Excel automation method to save output directly on file

        Dim FilePath As String = txtFilePath.Text
        ' Late-bound COM automation: Excel must be installed, and the file at FilePath must
        ' already exist or Open throws. The error is shown in a message, and the program goes on.
        Dim AppExcel = CreateObject("Excel.Application")
        ' Quit runs even when Open or a write throws, so no hidden Excel is left running.
        Try
            ' An empty or wrong path throws here, and the Catch below shows the message, so no
            ' cell is written.
            AppExcel.Workbooks.Open(FilePath)
            ' Every write below goes through ActiveSheet, so this activation must come first; a
            ' workbook without a sheet named "Sheet1" throws here.
            AppExcel.Worksheets("Sheet1").Activate()
            AppExcel.ActiveSheet.Cells(1, 1).Value = "Process Design Summary Sheet"
            AppExcel.ActiveSheet.Cells(3, 1).Value = "JOB REF.:   " & txtHeading.Text

            AppExcel.ActiveSheet.Cells(5, 1).Value = "CAPACITY"
            ' Dividing by 1000 gives thousands of PE, e.g. POP 25000 writes "25". Joining with &
            ' stores the cell as text, not as a number.
            AppExcel.ActiveSheet.Cells(6, 1).Value = "Design PE (10^3)   " & (POP / 1000)
            AppExcel.ActiveSheet.Cells(9, 1).Value = "HYDRAULIC LOADING"
            AppExcel.ActiveSheet.Cells(10, 1).Value = "DWF (l/PE.d)   " & PEDWF
            AppExcel.ActiveSheet.Cells(11, 1).Value = "PWWF (DWF)   " & PWWF
            AppExcel.ActiveSheet.Cells(13, 1).Value = "ORGANIC LOADING"
            AppExcel.ActiveSheet.Cells(14, 1).Value = "BOD loading (g/PE.d)    " & PEBOD
            AppExcel.ActiveSheet.Cells(15, 1).Value = "COD loading (g/PE.d)  " & PECOD
            AppExcel.ActiveSheet.Cells(16, 1).Value = "SS loading (g/PE.d)       " & PESS
            AppExcel.ActiveSheet.Cells(17, 1).Value = "TKN loading (g/PE.d)   " & PETKN
            AppExcel.ActiveSheet.Cells(18, 1).Value = "TP loading (g/PE.d)      " & PETP

            AppExcel.ActiveSheet.Cells(13, 4).Value = "% recycle"
            ' These recycle values are written bare, so Excel stores them as numbers, one per
            ' loading row from BOD (14) to TP (18).
            AppExcel.ActiveSheet.Cells(14, 4).Value = RBOD
            AppExcel.ActiveSheet.Cells(15, 4).Value = RCOD
            AppExcel.ActiveSheet.Cells(16, 4).Value = RSS
            AppExcel.ActiveSheet.Cells(17, 4).Value = RTKN
            AppExcel.ActiveSheet.Cells(18, 4).Value = RTP

            AppExcel.ActiveSheet.Cells(20, 1).Value = "PROCESS SPECIFICATION"
            AppExcel.ActiveSheet.Cells(21, 1).Value = "As Process Category:   " & ASCat
            AppExcel.ActiveSheet.Cells(22, 1).Value = "No. of cells     " & CellNum
            AppExcel.ActiveSheet.Cells(23, 1).Value = "DSVI (ml/g)   " & DSVI
            ' The design temperature is fixed text and does not come from any variable.
            AppExcel.ActiveSheet.Cells(24, 1).Value = "AS process design temp " & " 10 degC"
            AppExcel.ActiveSheet.Cells(25, 1).Value = "P-REMOVAL REQUIREMENT"
            AppExcel.ActiveSheet.Cells(26, 1).Value = "Effl. P limit (mg/l)   " & EPNS

            AppExcel.ActiveSheet.Cells(13, 6).Value = "PROCESS DESIGN"
            ' FormatNumber rounds to the given number of decimals and groups digits by the
            ' regional settings, e.g. 12.346 with 2 decimals gives "12.35".
            AppExcel.ActiveSheet.Cells(14, 6).Value = "Sludge age (d)   " & FormatNumber(SAge, 2)
            AppExcel.ActiveSheet.Cells(15, 6).Value = "AS yield (kg/kg BOD)   " & FormatNumber(ASYield, 2)
            AppExcel.ActiveSheet.Cells(16, 6).Value = "MLSS(kg/m^3)      " & FormatNumber(MLSS, 3)
            AppExcel.ActiveSheet.Cells(17, 6).Value = "Reactor cell vol. (m^3)   " & FormatNumber(CellVol, 2)
            AppExcel.ActiveSheet.Cells(18, 6).Value = "Reactor total vol. (m^3)   " & FormatNumber(SBRTotVol, 2)
            AppExcel.ActiveSheet.Cells(19, 6).Value = "Reactor max. liquid depth (m^3)   " & FormatNumber(Depth, 2)
            AppExcel.ActiveSheet.Cells(20, 6).Value = "Reactor min. liquid depth (m^3)   " & FormatNumber(LDMin, 2)
            AppExcel.ActiveSheet.Cells(21, 6).Value = "Reactor cell plan area (m^2)   " & FormatNumber(CellPlanA, 2)
            AppExcel.ActiveSheet.Cells(22, 6).Value = "Reactor total plan area (m^2)   " & FormatNumber(SBRPlanA, 2)
            AppExcel.ActiveSheet.Cells(23, 6).Value = "Max. op. settling vel. (m/h)   " & FormatNumber(MaxSV, 2)
            AppExcel.ActiveSheet.Cells(24, 6).Value = "Max perm. settling vel. (m/h)   " & FormatNumber(PerSV, 2)

            AppExcel.ActiveSheet.Cells(31, 1).Value = "EFFLUENT N"

            AppExcel.ActiveSheet.Cells(32, 1).Value = "Effluent NO3-N (mg/l)   " & FormatNumber(ENO3, 2)
            AppExcel.ActiveSheet.Cells(33, 1).Value = "Effluent NH3-N (mg/l)   " & FormatNumber(ENH3, 2)

            AppExcel.ActiveSheet.Cells(35, 1).Value = "ALKALINITY DEMAND"

            AppExcel.ActiveSheet.Cells(36, 1).Value = "Alk. demand (mg/l CaCO3)  " & FormatNumber(AlkDem, 2)
            AppExcel.ActiveSheet.Cells(37, 1).Value = "Alk. required (mg/l CaCO3)  " & FormatNumber(AlkReq, 2)

            AppExcel.ActiveSheet.Cells(39, 1).Value = "EFFLUENT P"
            AppExcel.ActiveSheet.Cells(40, 1).Value = "Effluent P (mg/l)   " & FormatNumber(EP, 2)

            ' A dose of zero or less leaves row 41 as it already was in the file.
            If PEFeDose > 0 Then
                AppExcel.ActiveSheet.Cells(41, 1).Value = "Fe dose (gFe/PE.d)   " & FormatNumber(PEFeDose, 2)
            End If

            ' This also writes row 41, so when both doses are above zero the Al line replaces the
            ' Fe line.
            If PEAlDose > 0 Then
                AppExcel.ActiveSheet.Cells(41, 1).Value = "Al dose (gAl/PE.d)   " & FormatNumber(PEAlDose, 2)
            End If

            AppExcel.ActiveSheet.Cells(43, 1).Value = "FOOTNOTE   "
            AppExcel.ActiveSheet.Cells(44, 1).Value = "(1)  AS process design to ATV-DVWK-A 131E, May 2000   "

            ' Rows 27 to 34 of column F are free of other writes, so the order of these blocks
            ' does not affect the result.
            AppExcel.ActiveSheet.Cells(27, 6).Value = "AERATION"
            AppExcel.ActiveSheet.Cells(28, 6).Value = "Design DO (mg/l)     " & FormatNumber(DOX, 1)
            AppExcel.ActiveSheet.Cells(29, 6).Value = "Alpha factor     " & FormatNumber(afactor, 2)
            AppExcel.ActiveSheet.Cells(30, 6).Value = "Peak cell O2 demand (kgO2/h)   " & FormatNumber(FTRPeak, 2)
            AppExcel.ActiveSheet.Cells(31, 6).Value = "Ave. cell O2 demand (kgO2/h)   " & FormatNumber(FTRAve, 2)
            AppExcel.ActiveSheet.Cells(32, 6).Value = "Diffuser submergence (m)   " & FormatNumber(DifSub, 2)
            AppExcel.ActiveSheet.Cells(33, 6).Value = "Cell SOTR (kgO2/h)     " & FormatNumber(SOTR, 2)
            AppExcel.ActiveSheet.Cells(34, 6).Value = "Blower capacity (Nm^3/h)   " & FormatNumber(BlwrCap, 2)

            AppExcel.ActiveSheet.Cells(37, 6).Value = "SLUDGE PRODUCTION"
            AppExcel.ActiveSheet.Cells(38, 6).Value = "Primary sludge (g/PE.d)        " & FormatNumber(PRIMS, 2)
            AppExcel.ActiveSheet.Cells(39, 6).Value = "Secondary sludge (g/PE.d)   " & FormatNumber(SECS, 2)
            ' Per-PE grams a day times POP gives grams a day, and dividing by 1000 gives kg/d,
            ' e.g. PRIMS 40, SECS 30 and POP 10000 give 700 kg/d, shown with no decimals.
            AppExcel.ActiveSheet.Cells(40, 6).Value = "Total sludge (kg/d)              " & FormatNumber(((PRIMS + SECS) * POP) / 1000, 0)


            AppExcel.ActiveSheet.Cells(5, 6).Value = "PRIMARY SED TANKS"
            AppExcel.ActiveSheet.Cells(6, 6).Value = "No. of PSTs   " & NPST
            AppExcel.ActiveSheet.Cells(7, 6).Value = "Retention time at DWF (h)   " & FormatNumber(PST, 2)
            ' PSTBOD is taken as the fraction that remains after primary settling, so removal is
            ' its complement, e.g. 0.65 shows "35.0". The same holds for SS, TKN and TP below.
            AppExcel.ActiveSheet.Cells(8, 6).Value = "BOD removal (%)   " & FormatNumber((1 - PSTBOD) * 100, 1)
            AppExcel.ActiveSheet.Cells(9, 6).Value = "SS removal (%)   " & FormatNumber((1 - PSTSS) * 100, 1)
            AppExcel.ActiveSheet.Cells(10, 6).Value = "TKN removal (%)   " & FormatNumber((1 - PSTTKN) * 100, 1)
            AppExcel.ActiveSheet.Cells(11, 6).Value = "TP removal (%)   " & FormatNumber((1 - PSTTP) * 100, 1)

            ' Close saves no change by itself: it asks, and a hidden Excel's prompt has no one to
            ' answer it.
            AppExcel.ActiveWorkbook.Save()
            ' Every open workbook in this Excel instance is closed, and this runs only after the
            ' save has finished.
            AppExcel.workbooks.close
        Catch ex As Exception
            ' If a write fails before the save, the workbook is left unsaved, and the user sees
            ' only this message.
            MsgBox(ex.Message)
        Finally
            ' Quit runs whether or not the try block failed, and clearing the variable drops this
            ' form's reference to the Excel object.
            AppExcel.Quit()
            AppExcel = Nothing
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is closed before the home form is shown, so only frmHome's default instance
        ' remains in view.
        Me.Close()
        frmHome.Show()
    End Sub
End Class
