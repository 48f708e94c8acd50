''' <summary>
''' Vendor picker of the administrator's purchase order edit: the picker of the purchase invoice,
''' copying into frmPurchaseOrderEdit_Admin.
''' </summary>
Public Class frmPurchaseOrderEdit_AdminSelectVendor
    Protected Overrides Sub SelectVendor(ByVal i As Integer)
        frmPurchaseOrderEdit_Admin.txtVendorNo.Text = dgrdItems.Item(0, i).Value & ""
        frmPurchaseOrderEdit_Admin.txtVendorName.Text = dgrdItems.Item(1, i).Value & ""
        frmPurchaseOrderEdit_Admin.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
    End Sub
End Class
