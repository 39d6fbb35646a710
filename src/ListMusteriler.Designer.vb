<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListMusteriler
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
        Me.lMusteriler = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tAdSoyad = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.tInfo = New System.Windows.Forms.Label()
        Me.cCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lMusteriler
        '
        Me.lMusteriler.AllowColumnReorder = True
        Me.lMusteriler.BackColor = System.Drawing.SystemColors.Window
        Me.lMusteriler.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lMusteriler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lMusteriler.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lMusteriler.FullRowSelect = True
        Me.lMusteriler.GridLines = True
        Me.lMusteriler.Location = New System.Drawing.Point(12, 52)
        Me.lMusteriler.Name = "lMusteriler"
        Me.lMusteriler.Size = New System.Drawing.Size(348, 400)
        Me.lMusteriler.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lMusteriler.TabIndex = 2
        Me.lMusteriler.UseCompatibleStateImageBehavior = False
        Me.lMusteriler.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Müşteri İsmi"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Telefon"
        Me.ColumnHeader2.Width = 120
        '
        'tAdSoyad
        '
        Me.tAdSoyad.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tAdSoyad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tAdSoyad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tAdSoyad.Location = New System.Drawing.Point(12, 25)
        Me.tAdSoyad.MaxLength = 100
        Me.tAdSoyad.Name = "tAdSoyad"
        Me.tAdSoyad.Size = New System.Drawing.Size(348, 21)
        Me.tAdSoyad.TabIndex = 1
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(9, 9)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(38, 13)
        Me.label3.TabIndex = 20
        Me.label3.Text = "Arama"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tInfo
        '
        Me.tInfo.AutoSize = True
        Me.tInfo.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.tInfo.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tInfo.Location = New System.Drawing.Point(12, 455)
        Me.tInfo.Name = "tInfo"
        Me.tInfo.Size = New System.Drawing.Size(31, 12)
        Me.tInfo.TabIndex = 21
        Me.tInfo.Text = "Info: "
        Me.tInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cCancel
        '
        Me.cCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cCancel.Location = New System.Drawing.Point(285, 429)
        Me.cCancel.Name = "cCancel"
        Me.cCancel.Size = New System.Drawing.Size(75, 23)
        Me.cCancel.TabIndex = 51
        Me.cCancel.TabStop = False
        Me.cCancel.Text = "Gizli İptal"
        Me.cCancel.UseVisualStyleBackColor = True
        '
        'ListMusteriler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cCancel
        Me.ClientSize = New System.Drawing.Size(372, 476)
        Me.Controls.Add(Me.lMusteriler)
        Me.Controls.Add(Me.cCancel)
        Me.Controls.Add(Me.tInfo)
        Me.Controls.Add(Me.tAdSoyad)
        Me.Controls.Add(Me.label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ListMusteriler"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Müşteri Listesi"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lMusteriler As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Private WithEvents tAdSoyad As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents tInfo As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cCancel As System.Windows.Forms.Button
End Class
