Imports BrabeDex.My

Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowShowsTheStoreFromTheDatabase()
        Db.Clear("StoreInfo")
        Db.Exec("Insert Into StoreInfo Values (@p0,'1 Main Road','Springfield','ST','12345','Country','555','TIN','DL','--','5','--','2','shop@example.com')", "Test Pharmacy")
        Dim name = Ui.Run(Function()
                              MyProject.Forms.frmMain.Show()
                              ' The label is read only after Show, so the test expects that
                              ' showing frmMain fills lblCompanyName with the store name inserted
                              ' above, Test Pharmacy.
                              Return MyProject.Forms.frmMain.lblCompanyName.Text
                          End Function)
        Assert.Equal("Test Pharmacy", name)
    End Sub
End Class
