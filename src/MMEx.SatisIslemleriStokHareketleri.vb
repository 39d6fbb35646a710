Imports DAO

Partial Public Class MMEx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns every sold quantity of the selected sale to stock, then deletes the sale's lines and
    ''' the sale itself, and reloads the sales list with its filters reset.
    ''' </summary>
    Private Sub cSatisIptalEt_Click(sender As System.Object, e As System.EventArgs) Handles cSatisIptalEt.Click
        Try
            Dim sID As String
            ' Reading the current row first means that having no selection throws here, before the
            ' question is shown, and lands in the catch with the "select a sale" warning.
            sID = DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value
            If MsgBox("Dikkat, devam etmeniz halinde seçtiğiniz satış İPTAL edilecek" & vbNewLine & _
                      "Satılan ürünler stoğa geri KOYULACAKTIR." & vbNewLine & _
                      "Devam edilsin mi?", MsgBoxStyle.OkCancel + MsgBoxStyle.Information) = MsgBoxResult.Ok Then
                ' Opens every product line of the sale; each line's quantity is needed before the
                ' lines are deleted below.
                Dim rst1 As Recordset = dbT.OpenRecordset("SELECT * FROM SatUrunler WHERE SatisID=" & DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value & "")
                Do Until rst1.EOF
                    ' Finds the product by barcode; single quotes are doubled so a barcode that
                    ' contains one still forms a valid string literal.
                    Dim rst2 As Recordset = dbT.OpenRecordset("SELECT UrunSayi FROM Urunler WHERE UrunBarkod='" & Replace(Convert.ToString(rst1.Fields("UrunBarkod").Value), "'", "''") & "'")
                    ' A line whose product no longer exists has no stock to return to.
                    If rst2.EOF = False Then
                        rst2.Edit()
                        ' Adds the sold amount back, e.g. stock 7 with a line of 3 becomes 10; a
                        ' sale with two lines of the same barcode adds both amounts.
                        rst2.Fields("UrunSayi").Value += rst1.Fields("UrunMiktar").Value
                        rst2.Update()
                    End If
                    rst1.MoveNext()
                Loop
                ' Line rows go before the sale row so no SatUrunler row is left pointing at a
                ' deleted SatisID.
                dbT.Execute("DELETE FROM SatUrunler WHERE SatisID=" & DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value & "")
                dbT.Execute("DELETE FROM Satislar WHERE SatisID=" & DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value & "")
                ' Resetting to all dates and the first cashier entry makes the reload show the
                ' whole list rather than the old filter.
                optTumu.Checked = True
                cKasiyer.SelectedIndex = 0
                ListEver = True
                ListSatislar()
                ListEver = False
            End If
            tInfoSatislar.Text = "Bilgi .: İşlem iptal edildi."
        Catch ex As Exception
            tInfoSatislar.Text = "Uyarı .: İptal edilecek satışı seçmelisiniz!"
        End Try
    End Sub
    ''' <summary>
    ''' Opens the receipt form for the selected sale as a modal dialog; the message below is set
    ''' only after that dialog closes.
    ''' </summary>
    Private Sub cSatisYazdir_Click(sender As System.Object, e As System.EventArgs) Handles cSatisYazdir.Click
        Try
            Dim pSID As String
            pSID = DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value
            Dim Frm As New frmAdisyon
            ' The ID is converted to Int32 for the form's SatisId; a non-numeric or missing value
            ' throws and shows the selection warning.
            Frm.SatisId = Convert.ToInt32(DGSatislar.CurrentRow.Cells("DGSatislar_SatisNumarasi").Value)
            Frm.ShowDialog()
            tInfoSatislar.Text = "Bilgi .: Satış adisyon fişi yazdırıldı."
        Catch ex As Exception
            tInfoSatislar.Text = "Uyarı .: Adisyon fişi yazdırılacak satışı seçmelisiniz!"
        End Try
    End Sub
    ''' <summary>
    ''' Typing into either date picker switches the sales filter to custom dates.
    ''' </summary>
    Private Sub dtpIlk_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles dtpIlk.KeyPress, dtpSon.KeyPress
        optKendimBelirleyeyim.Checked = True
    End Sub

#Region "Stok Hareketleri Tabı"
    ''' <summary>
    ''' Runs on any preset-period or cashier change and on the filter button; it builds one grouped
    ''' query (date, barcode, name, summed quantity, summed quantity × unit price) for the chosen
    ''' period and cashier, fills the grid and total, then loads details for the current row.
    ''' </summary>
    Private Sub ListStokHareketleri() Handles optSHTumu.CheckedChanged, optSHBugunku.CheckedChanged, optSHBuHaftaki.CheckedChanged, optSHBuAyki.CheckedChanged, cSHKasiyer.SelectedIndexChanged, cSHSatislarFiltre.Click
        If FormIsLoading = True Then Exit Sub
        ' Only the tab at index 3 is refreshed, so changes made while another tab is showing do
        ' not query.
        If TabEx.SelectedIndex <> 3 Then Exit Sub
        Dim EditorActive As Boolean = False
        ' Used as is when no period option is checked: all dates, all cashiers.
        Dim SQL As String = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd ORDER BY Satislar.SatisTarihi DESC"
        If optSHTumu.Checked = True Then
            ' Index 0 of the cashier list means no cashier filter; any other entry is mapped with
            ' GetUserID and filtered in HAVING, which is why UserID is added to GROUP BY.
            If cSHKasiyer.SelectedIndex = 0 Then
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd ORDER BY Satislar.SatisTarihi DESC"
            Else
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Satislar.UserID HAVING (Satislar.UserID=" & GetUserID(cSHKasiyer.Text) & ") ORDER BY Satislar.SatisTarihi DESC"
            End If
        End If
        If optSHBugunku.Checked = True Then
            If cSHKasiyer.SelectedIndex = 0 Then
                ' Now.Date is joined into the SQL as text in the current culture's format and
                ' turned back into a date by CDate inside the query.
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd HAVING (CDate(Satislar.SatisTarihi) = CDate('" & Now.Date & "')) ORDER BY Satislar.SatisTarihi DESC"
            Else
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Satislar.UserID HAVING (Satislar.UserID=" & GetUserID(cSHKasiyer.Text) & " AND CDate(Satislar.SatisTarihi) = CDate('" & Now.Date & "')) ORDER BY Satislar.SatisTarihi DESC"
            End If
            ' The pickers are set to the preset range only so they show it; they stay disabled in
            ' preset modes.
            dtpSHilk.Value = Now.Date
            dtpSHson.Value = Now.Date
        End If
        If optSHBuHaftaki.Checked = True Then
            If cSHKasiyer.SelectedIndex = 0 Then
                ' BETWEEN includes both ends, so the range spans eight calendar days: if today is
                ' the 15th, it runs from the 8th through the 15th.
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd HAVING (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-7) & "') AND CDate('" & Now.Date & "')) ORDER BY Satislar.SatisTarihi DESC"
            Else
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Satislar.UserID HAVING (Satislar.UserID=" & GetUserID(cSHKasiyer.Text) & " AND CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-7) & "') AND CDate('" & Now.Date & "')) ORDER BY Satislar.SatisTarihi DESC"
            End If
            dtpSHilk.Value = Now.Date.AddDays(-7)
            dtpSHson.Value = Now.Date
        End If
        If optSHBuAyki.Checked = True Then
            If cSHKasiyer.SelectedIndex = 0 Then
                ' AddDays(-Day + 1) gives the first of the month: on the 15th it is -15 + 1 = -14
                ' days, landing on the 1st.
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd HAVING (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-(Now.Date.Day) + 1) & "') AND CDate('" & Now.Date & "')) ORDER BY Satislar.SatisTarihi DESC"
            Else
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Satislar.UserID HAVING (Satislar.UserID=" & GetUserID(cSHKasiyer.Text) & " AND CDate(Satislar.SatisTarihi) BETWEEN CDate('" & Now.Date.AddDays(-(Now.Date.Day) + 1) & "') AND CDate('" & Now.Date & "')) ORDER BY Satislar.SatisTarihi DESC"
            End If
            dtpSHilk.Value = Now.Date.AddDays(-(Now.Date.Day) + 1)
            dtpSHson.Value = Now.Date
        End If
        ' Custom mode reads the pickers' Text directly into the query, and EditorActive marks that the
        ' pickers and filter button must be usable.
        If optSHKendimBelirleyecegim.Checked = True Then
            EditorActive = True
            SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd HAVING (CDate(Satislar.SatisTarihi) BETWEEN CDate('" & dtpSHilk.Text & "') AND CDate('" & dtpSHson.Text & "')) ORDER BY Satislar.SatisTarihi DESC"
            If cSHKasiyer.SelectedIndex <> 0 Then
                SQL = "SELECT Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Sum(SatUrunler.UrunMiktar) AS ToplaUrunMiktar, Sum([UrunMiktar]*[BirimFiyat]) AS Deyim1 FROM (Satislar INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) INNER JOIN (Urunler INNER JOIN UKategoriler ON Urunler.UrunKatID = UKategoriler.KatID) ON SatUrunler.UrunBarkod = Urunler.UrunBarkod GROUP BY Satislar.SatisTarihi, Urunler.UrunBarkod, Urunler.UrunAd, Satislar.UserID HAVING (Satislar.UserID=" & GetUserID(cSHKasiyer.Text) & " AND CDate(Satislar.SatisTarihi) BETWEEN CDate('" & dtpSHilk.Text & "') AND CDate('" & dtpSHson.Text & "')) ORDER BY Satislar.SatisTarihi DESC"
            End If
        End If
        ' The pickers and filter button are enabled only in custom mode, so preset ranges cannot
        ' be edited by hand.
        dtpSHilk.Enabled = EditorActive
        dtpSHson.Enabled = EditorActive
        cSHSatislarFiltre.Enabled = EditorActive
        ' Both radio buttons of a switch raise CheckedChanged, and the filter button can be
        ' clicked repeatedly; an unchanged statement returns here without reloading.
        If ExSHSQL = SQL Then
            Exit Sub
        End If
        ExSHSQL = SQL
        Dim rst As Recordset = dbT.OpenRecordset(SQL)
        SHareketlerDataLoading = True
        ' Both grids are cleared before loading, so details never refer to rows from the previous
        ' list.
        DGStokHareketleri.RowCount = 0
        DGStokHAyrintilari.RowCount = 0
        If rst.EOF = True Then
            lInfoSH.Text = "Bilgi .: Kritere uygun kayıt bulunamadı."
            tSatislarToplamiSH.Text = "Liste Toplamı .: 0"
        Else
            Dim n As Integer = 0
            Dim tutar As Double = 0
            Do Until rst.EOF
                DGStokHareketleri.RowCount += 1
                ' Cells are written by column index 0 to 4, so the grid's column order must match
                ' this field order.
                DGStokHareketleri(0, n).Value = rst.Fields("SatisTarihi").Value.ToString
                DGStokHareketleri(1, n).Value = rst.Fields("UrunBarkod").Value.ToString
                DGStokHareketleri(2, n).Value = rst.Fields("UrunAd").Value
                DGStokHareketleri(3, n).Value = rst.Fields("ToplaUrunMiktar").Value
                DGStokHareketleri(4, n).Value = rst.Fields("Deyim1").Value.ToString
                ' The total sums the per-group amounts, e.g. groups of 3 × 2.5 and 1 × 4 give
                ' 11.5, which is then rounded to two decimals.
                tutar += rst.Fields("Deyim1").Value
                n += 1
                rst.MoveNext()
            Loop
            SHareketlerDataLoading = False
            tutar = Math.Round(tutar, 2)
            tSatislarToplamiSH.Text = "Liste Toplamı .: " & tutar.ToString
            ' After the loop has reached EOF, RecordCount gives the full number of groups; the
            ' direct SelectionChanged call that follows fills the details, because selection
            ' events were suppressed during loading.
            lInfoSH.Text = "Bilgi .: " & rst.RecordCount & " uygun kayıt bulundu."
            ' SH Ayrıntı datasını doldur
            DGStokHareketleri_SelectionChanged("List Stok Hareketleri", Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Lists each individual sale of the selected row's product on that row's date, with time,
    ''' customer, cashier, quantity and line amount, narrowed to the same cashier as the main grid.
    ''' </summary>
    Private Sub DGStokHareketleri_SelectionChanged(sender As Object, e As EventArgs) Handles DGStokHareketleri.SelectionChanged
        ' Skips the event raised while the main grid is being filled.
        If SHareketlerDataLoading = True Then Exit Sub
        Try
            Dim rst As Recordset
            'Stok Hareketleri Deay
            If cSHKasiyer.SelectedIndex = 0 Then
                ' Date and time fields are joined with a space and passed to CDate, so rows sort
                ' by full timestamp with the newest first.
                rst = dbT.OpenRecordset("SELECT CDate([SatisTarihi] & "" "" & [SatisSaati]) AS Zaman, Musteriler.AdSoyad, Users.Ad, SatUrunler.UrunMiktar, [UrunMiktar]*[BirimFiyat] AS Toplam " & _
                                        "FROM Users INNER JOIN ((Musteriler INNER JOIN Satislar ON Musteriler.MusteriID = Satislar.Kime) INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) ON Users.ID = Satislar.UserID " & _
                                        "WHERE (SatUrunler.UrunBarkod='" & Replace(Convert.ToString(DGStokHareketleri.CurrentRow.Cells("DGStokHareketleri_Barkod").Value), "'", "''") & "' AND Satislar.SatisTarihi=CDate('" & DGStokHareketleri.CurrentRow.Cells("DGStokHareketleri_Tarih").Value & "')) " & _
                                        "ORDER BY CDate([SatisTarihi] & "" "" & [SatisSaati]) DESC")
            Else
                rst = dbT.OpenRecordset("SELECT CDate([SatisTarihi] & "" "" & [SatisSaati]) AS Zaman, Musteriler.AdSoyad, Users.Ad, SatUrunler.UrunMiktar, [UrunMiktar]*[BirimFiyat] AS Toplam " & _
                                        "FROM Users INNER JOIN ((Musteriler INNER JOIN Satislar ON Musteriler.MusteriID = Satislar.Kime) INNER JOIN SatUrunler ON Satislar.SatisID = SatUrunler.SatisID) ON Users.ID = Satislar.UserID " & _
                                        "WHERE (SatUrunler.UrunBarkod='" & Replace(Convert.ToString(DGStokHareketleri.CurrentRow.Cells("DGStokHareketleri_Barkod").Value), "'", "''") & "' AND Satislar.SatisTarihi=CDate('" & DGStokHareketleri.CurrentRow.Cells("DGStokHareketleri_Tarih").Value & "') AND Satislar.UserID=" & GetUserID(cSHKasiyer.Text) & ") " & _
                                        "ORDER BY CDate([SatisTarihi] & "" "" & [SatisSaati]) DESC")
            End If
            ' Cleared before the check below, so an empty result leaves the detail grid empty.
            DGStokHAyrintilari.RowCount = 0
            If rst.EOF Then
                ' Shown when the selected group has no matching sale, e.g. when a customer or user
                ' join finds no row.
                MsgBox("Hata kodu 500, alakalı kayıt yok. Ayrıntı: 0x006", MsgBoxStyle.Exclamation)
            Else
                Dim n As Integer = 0
                Do Until rst.EOF
                    DGStokHAyrintilari.RowCount += 1
                    ' Values go into columns 0 to 4 in the same order as the query's fields.
                    DGStokHAyrintilari(0, n).Value = rst.Fields("Zaman").Value
                    DGStokHAyrintilari(1, n).Value = rst.Fields("AdSoyad").Value
                    DGStokHAyrintilari(2, n).Value = rst.Fields("Ad").Value
                    DGStokHAyrintilari(3, n).Value = rst.Fields("UrunMiktar").Value
                    DGStokHAyrintilari(4, n).Value = rst.Fields("Toplam").Value
                    n += 1
                    rst.MoveNext()
                Loop
            End If
        Catch ex As Exception
            ' Reached when there is no current row to read, such as an empty main grid, or when
            ' the query fails.
            MsgBox("Hata kodu 500, seçilebilecek ürün yok. Ayrıntı: 0x007", MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Checking the custom option unchecks the preset button that was on, whose CheckedChanged
    ''' reruns ListStokHareketleri in custom mode; the custom button is not in that handler list, so
    ''' later date edits are applied by the filter button.
    ''' </summary>
    Private Sub dtpSHilk_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles dtpSHilk.KeyPress, dtpSHson.KeyPress
        optSHKendimBelirleyecegim.Checked = True
    End Sub
#End Region
End Class
