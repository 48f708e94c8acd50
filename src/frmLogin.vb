Imports System.Data.SqlClient

''' <summary>
''' The start form. A first run (no row in UserAccount) goes to frmUserSetup; otherwise the user name and
''' password are checked against UserAccount and frmMain is shown. This form only hides itself, because
''' frmQuickLaunch reads txtUserName and the idle timer and log off show it again.
''' </summary>
Public Class frmLogin
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String

    Private Sub frmLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from UserAccount"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            conn.Close()
            If dt.Rows.Count = 0 Then
                frmUserSetup.Show()
                Me.Hide()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        If txtUserName.Text = "" Or txtPassword.Text = "" Then
            MsgBox("Please Enter User Name And Password!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from UserAccount Where UserName=@UserName And Password=@Password"
            Dim da As New SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", txtUserName.Text)
            da.SelectCommand.Parameters.AddWithValue("@Password", txtPassword.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            conn.Close()
            txtPassword.Text = ""
            If dt.Rows.Count = 0 Then
                MsgBox("Invalid User Name Or Password!", MsgBoxStyle.Critical)
                txtPassword.Select()
                Exit Sub
            End If
            Me.Hide()
            ' After log off or idle time frmMain is only hidden: show it again for the user now logged in.
            frmMain.Show()
            frmQuickLaunch.lblUserName.Text = dt.Rows(0).Item(1) & " (" & dt.Rows(0).Item(2) & ")"
            frmMain.txtdesig.Text = dt.Rows(0).Item(2)
            frmMain.txtUserName.Text = dt.Rows(0).Item(0)
            frmMain.txtPassword.Text = dt.Rows(0).Item(3)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtUserName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserName.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtPassword.Select()
        End If
    End Sub

    Private Sub txtPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            btnLogin_Click(sender, e)
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If MsgBox("Are You Sure To Exit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            End
        End If
    End Sub
End Class
