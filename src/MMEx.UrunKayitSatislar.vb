Partial Public Class MMEx
    Inherits System.Windows.Forms.Form

    Private Sub cSaveUrunler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSaveUrunler.Click

        ' Val reads leading digits, so "0123" gives 123 and passes, while an empty box, "0" or
        ' "abc" gives 0 and is rejected before any database work.
        If (tBarkod.Text <> Nothing AndAlso Val(tBarkod.Text) <> 0) = False Then
            MsgBox("Uygun bir barkod numarası giriniz", MsgBoxStyle.Information)
            tBarkod.Focus()
            Exit Sub
        End If
        If comKategoriler.SelectedIndex = -1 Then
            MsgBox("Ürün için bir kategori seçilmelidir", MsgBoxStyle.Information)
            comKategoriler.Focus()
            Exit Sub
        End If
        If tUrunAdi.Text = Nothing Then
            MsgBox("Ürün adı girilmelidir", MsgBoxStyle.Information)
            tUrunAdi.Focus()
            Exit Sub
        End If

        ' CDec both checks and normalises each number: "007" is written back as "7", and a failure
        ' focuses the box and stops the save before the recordset is opened.
        Try
            tMiktar.Text = CDec(tMiktar.Text)
        Catch ex As Exception
            MsgBox("Miktarı kontrol ediniz", MsgBoxStyle.Information)
            tMiktar.Focus()
            Exit Sub
        End Try

        Try
            tBirimFiyat.Text = CDec(tBirimFiyat.Text)
        Catch ex As Exception
            MsgBox("Birim fiyatı kontrol ediniz", MsgBoxStyle.Information)
            tBirimFiyat.Focus()
            Exit Sub
        End Try

        Try
            tGelisFiyati.Text = CDec(tGelisFiyati.Text)
        Catch ex As Exception
            MsgBox("Geliş fiyatını kontrol ediniz", MsgBoxStyle.Information)
            tGelisFiyati.Focus()
            Exit Sub
        End Try

        ' Single quotes are doubled so a barcode containing one does not end the SQL string
        ' literal; the lookup matches on barcode alone.
        Dim rsUrunler As DAO.Recordset = dbT.OpenRecordset("SELECT * FROM Urunler WHERE UrunBarkod ='" & Replace(tBarkod.Text, "'", "''") & "'")

        ' A barcode that already exists is overwritten, including its category, once the user
        ' confirms; Cancel clears the editor and writes nothing.
        If rsUrunler.EOF = False Then
            If MsgBox("Bu ürün bu kategori altında önceden girilmiş" & ControlChars.NewLine & "Devam edilmesi halinde ürün güncellenecektir", MsgBoxStyle.Information + MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                rsUrunler.Edit()
            Else
                ClearBoxesUrunler()
                Exit Sub
            End If

        ElseIf rsUrunler.EOF = True Then
            rsUrunler.AddNew()
        End If

        rsUrunler.Fields("UrunBarkod").Value = tBarkod.Text
        ' The combo holds category names; GetCatID maps the selected name to the numeric UrunKatID.
        rsUrunler.Fields("UrunKatID").Value = GetCatID(comKategoriler.SelectedItem.ToString)
        rsUrunler.Fields("UrunAd").Value = tUrunAdi.Text
        ' Quantity and prices are stored from the text that the CDec checks above rewrote.
        rsUrunler.Fields("UrunSayi").Value = tMiktar.Text
        rsUrunler.Fields("GelisFiyati").Value = tGelisFiyati.Text
        rsUrunler.Fields("UrunBirimFiyat").Value = tBirimFiyat.Text

        ' Commits whichever of Edit or AddNew was started above.
        rsUrunler.Update()

        ClearBoxesUrunler()
        ' The grid is reloaded so the saved product appears at once.
        ListUrunler()
        If rsUrunler.EOF = False Then
            lInfoUrunler.Text = "Bilgi .: Ürün başarıyla güncellendi"
        ElseIf rsUrunler.EOF = True Then
            lInfoUrunler.Text = "Bilgi .: Yeni ürün başarıyla eklendi"
        End If

    End Sub

    Private Sub cClearUrunler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cClearUrunler.Click
        ClearBoxesUrunler()
    End Sub

    ''' <summary>
    ''' A product that any SatUrunler line references cannot be deleted; DGSatislar_SelectionChanged
    ''' joins those lines to Urunler by barcode, so a deleted product would vanish from the details
    ''' of past sales.
    ''' </summary>
    Private Sub cDeleteUrunler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cDeleteUrunler.Click

        Dim rsDel As DAO.Recordset = dbT.OpenRecordset("SELECT UrunBarkod FROM SatUrunler WHERE UrunBarkod ='" & Replace(tBarkod.Text, "'", "''") & "'")

        If rsDel.EOF = False Then
            MsgBox("Bu ürünle alakalı satışlar mevcut. Silinemez.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If MsgBox("Ürünü stoktan silmek istediğinizden emin misiniz", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' The recordset is positioned on the first row matching the barcode, and Delete
            ' removes that row; a barcode with no product row leaves nothing to delete.
            Dim rsDeleter As DAO.Recordset = dbT.OpenRecordset("SELECT UrunBarkod FROM Urunler WHERE UrunBarkod ='" & Replace(tBarkod.Text, "'", "''") & "'")
            If rsDeleter.EOF = False Then rsDeleter.Delete()

            ClearBoxesUrunler()
            ListUrunler()

        End If

    End Sub

    Private Sub tBarkod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tBarkod.KeyPress
        ' Every keystroke is replaced by whatever CheckIfNumeric returns for it.
        e.KeyChar = CheckIfNumeric(e.KeyChar)
    End Sub

    Private Sub DGUrunler_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGUrunler.SelectionChanged

        ' While UrunlerDataLoading is set, selection changes caused by refilling the grid do not
        ' overwrite the editor boxes.
        If UrunlerDataLoading Then Exit Sub

        tBarkod.Text = DGUrunler.CurrentRow.Cells("DGUrunler_Barkod").Value
        ' Locking the barcode keeps the save keyed to the selected product, so saving takes the
        ' update path rather than adding a new row.
        tBarkod.Enabled = False
        tUrunAdi.Text = DGUrunler.CurrentRow.Cells("DGUrunler_UrunAdi").Value
        tMiktar.Text = DGUrunler.CurrentRow.Cells("DGUrunler_Stokta").Value
        tBirimFiyat.Text = DGUrunler.CurrentRow.Cells("DGUrunler_BirimFiyat").Value
        tGelisFiyati.Text = DGUrunler.CurrentRow.Cells("DGUrunler_GelisFiyati").Value
        ' This only selects a category if the combo holds an item equal to the grid cell's value.
        comKategoriler.SelectedItem = DGUrunler.CurrentRow.Cells("DGUrunler_Kategori").Value

    End Sub

    ''' <summary>
    ''' Fills three cashier combos in the same way; the blank first item means all cashiers, and
    ''' ListSatislar treats SelectedIndex 0 as no cashier filter.
    ''' </summary>
    Private Sub ListKasiyerler()

        Dim rsKasiyer As DAO.Recordset
        cKasiyer.Items.Clear()
        cSHKasiyer.Items.Clear()
        cUIKasiyer.Items.Clear()
        cKasiyer.Items.Add("")
        cSHKasiyer.Items.Add("")
        cUIKasiyer.Items.Add("")
        rsKasiyer = dbT.OpenRecordset("SELECT Ad FROM Users ORDER BY Ad")
        Do Until rsKasiyer.EOF
            cKasiyer.Items.Add(rsKasiyer.Fields("Ad").Value)
            cSHKasiyer.Items.Add(rsKasiyer.Fields("Ad").Value)
            cUIKasiyer.Items.Add(rsKasiyer.Fields("Ad").Value)
            rsKasiyer.MoveNext()
        Loop
        cKasiyer.SelectedIndex = 0
        cSHKasiyer.SelectedIndex = 0
        cUIKasiyer.SelectedIndex = 0

    End Sub

    Private Sub ListSatislar() Handles cKasiyer.SelectedIndexChanged, cSatislarFiltre.Click, optTumu.CheckedChanged, optBugunkuSatislar.CheckedChanged, optBuHaftakiSatislar.CheckedChanged, optBuAykiSatislar.CheckedChanged

        ' Runs only after the form has loaded and only while the third tab (index 2) is showing.
        If FormIsLoading Then Exit Sub
        If TabEx.SelectedIndex <> 2 Then Exit Sub

        ' Only the custom-range option enables the date pickers and the filter button.
        Dim EditorActive As Boolean = False
        ' The default lists every sale, newest first, and stays in use when no option is checked.
        Dim SQLString As String = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
        "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID ORDER BY Satislar.SatisID DESC"

        If optTumu.Checked Then
            If cKasiyer.SelectedIndex = 0 Then
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
             "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID ORDER BY Satislar.SatisID DESC"
            Else
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
             "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE UserID=" & GetUserID(cKasiyer.Text) & " ORDER BY Satislar.SatisID DESC"
            End If
        End If


        ' Today's date is concatenated into the SQL as text for CDate to parse, and the pickers
        ' are set to show the range from midnight to now.
        If optBugunkuSatislar.Checked Then
            If cKasiyer.SelectedIndex = 0 Then
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
                "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi) = CDate('" & Now.Date & "')) ORDER BY Satislar.SatisID DESC"
            Else
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
                "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi) = CDate('" & Now.Date & "')) AND UserID=" & GetUserID(cKasiyer.Text) & " ORDER BY Satislar.SatisID DESC"
            End If
            dtpIlk.Value = Now.Date
            dtpSon.Value = Now
        End If

        ' BETWEEN is inclusive, so this covers eight calendar days; on the 15th it lists the 8th
        ' to the 15th.
        If optBuHaftakiSatislar.Checked Then
            If cKasiyer.SelectedIndex = 0 Then
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
        "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-7) & "') AND CDate('" & Now.Date & "')) ORDER BY Satislar.SatisID DESC"
            Else
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
         "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-7) & "') AND CDate('" & Now.Date & "')) AND UserID=" & GetUserID(cKasiyer.Text) & " ORDER BY Satislar.SatisID DESC"
            End If
            dtpIlk.Value = Now.Date.AddDays(-7)
            dtpSon.Value = Now
        End If

        ' Subtracting Day - 1 days lands on the first of the month: on the 15th, 14 days back
        ' gives the 1st.
        If optBuAykiSatislar.Checked Then
            If cKasiyer.SelectedIndex = 0 Then
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
         "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(0 - (Now.Date.Day - 1)) & "') AND CDate('" & Now.Date & "')) ORDER BY Satislar.SatisID DESC"
            Else
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
         "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(0 - (Now.Date.Day - 1)) & "') AND CDate('" & Now.Date & "')) AND UserID=" & GetUserID(cKasiyer.Text) & " ORDER BY Satislar.SatisID DESC"
            End If
            dtpIlk.Value = Now.Date.AddDays(0 - (Now.Date.Day - 1))
            dtpSon.Value = Now
        End If

        ' Unlike the preset options, the custom range joins date and time, so the picker times
        ' count: a 14:00 end excludes that day's later sales.
        If optKendimBelirleyeyim.Checked Then
            EditorActive = True
            SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
                 "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi & ' ' & Satislar.SatisSaati) BETWEEN CDate('" & dtpIlk.Text & "') AND CDate('" & dtpSon.Text & "')) ORDER BY Satislar.SatisID DESC"

            ' The cashier filter is added only when a cashier rather than the blank entry is
            ' selected; GetUserID supplies the UserID for the chosen name.
            If cKasiyer.SelectedIndex <> 0 Then
                SQLString = "SELECT Satislar.SatisID, Satislar.SatisTarihi, Satislar.SatisSaati, Musteriler.AdSoyad, Satislar.AlinanUcret, Satislar.SatisKari " & _
                 "FROM Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID WHERE (CDate(Satislar.SatisTarihi & ' ' & Satislar.SatisSaati) BETWEEN CDate('" & dtpIlk.Text & "') AND CDate('" & dtpSon.Text & "')) AND UserID=" & GetUserID(cKasiyer.Text) & " ORDER BY Satislar.SatisID DESC"
            End If

        End If

        dtpIlk.Enabled = EditorActive
        dtpSon.Enabled = EditorActive
        cSatislarFiltre.Enabled = EditorActive

        ' ExSQL remembers the last query, so an unchanged query returns without reloading unless
        ' ListEver forces it, as cSatisSil_Click does after a deletion.
        If Not ListEver Then
            If ExSQL = SQLString Then Exit Sub
        End If
        ExSQL = SQLString
        ' The flag keeps DGSatislar_SelectionChanged from querying details while rows are cleared
        ' and added.
        SatislarDataLoading = True
        Dim rsSatislar As DAO.Recordset = dbT.OpenRecordset(SQLString)

        DGSatislar.RowCount = 0
        ' The details grid is cleared as well, so no items from the previous selection remain.
        DGSatisDetaylari.RowCount = 0

        If rsSatislar.EOF Then
            tInfoSatislar.Text = "Bilgi .: Kritere uygun kayıt bulunamadı."
            tGenelToplam.Text = "Liste Toplamı .: 0"
            tKarToplam.Text = "Toplam Kâr .: 0"
        Else
            Dim i As Integer = 0
            ' ListTotal sums AlinanUcret and ListKar sums SatisKari, which is shown as total
            ' profit.
            Dim ListTotal As Double
            Dim ListKar As Double
            Do Until rsSatislar.EOF
                With DGSatislar
                    .RowCount = .RowCount + 1
                    DGSatislar.Item(0, i).Value = rsSatislar.Fields("SatisID").Value
                    DGSatislar.Item(1, i).Value = CDate(rsSatislar.Fields("SatisTarihi").Value & " " & rsSatislar.Fields("SatisSaati").Value)
                    DGSatislar.Item(2, i).Value = rsSatislar.Fields("AdSoyad").Value
                    DGSatislar.Item(3, i).Value = rsSatislar.Fields("SatisKari").Value
                    DGSatislar.Item(4, i).Value = rsSatislar.Fields("AlinanUcret").Value
                    ListTotal += rsSatislar.Fields("AlinanUcret").Value
                    ListKar += rsSatislar.Fields("SatisKari").Value
                    i += 1
                    rsSatislar.MoveNext()
                End With
            Loop

            SatislarDataLoading = False

            ' Rounding after summing hides Double drift, so 0.1 + 0.2 shows as 0.3 rather than
            ' 0.30000000000000004.
            ListTotal = Math.Round(ListTotal, 2)
            ListKar = Math.Round(ListKar, 2)

            tKarToplam.Text = "Toplam Kâr .: " & ListKar.ToString
            tGenelToplam.Text = "Liste Toplamı .: " & ListTotal.ToString
            ' After the loop has walked to EOF, DAO's RecordCount counts every fetched row.
            tInfoSatislar.Text = "Bilgi .: " & rsSatislar.RecordCount & " uygun kayıt bulundu."
            ' Once the flag is cleared, the details of the current row are loaded directly; the
            ' handler ignores its sender.
            DGSatislar_SelectionChanged("List Satislar", Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Shows the items of the selected sale; the inner join lists only lines whose barcode still
    ''' exists in Urunler.
    ''' </summary>
    Private Sub DGSatislar_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGSatislar.SelectionChanged

        If SatislarDataLoading Then Exit Sub

        Try

            ' The result is discarded; the call throws when the ID is not numeric, and the next
            ' line throws when there is no current row, so both cases reach the catch message.
            Convert.ToInt32(DGSatislar.CurrentRow.Cells(0).Value)

            Dim rs As DAO.Recordset = dbT.OpenRecordset("SELECT SatUrunler.UrunBarkod, Urunler.UrunAd, SatUrunler.UrunMiktar, SatUrunler.GelisFiyati,SatUrunler.BirimFiyat FROM SatUrunler INNER JOIN Urunler ON SatUrunler.UrunBarkod = Urunler.UrunBarkod WHERE SatUrunler.SatisID=" & DGSatislar.CurrentRow.Cells(0).Value & "")
            DGSatisDetaylari.RowCount = 0

            ' A sale with no matching item lines leaves the details grid empty and shows a
            ' message.
            If rs.EOF Then
                MsgBox("Hata kodu 500, alakalı kayıt yok. Ayrıntı: 0x002", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim i As Integer = 0

            Do Until rs.EOF
                With DGSatisDetaylari
                    .RowCount = .RowCount + 1
                    DGSatisDetaylari.Item(0, i).Value = rs.Fields("UrunBarkod").Value
                    DGSatisDetaylari.Item(1, i).Value = rs.Fields("UrunAd").Value
                    DGSatisDetaylari.Item(2, i).Value = rs.Fields("UrunMiktar").Value
                    DGSatisDetaylari.Item(3, i).Value = rs.Fields("GelisFiyati").Value
                    DGSatisDetaylari.Item(4, i).Value = rs.Fields("BirimFiyat").Value
                    i += 1
                    rs.MoveNext()
                End With
            Loop

        Catch ex As Exception
            MsgBox("Hata kodu 500, seçilebilecek ürün yok. Ayrıntı: 0x003", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Removes the selected sale and its item lines without returning the sold quantities to stock.
    ''' </summary>
    Private Sub cSatisSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSatisSil.Click
        Try

            ' Reading this cell throws when no row is selected, which leads to the catch asking
            ' the user to choose a sale.
            Dim ToBeDeleted As String = DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value

            Dim QueryResult As MsgBoxResult = MsgBox("Dikkat, devam etmeniz halinde seçtiğiniz satış SİLİNECEK" & ControlChars.NewLine & "Satılan ürünler stoğa geri KOYULMAYACAKTIR." & ControlChars.NewLine & "Devam edilsin mi?", MsgBoxStyle.OkCancel + MsgBoxStyle.Information)

            If QueryResult = MsgBoxResult.Ok Then
                ' Item lines are deleted before the sale header, so no SatUrunler rows are left
                ' pointing at a removed SatisID.
                dbT.Execute("DELETE FROM SatUrunler WHERE SatisID=" & DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value & "")
                dbT.Execute("DELETE FROM Satislar WHERE SatisID=" & DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value & "")
                ' The query text has not changed, so ListEver is set around the call to make
                ' ListSatislar reload instead of returning early.
                ListEver = True
                ListSatislar()
                ListEver = False
            Else
                tInfoSatislar.Text = "Bilgi .: İşlem iptal edildi."
            End If
        Catch ex As Exception
            tInfoSatislar.Text = "Uyarı .: Silinecek satışı seçmelisiniz!"
        End Try
    End Sub

End Class
