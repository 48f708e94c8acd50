Imports System.Data.SqlClient

''' <summary>
''' Vendor picker for the purchase invoice. Each search box filters on its own column, and the chosen
''' row is copied into frmPurchaseInvoiceAdd; the other vendor pickers inherit this form and copy into
''' their own caller.
''' </summary>
Public Class frmPurchaseInvoiceAddSelectVendor
    ''' <summary>
    ''' The connection is kept open across searches, which run on every keystroke, and is closed
    ''' when the form closes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim Flag As Boolean

    Private Sub frmPurchaseInvoiceAddSelectVendor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' This closes the connection that Search opened.
        conn.Close()
    End Sub

    Private Sub frmPurchaseInvoiceAddSelectVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' False means no row has been picked yet. Select then needs a click or double-click on the
        ' grid first.
        Flag = False
        ' An empty text becomes LIKE '%%', which lists every vendor whose VendorNo is not null.
        Search("VendorNo", "")
    End Sub

    Private Sub Search(ByVal column As String, ByVal text As String)
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Only the search text is a parameter. The column name is placed into the SQL text and
            ' comes from the fixed literals in the handlers. With % on both sides, searching "12"
            ' matches any value that contains 12.
            Dim da As New SqlDataAdapter("Select * from Vendor where " & column & " LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", text)
            Dim ds As New DataSet
            da.Fill(ds, "Vendor")
            ' Each call rebinds the grid to a fresh DataSet, once for every keystroke.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged
        Search("VendorNo", txtVendorNo.Text)
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Search("VendorName", txtVendorName.Text)
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' A single click only marks that a row was chosen. CurrentRow still decides which row is
        ' copied.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Flag = True
        ' PerformClick runs btnSelect_Click, so a double-click copies the row and closes the
        ' picker.
        btnSelect.PerformClick()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' A check on CurrentRow alone would not be enough: the grid starts with a current row
        ' after loading, and an empty search result leaves none.
        If Flag = False Or dgrdItems.CurrentRow Is Nothing Then
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Columns follow the Vendor table: 0 VendorNo, 1 VendorName, 2 Address, 3 City, 4 PhoneNo, 5 Amount.
        SelectVendor(dgrdItems.CurrentRow.Index)
        ' Closes only after SelectVendor has filled the caller's boxes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Overridable so that pickers inheriting this form can send the row to their own caller. The
    ''' base version fills frmPurchaseInvoiceAdd. i is the grid row index.
    ''' </summary>
    Protected Overridable Sub SelectVendor(ByVal i As Integer)
        frmPurchaseInvoiceAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value & ""
        frmPurchaseInvoiceAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value & ""
        ' Joins the address and city columns. For example, "A" and "B" become "A, B".
        frmPurchaseInvoiceAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
        ' The vendor's balance, which the invoice's save raises by the invoice total.
        frmPurchaseInvoiceAdd.txtBalanceAmount.Text = dgrdItems.Item(5, i).Value & ""
        ' Moves the focus to the caller's item box so item entry can start at once.
        frmPurchaseInvoiceAdd.txtItemNo.Select()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
