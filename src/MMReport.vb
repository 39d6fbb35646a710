' Each public member only picks a title and a set of filters, then hands off to SatisRaporu or
' builds a list query directly. SatisRaporu builds a parameterized DAO query. Doldur copies the
' rows into a typed table by column name, and Goster binds that table's DataSet to a new
' ReportDocument in crvMain. The form shows itself without blocking and takes the title of the
' last report requested.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report window: each member reads its rows into the typed DataSet of its report and shows
''' them in the viewer. The sales reports give one row per sold line, narrowed by customer, by days
''' (both included) and by hours (HH:mm, the last minute included).
''' </summary>
Public Class MMReport

    ''' <summary>
    ''' Inner joins drop any sale whose customer, line or product row is missing, and Toplam is
    ''' computed per line as quantity times unit price.
    ''' </summary>
    Private Const SatisSQL As String = "SELECT Musteriler.MusteriID, Musteriler.AdSoyad, Satislar.SatisTarihi, Satislar.SatisSaati, Urunler.UrunAd, SatUrunler.UrunMiktar, SatUrunler.BirimFiyat, SatUrunler.UrunMiktar*SatUrunler.BirimFiyat AS Toplam, SatUrunler.GelisFiyati " & _
        "FROM ((Satislar INNER JOIN Musteriler ON Satislar.Kime = Musteriler.MusteriID) INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN Urunler ON SatUrunler.UrunBarkod = Urunler.UrunBarkod"

    Public Sub MusteriListesi()
        Goster("Müşteri Listesi", Doldur(New MusterilerDataSet().Musteriler, dbT.OpenRecordset("SELECT MusteriID, AdSoyad, Telefon, Adres FROM Musteriler ORDER BY AdSoyad")))
    End Sub

    Public Sub StokListesi()
        Goster("Stok Listesi", Doldur(New Stok().UrunlerListesi, dbT.OpenRecordset("SELECT Urunler.UrunBarkod, Urunler.UrunAd, Urunler.UrunSayi, Urunler.UrunBirimFiyat, UKategoriler.Adi, Urunler.GelisFiyati, Urunler.UrunSayi*Urunler.UrunBirimFiyat AS Toplam " & _
                                                                                    "FROM Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID ORDER BY UKategoriler.Adi, Urunler.UrunAd")))
    End Sub

    Public Sub All()
        SatisRaporu("Tüm Satışlar")
    End Sub

    Public Sub Gunluk()
        SatisRaporu("Günlük Satış Raporu", 0, Now.Date, Now.Date)
    End Sub

    Public Sub Aylik()
        ' Going back Day minus 1 days gives the first of the month, for example 16 days back on
        ' the 17th, and the range ends today.
        SatisRaporu("Aylık Satış Raporu", 0, Now.Date.AddDays(-(Now.Date.Day - 1)), Now.Date)
    End Sub

    Public Sub musteri(ByVal MusteriID As Long)
        SatisRaporu("Müşteri Satış Raporu", MusteriID)
    End Sub

    Public Sub ikiTarih(ByVal IlkTarih As String, ByVal SonTarih As String)
        SatisRaporu("Tarihler Arası Satış Raporu", 0, IlkTarih, SonTarih)
    End Sub

    Public Sub ikiSaat(ByVal IlkSaat As String, ByVal SonSaat As String)
        ' Passing Nothing for both dates skips the date filter, so only the hours are matched,
        ' across all days.
        SatisRaporu("Saatler Arası Satış Raporu", 0, Nothing, Nothing, IlkSaat, SonSaat)
    End Sub

    Public Sub musteriVeTarihler(ByVal MusteriID As Long, ByVal IlkTarih As String, ByVal SonTarih As String)
        SatisRaporu("Müşteri ve Tarihler Satış Raporu", MusteriID, IlkTarih, SonTarih)
    End Sub

    Public Sub musteriVeSaatler(ByVal MusteriID As Long, ByVal IlkSaat As String, ByVal SonSaat As String)
        SatisRaporu("Müşteri ve Saatler Satış Raporu", MusteriID, Nothing, Nothing, IlkSaat, SonSaat)
    End Sub

    Public Sub tarihlerVeSaatler(ByVal IlkTarih As String, ByVal SonTarih As String, ByVal IlkSaat As String, ByVal SonSaat As String)
        SatisRaporu("Tarihler ve Saatler Satış Raporu", 0, IlkTarih, SonTarih, IlkSaat, SonSaat)
    End Sub

    Public Sub musteriTarihlerVeSaatler(ByVal MusteriID As Long, ByVal IlkTarih As String, ByVal SonTarih As String, ByVal IlkSaat As String, ByVal SonSaat As String)
        SatisRaporu("Müşteri, Tarihler ve Saatler Satış Raporu", MusteriID, IlkTarih, SonTarih, IlkSaat, SonSaat)
    End Sub

    Private Sub SatisRaporu(ByVal Baslik As String, Optional ByVal MusteriID As Long = 0, Optional ByVal IlkTarih As Object = Nothing, Optional ByVal SonTarih As Object = Nothing, Optional ByVal IlkSaat As String = Nothing, Optional ByVal SonSaat As String = Nothing)
        ' Each active filter adds its parameter declarations and its condition in step. For
        ' example, a customer plus dates give PARAMETERS pMusteri Long, pIlkTarih DateTime,
        ' pSonTarih DateTime and WHERE Satislar.Kime = pMusteri AND Satislar.SatisTarihi BETWEEN
        ' pIlkTarih AND pSonTarih. With no filter, neither clause is added. A zero MusteriID means
        ' no customer filter, and only IlkTarih and IlkSaat decide whether their pair is used.
        Dim parametreler As New List(Of String), kosullar As New List(Of String)
        If MusteriID <> 0 Then
            parametreler.Add("pMusteri Long")
            kosullar.Add("Satislar.Kime = pMusteri")
        End If
        If IlkTarih IsNot Nothing Then
            parametreler.Add("pIlkTarih DateTime, pSonTarih DateTime")
            kosullar.Add("Satislar.SatisTarihi BETWEEN pIlkTarih AND pSonTarih")
        End If
        If IlkSaat IsNot Nothing Then
            parametreler.Add("pIlkSaat Text ( 8 ), pSonSaat Text ( 8 )")
            kosullar.Add("Satislar.SatisSaati BETWEEN pIlkSaat AND pSonSaat")
        End If
        Dim SQL As String = SatisSQL
        If kosullar.Count > 0 Then SQL = "PARAMETERS " & String.Join(", ", parametreler) & "; " & SQL & " WHERE " & String.Join(" AND ", kosullar)
        ' An empty name gives a temporary QueryDef that is not saved in the database, and the
        ' ORDER BY goes after any WHERE.
        Dim qd As DAO.QueryDef = dbT.CreateQueryDef("", SQL & " ORDER BY Satislar.SatisTarihi, Satislar.SatisSaati")
        If MusteriID <> 0 Then qd.Parameters("pMusteri").Value = MusteriID
        If IlkTarih IsNot Nothing Then
            ' .Date drops any time part, so BETWEEN covers whole days.
            qd.Parameters("pIlkTarih").Value = CDate(IlkTarih).Date
            qd.Parameters("pSonTarih").Value = CDate(SonTarih).Date
        End If
        If IlkSaat IsNot Nothing Then
            ' Times are compared as HH:mm:ss text, so the end gets :59 to include its last minute;
            ' for example, 10:00 to 11:30 becomes 10:00:00 to 11:30:59.
            qd.Parameters("pIlkSaat").Value = Format(CDate(IlkSaat), "HH:mm:ss")
            qd.Parameters("pSonSaat").Value = Format(CDate(SonSaat), "HH:mm") & ":59"
        End If
        Goster(Baslik, Doldur(New DataSet2().SatislarKisiler2Liste, qd.OpenRecordset()))
    End Sub

    Private Function Doldur(ByVal Tablo As DataTable, ByVal rs As DAO.Recordset) As DataTable
        ' Reads from the recordset's current position to EOF. Every column of the table must exist
        ' in the query under the same name, and an empty recordset leaves the table empty.
        Do Until rs.EOF
            Dim satir As DataRow = Tablo.NewRow()
            For Each sutun As DataColumn In Tablo.Columns
                Dim deger As Object = rs.Fields(sutun.ColumnName).Value
                ' A text column keeps what its report shows: SatisSaati holds HH:mm of HH:mm:ss.
                If sutun.MaxLength > 0 AndAlso TypeOf deger Is String Then deger = Strings.Left(deger, sutun.MaxLength)
                satir(sutun) = deger
            Next
            Tablo.Rows.Add(satir)
            rs.MoveNext()
        Loop
        Return Tablo
    End Function

    Private Sub Goster(ByVal Baslik As String, ByVal Tablo As DataTable)
        Dim rapor As New ReportDocument
        ' The table's own DataSet is bound, and Show followed by Activate brings the form forward
        ' without blocking the caller.
        rapor.SetDataSource(Tablo.DataSet)
        crvMain.ReportSource = rapor
        Me.Text = Baslik
        Me.Show()
        Me.Activate()
    End Sub
End Class
