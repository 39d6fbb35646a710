<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListUrunler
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
        Me.tInfo = New System.Windows.Forms.Label
        Me.tArama = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.lUrunler = New System.Windows.Forms.ListView
        Me.ColumnHeader0 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.cCancel = New System.Windows.Forms.Button
        Me.comKategoriler = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'tInfo
        '
        Me.tInfo.AutoSize = True
        Me.tInfo.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.tInfo.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tInfo.Location = New System.Drawing.Point(12, 455)
        Me.tInfo.Name = "tInfo"
        Me.tInfo.Size = New System.Drawing.Size(31, 12)
        Me.tInfo.TabIndex = 25
        Me.tInfo.Text = "Info: "
        Me.tInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tArama
        '
        Me.tArama.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tArama.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tArama.Location = New System.Drawing.Point(12, 25)
        Me.tArama.MaxLength = 100
        Me.tArama.Name = "tArama"
        Me.tArama.Size = New System.Drawing.Size(275, 21)
        Me.tArama.TabIndex = 0
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(9, 9)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(38, 13)
        Me.label3.TabIndex = 24
        Me.label3.Text = "Arama"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lUrunler
        '
        Me.lUrunler.AllowColumnReorder = True
        Me.lUrunler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lUrunler.BackColor = System.Drawing.SystemColors.Window
        Me.lUrunler.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader0, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lUrunler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lUrunler.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lUrunler.FullRowSelect = True
        Me.lUrunler.GridLines = True
        Me.lUrunler.Location = New System.Drawing.Point(12, 52)
        Me.lUrunler.MultiSelect = False
        Me.lUrunler.Name = "lUrunler"
        Me.lUrunler.Size = New System.Drawing.Size(437, 400)
        Me.lUrunler.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lUrunler.TabIndex = 2
        Me.lUrunler.UseCompatibleStateImageBehavior = False
        Me.lUrunler.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader0
        '
        Me.ColumnHeader0.Text = "Barkod"
        Me.ColumnHeader0.Width = 90
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Ürün Adı"
        Me.ColumnHeader1.Width = 180
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Stokta"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Birim Fiyat"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 70
        '
        'cCancel
        '
        Me.cCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cCancel.Location = New System.Drawing.Point(374, 429)
        Me.cCancel.Name = "cCancel"
        Me.cCancel.Size = New System.Drawing.Size(75, 23)
        Me.cCancel.TabIndex = 51
        Me.cCancel.TabStop = False
        Me.cCancel.Text = "Gizli İptal"
        Me.cCancel.UseVisualStyleBackColor = True
        '
        'comKategoriler
        '
        Me.comKategoriler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comKategoriler.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.comKategoriler.FormattingEnabled = True
        Me.comKategoriler.Location = New System.Drawing.Point(293, 25)
        Me.comKategoriler.Name = "comKategoriler"
        Me.comKategoriler.Size = New System.Drawing.Size(156, 21)
        Me.comKategoriler.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(290, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Kategorisi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListUrunler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cCancel
        Me.ClientSize = New System.Drawing.Size(461, 476)
        Me.Controls.Add(Me.comKategoriler)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lUrunler)
        Me.Controls.Add(Me.cCancel)
        Me.Controls.Add(Me.tInfo)
        Me.Controls.Add(Me.tArama)
        Me.Controls.Add(Me.label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ListUrunler"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Ürün Listesi"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents tInfo As System.Windows.Forms.Label
    Private WithEvents tArama As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents lUrunler As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cCancel As System.Windows.Forms.Button
    Friend WithEvents comKategoriler As System.Windows.Forms.ComboBox
    Private WithEvents Label1 As System.Windows.Forms.Label
End Class
