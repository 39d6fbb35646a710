<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralSettings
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNone = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.tS1 = New System.Windows.Forms.TextBox
        Me.lHiddenCID = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Varsayılan Müşteri"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNone
        '
        Me.btnNone.Location = New System.Drawing.Point(248, 24)
        Me.btnNone.Name = "btnNone"
        Me.btnNone.Size = New System.Drawing.Size(54, 23)
        Me.btnNone.TabIndex = 59
        Me.btnNone.Text = "Yok"
        Me.btnNone.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(218, 24)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(24, 23)
        Me.btnSelect.TabIndex = 58
        Me.btnSelect.Text = "..."
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'tS1
        '
        Me.tS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tS1.Location = New System.Drawing.Point(12, 25)
        Me.tS1.MaxLength = 100
        Me.tS1.Name = "tS1"
        Me.tS1.ReadOnly = True
        Me.tS1.Size = New System.Drawing.Size(199, 21)
        Me.tS1.TabIndex = 57
        Me.tS1.TabStop = False
        '
        'lHiddenCID
        '
        Me.lHiddenCID.AutoSize = True
        Me.lHiddenCID.Location = New System.Drawing.Point(159, 29)
        Me.lHiddenCID.Name = "lHiddenCID"
        Me.lHiddenCID.Size = New System.Drawing.Size(39, 13)
        Me.lHiddenCID.TabIndex = 61
        Me.lHiddenCID.Text = "Label2"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(227, 110)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 62
        Me.btnOk.Text = "Tamam"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'GeneralSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 145)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnNone)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.tS1)
        Me.Controls.Add(Me.lHiddenCID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GeneralSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Market Satış Programı - Genel Ayarlar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNone As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents tS1 As System.Windows.Forms.TextBox
    Friend WithEvents lHiddenCID As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
