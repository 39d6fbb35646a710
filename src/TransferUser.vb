Public Class TransferUser
    ''' <summary>
    ''' ID of the user being deleted; Load reads it, so it must be set before the form is shown.
    ''' </summary>
    Public UserID As Integer

    Private Sub TransferUser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub TransferUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Rst As DAO.Recordset = dbT.OpenRecordset("SELECT Ad,ID FROM Users ORDER BY Ad")
        Do While Not Rst.EOF
            ' Leaves the deleted user out, so only other users can receive the sales.
            If Rst.Fields("ID").Value <> UserID Then
                Me.cKasiyer.Items.Add(Rst.Fields("Ad").Value)
            End If
            Rst.MoveNext()
        Loop
        ' With no other user the sales have nowhere to go, so the dialog closes without changing
        ' anything.
        If Me.cKasiyer.Items.Count = 0 Then
            MsgBox("Sadece tek bir kullanıcı var, silemezsiniz.", MsgBoxStyle.Information)
            Me.Close()
        Else
            ' Preselecting the first name means Aktar always has a target user.
            Me.cKasiyer.SelectedIndex = 0
        End If
    End Sub

    Private Sub cAktar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAktar.Click
        ' Sales are moved before the user row is deleted, so no sale keeps the removed ID.
        dbT.Execute("UPDATE Satislar SET UserID=" & GetUserID(Me.cKasiyer.Text) & " WHERE UserID=" & UserID & "")
        dbT.Execute("DELETE FROM Users WHERE ID=" & UserID & "")
        If Val(ActiveUserID) = UserID Then ActiveUserID = GetUserID(Me.cKasiyer.Text)
        CheckLicense()
        Me.Close()
    End Sub
    Private Sub cCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCancel.Click
        Me.Close()
    End Sub
End Class
