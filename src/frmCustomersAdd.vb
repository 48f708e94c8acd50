' Adds one customer row to the Customer table from a data-entry form. The Save button and Ctrl+S
' run the same sequence: check the mandatory fields, fill empty optional fields with "--", ask for
' a Yes/No confirmation, run a parameterised insert over the form's single connection, then
' refresh the customer list on frmCustomer, clear the fields and close. Pressing Enter in the
' name, address and city boxes moves focus to the next box. Ctrl+C and the Close button both ask
' for confirmation, addressed by the user name shown on frmQuickLaunch, before closing.
Imports System.Data.SqlClient
Public Class frmCustomersAdd
#Region "Variables"
    ''' <summary>
    ''' One connection per form instance is reused by every save. Each save opens it only if it is
    ''' closed and closes it again in Finally, so it is not left open between saves.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations, where the Integer literals 1 and 0 convert to True and False.
    ''' </summary>
    Dim Flag As Boolean

#End Region
#Region "Functions and Subs Used"

    ''' <summary>
    ''' Only the form's direct child controls are visited, so a TextBox inside a panel or group box
    ''' would not be cleared. On Error Resume Next lets a failing late-bound x.Text assignment be
    ''' skipped.
    ''' </summary>
    Public Sub clearAllFields()
        'This Sub Clears All Fields on the Form
        On Error Resume Next
        Dim x As Object
        For Each x In Me.Controls
            If TypeOf x Is TextBox Or TypeOf x Is ComboBox Then
                x.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True when at least one mandatory field (name or city) is empty, so callers go on
    ''' only when it returns False. Both fields are checked every time, so each empty one is shaded
    ''' Silver and earlier shading is reset to White. For example, a filled name and an empty city
    ''' give name White, city Silver, one message box and True.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        'This Function Validated Textfields... It Ensures That There Are No Empty Mandatory Fields ..
        'It Checks if Error .. Did not Fill-in the mandatory textbox then Flag = false

        Flag = 1
            If Me.txtCustomerName.Text = "" Then
                Me.txtCustomerName.BackColor = Color.Silver
                Flag = 0
            Else
                Me.txtCustomerName.BackColor = Color.White
            End If
            If Me.txtCity.Text = "" Then
                Me.txtCity.BackColor = Color.Silver
                Flag = 0
            Else
                Me.txtCity.BackColor = Color.White
            End If
            If Flag = 0 Then
                MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
                Return True
            Else
                Return False
            End If
       
        
    End Function
#End Region
#Region "Event Hadlers and Coded Shortcuts"
    Private Sub txtCustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        ' Keys.Return is 13, the character code Enter produces, so Enter moves focus to the
        ' address box.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtAddress.Select()
        End If
    End Sub
    Private Sub txtCustomerName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

    End Sub
    Private Sub txtAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtCity.Select()
        End If
    End Sub
    Private Sub txtAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub
    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtPhoneNo.Select()
        End If
    End Sub
    Private Sub txtCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged

    End Sub
    ''' <summary>
    ''' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save. The save branch repeats
    ''' btnSave_Click step for step, so a change to one must also be made in the other.
    ''' </summary>
    Private Sub frmCustomersAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'Save form Record
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            'Validation
            If Not textfieldsValidations() Then
                Try
                    'Validation passed Now Save
                    If Me.txtAddress.Text = "" Then
                        ' The placeholder is written into the visible box before the confirmation,
                        ' so if the user answers No the box keeps showing "--".
                        Me.txtAddress.Text = "--"
                    End If

                    If Me.txtPhoneNo.Text = "" Then
                        Me.txtPhoneNo.Text = "--"
                    End If
                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' With no column list, the five parameters must follow the Customer
                        ' table's column order. Every value is sent as the box's text, so the
                        ' customer number reaches the database as a string.
                        str = "Insert Into Customer Values (@CustomerNo,@CustomerName,@Address,@City,@PhoneNo)"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@CustomerNo", Me.txtCustomerNo.Text)
                        cmd.Parameters.AddWithValue("@CustomerName", Me.txtCustomerName.Text)
                        cmd.Parameters.AddWithValue("@Address", Me.txtAddress.Text)
                        cmd.Parameters.AddWithValue("@City", Me.txtCity.Text)
                        cmd.Parameters.AddWithValue("@PhoneNo", Me.txtPhoneNo.Text)
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                        ' After the success message the customer table behind frmCustomer is
                        ' refilled, so the new row shows there before this form clears and closes.
                        MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                        'Refresh Customer Form Table
                        frmCustomer.CustomerTableAdapter.Fill(frmCustomer.PharmacyPro12DataSet.Customer)
                        'Clear all Fields After Saving Record
                        clearAllFields()
                        'now Close this Form
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    ' Any failure from opening, inserting or refreshing is only shown to the user,
                    ' and the form stays open with its entries so the save can be tried again.
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                Finally
                    ' Closing an already closed SqlConnection does nothing, so this is harmless
                    ' after the normal-path Close.
                    conn.Close()
                End Try

            End If

        End If
        'Exit form With Message box confirming Closing
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Ctrl+C closes only after Yes. The prompt is built from the user name label on
            ' frmQuickLaunch and this form's caption.
            If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmCustomersAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region
#Region "Save Button"
    ''' <summary>
    ''' Runs the same steps as the Ctrl+S branch of frmCustomersAdd_KeyDown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Validation
        If Not textfieldsValidations() Then
            Try
                'Validation passed Now Save
                If Me.txtAddress.Text = "" Then
                    Me.txtAddress.Text = "--"
                End If

                If Me.txtPhoneNo.Text = "" Then
                    Me.txtPhoneNo.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Insert Into Customer Values (@CustomerNo,@CustomerName,@Address,@City,@PhoneNo)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@CustomerNo", Me.txtCustomerNo.Text)
                    cmd.Parameters.AddWithValue("@CustomerName", Me.txtCustomerName.Text)
                    cmd.Parameters.AddWithValue("@Address", Me.txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", Me.txtCity.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", Me.txtPhoneNo.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    'Refresh Customer Form Table
                    frmCustomer.CustomerTableAdapter.Fill(frmCustomer.PharmacyPro12DataSet.Customer)
                    'Clear all Fields After Saving Record
                    clearAllFields()
                    'now Close this Form
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                conn.Close()
            End Try

        End If
    End Sub
#End Region
#Region "Close Button"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Asks the same confirmation as Ctrl+C, and closes only on Yes.
        If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
#End Region
End Class
