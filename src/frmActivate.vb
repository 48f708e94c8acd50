''' <summary>
''' Activation: the serial key is handed to the software lock (Module1.SL), which decides.
''' </summary>
Public Class frmActivate
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        If txtSerialKey.Text = "" Then
            MsgBox("Please Enter The Serial Key!", MsgBoxStyle.Exclamation)
        ElseIf SL.Register(txtSerialKey.Text) Then
            MsgBox("Software Activated Successfully!", MsgBoxStyle.Information)
            Me.Close()
        Else
            MsgBox("Invalid Serial Key! The Software Is Not Activated.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
