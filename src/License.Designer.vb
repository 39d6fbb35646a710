<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class License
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
        Me.label3 = New System.Windows.Forms.Label
        Me.tAdSoyad = New System.Windows.Forms.TextBox
        Me.k1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.k2 = New System.Windows.Forms.TextBox
        Me.k3 = New System.Windows.Forms.TextBox
        Me.k4 = New System.Windows.Forms.TextBox
        Me.cOk = New System.Windows.Forms.Button
        Me.cCancel = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tActivationKey = New System.Windows.Forms.TextBox
        Me.cClipActKey = New System.Windows.Forms.Button
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(12, 9)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(90, 13)
        Me.label3.TabIndex = 24
        Me.label3.Text = "Ad Soyad / Şirket"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tAdSoyad
        '
        Me.tAdSoyad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tAdSoyad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad.Location = New System.Drawing.Point(12, 25)
        Me.tAdSoyad.MaxLength = 30
        Me.tAdSoyad.Name = "tAdSoyad"
        Me.tAdSoyad.Size = New System.Drawing.Size(289, 21)
        Me.tAdSoyad.TabIndex = 1
        '
        'k1
        '
        Me.k1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.k1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.k1.Location = New System.Drawing.Point(12, 145)
        Me.k1.MaxLength = 4
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(67, 22)
        Me.k1.TabIndex = 4
        Me.k1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(12, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Lisans Anahtarı"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k2
        '
        Me.k2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.k2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.k2.Location = New System.Drawing.Point(85, 145)
        Me.k2.MaxLength = 4
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(67, 22)
        Me.k2.TabIndex = 5
        Me.k2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k3
        '
        Me.k3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.k3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.k3.Location = New System.Drawing.Point(158, 145)
        Me.k3.MaxLength = 4
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(67, 22)
        Me.k3.TabIndex = 6
        Me.k3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k4
        '
        Me.k4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.k4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.k4.Location = New System.Drawing.Point(231, 145)
        Me.k4.MaxLength = 4
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(67, 22)
        Me.k4.TabIndex = 7
        Me.k4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cOk
        '
        Me.cOk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cOk.Location = New System.Drawing.Point(161, 172)
        Me.cOk.Name = "cOk"
        Me.cOk.Size = New System.Drawing.Size(140, 36)
        Me.cOk.TabIndex = 10
        Me.cOk.TabStop = False
        Me.cOk.Text = "Tamam"
        Me.cOk.UseVisualStyleBackColor = True
        '
        'cCancel
        '
        Me.cCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cCancel.Location = New System.Drawing.Point(12, 172)
        Me.cCancel.Name = "cCancel"
        Me.cCancel.Size = New System.Drawing.Size(140, 36)
        Me.cCancel.TabIndex = 9
        Me.cCancel.TabStop = False
        Me.cCancel.Text = "İptal"
        Me.cCancel.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MyDocuments2
        Me.PictureBox2.Location = New System.Drawing.Point(307, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(197, 196)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(12, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Aktivasyon Anahtarı"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tActivationKey
        '
        Me.tActivationKey.BackColor = System.Drawing.Color.White
        Me.tActivationKey.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tActivationKey.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tActivationKey.Location = New System.Drawing.Point(12, 65)
        Me.tActivationKey.MaxLength = 30
        Me.tActivationKey.Name = "tActivationKey"
        Me.tActivationKey.ReadOnly = True
        Me.tActivationKey.Size = New System.Drawing.Size(230, 27)
        Me.tActivationKey.TabIndex = 2
        '
        'cClipActKey
        '
        Me.cClipActKey.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cClipActKey.Location = New System.Drawing.Point(248, 65)
        Me.cClipActKey.Name = "cClipActKey"
        Me.cClipActKey.Size = New System.Drawing.Size(53, 27)
        Me.cClipActKey.TabIndex = 42
        Me.cClipActKey.Text = "Kopyala"
        Me.cClipActKey.UseVisualStyleBackColor = True
        '
        'License
        '
        Me.AcceptButton = Me.cOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cCancel
        Me.ClientSize = New System.Drawing.Size(515, 220)
        Me.Controls.Add(Me.cClipActKey)
        Me.Controls.Add(Me.cCancel)
        Me.Controls.Add(Me.cOk)
        Me.Controls.Add(Me.k4)
        Me.Controls.Add(Me.k3)
        Me.Controls.Add(Me.k2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.k1)
        Me.Controls.Add(Me.tActivationKey)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tAdSoyad)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "License"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Market Satış Programı - Lisanslama"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents tAdSoyad As System.Windows.Forms.TextBox
    Friend WithEvents k1 As System.Windows.Forms.TextBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents k2 As System.Windows.Forms.TextBox
    Friend WithEvents k3 As System.Windows.Forms.TextBox
    Friend WithEvents k4 As System.Windows.Forms.TextBox
    Friend WithEvents cOk As System.Windows.Forms.Button
    Friend WithEvents cCancel As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tActivationKey As System.Windows.Forms.TextBox
    Friend WithEvents cClipActKey As System.Windows.Forms.Button
End Class
