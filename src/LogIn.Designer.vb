<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogIn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LogIn))
        Me.tUserName = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.tPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cEnter = New System.Windows.Forms.Button()
        Me.cCancel = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lVer = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tUserName
        '
        Me.tUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tUserName.FormattingEnabled = True
        Me.tUserName.Location = New System.Drawing.Point(98, 12)
        Me.tUserName.Name = "tUserName"
        Me.tUserName.Size = New System.Drawing.Size(210, 21)
        Me.tUserName.TabIndex = 0
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.label3.ForeColor = System.Drawing.Color.Gray
        Me.label3.Location = New System.Drawing.Point(12, 15)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(80, 13)
        Me.label3.TabIndex = 24
        Me.label3.Text = "Kullanıcı Adı :"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tPassword
        '
        Me.tPassword.Location = New System.Drawing.Point(98, 39)
        Me.tPassword.Name = "tPassword"
        Me.tPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tPassword.Size = New System.Drawing.Size(210, 20)
        Me.tPassword.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(53, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Şifre :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cEnter
        '
        Me.cEnter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cEnter.Image = Global.BRILALIN.My.Resources.Resources.OkIcon
        Me.cEnter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cEnter.Location = New System.Drawing.Point(163, 65)
        Me.cEnter.Name = "cEnter"
        Me.cEnter.Size = New System.Drawing.Size(145, 45)
        Me.cEnter.TabIndex = 2
        Me.cEnter.Text = "&Giriş"
        Me.cEnter.UseVisualStyleBackColor = True
        '
        'cCancel
        '
        Me.cCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cCancel.Image = Global.BRILALIN.My.Resources.Resources.FalseIcon
        Me.cCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cCancel.Location = New System.Drawing.Point(12, 65)
        Me.cCancel.Name = "cCancel"
        Me.cCancel.Size = New System.Drawing.Size(145, 45)
        Me.cCancel.TabIndex = 27
        Me.cCancel.Text = "&Çıkış"
        Me.cCancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lVer)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(-13, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 39)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        '
        'lVer
        '
        Me.lVer.AutoSize = True
        Me.lVer.ForeColor = System.Drawing.Color.Gray
        Me.lVer.Location = New System.Drawing.Point(25, 0)
        Me.lVer.Name = "lVer"
        Me.lVer.Size = New System.Drawing.Size(61, 11)
        Me.lVer.TabIndex = 0
        Me.lVer.Text = "ver .: 1.3.1"
        '
        'LogIn
        '
        Me.AcceptButton = Me.cEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cCancel
        Me.ClientSize = New System.Drawing.Size(320, 137)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tPassword)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.tUserName)
        Me.Controls.Add(Me.cEnter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LogIn"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Market Satış Programı - Giriş"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cEnter As System.Windows.Forms.Button
    Friend WithEvents tUserName As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents tPassword As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lVer As System.Windows.Forms.Label
End Class
