' Edits one existing Vendor row. The form's text boxes hold the vendor's values, and three
' triggers run the same save steps: Ctrl+S, Enter in the balance box, and the Save button. Those
' steps fill blank Address, Phone and Balance with placeholders, ask for confirmation, send a
' parameterized UPDATE keyed on the vendor number, refill the vendor list's table through
' frmVendors' adapter, and close this form. All three save paths share one connection field.
' Ctrl+C and the Close button each ask before closing.
Imports System.Data.SqlClient
Public Class frmVendorsEdit

    ''' <summary>
    ''' Opened only when a save needs it and closed right after the update runs. If the update
    ''' throws, the close after it is skipped, so FormClosed closes it again.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the UPDATE text, which is reassigned to the same statement before each save.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmVendorsEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S saves. The Modifiers check needs Control alone, so Ctrl+Shift+S does nothing
        ' here.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                ' The placeholders are written into the boxes themselves, so they stay visible
                ' even if the user then cancels. For example, an empty balance box shows 0.00
                ' after a cancelled save.
                If txtAddress.Text = "" Then
                    txtAddress.Text = "--"
                End If
                If txtPhoneNo.Text = "" Then
                    txtPhoneNo.Text = "--"
                End If
                If txtBalAmount.Text = "" Then
                    txtBalAmount.Text = "0.00"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Only the row whose VendorNo equals txtVendorNo's text is changed. The
                    ' affected-row count from ExecuteNonQuery is not read, so the success message
                    ' follows any update that does not throw.
                    str = "Update Vendor Set VendorName=@VendorName,Address=@Address,City=@City,PhoneNo=@PhoneNo,Amount=@Amount Where VendorNo=@VendorNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtBalAmount.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    ' The state check lets a connection left open by an earlier failed save be
                    ' reused, because calling Open on an already open SqlConnection throws.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the Vendor table of frmVendors' default instance, so the edited
                    ' values show in that form once this one closes.
                    frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Any failure in the steps above, such as opening the connection or running the
                ' update, ends here. The form stays open with the entered values, ready for
                ' another attempt.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Ctrl+C asks for confirmation, addressing the user by the text of frmQuickLaunch's
        ' lblUserName, then closes the form.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmVendorsEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Puts the caret in the name box on load, so typing starts at the first field of the Enter
        ' chain described below.
        txtVendorName.Select()
    End Sub

    Private Sub frmVendorsEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing an already closed connection is harmless. This call covers a connection left
        ' open when a save threw before its own Close.
        conn.Close()
    End Sub

    Private Sub txtVendorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress
        ' Enter moves Name to Address, City to Phone and Phone to Balance.
        ' Address has no Enter handler, so the chain resumes at City.
        If Asc(e.KeyChar) = Keys.Return Then
            txtAddress.Select()
        End If
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtPhoneNo.Select()
        End If
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged

    End Sub

    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtBalAmount.Select()
        End If
    End Sub

    Private Sub txtPhoneNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhoneNo.TextChanged

    End Sub

    ''' <summary>
    ''' Enter in the balance box, the last field of the chain, saves rather than moving focus. It
    ''' repeats the Ctrl+S steps line for line, so a change to one save path must be copied to the
    ''' other two.
    ''' </summary>
    Private Sub txtBalAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBalAmount.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If txtAddress.Text = "" Then
                    txtAddress.Text = "--"
                End If
                If txtPhoneNo.Text = "" Then
                    txtPhoneNo.Text = "--"
                End If
                If txtBalAmount.Text = "" Then
                    txtBalAmount.Text = "0.00"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Update Vendor Set VendorName=@VendorName,Address=@Address,City=@City,PhoneNo=@PhoneNo,Amount=@Amount Where VendorNo=@VendorNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtBalAmount.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtBalAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBalAmount.TextChanged

    End Sub

    ''' <summary>
    ''' Asks for confirmation with the same message as Ctrl+C; answering No leaves the form and its
    ''' edits untouched.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Same save steps as Ctrl+S and Enter in the balance box. A Yes answer ends with the list
        ' refilled and the form closed, and a No answer keeps the placeholders already written
        ' into the boxes.
        Try
            If txtAddress.Text = "" Then
                txtAddress.Text = "--"
            End If
            If txtPhoneNo.Text = "" Then
                txtPhoneNo.Text = "--"
            End If
            If txtBalAmount.Text = "" Then
                txtBalAmount.Text = "0.00"
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Update Vendor Set VendorName=@VendorName,Address=@Address,City=@City,PhoneNo=@PhoneNo,Amount=@Amount Where VendorNo=@VendorNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                cmd.Parameters.AddWithValue("@Amount", txtBalAmount.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub
End Class
