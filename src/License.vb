Public Class License
    ''' <summary>
    ''' Holds the full string built in tAdSoyad_LostFocus; only its first 16 characters reach
    ''' tActivationKey.
    ''' </summary>
    Private ActKey As String
    Private Sub Lisans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A VB string also equals Nothing when it is empty, so saved values load only if a
        ' non-empty name was stored.
        If My.Settings.NameSurname <> Nothing Then
            tAdSoyad.Text = My.Settings.NameSurname
            tActivationKey.Text = My.Settings.ActivationKey
        End If
    End Sub

    Private Sub cOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cOk.Click
        If tAdSoyad.Text = Nothing Then
            MsgBox("Ad-Soyad Girmelisiniz")
            tAdSoyad.Focus()
            Exit Sub
        Else
            My.Settings.NameSurname = tAdSoyad.Text
            My.Settings.ActivationKey = tActivationKey.Text
            ' The parts are joined without dashes, so boxes ABCD, EFGH, IJKL and MNOP give
            ' ABCDEFGHIJKLMNOP.
            Dim Key As String = k1.Text & k2.Text & k3.Text & k4.Text
            If ValidateKey(Key) = True Then
                My.Settings.Key = Key
                My.Settings.NameSurname = tAdSoyad.Text
                My.Settings.ActivationKey = tActivationKey.Text
                MsgBox("Market Satış Programı'nı satın aldığınız için teşekkür ederiz.", MsgBoxStyle.Information)
                ' Runs after the new key is put into My.Settings, so the recheck sees it.
                CheckLicense()
                Me.Close()
            Else
                MsgBox("Lisans Anahtarınız YANLIŞ ya da EKSİK", MsgBoxStyle.Information)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' All four boxes share this handler. A paste into k1 keeps only four characters because of
    ''' MaxLength. If the clipboard holds ABCD-EFGH-IJKL-MNOP (19 characters, dashes at 5, 10 and
    ''' 15) and k1 reads ABCD, the remaining groups go into k2 to k4.
    ''' </summary>
    Private Sub k1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.TextChanged, k2.TextChanged, k3.TextChanged, k4.TextChanged
        Dim Key As String = Clipboard.GetText
        If Len(Key) = 19 Then
            If k1.Text = Mid(Key, 1, 4) Then
                If Mid(Key, 5, 1) = "-" Then
                    If Mid(Key, 10, 1) = "-" Then
                        If Mid(Key, 15, 1) = "-" Then
                            k1.Text = Mid(Key, 1, 4)
                            k2.Text = Mid(Key, 6, 4)
                            k3.Text = Mid(Key, 11, 4)
                            k4.Text = Mid(Key, 16, 4)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub tAdSoyad_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tAdSoyad.LostFocus
        If tAdSoyad.Text = Nothing Then
            Exit Sub
        Else
            ActKey = Md5x(sGetXPKey() & tAdSoyad.Text)
            ' The character whose position equals the name's length becomes the name's first
            ' letter. For ALI, hash characters 1 and 2 stay, A replaces the third, and the hash
            ' resumes at the fourth.
            ActKey = Mid$(ActKey, 1, Len(tAdSoyad.Text) - 1) & Strings.Left(tAdSoyad.Text, 1) & Mid$(ActKey, Len(tAdSoyad.Text) + 1, 32)
            tActivationKey.Text = Strings.Left(ActKey, 16)
        End If
    End Sub

    Private Sub cClipActKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cClipActKey.Click
        ' Blank text is skipped, since Clipboard.SetText throws on an empty string.
        If tActivationKey.Text = Nothing Then
        Else
            Clipboard.SetText(tActivationKey.Text)
        End If
    End Sub
End Class
