''' <summary>
''' First run, step 1: the administrator's account. Nothing is written here; frmSetupCompany inserts the
''' UserAccount row from these boxes at "Finish", so this form only hides itself.
''' </summary>
Public Class frmUserSetup
    Dim Flag As Boolean

    Private Function textfieldsValidations() As Boolean
        Flag = True
        For Each txt As TextBox In New TextBox() {txtUserName, txtFirstName, txtPassword, txtConfirmPassword}
            If txt.Text = "" Then
                ' Empty boxes turn dark slate blue, and errors go to lblError rather than a
                ' message box.
                txt.BackColor = Color.DarkSlateBlue
                Flag = False
            Else
                txt.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            lblError.Text = "Error! Please Fill-in The Highlighted Textfields! They Are Mandatory!"
            Return True
        ElseIf txtPassword.Text <> txtConfirmPassword.Text Then
            lblError.Text = "Error! The Passwords Do Not Match!"
            Return True
        Else : Return False
        End If
    End Function

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        If MsgBox("Are You Sure To Exit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If textfieldsValidations() = False Then
            lblError.Text = ""
            frmSetupCompany.Show()
            ' Hide, not Close, keeps this form and its boxes available for frmSetupCompany.
            Me.Hide()
        End If
    End Sub
End Class
