<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportWizard))
        Me.GelismisBox = New System.Windows.Forms.GroupBox
        Me.cOk = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.saatler1 = New System.Windows.Forms.RadioButton
        Me.saatler0 = New System.Windows.Forms.RadioButton
        Me.tIlkSaat = New System.Windows.Forms.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tSonSaat = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.dtpIlk = New System.Windows.Forms.DateTimePicker
        Me.dtpSon = New System.Windows.Forms.DateTimePicker
        Me.tarihler1 = New System.Windows.Forms.RadioButton
        Me.tarihler0 = New System.Windows.Forms.RadioButton
        Me.label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.musteriler1 = New System.Windows.Forms.RadioButton
        Me.musteriler0 = New System.Windows.Forms.RadioButton
        Me.tAdSoyad = New System.Windows.Forms.TextBox
        Me.cChoosePerson = New System.Windows.Forms.Button
        Me.cCancel = New System.Windows.Forms.Button
        Me.BasitBox = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.AylikRadio = New System.Windows.Forms.RadioButton
        Me.GunlukRadio = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GelismisBox.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.BasitBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GelismisBox
        '
        Me.GelismisBox.Controls.Add(Me.cOk)
        Me.GelismisBox.Controls.Add(Me.GroupBox3)
        Me.GelismisBox.Controls.Add(Me.GroupBox2)
        Me.GelismisBox.Controls.Add(Me.GroupBox1)
        Me.GelismisBox.Location = New System.Drawing.Point(194, 12)
        Me.GelismisBox.Name = "GelismisBox"
        Me.GelismisBox.Size = New System.Drawing.Size(471, 275)
        Me.GelismisBox.TabIndex = 1
        Me.GelismisBox.TabStop = False
        Me.GelismisBox.Text = "Gelişmiş Rapor"
        '
        'cOk
        '
        Me.cOk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cOk.Location = New System.Drawing.Point(6, 240)
        Me.cOk.Name = "cOk"
        Me.cOk.Size = New System.Drawing.Size(459, 26)
        Me.cOk.TabIndex = 3
        Me.cOk.Text = "Tamam"
        Me.cOk.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.saatler1)
        Me.GroupBox3.Controls.Add(Me.saatler0)
        Me.GroupBox3.Controls.Add(Me.tIlkSaat)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.tSonSaat)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 169)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(459, 65)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Saat Aralıkları"
        '
        'saatler1
        '
        Me.saatler1.AutoSize = True
        Me.saatler1.Location = New System.Drawing.Point(6, 42)
        Me.saatler1.Name = "saatler1"
        Me.saatler1.Size = New System.Drawing.Size(72, 17)
        Me.saatler1.TabIndex = 1
        Me.saatler1.Text = "Saat belirt"
        Me.saatler1.UseVisualStyleBackColor = True
        '
        'saatler0
        '
        Me.saatler0.AutoSize = True
        Me.saatler0.Checked = True
        Me.saatler0.Location = New System.Drawing.Point(6, 19)
        Me.saatler0.Name = "saatler0"
        Me.saatler0.Size = New System.Drawing.Size(105, 17)
        Me.saatler0.TabIndex = 0
        Me.saatler0.TabStop = True
        Me.saatler0.Text = "Herhangi bir saat"
        Me.saatler0.UseVisualStyleBackColor = True
        '
        'tIlkSaat
        '
        Me.tIlkSaat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tIlkSaat.Location = New System.Drawing.Point(259, 38)
        Me.tIlkSaat.Mask = "00:00"
        Me.tIlkSaat.Name = "tIlkSaat"
        Me.tIlkSaat.Size = New System.Drawing.Size(39, 21)
        Me.tIlkSaat.TabIndex = 2
        Me.tIlkSaat.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(210, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "İlk Saat"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(354, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Son Saat"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tSonSaat
        '
        Me.tSonSaat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tSonSaat.Location = New System.Drawing.Point(410, 38)
        Me.tSonSaat.Mask = "00:00"
        Me.tSonSaat.Name = "tSonSaat"
        Me.tSonSaat.Size = New System.Drawing.Size(39, 21)
        Me.tSonSaat.TabIndex = 3
        Me.tSonSaat.ValidatingType = GetType(Date)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dtpIlk)
        Me.GroupBox2.Controls.Add(Me.dtpSon)
        Me.GroupBox2.Controls.Add(Me.tarihler1)
        Me.GroupBox2.Controls.Add(Me.tarihler0)
        Me.GroupBox2.Controls.Add(Me.label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(459, 73)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tarih Aralıkları"
        '
        'dtpIlk
        '
        Me.dtpIlk.CustomFormat = "dd.MM.yyyy"
        Me.dtpIlk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dtpIlk.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIlk.Location = New System.Drawing.Point(259, 19)
        Me.dtpIlk.Name = "dtpIlk"
        Me.dtpIlk.Size = New System.Drawing.Size(190, 21)
        Me.dtpIlk.TabIndex = 64
        '
        'dtpSon
        '
        Me.dtpSon.CustomFormat = "dd.MM.yyyy"
        Me.dtpSon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dtpSon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSon.Location = New System.Drawing.Point(259, 45)
        Me.dtpSon.Name = "dtpSon"
        Me.dtpSon.Size = New System.Drawing.Size(190, 21)
        Me.dtpSon.TabIndex = 63
        '
        'tarihler1
        '
        Me.tarihler1.AutoSize = True
        Me.tarihler1.Location = New System.Drawing.Point(6, 42)
        Me.tarihler1.Name = "tarihler1"
        Me.tarihler1.Size = New System.Drawing.Size(74, 17)
        Me.tarihler1.TabIndex = 1
        Me.tarihler1.Text = "Tarih belirt"
        Me.tarihler1.UseVisualStyleBackColor = True
        '
        'tarihler0
        '
        Me.tarihler0.AutoSize = True
        Me.tarihler0.Checked = True
        Me.tarihler0.Location = New System.Drawing.Point(6, 19)
        Me.tarihler0.Name = "tarihler0"
        Me.tarihler0.Size = New System.Drawing.Size(105, 17)
        Me.tarihler0.TabIndex = 0
        Me.tarihler0.TabStop = True
        Me.tarihler0.Text = "Herhangi bir tarih"
        Me.tarihler0.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(173, 23)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(80, 13)
        Me.label3.TabIndex = 45
        Me.label3.Text = "Başlangıç Tarihi"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(198, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Bitiş Tarihi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.musteriler1)
        Me.GroupBox1.Controls.Add(Me.musteriler0)
        Me.GroupBox1.Controls.Add(Me.tAdSoyad)
        Me.GroupBox1.Controls.Add(Me.cChoosePerson)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(459, 65)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Müşteriler"
        '
        'musteriler1
        '
        Me.musteriler1.AutoSize = True
        Me.musteriler1.Location = New System.Drawing.Point(6, 42)
        Me.musteriler1.Name = "musteriler1"
        Me.musteriler1.Size = New System.Drawing.Size(84, 17)
        Me.musteriler1.TabIndex = 1
        Me.musteriler1.Text = "Müşteri belirt"
        Me.musteriler1.UseVisualStyleBackColor = True
        '
        'musteriler0
        '
        Me.musteriler0.AutoSize = True
        Me.musteriler0.Checked = True
        Me.musteriler0.Location = New System.Drawing.Point(6, 19)
        Me.musteriler0.Name = "musteriler0"
        Me.musteriler0.Size = New System.Drawing.Size(118, 17)
        Me.musteriler0.TabIndex = 0
        Me.musteriler0.TabStop = True
        Me.musteriler0.Text = "Herhangi bir müşteri"
        Me.musteriler0.UseVisualStyleBackColor = True
        '
        'tAdSoyad
        '
        Me.tAdSoyad.BackColor = System.Drawing.SystemColors.Window
        Me.tAdSoyad.Enabled = False
        Me.tAdSoyad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tAdSoyad.Location = New System.Drawing.Point(259, 38)
        Me.tAdSoyad.MaxLength = 30
        Me.tAdSoyad.Name = "tAdSoyad"
        Me.tAdSoyad.ReadOnly = True
        Me.tAdSoyad.Size = New System.Drawing.Size(190, 21)
        Me.tAdSoyad.TabIndex = 3
        Me.tAdSoyad.TabStop = False
        '
        'cChoosePerson
        '
        Me.cChoosePerson.Enabled = False
        Me.cChoosePerson.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cChoosePerson.Location = New System.Drawing.Point(163, 38)
        Me.cChoosePerson.Name = "cChoosePerson"
        Me.cChoosePerson.Size = New System.Drawing.Size(90, 21)
        Me.cChoosePerson.TabIndex = 2
        Me.cChoosePerson.Text = "Müşteri Seç"
        Me.cChoosePerson.UseVisualStyleBackColor = True
        '
        'cCancel
        '
        Me.cCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cCancel.Location = New System.Drawing.Point(12, 293)
        Me.cCancel.Name = "cCancel"
        Me.cCancel.Size = New System.Drawing.Size(653, 26)
        Me.cCancel.TabIndex = 2
        Me.cCancel.Text = "İptal"
        Me.cCancel.UseVisualStyleBackColor = True
        '
        'BasitBox
        '
        Me.BasitBox.Controls.Add(Me.Button1)
        Me.BasitBox.Controls.Add(Me.AylikRadio)
        Me.BasitBox.Controls.Add(Me.GunlukRadio)
        Me.BasitBox.Location = New System.Drawing.Point(12, 12)
        Me.BasitBox.Name = "BasitBox"
        Me.BasitBox.Size = New System.Drawing.Size(176, 275)
        Me.BasitBox.TabIndex = 0
        Me.BasitBox.TabStop = False
        Me.BasitBox.Text = "Basit Rapor"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(6, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 26)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Tamam"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AylikRadio
        '
        Me.AylikRadio.AutoSize = True
        Me.AylikRadio.Location = New System.Drawing.Point(6, 42)
        Me.AylikRadio.Name = "AylikRadio"
        Me.AylikRadio.Size = New System.Drawing.Size(79, 17)
        Me.AylikRadio.TabIndex = 1
        Me.AylikRadio.Text = "Aylık Rapor"
        Me.AylikRadio.UseVisualStyleBackColor = True
        '
        'GunlukRadio
        '
        Me.GunlukRadio.AutoSize = True
        Me.GunlukRadio.Checked = True
        Me.GunlukRadio.Location = New System.Drawing.Point(6, 19)
        Me.GunlukRadio.Name = "GunlukRadio"
        Me.GunlukRadio.Size = New System.Drawing.Size(91, 17)
        Me.GunlukRadio.TabIndex = 0
        Me.GunlukRadio.TabStop = True
        Me.GunlukRadio.Text = "Günlük Rapor"
        Me.GunlukRadio.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(676, 332)
        Me.Panel1.TabIndex = 35
        Me.Panel1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(246, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 18)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Lütfen bekleyiniz. Yükleniyor..."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.fileupload
        Me.PictureBox1.Location = New System.Drawing.Point(227, 170)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(230, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ReportWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cCancel
        Me.ClientSize = New System.Drawing.Size(676, 332)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cCancel)
        Me.Controls.Add(Me.BasitBox)
        Me.Controls.Add(Me.GelismisBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReportWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Market Satış Programı - Rapor Sihirbazı"
        Me.GelismisBox.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.BasitBox.ResumeLayout(False)
        Me.BasitBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GelismisBox As System.Windows.Forms.GroupBox
    Friend WithEvents cCancel As System.Windows.Forms.Button
    Friend WithEvents cOk As System.Windows.Forms.Button
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents tAdSoyad As System.Windows.Forms.TextBox
    Friend WithEvents cChoosePerson As System.Windows.Forms.Button
    Friend WithEvents BasitBox As System.Windows.Forms.GroupBox
    Friend WithEvents GunlukRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AylikRadio As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tSonSaat As System.Windows.Forms.MaskedTextBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tIlkSaat As System.Windows.Forms.MaskedTextBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents musteriler0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tarihler0 As System.Windows.Forms.RadioButton
    Friend WithEvents tarihler1 As System.Windows.Forms.RadioButton
    Friend WithEvents musteriler1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents saatler1 As System.Windows.Forms.RadioButton
    Friend WithEvents saatler0 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpSon As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpIlk As System.Windows.Forms.DateTimePicker

End Class
