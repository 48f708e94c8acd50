''' <summary>
''' First run, last step: the store and the administrator exist; on to frmLogin.
''' </summary>
Public Class frmSetupComplete
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        frmLogin.Show()
        frmLogin.Activate()
        Me.Hide()
    End Sub
End Class
