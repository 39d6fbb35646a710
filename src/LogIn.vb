' Loads every row of the Users table into a name list plus two matching arrays, then on login
' compares the Md5x hash of the typed password with the stored hash for the chosen name. Because
' the list, UMD5 and UID are filled in the same order, one list index finds a user's hash and ID.
' A match sets ActiveUserID, calls CheckLicense and closes the form.
Imports System.Windows.Forms

Public Class LogIn
    ''' <summary>
    ''' Parallel arrays that line up by index with tUserName.Items and are resized on load.
    ''' </summary>
    Private UMD5(0) As String, UID(0) As Integer

    Private Sub LogIn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub

    Private Sub LogIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDB()
        Dim RS As DAO.Recordset

        RS = dbT.OpenRecordset("SELECT ID, Ad, Parola FROM Users ORDER BY Ad")

        If RS.EOF Then
            MsgBox("Sistemde hiç kayıtlı kullanıcı yok", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            ' DAO's RecordCount counts only rows visited so far, so the recordset is walked to the
            ' end first.
            Do Until RS.EOF
                RS.MoveNext()
            Loop

            Dim i As Integer = 0
            ' Three users, for example, give indexes 0 to 2.
            ReDim Preserve UMD5(RS.RecordCount - 1), UID(RS.RecordCount - 1)

            RS.MoveFirst()
            Do Until RS.EOF
                tUserName.Items.Add(RS.Fields.Item("Ad").Value)
                UMD5(i) = RS.Fields.Item("Parola").Value
                UID(i) = RS.Fields.Item("ID").Value
                i += 1
                RS.MoveNext()
            Loop

            tUserName.SelectedIndex = 0
            tPassword.Focus()

            ' The button is captioned cancel when a user is already logged in, and exit otherwise.
            If ActiveUserID <> Nothing Then
                cCancel.Text = "İptal"
            Else
                cCancel.Text = "Çıkış"

            End If


            lVer.Text = "ver .: " & Application.ProductVersion
        End If
    End Sub

    Private Sub cEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cEnter.Click
        ' With no name selected there is no index into the arrays.
        If tUserName.SelectedIndex = -1 Then Exit Sub
        If Md5x(tPassword.Text) = UMD5(tUserName.SelectedIndex) Then
            ActiveUserID = CStr(UID(tUserName.SelectedIndex))
            CheckLicense()
            Close()
        Else
            MsgBox("Hatalı bir şifre girdiniz, Lütfen tekrar deneyin.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            tPassword.Clear()
        End If
    End Sub

    Private Sub cCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCancel.Click
        Close()
    End Sub
End Class
