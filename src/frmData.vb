' Reads the influent design entries when OK is clicked, converts them to numbers and stores them
' in variables this form does not declare, so they outlive the form. It derives the flow Q from
' three of them, then closes this form and shows frmHome.
Option Explicit On
Public Class frmData

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Val turns blank or non-numeric text into 0 rather than failing. POP is the entry times
        ' 1000, so 5 becomes 5000.
        POP = Val(txtPE.Text) * 1000
        PEDWF = Val(txtDWF.Text)
        PWWF = Val(txtPWWF.Text)
        PEBOD = Val(txtBOD.Text)
        ' Each removal entry is a percentage turned into a fraction: 85 becomes 0.85.
        RBOD = Val(txtBODR.Text) / 100
        PECOD = Val(txtCOD.Text)
        RCOD = Val(txtCODR.Text) / 100
        PESS = Val(txtSS.Text)
        RSS = Val(txtSSR.Text) / 100
        PETKN = Val(txtTKN.Text)
        RTKN = Val(txtTKNR.Text) / 100
        PETP = Val(txtTP.Text)
        RTP = Val(txtTPR.Text) / 100

        ' For example, POP 5000, PEDWF 200 and PWWF 3 give 3,000,000 / 24000 = 125.
        Q = (POP * PEDWF * PWWF) / 24000

        Me.Close()
        frmHome.Show()


    End Sub

    Private Sub txtCODR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCODR.TextChanged

    End Sub

    Private Sub txtSS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSS.TextChanged

    End Sub

    Private Sub txtSSR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSSR.TextChanged

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub txtCOD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOD.TextChanged

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub txtBODR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBODR.TextChanged

    End Sub

    Private Sub txtBOD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBOD.TextChanged

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Load does no setup, so nothing is read until OK is clicked.
    ''' </summary>
    Private Sub frmData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
