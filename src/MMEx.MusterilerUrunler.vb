Imports DAO

Partial Public Class MMEx
    Inherits System.Windows.Forms.Form

    'Tablar.
    Private Sub MMEx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' While FormIsLoading is set, the SelectedIndexChanged handler raised by this assignment
        ' does nothing, so the opened tab is filled only by the explicit LoadTab call after the
        ' flag is cleared.
        TabEx.SelectedIndex = ActiveTabIndex
        FormIsLoading = False
        LoadTab(ActiveTabIndex)
    End Sub
    Private Sub TabEx_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabEx.SelectedIndexChanged
        If (FormIsLoading) Then
            Exit Sub
        End If

        LoadTab(TabEx.SelectedIndex)
    End Sub

    Private Sub LoadTab(ByRef ActiveIndex)
        ' The switch follows the tab selected now, and every case re-reads its data from the
        ' database, so a tab shows fresh rows each time it is opened.
        Select Case TabEx.SelectedIndex
            Case 0
                ListMusteriler()
                KDMusteriler()
            Case 1
                ListUrunler()
                KDUrunler()
                KategorileriListele()
            Case 2
                ListKasiyerler()
                KDSatislar()
                ListSatislar()
            Case 3
                ListKasiyerler()
                ListStokHareketleri()
            Case 4
                ListKasiyerler()
                ListUrunIstatistikleri()

            Case 5
                KDKullanicilar()
            Case Else
                ' An index with no matching case is treated as fatal: the user is warned and the
                ' window closes.
                MsgBox("Hata kodu 404, belirtilen sekme bulunamadı. Ayrıntı: 0x001", MsgBoxStyle.Exclamation)
                Me.Close()
        End Select
    End Sub
    Private Sub MMEx_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Under Mono, disposing a grid clears its selection and raises SelectionChanged; the loading
        ' flags keep the handlers from reading grids that are going away.
        MusterilerDataLoading = True : UrunlerDataLoading = True : SatislarDataLoading = True : SHareketlerDataLoading = True
        Me.Dispose()
    End Sub

