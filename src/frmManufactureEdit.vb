Imports System.Data.SqlClient
Public Class frmManufactureEdit
    ''' <summary>
    ''' This connection is opened only for the update in btnSave_Click and is closed after the
    ''' update succeeds.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Returns True when the manufacturer name or city is empty; both are highlighted at once.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        If Me.txtName.Text = "" Then
            Me.txtName.BackColor = Color.Silver
            Flag = False
        Else
            Me.txtName.BackColor = Color.White
        End If
        If Me.txtCity.Text = "" Then
            Me.txtCity.BackColor = Color.Silver
            Flag = False
        Else
            Me.txtCity.BackColor = Color.White
        End If
        ' Both boxes have been checked by now, so every empty box is highlighted by a single
        ' message.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If
        Return False
    End Function

    Private Sub frmManufactureEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The modifier must be exactly Control. Calling the click handler directly keeps the
        ' validation and the prompt. Child controls pass these keys to the form only when
        ' KeyPreview is on.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            btnSave_Click(sender, e)
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            btnClose_Click(sender, e)
        End If
    End Sub

    Private Sub frmManufactureEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Select()
    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' Enter gives character code 13, the same value as Keys.Return, so it moves the focus from
        ' name to city.
        If Asc(e.KeyChar) = Keys.Return Then txtCity.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not textfieldsValidations() Then
            Try
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The row is matched by the id in txtCustomerNo, so the id itself is never
                    ' changed. If no row has that id, nothing is updated and the success message
                    ' still shows.
                    str = "Update Manufacturer Set ManufacturerName=@ManufacturerName,ManufacturerCity=@ManufacturerCity Where ManufacturerId=@ManufacturerId"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ManufacturerName", txtName.Text)
                    cmd.Parameters.AddWithValue("@ManufacturerCity", txtCity.Text)
                    cmd.Parameters.AddWithValue("@ManufacturerId", txtCustomerNo.Text)
                    ' A connection left open by a failed earlier update is reused rather than
                    ' opened again.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the list form's table. Unlike the add form, this form does not clear
                    ' its boxes before closing.
                    frmManufacture.ManufacturerTableAdapter.Fill(frmManufacture.PharmacyPro12DataSet.Manufacturer)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Errors leave the form open so the user can retry.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
