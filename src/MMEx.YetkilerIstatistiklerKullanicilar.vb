' Handles three jobs for the MMEx form: it sets which edit and delete buttons are enabled for the
' active user, it fills the product sales statistics on tab index 4, and it maintains user
' accounts. Admin status comes from IsAdministrator, and the delete buttons also depend on
' MMMain.SepetAktif. ListUrunIstatistikleri builds one DAO query from the period option and the
' cashier combo, fills DGSatilanUrunler, and then calls ListSatilmamisUrunler. That second method
' reads the barcodes from the grid just filled, so the two must run in that order. The ExUISQL
' field holds the last query run and suppresses reloads when the query has not changed. Every
' user-account action ends by calling ListUsers, which rebuilds lUsers and the name and password
' boxes.
Imports DAO

Partial Public Class MMEx
    Inherits Form

#Region "KullanıcıMantığı"

    ''' <summary>
    ''' Non-administrators lose delete, save and clear. For administrators, save and clear are left
    ''' as they are and only delete is toggled: it is enabled when SepetAktif returns False and
    ''' disabled otherwise.
    ''' </summary>
    Private Sub KDMusteriler()
        If IsAdministrator(ActiveUserID) = False Then
            cDelete.Enabled = False
            cSaveMusteri.Enabled = False
            cClear.Enabled = False
            Exit Sub
        End If

        If MMMain.SepetAktif() = False Then
            cDelete.Enabled = True
            Exit Sub
        End If

        cDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Follows the same rule as KDMusteriler for the product buttons. The category button is among
    ''' those disabled for non-administrators.
    ''' </summary>
    Private Sub KDUrunler()
        If IsAdministrator(ActiveUserID) = False Then
            cDeleteUrunler.Enabled = False
            cSaveUrunler.Enabled = False
            cAddCategory.Enabled = False
            cClearUrunler.Enabled = False

            Exit Sub
        End If

        If MMMain.SepetAktif() = False Then
            cDeleteUrunler.Enabled = True
            Exit Sub
        End If

        cDeleteUrunler.Enabled = False

    End Sub

    ''' <summary>
    ''' Only ever disables the two buttons. For administrators their current state is kept
    ''' unchanged.
    ''' </summary>
    Private Sub KDSatislar()
        If IsAdministrator(ActiveUserID) = False Then
            cSatisSil.Enabled = False
            cSatisIptalEt.Enabled = False

            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' For non-administrators, Panel1 is docked to fill its container and the user list is never
    ''' loaded. For administrators, the panel is hidden and ListUsers fills the list.
    ''' </summary>
    Private Sub KDKullanicilar()
        If IsAdministrator(ActiveUserID) = False Then
            Panel1.Dock = DockStyle.Fill
            Panel1.Visible = True
        Else
            Panel1.Visible = False
            ListUsers()
        End If
    End Sub

#End Region

#Region "İstatistikler"

    ''' <summary>
    ''' Runs for the cashier combo, the filter button and four period options. The custom-range
    ''' option is not in this list, so picking it only takes effect on the next listed event, such
    ''' as the filter button.
    ''' </summary>
    Private Sub ListUrunIstatistikleri() Handles cUIKasiyer.SelectedIndexChanged, cUISatislarFiltre.Click, optUITumu.CheckedChanged, optUIBugunku.CheckedChanged, optUIBuHaftaki.CheckedChanged, optUIBuAyki.CheckedChanged
        ' Skips work while the form is still loading and whenever another tab is showing.
        If FormIsLoading = True Then Exit Sub
        If TabEx.SelectedIndex <> 4 Then Exit Sub

        Dim rsx As Recordset

        Dim sqlString As String
        Dim EditorActive As Boolean
        Dim iDataGridView As Integer
        Dim cToplamı As Double
        Dim cKazanc As Double

        EditorActive = False

        ' This default (all dates, all cashiers) stays in effect when no period option is checked.
        ' Grouping by GelisFiyati means a product sold at two different cost prices gives two
        ' rows.
        sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"

        If optUITumu.Checked = True Then
            ' Index 0 of cUIKasiyer means no cashier filter. Any other index restricts sales to
            ' the UserID that GetUserID returns for the shown name.
            If cUIKasiyer.SelectedIndex = 0 Then
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            Else
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE UserID=" & GetUserID(cUIKasiyer.Text) & ") GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            End If
        End If

        If optUIBugunku.Checked = True Then
            If cUIKasiyer.SelectedIndex = 0 Then
                ' Both sides go through CDate, so the sale date and today's date, inserted as
                ' text, are compared as dates.
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE CDate(SatisTarihi) = CDate('" & Now.Date & "')) GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            Else
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE CDate(SatisTarihi) = CDate('" & Now.Date & "') AND UserID=" & GetUserID(cUIKasiyer.Text) & ") GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            End If
            ' The pickers are set to mirror the range just queried, so switching to the custom
            ' option starts from it.
            dtpUIilk.Value = Now.Date
            dtpUIson.Value = Now.Date
        End If

        If optUIBuHaftaki.Checked = True Then
            If cUIKasiyer.SelectedIndex = 0 Then
                ' BETWEEN includes both ends, so the range covers eight calendar days. For
                ' example, on the 15th it runs from the 8th to the 15th.
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE (CDate(SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-7) & "') AND CDate('" & Now.Date & "'))) GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            Else
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE (CDate(SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-7) & "') AND CDate('" & Now.Date & "')) AND UserID=" & GetUserID(cUIKasiyer.Text) & ") GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            End If

            dtpUIilk.Value = Now.Date.AddDays(-7)
            dtpUIson.Value = Now.Date
        End If

        If optUIBuAyki.Checked = True Then
            If cUIKasiyer.SelectedIndex = 0 Then
                ' Subtracting Day - 1 gives the first of the month. For example, on the 15th,
                ' AddDays(-14) gives the 1st, so the range is the 1st to the 15th.
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE (CDate(SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-(Now.Date.Day - 1)) & "') AND CDate('" & Now.Date & "'))) GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            Else
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE (CDate(SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-(Now.Date.Day - 1)) & "') AND CDate('" & Now.Date & "')) AND UserID=" & GetUserID(cUIKasiyer.Text) & ") GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            End If

            dtpUIilk.Value = Now.Date.AddDays(-(Now.Date.Day - 1))
            dtpUIson.Value = Now.Date
        End If

        ' Only this option reads the picker text and turns on the editors.
        If optUIKendimBelirleyecegim.Checked = True Then
            EditorActive = True
            If cUIKasiyer.SelectedIndex = 0 Then
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE (CDate(SatisTarihi) BETWEEN CDate('" & dtpUIilk.Text & "') AND CDate('" & dtpUIson.Text & "'))) GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            Else
                sqlString = "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS UrunMiktar, Sum(SatUrunler.UrunMiktar*SatUrunler.BirimFiyat) AS ToplamFiyat, SatUrunler.GelisFiyati FROM Urunler INNER JOIN SatUrunler ON Urunler.UrunBarkod = SatUrunler.UrunBarkod WHERE SatUrunler.SatisID IN (SELECT SatisID FROM Satislar WHERE (CDate(SatisTarihi) BETWEEN CDate('" & dtpUIilk.Text & "') AND CDate('" & dtpUIson.Text & "')) AND UserID=" & GetUserID(cUIKasiyer.Text) & ") GROUP BY Urunler.UrunBarkod, Urunler.UrunAd, SatUrunler.GelisFiyati"
            End If
        End If

        ' The date pickers and the filter button are usable only in custom mode.
        dtpUIilk.Enabled = EditorActive
        dtpUIson.Enabled = EditorActive
        cUISatislarFiltre.Enabled = EditorActive

        ' If the query text matches the last run, the grids are left as they are. Because today's
        ' date is embedded in the query, the text changes when the date changes.
        If ExUISQL = sqlString Then Exit Sub
        ExUISQL = sqlString

        rsx = dbT.OpenRecordset(sqlString)
        DGSatilanUrunler.RowCount = 0

        ' With no sales, the totals are shown as zero, but the unsold list is still refreshed.
        ' Since the grid is now empty, that refresh lists every product.
        If rsx.EOF = True Then
            tSatislarToplamiUI.Text = "Liste Toplamı .: 0"
            tKarToplami.Text = "Kâr Toplamı .: 0"
            ListSatilmamisUrunler()
            Exit Sub
        End If

        iDataGridView = 0

        cToplamı = 0
        cKazanc = 0

        Do Until rsx.EOF

            DGSatilanUrunler.RowCount += 1
            DGSatilanUrunler.Item(0, iDataGridView).Value = rsx.Fields("UrunBarkod").Value.ToString
            DGSatilanUrunler.Item(1, iDataGridView).Value = rsx.Fields("UrunAd").Value.ToString
            DGSatilanUrunler.Item(2, iDataGridView).Value = rsx.Fields("UrunMiktar").Value
            ' Profit per row is the sales total minus cost price times quantity. For example, 3
            ' units selling for 30 in total at a cost of 6 each gives 30 - 18 = 12.
            DGSatilanUrunler.Item(3, iDataGridView).Value = CDec(rsx.Fields("ToplamFiyat").Value - (rsx.Fields("GelisFiyati").Value * rsx.Fields("UrunMiktar").Value))
            DGSatilanUrunler.Item(4, iDataGridView).Value = rsx.Fields("ToplamFiyat").Value
            DGSatilanUrunler.Item(5, iDataGridView).Value = rsx.Fields("GelisFiyati").Value
            ' Totals accumulate unrounded. Rounding to two decimals happens once, after the loop.
            cToplamı += rsx.Fields("ToplamFiyat").Value
            cKazanc += CDec(rsx.Fields("ToplamFiyat").Value - (rsx.Fields("GelisFiyati").Value * rsx.Fields("UrunMiktar").Value))
            iDataGridView += 1

            rsx.MoveNext()
        Loop

        cToplamı = Math.Round(cToplamı, 2)
        cKazanc = Math.Round(cKazanc, 2)

        tSatislarToplamiUI.Text = "Liste Toplamı .: " & cToplamı.ToString
        tKarToplami.Text = "Kâr Toplamı .: " + cKazanc.ToString

        ' Must come after the grid is filled, because it reads the barcodes from column 0.
        ListSatilmamisUrunler()

    End Sub

    ''' <summary>
    ''' Lists the products whose barcode is absent from DGSatilanUrunler. The products come from a
    ''' NOT IN list built from that grid, so it reflects whatever the sold grid currently holds.
    ''' </summary>
    Private Sub ListSatilmamisUrunler()
        Dim rsx As Recordset
        Dim sqlString As String

        Dim SatilanBarkodlar As String

        Dim i As Integer

        Dim iDataGridView As Integer

        ' Uses the same guards as ListUrunIstatistikleri, so a direct call during loading or from
        ' another tab does nothing.
        If FormIsLoading = True Then Exit Sub
        If TabEx.SelectedIndex <> 4 Then Exit Sub

        SatilanBarkodlar = ""
        sqlString = ""

        For i = 0 To DGSatilanUrunler.RowCount - 1
            ' Each barcode is quoted, and its single quotes are doubled so the SQL literal stays
            ' intact. For example, sold barcodes A and B give 'A', 'B', followed by the closing
            ' ''.
            SatilanBarkodlar = SatilanBarkodlar & "'" & Replace(CStr(DGSatilanUrunler.Rows(i).Cells(0).Value), "'", "''") & "', "
        Next

        ' The closing '' keeps the list valid when nothing was sold, and then every product is listed.
        sqlString = "SELECT UrunBarkod, UrunAd FROM Urunler WHERE UrunBarkod NOT IN (" & SatilanBarkodlar & "'');"

        rsx = dbT.OpenRecordset(sqlString)
        DGSatilmayanUrunler.RowCount = 0

        If rsx.EOF = True Then
            Exit Sub
        End If

        iDataGridView = 0

        Do Until rsx.EOF
            DGSatilmayanUrunler.RowCount += 1
            DGSatilmayanUrunler.Item(0, iDataGridView).Value = rsx.Fields("UrunBarkod").Value.ToString
            DGSatilmayanUrunler.Item(1, iDataGridView).Value = rsx.Fields("UrunAd").Value.ToString
            ' Unsold rows get zero in both numeric columns.
            DGSatilmayanUrunler.Item(2, iDataGridView).Value = 0
            DGSatilmayanUrunler.Item(3, iDataGridView).Value = 0
            iDataGridView += 1

            rsx.MoveNext()
        Loop

    End Sub

#End Region

#Region "Kullanıcı Ayarları"

    Private Sub EnableAdminBlock()
        cSaveUser.Enabled = True
        cNewUser.Enabled = True
        tPwd.Enabled = True
        lUsers.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the name and password boxes before reloading, so any unsaved edits are discarded.
    ''' Names come back sorted by Ad.
    ''' </summary>
    Private Sub ListUsers()
        Dim rsx As Recordset

        tUserName.Clear()
        tPwd.Clear()
        lUsers.Items.Clear()

        rsx = dbT.OpenRecordset("SELECT Ad FROM Users ORDER BY Ad")

        Do Until rsx.EOF
            lUsers.Items.Add(rsx.Fields("Ad").Value)
            rsx.MoveNext()
        Loop

        ' Setting index 0 raises SelectedIndexChanged, which copies the first name into tUserName.
        ' The Users table is expected to hold at least one row.
        lUsers.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Keeps tUserName in step with the selection. cSaveUser_Click then compares the two to choose
    ''' between changing only the password and renaming the user.
    ''' </summary>
    Private Sub lUsers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lUsers.SelectedIndexChanged
        tUserName.Text = lUsers.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Administrators and other users follow the same rename and password logic. The only
    ''' difference is that an administrator target first needs OK in a warning box.
    ''' </summary>
    Private Sub cSaveUser_Click(sender As Object, e As EventArgs) Handles cSaveUser.Click

        Dim rsx As Recordset
        Dim rsxx As Recordset


        If IsAdministrator(GetUserID(lUsers.SelectedItem.ToString)) = True Then
            If MsgBox("Dikkat! Bir yönetici parolasını " & tPwd.Text & " olarak değiştimektesiniz." & vbNewLine & "Bunu not ediniz. Eğer unutursanız teknik destek almak zorunda kalabilirsiniz." & vbNewLine & "Devam edilsin mi?", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel) = vbOK Then

                ' Name unchanged: only the Parola field is rewritten, with Md5x of the new
                ' password text.
                If tUserName.Text = lUsers.SelectedItem.ToString Then
                    rsxx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(lUsers.SelectedItem.ToString, "'", "''") & "'")
                    rsxx.Edit()
                    rsxx.Fields("Parola").Value = Md5x(tPwd.Text)
                    rsxx.Update()
                    MsgBox(tUserName.Text & " kullanıcısının parolası değiştirildi.", MsgBoxStyle.Information)
                Else
                    ' The new name must not exist already. When the lookup returns no row, the
                    ' originally selected row gets both the new name and the new password.
                    rsx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(tUserName.Text, "'", "''") & "'")
                    If rsx.EOF = True Then
                        rsxx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(lUsers.SelectedItem.ToString, "'", "''") & "'")
                        rsxx.Edit()
                        rsxx.Fields("Ad").Value = tUserName.Text
                        rsxx.Fields("Parola").Value = Md5x(tPwd.Text)
                        rsxx.Update()
                        MsgBox(lUsers.SelectedItem.ToString & " kullanıcısının adı ve parolası değiştirildi", MsgBoxStyle.Information)
                    Else
                        MsgBox("Bu kullanıcı adı zaten var, lütfen başka bir değer giriniz.", MsgBoxStyle.Information)
                        ' Leaving here skips ListUsers, so the typed name and password stay in the
                        ' boxes for correction.
                        Exit Sub
                    End If
                End If
            Else
                MsgBox("Yönetici parolanız değiştirilmedi.", MsgBoxStyle.Information)
            End If
        Else
            If tUserName.Text = lUsers.SelectedItem.ToString Then
                rsxx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(lUsers.SelectedItem.ToString, "'", "''") & "'")
                rsxx.Edit()
                rsxx.Fields("Parola").Value = Md5x(tPwd.Text)
                rsxx.Update()
                MsgBox(tUserName.Text & " kullanıcısının parolası değiştirildi.", MsgBoxStyle.Information)
            Else
                rsx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(tUserName.Text, "'", "''") & "'")
                If rsx.EOF = True Then
                    rsxx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(lUsers.SelectedItem.ToString, "'", "''") & "'")
                    rsxx.Edit()
                    rsxx.Fields("Ad").Value = tUserName.Text
                    rsxx.Fields("Parola").Value = Md5x(tPwd.Text)
                    rsxx.Update()
                    MsgBox(lUsers.SelectedItem.ToString & " kullanıcısının adı ve parolası değiştirildi", MsgBoxStyle.Information)
                Else
                    MsgBox("Bu kullanıcı adı zaten var, lütfen başka bir değer giriniz.", MsgBoxStyle.Information)
                    Exit Sub
                End If
            End If
        End If

        ListUsers()
    End Sub

    Private Sub cNewUser_Click(sender As Object, e As EventArgs) Handles cNewUser.Click
        Dim NewName As String
        Dim rsx As Recordset

        NewName = InputBox("Yeni kullanıcı için bir ad giriniz", , "Yeni")
        ' InputBox returns an empty string on Cancel, and comparing a String with Nothing treats
        ' the empty string as equal. So Cancel and an empty entry both skip the insert.
        If NewName <> Nothing Then
            rsx = dbT.OpenRecordset("SELECT * FROM Users WHERE Ad='" & Replace(NewName, "'", "''") & "'")
            ' The lookup recordset returned no row, so AddNew on that same recordset inserts the
            ' new user. The password is stored as Md5x of an empty string.
            If rsx.EOF = True Then
                rsx.AddNew()
                rsx.Fields("Ad").Value = NewName
                rsx.Fields("Parola").Value = Md5x("")
                rsx.Update()
                MsgBox(NewName & " kullanıcısı eklendi, şu an parolası boş.", MsgBoxStyle.Information)
            Else
                MsgBox("Bu kullanıcı adı zaten var, lütfen başka bir değer giriniz.", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        ListUsers()
    End Sub

    Private Sub cDeleteUser_Click(sender As Object, e As EventArgs) Handles cDeleteUser.Click
        Dim rsx As Recordset

        ' Looks for any sale recorded under the selected user, since that decides between deleting
        ' outright and transferring.
        rsx = dbT.OpenRecordset("SELECT UserID FROM Satislar WHERE UserID=" & GetUserID(lUsers.SelectedItem.ToString) & "")
        ' Outright deletion needs both no sales and no administrator rights.
        If rsx.EOF = True AndAlso IsAdministrator(GetUserID(lUsers.SelectedItem.ToString)) = False Then
            If MsgBox(lUsers.SelectedItem.ToString & " kullanıcısını silmek istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbYes Then
                dbT.Execute("DELETE FROM Users WHERE Ad='" & Replace(lUsers.SelectedItem.ToString, "'", "''") & "'")
            End If
        Else
            If IsAdministrator(GetUserID(lUsers.SelectedItem.ToString)) = False Then
                ' A non-administrator who has sales is not deleted here. Instead, their UserID is
                ' handed to TransferUser, and it must be set before ShowDialog.
                TransferUser.UserID = GetUserID(lUsers.SelectedItem.ToString)
                TransferUser.ShowDialog()
            Else
                MsgBox("Silmeye çalıştığınız kullanıcı yönetici haklarına sahiptir." & vbNewLine & "Silinemez.", MsgBoxStyle.Information)
            End If
        End If

        ListUsers()
    End Sub

#End Region
End Class
