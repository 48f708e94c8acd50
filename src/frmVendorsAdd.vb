Imports System.Data.SqlClient
''' <summary>
''' A modal dialog opened by frmVendors with the next vendor number already in its number box; it
''' inserts one Vendor row and refreshes that form's list.
''' </summary>
Public Class frmVendorsAdd
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Public Sub clearAllFields()
        ' Only direct child TextBoxes are cleared, including the number box, which frmVendors
        ' fills again before each ShowDialog; errors on single controls are skipped.
        On Error Resume Next
        Dim x As Object
        For Each x In Me.Controls
            If TypeOf x Is TextBox Then
                x.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when vendor name or city is empty; both are highlighted at once.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If Me.txtVendorName.Text = "" Then
            Me.txtVendorName.BackColor = Color.Silver
            Flag = False
        Else
            Me.txtVendorName.BackColor = Color.White
        End If
        If Me.txtCity.Text = "" Then
            Me.txtCity.BackColor = Color.Silver
            Flag = False
        Else
            Me.txtCity.BackColor = Color.White
        End If
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If
        Return False
    End Function

    Private Sub frmVendorsAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            btnSave_Click(sender, e)
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            btnClose_Click(sender, e)
        End If
    End Sub

    Private Sub frmVendorsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus starts on the name box, since frmVendors has already filled the number box.
        txtVendorName.Select()
    End Sub

    Private Sub txtVendorName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendorName.KeyPress
        ' Enter is detected by comparing the character code with Keys.Return and moves focus: name
        ' to address, city to phone, phone to balance; the address box has no such handler.
        If Asc(e.KeyChar) = Keys.Return Then txtAddress.Select()
    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then txtPhoneNo.Select()
    End Sub

    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then txtBalAmount.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not textfieldsValidations() Then
            Try
                ' Address and phone are optional and saved as "--"; these defaults are set before
                ' the confirmation, so they stay in the boxes after a cancel.
                If txtAddress.Text = "" Then txtAddress.Text = "--"
                If txtPhoneNo.Text = "" Then txtPhoneNo.Text = "--"
                ' The opening balance is what is owed to the vendor; vendor payments lower it.
                If txtBalAmount.Text = "" Then txtBalAmount.Text = "0.00"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Values are positional: number, name, address, city, phone and balance, in
                    ' the table's column order.
                    str = "Insert Into Vendor Values (@VendorNo,@VendorName,@Address,@City,@PhoneNo,@Amount)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    ' Val reads the leading number and stops at the first character it cannot use,
                    ' so "1500.50" gives 1500.5, "1,500" gives 1 and "abc" gives 0.
                    cmd.Parameters.AddWithValue("@Amount", Val(txtBalAmount.Text))
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    ' Refilling frmVendors' Vendor table lets its list show the new vendor.
                    frmVendors.VendorTableAdapter.Fill(frmVendors.PharmacyPro12DataSet.Vendor)
                    ' Close hides rather than disposes a form shown with ShowDialog, so clearing
                    ' first keeps the next Add New from showing this entry.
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
        ' Closing asks first, addressing the user named on frmQuickLaunch.
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
