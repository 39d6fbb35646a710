' Runs the sales screen's four parallel baskets. Every handler works on the controls at
' TabC.SelectedIndex through the arrays filled by SetControlArray, so the same code serves
' whichever tab is showing. A scanned barcode goes through tBarkod_KeyPress into
' AddNewProductToList, which rebuilds the basket row and has UrunToplamGetir recompute the tab
' total. Completing a sale writes a Satislar header and reads its new id back. It then writes one
' SatUrunler row and one stock decrement per basket line before clearing the tab. The load handler
' logs in, fills the control arrays and assigns any default customer before AreaControl(True)
' enables the tabs.
Imports DAO
Partial Public Class MMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Basket columns are fixed by position: 0 barcode, 1 name, 2 quantity, 3 unit price, 4 line
    ''' total, 5 purchase price, and UrunToplamGetir and cSatisTamamla_Click read them by these
    ''' indexes. With Ekle True the new quantity is added to any existing row's quantity; with Ekle
    ''' False it replaces it. For example, a row holding 2 units at 4.50 that is scanned again with
    ''' quantity 3 becomes 5 units with a total of 22.5.
    ''' </summary>
    Sub AddNewProductToList(ByVal UrunBarkod As String, ByVal UrunSay As Integer, Optional ByVal Ekle As Boolean = True)
        Dim lvi As ListViewItem
        Dim UrunOnceki As Long = 0
        Dim rs As Recordset = dbT.OpenRecordset("SELECT UrunAd, UrunSayi, UrunBirimFiyat, GelisFiyati FROM Urunler WHERE UrunBarkod  = '" & Replace(UrunBarkod, "'", "''") & "'")
        ' All rows are deselected first, so the later SelectedItems removal takes out only the row
        ' matching this barcode.
        For i As Integer = 0 To lSepet(TabC.SelectedIndex).Items.Count - 1
            lSepet(TabC.SelectedIndex).Items.Item(i).Selected = False
        Next
        For i As Integer = 0 To lSepet(TabC.SelectedIndex).Items.Count - 1
            If lSepet(TabC.SelectedIndex).Items.Item(i).SubItems(0).Text = UrunBarkod Then
                ' The old quantity is read from the row's text before the row is removed, and the
                ' product is then added back as a new row at the end of the list rather than
                ' updated in place.
                UrunOnceki = lSepet(TabC.SelectedIndex).Items.Item(i).SubItems(2).Text
                lSepet(TabC.SelectedIndex).Items.Item(i).Selected = True
                For Each lvr As ListViewItem In lSepet(TabC.SelectedIndex).SelectedItems()
                    lvr.Remove()
                Next lvr
                Exit For
            End If
        Next
        If rs.EOF = False Then
            rs.MoveFirst()
            ' One row is added per matching product record, each carrying the name and prices
            ' stored at the time of the scan.
            Do While Not rs.EOF
                lvi = lSepet(TabC.SelectedIndex).Items.Add(UrunBarkod)
                lvi.SubItems.Add(rs.Fields("UrunAd").Value)
                If Ekle = False Then
                    lvi.SubItems.Add(UrunSay)
                    lvi.SubItems.Add(rs.Fields("UrunBirimFiyat").Value.ToString)
                    lvi.SubItems.Add(UrunSay * rs.Fields("UrunBirimFiyat").Value)
                    lvi.SubItems.Add(rs.Fields("GelisFiyati").Value)
                ElseIf Ekle = True Then
                    lvi.SubItems.Add(UrunSay + UrunOnceki)
                    lvi.SubItems.Add(rs.Fields("UrunBirimFiyat").Value.ToString)
                    lvi.SubItems.Add((UrunSay + UrunOnceki) * rs.Fields("UrunBirimFiyat").Value)
                    lvi.SubItems.Add(rs.Fields("GelisFiyati").Value)
                End If
                rs.MoveNext()
            Loop
        End If
        lInfo(TabC.SelectedIndex).Text = "Bilgi .: Ürün eklendi."
        ' The tab total is recomputed from all rows after every change.
        UrunToplamGetir()
    End Sub
    ''' <summary>
    ''' Sums column 4 of every row, converting each text to Double; an empty basket writes 0.
    ''' </summary>
    Private Sub UrunToplamGetir()
        Dim genelToplam As Double
        For i As Integer = 0 To lSepet(TabC.SelectedIndex).Items.Count - 1
            genelToplam = genelToplam + lSepet(TabC.SelectedIndex).Items.Item(i).SubItems(4).Text
        Next
        tGenelToplam(TabC.SelectedIndex).Text = genelToplam.ToString()
    End Sub
    Private Sub StoktanDus(ByVal UrunBarkod As String, ByVal DusulecekMiktar As Integer)
        'StoktanDus fonksiyonu ile veritabanındaki kayıtli stok azaltılır.
        Dim rs As Recordset = dbT.OpenRecordset("SELECT UrunSayi FROM Urunler WHERE UrunBarkod='" & Replace(UrunBarkod, "'", "''") & "'")
        'Bu operasyonlardan sonra RS'yi yeniden objelendirmemize gerek yok.
        If rs.EOF Then Exit Sub
        ' The amount is subtracted as given, and no check against the current count is made here.
        rs.Edit()
        rs.Fields("UrunSayi").Value -= DusulecekMiktar
        rs.Update()
    End Sub
    ''' <summary>
    ''' Returns True as soon as any of the four name boxes has text. VB compares an empty Text equal
    ''' to Nothing, so a basket with no customer name counts as inactive.
    ''' </summary>
    Public Function SepetAktif() As Boolean
        For i As Byte = 0 To 3
            If tAdSoyad(i).Text <> Nothing Then Return True
        Next
        Return False
    End Function
    Private Sub cMusteriSec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cMusteriSec1.Click, cMusteriSec2.Click, cMusteriSec3.Click, cMusteriSec4.Click, Menu_Kisayollar_MusteriSec.Click
        ' Gonderen is set to 1 before the modal customer list opens; after it closes, only the
        ' selected tab is refreshed from AktifMusteri.
        Gonderen = 1
        ListMusteriler.ShowDialog()
        AreaControl(False)
    End Sub
    Private Sub cUrunEkle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cUrunEkle1.Click, cUrunEkle2.Click, cUrunEkle3.Click, cUrunEkle4.Click, Menu_Kisayollar_UrunEkle.Click
        ' A disabled basket has no customer assigned, so adding products is refused; the same
        ' guard opens the other basket handlers.
        If lSepet(TabC.SelectedIndex).Enabled = False Then Exit Sub
        ListUrunler.ShowDialog()
    End Sub
    Private Sub cSatisIptal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cSatisIptal1.Click, cSatisIptal2.Click, cSatisIptal3.Click, cSatisIptal4.Click, Menu_Kisayollar_SatisIptal.Click
        If lSepet(TabC.SelectedIndex).Enabled = False Then Exit Sub
        ' OrElse skips the confirmation when the basket is already empty.
        If lSepet(TabC.SelectedIndex).Items.Count = 0 OrElse (MsgBox("Satış Listesi İptal Edilecek" & vbNewLine & "Emin misiniz", MsgBoxStyle.YesNo + MsgBoxStyle.Question)) = MsgBoxResult.Yes Then
            lSepet(TabC.SelectedIndex).Items.Clear()
            UrunToplamGetir()
            tBarkod(TabC.SelectedIndex).Clear()
            ' AktifMusteri is left as it is, so if a customer is still assigned, the AreaControl
            ' call below fills the name and phone boxes again from the database.
            tAdSoyad(TabC.SelectedIndex).Clear()
            tTel(TabC.SelectedIndex).Clear()
            tMiktar(TabC.SelectedIndex).Text = "1"
            lInfo(TabC.SelectedIndex).Text = "Bilgi .: Satış iptal edildi."
            AreaControl(False)
        End If
    End Sub
    Private Sub cUrunCikart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cUrunCikart1.Click, cUrunCikart2.Click, cUrunCikart3.Click, cUrunCikart4.Click, Menu_Kisayollar_SeciliUrunuCikart.Click
        If lSepet(TabC.SelectedIndex).Enabled = False Then Exit Sub
        ' Only the selected rows are removed, and the total is then recomputed from the rows left.
        For Each lvr As ListViewItem In lSepet(TabC.SelectedIndex).SelectedItems()
            lvr.Remove()
        Next
        UrunToplamGetir()
        lInfo(TabC.SelectedIndex).Text = "Bilgi .: Seçili ürün(ler) sepetten çıkartıldı."
    End Sub
    Private Sub tBarkod_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles tBarkod1.KeyPress, tBarkod2.KeyPress, tBarkod3.KeyPress, tBarkod4.KeyPress
        ' Each key passes through CheckIfNumeric before it is tested, and the Enter branch runs
        ' only when the barcode box holds text.
        e.KeyChar = CheckIfNumeric(e.KeyChar)
        If e.KeyChar = ChrW(Keys.Enter) And tBarkod(TabC.SelectedIndex).TextLength > 0 Then
            Dim rs As Recordset
            ' This lookup only confirms that the barcode exists; AddNewProductToList queries the
            ' product again for its name and prices.
            rs = dbT.OpenRecordset("SELECT UrunAd FROM Urunler WHERE UrunBarkod  ='" & Replace(tBarkod(TabC.SelectedIndex).Text, "'", "''") & "'")
            If rs.EOF = True Then
                MsgBox("Böyle bir barkod kayıtlı değil", MsgBoxStyle.Information)
                tBarkod(TabC.SelectedIndex).Clear()
            Else
                ' Val reads the leading number of the quantity box, so 3 gives 3, 12abc gives 12,
                ' and an empty or non-numeric box gives 0.
                AddNewProductToList(tBarkod(TabC.SelectedIndex).Text, Val(tMiktar(TabC.SelectedIndex).Text), True)
                ' Selecting the barcode text while keeping focus in the box lets the next scan
                ' overwrite it.
                tBarkod(TabC.SelectedIndex).SelectAll()
                tBarkod(TabC.SelectedIndex).Focus()
            End If
        End If
    End Sub
    Private Sub tMiktar_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles tMiktar1.KeyPress, tMiktar2.KeyPress, tMiktar3.KeyPress, tMiktar4.KeyPress
        e.KeyChar = CheckIfNumeric(e.KeyChar)
        ' Enter in the quantity box is forwarded to the barcode handler with the same event
        ' arguments. The string sender is never read there, because that handler uses the selected
        ' tab's boxes.
        If e.KeyChar = ChrW(Keys.Enter) And tBarkod(TabC.SelectedIndex).TextLength > 0 Then tBarkod_KeyPress("tMiktar", e)
    End Sub
    Private Sub cSatisTamamla_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cSatisTamamla1.Click, cSatisTamamla2.Click, cSatisTamamla3.Click, cSatisTamamla4.Click, Menu_Kisayollar_SatisTamamla.Click
        If lSepet(TabC.SelectedIndex).Enabled = False Then Exit Sub
        ' An empty basket is handed to the cancel handler, which clears the tab without asking
        ' because its item count is zero.
        If lSepet(TabC.SelectedIndex).Items.Count = 0 Then
            cSatisIptal_Click(sender, e)
            Exit Sub
        End If
        ' Yes saves and prints, No saves only, and Cancel does nothing; DefaultButton2 makes No
        ' the default choice.
        Dim modalResult As MsgBoxResult = MsgBox("Satışı tamamlanıyor." & vbNewLine & "Adisyon fişi yazdırılsın mı?", _
                                                 MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2)
        If modalResult <> MsgBoxResult.Cancel Then
            'Satis Kaydı Başlangıcı
            Dim rs As Recordset = dbT.OpenRecordset("SELECT * FROM Satislar")
            ' satisKari is a class field, reset here so each sale's profit starts from zero.
            satisKari = 0
            'Satış karı hesabı
            For i As Integer = 0 To lSepet(TabC.SelectedIndex).Items.Count - 1
                ' Profit is (unit price minus purchase price) times quantity, summed over all
                ' lines; for example, price 10, cost 7 and 3 units add 9.
                satisKari += ((CDec(lSepet(TabC.SelectedIndex).Items(i).SubItems(3).Text) - CDec(lSepet(TabC.SelectedIndex).Items(i).SubItems(5).Text)) * CInt(lSepet(TabC.SelectedIndex).Items(i).SubItems(2).Text))
            Next
            rs.AddNew()
            rs.Fields("UserID").Value = ActiveUserID
            rs.Fields("SatisTarihi").Value = Now.Date
            rs.Fields("SatisSaati").Value = gimmeTheTime()
            rs.Fields("Kime").Value = AktifMusteri(TabC.SelectedIndex)
            ' The stored amount is the tab's displayed total, parsed back from its text.
            rs.Fields("AlinanUcret").Value = CDbl(tGenelToplam(TabC.SelectedIndex).Text)
            rs.Fields("SatisKari").Value = satisKari
            rs.Update()
            ' The new sale's id is taken as the largest SatisID in the table, and the SatUrunler
            ' rows and the receipt below are linked to it.
            rs = dbT.OpenRecordset("SELECT MAX(SatisID)AS EnSon FROM Satislar")
            Dim EnSonSatis As Long = rs.Fields("EnSon").Value
            'Satılan Ürünler Başlangan
            Dim rs2 As Recordset = dbT.OpenRecordset("SELECT * FROM SatUrunler WHERE SatisID = 0")
            For i As Integer = 0 To lSepet(TabC.SelectedIndex).Items.Count - 1
                rs2.AddNew()
                rs2.Fields("SatisID").Value = EnSonSatis
                rs2.Fields("UrunBarkod").Value = lSepet(TabC.SelectedIndex).Items(i).SubItems(0).Text
                rs2.Fields("UrunMiktar").Value = Val(lSepet(TabC.SelectedIndex).Items(i).SubItems(2).Text)
                rs2.Fields("BirimFiyat").Value = lSepet(TabC.SelectedIndex).Items(i).SubItems(3).Text
                rs2.Fields("GelisFiyati").Value = lSepet(TabC.SelectedIndex).Items(i).SubItems(5).Text
                ' Stock is decremented for each line inside the loop, before that line's
                ' SatUrunler row is saved.
                StoktanDus(lSepet(TabC.SelectedIndex).Items(i).SubItems(0).Text, Val(lSepet(TabC.SelectedIndex).Items(i).SubItems(2).Text))
                rs2.Update()
            Next
            ' Unlike the cancel handler, this path does not put the quantity box back to 1.
            Me.lSepet(TabC.SelectedIndex).Items.Clear()
            UrunToplamGetir()
            tBarkod(TabC.SelectedIndex).Clear()
            tAdSoyad(TabC.SelectedIndex).Clear()
            tTel(TabC.SelectedIndex).Clear()
            AreaControl(False)
            If modalResult = MsgBoxResult.Yes Then
                ' The receipt form gets the saved sale's id and is shown modally, so the status
                ' text below is set only after it closes.
                Dim adisyon As New frmAdisyon
                adisyon.SatisId = EnSonSatis
                adisyon.ShowDialog()
            End If
            lInfo(TabC.SelectedIndex).Text = "Bilgi .: Satış tamamlandı ve kaydedildi. Satılan ürünler stoktan düşüldü."
        End If
    End Sub
    ''' <summary>
    ''' e is typed Object so the same handler can take both the list's mouse double-click and the
    ''' menu item's click.
    ''' </summary>
    Private Sub lSepet_MouseDoubleClick(ByVal sender As Object, _
          ByVal e As Object) _
          Handles lSepet1.MouseDoubleClick, lSepet2.MouseDoubleClick, lSepet3.MouseDoubleClick, lSepet4.MouseDoubleClick, Menu_Kisayollar_UrunGuncelle.Click
        If lSepet(TabC.SelectedIndex).Enabled = False Then Exit Sub
        If lSepet(TabC.SelectedIndex).Items.Count = 0 Then Exit Sub
        If lSepet(TabC.SelectedIndex).SelectedItems.Count = 0 Then Exit Sub
        ' The prompt starts with the first selected row's quantity. Mid keeps at most 9
        ' characters, so the Val result fits in Long. Cancel or an empty answer gives 0, which the
        ' check below ignores.
        Dim NewAmount As Long = Val(Mid(InputBox("Yeni ürün miktarı giriniz", , lSepet(TabC.SelectedIndex).SelectedItems(0).SubItems(2).Text), 1, 9))
        If NewAmount > 0 Then
            For Each lvr As ListViewItem In lSepet(TabC.SelectedIndex).SelectedItems()
                ' Ekle False makes the typed amount replace the row's quantity instead of adding
                ' to it.
                AddNewProductToList(lvr.SubItems(0).Text, NewAmount, False)
            Next lvr
        End If
    End Sub
    Private Sub Menu_Dosya_Musteriler_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Musteriler.Click, cMusteriler.Click
        ' Each of these menu handlers stores its own ActiveTabIndex, from 0 to 5, before opening
        ' MMEx modally.
        ActiveTabIndex = 0
        MMEx.ShowDialog()
    End Sub
    Private Sub Menu_Dosya_Stok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Stok.Click, cYeniUrun.Click
        ActiveTabIndex = 1
        MMEx.ShowDialog()
    End Sub
    Private Sub Menu_Dosya_Satislar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Satislar.Click
        ActiveTabIndex = 2
        MMEx.ShowDialog()
    End Sub
    Private Sub Menu_Dosya_StokHareketleri_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_StokHareketleri.Click
        ActiveTabIndex = 3
        MMEx.ShowDialog()
    End Sub
    Private Sub Menu_Dosya_Raporlar_MusteriListesi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Raporlar_MusteriListesi.Click
        ' The report form fills the customer list and shows itself without blocking this form.
        MMReport.MusteriListesi()
    End Sub
    Private Sub Menu_Dosya_Raporlar_StokListesi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Raporlar_StokListesi.Click
        MMReport.StokListesi()
    End Sub
    Private Sub Menu_Dosya_Raporlar_Diger_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Raporlar_Diger.Click, cRapor.Click
        ReportWizard.ShowDialog()
    End Sub
    Private Sub Menu_Dosya_Kulanicilar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Kulanicilar.Click
        ActiveTabIndex = 5
        MMEx.ShowDialog()
    End Sub
    Private Sub Menu_Dosya_Cikis_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_Cikis.Click
        Me.Close()
    End Sub
    Private Sub Menu_Yardim_Lisanslama_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Yardim_Lisanslama.Click
        License.ShowDialog()
    End Sub
    Private Sub Menu_Yardim_Icindekiler_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Yardim_Icindekiler.Click
        ' The help file is expected next to the executable and is opened by the program associated
        ' with it.
        Process.Start(Application.StartupPath & "\Index.chm")
    End Sub
    Private Sub Menu_Yardim_BRILALINHakkinda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Yardim_BRILALINHakkinda.Click
        About.ShowDialog()
    End Sub
    Private Sub Menu_Kisayollar_BarkodaOdaklan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Kisayollar_BarkodaOdaklan.Click
        tBarkod(TabC.SelectedIndex).Focus()
    End Sub
    Private Sub DeleteLicense_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Hiddens_LisansAnahtariniKaldir.Click
        ' The three license settings are cleared before CheckLicense runs again, so the check
        ' finds no key.
        My.Settings.Key = Nothing
        My.Settings.ActivationKey = Nothing
        My.Settings.NameSurname = Nothing
        MsgBox("Ctrl+Alt+L: Lisans bilgileri sıfırlandı.", MsgBoxStyle.Information)
        CheckLicense()
    End Sub
    Private Sub SonrakiSekmeMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Kisayollar_SonrakiSepet.Click
        ' Index 3 is the last of the four baskets, so this wraps from the fourth tab back to the
        ' first; changing SelectedIndex also fires the shortcut menu refresh.
        If TabC.SelectedIndex = 3 Then
            TabC.SelectedIndex = 0
        Else
            TabC.SelectedIndex += 1
        End If
        tBarkod(TabC.SelectedIndex).Focus()
    End Sub
    Private Sub MMMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The database is closed first; the optional backup dialog then opens with
        ' applicationClose set.
        dbT.Close()
        If My.Settings.AutoBackup = True Then
            Dim BackupAndClose As New Backup
            BackupAndClose.applicationClose = True
            BackupAndClose.Height = 120
            BackupAndClose.ShowDialog()
        End If
    End Sub
    Private Sub MMMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Pencere BAşlangıcı
        LogIn.ShowDialog()
        ' If the login dialog leaves ActiveUserID unset, End stops the program before anything
        ' else loads.
        If ActiveUserID = Nothing Then End
        'Pencere maximize edilir.
        Me.WindowState = FormWindowState.Maximized
        CheckLicense()
        ' The control arrays must be filled before the default customer is applied and
        ' AreaControl(True) reads them.
        SetControlArray()
        ' A DefaultCustomer setting that is empty or reads as 0 leaves every basket unassigned;
        ' any other number is given to all four baskets.
        If My.Settings.DefaultCustomer <> Nothing AndAlso Val(My.Settings.DefaultCustomer) <> 0 Then
            AktifMusteri(0) = CLng(My.Settings.DefaultCustomer)
            AktifMusteri(1) = CLng(My.Settings.DefaultCustomer)
            AktifMusteri(2) = CLng(My.Settings.DefaultCustomer)
            AktifMusteri(3) = CLng(My.Settings.DefaultCustomer)
        End If
        AreaControl(True)
        ' FormIsLoading turns False only after AreaControl(True) has set the quantity boxes to 1,
        ' so tMiktar_TextChanged skips SQLDeInject during load.
        FormIsLoading = False
        ' The banner browser loads a page with the program version, user name, OS version, machine
        ' name and screen size in its query string.
        If WorkingMode = "Demo" Then
            wb468.Navigate(New Uri("http://www.vendor.example/ad.aspx?mode=demo&prog=brilalin-" & Application.ProductVersion & _
                           "&user=" & Environment.UserName & "&os=" & Environment.OSVersion.Version.ToString & "&machine=" & Environment.MachineName & _
                           "&screen=" & SystemInformation.PrimaryMonitorSize.Width & "x" & SystemInformation.PrimaryMonitorSize.Height))
        Else
            wb468.Navigate(New Uri("http://www.vendor.example/ad.aspx?mode=full&prog=brilalin-" & Application.ProductVersion & _
                           "&user=" & Environment.UserName & "&os=" & Environment.OSVersion.Version.ToString & "&machine=" & Environment.MachineName & _
                           "&screen=" & SystemInformation.PrimaryMonitorSize.Width & "x" & SystemInformation.PrimaryMonitorSize.Height & _
                           "&client=" & My.Settings.NameSurname))
            ' In full mode the request also carries the licensee name, and the browser is moved
            ' 1000 pixels above its container's top edge, out of view.
            wb468.Top = -1000
        End If
    End Sub
    Private Sub tBarkod_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tBarkod1.TextChanged, tBarkod2.TextChanged, tBarkod3.TextChanged, tBarkod4.TextChanged
        ' Runs on every change to any of the four barcode boxes, always on the selected tab's box.
        SQLDeInject(tBarkod(TabC.SelectedIndex).Text)
    End Sub
    Private Sub tMiktar_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tMiktar1.TextChanged, tMiktar2.TextChanged, tMiktar3.TextChanged, tMiktar4.TextChanged
        If FormIsLoading = False Then
            SQLDeInject(tMiktar(TabC.SelectedIndex).Text)
        End If
    End Sub

    Private Sub Dosya_Menu_KullaniciDegistir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Dosya_Menu_KullaniciDegistir.Click
        LogIn.ShowDialog()
    End Sub

    Private Sub Menu_Hiddens_ResetAdminPwd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Hiddens_ResetAdminPwd.Click
        ' Only an administrator can run this; the account with ID 1 gets the Md5x hash of a fixed
        ' password.
        If IsAdministrator(ActiveUserID) = False Then Exit Sub
        Dim rsB As DAO.Recordset = dbT.OpenRecordset("SELECT Parola FROM Users WHERE ID=1")
        If rsB.EOF = False Then
            rsB.Edit()
            rsB.Fields("Parola").Value = Md5x("mspadmin")
            rsB.Update()
            MsgBox("Ctrl+Shift+A: Yönetici parolası sıfırlandı.", MsgBoxStyle.Information)
        Else
            MsgBox("Hata kodu 404, yönetici hesabı bulunamadı. Ayrıntı 0x007", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Menu_Yardim_GenelAyarlar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Yardim_GenelAyarlar.Click
        ' Settings changed in the dialog take effect only after a restart, so OK just shows a
        ' reminder.
        If GeneralSettings.ShowDialog() = Windows.Forms.DialogResult.OK Then MsgBox("Değişikliklerin etkin olabilmesi için lütfen programı yeniden başlatın.", MsgBoxStyle.Information)
    End Sub

    Private Sub Menu_Yardim_Yedekleme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Yardim_Yedekleme.Click
        Backup.ShowDialog()
    End Sub

    Private Sub MMMain_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ' Each resize forces the whole form to repaint.
        Refresh()
    End Sub
    Private Sub Menu_Dosya_AylikUrunIstatistikleri_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Dosya_AylikUrunIstatistikleri.Click
        ActiveTabIndex = 4
        MMEx.ShowDialog()
    End Sub
    Private Sub pbLogo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbLogo.Click
        ' Opens the vendor's page in the default browser, with the program version as the ref
        ' value.
        Process.Start("http://www.vendor.example/?ref=brilalin-" & Application.ProductVersion)
    End Sub

    Private Sub wb468_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles wb468.Navigated
        ' A page whose address contains no-ad hides the banner browser.
        If wb468.Url.AbsoluteUri.Contains("no-ad") = True Then wb468.Visible = False
    End Sub
End Class
