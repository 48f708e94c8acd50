''' <summary>
''' Vendor picker of the purchase order: the picker of the purchase invoice, copying into frmPurchaseOrderAdd.
''' </summary>
Public Class frmPurchaseOrderAddSelectVendor
    Protected Overrides Sub SelectVendor(ByVal i As Integer)
        frmPurchaseOrderAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value & ""
        frmPurchaseOrderAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value & ""
        frmPurchaseOrderAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
    End Sub
End Class
