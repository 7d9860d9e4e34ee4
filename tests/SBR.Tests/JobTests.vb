<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms, shown under Xvfb, through the default instances that the program itself
''' uses. Inputs follow the worked run of shared/jobs.md.
''' </summary>
Public Class JobTests

    Private Shared ReadOnly Property Forms As SBR.My.MyProject.MyForms
        Get
            Return SBR.My.MyProject.Forms
        End Get
    End Property

    ' Step 1: PE 10, DWF 200, PWWF 3, BOD recycle 10, the other loadings at their defaults.
    Private Shared Sub LoadData()
        With Forms.frmData
            .Show()
            .txtPE.Text = "10"
            .txtDWF.Text = "200"
            .txtPWWF.Text = "3"
            .txtBODR.Text = "10"
            .btnOK.PerformClick()
        End With
    End Sub

    ' Step 2: 3 cells, 2 PSTs at 1.5 h, Fe precipitation, the rest at their defaults.
    Private Shared Sub SetProcess(ByVal category As Func(Of SBR.frmProcessSel, RadioButton),
                                  ByVal effluentP As String, Optional ByVal activeFraction As String = "0.5",
                                  Optional ByVal cells As String = "3")
        With Forms.frmProcessSel
            .Show()
            category(Forms.frmProcessSel).Checked = True
            .txtCellNum.Text = cells
            .txtKFactor.Text = activeFraction
            .CBoxPSed.Checked = True
            .txtNPST.Text = "2"
            .txtPSTRT.Text = "1.5"
            .CBoxFe.Checked = True
            .txtEP.Text = effluentP
            .btnOK.PerformClick()
        End With
    End Sub

    Private Shared Function Calculate() As SBR.frmProcessDesign
        Forms.frmProcessDesign.Show()
        Forms.frmProcessDesign.btnOK.PerformClick()
        Return Forms.frmProcessDesign
    End Function

    ' Answers each modal prompt (MsgBox, MessageBox or InputBox) that the action raises, from a
    ' timer, so that no test hangs; returns the prompts' captions and texts, or Nothing if none came.
    Private Shared Function Answering(ByVal reply As String, ByVal action As Action) As String
        Dim seen As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each prompt In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None).ToArray()
                        seen &= prompt.Text & "|" & String.Join("|", prompt.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & vbLf
                        For Each box In prompt.Controls.OfType(Of TextBox)()
                            box.Text = reply
                        Next
                        prompt.DialogResult = DialogResult.OK
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return seen
    End Function

    <Fact>
    Public Sub HomeStepButtonsOpenTheirStepAndItsOkOrCloseBringsHomeBack()
        LoadData()
        Dim home = Forms.frmHome
        home.Show()
        For Each s In {(home.btnData, "frmData", "btnOK"), (home.btnProcess, "frmProcessSel", "btnOK"),
                       (home.btnDesign, "frmProcessDesign", "btnClose"), (home.btnCycle, "frmCycle", "btnClose"),
                       (home.btnOutputF, "frmOutputF", "btnClose")}
            s.Item1.PerformClick()
            Dim stepForm = Application.OpenForms(s.Item2)
            Assert.False(home.Visible)
            Assert.True(stepForm.Visible)
            CType(stepForm.Controls(s.Item3), Button).PerformClick()
            Assert.True(home.Visible)
            Assert.True(stepForm.IsDisposed)
        Next
        home.btnOK.PerformClick()
        Assert.False(home.Visible)
    End Sub

    <Fact>
    Public Sub InputDesignLoadingGivesPopulationRecycleAndPeakFlow()
        LoadData()
        Assert.Equal(10000.0, SBR.SBRVar.POP)
        Assert.Equal(0.1, SBR.SBRVar.RBOD)
        Assert.Equal(250.0, SBR.SBRVar.Q)
        Assert.True(Forms.frmHome.Visible)
    End Sub

    <Fact>
    Public Sub SetProcessParametersStoresCategoryCellsSedimentationAndPhosphorusRemoval()
        LoadData()
        SetProcess(Function(f) f.rdbN, "1")
        Assert.Equal(2, SBR.SBRVar.ProcSel)
        Assert.Equal("Nitrifying process", SBR.SBRVar.ASCat)
        Assert.Equal(3, SBR.SBRVar.CellNum)
        Assert.Equal(1.5, SBR.SBRVar.PST)
        Assert.Equal(2, SBR.SBRVar.NPST)
        ' 1.8 TP - 0.01 x 60 BOD - 200 l x 1 mg/l leaves 1 g/PE.d for the Fe to take out.
        Assert.Equal("1", SBR.SBRVar.EPNS)
        Assert.Equal(1.0, SBR.SBRVar.ChemP, 9)
        Assert.Equal(2.7, SBR.SBRVar.PEFeDose, 9)
        Assert.Equal(6.58, SBR.SBRVar.MPrecip, 9)

        ' No effluent P: the P left after biomass uptake, (1.8 - 0.6) x 1000 / 200, with no precipitate.
        SetProcess(Function(f) f.rdbNR, "")
        Assert.Equal(3, SBR.SBRVar.ProcSel)
        Assert.Equal("Not specified", SBR.SBRVar.EPNS)
        Assert.Equal(6.0, SBR.SBRVar.EP, 9)
        Assert.Equal(0, SBR.SBRVar.MPrecip)
        Assert.Equal(0, SBR.SBRVar.PEFeDose)

        ' The form's defaults, primary sedimentation unticked: no PSTs are left from the visits before.
        Forms.frmProcessSel.Show()
        Forms.frmProcessSel.btnOK.PerformClick()
        Assert.Equal(0, SBR.SBRVar.PST)
        Assert.Equal(0, SBR.SBRVar.NPST)
    End Sub

    <Fact>
    Public Sub SetProcessParametersWarnsOfFewerThanTwoCells()
        LoadData()
        SetProcess(Function(f) f.rdbN, "1")
        ' The count is refused, and the form stays open for another.
        Assert.NotNull(Answering("", Sub() SetProcess(Function(f) f.rdbN, "1", cells:="1")))
        Assert.Equal(3, SBR.SBRVar.CellNum)
        Assert.True(Forms.frmProcessSel.Visible)
        Assert.Null(Answering("", Sub() SetProcess(Function(f) f.rdbN, "1", cells:="2")))
        Assert.Equal(2, SBR.SBRVar.CellNum)
        Assert.True(Forms.frmHome.Visible)
    End Sub

    <Fact>
    Public Sub ProcessDesignFillsTheResultsOfTheWorkedRun()
        LoadData()
        SetProcess(Function(f) f.rdbN, "1")
        With Calculate()
            Assert.Equal("3.739", .txtMLSS.Text)
            Assert.Equal(2318.6, CDbl(.txtTotVol.Text))
            Assert.Equal("772.9", .txtCellVol.Text)
            Assert.Equal("2.84", .txtLDMin.Text)
            Assert.Equal("1.38", .txtMaxSV.Text)
            Assert.Equal("1.45", .txtPerSV.Text)
            Assert.Equal("39.48", .txtPeakCO2.Text)
            Assert.Equal("892.2", .txtBlowCap.Text)
            Assert.Equal("433.48", .txtSprod.Text)
            Assert.Equal("6000", .txtPWWFL.Text)
            .btnClose.PerformClick()
        End With
        Assert.True(Forms.frmHome.Visible)

        ' Non-nitrifying: a 5 day sludge age and the carbonaceous oxygen demand alone.
        SetProcess(Function(f) f.rdbC, "1")
        With Calculate()
            Assert.Equal(5.0, SBR.SBRVar.SAge)
            Assert.Equal("2.683", .txtMLSS.Text)
            Assert.Equal(1791.9, CDbl(.txtTotVol.Text))
            Assert.Equal("16.85", .txtPeakCO2.Text)
        End With
    End Sub

    <Fact>
    Public Sub ProcessDesignAsksTheActiveSludgeAgeForNitrogenRemoval()
        LoadData()
        SetProcess(Function(f) f.rdbNR, "1")
        Assert.NotNull(Answering("15", Sub() Calculate()))
        Assert.Equal(15.0, SBR.SBRVar.SAge)
        Assert.Equal(10.0, SBR.SBRVar.ASage)
        Assert.Equal("4.359", Forms.frmProcessDesign.txtMLSS.Text)
        Assert.Equal("45.98", Forms.frmProcessDesign.txtPeakCO2.Text)

        ' Cancel, text and an age under 10 days leave the results as they were.
        For Each entry In {"", "abc", "9"}
            Answering(entry, Sub() Calculate())
            Assert.Equal(15.0, SBR.SBRVar.SAge)
            Assert.Equal("4.359", Forms.frmProcessDesign.txtMLSS.Text)
        Next
    End Sub

    <Fact>
    Public Sub ProcessDesignWarnsWhenTheSettlingVelocityExceedsThePermissible()
        LoadData()
        SetProcess(Function(f) f.rdbN, "1", activeFraction:="0.75")
        Dim prompt = Answering("", Sub() Calculate())
        Assert.StartsWith("Settling velocity", prompt)
        Assert.Equal("3.20", Forms.frmProcessDesign.txtMaxSV.Text)
        Assert.Equal("1.80", Forms.frmProcessDesign.txtPerSV.Text)
    End Sub

    <Fact>
    Public Sub SystemGraphicPaintsACycleBarPerCell()
        LoadData()
        SetProcess(Function(f) f.rdbN, "1")
        Calculate()
        Dim cycle = Forms.frmCycle
        cycle.Show()
        cycle.Refresh()
        Application.DoEvents()
        Dim area = cycle.RectangleToScreen(cycle.ClientRectangle)
        Using shot As New Bitmap(area.Width, area.Height)
            Using g = Graphics.FromImage(shot)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            ' A 4 h cycle at 20 px an hour, half of it active: each bar is 15 px high, aerate green
            ' for 40 px then settle/decant blue, and each cell starts 80 / 3 px later.
            Assert.Equal(Color.Green.ToArgb(), shot.GetPixel(30, 25).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), shot.GetPixel(80, 25).ToArgb())
            Assert.Equal(Color.Green.ToArgb(), shot.GetPixel(80, 55).ToArgb())
            Assert.NotEqual(Color.Green.ToArgb(), shot.GetPixel(60, 55).ToArgb())
        End Using
        cycle.btnClose.PerformClick()
    End Sub

    <Fact>
    Public Sub SaveToOutputFileWritesTheSummaryIntoTheWorkbook()
        LoadData()
        SetProcess(Function(f) f.rdbN, "1")
        Calculate()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "SBR output test.xlsx")
        Using blank As New XLWorkbook()
            blank.AddWorksheet("Sheet1")
            blank.SaveAs(path)
        End Using
        With Forms.frmOutputF
            .Show()
            .txtFilePath.Text = path
            .txtHeading.Text = "Test works"
            .Button1.PerformClick()
        End With
        Using book As New XLWorkbook(path)
            Dim sheet = book.Worksheet("Sheet1")
            Assert.Equal("Process Design Summary Sheet", sheet.Cell("A1").GetText())
            Assert.Equal("JOB REF.:   Test works", sheet.Cell("A3").GetText())
            Assert.Equal(0.1, sheet.Cell("D14").GetDouble())
            Assert.Equal("Reactor total vol. (m^3)   2,318.57", sheet.Cell("F18").GetText())
            Assert.Equal("Fe dose (gFe/PE.d)   2.70", sheet.Cell("A41").GetText())
        End Using

        ' No "Sheet1": the save fails with a message, and Excel is quit and lets go of the file.
        Using blank As New XLWorkbook()
            blank.AddWorksheet("Other")
            blank.SaveAs(path)
        End Using
        Assert.NotNull(Answering("", Sub() Forms.frmOutputF.Button1.PerformClick()))
        IO.File.Open(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
        IO.File.Delete(path)
    End Sub
End Class
