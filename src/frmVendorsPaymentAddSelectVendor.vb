''' <summary>
''' Vendor picker of the vendor payment: the picker of the purchase invoice, copying into
''' frmVendorsPaymentAdd with the vendor's balance as the amount to pay.
''' </summary>
Public Class frmVendorsPaymentAddSelectVendor
    Protected Overrides Sub SelectVendor(ByVal i As Integer)
        frmVendorsPaymentAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value & ""
        frmVendorsPaymentAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value & ""
        frmVendorsPaymentAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
        frmVendorsPaymentAdd.txtAmountToPay.Text = dgrdItems.Item(5, i).Value & ""
        frmVendorsPaymentAdd.txtAmountPaid.Select()
    End Sub
End Class
