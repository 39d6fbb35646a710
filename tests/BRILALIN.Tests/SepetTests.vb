''' <summary>Jobs 2 to 6: the main window's baskets, through the default MMMain as the program joins it.</summary>
Public Class SepetTests
    Implements IDisposable

    ''' <summary>
    ''' The default MMMain instance, which the customer list also writes into.
    ''' </summary>
    Private ReadOnly main As BRILALIN.MMMain

    Public Sub New()
        YeniVeritabani()
        BRILALIN.dbT.Execute("INSERT INTO Musteriler (AdSoyad, Telefon, Adres) VALUES ('Ali Veli', '555 11', 'Ankara')")
        BRILALIN.dbT.Execute("INSERT INTO Musteriler (AdSoyad, Telefon, Adres) VALUES ('Ayşe Kaya', '555 22', 'İzmir')")
        BRILALIN.dbT.Execute("INSERT INTO Urunler (UrunBarkod, UrunKatID, UrunAd, UrunSayi, UrunBirimFiyat, GelisFiyati) VALUES ('111', 1, 'Süt', 10, 12.5, 10)")
        BRILALIN.dbT.Execute("INSERT INTO Urunler (UrunBarkod, UrunKatID, UrunAd, UrunSayi, UrunBirimFiyat, GelisFiyati) VALUES ('222', 1, 'Ekmek', 20, 5, 3.25)")
        BRILALIN.ActiveUserID = "1"
        ' Clears the shared active-customer entries so that no basket begins with a customer from
        ' an earlier test.
        Array.Clear(BRILALIN.AktifMusteri, 0, 5)
        main = BRILALIN.My.MyProject.Forms.MMMain
        ' Must run before the per-basket arrays such as lSepet are read below.
        Cagir(main, "SetControlArray")
        ' A ListView keeps its selection only once its window exists, as it does on the screen.
        For Each lv As ListView In CType(Alan(main, "lSepet"), ListView())
            lv.Handle.ToString()
        Next
        main.AreaControl(True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BRILALIN.My.MyProject.Forms.MMMain = Nothing
        BRILALIN.dbT.Close()
    End Sub

    ''' <summary>
    ''' Gonderen = 1 makes the customer list send its choice to the main window, whereas YardimTests
    ''' uses 4 for the settings dialog. Pressing Enter with a partial name picks the matching
    ''' customer.
    ''' </summary>
    Private Sub MusteriSec(ByVal arama As String)
        BRILALIN.Gonderen = 1
        Dim l As New BRILALIN.ListMusteriler
        Cagir(l, "ListMusteriler_Load", l, EventArgs.Empty)
        Alan(l, "tAdSoyad").Text = arama
        Cagir(l, "tAdSoyad_KeyPress", l, New KeyPressEventArgs(ChrW(13)))
        main.AreaControl(False)
    End Sub

    ''' <summary>
    ''' The quantity is filled in before the barcode, because the Enter handler on the barcode box
    ''' is what adds the line. ChrW(Keys.Enter) is character 13.
    ''' </summary>
    Private Sub BarkodGir(ByVal barkod As String, ByVal miktar As String)
        Dim i As Integer = main.TabC.SelectedIndex
        main.tMiktar(i).Text = miktar
        main.tBarkod(i).Text = barkod
        Cagir(main, "tBarkod_KeyPress", main.tBarkod(i), New KeyPressEventArgs(ChrW(Keys.Enter)))
    End Sub

    ''' <summary>
    ''' The basket ListView of the tab currently selected.
    ''' </summary>
    Private Function Sepet() As ListView
        Return CType(Alan(main, "lSepet"), ListView())(main.TabC.SelectedIndex)
    End Function

    <Fact>
    Public Sub MusteriSec_FiltersByNameAndActivatesTheBasket()
        ' A fragment from the middle of a name is enough to match.
        MusteriSec("yşe")
        Assert.Equal(BRILALIN.GetMusID("Ayşe Kaya", "555 22"), BRILALIN.AktifMusteri(0))
        Assert.Equal("Ayşe Kaya", main.tAdSoyad(0).Text)
        Assert.Equal("555 22", main.tTel(0).Text)
        Assert.Equal("Ayşe Kaya", main.TabC.TabPages(0).Text)
        Assert.True(main.tBarkod(0).Enabled)
        ' The second tab keeps its padded default caption and stays locked while it has no
        ' customer.
        Assert.Equal("   Satış 2   ", main.TabC.TabPages(1).Text)
        Assert.False(main.tBarkod(1).Enabled)
    End Sub

    <Fact>
    Public Sub Barkod_AddsTheLineAndTheSameBarcodeAddsToItsQuantity()
        MusteriSec("Ali")
        BarkodGir("111", "2")
        BarkodGir("222", "1")
        BarkodGir("111", "3")
        Dim satir As ListViewItem = Sepet().Items.Cast(Of ListViewItem).Single(Function(x) x.Text = "111")
        ' Columns are barcode, name, quantity 2 + 3 = 5, unit price, line total 5 × 12.5 = 62,5,
        ' and cost. The grand total adds Ekmek's 5 to give 67,5.
        Assert.Equal({"111", "Süt", "5", "12,5", "62,5", "10"}, satir.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text).ToArray())
        Assert.Equal(2, Sepet().Items.Count)
        Assert.Equal("67,5", main.tGenelToplam(0).Text)
    End Sub

    <Fact>
    Public Sub UrunListesi_ShowsBestSellersThenFiltersByNameOrBarcodeAndCategory()
        BRILALIN.dbT.Execute("INSERT INTO UKategoriler (Adi) VALUES ('İçecek')")
        BRILALIN.dbT.Execute("INSERT INTO Urunler (UrunBarkod, UrunKatID, UrunAd, UrunSayi, UrunBirimFiyat, GelisFiyati) VALUES ('333', 2, 'Su', 50, 2, 1)")
        ' This one sold line makes 222 the only best seller, so loading the list shows just it.
        BRILALIN.dbT.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (1, '222', 4, 5, 3.25)")
        Dim l As New BRILALIN.ListUrunler
        Cagir(l, "ListUrunler_Load", l, EventArgs.Empty)
        Assert.Equal({"222"}, l.lUrunler.Items.Cast(Of ListViewItem).Select(Function(x) x.Text).ToArray())
        Alan(l, "tArama").Text = "S"
        ' "S" matches Süt and Su by name. Their order is not checked, so the barcodes are sorted
        ' first.
        Assert.Equal({"111", "333"}, l.lUrunler.Items.Cast(Of ListViewItem).Select(Function(x) x.Text).OrderBy(Function(x) x).ToArray())
        l.comKategoriler.SelectedItem = "İçecek"
        Assert.Equal({"333"}, l.lUrunler.Items.Cast(Of ListViewItem).Select(Function(x) x.Text).ToArray())
        Alan(l, "tArama").Text = "22"
        Assert.Empty(l.lUrunler.Items)
        ' Index 0 removes the category filter, so "22" then finds barcode 222.
        l.comKategoriler.SelectedIndex = 0
        Assert.Equal({"222"}, l.lUrunler.Items.Cast(Of ListViewItem).Select(Function(x) x.Text).ToArray())
    End Sub

    <Fact>
    Public Sub Sepet_ChangeRemoveCancelAndNextBasket()
        MusteriSec("Ali")
        BarkodGir("111", "2")
        BarkodGir("222", "1")
        ' Passing False sets the quantity to 7 instead of adding to it: 7 × 12.5 + 5 = 92,5.
        main.AddNewProductToList("111", 7, False)
        Assert.Equal("7", Sepet().Items.Cast(Of ListViewItem).Single(Function(x) x.Text = "111").SubItems(2).Text)
        Assert.Equal("92,5", main.tGenelToplam(0).Text)
        Sepet().Items.Cast(Of ListViewItem).Single(Function(x) x.Text = "222").Selected = True
        Cagir(main, "cUrunCikart_Click", main, EventArgs.Empty)
        Assert.Equal(1, Sepet().Items.Count)
        ' Removing Ekmek subtracts its 5: 92,5 − 5 = 87,5.
        Assert.Equal("87,5", main.tGenelToplam(0).Text)
        Sepet().Items(0).Selected = True
        Cagir(main, "cUrunCikart_Click", main, EventArgs.Empty)
        Cagir(main, "cSatisIptal_Click", main, EventArgs.Empty)
        Assert.Empty(Sepet().Items)
        Assert.Equal("0", main.tGenelToplam(0).Text)
        Cagir(main, "SonrakiSekmeMenu_Click", main, EventArgs.Empty)
        Assert.Equal(1, main.TabC.SelectedIndex)
        main.TabC.SelectedIndex = 3
        ' From the fourth tab, moving to the next tab wraps around to the first.
        Cagir(main, "SonrakiSekmeMenu_Click", main, EventArgs.Empty)
        Assert.Equal(0, main.TabC.SelectedIndex)
    End Sub

    <Fact>
    Public Sub SatisTamamla_StockFallsAndTheReceiptPrintsTheSale()
        ' Stock falls from 10 to 7. DAO reads the integer back as a Long.
        Cagir(main, "StoktanDus", "111", 3)
        Assert.Equal(7L, Deger("SELECT UrunSayi FROM Urunler WHERE UrunBarkod='111'"))
        BRILALIN.dbT.Execute("INSERT INTO Satislar (UserID, SatisTarihi, SatisSaati, Kime, AlinanUcret, SatisKari) VALUES (1, '2026-12-18', '10:15:00', 1, 42.5, 8.5)")
        BRILALIN.dbT.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (1, '111', 3, 12.5, 10)")
        BRILALIN.dbT.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (1, '222', 1, 5, 3.25)")
        Dim cikti As New IO.StringWriter
        Dim eski As IO.TextWriter = Console.Out
        ' The receipt is captured from the console. The writer is restored in Finally so that
        ' later tests still write to the real console even if Load throws.
        Console.SetOut(cikti)
        Try
            Dim f As New BRILALIN.frmAdisyon
            f.SatisId = 1
            Cagir(f, "frmAdisyon_Load", f, EventArgs.Empty)
        Finally
            Console.SetOut(eski)
        End Try
        ' Splitting on both CR and LF and dropping empty entries turns CRLF line ends into single
        ' lines.
        Dim satirlar() As String = cikti.ToString().Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(3, satirlar.Length)
        ' The first item line carries the customer, 3 × 12.5 = 37,5 and the amount paid, 42,5.
        Assert.Contains(vbTab & "Ali Veli" & vbTab & "111" & vbTab & "Süt" & vbTab & "3" & vbTab & "12,5" & vbTab & "37,5" & vbTab & "42,5", satirlar(1))
        Assert.Contains(vbTab & "222" & vbTab & "Ekmek" & vbTab & "1" & vbTab & "5" & vbTab & "5" & vbTab, satirlar(2))
    End Sub
End Class
