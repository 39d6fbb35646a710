Partial Class MMEx
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MMEx))
        Me.TabEx = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DGMusteriler = New System.Windows.Forms.DataGridView
        Me.DGMusteriler_AdSoyad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGMusteriler_Telefon = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGMusteriler_Adres = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tInfo = New System.Windows.Forms.Label
        Me.tTel = New System.Windows.Forms.MaskedTextBox
        Me.cDelete = New System.Windows.Forms.Button
        Me.cClear = New System.Windows.Forms.Button
        Me.cSaveMusteri = New System.Windows.Forms.Button
        Me.tAdres = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tAdSoyad = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tArama = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DGUrunler = New System.Windows.Forms.DataGridView
        Me.DGUrunler_Barkod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGUrunler_UrunAdi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGUrunler_Stokta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGUrunler_BirimFiyat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGUrunler_GelisFiyati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGUrunler_Kategori = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tBarkod = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cDeleteUrunler = New System.Windows.Forms.Button
        Me.cClearUrunler = New System.Windows.Forms.Button
        Me.lInfoUrunler = New System.Windows.Forms.Label
        Me.tAramaUrunler = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cSaveUrunler = New System.Windows.Forms.Button
        Me.cParaBirimi = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.comKategoriler = New System.Windows.Forms.ComboBox
        Me.cAddCategory = New System.Windows.Forms.Button
        Me.tGelisFiyati = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.tBirimFiyat = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tMiktar = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tUrunAdi = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.DGSatisDetaylari = New System.Windows.Forms.DataGridView
        Me.DGSatisDetaylari_BarkodNumarasi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatisDetaylari_UrunAdi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatisDetaylari_Miktar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatisDetaylari_GelisFiyati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatisDetaylari_BirimFiyat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatislar = New System.Windows.Forms.DataGridView
        Me.DGSatislar_SatisNumarasi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatislar_Tarihi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatislar_AdSoyad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatislar_SatisKari = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatislar_Toplam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tKarToplam = New System.Windows.Forms.TextBox
        Me.tGenelToplam = New System.Windows.Forms.TextBox
        Me.cSatisIptalEt = New System.Windows.Forms.Button
        Me.cSatisSil = New System.Windows.Forms.Button
        Me.tInfoSatislar = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cSatislarFiltre = New System.Windows.Forms.Button
        Me.optKendimBelirleyeyim = New System.Windows.Forms.RadioButton
        Me.dtpIlk = New System.Windows.Forms.DateTimePicker
        Me.Label24 = New System.Windows.Forms.Label
        Me.dtpSon = New System.Windows.Forms.DateTimePicker
        Me.cKasiyer = New System.Windows.Forms.ComboBox
        Me.optBuAykiSatislar = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.optBuHaftakiSatislar = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.optBugunkuSatislar = New System.Windows.Forms.RadioButton
        Me.optTumu = New System.Windows.Forms.RadioButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.tSatislarToplamiSH = New System.Windows.Forms.TextBox
        Me.DGStokHAyrintilari = New System.Windows.Forms.DataGridView
        Me.DGStokHAyrintilari_Zaman = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHAyrintilari_MusteriAdi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHAyrintilari_Kasiyer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHAyrintilari_Miktar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHAyrintilari_Toplam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHareketleri = New System.Windows.Forms.DataGridView
        Me.DGStokHareketleri_Tarih = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHareketleri_Barkod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHareketleri_UrunAdi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHareketleri_Miktar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGStokHareketleri_Toplam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lInfoSH = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cSHSatislarFiltre = New System.Windows.Forms.Button
        Me.dtpSHilk = New System.Windows.Forms.DateTimePicker
        Me.optSHKendimBelirleyecegim = New System.Windows.Forms.RadioButton
        Me.dtpSHson = New System.Windows.Forms.DateTimePicker
        Me.Label17 = New System.Windows.Forms.Label
        Me.cSHKasiyer = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.optSHBuAyki = New System.Windows.Forms.RadioButton
        Me.optSHBuHaftaki = New System.Windows.Forms.RadioButton
        Me.optSHBugunku = New System.Windows.Forms.RadioButton
        Me.optSHTumu = New System.Windows.Forms.RadioButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.DGSatilanUrunler = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SatisKari = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GelisFiyati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGSatilmayanUrunler = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tKarToplami = New System.Windows.Forms.TextBox
        Me.tSatislarToplamiUI = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cUISatislarFiltre = New System.Windows.Forms.Button
        Me.dtpUIilk = New System.Windows.Forms.DateTimePicker
        Me.optUIKendimBelirleyecegim = New System.Windows.Forms.RadioButton
        Me.dtpUIson = New System.Windows.Forms.DateTimePicker
        Me.Label28 = New System.Windows.Forms.Label
        Me.cUIKasiyer = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.optUIBuAyki = New System.Windows.Forms.RadioButton
        Me.optUIBuHaftaki = New System.Windows.Forms.RadioButton
        Me.optUIBugunku = New System.Windows.Forms.RadioButton
        Me.optUITumu = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.tPwd = New System.Windows.Forms.TextBox
        Me.tUserName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cDeleteUser = New System.Windows.Forms.Button
        Me.cSaveUser = New System.Windows.Forms.Button
        Me.cNewUser = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.lUsers = New System.Windows.Forms.ListBox
        Me.cSatisYazdir = New System.Windows.Forms.Button
        Me.TabEx.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DGMusteriler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DGUrunler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DGSatisDetaylari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGSatislar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DGStokHAyrintilari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGStokHareketleri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.DGSatilanUrunler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGSatilmayanUrunler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabEx
        '
        Me.TabEx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabEx.Controls.Add(Me.TabPage1)
        Me.TabEx.Controls.Add(Me.TabPage2)
        Me.TabEx.Controls.Add(Me.TabPage3)
        Me.TabEx.Controls.Add(Me.TabPage4)
        Me.TabEx.Controls.Add(Me.TabPage5)
        Me.TabEx.Controls.Add(Me.TabPage6)
        Me.TabEx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabEx.Location = New System.Drawing.Point(12, 12)
        Me.TabEx.Name = "TabEx"
        Me.TabEx.SelectedIndex = 0
        Me.TabEx.Size = New System.Drawing.Size(992, 542)
        Me.TabEx.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DGMusteriler)
        Me.TabPage1.Controls.Add(Me.tInfo)
        Me.TabPage1.Controls.Add(Me.tTel)
        Me.TabPage1.Controls.Add(Me.cDelete)
        Me.TabPage1.Controls.Add(Me.cClear)
        Me.TabPage1.Controls.Add(Me.cSaveMusteri)
        Me.TabPage1.Controls.Add(Me.tAdres)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.tAdSoyad)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.tArama)
        Me.TabPage1.Controls.Add(Me.label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(760, 516)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Müşteriler   "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DGMusteriler
        '
        Me.DGMusteriler.AllowUserToAddRows = False
        Me.DGMusteriler.AllowUserToDeleteRows = False
        Me.DGMusteriler.AllowUserToResizeRows = False
        Me.DGMusteriler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGMusteriler.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGMusteriler.BackgroundColor = System.Drawing.Color.White
        Me.DGMusteriler.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMusteriler.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGMusteriler_AdSoyad, Me.DGMusteriler_Telefon, Me.DGMusteriler_Adres})
        Me.DGMusteriler.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGMusteriler.Location = New System.Drawing.Point(3, 33)
        Me.DGMusteriler.MultiSelect = False
        Me.DGMusteriler.Name = "DGMusteriler"
        Me.DGMusteriler.ReadOnly = True
        Me.DGMusteriler.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGMusteriler.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGMusteriler.RowTemplate.Height = 20
        Me.DGMusteriler.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGMusteriler.Size = New System.Drawing.Size(445, 480)
        Me.DGMusteriler.TabIndex = 61
        '
        'DGMusteriler_AdSoyad
        '
        Me.DGMusteriler_AdSoyad.FillWeight = 25.0!
        Me.DGMusteriler_AdSoyad.HeaderText = "Ad Soyad"
        Me.DGMusteriler_AdSoyad.Name = "DGMusteriler_AdSoyad"
        Me.DGMusteriler_AdSoyad.ReadOnly = True
        '
        'DGMusteriler_Telefon
        '
        Me.DGMusteriler_Telefon.FillWeight = 25.0!
        Me.DGMusteriler_Telefon.HeaderText = "Telefon"
        Me.DGMusteriler_Telefon.Name = "DGMusteriler_Telefon"
        Me.DGMusteriler_Telefon.ReadOnly = True
        '
        'DGMusteriler_Adres
        '
        Me.DGMusteriler_Adres.FillWeight = 35.0!
        Me.DGMusteriler_Adres.HeaderText = "Adres"
        Me.DGMusteriler_Adres.Name = "DGMusteriler_Adres"
        Me.DGMusteriler_Adres.ReadOnly = True
        '
        'tInfo
        '
        Me.tInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tInfo.AutoSize = True
        Me.tInfo.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.tInfo.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tInfo.Location = New System.Drawing.Point(454, 501)
        Me.tInfo.Name = "tInfo"
        Me.tInfo.Size = New System.Drawing.Size(31, 12)
        Me.tInfo.TabIndex = 60
        Me.tInfo.Text = "Info: "
        Me.tInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tTel
        '
        Me.tTel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tTel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tTel.Location = New System.Drawing.Point(454, 87)
        Me.tTel.Mask = "(999) 000 00 00"
        Me.tTel.Name = "tTel"
        Me.tTel.Size = New System.Drawing.Size(300, 21)
        Me.tTel.TabIndex = 1
        '
        'cDelete
        '
        Me.cDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cDelete.Enabled = False
        Me.cDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cDelete.Location = New System.Drawing.Point(598, 223)
        Me.cDelete.Name = "cDelete"
        Me.cDelete.Size = New System.Drawing.Size(75, 23)
        Me.cDelete.TabIndex = 4
        Me.cDelete.Text = "Sil"
        Me.cDelete.UseVisualStyleBackColor = True
        '
        'cClear
        '
        Me.cClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cClear.Location = New System.Drawing.Point(517, 223)
        Me.cClear.Name = "cClear"
        Me.cClear.Size = New System.Drawing.Size(75, 23)
        Me.cClear.TabIndex = 3
        Me.cClear.Text = "Yeni"
        Me.cClear.UseVisualStyleBackColor = True
        '
        'cSaveMusteri
        '
        Me.cSaveMusteri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cSaveMusteri.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cSaveMusteri.Location = New System.Drawing.Point(679, 223)
        Me.cSaveMusteri.Name = "cSaveMusteri"
        Me.cSaveMusteri.Size = New System.Drawing.Size(75, 23)
        Me.cSaveMusteri.TabIndex = 5
        Me.cSaveMusteri.Text = "Kaydet"
        Me.cSaveMusteri.UseVisualStyleBackColor = True
        '
        'tAdres
        '
        Me.tAdres.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tAdres.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tAdres.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdres.Location = New System.Drawing.Point(454, 127)
        Me.tAdres.MaxLength = 255
        Me.tAdres.Multiline = True
        Me.tAdres.Name = "tAdres"
        Me.tAdres.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tAdres.Size = New System.Drawing.Size(300, 90)
        Me.tAdres.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(454, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Adres"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(454, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Telefon"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tAdSoyad
        '
        Me.tAdSoyad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tAdSoyad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tAdSoyad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad.Location = New System.Drawing.Point(454, 47)
        Me.tAdSoyad.MaxLength = 100
        Me.tAdSoyad.Name = "tAdSoyad"
        Me.tAdSoyad.Size = New System.Drawing.Size(300, 21)
        Me.tAdSoyad.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(454, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Ad Soyad"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tArama
        '
        Me.tArama.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tArama.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tArama.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tArama.Location = New System.Drawing.Point(59, 6)
        Me.tArama.MaxLength = 50
        Me.tArama.Name = "tArama"
        Me.tArama.Size = New System.Drawing.Size(300, 21)
        Me.tArama.TabIndex = 0
        Me.tArama.TabStop = False
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(8, 9)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(45, 13)
        Me.label3.TabIndex = 56
        Me.label3.Text = "Arama :"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DGUrunler)
        Me.TabPage2.Controls.Add(Me.tBarkod)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.cDeleteUrunler)
        Me.TabPage2.Controls.Add(Me.cClearUrunler)
        Me.TabPage2.Controls.Add(Me.lInfoUrunler)
        Me.TabPage2.Controls.Add(Me.tAramaUrunler)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.cSaveUrunler)
        Me.TabPage2.Controls.Add(Me.cParaBirimi)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.comKategoriler)
        Me.TabPage2.Controls.Add(Me.cAddCategory)
        Me.TabPage2.Controls.Add(Me.tGelisFiyati)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.tBirimFiyat)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.tMiktar)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.tUrunAdi)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(760, 516)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Ürünler   "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DGUrunler
        '
        Me.DGUrunler.AllowUserToAddRows = False
        Me.DGUrunler.AllowUserToDeleteRows = False
        Me.DGUrunler.AllowUserToResizeRows = False
        Me.DGUrunler.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGUrunler.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGUrunler.BackgroundColor = System.Drawing.Color.White
        Me.DGUrunler.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGUrunler.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGUrunler_Barkod, Me.DGUrunler_UrunAdi, Me.DGUrunler_Stokta, Me.DGUrunler_BirimFiyat, Me.DGUrunler_GelisFiyati, Me.DGUrunler_Kategori})
        Me.DGUrunler.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGUrunler.Location = New System.Drawing.Point(3, 33)
        Me.DGUrunler.MultiSelect = False
        Me.DGUrunler.Name = "DGUrunler"
        Me.DGUrunler.ReadOnly = True
        Me.DGUrunler.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGUrunler.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGUrunler.RowTemplate.Height = 20
        Me.DGUrunler.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGUrunler.Size = New System.Drawing.Size(445, 480)
        Me.DGUrunler.TabIndex = 63
        '
        'DGUrunler_Barkod
        '
        Me.DGUrunler_Barkod.FillWeight = 20.0!
        Me.DGUrunler_Barkod.HeaderText = "Barkod"
        Me.DGUrunler_Barkod.Name = "DGUrunler_Barkod"
        Me.DGUrunler_Barkod.ReadOnly = True
        '
        'DGUrunler_UrunAdi
        '
        Me.DGUrunler_UrunAdi.FillWeight = 60.0!
        Me.DGUrunler_UrunAdi.HeaderText = "Ürün Adı"
        Me.DGUrunler_UrunAdi.Name = "DGUrunler_UrunAdi"
        Me.DGUrunler_UrunAdi.ReadOnly = True
        '
        'DGUrunler_Stokta
        '
        Me.DGUrunler_Stokta.FillWeight = 15.0!
        Me.DGUrunler_Stokta.HeaderText = "Stokta"
        Me.DGUrunler_Stokta.Name = "DGUrunler_Stokta"
        Me.DGUrunler_Stokta.ReadOnly = True
        '
        'DGUrunler_BirimFiyat
        '
        Me.DGUrunler_BirimFiyat.FillWeight = 15.0!
        Me.DGUrunler_BirimFiyat.HeaderText = "Birim Fiyat"
        Me.DGUrunler_BirimFiyat.Name = "DGUrunler_BirimFiyat"
        Me.DGUrunler_BirimFiyat.ReadOnly = True
        '
        'DGUrunler_GelisFiyati
        '
        Me.DGUrunler_GelisFiyati.FillWeight = 15.0!
        Me.DGUrunler_GelisFiyati.HeaderText = "Geliş Fiyatı"
        Me.DGUrunler_GelisFiyati.Name = "DGUrunler_GelisFiyati"
        Me.DGUrunler_GelisFiyati.ReadOnly = True
        '
        'DGUrunler_Kategori
        '
        Me.DGUrunler_Kategori.FillWeight = 20.0!
        Me.DGUrunler_Kategori.HeaderText = "Kategori"
        Me.DGUrunler_Kategori.Name = "DGUrunler_Kategori"
        Me.DGUrunler_Kategori.ReadOnly = True
        '
        'tBarkod
        '
        Me.tBarkod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tBarkod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBarkod.Location = New System.Drawing.Point(454, 47)
        Me.tBarkod.MaxLength = 26
        Me.tBarkod.Name = "tBarkod"
        Me.tBarkod.Size = New System.Drawing.Size(300, 21)
        Me.tBarkod.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(454, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Barkod Numarası"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cDeleteUrunler
        '
        Me.cDeleteUrunler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cDeleteUrunler.Enabled = False
        Me.cDeleteUrunler.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cDeleteUrunler.Location = New System.Drawing.Point(598, 194)
        Me.cDeleteUrunler.Name = "cDeleteUrunler"
        Me.cDeleteUrunler.Size = New System.Drawing.Size(75, 23)
        Me.cDeleteUrunler.TabIndex = 9
        Me.cDeleteUrunler.Text = "Sil"
        Me.cDeleteUrunler.UseVisualStyleBackColor = True
        '
        'cClearUrunler
        '
        Me.cClearUrunler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cClearUrunler.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cClearUrunler.Location = New System.Drawing.Point(517, 194)
        Me.cClearUrunler.Name = "cClearUrunler"
        Me.cClearUrunler.Size = New System.Drawing.Size(75, 23)
        Me.cClearUrunler.TabIndex = 8
        Me.cClearUrunler.Text = "Yeni"
        Me.cClearUrunler.UseVisualStyleBackColor = True
        '
        'lInfoUrunler
        '
        Me.lInfoUrunler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lInfoUrunler.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lInfoUrunler.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lInfoUrunler.Location = New System.Drawing.Point(454, 418)
        Me.lInfoUrunler.Name = "lInfoUrunler"
        Me.lInfoUrunler.Size = New System.Drawing.Size(299, 95)
        Me.lInfoUrunler.TabIndex = 30
        Me.lInfoUrunler.Text = "Info: "
        Me.lInfoUrunler.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tAramaUrunler
        '
        Me.tAramaUrunler.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tAramaUrunler.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAramaUrunler.Location = New System.Drawing.Point(59, 6)
        Me.tAramaUrunler.MaxLength = 100
        Me.tAramaUrunler.Name = "tAramaUrunler"
        Me.tAramaUrunler.Size = New System.Drawing.Size(300, 21)
        Me.tAramaUrunler.TabIndex = 0
        Me.tAramaUrunler.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(8, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Arama :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cSaveUrunler
        '
        Me.cSaveUrunler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cSaveUrunler.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cSaveUrunler.Location = New System.Drawing.Point(679, 194)
        Me.cSaveUrunler.Name = "cSaveUrunler"
        Me.cSaveUrunler.Size = New System.Drawing.Size(75, 23)
        Me.cSaveUrunler.TabIndex = 10
        Me.cSaveUrunler.Text = "Kaydet"
        Me.cSaveUrunler.UseVisualStyleBackColor = True
        '
        'cParaBirimi
        '
        Me.cParaBirimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cParaBirimi.Enabled = False
        Me.cParaBirimi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cParaBirimi.FormattingEnabled = True
        Me.cParaBirimi.Items.AddRange(New Object() {"TL"})
        Me.cParaBirimi.Location = New System.Drawing.Point(697, 167)
        Me.cParaBirimi.Name = "cParaBirimi"
        Me.cParaBirimi.Size = New System.Drawing.Size(54, 21)
        Me.cParaBirimi.TabIndex = 7
        Me.cParaBirimi.Text = "TL"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(697, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Para Birimi"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'comKategoriler
        '
        Me.comKategoriler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comKategoriler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comKategoriler.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.comKategoriler.FormattingEnabled = True
        Me.comKategoriler.Location = New System.Drawing.Point(454, 87)
        Me.comKategoriler.Name = "comKategoriler"
        Me.comKategoriler.Size = New System.Drawing.Size(237, 21)
        Me.comKategoriler.TabIndex = 2
        '
        'cAddCategory
        '
        Me.cAddCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cAddCategory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cAddCategory.Location = New System.Drawing.Point(697, 87)
        Me.cAddCategory.Name = "cAddCategory"
        Me.cAddCategory.Size = New System.Drawing.Size(57, 22)
        Me.cAddCategory.TabIndex = 3
        Me.cAddCategory.Text = "Ekle"
        Me.cAddCategory.UseVisualStyleBackColor = True
        '
        'tGelisFiyati
        '
        Me.tGelisFiyati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tGelisFiyati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tGelisFiyati.Location = New System.Drawing.Point(535, 167)
        Me.tGelisFiyati.MaxLength = 15
        Me.tGelisFiyati.Name = "tGelisFiyati"
        Me.tGelisFiyati.Size = New System.Drawing.Size(72, 21)
        Me.tGelisFiyati.TabIndex = 6
        Me.tGelisFiyati.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(533, 151)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 13)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "Geliş Fiyatı"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tBirimFiyat
        '
        Me.tBirimFiyat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tBirimFiyat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBirimFiyat.Location = New System.Drawing.Point(616, 167)
        Me.tBirimFiyat.MaxLength = 15
        Me.tBirimFiyat.Name = "tBirimFiyat"
        Me.tBirimFiyat.Size = New System.Drawing.Size(72, 21)
        Me.tBirimFiyat.TabIndex = 6
        Me.tBirimFiyat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(615, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Birim Fiyatı"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tMiktar
        '
        Me.tMiktar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tMiktar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tMiktar.Location = New System.Drawing.Point(454, 167)
        Me.tMiktar.MaxLength = 11
        Me.tMiktar.Name = "tMiktar"
        Me.tMiktar.Size = New System.Drawing.Size(72, 21)
        Me.tMiktar.TabIndex = 5
        Me.tMiktar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label10.Location = New System.Drawing.Point(479, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(275, 49)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Varolan bir ürünün barkod numarasını değiştiremezsiniz. Ancak ürünle alakalı satış" & _
            "lar yoksa silip tekrardan stoğa ekleyebilirsiniz."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(454, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Miktarı"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tUrunAdi
        '
        Me.tUrunAdi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tUrunAdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tUrunAdi.Location = New System.Drawing.Point(454, 127)
        Me.tUrunAdi.MaxLength = 200
        Me.tUrunAdi.Name = "tUrunAdi"
        Me.tUrunAdi.Size = New System.Drawing.Size(300, 21)
        Me.tUrunAdi.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(454, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "İsmi"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(454, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Kategorisi"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cSatisYazdir)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.DGSatisDetaylari)
        Me.TabPage3.Controls.Add(Me.DGSatislar)
        Me.TabPage3.Controls.Add(Me.tKarToplam)
        Me.TabPage3.Controls.Add(Me.tGenelToplam)
        Me.TabPage3.Controls.Add(Me.cSatisIptalEt)
        Me.TabPage3.Controls.Add(Me.cSatisSil)
        Me.TabPage3.Controls.Add(Me.tInfoSatislar)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(984, 516)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   Satışlar   "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label27.Location = New System.Drawing.Point(742, 280)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(239, 57)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "Sadece Kendim Belirleyeyim seçeneğini seçtiğinizde, tarihleri ve saatleri ayarla" & _
            "dıktan sonra Göster butonuna basmanız gerekmektedir."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DGSatisDetaylari
        '
        Me.DGSatisDetaylari.AllowUserToAddRows = False
        Me.DGSatisDetaylari.AllowUserToDeleteRows = False
        Me.DGSatisDetaylari.AllowUserToResizeRows = False
        Me.DGSatisDetaylari.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGSatisDetaylari.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGSatisDetaylari.BackgroundColor = System.Drawing.Color.White
        Me.DGSatisDetaylari.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSatisDetaylari.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGSatisDetaylari_BarkodNumarasi, Me.DGSatisDetaylari_UrunAdi, Me.DGSatisDetaylari_Miktar, Me.DGSatisDetaylari_GelisFiyati, Me.DGSatisDetaylari_BirimFiyat})
        Me.DGSatisDetaylari.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGSatisDetaylari.Location = New System.Drawing.Point(3, 280)
        Me.DGSatisDetaylari.MultiSelect = False
        Me.DGSatisDetaylari.Name = "DGSatisDetaylari"
        Me.DGSatisDetaylari.ReadOnly = True
        Me.DGSatisDetaylari.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGSatisDetaylari.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGSatisDetaylari.RowTemplate.Height = 20
        Me.DGSatisDetaylari.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGSatisDetaylari.Size = New System.Drawing.Size(734, 233)
        Me.DGSatisDetaylari.TabIndex = 6
        '
        'DGSatisDetaylari_BarkodNumarasi
        '
        Me.DGSatisDetaylari_BarkodNumarasi.FillWeight = 25.85249!
        Me.DGSatisDetaylari_BarkodNumarasi.HeaderText = "Barkod Numarası"
        Me.DGSatisDetaylari_BarkodNumarasi.MinimumWidth = 110
        Me.DGSatisDetaylari_BarkodNumarasi.Name = "DGSatisDetaylari_BarkodNumarasi"
        Me.DGSatisDetaylari_BarkodNumarasi.ReadOnly = True
        '
        'DGSatisDetaylari_UrunAdi
        '
        Me.DGSatisDetaylari_UrunAdi.FillWeight = 32.31562!
        Me.DGSatisDetaylari_UrunAdi.HeaderText = "Ürün Adı"
        Me.DGSatisDetaylari_UrunAdi.MinimumWidth = 110
        Me.DGSatisDetaylari_UrunAdi.Name = "DGSatisDetaylari_UrunAdi"
        Me.DGSatisDetaylari_UrunAdi.ReadOnly = True
        '
        'DGSatisDetaylari_Miktar
        '
        Me.DGSatisDetaylari_Miktar.FillWeight = 32.31562!
        Me.DGSatisDetaylari_Miktar.HeaderText = "Miktar"
        Me.DGSatisDetaylari_Miktar.MinimumWidth = 60
        Me.DGSatisDetaylari_Miktar.Name = "DGSatisDetaylari_Miktar"
        Me.DGSatisDetaylari_Miktar.ReadOnly = True
        '
        'DGSatisDetaylari_GelisFiyati
        '
        Me.DGSatisDetaylari_GelisFiyati.FillWeight = 75.12691!
        Me.DGSatisDetaylari_GelisFiyati.HeaderText = "Geliş Fiyatı"
        Me.DGSatisDetaylari_GelisFiyati.MinimumWidth = 87
        Me.DGSatisDetaylari_GelisFiyati.Name = "DGSatisDetaylari_GelisFiyati"
        Me.DGSatisDetaylari_GelisFiyati.ReadOnly = True
        '
        'DGSatisDetaylari_BirimFiyat
        '
        Me.DGSatisDetaylari_BirimFiyat.FillWeight = 19.38937!
        Me.DGSatisDetaylari_BirimFiyat.HeaderText = "Birim Fiyat"
        Me.DGSatisDetaylari_BirimFiyat.MinimumWidth = 87
        Me.DGSatisDetaylari_BirimFiyat.Name = "DGSatisDetaylari_BirimFiyat"
        Me.DGSatisDetaylari_BirimFiyat.ReadOnly = True
        '
        'DGSatislar
        '
        Me.DGSatislar.AllowUserToAddRows = False
        Me.DGSatislar.AllowUserToDeleteRows = False
        Me.DGSatislar.AllowUserToResizeRows = False
        Me.DGSatislar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGSatislar.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGSatislar.BackgroundColor = System.Drawing.Color.White
        Me.DGSatislar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSatislar.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGSatislar_SatisNumarasi, Me.DGSatislar_Tarihi, Me.DGSatislar_AdSoyad, Me.DGSatislar_SatisKari, Me.DGSatislar_Toplam})
        Me.DGSatislar.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGSatislar.Location = New System.Drawing.Point(3, 19)
        Me.DGSatislar.MultiSelect = False
        Me.DGSatislar.Name = "DGSatislar"
        Me.DGSatislar.ReadOnly = True
        Me.DGSatislar.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGSatislar.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGSatislar.RowTemplate.Height = 20
        Me.DGSatislar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGSatislar.Size = New System.Drawing.Size(734, 223)
        Me.DGSatislar.TabIndex = 0
        '
        'DGSatislar_SatisNumarasi
        '
        Me.DGSatislar_SatisNumarasi.FillWeight = 80.0!
        Me.DGSatislar_SatisNumarasi.HeaderText = "Satış Numarası"
        Me.DGSatislar_SatisNumarasi.MinimumWidth = 100
        Me.DGSatislar_SatisNumarasi.Name = "DGSatislar_SatisNumarasi"
        Me.DGSatislar_SatisNumarasi.ReadOnly = True
        '
        'DGSatislar_Tarihi
        '
        Me.DGSatislar_Tarihi.HeaderText = "Tarih"
        Me.DGSatislar_Tarihi.MinimumWidth = 150
        Me.DGSatislar_Tarihi.Name = "DGSatislar_Tarihi"
        Me.DGSatislar_Tarihi.ReadOnly = True
        '
        'DGSatislar_AdSoyad
        '
        Me.DGSatislar_AdSoyad.HeaderText = "Ad Soyad"
        Me.DGSatislar_AdSoyad.MinimumWidth = 115
        Me.DGSatislar_AdSoyad.Name = "DGSatislar_AdSoyad"
        Me.DGSatislar_AdSoyad.ReadOnly = True
        '
        'DGSatislar_SatisKari
        '
        Me.DGSatislar_SatisKari.FillWeight = 50.0!
        Me.DGSatislar_SatisKari.HeaderText = "Satış Kârı"
        Me.DGSatislar_SatisKari.MinimumWidth = 90
        Me.DGSatislar_SatisKari.Name = "DGSatislar_SatisKari"
        Me.DGSatislar_SatisKari.ReadOnly = True
        '
        'DGSatislar_Toplam
        '
        Me.DGSatislar_Toplam.FillWeight = 50.0!
        Me.DGSatislar_Toplam.HeaderText = "Toplam"
        Me.DGSatislar_Toplam.MinimumWidth = 90
        Me.DGSatislar_Toplam.Name = "DGSatislar_Toplam"
        Me.DGSatislar_Toplam.ReadOnly = True
        '
        'tKarToplam
        '
        Me.tKarToplam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tKarToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tKarToplam.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tKarToplam.Location = New System.Drawing.Point(419, 248)
        Me.tKarToplam.MaxLength = 30
        Me.tKarToplam.Name = "tKarToplam"
        Me.tKarToplam.ReadOnly = True
        Me.tKarToplam.Size = New System.Drawing.Size(158, 24)
        Me.tKarToplam.TabIndex = 4
        Me.tKarToplam.TabStop = False
        Me.tKarToplam.Text = "0"
        Me.tKarToplam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tGenelToplam
        '
        Me.tGenelToplam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tGenelToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tGenelToplam.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tGenelToplam.Location = New System.Drawing.Point(580, 248)
        Me.tGenelToplam.MaxLength = 30
        Me.tGenelToplam.Name = "tGenelToplam"
        Me.tGenelToplam.ReadOnly = True
        Me.tGenelToplam.Size = New System.Drawing.Size(158, 24)
        Me.tGenelToplam.TabIndex = 5
        Me.tGenelToplam.TabStop = False
        Me.tGenelToplam.Text = "0"
        Me.tGenelToplam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cSatisIptalEt
        '
        Me.cSatisIptalEt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cSatisIptalEt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cSatisIptalEt.Location = New System.Drawing.Point(260, 248)
        Me.cSatisIptalEt.Name = "cSatisIptalEt"
        Me.cSatisIptalEt.Size = New System.Drawing.Size(75, 24)
        Me.cSatisIptalEt.TabIndex = 2
        Me.cSatisIptalEt.Text = "İptal Et"
        Me.cSatisIptalEt.UseVisualStyleBackColor = True
        '
        'cSatisSil
        '
        Me.cSatisSil.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cSatisSil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cSatisSil.Location = New System.Drawing.Point(341, 248)
        Me.cSatisSil.Name = "cSatisSil"
        Me.cSatisSil.Size = New System.Drawing.Size(75, 24)
        Me.cSatisSil.TabIndex = 3
        Me.cSatisSil.Text = "Sil"
        Me.cSatisSil.UseVisualStyleBackColor = True
        '
        'tInfoSatislar
        '
        Me.tInfoSatislar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tInfoSatislar.AutoSize = True
        Me.tInfoSatislar.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.tInfoSatislar.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tInfoSatislar.Location = New System.Drawing.Point(741, 501)
        Me.tInfoSatislar.Name = "tInfoSatislar"
        Me.tInfoSatislar.Size = New System.Drawing.Size(31, 12)
        Me.tInfoSatislar.TabIndex = 62
        Me.tInfoSatislar.Text = "Info: "
        Me.tInfoSatislar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cSatislarFiltre)
        Me.GroupBox1.Controls.Add(Me.optKendimBelirleyeyim)
        Me.GroupBox1.Controls.Add(Me.dtpIlk)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.dtpSon)
        Me.GroupBox1.Controls.Add(Me.cKasiyer)
        Me.GroupBox1.Controls.Add(Me.optBuAykiSatislar)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.optBuHaftakiSatislar)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.optBugunkuSatislar)
        Me.GroupBox1.Controls.Add(Me.optTumu)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox1.Location = New System.Drawing.Point(743, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 258)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtreleme"
        '
        'cSatislarFiltre
        '
        Me.cSatislarFiltre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cSatislarFiltre.Location = New System.Drawing.Point(179, 229)
        Me.cSatislarFiltre.Name = "cSatislarFiltre"
        Me.cSatislarFiltre.Size = New System.Drawing.Size(53, 23)
        Me.cSatislarFiltre.TabIndex = 7
        Me.cSatislarFiltre.Text = "Göster"
        Me.cSatislarFiltre.UseVisualStyleBackColor = True
        '
        'optKendimBelirleyeyim
        '
        Me.optKendimBelirleyeyim.AutoSize = True
        Me.optKendimBelirleyeyim.Location = New System.Drawing.Point(6, 152)
        Me.optKendimBelirleyeyim.Name = "optKendimBelirleyeyim"
        Me.optKendimBelirleyeyim.Size = New System.Drawing.Size(146, 17)
        Me.optKendimBelirleyeyim.TabIndex = 4
        Me.optKendimBelirleyeyim.Text = "Kendim Belirleyeyim :"
        Me.optKendimBelirleyeyim.UseVisualStyleBackColor = True
        '
        'dtpIlk
        '
        Me.dtpIlk.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.dtpIlk.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIlk.Location = New System.Drawing.Point(103, 175)
        Me.dtpIlk.Name = "dtpIlk"
        Me.dtpIlk.Size = New System.Drawing.Size(129, 21)
        Me.dtpIlk.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "Kasiyer"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpSon
        '
        Me.dtpSon.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.dtpSon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSon.Location = New System.Drawing.Point(103, 202)
        Me.dtpSon.Name = "dtpSon"
        Me.dtpSon.Size = New System.Drawing.Size(129, 21)
        Me.dtpSon.TabIndex = 6
        '
        'cKasiyer
        '
        Me.cKasiyer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cKasiyer.FormattingEnabled = True
        Me.cKasiyer.Location = New System.Drawing.Point(6, 33)
        Me.cKasiyer.Name = "cKasiyer"
        Me.cKasiyer.Size = New System.Drawing.Size(226, 21)
        Me.cKasiyer.TabIndex = 0
        '
        'optBuAykiSatislar
        '
        Me.optBuAykiSatislar.AutoSize = True
        Me.optBuAykiSatislar.Location = New System.Drawing.Point(6, 129)
        Me.optBuAykiSatislar.Name = "optBuAykiSatislar"
        Me.optBuAykiSatislar.Size = New System.Drawing.Size(113, 17)
        Me.optBuAykiSatislar.TabIndex = 3
        Me.optBuAykiSatislar.Text = "Bu Ayki Satışlar"
        Me.optBuAykiSatislar.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(34, 206)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Bitiş Zamanı"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optBuHaftakiSatislar
        '
        Me.optBuHaftakiSatislar.AutoSize = True
        Me.optBuHaftakiSatislar.Location = New System.Drawing.Point(6, 106)
        Me.optBuHaftakiSatislar.Name = "optBuHaftakiSatislar"
        Me.optBuHaftakiSatislar.Size = New System.Drawing.Size(129, 17)
        Me.optBuHaftakiSatislar.TabIndex = 2
        Me.optBuHaftakiSatislar.Text = "Bu Haftaki Satışlar"
        Me.optBuHaftakiSatislar.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(9, 179)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 13)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Başlangıç Zamanı"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optBugunkuSatislar
        '
        Me.optBugunkuSatislar.AutoSize = True
        Me.optBugunkuSatislar.Checked = True
        Me.optBugunkuSatislar.Location = New System.Drawing.Point(6, 83)
        Me.optBugunkuSatislar.Name = "optBugunkuSatislar"
        Me.optBugunkuSatislar.Size = New System.Drawing.Size(120, 17)
        Me.optBugunkuSatislar.TabIndex = 1
        Me.optBugunkuSatislar.TabStop = True
        Me.optBugunkuSatislar.Text = "Bugünkü Satışlar"
        Me.optBugunkuSatislar.UseVisualStyleBackColor = True
        '
        'optTumu
        '
        Me.optTumu.AutoSize = True
        Me.optTumu.Location = New System.Drawing.Point(6, 60)
        Me.optTumu.Name = "optTumu"
        Me.optTumu.Size = New System.Drawing.Size(57, 17)
        Me.optTumu.TabIndex = 0
        Me.optTumu.Text = "Tümü"
        Me.optTumu.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(3, 264)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "Ayrıntılar"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(3, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 58
        Me.Label19.Text = "Satışlar"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.tSatislarToplamiSH)
        Me.TabPage4.Controls.Add(Me.DGStokHAyrintilari)
        Me.TabPage4.Controls.Add(Me.DGStokHareketleri)
        Me.TabPage4.Controls.Add(Me.lInfoSH)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(760, 516)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "   Stok Hareketleri   "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'tSatislarToplamiSH
        '
        Me.tSatislarToplamiSH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSatislarToplamiSH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tSatislarToplamiSH.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tSatislarToplamiSH.Location = New System.Drawing.Point(249, 248)
        Me.tSatislarToplamiSH.MaxLength = 30
        Me.tSatislarToplamiSH.Name = "tSatislarToplamiSH"
        Me.tSatislarToplamiSH.ReadOnly = True
        Me.tSatislarToplamiSH.Size = New System.Drawing.Size(264, 26)
        Me.tSatislarToplamiSH.TabIndex = 71
        Me.tSatislarToplamiSH.TabStop = False
        Me.tSatislarToplamiSH.Text = "0"
        Me.tSatislarToplamiSH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DGStokHAyrintilari
        '
        Me.DGStokHAyrintilari.AllowUserToAddRows = False
        Me.DGStokHAyrintilari.AllowUserToDeleteRows = False
        Me.DGStokHAyrintilari.AllowUserToResizeRows = False
        Me.DGStokHAyrintilari.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGStokHAyrintilari.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGStokHAyrintilari.BackgroundColor = System.Drawing.Color.White
        Me.DGStokHAyrintilari.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGStokHAyrintilari.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGStokHAyrintilari_Zaman, Me.DGStokHAyrintilari_MusteriAdi, Me.DGStokHAyrintilari_Kasiyer, Me.DGStokHAyrintilari_Miktar, Me.DGStokHAyrintilari_Toplam})
        Me.DGStokHAyrintilari.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGStokHAyrintilari.Location = New System.Drawing.Point(3, 280)
        Me.DGStokHAyrintilari.MultiSelect = False
        Me.DGStokHAyrintilari.Name = "DGStokHAyrintilari"
        Me.DGStokHAyrintilari.ReadOnly = True
        Me.DGStokHAyrintilari.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGStokHAyrintilari.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGStokHAyrintilari.RowTemplate.Height = 20
        Me.DGStokHAyrintilari.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGStokHAyrintilari.Size = New System.Drawing.Size(510, 233)
        Me.DGStokHAyrintilari.TabIndex = 70
        '
        'DGStokHAyrintilari_Zaman
        '
        Me.DGStokHAyrintilari_Zaman.FillWeight = 20.0!
        Me.DGStokHAyrintilari_Zaman.HeaderText = "Tarih & Saat"
        Me.DGStokHAyrintilari_Zaman.Name = "DGStokHAyrintilari_Zaman"
        Me.DGStokHAyrintilari_Zaman.ReadOnly = True
        '
        'DGStokHAyrintilari_MusteriAdi
        '
        Me.DGStokHAyrintilari_MusteriAdi.FillWeight = 25.0!
        Me.DGStokHAyrintilari_MusteriAdi.HeaderText = "Müşteri Adı"
        Me.DGStokHAyrintilari_MusteriAdi.Name = "DGStokHAyrintilari_MusteriAdi"
        Me.DGStokHAyrintilari_MusteriAdi.ReadOnly = True
        '
        'DGStokHAyrintilari_Kasiyer
        '
        Me.DGStokHAyrintilari_Kasiyer.FillWeight = 25.0!
        Me.DGStokHAyrintilari_Kasiyer.HeaderText = "Kasiyer"
        Me.DGStokHAyrintilari_Kasiyer.Name = "DGStokHAyrintilari_Kasiyer"
        Me.DGStokHAyrintilari_Kasiyer.ReadOnly = True
        '
        'DGStokHAyrintilari_Miktar
        '
        Me.DGStokHAyrintilari_Miktar.FillWeight = 10.0!
        Me.DGStokHAyrintilari_Miktar.HeaderText = "Miktar"
        Me.DGStokHAyrintilari_Miktar.Name = "DGStokHAyrintilari_Miktar"
        Me.DGStokHAyrintilari_Miktar.ReadOnly = True
        '
        'DGStokHAyrintilari_Toplam
        '
        Me.DGStokHAyrintilari_Toplam.FillWeight = 13.0!
        Me.DGStokHAyrintilari_Toplam.HeaderText = "Toplam"
        Me.DGStokHAyrintilari_Toplam.Name = "DGStokHAyrintilari_Toplam"
        Me.DGStokHAyrintilari_Toplam.ReadOnly = True
        '
        'DGStokHareketleri
        '
        Me.DGStokHareketleri.AllowUserToAddRows = False
        Me.DGStokHareketleri.AllowUserToDeleteRows = False
        Me.DGStokHareketleri.AllowUserToResizeRows = False
        Me.DGStokHareketleri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGStokHareketleri.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGStokHareketleri.BackgroundColor = System.Drawing.Color.White
        Me.DGStokHareketleri.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGStokHareketleri.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGStokHareketleri_Tarih, Me.DGStokHareketleri_Barkod, Me.DGStokHareketleri_UrunAdi, Me.DGStokHareketleri_Miktar, Me.DGStokHareketleri_Toplam})
        Me.DGStokHareketleri.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGStokHareketleri.Location = New System.Drawing.Point(3, 19)
        Me.DGStokHareketleri.MultiSelect = False
        Me.DGStokHareketleri.Name = "DGStokHareketleri"
        Me.DGStokHareketleri.ReadOnly = True
        Me.DGStokHareketleri.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGStokHareketleri.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGStokHareketleri.RowTemplate.Height = 20
        Me.DGStokHareketleri.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGStokHareketleri.Size = New System.Drawing.Size(510, 223)
        Me.DGStokHareketleri.TabIndex = 69
        '
        'DGStokHareketleri_Tarih
        '
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DGStokHareketleri_Tarih.DefaultCellStyle = DataGridViewCellStyle1
        Me.DGStokHareketleri_Tarih.FillWeight = 15.0!
        Me.DGStokHareketleri_Tarih.HeaderText = "Tarih"
        Me.DGStokHareketleri_Tarih.Name = "DGStokHareketleri_Tarih"
        Me.DGStokHareketleri_Tarih.ReadOnly = True
        '
        'DGStokHareketleri_Barkod
        '
        Me.DGStokHareketleri_Barkod.FillWeight = 20.0!
        Me.DGStokHareketleri_Barkod.HeaderText = "Barkod"
        Me.DGStokHareketleri_Barkod.Name = "DGStokHareketleri_Barkod"
        Me.DGStokHareketleri_Barkod.ReadOnly = True
        '
        'DGStokHareketleri_UrunAdi
        '
        Me.DGStokHareketleri_UrunAdi.FillWeight = 60.0!
        Me.DGStokHareketleri_UrunAdi.HeaderText = "Ürün Adı"
        Me.DGStokHareketleri_UrunAdi.Name = "DGStokHareketleri_UrunAdi"
        Me.DGStokHareketleri_UrunAdi.ReadOnly = True
        '
        'DGStokHareketleri_Miktar
        '
        Me.DGStokHareketleri_Miktar.FillWeight = 15.0!
        Me.DGStokHareketleri_Miktar.HeaderText = "Miktar"
        Me.DGStokHareketleri_Miktar.Name = "DGStokHareketleri_Miktar"
        Me.DGStokHareketleri_Miktar.ReadOnly = True
        '
        'DGStokHareketleri_Toplam
        '
        Me.DGStokHareketleri_Toplam.FillWeight = 20.0!
        Me.DGStokHareketleri_Toplam.HeaderText = "Toplam"
        Me.DGStokHareketleri_Toplam.Name = "DGStokHareketleri_Toplam"
        Me.DGStokHareketleri_Toplam.ReadOnly = True
        '
        'lInfoSH
        '
        Me.lInfoSH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lInfoSH.AutoSize = True
        Me.lInfoSH.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lInfoSH.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lInfoSH.Location = New System.Drawing.Point(517, 501)
        Me.lInfoSH.Name = "lInfoSH"
        Me.lInfoSH.Size = New System.Drawing.Size(31, 12)
        Me.lInfoSH.TabIndex = 68
        Me.lInfoSH.Text = "Info: "
        Me.lInfoSH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.cSHSatislarFiltre)
        Me.GroupBox2.Controls.Add(Me.dtpSHilk)
        Me.GroupBox2.Controls.Add(Me.optSHKendimBelirleyecegim)
        Me.GroupBox2.Controls.Add(Me.dtpSHson)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.cSHKasiyer)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.optSHBuAyki)
        Me.GroupBox2.Controls.Add(Me.optSHBuHaftaki)
        Me.GroupBox2.Controls.Add(Me.optSHBugunku)
        Me.GroupBox2.Controls.Add(Me.optSHTumu)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox2.Location = New System.Drawing.Point(519, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(238, 258)
        Me.GroupBox2.TabIndex = 67
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtreleme"
        '
        'cSHSatislarFiltre
        '
        Me.cSHSatislarFiltre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cSHSatislarFiltre.Location = New System.Drawing.Point(179, 229)
        Me.cSHSatislarFiltre.Name = "cSHSatislarFiltre"
        Me.cSHSatislarFiltre.Size = New System.Drawing.Size(53, 23)
        Me.cSHSatislarFiltre.TabIndex = 66
        Me.cSHSatislarFiltre.Text = "Göster"
        Me.cSHSatislarFiltre.UseVisualStyleBackColor = True
        '
        'dtpSHilk
        '
        Me.dtpSHilk.CustomFormat = "dd.MM.yyyy"
        Me.dtpSHilk.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSHilk.Location = New System.Drawing.Point(103, 175)
        Me.dtpSHilk.Name = "dtpSHilk"
        Me.dtpSHilk.Size = New System.Drawing.Size(129, 21)
        Me.dtpSHilk.TabIndex = 64
        '
        'optSHKendimBelirleyecegim
        '
        Me.optSHKendimBelirleyecegim.AutoSize = True
        Me.optSHKendimBelirleyecegim.Location = New System.Drawing.Point(6, 152)
        Me.optSHKendimBelirleyecegim.Name = "optSHKendimBelirleyecegim"
        Me.optSHKendimBelirleyecegim.Size = New System.Drawing.Size(146, 17)
        Me.optSHKendimBelirleyecegim.TabIndex = 63
        Me.optSHKendimBelirleyecegim.Text = "Kendim Belirleyeyim :"
        Me.optSHKendimBelirleyecegim.UseVisualStyleBackColor = True
        '
        'dtpSHson
        '
        Me.dtpSHson.CustomFormat = "dd.MM.yyyy"
        Me.dtpSHson.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSHson.Location = New System.Drawing.Point(103, 202)
        Me.dtpSHson.Name = "dtpSHson"
        Me.dtpSHson.Size = New System.Drawing.Size(129, 21)
        Me.dtpSHson.TabIndex = 62
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Kasiyer"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cSHKasiyer
        '
        Me.cSHKasiyer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cSHKasiyer.FormattingEnabled = True
        Me.cSHKasiyer.Location = New System.Drawing.Point(6, 33)
        Me.cSHKasiyer.Name = "cSHKasiyer"
        Me.cSHKasiyer.Size = New System.Drawing.Size(226, 21)
        Me.cSHKasiyer.TabIndex = 60
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 179)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 13)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "Başlangıç Zamanı"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(34, 206)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 13)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "Bitiş Zamanı"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optSHBuAyki
        '
        Me.optSHBuAyki.AutoSize = True
        Me.optSHBuAyki.Location = New System.Drawing.Point(6, 129)
        Me.optSHBuAyki.Name = "optSHBuAyki"
        Me.optSHBuAyki.Size = New System.Drawing.Size(113, 17)
        Me.optSHBuAyki.TabIndex = 3
        Me.optSHBuAyki.Text = "Bu Ayki Satışlar"
        Me.optSHBuAyki.UseVisualStyleBackColor = True
        '
        'optSHBuHaftaki
        '
        Me.optSHBuHaftaki.AutoSize = True
        Me.optSHBuHaftaki.Location = New System.Drawing.Point(6, 106)
        Me.optSHBuHaftaki.Name = "optSHBuHaftaki"
        Me.optSHBuHaftaki.Size = New System.Drawing.Size(129, 17)
        Me.optSHBuHaftaki.TabIndex = 2
        Me.optSHBuHaftaki.Text = "Bu Haftaki Satışlar"
        Me.optSHBuHaftaki.UseVisualStyleBackColor = True
        '
        'optSHBugunku
        '
        Me.optSHBugunku.AutoSize = True
        Me.optSHBugunku.Checked = True
        Me.optSHBugunku.Location = New System.Drawing.Point(6, 83)
        Me.optSHBugunku.Name = "optSHBugunku"
        Me.optSHBugunku.Size = New System.Drawing.Size(120, 17)
        Me.optSHBugunku.TabIndex = 1
        Me.optSHBugunku.TabStop = True
        Me.optSHBugunku.Text = "Bugünkü Satışlar"
        Me.optSHBugunku.UseVisualStyleBackColor = True
        '
        'optSHTumu
        '
        Me.optSHTumu.AutoSize = True
        Me.optSHTumu.Location = New System.Drawing.Point(6, 60)
        Me.optSHTumu.Name = "optSHTumu"
        Me.optSHTumu.Size = New System.Drawing.Size(57, 17)
        Me.optSHTumu.TabIndex = 0
        Me.optSHTumu.Text = "Tümü"
        Me.optSHTumu.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(3, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 13)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "Stok Hareketleri"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(3, 264)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 13)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "Ayrıntılar"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DGSatilanUrunler)
        Me.TabPage5.Controls.Add(Me.DGSatilmayanUrunler)
        Me.TabPage5.Controls.Add(Me.tKarToplami)
        Me.TabPage5.Controls.Add(Me.tSatislarToplamiUI)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(760, 516)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Ürün İstatistikleri"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DGSatilanUrunler
        '
        Me.DGSatilanUrunler.AllowUserToAddRows = False
        Me.DGSatilanUrunler.AllowUserToDeleteRows = False
        Me.DGSatilanUrunler.AllowUserToResizeRows = False
        Me.DGSatilanUrunler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGSatilanUrunler.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGSatilanUrunler.BackgroundColor = System.Drawing.Color.White
        Me.DGSatilanUrunler.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSatilanUrunler.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.SatisKari, Me.DataGridViewTextBoxColumn5, Me.GelisFiyati})
        Me.DGSatilanUrunler.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGSatilanUrunler.Location = New System.Drawing.Point(3, 19)
        Me.DGSatilanUrunler.MultiSelect = False
        Me.DGSatilanUrunler.Name = "DGSatilanUrunler"
        Me.DGSatilanUrunler.ReadOnly = True
        Me.DGSatilanUrunler.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGSatilanUrunler.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGSatilanUrunler.RowTemplate.Height = 20
        Me.DGSatilanUrunler.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGSatilanUrunler.Size = New System.Drawing.Size(510, 223)
        Me.DGSatilanUrunler.TabIndex = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 32.90783!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Barkod"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 65.81566!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ürün Adı"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 32.90783!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Miktar"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SatisKari
        '
        Me.SatisKari.FillWeight = 25.67382!
        Me.SatisKari.HeaderText = "Satış Kârı"
        Me.SatisKari.Name = "SatisKari"
        Me.SatisKari.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.FillWeight = 25.67382!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Toplam"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'GelisFiyati
        '
        Me.GelisFiyati.FillWeight = 20.67559!
        Me.GelisFiyati.HeaderText = "Geliş Fiyatı"
        Me.GelisFiyati.MinimumWidth = 20
        Me.GelisFiyati.Name = "GelisFiyati"
        Me.GelisFiyati.ReadOnly = True
        Me.GelisFiyati.Visible = False
        '
        'DGSatilmayanUrunler
        '
        Me.DGSatilmayanUrunler.AllowUserToAddRows = False
        Me.DGSatilmayanUrunler.AllowUserToDeleteRows = False
        Me.DGSatilmayanUrunler.AllowUserToResizeRows = False
        Me.DGSatilmayanUrunler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGSatilmayanUrunler.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGSatilmayanUrunler.BackgroundColor = System.Drawing.Color.White
        Me.DGSatilmayanUrunler.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSatilmayanUrunler.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DGSatilmayanUrunler.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGSatilmayanUrunler.Location = New System.Drawing.Point(3, 280)
        Me.DGSatilmayanUrunler.MultiSelect = False
        Me.DGSatilmayanUrunler.Name = "DGSatilmayanUrunler"
        Me.DGSatilmayanUrunler.ReadOnly = True
        Me.DGSatilmayanUrunler.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DGSatilmayanUrunler.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.SkyBlue
        Me.DGSatilmayanUrunler.RowTemplate.Height = 20
        Me.DGSatilmayanUrunler.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGSatilmayanUrunler.Size = New System.Drawing.Size(510, 233)
        Me.DGSatilmayanUrunler.TabIndex = 76
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Barkod"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ürün Adı"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Miktar"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Toplam"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'tKarToplami
        '
        Me.tKarToplami.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tKarToplami.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tKarToplami.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tKarToplami.Location = New System.Drawing.Point(159, 248)
        Me.tKarToplami.MaxLength = 30
        Me.tKarToplami.Name = "tKarToplami"
        Me.tKarToplami.ReadOnly = True
        Me.tKarToplami.Size = New System.Drawing.Size(174, 26)
        Me.tKarToplami.TabIndex = 75
        Me.tKarToplami.TabStop = False
        Me.tKarToplami.Text = "0"
        Me.tKarToplami.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tSatislarToplamiUI
        '
        Me.tSatislarToplamiUI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSatislarToplamiUI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tSatislarToplamiUI.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tSatislarToplamiUI.Location = New System.Drawing.Point(339, 248)
        Me.tSatislarToplamiUI.MaxLength = 30
        Me.tSatislarToplamiUI.Name = "tSatislarToplamiUI"
        Me.tSatislarToplamiUI.ReadOnly = True
        Me.tSatislarToplamiUI.Size = New System.Drawing.Size(174, 26)
        Me.tSatislarToplamiUI.TabIndex = 75
        Me.tSatislarToplamiUI.TabStop = False
        Me.tSatislarToplamiUI.Text = "0"
        Me.tSatislarToplamiUI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(3, 264)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 13)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "Satılmayan Ürünler"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.cUISatislarFiltre)
        Me.GroupBox3.Controls.Add(Me.dtpUIilk)
        Me.GroupBox3.Controls.Add(Me.optUIKendimBelirleyecegim)
        Me.GroupBox3.Controls.Add(Me.dtpUIson)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.cUIKasiyer)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.optUIBuAyki)
        Me.GroupBox3.Controls.Add(Me.optUIBuHaftaki)
        Me.GroupBox3.Controls.Add(Me.optUIBugunku)
        Me.GroupBox3.Controls.Add(Me.optUITumu)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Gray
        Me.GroupBox3.Location = New System.Drawing.Point(519, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(238, 258)
        Me.GroupBox3.TabIndex = 72
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filtreleme"
        '
        'cUISatislarFiltre
        '
        Me.cUISatislarFiltre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cUISatislarFiltre.Location = New System.Drawing.Point(179, 229)
        Me.cUISatislarFiltre.Name = "cUISatislarFiltre"
        Me.cUISatislarFiltre.Size = New System.Drawing.Size(53, 23)
        Me.cUISatislarFiltre.TabIndex = 66
        Me.cUISatislarFiltre.Text = "Göster"
        Me.cUISatislarFiltre.UseVisualStyleBackColor = True
        '
        'dtpUIilk
        '
        Me.dtpUIilk.CustomFormat = "dd.MM.yyyy"
        Me.dtpUIilk.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUIilk.Location = New System.Drawing.Point(103, 175)
        Me.dtpUIilk.Name = "dtpUIilk"
        Me.dtpUIilk.Size = New System.Drawing.Size(129, 21)
        Me.dtpUIilk.TabIndex = 64
        '
        'optUIKendimBelirleyecegim
        '
        Me.optUIKendimBelirleyecegim.AutoSize = True
        Me.optUIKendimBelirleyecegim.Location = New System.Drawing.Point(6, 152)
        Me.optUIKendimBelirleyecegim.Name = "optUIKendimBelirleyecegim"
        Me.optUIKendimBelirleyecegim.Size = New System.Drawing.Size(146, 17)
        Me.optUIKendimBelirleyecegim.TabIndex = 63
        Me.optUIKendimBelirleyecegim.Text = "Kendim Belirleyeyim :"
        Me.optUIKendimBelirleyecegim.UseVisualStyleBackColor = True
        '
        'dtpUIson
        '
        Me.dtpUIson.CustomFormat = "dd.MM.yyyy"
        Me.dtpUIson.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUIson.Location = New System.Drawing.Point(103, 202)
        Me.dtpUIson.Name = "dtpUIson"
        Me.dtpUIson.Size = New System.Drawing.Size(129, 21)
        Me.dtpUIson.TabIndex = 62
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Kasiyer"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cUIKasiyer
        '
        Me.cUIKasiyer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cUIKasiyer.FormattingEnabled = True
        Me.cUIKasiyer.Location = New System.Drawing.Point(6, 33)
        Me.cUIKasiyer.Name = "cUIKasiyer"
        Me.cUIKasiyer.Size = New System.Drawing.Size(226, 21)
        Me.cUIKasiyer.TabIndex = 60
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 179)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 13)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "Başlangıç Zamanı"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.Location = New System.Drawing.Point(34, 206)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 13)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "Bitiş Zamanı"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optUIBuAyki
        '
        Me.optUIBuAyki.AutoSize = True
        Me.optUIBuAyki.Location = New System.Drawing.Point(6, 129)
        Me.optUIBuAyki.Name = "optUIBuAyki"
        Me.optUIBuAyki.Size = New System.Drawing.Size(113, 17)
        Me.optUIBuAyki.TabIndex = 3
        Me.optUIBuAyki.Text = "Bu Ayki Satışlar"
        Me.optUIBuAyki.UseVisualStyleBackColor = True
        '
        'optUIBuHaftaki
        '
        Me.optUIBuHaftaki.AutoSize = True
        Me.optUIBuHaftaki.Location = New System.Drawing.Point(6, 106)
        Me.optUIBuHaftaki.Name = "optUIBuHaftaki"
        Me.optUIBuHaftaki.Size = New System.Drawing.Size(129, 17)
        Me.optUIBuHaftaki.TabIndex = 2
        Me.optUIBuHaftaki.Text = "Bu Haftaki Satışlar"
        Me.optUIBuHaftaki.UseVisualStyleBackColor = True
        '
        'optUIBugunku
        '
        Me.optUIBugunku.AutoSize = True
        Me.optUIBugunku.Checked = True
        Me.optUIBugunku.Location = New System.Drawing.Point(6, 83)
        Me.optUIBugunku.Name = "optUIBugunku"
        Me.optUIBugunku.Size = New System.Drawing.Size(120, 17)
        Me.optUIBugunku.TabIndex = 1
        Me.optUIBugunku.TabStop = True
        Me.optUIBugunku.Text = "Bugünkü Satışlar"
        Me.optUIBugunku.UseVisualStyleBackColor = True
        '
        'optUITumu
        '
        Me.optUITumu.AutoSize = True
        Me.optUITumu.Location = New System.Drawing.Point(6, 60)
        Me.optUITumu.Name = "optUITumu"
        Me.optUITumu.Size = New System.Drawing.Size(57, 17)
        Me.optUITumu.TabIndex = 0
        Me.optUITumu.Text = "Tümü"
        Me.optUITumu.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "Satılan Ürünler"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel1)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.tPwd)
        Me.TabPage6.Controls.Add(Me.tUserName)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.TabPage6.Controls.Add(Me.cDeleteUser)
        Me.TabPage6.Controls.Add(Me.cSaveUser)
        Me.TabPage6.Controls.Add(Me.cNewUser)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.lUsers)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(760, 516)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "   Kullanıcılar   "
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.locked
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Location = New System.Drawing.Point(195, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(143, 143)
        Me.Panel1.TabIndex = 49
        Me.Panel1.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(195, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Şifre"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tPwd
        '
        Me.tPwd.Location = New System.Drawing.Point(195, 74)
        Me.tPwd.MaxLength = 32
        Me.tPwd.Name = "tPwd"
        Me.tPwd.Size = New System.Drawing.Size(250, 21)
        Me.tPwd.TabIndex = 46
        '
        'tUserName
        '
        Me.tUserName.Location = New System.Drawing.Point(195, 35)
        Me.tUserName.MaxLength = 32
        Me.tUserName.Name = "tUserName"
        Me.tUserName.Size = New System.Drawing.Size(250, 21)
        Me.tUserName.TabIndex = 44
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(195, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 13)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Kullanıcı Adı"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cDeleteUser
        '
        Me.cDeleteUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cDeleteUser.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cDeleteUser.Location = New System.Drawing.Point(114, 484)
        Me.cDeleteUser.Name = "cDeleteUser"
        Me.cDeleteUser.Size = New System.Drawing.Size(75, 23)
        Me.cDeleteUser.TabIndex = 43
        Me.cDeleteUser.Text = "Sil"
        Me.cDeleteUser.UseVisualStyleBackColor = True
        '
        'cSaveUser
        '
        Me.cSaveUser.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cSaveUser.Location = New System.Drawing.Point(370, 101)
        Me.cSaveUser.Name = "cSaveUser"
        Me.cSaveUser.Size = New System.Drawing.Size(75, 23)
        Me.cSaveUser.TabIndex = 48
        Me.cSaveUser.Text = "Kaydet"
        Me.cSaveUser.UseVisualStyleBackColor = True
        '
        'cNewUser
        '
        Me.cNewUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cNewUser.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cNewUser.Location = New System.Drawing.Point(33, 484)
        Me.cNewUser.Name = "cNewUser"
        Me.cNewUser.Size = New System.Drawing.Size(75, 23)
        Me.cNewUser.TabIndex = 42
        Me.cNewUser.Text = "Yeni"
        Me.cNewUser.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Kullanıcılar"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lUsers
        '
        Me.lUsers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lUsers.FormattingEnabled = True
        Me.lUsers.Location = New System.Drawing.Point(3, 19)
        Me.lUsers.Name = "lUsers"
        Me.lUsers.Size = New System.Drawing.Size(186, 459)
        Me.lUsers.TabIndex = 40
        '
        'cSatisYazdir
        '
        Me.cSatisYazdir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cSatisYazdir.Location = New System.Drawing.Point(179, 248)
        Me.cSatisYazdir.Name = "cSatisYazdir"
        Me.cSatisYazdir.Size = New System.Drawing.Size(75, 24)
        Me.cSatisYazdir.TabIndex = 1
        Me.cSatisYazdir.Text = "Yazdır"
        Me.cSatisYazdir.UseVisualStyleBackColor = True
        '
        'MMEx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 573)
        Me.Controls.Add(Me.TabEx)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "MMEx"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Market Satış Programı - Genel İşlemler"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabEx.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DGMusteriler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DGUrunler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DGSatisDetaylari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGSatislar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DGStokHAyrintilari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGStokHareketleri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DGSatilanUrunler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGSatilmayanUrunler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
