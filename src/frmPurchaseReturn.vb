Imports System.Data.SqlClient
''' <summary>
''' List of purchase returns. Add New reserves the next return number in PurchaseReturnId and opens
''' frmPurchaseReturnAdd; a double-click shows the return in frmPurchaseReturnEdit.
''' </summary>
Public Class frmPurchaseReturn
    ''' <summary>
    ''' Used only by btnAddNew_Click, which closes it before opening the add form.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String

    Private Sub frmPurchaseReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset that the grid shows.
        Me.PurchaseReturnTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseReturn)
    End Sub

    Private Sub frmPurchaseReturn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' PerformClick raises Click only while the button is enabled and visible. Ctrl+N and
        ' Ctrl+C must be pressed with no other modifier.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew.PerformClick()
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose.PerformClick()
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The cap applies only when SL.isRegistered is False. It counts every PurchaseReturn
            ' row, and at 5 or more it shows the two forms and exits before any number is
            ' reserved.
            If SL.isRegistered = False Then
                Dim da As New SqlDataAdapter("Select * from PurchaseReturn", conn)
                Dim dt As New DataTable
                da.Fill(dt)
                If dt.Rows.Count >= 5 Then
                    MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                    frmTrial.ShowDialog()
                    frmActivate.ShowDialog()
                    Exit Sub
                End If
            End If
            ' Sorting in descending order puts the highest reserved number in row 0.
            str = "Select * from PurchaseReturnId ORDER BY PurchaseReturnNo DESC"
            Dim da1 As New SqlDataAdapter(str, conn)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            ' Numbering starts at 10001; otherwise it is the highest number plus one.
            If dt1.Rows.Count = 0 Then
                frmPurchaseReturnAdd.txtPurchaseReturnNo.Text = "10001"
            Else
                ' The 1 is added to the cell value before Val converts it. For example, a highest
                ' value of 10007 gives 10008.
                frmPurchaseReturnAdd.txtPurchaseReturnNo.Text = Val(dt1.Rows(0).Item(0) + 1)
            End If
            ' The number is reserved in PurchaseReturnId before the form opens. It stays used
            ' whether or not the return is saved, and the next Add New gets the number after it.
            str = "Insert Into PurchaseReturnId Values (@ReturnNo)"
            Dim cmd As New SqlCommand(str, conn)
            cmd.Parameters.AddWithValue("@ReturnNo", frmPurchaseReturnAdd.txtPurchaseReturnNo.Text)
            cmd.ExecuteNonQuery()
            ' The connection is closed before the modal form so it is not held open while the form
            ' is shown.
            conn.Close()
            ' The return number is already in the add form's box when it opens.
            frmPurchaseReturnAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' Columns follow the PurchaseReturn table: 0 PurchaseReturnNo, 1 ReturnDate, 2 Period,
            ' 3 PurchaseNo, 4 PurchaseDate, 5 VendorNo, 6 VendorName, 7 Address, 8 AmountReturn, 9 Tax,
            ' 10 AdditionalTax, 11 TotalAmountReturn, 12 Notes.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' The edit form's boxes are filled before ShowDialog, so the values are in place when
            ' it opens.
            frmPurchaseReturnEdit.txtPurchaseReturnNo.Text = dgrdItems.Item(0, i).Value & ""
            ' The pickers take the cell values as text and parse them into their dates.
            frmPurchaseReturnEdit.dtpDate.Text = dgrdItems.Item(1, i).Value & ""
            frmPurchaseReturnEdit.dtpMonth.Text = dgrdItems.Item(2, i).Value & ""
            frmPurchaseReturnEdit.txtPurchaseInvoiceNo.Text = dgrdItems.Item(3, i).Value & ""
            frmPurchaseReturnEdit.dtpPurchaseDate.Text = dgrdItems.Item(4, i).Value & ""
            frmPurchaseReturnEdit.txtVendorNo.Text = dgrdItems.Item(5, i).Value & ""
            frmPurchaseReturnEdit.txtVendorName.Text = dgrdItems.Item(6, i).Value & ""
            frmPurchaseReturnEdit.txtAddress.Text = dgrdItems.Item(7, i).Value & ""
            frmPurchaseReturnEdit.txtAmount.Text = dgrdItems.Item(8, i).Value & ""
            frmPurchaseReturnEdit.txtTax.Text = dgrdItems.Item(9, i).Value & ""
            frmPurchaseReturnEdit.txtAdditionalTax.Text = dgrdItems.Item(10, i).Value & ""
            frmPurchaseReturnEdit.txtTotalAmount.Text = dgrdItems.Item(11, i).Value & ""
            frmPurchaseReturnEdit.txtDescription.Text = dgrdItems.Item(12, i).Value & ""
            frmPurchaseReturnEdit.ShowDialog()
        Catch ex As Exception
            ' For example, a double-click when the grid has no current row lands here.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' A No answer keeps the list open.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
