' Checks the data behind the menu's customer and stock lists, the wizard's daily and monthly
' reports and eight filtered advanced reports, by reading the DataTable bound to the viewer of the
' MMReport form. Each test starts from a fresh database seeded with three customers, four products
' and three sales, two dated today and one in the previous month, with the program in Demo mode.
' Dispose drops the default forms and closes dbT, so the next test gets new ones.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>Jobs 13 and 14: the reports of the menu and of the report wizard, and the eight advanced reports.</summary>
Public Class RaporTests
    Implements IDisposable

    ''' <summary>
    ''' Going back Day days lands on the last day of the previous month, and ten more stay inside
    ''' that month. For example, on the 5th after a 31-day month: 5 back gives the 31st, 10 more
    ''' give the 21st. The Kola sale therefore falls outside both the daily and the monthly report.
    ''' </summary>
    Private ReadOnly gecenAy As Date = Now.Date.AddDays(-Now.Date.Day - 10)

    Public Sub New()
        YeniVeritabani()
        Dim db As DAO.Database = BRILALIN.dbT
        db.Execute("INSERT INTO Musteriler (AdSoyad, Telefon, Adres) VALUES ('Ali Veli', '1', 'Ankara'), ('Ayşe Kaya', '2', 'İzmir'), ('Can Demir', '3', NULL)")
        db.Execute("INSERT INTO UKategoriler (Adi) VALUES ('Gıda')")
        db.Execute("INSERT INTO Urunler VALUES ('111', 2, 'Süt', 10, 12.5, 10), ('222', 2, 'Ekmek', 20, 5, 3.25), ('333', 1, 'Su', 4, 2, 1), ('444', 1, 'Kola', 3, 7.5, 5)")
        Satis(1, Now.Date, "09:30:00", "'111', 2, 12.5, 10")
        Satis(2, Now.Date, "15:10:00", "'222', 1, 5, 3.25", "'333', 3, 2, 1")
        Satis(1, gecenAy, "11:00:00", "'444', 1, 7.5, 5")
        BRILALIN.WorkingMode = "Demo"
    End Sub

    ''' <summary>
    ''' Each fragment is a sale line's barcode, quantity, unit price and cost as SQL text. The new
    ''' sale's id is read back as MAX(SatisID), so sales must be inserted one at a time.
    ''' </summary>
    Private Shared Sub Satis(ByVal musteri As Integer, ByVal gun As Date, ByVal saat As String, ByVal ParamArray satirlar() As String)
        BRILALIN.dbT.Execute("INSERT INTO Satislar (UserID, SatisTarihi, SatisSaati, Kime, AlinanUcret, SatisKari) VALUES (1, '" & gun.ToString("yyyy-MM-dd") & "', '" & saat & "', " & musteri & ", 0, 0)")
        Dim id As Object = Deger("SELECT MAX(SatisID) FROM Satislar")
        For Each s As String In satirlar
            BRILALIN.dbT.Execute("INSERT INTO SatUrunler (SatisID, UrunBarkod, UrunMiktar, BirimFiyat, GelisFiyati) VALUES (" & id & ", " & s & ")")
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BRILALIN.My.MyProject.Forms.MMReport = Nothing
        BRILALIN.My.MyProject.Forms.MMMain = Nothing
        BRILALIN.dbT.Close()
    End Sub

    Private Shared Function Tablo(ByVal rapor As BRILALIN.MMReport) As DataTable
        Return CType(rapor.crvMain.ReportSource, ReportDocument).Table
    End Function

    Private Shared Function Sutun(ByVal t As DataTable, ByVal ad As String) As String()
        ' Convert.ToString turns DBNull into an empty string, which is why the customer with a
        ' NULL address reads as "".
        Return t.Rows.Cast(Of DataRow).Select(Function(r) Convert.ToString(r(ad))).ToArray()
    End Function

    <Fact>
    Public Sub MenuReports_CustomerListAndStockListWithTotals()
        Dim main As BRILALIN.MMMain = BRILALIN.My.MyProject.Forms.MMMain
        Cagir(main, "Menu_Dosya_Raporlar_MusteriListesi_Click", main, EventArgs.Empty)
        Dim t As DataTable = Tablo(BRILALIN.My.MyProject.Forms.MMReport)
        Assert.Equal("Musteriler", t.TableName)
        Assert.Equal({"Ali Veli", "Ayşe Kaya", "Can Demir"}, Sutun(t, "AdSoyad"))
        Assert.Equal({"Ankara", "İzmir", ""}, Sutun(t, "Adres"))
        Cagir(main, "Menu_Dosya_Raporlar_StokListesi_Click", main, EventArgs.Empty)
        t = Tablo(BRILALIN.My.MyProject.Forms.MMReport)
        Assert.Equal("UrunlerListesi", t.TableName)
        Assert.Equal({"Ekmek", "Süt", "Kola", "Su"}, Sutun(t, "UrunAd"))
        Assert.Equal({"Gıda", "Gıda", "Kategorisiz", "Kategorisiz"}, Sutun(t, "Adi"))
        ' Toplam is stock times unit price, for example 20 × 5 = 100 and 3 × 7.5 = 22,5, shown
        ' with a comma decimal separator.
        Assert.Equal({"100", "125", "22,5", "8"}, Sutun(t, "Toplam"))
    End Sub

    <Fact>
    Public Sub Wizard_DailyAndMonthlyReportsAndTheAdvancedGroupInDemo()
        Dim w As New BRILALIN.ReportWizard
        Cagir(w, "ReportWizard_Load", w, EventArgs.Empty)
        Assert.False(w.GelismisBox.Enabled)
        Cagir(w, "Ok2_Click", w, EventArgs.Empty)
        Dim t As DataTable = Tablo(BRILALIN.My.MyProject.Forms.MMReport)
        Assert.Equal({"Süt", "Ekmek", "Su"}, Sutun(t, "UrunAd"))
        ' Line totals: 2 × 12.5 = 25, 1 × 5 = 5 and 3 × 2 = 6. Kola is absent because it was sold
        ' last month.
        Assert.Equal({"25", "5", "6"}, Sutun(t, "Toplam"))
        Assert.Equal({"Ali Veli", "Ayşe Kaya", "Ayşe Kaya"}, Sutun(t, "AdSoyad"))
        w = New BRILALIN.ReportWizard
        w.AylikRadio.Checked = True
        Cagir(w, "Ok2_Click", w, EventArgs.Empty)
        Assert.Equal({"Süt", "Ekmek", "Su"}, Sutun(Tablo(BRILALIN.My.MyProject.Forms.MMReport), "UrunAd"))
    End Sub

    <Theory>
    <InlineData("All", "", "Kola,Süt,Ekmek,Su")>
    <InlineData("musteri", "1", "Kola,Süt")>
    <InlineData("ikiTarih", "BUGUN,BUGUN", "Süt,Ekmek,Su")>
    <InlineData("ikiSaat", "11:00,11:00", "Kola")>
    <InlineData("musteriVeTarihler", "1,GECENAY,GECENAY", "Kola")>
    <InlineData("musteriVeSaatler", "2,09:00,16:00", "Ekmek,Su")>
    <InlineData("tarihlerVeSaatler", "GECENAY,BUGUN,09:00,12:00", "Kola,Süt")>
    <InlineData("musteriTarihlerVeSaatler", "1,GECENAY,BUGUN,10:00,16:00", "Kola")>
    Public Sub AdvancedReports_SelectTheirRows(ByVal uye As String, ByVal degerler As String, ByVal urunler As String)
        Dim args() As Object = degerler.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(d) CObj(d.Replace("BUGUN", Now.Date.ToString("dd.MM.yyyy")).Replace("GECENAY", gecenAy.ToString("dd.MM.yyyy")))).ToArray()
        ' Cagir matches a method only by name and argument count, and Invoke does not convert a
        ' String to a Long, so the customer id must be converted here.
        If uye.StartsWith("musteri") AndAlso args.Length > 0 Then args(0) = CLng(args(0))
        Using r As New BRILALIN.MMReport
            Cagir(r, uye, args)
            Assert.Equal(urunler, String.Join(",", Sutun(Tablo(r), "UrunAd")))
        End Using
    End Sub
End Class
