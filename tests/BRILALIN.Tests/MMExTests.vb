''' <summary>Jobs 7 to 12: the management window MMEx, opened on the tab that ActiveTabIndex names.</summary>
Public Class MMExTests
    Implements IDisposable

    ''' <summary>
    ''' Every form that Ac opens is kept here so Dispose can close it; xUnit builds a new instance
    ''' of this class for each test and disposes it afterwards.
    ''' </summary>
    Private ReadOnly acik As New List(Of Form)
    ''' <summary>
    ''' Subtracting the day of the month gives the last day of the previous month, and 10 more days
    ''' keep it there: from 5 May, 5 days back is 30 April and 10 more is 20 April. So this sale is
    ''' never today or this month, but it is in "all".
    ''' </summary>
    Private ReadOnly gecenAy As Date = Now.Date.AddDays(-Now.Date.Day - 10)

    Public Sub New()
        YeniVeritabani()
        Dim db As DAO.Database = BRILALIN.dbT
        ' With the seeded administrator as ID 1, the cashier becomes ID 2, the UserID that the
        ' second sale and the transfer test rely on.
        db.Execute("INSERT INTO Users (Ad, Parola) VALUES ('Kasiyer', '')")
        db.Execute("INSERT INTO Musteriler (AdSoyad, Telefon, Adres) VALUES ('Ali Veli', '(555) 111 22 33', 'Ankara')")
        db.Execute("INSERT INTO Musteriler (AdSoyad, Telefon, Adres) VALUES ('Ayşe Kaya', '(555) 222 33 44', 'İzmir')")
        db.Execute("INSERT INTO UKategoriler (Adi) VALUES ('Gıda')")
        ' Stock value is quantity times unit price: 10 × 12.5 + 20 × 5 + 4 × 2 = 233, the total
        ' asserted in the product test.
        db.Execute("INSERT INTO Urunler VALUES ('111', 2, 'Süt', 10, 12.5, 10), ('222', 2, 'Ekmek', 20, 5, 3.25), ('333', 1, 'Su', 4, 2, 1)")
        ' Today: Ali buys 3 Süt and 1 Ekmek from the administrator; last month: Ayşe buys 2 Ekmek from Kasiyer.
        db.Execute("INSERT INTO Satislar (UserID, SatisTarihi, SatisSaati, Kime, AlinanUcret, SatisKari) VALUES (1, '" & Now.Date.ToString("yyyy-MM-dd") & "', '10:15:00', 1, 42.5, 9.25)")
        ' Sale 1 totals 3 × 12.5 + 1 × 5 = 42.5, with profit 3 × (12.5 − 10) + 1 × (5 − 3.25) =
        ' 7.5 + 1.75 = 9.25.
        db.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (1, '111', 3, 12.5, 10), (1, '222', 1, 5, 3.25)")
        db.Execute("INSERT INTO Satislar (UserID, SatisTarihi, SatisSaati, Kime, AlinanUcret, SatisKari) VALUES (2, '" & gecenAy.ToString("yyyy-MM-dd") & "', '16:40:00', 2, 10, 3.5)")
        ' Sale 2 totals 2 × 5 = 10, with profit 2 × 1.75 = 3.5; with sale 1 that gives 52.5 and
        ' 12.75 over all periods.
        db.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (2, '222', 2, 5, 3.25)")
        BRILALIN.ActiveUserID = "1"
        ' The first five entries of the shared AktifMusteri array are cleared so a customer left
        ' by another test does not carry over.
        Array.Clear(BRILALIN.AktifMusteri, 0, 5)
        Cagir(BRILALIN.My.MyProject.Forms.MMMain, "SetControlArray")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In acik
            If Not f.IsDisposed Then f.Close()
        Next
        ' Setting a My.Forms default instance to Nothing makes the next use create a fresh form.
        BRILALIN.My.MyProject.Forms.MMMain = Nothing
        BRILALIN.dbT.Close()
    End Sub

    ''' <summary>
    ''' ActiveTabIndex must be set before the form is built and shown, since it picks the tab that
    ''' opens.
    ''' </summary>
    Private Function Ac(ByVal sekme As Integer) As BRILALIN.MMEx
        BRILALIN.ActiveTabIndex = sekme
        Dim f As New BRILALIN.MMEx
        acik.Add(f)
        f.Show()
        ' Pending window messages are handled before the test reads the grids.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' The text of column i in every row, in grid order; an empty cell reads as an empty string.
    ''' </summary>
    Private Shared Function Sutun(ByVal grid As DataGridView, ByVal i As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(i).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Musteriler_SearchAddEditAndRefuseADuplicate()
        Dim f As BRILALIN.MMEx = Ac(0)
        Assert.Equal(0, f.TabEx.SelectedIndex)
        Assert.Equal({"Ali Veli", "Ayşe Kaya"}, Sutun(f.DGMusteriler, 0))
        Alan(f, "tArama").Text = "AY"
        Assert.Equal({"Ayşe Kaya"}, Sutun(f.DGMusteriler, 0))
        Cagir(f, "cClear_Click", f, EventArgs.Empty)
        Alan(f, "tAdSoyad").Text = "Can Demir"
        ' Only digits are typed; the save stores them in the "(555) 333 44 55" form checked below.
        f.tTel.Text = "5553334455"
        Alan(f, "tAdres").Text = "Bursa"
        Cagir(f, "cSaveMusteri_Click", f, EventArgs.Empty)
        Assert.Equal("Bilgi .: Yeni müşteri başarıyla eklendi.", Alan(f, "tInfo").Text)
        Assert.Equal("(555) 333 44 55", BRILALIN.GetMusTel(CInt(BRILALIN.GetMusID("Can Demir", "(555) 333 44 55"))))
        ' After a save the panel adds again; it does not edit the first listed customer.
        Alan(f, "tAdSoyad").Text = "Deniz Ak"
        f.tTel.Text = "5554445566"
        Cagir(f, "cSaveMusteri_Click", f, EventArgs.Empty)
        Assert.Equal("Bilgi .: Yeni müşteri başarıyla eklendi.", Alan(f, "tInfo").Text)
        ' The first customer keeps the name, so the second save did not overwrite it.
        Assert.Equal("Ali Veli", BRILALIN.GetMusAdi(1))
        Cagir(f, "cClear_Click", f, EventArgs.Empty)
        Alan(f, "tAdSoyad").Text = "Can Demir"
        f.tTel.Text = "5553334455"
        ' The same name and phone as Can Demir above, so the save is refused as a duplicate.
        Cagir(f, "cSaveMusteri_Click", f, EventArgs.Empty)
        Assert.Equal("Bilgi .: Bu müşteri daha önceden girilmiş, lütfen değerleri kontrol ediniz.", Alan(f, "tInfo").Text)
        ' The indexer takes column then row: column 0 of row 1 is Ayşe Kaya, so this save edits
        ' her instead of adding.
        f.DGMusteriler.CurrentCell = f.DGMusteriler(0, 1)
        Alan(f, "tAdres").Text = "Antalya"
        Cagir(f, "cSaveMusteri_Click", f, EventArgs.Empty)
        Assert.Equal("Bilgi .: Müşteri başarıyla düzenlendi.", Alan(f, "tInfo").Text)
        Assert.Equal("Antalya", Deger("SELECT Adres FROM Musteriler WHERE AdSoyad='Ayşe Kaya'"))
    End Sub

    <Fact>
    Public Sub Musteriler_ACashierCannotSaveOrDelete()
        BRILALIN.ActiveUserID = "2"
        Dim f As BRILALIN.MMEx = Ac(0)
        Assert.False(f.cSaveMusteri.Enabled)
        Assert.False(f.cDelete.Enabled)
    End Sub

    <Fact>
    Public Sub Urunler_ListWithStockValueAndAddAProduct()
        Dim f As BRILALIN.MMEx = Ac(1)
        Assert.Equal({"111", "222", "333"}, Sutun(f.DGUrunler, 0).OrderBy(Function(x) x).ToArray())
        ' 233 is the stock value worked out from the three seeded products.
        Assert.Contains("Stoktaki ürünlerin toplam bedeli: 233 TL", Alan(f, "lInfoUrunler").Text)
        Cagir(f, "cClearUrunler_Click", f, EventArgs.Empty)
        Alan(f, "tBarkod").Text = "444"
        f.comKategoriler.SelectedItem = "Gıda"
        Alan(f, "tUrunAdi").Text = "Çay"
        Alan(f, "tMiktar").Text = "6"
        ' The comma is the decimal separator here, as in the expected texts such as "42,5", so
        ' "7,5" is stored as 7.5.
        Alan(f, "tBirimFiyat").Text = "7,5"
        Alan(f, "tGelisFiyati").Text = "4,25"
        Cagir(f, "cSaveUrunler_Click", f, EventArgs.Empty)
        Assert.Equal("Bilgi .: Yeni ürün başarıyla eklendi", Alan(f, "lInfoUrunler").Text)
        Assert.Equal(7.5D, Deger("SELECT UrunBirimFiyat FROM Urunler WHERE UrunBarkod='444'"))
        Assert.Equal(4.25D, Deger("SELECT GelisFiyati FROM Urunler WHERE UrunBarkod='444'"))
        Assert.Equal(2L, Deger("SELECT UrunKatID FROM Urunler WHERE UrunBarkod='444'"))
        Alan(f, "tAramaUrunler").Text = "Ç"
        Assert.Equal({"444"}, Sutun(f.DGUrunler, 0))
    End Sub

    <Fact>
    Public Sub Urunler_MoneyBoxesTakeOneCommaAndTwoDecimals()
        Dim f As BRILALIN.MMEx = Ac(1)
        Dim kutu As TextBox = Alan(f, "tBirimFiyat")
        ' Puts the text in the box, runs the KeyPress handler with the key, and gives back the key
        ' as the handler left it; ChrW(0) means the key was refused.
        Dim tus = Function(metin As String, c As Char) As Char
                      kutu.Text = metin
                      Dim e As New KeyPressEventArgs(c)
                      Cagir(f, "tBirimFiyat_KeyPress", kutu, e)
                      Return e.KeyChar
                  End Function
        Assert.Equal(","c, tus("12", ","c))
        ' A second comma is refused.
        Assert.Equal(ChrW(0), tus("12,5", ","c))
        Assert.Equal("7"c, tus("12,5", "7"c))
        ' A third digit after the comma is refused, while Back still passes.
        Assert.Equal(ChrW(0), tus("12,50", "7"c))
        Assert.Equal(ChrW(Keys.Back), tus("12,50", ChrW(Keys.Back)))
        Assert.Equal(ChrW(0), tus("12", "a"c))
    End Sub

    <Fact>
    Public Sub Satislar_PeriodAndCashierFiltersWithTotalsAndDetails()
        Dim f As BRILALIN.MMEx = Ac(2)
        ' Today is the default period.
        Assert.Equal({"1"}, Sutun(f.DGSatislar, 0))
        Assert.Equal("Liste Toplamı .: 42,5", f.tGenelToplam.Text)
        Assert.Equal("Toplam Kâr .: 9,25", f.tKarToplam.Text)
        Assert.Equal({"111", "222"}, Sutun(f.DGSatisDetaylari, 0))
        f.optTumu.Checked = True
        Assert.Equal({"2", "1"}, Sutun(f.DGSatislar, 0))
        Assert.Equal("Liste Toplamı .: 52,5", f.tGenelToplam.Text)
        ' Only sale 2 was made by Kasiyer.
        f.cKasiyer.SelectedItem = "Kasiyer"
        Assert.Equal({"2"}, Sutun(f.DGSatislar, 0))
        ' Column 2 of the first row shows the customer of sale 2.
        Assert.Equal("Ayşe Kaya", f.DGSatislar(2, 0).Value)
        ' Kasiyer sold nothing today: no rows, and the profit total is zero too.
        f.optBugunkuSatislar.Checked = True
        Assert.Empty(Sutun(f.DGSatislar, 0))
        Assert.Equal("Toplam Kâr .: 0", f.tKarToplam.Text)
        ' Index 0 is taken as all cashiers again, so this month's list holds only today's sale 1.
        f.cKasiyer.SelectedIndex = 0
        f.optBuAykiSatislar.Checked = True
        Assert.Equal({"1"}, Sutun(f.DGSatislar, 0))
        f.optKendimBelirleyeyim.Checked = True
        ' The hour from 16:00 to 17:00 on that day holds sale 2, made at 16:40.
        f.dtpIlk.Value = gecenAy.AddHours(16)
        f.dtpSon.Value = gecenAy.AddHours(17)
        ' The list is run directly so that it uses the new range.
        Cagir(f, "ListSatislar")
        Assert.Equal({"2"}, Sutun(f.DGSatislar, 0))
    End Sub

    <Fact>
    Public Sub StokHareketleri_ProductsSoldPerDayAndTheSalesOfARow()
        Dim f As BRILALIN.MMEx = Ac(3)
        ' Column 1 holds the barcode; today only products 111 and 222 were sold.
        Assert.Equal({"111", "222"}, Sutun(f.DGStokHareketleri, 1).OrderBy(Function(x) x).ToArray())
        Assert.Equal("Liste Toplamı .: 42,5", f.tSatislarToplamiSH.Text)
        f.optSHTumu.Checked = True
        ' Today's 111 and 222, plus last month's 222, since rows are per product and day.
        Assert.Equal(3, f.DGStokHareketleri.RowCount)
        Assert.Equal("Liste Toplamı .: 52,5", f.tSatislarToplamiSH.Text)
        ' Row 2 is last month's Ekmek, sold by Kasiyer to Ayşe Kaya, 2 of them.
        f.DGStokHareketleri.CurrentCell = f.DGStokHareketleri(0, 2)
        Assert.Equal("222", f.DGStokHareketleri(1, 2).Value)
        Assert.Equal({"Ayşe Kaya"}, Sutun(f.DGStokHAyrintilari, 1))
        Assert.Equal({"Kasiyer"}, Sutun(f.DGStokHAyrintilari, 2))
        Assert.Equal({"2"}, Sutun(f.DGStokHAyrintilari, 3))
        f.cSHKasiyer.SelectedItem = "Kasiyer"
        Assert.Equal({"222"}, Sutun(f.DGStokHareketleri, 1))
        ' With all cashiers, this month's and a custom range's sales of Süt by two cashiers today are one row.
        BRILALIN.dbT.Execute("INSERT INTO Satislar (UserID, SatisTarihi, SatisSaati, Kime, AlinanUcret, SatisKari) VALUES (2, '" & Now.Date.ToString("yyyy-MM-dd") & "', '12:00:00', 2, 12.5, 2.5)")
        ' Sale 3 is Kasiyer's 1 Süt today, so with all cashiers today's Süt is 3 + 1 = 4, still
        ' one row.
        BRILALIN.dbT.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (3, '111', 1, 12.5, 10)")
        f.cSHKasiyer.SelectedIndex = 0
        f.optSHBuAyki.Checked = True
        ' Cell 3 of the Süt row holds the quantity sold that day.
        Assert.Equal(4, f.DGStokHareketleri.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(1).Value = "111").Cells(3).Value)
        f.optSHKendimBelirleyecegim.Checked = True
        Cagir(f, "ListStokHareketleri")
        Assert.Equal(4, f.DGStokHareketleri.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(1).Value = "111").Cells(3).Value)
    End Sub

    <Fact>
    Public Sub UrunIstatistikleri_SoldWithRevenueAndProfitAndTheUnsold()
        Dim f As BRILALIN.MMEx = Ac(4)
        Assert.Equal({"111", "222"}, Sutun(f.DGSatilanUrunler, 0).OrderBy(Function(x) x).ToArray())
        Assert.Equal("Liste Toplamı .: 42,5", f.tSatislarToplamiUI.Text)
        Assert.Equal("Kâr Toplamı .: 9,25", f.tKarToplami.Text)
        ' Su, barcode 333, had no sales today.
        Assert.Equal({"333"}, Sutun(f.DGSatilmayanUrunler, 0))
        f.optUITumu.Checked = True
        Assert.Equal("Liste Toplamı .: 52,5", f.tSatislarToplamiUI.Text)
        ' 9.25 from sale 1 plus 3.5 from sale 2.
        Assert.Equal("Kâr Toplamı .: 12,75", f.tKarToplami.Text)
        ' Kasiyer sold nothing this month: no profit, and every product is unsold.
        f.optUIBuAyki.Checked = True
        f.cUIKasiyer.SelectedItem = "Kasiyer"
        Assert.Empty(Sutun(f.DGSatilanUrunler, 0))
        Assert.Equal("Kâr Toplamı .: 0", f.tKarToplami.Text)
        Assert.Equal({"111", "222", "333"}, Sutun(f.DGSatilmayanUrunler, 0).OrderBy(Function(x) x).ToArray())
    End Sub

    <Fact>
    Public Sub Kullanicilar_AdministratorOnlyAndTransferMovesTheSales()
        BRILALIN.ActiveUserID = "2"
        ' For a cashier Panel1 is shown; for the administrator it is hidden.
        Assert.True(Ac(5).Panel1.Visible)
        BRILALIN.ActiveUserID = "1"
        Dim f As BRILALIN.MMEx = Ac(5)
        Assert.False(f.Panel1.Visible)
        Assert.Equal({"Kasiyer", "Yönetici"}, f.lUsers.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToArray())
        ' The new user becomes ID 3, the target of the transfer checked below.
        BRILALIN.dbT.Execute("INSERT INTO Users (Ad, Parola) VALUES ('Kasa', '')")
        Dim t As New BRILALIN.TransferUser
        acik.Add(t)
        ' Moves the sales of Kasiyer, user 2.
        t.UserID = 2
        Cagir(t, "TransferUser_Load", t, EventArgs.Empty)
        Assert.Equal("Kasa", t.cKasiyer.Text)
        Cagir(t, "cAktar_Click", t, EventArgs.Empty)
        ' Kasiyer's one sale now belongs to Kasa, ID 3.
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM Satislar WHERE UserID=3"))
        ' The Kasiyer account is gone, so the query gives no value.
        Assert.Null(Deger("SELECT ID FROM Users WHERE Ad='Kasiyer'"))
        ' The administrator stays signed in; only a deleted account's session would move to Kasa.
        Assert.Equal("1", BRILALIN.ActiveUserID.ToString())
    End Sub
End Class
