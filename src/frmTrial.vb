''' <summary>
''' Shown when a list refuses a sixth record while the software is not activated; frmActivate follows.
''' </summary>
Public Class frmTrial
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
