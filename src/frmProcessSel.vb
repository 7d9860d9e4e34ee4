''' <summary>
''' Copies the form's entries into settings declared outside this class when OK is pressed, then
''' closes and shows the home form. The cell count is checked first and the remaining boxes go
''' through Val, so blank boxes become 0. Phosphorus handling depends on PETP, PEBOD and PEDWF
''' already holding values. Either it works out the chemically removed share for the chosen Fe or Al
''' dose from an entered effluent target, or it works out the target from no chemical removal. The
''' other handlers are empty.
''' </summary>
Public Class frmProcessSel
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Val returns 0 for blank or non-numeric text instead of throwing. A count under 2 is not
        ' stored, and the form stays open for another.
        Dim CellCount As Integer = Val(txtCellNum.Text)
        If CellCount < 2 Then
            MsgBox("No. of cells must be 2 or greater")
            Exit Sub
        End If
        CellNum = CellCount
        DSVI = Val(txtDSVI.Text)
        afactor = Val(txtalfaF.Text)
        DOX = Val(TxtDO.Text)
        CT = Val(txtCT.Text)
        KFactor = Val(txtKFactor.Text)
        Depth = Val(txtDepth.Text)
        SIS = Val(TxtSIS.Text)
        MaxMLSS = Val(TxtMaxMLSS.Text)
        ' Primary-settling values count only when its box is ticked; otherwise both are zeroed.
        If CBoxPSed.Checked = True Then
            PST = Val(txtPSTRT.Text)
            NPST = Val(txtNPST.Text)
        Else
            PST = 0
            NPST = 0
        End If

        ' ProcSel and ASCat change only for a checked button, so with none checked they keep their
        ' earlier values.
        If rdbC.Checked = True Then
            ProcSel = 1
            ASCat = "Non-nitrifying process"
        End If

        If rdbN.Checked = True Then
            ProcSel = 2
            ASCat = "Nitrifying process"
        End If

        If rdbNR.Checked = True Then
            ProcSel = 3
            ASCat = "Nitrogen-removal process"
        End If

        BioPU = 0.01
        If txtEP.Text = "" Then
            EPNS = "Not specified"
        Else
            EPNS = txtEP.Text
        End If

        ' An unticked box leaves no dose or precipitant from an earlier visit.
        PEFeDose = 0
        PEAlDose = 0
        MP = 0
        If txtEP.Text <> "" Then
            EP = Val(txtEP.Text)
            ' With PETP 8, PEBOD 200, PEDWF 1000 and EP 1, ChemP is 8 - 2 - 1 = 5, giving a Fe
            ' dose of 2.7 * 5 = 13.5.
            ChemP = PETP - BioPU * PEBOD - PEDWF * EP / 1000
            If CBoxFe.Checked = True Then
                PEFeDose = 2.7 * ChemP
                MP = 6.58
            End If
            ' When both boxes are ticked, both doses are set but MP ends at 5.19 because this test
            ' runs last.
            If CBoxAl.Checked = True Then
                PEAlDose = 1.31 * ChemP
                MP = 5.19
            End If
            MPrecip = MP * ChemP
        Else
            ' With the same inputs, EP = (8 - 2) * 1000 / 1000 = 6, the value at which ChemP would
            ' be zero.
            EP = (PETP - PEBOD * BioPU) * 1000 / PEDWF
            MPrecip = 0
        End If
        Me.Close()
        frmHome.Show()

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub txtEP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEP.TextChanged

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub CBoxAl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBoxAl.CheckedChanged

    End Sub

    Private Sub CBoxFe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBoxFe.CheckedChanged

    End Sub

    Private Sub CBoxASel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmProcessSel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
