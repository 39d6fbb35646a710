Partial Public Class MMMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MMMain))
        Me.cMusteriler = New System.Windows.Forms.Button
        Me.cYeniUrun = New System.Windows.Forms.Button
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lInfo1 = New System.Windows.Forms.Label
        Me.tGenelToplam1 = New System.Windows.Forms.TextBox
        Me.cSatisIptal1 = New System.Windows.Forms.Button
        Me.tMiktar1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tBarkod1 = New System.Windows.Forms.TextBox
        Me.cUrunCikart1 = New System.Windows.Forms.Button
        Me.tTel1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cSatisTamamla1 = New System.Windows.Forms.Button
        Me.lSepet1 = New System.Windows.Forms.ListView
        Me.chBarkod1 = New System.Windows.Forms.ColumnHeader
        Me.chUrunIsmi1 = New System.Windows.Forms.ColumnHeader
        Me.chMiktar1 = New System.Windows.Forms.ColumnHeader
        Me.chBirimFiyat1 = New System.Windows.Forms.ColumnHeader
        Me.chToplam1 = New System.Windows.Forms.ColumnHeader
        Me.chGelisFiyati1 = New System.Windows.Forms.ColumnHeader
        Me.cUrunEkle1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cMusteriSec1 = New System.Windows.Forms.Button
        Me.tAdSoyad1 = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lInfo2 = New System.Windows.Forms.Label
        Me.tGenelToplam2 = New System.Windows.Forms.TextBox
        Me.cSatisIptal2 = New System.Windows.Forms.Button
        Me.tMiktar2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.tBarkod2 = New System.Windows.Forms.TextBox
        Me.cUrunCikart2 = New System.Windows.Forms.Button
        Me.tTel2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cSatisTamamla2 = New System.Windows.Forms.Button
        Me.lSepet2 = New System.Windows.Forms.ListView
        Me.chBarkod2 = New System.Windows.Forms.ColumnHeader
        Me.chUrunIsmi2 = New System.Windows.Forms.ColumnHeader
        Me.chMiktar2 = New System.Windows.Forms.ColumnHeader
        Me.chBirimFiyat2 = New System.Windows.Forms.ColumnHeader
        Me.chToplam2 = New System.Windows.Forms.ColumnHeader
        Me.chGelisFiyati2 = New System.Windows.Forms.ColumnHeader
        Me.cUrunEkle2 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.cMusteriSec2 = New System.Windows.Forms.Button
        Me.tAdSoyad2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lInfo3 = New System.Windows.Forms.Label
        Me.tGenelToplam3 = New System.Windows.Forms.TextBox
        Me.cSatisIptal3 = New System.Windows.Forms.Button
        Me.tMiktar3 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tBarkod3 = New System.Windows.Forms.TextBox
        Me.cUrunCikart3 = New System.Windows.Forms.Button
        Me.tTel3 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cSatisTamamla3 = New System.Windows.Forms.Button
        Me.lSepet3 = New System.Windows.Forms.ListView
        Me.chBarkod3 = New System.Windows.Forms.ColumnHeader
        Me.chUrunIsmi3 = New System.Windows.Forms.ColumnHeader
        Me.chMiktar3 = New System.Windows.Forms.ColumnHeader
        Me.chBirimFiyat3 = New System.Windows.Forms.ColumnHeader
        Me.chToplam3 = New System.Windows.Forms.ColumnHeader
        Me.chGelisFiyati3 = New System.Windows.Forms.ColumnHeader
        Me.cUrunEkle3 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.cMusteriSec3 = New System.Windows.Forms.Button
        Me.tAdSoyad3 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lInfo4 = New System.Windows.Forms.Label
        Me.tGenelToplam4 = New System.Windows.Forms.TextBox
        Me.cSatisIptal4 = New System.Windows.Forms.Button
        Me.tMiktar4 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.tBarkod4 = New System.Windows.Forms.TextBox
        Me.cUrunCikart4 = New System.Windows.Forms.Button
        Me.tTel4 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cSatisTamamla4 = New System.Windows.Forms.Button
        Me.lSepet4 = New System.Windows.Forms.ListView
        Me.chBarkod4 = New System.Windows.Forms.ColumnHeader
        Me.chUrunIsmi4 = New System.Windows.Forms.ColumnHeader
        Me.chMiktar4 = New System.Windows.Forms.ColumnHeader
        Me.chBirimFiyat4 = New System.Windows.Forms.ColumnHeader
        Me.chToplam4 = New System.Windows.Forms.ColumnHeader
        Me.chGelisFiyati4 = New System.Windows.Forms.ColumnHeader
        Me.cUrunEkle4 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.cMusteriSec4 = New System.Windows.Forms.Button
        Me.tAdSoyad4 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.cRapor = New System.Windows.Forms.Button
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader
        Me.MenuX = New System.Windows.Forms.MenuStrip
        Me.Menu_Dosya = New System.Windows.Forms.ToolStripMenuItem
        Me.Dosya_Menu_KullaniciDegistir = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Musteriler = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Stok = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Satislar = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_StokHareketleri = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_AylikUrunIstatistikleri = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Raporlar = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Raporlar_MusteriListesi = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Raporlar_StokListesi = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Raporlar_Diger = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Kulanicilar = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Dosya_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Dosya_Cikis = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_MusteriSec = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Kisayollar_UrunEkle = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_UrunGuncelle = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_BarkodaOdaklan = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_SeciliUrunuCikart = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_SatisTamamla = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_SatisIptal = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Kisayollar_Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Kisayollar_SonrakiSepet = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Yardim = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Yardim_Icindekiler = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Yardim_Lisanslama = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Yardim_GenelAyarlar = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Yardim_Yedekleme = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Yardim_Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Yardim_BRILALINHakkinda = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Hiddens = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Hiddens_LisansAnahtariniKaldir = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Hiddens_ResetAdminPwd = New System.Windows.Forms.ToolStripMenuItem
        Me.pbLogo = New System.Windows.Forms.PictureBox
        Me.wb468 = New System.Windows.Forms.WebBrowser
        Me.TabC.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.MenuX.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cMusteriler
        '
        Me.cMusteriler.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cMusteriler.Location = New System.Drawing.Point(12, 36)
        Me.cMusteriler.Name = "cMusteriler"
        Me.cMusteriler.Size = New System.Drawing.Size(155, 36)
        Me.cMusteriler.TabIndex = 0
        Me.cMusteriler.TabStop = False
        Me.cMusteriler.Text = "Müşteriler [F9]"
        Me.cMusteriler.UseVisualStyleBackColor = True
        '
        'cYeniUrun
        '
        Me.cYeniUrun.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cYeniUrun.Location = New System.Drawing.Point(173, 36)
        Me.cYeniUrun.Name = "cYeniUrun"
        Me.cYeniUrun.Size = New System.Drawing.Size(155, 36)
        Me.cYeniUrun.TabIndex = 1
        Me.cYeniUrun.TabStop = False
        Me.cYeniUrun.Text = "Stok [F10]"
        Me.cYeniUrun.UseVisualStyleBackColor = True
        '
        'TabC
        '
        Me.TabC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabC.Controls.Add(Me.TabPage1)
        Me.TabC.Controls.Add(Me.TabPage2)
        Me.TabC.Controls.Add(Me.TabPage3)
        Me.TabC.Controls.Add(Me.TabPage4)
        Me.TabC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TabC.Location = New System.Drawing.Point(12, 84)
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(1000, 470)
        Me.TabC.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lInfo1)
        Me.TabPage1.Controls.Add(Me.tGenelToplam1)
        Me.TabPage1.Controls.Add(Me.cSatisIptal1)
        Me.TabPage1.Controls.Add(Me.tMiktar1)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.tBarkod1)
        Me.TabPage1.Controls.Add(Me.cUrunCikart1)
        Me.TabPage1.Controls.Add(Me.tTel1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cSatisTamamla1)
        Me.TabPage1.Controls.Add(Me.lSepet1)
        Me.TabPage1.Controls.Add(Me.cUrunEkle1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cMusteriSec1)
        Me.TabPage1.Controls.Add(Me.tAdSoyad1)
        Me.TabPage1.Controls.Add(Me.label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(992, 444)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Satış 1   "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lInfo1
        '
        Me.lInfo1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lInfo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lInfo1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lInfo1.Location = New System.Drawing.Point(6, 382)
        Me.lInfo1.Name = "lInfo1"
        Me.lInfo1.Size = New System.Drawing.Size(244, 56)
        Me.lInfo1.TabIndex = 38
        Me.lInfo1.Text = "Bilgi .: Sepet deaktif."
        '
        'tGenelToplam1
        '
        Me.tGenelToplam1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tGenelToplam1.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tGenelToplam1.Location = New System.Drawing.Point(524, 385)
        Me.tGenelToplam1.MaxLength = 30
        Me.tGenelToplam1.Name = "tGenelToplam1"
        Me.tGenelToplam1.ReadOnly = True
        Me.tGenelToplam1.Size = New System.Drawing.Size(230, 50)
        Me.tGenelToplam1.TabIndex = 6
        Me.tGenelToplam1.TabStop = False
        Me.tGenelToplam1.Text = "0"
        Me.tGenelToplam1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cSatisIptal1
        '
        Me.cSatisIptal1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisIptal1.Enabled = False
        Me.cSatisIptal1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cSatisIptal1.Location = New System.Drawing.Point(256, 385)
        Me.cSatisIptal1.Name = "cSatisIptal1"
        Me.cSatisIptal1.Size = New System.Drawing.Size(128, 50)
        Me.cSatisIptal1.TabIndex = 9
        Me.cSatisIptal1.Text = "Satış İptal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F8]"
        Me.cSatisIptal1.UseVisualStyleBackColor = True
        '
        'tMiktar1
        '
        Me.tMiktar1.Enabled = False
        Me.tMiktar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tMiktar1.Location = New System.Drawing.Point(195, 59)
        Me.tMiktar1.MaxLength = 4
        Me.tMiktar1.Name = "tMiktar1"
        Me.tMiktar1.Size = New System.Drawing.Size(117, 21)
        Me.tMiktar1.TabIndex = 4
        Me.tMiktar1.Text = "1"
        Me.tMiktar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(192, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Miktar"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(3, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Barkod"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tBarkod1
        '
        Me.tBarkod1.Enabled = False
        Me.tBarkod1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBarkod1.Location = New System.Drawing.Point(6, 59)
        Me.tBarkod1.MaxLength = 26
        Me.tBarkod1.Name = "tBarkod1"
        Me.tBarkod1.Size = New System.Drawing.Size(183, 21)
        Me.tBarkod1.TabIndex = 3
        Me.tBarkod1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cUrunCikart1
        '
        Me.cUrunCikart1.Enabled = False
        Me.cUrunCikart1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunCikart1.Location = New System.Drawing.Point(452, 57)
        Me.cUrunCikart1.Name = "cUrunCikart1"
        Me.cUrunCikart1.Size = New System.Drawing.Size(168, 23)
        Me.cUrunCikart1.TabIndex = 8
        Me.cUrunCikart1.Text = "Seçili Ürünü Çıkart [Del]"
        Me.cUrunCikart1.UseVisualStyleBackColor = True
        '
        'tTel1
        '
        Me.tTel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tTel1.Location = New System.Drawing.Point(318, 19)
        Me.tTel1.MaxLength = 100
        Me.tTel1.Name = "tTel1"
        Me.tTel1.ReadOnly = True
        Me.tTel1.Size = New System.Drawing.Size(168, 21)
        Me.tTel1.TabIndex = 1
        Me.tTel1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(315, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Telefon"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cSatisTamamla1
        '
        Me.cSatisTamamla1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisTamamla1.Enabled = False
        Me.cSatisTamamla1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cSatisTamamla1.Location = New System.Drawing.Point(390, 385)
        Me.cSatisTamamla1.Name = "cSatisTamamla1"
        Me.cSatisTamamla1.Size = New System.Drawing.Size(128, 50)
        Me.cSatisTamamla1.TabIndex = 10
        Me.cSatisTamamla1.Text = "Satış Tamamla" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F5]"
        Me.cSatisTamamla1.UseVisualStyleBackColor = True
        '
        'lSepet1
        '
        Me.lSepet1.AllowColumnReorder = True
        Me.lSepet1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lSepet1.BackColor = System.Drawing.SystemColors.Window
        Me.lSepet1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chBarkod1, Me.chUrunIsmi1, Me.chMiktar1, Me.chBirimFiyat1, Me.chToplam1, Me.chGelisFiyati1})
        Me.lSepet1.Enabled = False
        Me.lSepet1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lSepet1.FullRowSelect = True
        Me.lSepet1.GridLines = True
        Me.lSepet1.Location = New System.Drawing.Point(9, 99)
        Me.lSepet1.Name = "lSepet1"
        Me.lSepet1.Size = New System.Drawing.Size(745, 280)
        Me.lSepet1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lSepet1.TabIndex = 5
        Me.lSepet1.UseCompatibleStateImageBehavior = False
        Me.lSepet1.View = System.Windows.Forms.View.Details
        '
        'chBarkod1
        '
        Me.chBarkod1.Text = "Barkod"
        Me.chBarkod1.Width = 100
        '
        'chUrunIsmi1
        '
        Me.chUrunIsmi1.Text = "Ürün İsmi"
        Me.chUrunIsmi1.Width = 400
        '
        'chMiktar1
        '
        Me.chMiktar1.Text = "Miktarı"
        Me.chMiktar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chBirimFiyat1
        '
        Me.chBirimFiyat1.Text = "Birim Fiyat"
        Me.chBirimFiyat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chBirimFiyat1.Width = 80
        '
        'chToplam1
        '
        Me.chToplam1.Text = "Toplam"
        Me.chToplam1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chToplam1.Width = 80
        '
        'chGelisFiyati1
        '
        Me.chGelisFiyati1.Text = "Geliş Fiyatı"
        Me.chGelisFiyati1.Width = 0
        '
        'cUrunEkle1
        '
        Me.cUrunEkle1.Enabled = False
        Me.cUrunEkle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunEkle1.Location = New System.Drawing.Point(318, 57)
        Me.cUrunEkle1.Name = "cUrunEkle1"
        Me.cUrunEkle1.Size = New System.Drawing.Size(128, 23)
        Me.cUrunEkle1.TabIndex = 7
        Me.cUrunEkle1.Text = "Ürün Ekle [F2]"
        Me.cUrunEkle1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(3, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Ürünler"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cMusteriSec1
        '
        Me.cMusteriSec1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMusteriSec1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cMusteriSec1.Location = New System.Drawing.Point(492, 17)
        Me.cMusteriSec1.Name = "cMusteriSec1"
        Me.cMusteriSec1.Size = New System.Drawing.Size(128, 23)
        Me.cMusteriSec1.TabIndex = 2
        Me.cMusteriSec1.Text = "Müşteri Seç [F1]"
        Me.cMusteriSec1.UseVisualStyleBackColor = True
        '
        'tAdSoyad1
        '
        Me.tAdSoyad1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad1.Location = New System.Drawing.Point(6, 19)
        Me.tAdSoyad1.MaxLength = 100
        Me.tAdSoyad1.Name = "tAdSoyad1"
        Me.tAdSoyad1.ReadOnly = True
        Me.tAdSoyad1.Size = New System.Drawing.Size(306, 21)
        Me.tAdSoyad1.TabIndex = 0
        Me.tAdSoyad1.TabStop = False
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(3, 3)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(53, 13)
        Me.label3.TabIndex = 23
        Me.label3.Text = "Ad Soyad"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lInfo2)
        Me.TabPage2.Controls.Add(Me.tGenelToplam2)
        Me.TabPage2.Controls.Add(Me.cSatisIptal2)
        Me.TabPage2.Controls.Add(Me.tMiktar2)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.tBarkod2)
        Me.TabPage2.Controls.Add(Me.cUrunCikart2)
        Me.TabPage2.Controls.Add(Me.tTel2)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.cSatisTamamla2)
        Me.TabPage2.Controls.Add(Me.lSepet2)
        Me.TabPage2.Controls.Add(Me.cUrunEkle2)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.cMusteriSec2)
        Me.TabPage2.Controls.Add(Me.tAdSoyad2)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(992, 444)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "   Satış 2   "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lInfo2
        '
        Me.lInfo2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lInfo2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lInfo2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lInfo2.Location = New System.Drawing.Point(6, 382)
        Me.lInfo2.Name = "lInfo2"
        Me.lInfo2.Size = New System.Drawing.Size(244, 56)
        Me.lInfo2.TabIndex = 56
        Me.lInfo2.Text = "Bilgi .: Sepet deaktif."
        '
        'tGenelToplam2
        '
        Me.tGenelToplam2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tGenelToplam2.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tGenelToplam2.Location = New System.Drawing.Point(524, 385)
        Me.tGenelToplam2.MaxLength = 30
        Me.tGenelToplam2.Name = "tGenelToplam2"
        Me.tGenelToplam2.ReadOnly = True
        Me.tGenelToplam2.Size = New System.Drawing.Size(230, 50)
        Me.tGenelToplam2.TabIndex = 54
        Me.tGenelToplam2.TabStop = False
        Me.tGenelToplam2.Text = "0"
        Me.tGenelToplam2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cSatisIptal2
        '
        Me.cSatisIptal2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisIptal2.Enabled = False
        Me.cSatisIptal2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cSatisIptal2.Location = New System.Drawing.Point(256, 385)
        Me.cSatisIptal2.Name = "cSatisIptal2"
        Me.cSatisIptal2.Size = New System.Drawing.Size(128, 50)
        Me.cSatisIptal2.TabIndex = 46
        Me.cSatisIptal2.Text = "Satış İptal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F8]"
        Me.cSatisIptal2.UseVisualStyleBackColor = True
        '
        'tMiktar2
        '
        Me.tMiktar2.Enabled = False
        Me.tMiktar2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tMiktar2.Location = New System.Drawing.Point(195, 59)
        Me.tMiktar2.MaxLength = 4
        Me.tMiktar2.Name = "tMiktar2"
        Me.tMiktar2.Size = New System.Drawing.Size(117, 21)
        Me.tMiktar2.TabIndex = 4
        Me.tMiktar2.Text = "1"
        Me.tMiktar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(192, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Miktar"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(3, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Barkod"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tBarkod2
        '
        Me.tBarkod2.Enabled = False
        Me.tBarkod2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBarkod2.Location = New System.Drawing.Point(6, 59)
        Me.tBarkod2.MaxLength = 26
        Me.tBarkod2.Name = "tBarkod2"
        Me.tBarkod2.Size = New System.Drawing.Size(183, 21)
        Me.tBarkod2.TabIndex = 3
        Me.tBarkod2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cUrunCikart2
        '
        Me.cUrunCikart2.Enabled = False
        Me.cUrunCikart2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunCikart2.Location = New System.Drawing.Point(452, 57)
        Me.cUrunCikart2.Name = "cUrunCikart2"
        Me.cUrunCikart2.Size = New System.Drawing.Size(168, 23)
        Me.cUrunCikart2.TabIndex = 45
        Me.cUrunCikart2.Text = "Seçili Ürünü Çıkart [Del]"
        Me.cUrunCikart2.UseVisualStyleBackColor = True
        '
        'tTel2
        '
        Me.tTel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tTel2.Location = New System.Drawing.Point(318, 19)
        Me.tTel2.MaxLength = 100
        Me.tTel2.Name = "tTel2"
        Me.tTel2.ReadOnly = True
        Me.tTel2.Size = New System.Drawing.Size(168, 21)
        Me.tTel2.TabIndex = 1
        Me.tTel2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(315, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Telefon"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cSatisTamamla2
        '
        Me.cSatisTamamla2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisTamamla2.Enabled = False
        Me.cSatisTamamla2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cSatisTamamla2.Location = New System.Drawing.Point(390, 385)
        Me.cSatisTamamla2.Name = "cSatisTamamla2"
        Me.cSatisTamamla2.Size = New System.Drawing.Size(128, 50)
        Me.cSatisTamamla2.TabIndex = 47
        Me.cSatisTamamla2.Text = "Satış Tamamla [F5]"
        Me.cSatisTamamla2.UseVisualStyleBackColor = True
        '
        'lSepet2
        '
        Me.lSepet2.AllowColumnReorder = True
        Me.lSepet2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lSepet2.BackColor = System.Drawing.SystemColors.Window
        Me.lSepet2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chBarkod2, Me.chUrunIsmi2, Me.chMiktar2, Me.chBirimFiyat2, Me.chToplam2, Me.chGelisFiyati2})
        Me.lSepet2.Enabled = False
        Me.lSepet2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lSepet2.FullRowSelect = True
        Me.lSepet2.GridLines = True
        Me.lSepet2.Location = New System.Drawing.Point(9, 99)
        Me.lSepet2.Name = "lSepet2"
        Me.lSepet2.Size = New System.Drawing.Size(745, 280)
        Me.lSepet2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lSepet2.TabIndex = 5
        Me.lSepet2.UseCompatibleStateImageBehavior = False
        Me.lSepet2.View = System.Windows.Forms.View.Details
        '
        'chBarkod2
        '
        Me.chBarkod2.Text = "Barkod"
        Me.chBarkod2.Width = 100
        '
        'chUrunIsmi2
        '
        Me.chUrunIsmi2.Text = "Ürün İsmi"
        Me.chUrunIsmi2.Width = 400
        '
        'chMiktar2
        '
        Me.chMiktar2.Text = "Miktarı"
        Me.chMiktar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chBirimFiyat2
        '
        Me.chBirimFiyat2.Text = "Birim Fiyat"
        Me.chBirimFiyat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chBirimFiyat2.Width = 80
        '
        'chToplam2
        '
        Me.chToplam2.Text = "Toplam"
        Me.chToplam2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chToplam2.Width = 80
        '
        'chGelisFiyati2
        '
        Me.chGelisFiyati2.Text = "Geliş Fiyatı"
        Me.chGelisFiyati2.Width = 0
        '
        'cUrunEkle2
        '
        Me.cUrunEkle2.Enabled = False
        Me.cUrunEkle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunEkle2.Location = New System.Drawing.Point(318, 57)
        Me.cUrunEkle2.Name = "cUrunEkle2"
        Me.cUrunEkle2.Size = New System.Drawing.Size(128, 23)
        Me.cUrunEkle2.TabIndex = 44
        Me.cUrunEkle2.Text = "Ürün Ekle [F2]"
        Me.cUrunEkle2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(3, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Ürünler"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cMusteriSec2
        '
        Me.cMusteriSec2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMusteriSec2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cMusteriSec2.Location = New System.Drawing.Point(492, 17)
        Me.cMusteriSec2.Name = "cMusteriSec2"
        Me.cMusteriSec2.Size = New System.Drawing.Size(128, 23)
        Me.cMusteriSec2.TabIndex = 2
        Me.cMusteriSec2.Text = "Müşteri Seç [F1]"
        Me.cMusteriSec2.UseVisualStyleBackColor = True
        '
        'tAdSoyad2
        '
        Me.tAdSoyad2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad2.Location = New System.Drawing.Point(6, 19)
        Me.tAdSoyad2.MaxLength = 100
        Me.tAdSoyad2.Name = "tAdSoyad2"
        Me.tAdSoyad2.ReadOnly = True
        Me.tAdSoyad2.Size = New System.Drawing.Size(306, 21)
        Me.tAdSoyad2.TabIndex = 0
        Me.tAdSoyad2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Ad Soyad"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lInfo3)
        Me.TabPage3.Controls.Add(Me.tGenelToplam3)
        Me.TabPage3.Controls.Add(Me.cSatisIptal3)
        Me.TabPage3.Controls.Add(Me.tMiktar3)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.tBarkod3)
        Me.TabPage3.Controls.Add(Me.cUrunCikart3)
        Me.TabPage3.Controls.Add(Me.tTel3)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.cSatisTamamla3)
        Me.TabPage3.Controls.Add(Me.lSepet3)
        Me.TabPage3.Controls.Add(Me.cUrunEkle3)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.cMusteriSec3)
        Me.TabPage3.Controls.Add(Me.tAdSoyad3)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(992, 444)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "   Satış 3   "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lInfo3
        '
        Me.lInfo3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lInfo3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lInfo3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lInfo3.Location = New System.Drawing.Point(6, 382)
        Me.lInfo3.Name = "lInfo3"
        Me.lInfo3.Size = New System.Drawing.Size(244, 56)
        Me.lInfo3.TabIndex = 74
        Me.lInfo3.Text = "Bilgi .: Sepet deaktif."
        '
        'tGenelToplam3
        '
        Me.tGenelToplam3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tGenelToplam3.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tGenelToplam3.Location = New System.Drawing.Point(524, 385)
        Me.tGenelToplam3.MaxLength = 30
        Me.tGenelToplam3.Name = "tGenelToplam3"
        Me.tGenelToplam3.ReadOnly = True
        Me.tGenelToplam3.Size = New System.Drawing.Size(230, 50)
        Me.tGenelToplam3.TabIndex = 72
        Me.tGenelToplam3.TabStop = False
        Me.tGenelToplam3.Text = "0"
        Me.tGenelToplam3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cSatisIptal3
        '
        Me.cSatisIptal3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisIptal3.Enabled = False
        Me.cSatisIptal3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cSatisIptal3.Location = New System.Drawing.Point(256, 385)
        Me.cSatisIptal3.Name = "cSatisIptal3"
        Me.cSatisIptal3.Size = New System.Drawing.Size(128, 50)
        Me.cSatisIptal3.TabIndex = 64
        Me.cSatisIptal3.Text = "Satış İptal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F8]"
        Me.cSatisIptal3.UseVisualStyleBackColor = True
        '
        'tMiktar3
        '
        Me.tMiktar3.Enabled = False
        Me.tMiktar3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tMiktar3.Location = New System.Drawing.Point(195, 59)
        Me.tMiktar3.MaxLength = 4
        Me.tMiktar3.Name = "tMiktar3"
        Me.tMiktar3.Size = New System.Drawing.Size(117, 21)
        Me.tMiktar3.TabIndex = 61
        Me.tMiktar3.Text = "1"
        Me.tMiktar3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(192, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "Miktar"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(3, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "Barkod"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tBarkod3
        '
        Me.tBarkod3.Enabled = False
        Me.tBarkod3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBarkod3.Location = New System.Drawing.Point(6, 59)
        Me.tBarkod3.MaxLength = 26
        Me.tBarkod3.Name = "tBarkod3"
        Me.tBarkod3.Size = New System.Drawing.Size(183, 21)
        Me.tBarkod3.TabIndex = 60
        Me.tBarkod3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cUrunCikart3
        '
        Me.cUrunCikart3.Enabled = False
        Me.cUrunCikart3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunCikart3.Location = New System.Drawing.Point(452, 57)
        Me.cUrunCikart3.Name = "cUrunCikart3"
        Me.cUrunCikart3.Size = New System.Drawing.Size(168, 23)
        Me.cUrunCikart3.TabIndex = 63
        Me.cUrunCikart3.Text = "Seçili Ürünü Çıkart [Del]"
        Me.cUrunCikart3.UseVisualStyleBackColor = True
        '
        'tTel3
        '
        Me.tTel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tTel3.Location = New System.Drawing.Point(318, 19)
        Me.tTel3.MaxLength = 100
        Me.tTel3.Name = "tTel3"
        Me.tTel3.ReadOnly = True
        Me.tTel3.Size = New System.Drawing.Size(168, 21)
        Me.tTel3.TabIndex = 58
        Me.tTel3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(315, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "Telefon"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cSatisTamamla3
        '
        Me.cSatisTamamla3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisTamamla3.Enabled = False
        Me.cSatisTamamla3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cSatisTamamla3.Location = New System.Drawing.Point(390, 385)
        Me.cSatisTamamla3.Name = "cSatisTamamla3"
        Me.cSatisTamamla3.Size = New System.Drawing.Size(128, 50)
        Me.cSatisTamamla3.TabIndex = 65
        Me.cSatisTamamla3.Text = "Satış Tamamla [F5]"
        Me.cSatisTamamla3.UseVisualStyleBackColor = True
        '
        'lSepet3
        '
        Me.lSepet3.AllowColumnReorder = True
        Me.lSepet3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lSepet3.BackColor = System.Drawing.SystemColors.Window
        Me.lSepet3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chBarkod3, Me.chUrunIsmi3, Me.chMiktar3, Me.chBirimFiyat3, Me.chToplam3, Me.chGelisFiyati3})
        Me.lSepet3.Enabled = False
        Me.lSepet3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lSepet3.FullRowSelect = True
        Me.lSepet3.GridLines = True
        Me.lSepet3.Location = New System.Drawing.Point(9, 99)
        Me.lSepet3.Name = "lSepet3"
        Me.lSepet3.Size = New System.Drawing.Size(745, 280)
        Me.lSepet3.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lSepet3.TabIndex = 68
        Me.lSepet3.UseCompatibleStateImageBehavior = False
        Me.lSepet3.View = System.Windows.Forms.View.Details
        '
        'chBarkod3
        '
        Me.chBarkod3.Text = "Barkod"
        Me.chBarkod3.Width = 100
        '
        'chUrunIsmi3
        '
        Me.chUrunIsmi3.Text = "Ürün İsmi"
        Me.chUrunIsmi3.Width = 400
        '
        'chMiktar3
        '
        Me.chMiktar3.Text = "Miktarı"
        Me.chMiktar3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chBirimFiyat3
        '
        Me.chBirimFiyat3.Text = "Birim Fiyat"
        Me.chBirimFiyat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chBirimFiyat3.Width = 80
        '
        'chToplam3
        '
        Me.chToplam3.Text = "Toplam"
        Me.chToplam3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chToplam3.Width = 80
        '
        'chGelisFiyati3
        '
        Me.chGelisFiyati3.Text = "Geliş Fiyatı"
        Me.chGelisFiyati3.Width = 0
        '
        'cUrunEkle3
        '
        Me.cUrunEkle3.Enabled = False
        Me.cUrunEkle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunEkle3.Location = New System.Drawing.Point(318, 57)
        Me.cUrunEkle3.Name = "cUrunEkle3"
        Me.cUrunEkle3.Size = New System.Drawing.Size(128, 23)
        Me.cUrunEkle3.TabIndex = 62
        Me.cUrunEkle3.Text = "Ürün Ekle [F2]"
        Me.cUrunEkle3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(3, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Ürünler"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cMusteriSec3
        '
        Me.cMusteriSec3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMusteriSec3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cMusteriSec3.Location = New System.Drawing.Point(492, 17)
        Me.cMusteriSec3.Name = "cMusteriSec3"
        Me.cMusteriSec3.Size = New System.Drawing.Size(128, 23)
        Me.cMusteriSec3.TabIndex = 59
        Me.cMusteriSec3.Text = "Müşteri Seç [F1]"
        Me.cMusteriSec3.UseVisualStyleBackColor = True
        '
        'tAdSoyad3
        '
        Me.tAdSoyad3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad3.Location = New System.Drawing.Point(6, 19)
        Me.tAdSoyad3.MaxLength = 100
        Me.tAdSoyad3.Name = "tAdSoyad3"
        Me.tAdSoyad3.ReadOnly = True
        Me.tAdSoyad3.Size = New System.Drawing.Size(306, 21)
        Me.tAdSoyad3.TabIndex = 57
        Me.tAdSoyad3.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(3, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 66
        Me.Label17.Text = "Ad Soyad"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lInfo4)
        Me.TabPage4.Controls.Add(Me.tGenelToplam4)
        Me.TabPage4.Controls.Add(Me.cSatisIptal4)
        Me.TabPage4.Controls.Add(Me.tMiktar4)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.tBarkod4)
        Me.TabPage4.Controls.Add(Me.cUrunCikart4)
        Me.TabPage4.Controls.Add(Me.tTel4)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.cSatisTamamla4)
        Me.TabPage4.Controls.Add(Me.lSepet4)
        Me.TabPage4.Controls.Add(Me.cUrunEkle4)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.cMusteriSec4)
        Me.TabPage4.Controls.Add(Me.tAdSoyad4)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(992, 444)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "   Satış 4   "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lInfo4
        '
        Me.lInfo4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lInfo4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lInfo4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lInfo4.Location = New System.Drawing.Point(6, 382)
        Me.lInfo4.Name = "lInfo4"
        Me.lInfo4.Size = New System.Drawing.Size(244, 56)
        Me.lInfo4.TabIndex = 74
        Me.lInfo4.Text = "Bilgi .: Sepet deaktif."
        '
        'tGenelToplam4
        '
        Me.tGenelToplam4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tGenelToplam4.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tGenelToplam4.Location = New System.Drawing.Point(524, 385)
        Me.tGenelToplam4.MaxLength = 30
        Me.tGenelToplam4.Name = "tGenelToplam4"
        Me.tGenelToplam4.ReadOnly = True
        Me.tGenelToplam4.Size = New System.Drawing.Size(230, 50)
        Me.tGenelToplam4.TabIndex = 72
        Me.tGenelToplam4.TabStop = False
        Me.tGenelToplam4.Text = "0"
        Me.tGenelToplam4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cSatisIptal4
        '
        Me.cSatisIptal4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisIptal4.Enabled = False
        Me.cSatisIptal4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cSatisIptal4.Location = New System.Drawing.Point(256, 385)
        Me.cSatisIptal4.Name = "cSatisIptal4"
        Me.cSatisIptal4.Size = New System.Drawing.Size(128, 50)
        Me.cSatisIptal4.TabIndex = 64
        Me.cSatisIptal4.Text = "Satış İptal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F8]"
        Me.cSatisIptal4.UseVisualStyleBackColor = True
        '
        'tMiktar4
        '
        Me.tMiktar4.Enabled = False
        Me.tMiktar4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tMiktar4.Location = New System.Drawing.Point(195, 59)
        Me.tMiktar4.MaxLength = 4
        Me.tMiktar4.Name = "tMiktar4"
        Me.tMiktar4.Size = New System.Drawing.Size(117, 21)
        Me.tMiktar4.TabIndex = 61
        Me.tMiktar4.Text = "1"
        Me.tMiktar4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(192, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 13)
        Me.Label19.TabIndex = 71
        Me.Label19.Text = "Miktar"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(3, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Barkod"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tBarkod4
        '
        Me.tBarkod4.Enabled = False
        Me.tBarkod4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBarkod4.Location = New System.Drawing.Point(6, 59)
        Me.tBarkod4.MaxLength = 26
        Me.tBarkod4.Name = "tBarkod4"
        Me.tBarkod4.Size = New System.Drawing.Size(183, 21)
        Me.tBarkod4.TabIndex = 60
        Me.tBarkod4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cUrunCikart4
        '
        Me.cUrunCikart4.Enabled = False
        Me.cUrunCikart4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunCikart4.Location = New System.Drawing.Point(452, 57)
        Me.cUrunCikart4.Name = "cUrunCikart4"
        Me.cUrunCikart4.Size = New System.Drawing.Size(168, 23)
        Me.cUrunCikart4.TabIndex = 63
        Me.cUrunCikart4.Text = "Seçili Ürünü Çıkart [Del]"
        Me.cUrunCikart4.UseVisualStyleBackColor = True
        '
        'tTel4
        '
        Me.tTel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tTel4.Location = New System.Drawing.Point(318, 19)
        Me.tTel4.MaxLength = 100
        Me.tTel4.Name = "tTel4"
        Me.tTel4.ReadOnly = True
        Me.tTel4.Size = New System.Drawing.Size(168, 21)
        Me.tTel4.TabIndex = 58
        Me.tTel4.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(315, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 13)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "Telefon"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cSatisTamamla4
        '
        Me.cSatisTamamla4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cSatisTamamla4.Enabled = False
        Me.cSatisTamamla4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cSatisTamamla4.Location = New System.Drawing.Point(390, 385)
        Me.cSatisTamamla4.Name = "cSatisTamamla4"
        Me.cSatisTamamla4.Size = New System.Drawing.Size(128, 50)
        Me.cSatisTamamla4.TabIndex = 65
        Me.cSatisTamamla4.Text = "Satış Tamamla [F5]"
        Me.cSatisTamamla4.UseVisualStyleBackColor = True
        '
        'lSepet4
        '
        Me.lSepet4.AllowColumnReorder = True
        Me.lSepet4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lSepet4.BackColor = System.Drawing.SystemColors.Window
        Me.lSepet4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chBarkod4, Me.chUrunIsmi4, Me.chMiktar4, Me.chBirimFiyat4, Me.chToplam4, Me.chGelisFiyati4})
        Me.lSepet4.Enabled = False
        Me.lSepet4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lSepet4.FullRowSelect = True
        Me.lSepet4.GridLines = True
        Me.lSepet4.Location = New System.Drawing.Point(9, 99)
        Me.lSepet4.Name = "lSepet4"
        Me.lSepet4.Size = New System.Drawing.Size(745, 280)
        Me.lSepet4.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lSepet4.TabIndex = 68
        Me.lSepet4.UseCompatibleStateImageBehavior = False
        Me.lSepet4.View = System.Windows.Forms.View.Details
        '
        'chBarkod4
        '
        Me.chBarkod4.Text = "Barkod"
        Me.chBarkod4.Width = 100
        '
        'chUrunIsmi4
        '
        Me.chUrunIsmi4.Text = "Ürün İsmi"
        Me.chUrunIsmi4.Width = 400
        '
        'chMiktar4
        '
        Me.chMiktar4.Text = "Miktarı"
        Me.chMiktar4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chBirimFiyat4
        '
        Me.chBirimFiyat4.Text = "Birim Fiyat"
        Me.chBirimFiyat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chBirimFiyat4.Width = 80
        '
        'chToplam4
        '
        Me.chToplam4.Text = "Toplam"
        Me.chToplam4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chToplam4.Width = 80
        '
        'chGelisFiyati4
        '
        Me.chGelisFiyati4.Text = "Geliş Fiyatı"
        Me.chGelisFiyati4.Width = 0
        '
        'cUrunEkle4
        '
        Me.cUrunEkle4.Enabled = False
        Me.cUrunEkle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cUrunEkle4.Location = New System.Drawing.Point(318, 57)
        Me.cUrunEkle4.Name = "cUrunEkle4"
        Me.cUrunEkle4.Size = New System.Drawing.Size(128, 23)
        Me.cUrunEkle4.TabIndex = 62
        Me.cUrunEkle4.Text = "Ürün Ekle [F2]"
        Me.cUrunEkle4.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(3, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 13)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Ürünler"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cMusteriSec4
        '
        Me.cMusteriSec4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cMusteriSec4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cMusteriSec4.Location = New System.Drawing.Point(492, 17)
        Me.cMusteriSec4.Name = "cMusteriSec4"
        Me.cMusteriSec4.Size = New System.Drawing.Size(128, 23)
        Me.cMusteriSec4.TabIndex = 59
        Me.cMusteriSec4.Text = "Müşteri Seç [F1]"
        Me.cMusteriSec4.UseVisualStyleBackColor = True
        '
        'tAdSoyad4
        '
        Me.tAdSoyad4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad4.Location = New System.Drawing.Point(6, 19)
        Me.tAdSoyad4.MaxLength = 100
        Me.tAdSoyad4.Name = "tAdSoyad4"
        Me.tAdSoyad4.ReadOnly = True
        Me.tAdSoyad4.Size = New System.Drawing.Size(306, 21)
        Me.tAdSoyad4.TabIndex = 57
        Me.tAdSoyad4.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 13)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "Ad Soyad"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cRapor
        '
        Me.cRapor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cRapor.Location = New System.Drawing.Point(334, 36)
        Me.cRapor.Name = "cRapor"
        Me.cRapor.Size = New System.Drawing.Size(155, 36)
        Me.cRapor.TabIndex = 2
        Me.cRapor.TabStop = False
        Me.cRapor.Text = "Satış Raporları [F11]"
        Me.cRapor.UseVisualStyleBackColor = True
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Barkod"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Ürün İsmi"
        Me.ColumnHeader6.Width = 400
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Miktarı"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Birim Fiyat"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Toplam"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader18.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Barkod"
        Me.ColumnHeader19.Width = 100
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Ürün İsmi"
        Me.ColumnHeader20.Width = 400
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Miktarı"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Birim Fiyat"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader22.Width = 80
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "Toplam"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader23.Width = 80
        '
        'MenuX
        '
        Me.MenuX.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Dosya, Me.Menu_Kisayollar, Me.Menu_Yardim, Me.Menu_Hiddens})
        Me.MenuX.Location = New System.Drawing.Point(0, 0)
        Me.MenuX.Name = "MenuX"
        Me.MenuX.Size = New System.Drawing.Size(1016, 24)
        Me.MenuX.TabIndex = 7
        Me.MenuX.Text = "MenuStrip1"
        '
        'Menu_Dosya
        '
        Me.Menu_Dosya.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Dosya_Menu_KullaniciDegistir, Me.Menu_Dosya_Musteriler, Me.Menu_Dosya_Stok, Me.Menu_Dosya_Satislar, Me.Menu_Dosya_StokHareketleri, Me.Menu_Dosya_AylikUrunIstatistikleri, Me.Menu_Dosya_Raporlar, Me.Menu_Dosya_Kulanicilar, Me.Menu_Dosya_Separator1, Me.Menu_Dosya_Cikis})
        Me.Menu_Dosya.Name = "Menu_Dosya"
        Me.Menu_Dosya.Size = New System.Drawing.Size(49, 20)
        Me.Menu_Dosya.Text = "Dosya"
        '
        'Dosya_Menu_KullaniciDegistir
        '
        Me.Dosya_Menu_KullaniciDegistir.Name = "Dosya_Menu_KullaniciDegistir"
        Me.Dosya_Menu_KullaniciDegistir.Size = New System.Drawing.Size(191, 22)
        Me.Dosya_Menu_KullaniciDegistir.Text = "Kullanıcı Değiştir"
        '
        'Menu_Dosya_Musteriler
        '
        Me.Menu_Dosya_Musteriler.Name = "Menu_Dosya_Musteriler"
        Me.Menu_Dosya_Musteriler.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.Menu_Dosya_Musteriler.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_Musteriler.Text = "Müşteriler"
        '
        'Menu_Dosya_Stok
        '
        Me.Menu_Dosya_Stok.Name = "Menu_Dosya_Stok"
        Me.Menu_Dosya_Stok.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.Menu_Dosya_Stok.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_Stok.Text = "Stok"
        '
        'Menu_Dosya_Satislar
        '
        Me.Menu_Dosya_Satislar.Name = "Menu_Dosya_Satislar"
        Me.Menu_Dosya_Satislar.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_Satislar.Text = "Satışlar"
        '
        'Menu_Dosya_StokHareketleri
        '
        Me.Menu_Dosya_StokHareketleri.Name = "Menu_Dosya_StokHareketleri"
        Me.Menu_Dosya_StokHareketleri.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_StokHareketleri.Text = "Stok Hareketleri"
        '
        'Menu_Dosya_AylikUrunIstatistikleri
        '
        Me.Menu_Dosya_AylikUrunIstatistikleri.Name = "Menu_Dosya_AylikUrunIstatistikleri"
        Me.Menu_Dosya_AylikUrunIstatistikleri.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_AylikUrunIstatistikleri.Text = "Aylık Ürün İstatistikleri"
        '
        'Menu_Dosya_Raporlar
        '
        Me.Menu_Dosya_Raporlar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Dosya_Raporlar_MusteriListesi, Me.Menu_Dosya_Raporlar_StokListesi, Me.Menu_Dosya_Raporlar_Diger})
        Me.Menu_Dosya_Raporlar.Name = "Menu_Dosya_Raporlar"
        Me.Menu_Dosya_Raporlar.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_Raporlar.Text = "Raporlar"
        '
        'Menu_Dosya_Raporlar_MusteriListesi
        '
        Me.Menu_Dosya_Raporlar_MusteriListesi.Name = "Menu_Dosya_Raporlar_MusteriListesi"
        Me.Menu_Dosya_Raporlar_MusteriListesi.Size = New System.Drawing.Size(179, 22)
        Me.Menu_Dosya_Raporlar_MusteriListesi.Text = "Müşteri Listesi"
        '
        'Menu_Dosya_Raporlar_StokListesi
        '
        Me.Menu_Dosya_Raporlar_StokListesi.Name = "Menu_Dosya_Raporlar_StokListesi"
        Me.Menu_Dosya_Raporlar_StokListesi.Size = New System.Drawing.Size(179, 22)
        Me.Menu_Dosya_Raporlar_StokListesi.Text = "Stok Listesi"
        '
        'Menu_Dosya_Raporlar_Diger
        '
        Me.Menu_Dosya_Raporlar_Diger.Name = "Menu_Dosya_Raporlar_Diger"
        Me.Menu_Dosya_Raporlar_Diger.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.Menu_Dosya_Raporlar_Diger.Size = New System.Drawing.Size(179, 22)
        Me.Menu_Dosya_Raporlar_Diger.Text = "Satış Raporları"
        '
        'Menu_Dosya_Kulanicilar
        '
        Me.Menu_Dosya_Kulanicilar.Name = "Menu_Dosya_Kulanicilar"
        Me.Menu_Dosya_Kulanicilar.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_Kulanicilar.Text = "Kullanıcılar"
        '
        'Menu_Dosya_Separator1
        '
        Me.Menu_Dosya_Separator1.Name = "Menu_Dosya_Separator1"
        Me.Menu_Dosya_Separator1.Size = New System.Drawing.Size(188, 6)
        '
        'Menu_Dosya_Cikis
        '
        Me.Menu_Dosya_Cikis.Name = "Menu_Dosya_Cikis"
        Me.Menu_Dosya_Cikis.Size = New System.Drawing.Size(191, 22)
        Me.Menu_Dosya_Cikis.Text = "Çıkış"
        '
        'Menu_Kisayollar
        '
        Me.Menu_Kisayollar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Kisayollar_MusteriSec, Me.Menu_Kisayollar_Separator1, Me.Menu_Kisayollar_UrunEkle, Me.Menu_Kisayollar_UrunGuncelle, Me.Menu_Kisayollar_BarkodaOdaklan, Me.Menu_Kisayollar_SeciliUrunuCikart, Me.Menu_Kisayollar_SatisTamamla, Me.Menu_Kisayollar_SatisIptal, Me.Menu_Kisayollar_Separator2, Me.Menu_Kisayollar_SonrakiSepet})
        Me.Menu_Kisayollar.Name = "Menu_Kisayollar"
        Me.Menu_Kisayollar.Size = New System.Drawing.Size(64, 20)
        Me.Menu_Kisayollar.Text = "Kısayollar"
        '
        'Menu_Kisayollar_MusteriSec
        '
        Me.Menu_Kisayollar_MusteriSec.Name = "Menu_Kisayollar_MusteriSec"
        Me.Menu_Kisayollar_MusteriSec.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.Menu_Kisayollar_MusteriSec.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_MusteriSec.Text = "Müşteri Seç"
        '
        'Menu_Kisayollar_Separator1
        '
        Me.Menu_Kisayollar_Separator1.Name = "Menu_Kisayollar_Separator1"
        Me.Menu_Kisayollar_Separator1.Size = New System.Drawing.Size(190, 6)
        '
        'Menu_Kisayollar_UrunEkle
        '
        Me.Menu_Kisayollar_UrunEkle.Name = "Menu_Kisayollar_UrunEkle"
        Me.Menu_Kisayollar_UrunEkle.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.Menu_Kisayollar_UrunEkle.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_UrunEkle.Text = "Ürün Ekle"
        '
        'Menu_Kisayollar_UrunGuncelle
        '
        Me.Menu_Kisayollar_UrunGuncelle.Name = "Menu_Kisayollar_UrunGuncelle"
        Me.Menu_Kisayollar_UrunGuncelle.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.Menu_Kisayollar_UrunGuncelle.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_UrunGuncelle.Text = "Ürün Güncelle"
        '
        'Menu_Kisayollar_BarkodaOdaklan
        '
        Me.Menu_Kisayollar_BarkodaOdaklan.Name = "Menu_Kisayollar_BarkodaOdaklan"
        Me.Menu_Kisayollar_BarkodaOdaklan.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.Menu_Kisayollar_BarkodaOdaklan.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_BarkodaOdaklan.Text = "Barkoda Odaklan"
        '
        'Menu_Kisayollar_SeciliUrunuCikart
        '
        Me.Menu_Kisayollar_SeciliUrunuCikart.Name = "Menu_Kisayollar_SeciliUrunuCikart"
        Me.Menu_Kisayollar_SeciliUrunuCikart.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.Menu_Kisayollar_SeciliUrunuCikart.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_SeciliUrunuCikart.Text = "Seçili Ürünü Çıkart"
        '
        'Menu_Kisayollar_SatisTamamla
        '
        Me.Menu_Kisayollar_SatisTamamla.Name = "Menu_Kisayollar_SatisTamamla"
        Me.Menu_Kisayollar_SatisTamamla.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.Menu_Kisayollar_SatisTamamla.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_SatisTamamla.Text = "Satış Tamamla"
        '
        'Menu_Kisayollar_SatisIptal
        '
        Me.Menu_Kisayollar_SatisIptal.Name = "Menu_Kisayollar_SatisIptal"
        Me.Menu_Kisayollar_SatisIptal.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.Menu_Kisayollar_SatisIptal.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_SatisIptal.Text = "Satış İptal"
        '
        'Menu_Kisayollar_Separator2
        '
        Me.Menu_Kisayollar_Separator2.Name = "Menu_Kisayollar_Separator2"
        Me.Menu_Kisayollar_Separator2.Size = New System.Drawing.Size(190, 6)
        '
        'Menu_Kisayollar_SonrakiSepet
        '
        Me.Menu_Kisayollar_SonrakiSepet.Name = "Menu_Kisayollar_SonrakiSepet"
        Me.Menu_Kisayollar_SonrakiSepet.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.Menu_Kisayollar_SonrakiSepet.Size = New System.Drawing.Size(193, 22)
        Me.Menu_Kisayollar_SonrakiSepet.Text = "Sonraki Sepet"
        '
        'Menu_Yardim
        '
        Me.Menu_Yardim.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Yardim_Icindekiler, Me.Menu_Yardim_Lisanslama, Me.Menu_Yardim_GenelAyarlar, Me.Menu_Yardim_Yedekleme, Me.Menu_Yardim_Separator1, Me.Menu_Yardim_BRILALINHakkinda})
        Me.Menu_Yardim.Name = "Menu_Yardim"
        Me.Menu_Yardim.Size = New System.Drawing.Size(51, 20)
        Me.Menu_Yardim.Text = "Yardım"
        '
        'Menu_Yardim_Icindekiler
        '
        Me.Menu_Yardim_Icindekiler.Name = "Menu_Yardim_Icindekiler"
        Me.Menu_Yardim_Icindekiler.Size = New System.Drawing.Size(151, 22)
        Me.Menu_Yardim_Icindekiler.Text = "İçindekiler"
        '
        'Menu_Yardim_Lisanslama
        '
        Me.Menu_Yardim_Lisanslama.Name = "Menu_Yardim_Lisanslama"
        Me.Menu_Yardim_Lisanslama.Size = New System.Drawing.Size(151, 22)
        Me.Menu_Yardim_Lisanslama.Text = "Lisanslama"
        '
        'Menu_Yardim_GenelAyarlar
        '
        Me.Menu_Yardim_GenelAyarlar.Name = "Menu_Yardim_GenelAyarlar"
        Me.Menu_Yardim_GenelAyarlar.Size = New System.Drawing.Size(151, 22)
        Me.Menu_Yardim_GenelAyarlar.Text = "Genel Ayarlar"
        '
        'Menu_Yardim_Yedekleme
        '
        Me.Menu_Yardim_Yedekleme.Name = "Menu_Yardim_Yedekleme"
        Me.Menu_Yardim_Yedekleme.Size = New System.Drawing.Size(151, 22)
        Me.Menu_Yardim_Yedekleme.Text = "Yedekleme"
        '
        'Menu_Yardim_Separator1
        '
        Me.Menu_Yardim_Separator1.Name = "Menu_Yardim_Separator1"
        Me.Menu_Yardim_Separator1.Size = New System.Drawing.Size(148, 6)
        '
        'Menu_Yardim_BRILALINHakkinda
        '
        Me.Menu_Yardim_BRILALINHakkinda.Name = "Menu_Yardim_BRILALINHakkinda"
        Me.Menu_Yardim_BRILALINHakkinda.Size = New System.Drawing.Size(151, 22)
        Me.Menu_Yardim_BRILALINHakkinda.Text = "BRILALIN Hakkında"
        '
        'Menu_Hiddens
        '
        Me.Menu_Hiddens.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Hiddens_LisansAnahtariniKaldir, Me.Menu_Hiddens_ResetAdminPwd})
        Me.Menu_Hiddens.Name = "Menu_Hiddens"
        Me.Menu_Hiddens.Size = New System.Drawing.Size(57, 20)
        Me.Menu_Hiddens.Text = "Hiddens"
        Me.Menu_Hiddens.Visible = False
        '
        'Menu_Hiddens_LisansAnahtariniKaldir
        '
        Me.Menu_Hiddens_LisansAnahtariniKaldir.Name = "Menu_Hiddens_LisansAnahtariniKaldir"
        Me.Menu_Hiddens_LisansAnahtariniKaldir.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.Menu_Hiddens_LisansAnahtariniKaldir.Size = New System.Drawing.Size(268, 22)
        Me.Menu_Hiddens_LisansAnahtariniKaldir.Text = "Lisans Anahtarını Kaldır"
        '
        'Menu_Hiddens_ResetAdminPwd
        '
        Me.Menu_Hiddens_ResetAdminPwd.Name = "Menu_Hiddens_ResetAdminPwd"
        Me.Menu_Hiddens_ResetAdminPwd.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.Menu_Hiddens_ResetAdminPwd.Size = New System.Drawing.Size(268, 22)
        Me.Menu_Hiddens_ResetAdminPwd.Text = "Yönetici Parolasını Sıfırla"
        '
        'pbLogo
        '
        Me.pbLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLogo.Image = My.Resources.Resources.welvonexLogo
        Me.pbLogo.Location = New System.Drawing.Point(804, 33)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(200, 45)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbLogo.TabIndex = 8
        Me.pbLogo.TabStop = False
        '
        'wb468
        '
        Me.wb468.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wb468.IsWebBrowserContextMenuEnabled = False
        Me.wb468.Location = New System.Drawing.Point(542, 33)
        Me.wb468.Name = "wb468"
        Me.wb468.ScriptErrorsSuppressed = True
        Me.wb468.ScrollBarsEnabled = False
        Me.wb468.Size = New System.Drawing.Size(468, 60)
        Me.wb468.TabIndex = 9
        Me.wb468.TabStop = False
        Me.wb468.Url = New System.Uri("about:blank", System.UriKind.Absolute)
        Me.wb468.WebBrowserShortcutsEnabled = False
        '
        'MMMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1016, 573)
        Me.Controls.Add(Me.wb468)
        Me.Controls.Add(Me.pbLogo)
        Me.Controls.Add(Me.cRapor)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.cYeniUrun)
        Me.Controls.Add(Me.cMusteriler)
        Me.Controls.Add(Me.MenuX)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuX
        Me.MinimumSize = New System.Drawing.Size(1024, 600)
        Me.Name = "MMMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Market Satış Programı"
        Me.TabC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.MenuX.ResumeLayout(False)
        Me.MenuX.PerformLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
