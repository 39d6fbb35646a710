<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Backup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Backup))
        Me.tBackupDir = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.bw = New System.ComponentModel.BackgroundWorker()
        Me.cbAutoBackup = New System.Windows.Forms.CheckBox()
        Me.pbMain = New System.Windows.Forms.ProgressBar()
        Me.btnDoBackup = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tBackupDir
        '
        Me.tBackupDir.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tBackupDir.Location = New System.Drawing.Point(12, 25)
        Me.tBackupDir.MaxLength = 100
        Me.tBackupDir.Name = "tBackupDir"
        Me.tBackupDir.Size = New System.Drawing.Size(300, 21)
        Me.tBackupDir.TabIndex = 58
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(12, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Yedekleme Konumu"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(237, 53)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 60
        Me.btnCancel.Text = "İptal"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Location = New System.Drawing.Point(318, 53)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 61
        Me.btnSave.Text = "Kaydet"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnBrowse.Location = New System.Drawing.Point(318, 24)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 62
        Me.btnBrowse.Text = "Gözat"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'bw
        '
        '
        'cbAutoBackup
        '
        Me.cbAutoBackup.AutoSize = True
        Me.cbAutoBackup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cbAutoBackup.Location = New System.Drawing.Point(12, 57)
        Me.cbAutoBackup.Name = "cbAutoBackup"
        Me.cbAutoBackup.Size = New System.Drawing.Size(203, 17)
        Me.cbAutoBackup.TabIndex = 64
        Me.cbAutoBackup.Text = "Program kapatılınca otomatik yedekle"
        Me.cbAutoBackup.UseVisualStyleBackColor = True
        '
        'pbMain
        '
        Me.pbMain.Location = New System.Drawing.Point(12, 54)
        Me.pbMain.Name = "pbMain"
        Me.pbMain.Size = New System.Drawing.Size(219, 21)
        Me.pbMain.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbMain.TabIndex = 63
        Me.pbMain.Visible = False
        '
        'btnDoBackup
        '
        Me.btnDoBackup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnDoBackup.Image = My.Resources.Resources.backup
        Me.btnDoBackup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDoBackup.Location = New System.Drawing.Point(12, 91)
        Me.btnDoBackup.Name = "btnDoBackup"
        Me.btnDoBackup.Padding = New System.Windows.Forms.Padding(130, 0, 0, 0)
        Me.btnDoBackup.Size = New System.Drawing.Size(381, 45)
        Me.btnDoBackup.TabIndex = 65
        Me.btnDoBackup.Text = "         Şimdi Yedekle"
        Me.btnDoBackup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDoBackup.UseVisualStyleBackColor = True
        '
        'Backup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(405, 148)
        Me.Controls.Add(Me.btnDoBackup)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tBackupDir)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pbMain)
        Me.Controls.Add(Me.cbAutoBackup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Backup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Market Satış Programı - Yedekleme"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents tBackupDir As System.Windows.Forms.TextBox
    Private WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents bw As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbAutoBackup As System.Windows.Forms.CheckBox
    Friend WithEvents pbMain As System.Windows.Forms.ProgressBar
    Friend WithEvents btnDoBackup As System.Windows.Forms.Button
End Class
