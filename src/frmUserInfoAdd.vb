Imports System.Data.SqlClient
''' <summary>
''' A dialog that inserts one UserAccount row, refreshes the list on frmUserInfo and closes; a
''' failed or cancelled save leaves the form open with its entries.
''' </summary>
Public Class frmUserInfoAdd
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Public Sub clearAllFields()
        ' Only the form's direct child controls are visited, so a TextBox or ComboBox inside a
        ' panel or group box keeps its text; an error on any one control is skipped.
        On Error Resume Next
        Dim x As Object
        For Each x In Me.Controls
            If TypeOf x Is TextBox Or TypeOf x Is ComboBox Then
                x.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True when a mandatory field is empty (highlighted silver) or the two passwords differ.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        ' Designation is a ComboBox, so the list is typed as Control to read Text and set
        ' BackColor on all five.
        For Each c As Control In New Control() {txtUserName, txtFirstName, cboDesignation, txtPassword, txtConfirmPassword}
            If c.Text = "" Then
                c.BackColor = Color.Silver
                Flag = False
            Else
                c.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If
        ' Passwords are compared only once every box is filled, and only the confirm box is
        ' highlighted on a mismatch.
        If txtPassword.Text <> txtConfirmPassword.Text Then
            txtConfirmPassword.BackColor = Color.Silver
            MsgBox("Error! Password And Confirm Password Do Not Match!", MsgBoxStyle.Critical)
            Return True
        End If
        Return False
    End Function

    Private Sub frmUserInfoAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            btnSave_Click(sender, e)
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            btnClose_Click(sender, e)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not textfieldsValidations() Then
            Try
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Values are positional: user name, full name, designation and password, in
                    ' the table's column order.
                    str = "Insert Into UserAccount Values (@UserName,@FullName,@Designation,@Password)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                    cmd.Parameters.AddWithValue("@FullName", txtFirstName.Text)
                    cmd.Parameters.AddWithValue("@Designation", cboDesignation.Text)
                    cmd.Parameters.AddWithValue("@Password", txtPassword.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    ' Refilling frmUserInfo's dataset makes its list show the new user without
                    ' reopening it.
                    frmUserInfo.UserAccountTableAdapter.Fill(frmUserInfo.PharmacyPro12DataSet.UserAccount)
                    ' The boxes are emptied before closing, so this entry is not shown again if
                    ' the same instance is displayed later.
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
