Imports Microsoft.VisualBasic
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Partial Public Class MMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each tab switch and after every AreaControl call. The sender and event arguments are
    ''' never read, which is why AreaControl can pass a label string and Nothing. Only the selected
    ''' tab's AktifMusteri entry is checked, so a customer active on another tab does not enable
    ''' these items.
    ''' </summary>
    Private Sub Kisayol_Menulerini_Tazele(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabC.SelectedIndexChanged

        ' Zero means no customer is assigned to this basket; any other value counts as active.
        If AktifMusteri(TabC.SelectedIndex) = 0 Then
            Menu_Kisayollar_UrunEkle.Enabled = False
            Menu_Kisayollar_UrunGuncelle.Enabled = False
            Menu_Kisayollar_BarkodaOdaklan.Enabled = False
            Menu_Kisayollar_SeciliUrunuCikart.Enabled = False
            Menu_Kisayollar_SatisTamamla.Enabled = False
            Menu_Kisayollar_SatisIptal.Enabled = False
        Else
            Menu_Kisayollar_UrunEkle.Enabled = True
            Menu_Kisayollar_UrunGuncelle.Enabled = True
            Menu_Kisayollar_BarkodaOdaklan.Enabled = True
            Menu_Kisayollar_SeciliUrunuCikart.Enabled = True
            Menu_Kisayollar_SatisTamamla.Enabled = True
            Menu_Kisayollar_SatisIptal.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Index n of each array holds the control whose name ends in n+1, e.g. tBarkod(2) is tBarkod3
    ''' on the third tab. AreaControl indexes these arrays by tab position, so this must run before
    ''' it, or it would read unset elements.
    ''' </summary>
    Private Sub SetControlArray()
        tAdSoyad(0) = tAdSoyad1
        tAdSoyad(1) = tAdSoyad2
        tAdSoyad(2) = tAdSoyad3
        tAdSoyad(3) = tAdSoyad4

        tTel(0) = tTel1
        tTel(1) = tTel2
        tTel(2) = tTel3
        tTel(3) = tTel4

        tBarkod(0) = tBarkod1
        tBarkod(1) = tBarkod2
        tBarkod(2) = tBarkod3
        tBarkod(3) = tBarkod4

        tMiktar(0) = tMiktar1
        tMiktar(1) = tMiktar2
        tMiktar(2) = tMiktar3
        tMiktar(3) = tMiktar4

        lSepet(0) = lSepet1
        lSepet(1) = lSepet2
        lSepet(2) = lSepet3
        lSepet(3) = lSepet4

        tGenelToplam(0) = tGenelToplam1
        tGenelToplam(1) = tGenelToplam2
        tGenelToplam(2) = tGenelToplam3
        tGenelToplam(3) = tGenelToplam4

        lInfo(0) = lInfo1
        lInfo(1) = lInfo2
        lInfo(2) = lInfo3
        lInfo(3) = lInfo4

        cUrunCikart(0) = cUrunCikart1
        cUrunCikart(1) = cUrunCikart2
        cUrunCikart(2) = cUrunCikart3
        cUrunCikart(3) = cUrunCikart4

        cUrunEkle(0) = cUrunEkle1
        cUrunEkle(1) = cUrunEkle2
        cUrunEkle(2) = cUrunEkle3
        cUrunEkle(3) = cUrunEkle4

        cSatisIptal(0) = cSatisIptal1
        cSatisIptal(1) = cSatisIptal2
        cSatisIptal(2) = cSatisIptal3
        cSatisIptal(3) = cSatisIptal4

        cSatisTamamla(0) = cSatisTamamla1
        cSatisTamamla(1) = cSatisTamamla2
        cSatisTamamla(2) = cSatisTamamla3
        cSatisTamamla(3) = cSatisTamamla4
    End Sub

    ''' <summary>
    ''' With CheckAllTabs True all four tabs are refreshed, otherwise only the selected one. Both
    ''' branches apply the same rules, so a change to one must be mirrored in the other.
    ''' </summary>
    Public Sub AreaControl(Optional ByVal CheckAllTabs As Boolean = False)
        If CheckAllTabs = True Then

            ' The Byte counter covers tabs 0 to 3, matching the four slots filled in
            ' SetControlArray.
            For i As Byte = 0 To 3
                If AktifMusteri(i) <> 0 Then
                    ' Name and phone are looked up by customer id on every call. The tab caption
                    ' is then copied from the name box, so an active tab is titled with the
                    ' customer's name.
                    tAdSoyad(i).Text = GetMusAdi(AktifMusteri(i))
                    tTel(i).Text = GetMusTel(AktifMusteri(i))
                    TabC.TabPages(i).Text = tAdSoyad(i).Text
                    tBarkod(i).Enabled = True
                    tBarkod(i).Focus()
                    tMiktar(i).Enabled = True
                    cUrunEkle(i).Enabled = True
                    lSepet(i).Enabled = True
                    cSatisIptal(i).Enabled = True
                    cSatisTamamla(i).Enabled = True
                    cUrunCikart(i).Enabled = True
                    lInfo(i).Text = "Bilgi .: Sepet aktif."
                Else
                    ' An empty basket gets a generic caption from its 1-based position, e.g. index
                    ' 2 gives "   Satış 3   " with the padding spaces kept.
                    TabC.TabPages(i).Text = "   Satış " + CStr(i + 1) + "   "
                    tBarkod(i).Enabled = False
                    tMiktar(i).Enabled = False
                    ' Quantity is put back to 1 whenever the basket has no customer; name, phone
                    ' and info text are left as they were.
                    tMiktar(i).Text = "1"
                    cUrunEkle(i).Enabled = False
                    lSepet(i).Enabled = False
                    cSatisIptal(i).Enabled = False
                    cSatisTamamla(i).Enabled = False
                    cUrunCikart(i).Enabled = False
                End If
            Next

        Else
            ' SelectedIndex is used directly as the index into AktifMusteri and every control
            ' array, so it must lie in 0 to 3.
            If AktifMusteri(TabC.SelectedIndex) <> 0 Then
                tAdSoyad(TabC.SelectedIndex).Text = GetMusAdi(AktifMusteri(TabC.SelectedIndex))
                tTel(TabC.SelectedIndex).Text = GetMusTel(AktifMusteri(TabC.SelectedIndex))
                TabC.TabPages(TabC.SelectedIndex).Text = tAdSoyad(TabC.SelectedIndex).Text
                tBarkod(TabC.SelectedIndex).Enabled = True
                tBarkod(TabC.SelectedIndex).Focus()
                tMiktar(TabC.SelectedIndex).Enabled = True
                cUrunEkle(TabC.SelectedIndex).Enabled = True
                lSepet(TabC.SelectedIndex).Enabled = True
                cSatisIptal(TabC.SelectedIndex).Enabled = True
                cSatisTamamla(TabC.SelectedIndex).Enabled = True
                cUrunCikart(TabC.SelectedIndex).Enabled = True
                lInfo(TabC.SelectedIndex).Text = "Bilgi .: Sepet aktif."
            Else
                TabC.TabPages(TabC.SelectedIndex).Text = "   Satış " + CStr(TabC.SelectedIndex + 1) + "   "
                tBarkod(TabC.SelectedIndex).Enabled = False
                tMiktar(TabC.SelectedIndex).Enabled = False
                tMiktar(TabC.SelectedIndex).Text = "1"
                cUrunEkle(TabC.SelectedIndex).Enabled = False
                lSepet(TabC.SelectedIndex).Enabled = False
                cSatisIptal(TabC.SelectedIndex).Enabled = False
                cSatisTamamla(TabC.SelectedIndex).Enabled = False
                cUrunCikart(TabC.SelectedIndex).Enabled = False
            End If
        End If
        ' Called last so the shortcut menu matches the enable state just set; the string sender is
        ' only a label, since the handler ignores it.
        Kisayol_Menulerini_Tazele("Area Control", Nothing)
    End Sub

End Class
