Public Class GeneralSettings

    Private Sub GeneralSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing setting, or one whose Val is 0 (such as "abc"), runs no name lookup and leaves
        ' the name box empty.
        If Not My.Settings.DefaultCustomer = Nothing AndAlso Not Val(My.Settings.DefaultCustomer) = 0 Then
            lHiddenCID.Text = My.Settings.DefaultCustomer
            tS1.Text = GetMusAdi(CInt(lHiddenCID.Text))
        End If
    End Sub

    Private Sub GeneralSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The hidden label's text is stored as it is; after Yok it is empty, which the load check
        ' then treats as no default customer.
        My.Settings.DefaultCustomer = lHiddenCID.Text
        My.Settings.Save()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNone.Click
        lHiddenCID.Text = Nothing
        tS1.Text = Nothing
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Gonderen = 4
        If ListMusteriler.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The name is looked up from lHiddenCID only after an OK result, so that label must
            ' hold the chosen ID by the time the list closes.
            tS1.Text = GetMusAdi(CInt(lHiddenCID.Text))
        End If
    End Sub
End Class
