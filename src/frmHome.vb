''' <summary>
''' Works as a navigation menu: each button hides this form and shows another form through its
''' default instance, so one screen is visible at a time while this form stays loaded, hidden, for
''' later reuse.
''' </summary>
Public Class frmHome

    Private Sub btnData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnData.Click
        ' Hiding rather than closing keeps this form's default instance and its state intact, so
        ' it can be shown again.
        Me.Hide()
        frmData.Show()


    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Me.Hide()
        frmProcessSel.Show()

    End Sub

    Private Sub btnDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesign.Click
        Me.Hide()
        frmProcessDesign.Show()

    End Sub

    Private Sub btnCycle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCycle.Click
        Me.Hide()
        frmCycle.Show()

    End Sub

    Private Sub btnOutputF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutputF.Click
        Me.Hide()
        frmOutputF.Show()

    End Sub

    Private Sub frmHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Hides the menu without opening any other form.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.Hide()

    End Sub
End Class
