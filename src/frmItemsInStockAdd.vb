' Collects a new stock item and its batches and writes them to the database. Each batch goes into
' SubItems as soon as Enter is pressed in the quantity box. The item itself goes into Items when
' the Save button or F4 is used. Typing the medicine name derives the item number, which also
' drives the barcode control whose image is stored with the item. Enter keys and combo selections
' move focus along a fixed chain (item type, manufacturer, medicine name, batch, cost, selling
' price, expiry, quantity), so a batch is committed at the end of the chain.
Imports System.IO
Imports System.Data.SqlClient

Public Class frmItemsInStockAdd
    ''' <summary>
    ''' Shared connection used only by the batch insert; it is opened on demand and closed again in
    ''' that handler's Finally block.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of the batch insert.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations; it becomes False as soon as any required field is found empty.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Connection string for the item inserts, which open their own connection in a Using block
    ''' instead of reusing conn.
    ''' </summary>
    Dim mstrConnection As String = My.Settings.BriraVex14ConnectionString
    Dim mstrFlag As String

    Sub clearAllFields()
        ' Blanks every TextBox and ComboBox that is a direct child of the form; controls nested
        ' inside containers are not visited. On Error Resume Next lets the loop carry on past a
        ' control whose Text cannot be set.
        On Error Resume Next
        Dim tbox As Object
        For Each tbox In Me.Controls
            If TypeOf tbox Is TextBox Or TypeOf tbox Is ComboBox Then
                tbox.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Highlights each empty required field in silver and resets filled ones to white, so on a
    ''' retry only the still-empty fields stay marked. Returns True when at least one of the seven
    ''' fields was empty and the message was shown, and False when all were filled; callers go on to
    ''' save only on False.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True

        If cmbItemTypes.Text = "" Then
            cmbItemTypes.BackColor = Color.Silver
            Flag = False
        Else
            cmbItemTypes.BackColor = Color.White
        End If


        If txtMEdicineName.Text = "" Then
            txtMEdicineName.BackColor = Color.Silver
            Flag = False
        Else
            txtMEdicineName.BackColor = Color.White
        End If

        If txtBatchNo.Text = "" Then
            txtBatchNo.BackColor = Color.Silver
            Flag = False
        Else
            txtBatchNo.BackColor = Color.White
        End If

        If txtCostPrice.Text = "" Then
            txtCostPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtCostPrice.BackColor = Color.White
        End If

        If txtSellingPrice.Text = "" Then
            txtSellingPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtSellingPrice.BackColor = Color.White
        End If

        If txtQtyAvailable.Text = "" Then
            txtQtyAvailable.BackColor = Color.Silver
            Flag = False
        Else
            txtQtyAvailable.BackColor = Color.White
        End If


        If dtpExpiry.Text = "" Then
            dtpExpiry.BackColor = Color.Silver
            Flag = False
        Else
            dtpExpiry.BackColor = Color.White
        End If

        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' F4 saves the item record and Ctrl+C offers to close the form. Unlike btnSave_Click, the F4
    ''' path runs the full textfieldsValidations, so the batch boxes must still hold values when F4
    ''' is pressed. They are empty right after a batch has been committed by Enter in the quantity
    ''' box.
    ''' </summary>
    Private Sub frmItemsInStockAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 Then
            Try
                ' An empty manufacturer is stored as "--" rather than blank, since the
                ' manufacturer is not among the required fields.
                If cmbManufacturer.Text = "" Then
                    cmbManufacturer.Text = "--"
                End If
                If textfieldsValidations() = False Then
                    If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Using connection As SqlConnection = New SqlConnection()
                        connection.ConnectionString = mstrConnection
                        connection.Open()

                        Dim command As SqlCommand = connection.CreateCommand()
                        ' No column list is given, so the six values must match the column order
                        ' of the Items table exactly.
                        command.CommandText = _
                                      "INSERT INTO Items VALUES (@ItemNo, @ItemTypes, @ManufacturerName, @MedicineName, @Barcoding, @AdditionalNotes)"

                        'PICKING UP THE IMAGE
                        Dim img() As Byte
                        ' The barcode is re-encoded as JPEG bytes for the binary Barcoding column;
                        ' a failure here is shown in full but does not stop the insert attempt.
                        Try
                            Dim _MemoryStream As New MemoryStream()
                            Dim b As Bitmap = New Bitmap(BarCodeControl1.BarCodeImage)

                            b.Save(_MemoryStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                            img = _MemoryStream.ToArray()
                            _MemoryStream.Close()
                        Catch ex As System.Exception
                            MsgBox(ex.ToString())

                        End Try


                        command.Parameters.Add(New SqlParameter("@ItemNo", SqlDbType.VarChar, 120))
                        command.Parameters.Add(New SqlParameter("@ItemTypes", SqlDbType.VarChar, 120))
                        command.Parameters.Add(New SqlParameter("@ManufacturerName", SqlDbType.VarChar, 120))
                        command.Parameters.Add(New SqlParameter("@MedicineName", SqlDbType.VarChar, 120))
                        command.Parameters.Add(New SqlParameter("@Barcoding", SqlDbType.Binary))
                        command.Parameters.Add(New SqlParameter("@AdditionalNotes", SqlDbType.VarChar, 240))


                        command.Parameters("@ItemNo").Value = txtItemNo.Text
                        command.Parameters("@ItemTypes").Value = cmbItemTypes.Text
                        command.Parameters("@ManufacturerName").Value = cmbManufacturer.Text
                        command.Parameters("@MedicineName").Value = txtMEdicineName.Text
                        command.Parameters("@Barcoding").Value = img
                        command.Parameters("@AdditionalNotes").Value = "--"

                        ' ExecuteNonQuery returns the number of rows affected, so the success
                        ' message appears only when the row was actually added.
                        If command.ExecuteNonQuery() > 0 Then
                            MsgBox("Records Added Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                        End If
                        command.Dispose()
                        connection.Dispose()
                        End Using
                        clearAllFields()


                        ' Refills the Items table held in frmItemsInStock's dataset so its list
                        ' includes the new item before this form closes.
                        frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                        Me.Close()
                    Else
                        ' Declining the confirmation clears the fields but leaves the form open.
                        MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                        clearAllFields()
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            End Try
        End If

        'Ctrl-C To Close Form
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Modifiers is compared for equality, so Control must be the only modifier;
            ' Ctrl+Shift+C does not match.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the manufacturer and item type tables and points the barcode at whatever item number
    ''' is present. It then puts focus on the item type so entry starts at the head of the chain.
    ''' </summary>
    Private Sub frmItemsInStockAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
        BarCodeControl1.CodeText = txtItemNo.Text
        BarCodeControl1.CaptionBelow.Text = txtItemNo.Text
        cmbItemTypes.Select()
    End Sub

    ''' <summary>
    ''' Picking an item type moves focus on to the manufacturer, and picking a manufacturer moves it
    ''' on to the medicine name.
    ''' </summary>
    Private Sub cmbItemTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItemTypes.SelectedIndexChanged
        cmbManufacturer.Select()
    End Sub

    Private Sub cmbManufacturer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbManufacturer.SelectedIndexChanged
        txtMEdicineName.Select()
    End Sub

    Private Sub txtMEdicineName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMEdicineName.KeyPress
        ' Keys.Return has the value 13, the carriage return character, so this matches the Enter
        ' key.
        If Asc(e.KeyChar) = Keys.Return Then
            txtBatchNo.Select()
        End If
    End Sub

    Private Sub txtMEdicineName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMEdicineName.TextChanged
        'FOR DETERMINING THE ITEM NO. BASED ON THE MEDICINE NAME
        Try
            Dim medicineName As String = txtMEdicineName.Text
            Dim chunkOfText As String
            Dim charsToExtract As Integer
            ' Builds the item number from the first half of the name, rounded down by integer
            ' division, followed by its last three characters. For example, "Paracetamol" has 11
            ' characters and 11 \ 2 = 5, which gives "Parac" & "mol" = "Paracmol". Names shorter
            ' than three characters make Substring throw, and the empty Catch leaves the item
            ' number and barcode at their previous values.
            charsToExtract = medicineName.Length \ 2
            chunkOfText = medicineName.Substring(0, charsToExtract)
            txtItemNo.Text = chunkOfText & "" & medicineName.Substring(medicineName.Length - 3)
            ' The barcode text and its caption follow the item number, so the image saved with the
            ' item encodes this value.
            BarCodeControl1.CodeText = txtItemNo.Text
            BarCodeControl1.CaptionBelow.Text = txtItemNo.Text

        Catch ex As Exception

        End Try



    End Sub

    Private Sub txtBatchNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtCostPrice.Select()
        End If
    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged


    End Sub

    Private Sub txtLocation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = Keys.Return Then
            txtCostPrice.Select()
        End If
    End Sub

    Private Sub txtLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtCostPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPrice.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                ' Enter in the cost box recomputes the stock value as quantity times cost before
                ' moving on to the selling price; with quantity 10 and cost 2.5 the box shows 25.
                ' If either box is empty or not numeric, CDbl throws and the old stock value is
                ' kept.
                txtStockValue.Text = Val(CDbl(txtQtyAvailable.Text) * CDbl(txtCostPrice.Text))
            Catch ex As Exception

            End Try
            txtSellingPrice.Select()
        End If

    End Sub

    Private Sub txtCostPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        Try
            ' Same calculation as on Enter, repeated on every edit so the stock value tracks the
            ' cost as it is typed.
            txtStockValue.Text = Val(CDbl(txtQtyAvailable.Text) * CDbl(txtCostPrice.Text))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enter moves from the selling price to the expiry date, and Enter there moves on to the
    ''' quantity, the last box of a batch.
    ''' </summary>
    Private Sub txtSellingPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSellingPrice.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            dtpExpiry.Select()
        End If
    End Sub

    Private Sub txtSellingPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSellingPrice.TextChanged

    End Sub

    ''' <summary>
    ''' Enter in the quantity box commits one batch. After validation, the batch is inserted into
    ''' SubItems under the current item number, appended to dgrdItems and its boxes cleared so the
    ''' next batch can be typed for the same item. The Items row itself is written later by Save or
    ''' F4.
    ''' </summary>
    Private Sub txtQtyAvailable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQtyAvailable.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If textfieldsValidations() = False Then

                    'Update StockValue Textbox
                    txtStockValue.Text = Val(CDbl(txtQtyAvailable.Text) * CDbl(txtCostPrice.Text))

                    ' conn is shared between calls, so it is opened only when it is currently
                    ' closed.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    'I put SQL statement on string
                    str = "Insert Into SubItems Values (@ItemNo, @MedicineName, @BatchNo, @CostPrice, @SellingPrice, @QtyAvailable, @ExpiryDate, @StockValue)"

                    'I used SqlCommand to execute data insertion
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                    cmd.Parameters.AddWithValue("@SellingPrice", txtSellingPrice.Text)
                    cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyAvailable.Text)
                    cmd.Parameters.AddWithValue("@ExpiryDate", dtpExpiry.Text)
                    cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmd.ExecuteNonQuery()
                    conn.Close()

                    Dim R As Integer
                    ' Rows.Add returns the index of the new row, which addresses its six cells in
                    ' the order batch, cost, selling price, quantity, expiry, stock value.
                    R = dgrdItems.Rows.Add()
                    dgrdItems.Item(0, R).Value = txtBatchNo.Text
                    dgrdItems.Item(1, R).Value = txtCostPrice.Text
                    dgrdItems.Item(2, R).Value = txtSellingPrice.Text
                    dgrdItems.Item(3, R).Value = txtQtyAvailable.Text
                    dgrdItems.Item(4, R).Value = dtpExpiry.Text
                    dgrdItems.Item(5, R).Value = txtStockValue.Text
                    dtpExpiry.Refresh()
                    'Clear Textboxes
                    txtBatchNo.Clear()
                    txtCostPrice.Clear()
                    txtSellingPrice.Clear()
                    txtQtyAvailable.Clear()
                    txtStockValue.Clear()

                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Finally
                ' Closes the shared connection whether the insert succeeded or threw, so the next
                ' batch can open it again.
                conn.Close()
            End Try

        End If
    End Sub

    Private Sub txtQtyAvailable_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged
        Try
            ' Keeps the stock value in step as the quantity is typed. Clearing the box after a
            ' batch makes CDbl throw, and that exception is swallowed here.
            txtStockValue.Text = Val(CDbl(txtQtyAvailable.Text) * CDbl(txtCostPrice.Text))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpExpiry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpExpiry.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            ' Enter on the expiry date hands focus to the quantity box, whose own Enter commits
            ' the batch.
            txtQtyAvailable.Select()
        End If
    End Sub

    Private Sub dtpExpiry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpExpiry.ValueChanged

    End Sub


    ''' <summary>
    ''' Saves the item record only, since its batches are already in SubItems. This is the same
    ''' insert as the F4 path, but with Using blocks around the command, stream and bitmap.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The batch boxes are empty once a batch is listed, so only the item's own fields are
            ' required here; the item number comes from the medicine name.
            If cmbItemTypes.Text = "" Or txtMEdicineName.Text = "" Or txtItemNo.Text = "" Then
                MsgBox("Please Enter Item Type And Medicine Name.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If cmbManufacturer.Text = "" Then
                cmbManufacturer.Text = "--"
            End If
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Using connection As SqlConnection = New SqlConnection()
                connection.ConnectionString = mstrConnection
                connection.Open()

                Using command As SqlCommand = connection.CreateCommand()
                command.CommandText = _
                              "INSERT INTO Items VALUES (@ItemNo, @ItemTypes, @ManufacturerName, @MedicineName, @Barcoding, @AdditionalNotes)"

                'PICKING UP THE IMAGE
                Dim img() As Byte
                Try
                    Using _MemoryStream As New MemoryStream()
                    Using b As Bitmap = New Bitmap(BarCodeControl1.BarCodeImage)

                    b.Save(_MemoryStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    img = _MemoryStream.ToArray()
                    _MemoryStream.Close()
                    End Using
                    End Using
                Catch ex As System.Exception
                    MsgBox(ex.ToString())

                End Try

                command.Parameters.Add(New SqlParameter("@ItemNo", SqlDbType.VarChar, 120))
                command.Parameters.Add(New SqlParameter("@ItemTypes", SqlDbType.VarChar, 120))
                command.Parameters.Add(New SqlParameter("@ManufacturerName", SqlDbType.VarChar, 120))
                command.Parameters.Add(New SqlParameter("@MedicineName", SqlDbType.VarChar, 120))
                command.Parameters.Add(New SqlParameter("@Barcoding", SqlDbType.Binary))
                command.Parameters.Add(New SqlParameter("@AdditionalNotes", SqlDbType.VarChar, 240))


                command.Parameters("@ItemNo").Value = txtItemNo.Text
                command.Parameters("@ItemTypes").Value = cmbItemTypes.Text
                command.Parameters("@ManufacturerName").Value = cmbManufacturer.Text
                command.Parameters("@MedicineName").Value = txtMEdicineName.Text
                command.Parameters("@Barcoding").Value = img
                ' AdditionalNotes is not collected on this form and is stored as "--" on both save
                ' paths.
                command.Parameters("@AdditionalNotes").Value = "--"

                If command.ExecuteNonQuery() > 0 Then
                    MsgBox("Records Added Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                End If
                command.Dispose()
                connection.Dispose()
                End Using
                End Using
                ' Runs after the Using blocks have closed the connection. frmItemsInStock's Items
                ' table is then refilled so it lists the new item before this form closes.
                clearAllFields()

                'UPDATE A DATAGRIDVIEW TABLE IN FRMITEMSINSTOCK

                frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)

                Me.Close()

            Else
                MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Modifications!")
                clearAllFields()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End Try


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes only after the user confirms, with the same prompt as Ctrl+C.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub
End Class
