' Lets the user edit one customer's name, address, city and phone, and write them back to the
' Customer table by customer number. Ctrl+S and the Save button run the same steps. Blank address
' or phone becomes "--", the user confirms, a parameterized update runs on the shared connection,
' then the customer list on frmCustomer is refilled and this form closes. Pressing Enter moves
' focus down the fields, and Ctrl+C or the Close button closes the form after a confirmation
' prompt.
Imports System.Data.SqlClient

Public Class frmCustomersEdit
    ''' <summary>
    ''' Both save paths share this connection, and the Finally blocks close it again, so every save
    ''' starts with it closed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmCustomersEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' This path repeats btnSave_Click step for step, so a change to the update must be made in
        ' both places; Modifiers must equal Control alone, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                ' Blanks are replaced before the prompt, so after a cancel the boxes still show
                ' "--".
                If txtAddress.Text = "" Then txtAddress.Text = "--"
                If txtPhoneNo.Text = "" Then txtPhoneNo.Text = "--"

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The row is chosen by the text in txtCustomerNo; if no row matches, zero rows
                    ' change and the success message still shows.
                    str = "Update Customer Set CustomerName=@CustomerName,Address=@Address,City=@City,PhoneNo=@PhoneNo Where CustomerNo=@CustomerNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    cmd.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                    ' Opening a connection that is already open would throw, so it is opened only
                    ' when closed.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the grid source on frmCustomer so it shows the new values; this runs
                    ' only after the update succeeded.
                    frmCustomer.CustomerTableAdapter.Fill(frmCustomer.PharmacyPro12DataSet.Customer)
                    Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Any failure, from opening the connection to the refill, ends here with its
                ' message, and the form stays open.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                conn.Close()
            End Try
        End If
        ' The prompt starts with the user name taken from frmQuickLaunch's label and names this
        ' form by its caption.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub txtCustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerName.KeyPress
        ' Enter's character code 13 equals Keys.Return, so Enter moves focus from name to address,
        ' then city, then phone, where the chain ends.
        If Asc(e.KeyChar) = Keys.Return Then
            txtAddress.Select()
        End If
    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged
    End Sub

    Private Sub txtAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtCity.Select()
        End If
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtPhoneNo.Select()
        End If
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
    End Sub

    Private Sub frmCustomersEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same update, refill and close as the Ctrl+S path in frmCustomersEdit_KeyDown.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtAddress.Text = "" Then txtAddress.Text = "--"
            If txtPhoneNo.Text = "" Then txtPhoneNo.Text = "--"

            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Update Customer Set CustomerName=@CustomerName,Address=@Address,City=@City,PhoneNo=@PhoneNo Where CustomerNo=@CustomerNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                cmd.Parameters.AddWithValue("@CustomerNo", txtCustomerNo.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmCustomer.CustomerTableAdapter.Fill(frmCustomer.PharmacyPro12DataSet.Customer)
                Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form closes only on Yes; No leaves the edits in place and unsaved.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub
End Class
