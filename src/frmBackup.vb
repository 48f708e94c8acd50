Imports System.Data.SqlClient

''' <summary>
''' Database backup: BACKUP DATABASE to the chosen file. Opened from Master > Backup and on exit.
''' </summary>
Public Class frmBackup
    ''' <summary>
    ''' Used only by Save, which opens it and closes it after a successful backup.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Filter = "Backup Files (*.bak)|*.bak|All Files (*.*)|*.*"
        ' The suggested name is the database name plus today's date as yyyy-MM-dd and a .bak
        ' extension, and the user may change it.
        SaveFileDialog.FileName = "BriraVex14 " & Format(Now, "yyyy-MM-dd") & ".bak"
        If SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            txtPath.Text = SaveFileDialog.FileName
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' An empty path is refused before any database work, and the box is highlighted.
        If txtPath.Text = "" Then
            txtPath.BackColor = Color.Silver
            MsgBox("Please Choose The Backup File!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        txtPath.BackColor = Color.White
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' BACKUP runs on the SQL Server, so the path is resolved on the server machine and
            ' written by the server process. With no WITH INIT, an existing file gets another
            ' backup set appended to it.
            str = "BACKUP DATABASE BriraVex14 TO DISK = @Path"
            Dim cmd As New SqlCommand(str, conn)
            cmd.Parameters.AddWithValue("@Path", txtPath.Text)
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("Backup Created Successfully!", MsgBoxStyle.Information)
            ' The form closes only after the backup succeeds. On error the message is shown and
            ' the path stays for another try.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
