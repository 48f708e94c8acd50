' Lets the user pick a purchase to return, then copies that purchase and its vendor's balance into
' the default instance of frmPurchaseReturnAdd and closes. The grid starts from the designer
' dataset filled on load. Each of four text boxes then replaces the grid with a substring search
' on one Purchase column. A double-click, or the Select button after any grid click, first checks
' PurchaseReturn so that a purchase is not returned twice. All queries share one connection, which
' is opened on demand and closed when the form closes.
Imports System.Data.SqlClient
Public Class frmPurchaseReturnAddSelectPurchase
    ''' <summary>
    ''' Shared by every handler. It is opened only when found Closed and stays open between queries
    ''' until FormClosed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by any click on the grid and checked by btnSelect. Once True, it stays True for the life
    ''' of the form.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmPurchaseReturnAddSelectPurchase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub frmPurchaseReturnAddSelectPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initial unfiltered list. The TextChanged handlers later point the grid at their own
        ' DataTable instead of this dataset.
        Me.PurchaseTableAdapter.Fill(Me.PharmacyPro12DataSet.Purchase)
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Substring match on PurchaseNo. For example, typing 12 matches 112 and 1203. Empty
            ' text gives '%%', which matches every row whose PurchaseNo is not null.
            Dim da As New SqlDataAdapter("Select * from Purchase where PurchaseNo LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Despite the box's name, this searches PurchaseDate, so the date is matched through
            ' its text form.
            Dim da As New SqlDataAdapter("Select * from Purchase where PurchaseDate LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click
    End Sub
    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same substring search, applied to the Period column.
            Dim da As New SqlDataAdapter("Select * from Purchase where Period LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemType.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click
    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same substring search, applied to VendorName.
            Dim da As New SqlDataAdapter("Select * from Purchase where VendorName LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtManufacturer.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Purchase")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click arms the Select button, even when it lands outside a row.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' Code for adding data into Purchase Return Form

        Dim da As SqlDataAdapter
        Dim dt As DataTable

        Try
            ' CurrentRow is Nothing when the grid has no rows, which throws here and is reported
            ' by the Catch.
            Dim curRow As Integer = dgrdItems.CurrentRow.Index
            ' The invoice number is written before the duplicate check, so it stays on the target
            ' form even when the purchase is rejected as already returned.
            frmPurchaseReturnAdd.txtPurchaseInvoiceNo.Text = Me.dgrdItems.Item(0, curRow).Value

            'Code Block For Check That PO No Exists Already or Not
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' A purchase counts as returned when a PurchaseReturn row has PurchaseNo equal to
            ' this purchase number.
            str = "Select * from PurchaseReturn Where PurchaseNo=@PurchaseNo"
            da = New SqlDataAdapter(str, conn)
            ' Binds the raw cell value, so the parameter type follows the grid column's type.
            da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, curRow).Value)
            dt = New DataTable
            da.Fill(dt)
            ' Zero matching rows means this purchase has not been returned yet, so it may be
            ' selected.
            If dt.Rows.Count() = 0 Then
                ' Cells are read by index and follow the column order of Purchase as returned by
                ' Select *. Column 0 is the purchase number, 1 the date, 3 the vendor number, 4
                ' the vendor name and 5 the address.
                frmPurchaseReturnAdd.dtpPurchaseDate.Text = dgrdItems.Item(1, curRow).Value
                frmPurchaseReturnAdd.txtVendorNo.Text = dgrdItems.Item(3, curRow).Value
                frmPurchaseReturnAdd.txtVendorName.Text = dgrdItems.Item(4, curRow).Value
                frmPurchaseReturnAdd.txtAddress.Text = dgrdItems.Item(5, curRow).Value

                'Code for placing value into Balance Amount text box
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The vendor's Amount becomes the balance shown on the return form. It is looked
                ' up by the vendor number from cell 3.
                str = "Select Amount From Vendor Where VendorNo=@VendorNo"
                da = New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@VendorNo", dgrdItems.Item(3, curRow).Value)
                dt = New DataTable
                da.Fill(dt)
                ' A vendor with no Vendor row makes Rows(0) throw. The Catch then shows the error and
                ' ends the handler with the dialog still open and the vendor fields already filled.
                frmPurchaseReturnAdd.txtBalanceAmount.Text = dt.Rows(0)(0)
                ' The form is closed only on success, and FormClosed then closes the shared
                ' connection.
                Close()
            Else
                MsgBox("This Purchase No Already Returned", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Code for adding data into Purchase Return Form
        If Flag = True Then
            Dim da As SqlDataAdapter
            Dim dt As DataTable

            Try
                Dim curRow As Integer = dgrdItems.CurrentRow.Index
                frmPurchaseReturnAdd.txtPurchaseInvoiceNo.Text = Me.dgrdItems.Item(0, curRow).Value

                'Code Block For Check That PO No Exists Already or Not
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from PurchaseReturn Where PurchaseNo=@PurchaseNo"
                da = New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, curRow).Value)
                dt = New DataTable
                da.Fill(dt)
                If dt.Rows.Count() = 0 Then
                    frmPurchaseReturnAdd.dtpPurchaseDate.Text = dgrdItems.Item(1, curRow).Value
                    frmPurchaseReturnAdd.txtVendorNo.Text = dgrdItems.Item(3, curRow).Value
                    frmPurchaseReturnAdd.txtVendorName.Text = dgrdItems.Item(4, curRow).Value
                    frmPurchaseReturnAdd.txtAddress.Text = dgrdItems.Item(5, curRow).Value

                    'Code for placing value into Balance Amount text box
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Select Amount From Vendor Where VendorNo=@VendorNo"
                    da = New SqlDataAdapter(str, conn)
                    da.SelectCommand.Parameters.AddWithValue("@VendorNo", dgrdItems.Item(3, curRow).Value)
                    dt = New DataTable
                    da.Fill(dt)
                    ' In this path a missing Vendor row, or any other exception, shows no message,
                    ' because the Catch below is empty. The form simply stays open with whatever
                    ' fields were already copied.
                    frmPurchaseReturnAdd.txtBalanceAmount.Text = dt.Rows(0)(0)
                    Close()
                Else
                    MsgBox("This Purchase No Already Returned", MsgBoxStyle.Critical)
                End If

            Catch ex As Exception

            End Try
        Else
            ' Shown only while no grid click has happened since the form opened.
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If

    End Sub
End Class