#Region "Müşteriler"
    ''' <summary>
    ''' Fills DGMusteriler with customers whose name starts with the search text and reports the
    ''' count in tInfo; the loading flag keeps the grid's SelectionChanged handler from copying
    ''' half-built rows into the edit boxes.
    ''' </summary>
    Private Sub ListMusteriler()
        MusterilerDataLoading = True
        ' The search text goes in as a query parameter, not spliced into the SQL; Jet's '*'
        ' wildcard makes it a prefix match, so an empty box lists every customer and "Ay" matches
        ' both "Ayşe" and "Aydın".
        Dim QdArama As QueryDef = dbT.CreateQueryDef("", "PARAMETERS pArama Text ( 255 ); SELECT * FROM Musteriler WHERE AdSoyad LIKE pArama & '*'")
        QdArama.Parameters("pArama").Value = tArama.Text
        Dim RxQuery As Recordset = QdArama.OpenRecordset()
        Dim i As Integer

        ' Emptying the grid first means a search without matches shows no rows from the previous
        ' search.
        DGMusteriler.RowCount = 0
        If (RxQuery.EOF = True) Then
            tInfo.Text = "Bilgi .: Kritere uygun kayıt bulunamadı."
            Exit Sub
        End If

        i = 0
        Do While Not RxQuery.EOF
            ' The grid grows by one row per record, so index i always points at the row just
            ' added.
            DGMusteriler.RowCount = DGMusteriler.RowCount + 1
            DGMusteriler.Item(0, i).Value = RxQuery.Fields("AdSoyad").Value
            DGMusteriler.Item(1, i).Value = RxQuery.Fields("Telefon").Value
            DGMusteriler.Item(2, i).Value = RxQuery.Fields("Adres").Value
            i = i + 1
            RxQuery.MoveNext()
        Loop
        MusterilerDataLoading = False
        ' The loop has run to EOF, so RecordCount now holds the number of records read, e.g. 3
        ' after three rows.
        tInfo.Text = "Bilgi .: " & RxQuery.RecordCount & " uygun kayıt bulundu."
        ' With loading finished, the handler is called directly so the edit boxes and EditMusID
        ' follow the row the grid selected after refilling.
        DGMusteriler_SelectionChanged("List Müşteriler", Nothing)
    End Sub
    ''' <summary>
    ''' Puts the customer panel back into add mode: an EditMusID of -1 means no customer is being
    ''' edited, which the save and delete handlers rely on.
    ''' </summary>
    Private Sub ClearBoxesMusteriler()
        tAdSoyad.Clear()
        tTel.Clear()
        tAdres.Clear()

        ' Clearing the search box raises tArama_TextChanged, which relists customers and runs the
        ' selection handler; EditMusID is reset after this so the relisting cannot leave a
        ' selected ID behind.
        tArama.Clear()
        cDelete.Enabled = False
        EditMusID = -1
    End Sub

    Private Sub tAdSoyad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAdSoyad.TextChanged
        SQLDeInject(tAdSoyad.Text)
    End Sub

    Private Sub tArama_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tArama.TextChanged
        SQLDeInject(tArama.Text)
        ListMusteriler()
    End Sub

    Private Sub tAdres_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAdres.TextChanged
        SQLDeInject(tAdres.Text)
    End Sub

    Private Sub DGMusteriler_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGMusteriler.SelectionChanged
        ' Rows added during ListMusteriler fire this event; skipping them avoids reading a row
        ' whose cells are not yet filled.
        If MusterilerDataLoading Then
            Exit Sub
        End If

        tAdSoyad.Text = DGMusteriler.CurrentRow.Cells("DGMusteriler_AdSoyad").Value
        tTel.Text = DGMusteriler.CurrentRow.Cells("DGMusteriler_Telefon").Value
        ' Only the address goes through ToString, so a customer stored without an address still
        ' yields text for the box.
        tAdres.Text = DGMusteriler.CurrentRow.Cells("DGMusteriler_Adres").Value.ToString

        ' The ID is looked up by the shown name and phone, the same pair cSaveMusteri_Click treats
        ' as identifying a customer.
        EditMusID = GetMusID(tAdSoyad.Text, tTel.Text)
    End Sub
    Private Sub cSaveMusteri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSaveMusteri.Click
        Dim RxMusteri As Recordset
        Dim RxMusteriKontrol As Recordset

        If tAdSoyad.Text = Nothing Then
            MsgBox("Ad Soyad girmelisiniz")
            tAdSoyad.Focus()
            Exit Sub
        End If
        ' A phone box holding only this pattern of brackets and spaces has had no digits typed and
        ' counts as empty.
        If (tTel.Text = "(   )        ") Then
            MsgBox("Telefon girmelisiniz")

            tTel.Focus()
            Exit Sub
        End If

        'Müşteri daha önceden var mı?
        Dim QdKontrol As QueryDef = dbT.CreateQueryDef("", "PARAMETERS pAdSoyad Text ( 255 ), pTelefon Text ( 255 ); SELECT * FROM Musteriler Where AdSoyad=pAdSoyad AND Telefon = pTelefon")
        QdKontrol.Parameters("pAdSoyad").Value = tAdSoyad.Text
        QdKontrol.Parameters("pTelefon").Value = tTel.Text
        RxMusteriKontrol = QdKontrol.OpenRecordset()
        ' A matching name and phone blocks only a new customer; while editing (EditMusID not -1)
        ' the match may be the record itself.
        If (Not (RxMusteriKontrol.EOF) AndAlso EditMusID = -1) Then
            tInfo.Text = "Bilgi .: Bu müşteri daha önceden girilmiş, lütfen değerleri kontrol ediniz."
            Exit Sub
        End If

        ' With EditMusID at -1 no row matches, so the empty recordset sends the save down the
        ' AddNew path; otherwise the selected customer is edited in place.
        RxMusteri = dbT.OpenRecordset("SELECT * FROM Musteriler WHERE MusteriID=" & EditMusID & "")

        If (RxMusteri.EOF = False) Then
            RxMusteri.Edit()
        Else
            If (RxMusteri.EOF = True) Then
                RxMusteri.AddNew()
            End If
        End If

        RxMusteri.Fields("AdSoyad").Value = tAdSoyad.Text
        RxMusteri.Fields("Telefon").Value = tTel.Text
        RxMusteri.Fields("Adres").Value = tAdres.Text
        ' Update writes the new or edited row; 1 asks for a regular, immediate update.
        RxMusteri.Update(1, False)
        ' Relisting and resetting come before the message, since ListMusteriler writes its own
        ' count into tInfo and would otherwise overwrite it. The reset comes last, because relisting
        ' selects the first row and would leave EditMusID on that customer.
        ListMusteriler()
        ClearBoxesMusteriler()

        ' Update does not move the recordset, so EOF still shows which path ran: false when an
        ' existing customer was opened and edited, true when the recordset was empty and a row was
        ' added.
        If RxMusteri.EOF = False Then
            tInfo.Text = "Bilgi .: Müşteri başarıyla düzenlendi."
        Else
            If (RxMusteri.EOF = True) Then
                tInfo.Text = "Bilgi .: Yeni müşteri başarıyla eklendi."
            End If
        End If
    End Sub
    Private Sub cClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cClear.Click
        ClearBoxesMusteriler()
    End Sub

    Private Sub cDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cDelete.Click
        Dim RxMusteri, RxKontrol As Recordset

        If EditMusID <> -1 Then
            ' A customer referenced by any sale through the Kime column is refused, so existing
            ' sales keep their customer.
            RxKontrol = dbT.OpenRecordset("SELECT Kime FROM Satislar WHERE Kime=" & EditMusID & "")
            If (Not (RxKontrol.EOF)) Then
                MsgBox("Bu müşteriyle alakalı satışlar mevcut. Silinemez.")
                Exit Sub
            End If

            If (MsgBox("Kaydı silmek istediğinizden emin misiniz", vbYesNo + vbQuestion) = vbYes) Then
                ' The recordset opens on the selected customer's row, which Delete then removes.
                RxMusteri = dbT.OpenRecordset("SELECT * FROM Musteriler WHERE MusteriID=" & EditMusID & "")
                RxMusteri.Delete()
                ListMusteriler()
                ClearBoxesMusteriler()
            End If
        End If
    End Sub
#End Region
#Region "Ürünler"
    ''' <summary>
    ''' Fills DGUrunler with products whose name or barcode starts with the search text, adds each
    ''' one's category name, and sums the stock value shown under the grid.
    ''' </summary>
    Private Sub ListUrunler()
        ' The inner join keeps only products whose UrunKatID matches a row in UKategoriler, so a
        ' product with an unknown category ID is not listed.
        Dim QdArama As QueryDef = dbT.CreateQueryDef("", "PARAMETERS pArama Text ( 255 ); " & _
                                                 "SELECT Urunler.UrunBarkod, Urunler.UrunAd, Urunler.UrunSayi,Urunler.GelisFiyati, Urunler.UrunBirimFiyat, UKategoriler.Adi " & _
                                                 "FROM Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID WHERE UrunAd LIKE pArama & '*' OR UrunBarkod Like pArama & '*'")
        QdArama.Parameters("pArama").Value = tAramaUrunler.Text
        Dim RxSorgu As Recordset = QdArama.OpenRecordset()
        Dim i As Integer

        Dim BedelToplami As Double


        DGUrunler.RowCount = 0

        If (RxSorgu.EOF = True) Then
            lInfoUrunler.Text = "Bilgi .: Kritere uygun kayıt bulunamadı."
            Exit Sub
        End If

        i = 0
        BedelToplami = 0

        ' The flag is set only after the empty check, just before rows are added, so the selection
        ' handler ignores rows while they are built.
        UrunlerDataLoading = True

        Do While Not RxSorgu.EOF
            DGUrunler.RowCount = DGUrunler.RowCount + 1

            DGUrunler.Item(0, i).Value = RxSorgu.Fields("UrunBarkod").Value.ToString
            DGUrunler.Item(1, i).Value = RxSorgu.Fields("UrunAd").Value.ToString
            DGUrunler.Item(2, i).Value = RxSorgu.Fields("UrunSayi").Value
            DGUrunler.Item(3, i).Value = RxSorgu.Fields("UrunBirimFiyat").Value
            DGUrunler.Item(4, i).Value = RxSorgu.Fields("GelisFiyati").Value
            DGUrunler.Item(5, i).Value = RxSorgu.Fields("Adi").Value.ToString

            ' Stock value is quantity times unit sale price, not cost price: 3 items at 12,50 plus
            ' 2 at 4 give 37,5 + 8 = 45,5.
            BedelToplami = BedelToplami + (RxSorgu.Fields("UrunSayi").Value * RxSorgu.Fields("UrunBirimFiyat").Value)

            i = i + 1
            RxSorgu.MoveNext()
        Loop

        UrunlerDataLoading = False
        ' Rounding to two decimals happens only for display; the running sum keeps full precision.
        lInfoUrunler.Text = "Bilgi .: " & RxSorgu.RecordCount & " uygun kayıt bulundu." & ControlChars.NewLine & _
                                "Stoktaki ürünlerin toplam bedeli: " & Math.Round(BedelToplami, 2) & " TL"

        DGUrunler_SelectionChanged("List Ürunler", Nothing)
    End Sub

    ''' <summary>
    ''' Resets the product panel for a new entry; the barcode box is enabled again so a barcode can
    ''' be typed.
    ''' </summary>
    Private Sub ClearBoxesUrunler()
        comKategoriler.SelectedIndex = -1
        tUrunAdi.Clear()
        tBarkod.Enabled = True
        tBarkod.Clear()
        tMiktar.Clear()
        tGelisFiyati.Clear()
        tBirimFiyat.Clear()

        ' Clearing the product search raises tAramaUrunler_TextChanged, which relists all
        ' products.
        tAramaUrunler.Clear()
        cDeleteUrunler.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads the category box in alphabetical order and preselects Kategorisiz;
    ''' cAddCategory_Click calls it after inserting so the new name appears in the list.
    ''' </summary>
    Public Sub KategorileriListele()
        Dim RxKategoriler As Recordset = dbT.OpenRecordset("SELECT Adi FROM UKategoriler ORDER BY Adi")

        comKategoriler.Items.Clear()
        Do While Not RxKategoriler.EOF
            comKategoriler.Items.Add(RxKategoriler.Fields("Adi").Value.ToString())
            RxKategoriler.MoveNext()
        Loop

        comKategoriler.SelectedItem = "Kategorisiz"
    End Sub


    Private Sub tAramaUrunler_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAramaUrunler.TextChanged
        SQLDeInject(tAramaUrunler.Text)
        ListUrunler()
    End Sub

    Private Sub tUrunAdi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUrunAdi.TextChanged
        SQLDeInject(tUrunAdi.Text)
    End Sub

    ''' <summary>
    ''' Asks for a category name, selects the existing entry when the name is already stored, and
    ''' otherwise inserts it, reloads the list and selects it.
    ''' </summary>
    Private Sub cAddCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAddCategory.Click
        Dim NewCategory As String = InputBox("Yeni kategori adını giriniz")
        Dim RxKategoriKontrol As Recordset
        ' InputBox gives empty text when the user cancels or types nothing, and comparing with
        ' Nothing treats that as empty, so no category is added.
        If (NewCategory <> Nothing) Then
            SQLDeInject(NewCategory)
            ' Exact-name lookup through a parameter; the same recordset is reused below to insert
            ' the row when nothing matched.
            Dim QdKategori As QueryDef = dbT.CreateQueryDef("", "PARAMETERS pAdi Text ( 255 ); SELECT Adi FROM UKategoriler WHERE Adi=pAdi")
            QdKategori.Parameters("pAdi").Value = NewCategory
            RxKategoriKontrol = QdKategori.OpenRecordset()

            If (Not (RxKategoriKontrol.EOF)) Then
                MsgBox("Bu kategori zaten var", vbInformation)
                comKategoriler.SelectedItem = NewCategory
                Exit Sub
            End If

            RxKategoriKontrol.AddNew()
            RxKategoriKontrol.Fields("Adi").Value = NewCategory
            RxKategoriKontrol.Update(1, False)
            KategorileriListele()
            comKategoriler.SelectedItem = NewCategory
        End If
    End Sub

    ''' <summary>
    ''' Filters keys for the cost price box, allowing at most one comma and capping the length
    ''' relative to the value CheckComma returns.
    ''' </summary>
    Private Sub tGelisFiyati_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tGelisFiyati.KeyPress
        e.KeyChar = CheckIfMoney(e.KeyChar)

        Dim CommaIn As Byte = CheckComma(tGelisFiyati.Text, e.KeyChar)
        ' Backspace is checked first so it always gets through, even when the comma limits below
        ' would refuse other keys.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.KeyChar = ChrW(Keys.Back)
            Exit Sub
        End If
        If CommaIn <> 0 And e.KeyChar = "," Then
            ' Replacing the key with ChrW(0) discards it; here a second comma is refused once the
            ' text already has one.
            e.KeyChar = ChrW(0)
            Exit Sub
        End If
        ' With CommaIn 3, any key pressed when the text is 5 characters long is discarded, capping
        ' what can follow the comma.
        If CommaIn <> 0 And tGelisFiyati.TextLength = CommaIn + 2 Then
            e.KeyChar = ChrW(0)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same filtering as tGelisFiyati_KeyPress, applied to the unit sale price box.
    ''' </summary>
    Private Sub tBirimFiyat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tBirimFiyat.KeyPress
        e.KeyChar = CheckIfMoney(e.KeyChar)

        Dim CommaIn As Byte = CheckComma(tBirimFiyat.Text, e.KeyChar)
        If e.KeyChar = ChrW(Keys.Back) Then
            e.KeyChar = ChrW(Keys.Back)
            Exit Sub
        End If
        If CommaIn <> 0 And e.KeyChar = "," Then
            e.KeyChar = ChrW(0)
            Exit Sub
        End If
        If CommaIn <> 0 And tBirimFiyat.TextLength = CommaIn + 2 Then
            e.KeyChar = ChrW(0)
            Exit Sub
        End If
    End Sub

    Private Sub tMiktar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tMiktar.KeyPress
        ' The quantity box keeps whatever key CheckIfNumeric returns, with no comma handling.
        e.KeyChar = CheckIfNumeric(e.KeyChar)
    End Sub
#End Region
End Class
