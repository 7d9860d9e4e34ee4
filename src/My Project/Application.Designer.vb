Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SBR.frmHome
        End Sub
    End Class
End Namespace
