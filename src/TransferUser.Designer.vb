<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferUser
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
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cKasiyer = New System.Windows.Forms.ComboBox()
        Me.cAktar = New System.Windows.Forms.Button()
        Me.cCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(12, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(330, 45)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Silmeye çalıştığınız kullanıcının gerçekleştirdiği satışlar var. Aşağıdaki açılır " & _
            "kutudan bu satışların kime devredileceğini seçip Aktar butonuna tıklayınız."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cKasiyer
        '
        Me.cKasiyer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cKasiyer.FormattingEnabled = True
        Me.cKasiyer.Location = New System.Drawing.Point(15, 57)
        Me.cKasiyer.Name = "cKasiyer"
        Me.cKasiyer.Size = New System.Drawing.Size(327, 21)
        Me.cKasiyer.TabIndex = 47
        '
        'cAktar
        '
        Me.cAktar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cAktar.Location = New System.Drawing.Point(186, 84)
        Me.cAktar.Name = "cAktar"
        Me.cAktar.Size = New System.Drawing.Size(75, 23)
        Me.cAktar.TabIndex = 49
        Me.cAktar.Text = "Aktar"
        Me.cAktar.UseVisualStyleBackColor = True
        '
        'cCancel
        '
        Me.cCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cCancel.Location = New System.Drawing.Point(267, 84)
        Me.cCancel.Name = "cCancel"
        Me.cCancel.Size = New System.Drawing.Size(75, 23)
        Me.cCancel.TabIndex = 50
        Me.cCancel.Text = "İptal"
        Me.cCancel.UseVisualStyleBackColor = True
        '
        'TransferUser
        '
        Me.AcceptButton = Me.cAktar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cCancel
        Me.ClientSize = New System.Drawing.Size(354, 113)
        Me.Controls.Add(Me.cCancel)
        Me.Controls.Add(Me.cAktar)
        Me.Controls.Add(Me.cKasiyer)
        Me.Controls.Add(Me.Label16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TransferUser"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kullanıcı Silme"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cKasiyer As System.Windows.Forms.ComboBox
    Friend WithEvents cAktar As System.Windows.Forms.Button
    Friend WithEvents cCancel As System.Windows.Forms.Button
End Class
