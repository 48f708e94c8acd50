Imports System.Data.SqlClient
''' <summary>
''' Adds one AccountMaster row made of the number, the name and the description. It then refreshes
''' the accounts list and closes.
''' </summary>
Public Class frmAccountsMasterAdd
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Blanks every TextBox and ComboBox that sits directly on the form; controls inside containers
    ''' are not reached. On Error Resume Next skips any control that refuses the assignment.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim x As Object
        For Each x In Me.Controls
            If TypeOf x Is TextBox Or TypeOf x Is ComboBox Then
                x.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True when the account name is empty; the box is highlighted silver.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        ' Only the name is checked. The account number is inserted as whatever text txtAccountNo
        ' holds.
        If txtAccountName.Text = "" Then
            txtAccountName.BackColor = Color.Silver
            Flag = False
        Else
            txtAccountName.BackColor = Color.White
        End If
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtAccountName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAccountName.KeyPress
        ' Asc of the pressed character is compared with Keys.Return (13), so Enter in the name box
        ' moves focus on to the description.
        If Asc(e.KeyChar) = Keys.Return Then
            txtDescription.Select()
        End If
    End Sub

    Private Sub frmAccountsMasterAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+S and Ctrl+C act only when Control is the sole modifier.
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
                If txtDescription.Text = "" Then
                    ' The placeholder is filled before the confirmation, so it stays even if the
                    ' user cancels.
                    txtDescription.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' With no column list, the three parameters must match the AccountMaster
                    ' columns in table order.
                    str = "Insert Into AccountMaster Values (@AccountNo,@AccountName,@Description)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                    cmd.Parameters.AddWithValue("@AccountName", txtAccountName.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    ' Opens only a closed connection, since opening an open one throws.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    ' Refills the accounts list through its default instance so the new account
                    ' appears there.
                    frmAccountsMaster.AccountMasterTableAdapter.Fill(frmAccountsMaster.PharmacyPro12DataSet.AccountMaster)
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Any error from the insert is shown, and the form stays open.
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
