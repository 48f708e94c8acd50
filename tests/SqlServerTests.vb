Imports System.IO

''' <summary>The SQL Server stand-in, through SqlClient as the forms use it.</summary>
Public Class SqlServerTests
    Private Shared Function Open() As SqlConnection
        Dim c As New SqlConnection(BrabeDex.My.MySettings.Default.BriraVex14ConnectionString)
        c.Open()
        Return c
    End Function

    <Fact>
    Public Sub ParametersOfEachTypeRoundTrip()
        Db.Clear("Items", "SubItems")
        Dim image(20000) As Byte
        Call New Random(1).NextBytes(image)
        Using conn = Open()
            Dim cmd As New SqlCommand("Insert Into Items Values (@ItemNo,@ItemTypes,@Mfg,@Name,@Barcode,@Notes)", conn)
            cmd.Parameters.AddWithValue("@ItemNo", "10001")
            cmd.Parameters.AddWithValue("@ItemTypes", "Tablet")
            cmd.Parameters.AddWithValue("@Mfg", "Acme")
            cmd.Parameters.Add(New SqlParameter("@Name", SqlDbType.VarChar, 50)).Value = "Paracetamol"
            cmd.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.Binary)).Value = image
            cmd.Parameters.AddWithValue("@Notes", "ü €")
            Assert.Equal(1, cmd.ExecuteNonQuery())
            cmd = New SqlCommand("Insert Into SubItems Values (@ItemNo,@Name,@Batch,@Cost,@Sell,@Qty,@Expiry,@Value)", conn)
            cmd.Parameters.AddWithValue("@ItemNo", "10001")
            cmd.Parameters.AddWithValue("@Name", "Paracetamol")
            cmd.Parameters.AddWithValue("@Batch", "B1")
            cmd.Parameters.AddWithValue("@Cost", 2.5D)
            cmd.Parameters.AddWithValue("@Sell", 3.75D)
            cmd.Parameters.AddWithValue("@Qty", 40)
            cmd.Parameters.AddWithValue("@Expiry", New Date(2030, 1, 31))
            cmd.Parameters.AddWithValue("@Value", 100D)
            cmd.ExecuteNonQuery()
        End Using
        Dim items = Db.Query("Select * from Items Where ItemNo=@p0", "10001")
        Assert.Equal("Paracetamol", items.Rows(0)("MedicineName"))
        Assert.Equal("ü €", items.Rows(0)("AdditionalNotes"))
        Assert.Equal(image, CType(items.Rows(0)("Barcoding"), Byte()))
        Dim batch = Db.Query("Select * from SubItems Where ItemNo=@p0 And Qty > @p1", "10001", 39).Rows(0)
        Assert.Equal(3.75D, batch("SellingPrice"))
        Assert.Equal(40, batch("Qty"))
        Assert.Equal("2030/01/31", batch("ExpiryDate"))
    End Sub

    <Fact>
    Public Sub LikeWithConcatenatedParameterFindsPart()
        Db.Clear("Doctor")
        Db.Exec("Insert Into Doctor (DoctorNo, FullName) Values ('1','John Carter'), ('2','Ann Smith')")
        Dim found = Db.Query("Select * from Doctor Where FullName LIKE '%' + @p0 + '%'", "cart")
        Assert.Equal("1", Assert.Single(found.Rows.Cast(Of DataRow)())("DoctorNo"))
    End Sub

    <Fact>
    Public Sub FailingStatementRaisesSqlExceptionWithSqlText()
        Dim ex = Assert.Throws(Of SqlException)(Sub() Db.Exec("Update Purchase Set NoSuchColumn=@p0", "1"))
        Assert.Contains("no such column: NoSuchColumn", ex.Message)
        ex = Assert.Throws(Of SqlException)(Sub() Db.Exec("Insert Into Vendor Values ('9','V','A','C','P','abc')"))
        Assert.Contains("converting data type nvarchar to numeric", ex.Message)
    End Sub

    <Fact>
    Public Sub TwoOpenConnectionsSeeEachOthersWrites()
        Db.Clear("TaxGroup")
        Using a = Open(), b = Open()
            Dim ins As New SqlCommand("Insert Into TaxGroup Values (@Id,'VAT','5','')", a)
            ins.Parameters.AddWithValue("@Id", "1")
            ins.ExecuteNonQuery()
            Using r = New SqlCommand("Select TaxName from TaxGroup", b).ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal("VAT", r.GetString(0))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsRowsBack()
        Db.Clear("Customer")
        Db.Exec("Insert Into Customer Values ('10001','Kept','A','C','1')")
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".bak")
        Db.Exec("BACKUP DATABASE BriraVex14 TO DISK = '" & file & "'")
        Assert.True(IO.File.Exists(file))
        Db.Clear("Customer")
        Db.Exec("RESTORE DATABASE BriraVex14 FROM DISK = '" & file & "'")
        Assert.Equal("Kept", Db.Query("Select CustomerName from Customer").Rows(0)(0))
    End Sub
End Class
