Imports Ionic.Zip
Public Class Backup
    ''' <summary>
    ''' When True, the form was opened for the backup on exit: Load starts the backup at once and
    ''' FormClosing skips ConnectDB.
    ''' </summary>
    Public applicationClose As Boolean = False
    ''' <summary>
    ''' Result of the last run, reset by bw_DoWork and read by bw_RunWorkerCompleted once the worker
    ''' has finished.
    ''' </summary>
    Public success As Boolean = True

    Private Sub Backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty setting falls back to an "BRILALIN Yedek" folder on the desktop, which bw_DoWork
        ' creates if it is missing.
        If String.IsNullOrEmpty(My.Settings.BackupDir) Then
            tBackupDir.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\BRILALIN Yedek\"
        Else
            tBackupDir.Text = My.Settings.BackupDir
        End If

        cbAutoBackup.Checked = My.Settings.AutoBackup

        ' dbT is closed here only for a manual backup, and FormClosing calls ConnectDB under the
        ' same condition, so the two stay paired.
        If Not applicationClose Then
            dbT.Close()
        Else
            DoBackup()
        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim MyFolderBrowser As New FolderBrowserDialog
        MyFolderBrowser.Description = "Please select sourcecode folder"
        MyFolderBrowser.RootFolder = Environment.SpecialFolder.Desktop

        If Not String.IsNullOrEmpty(tBackupDir.Text) Then
            MyFolderBrowser.SelectedPath = tBackupDir.Text
        End If

        If MyFolderBrowser.ShowDialog = Windows.Forms.DialogResult.OK Then
            tBackupDir.Text = MyFolderBrowser.SelectedPath
        End If
    End Sub

    Private Sub Backup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not applicationClose Then
            ConnectDB()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Settings are written only here, so closing with Cancel keeps the stored folder and
        ' option unchanged.
        My.Settings.BackupDir = tBackupDir.Text
        My.Settings.AutoBackup = cbAutoBackup.Checked
        My.Settings.Save()

        ' Closing first raises FormClosing, which opens the database again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub DoBackup()
        ' The IsBusy check ignores a second start while a run is underway, and the controls are
        ' disabled so the folder text that bw_DoWork reads cannot change mid-run.
        If bw.IsBusy <> True Then
            ' start the asynchronous operation
            btnCancel.Enabled = False
            btnBrowse.Enabled = False
            btnSave.Enabled = False
            tBackupDir.Enabled = False
            btnDoBackup.Enabled = False
            pbMain.Visible = True
            bw.RunWorkerAsync()
        End If
    End Sub

    Private Sub bw_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw.DoWork
        ' This event handler is where the actual, potentially time-consuming work is done.
        Control.CheckForIllegalCrossThreadCalls = False
        Application.DoEvents()
        ' Reset first so that a failure from an earlier run cannot suppress this run's success
        ' message.
        success = True

        ' Dizin geçerli değilse oluştur.
        If Not IO.Directory.Exists(tBackupDir.Text) Then
            Try
                IO.Directory.CreateDirectory(tBackupDir.Text)
            Catch ex As Exception
                MsgBox("Belirtilen dizin geçersiz. Yedek alınamadı.", MsgBoxStyle.Exclamation)
                success = False
            End Try
        End If

        ' Dizin geçerli ise yedeği al.
        If IO.Directory.Exists(tBackupDir.Text) AndAlso success Then
            Try
                Dim zip As New ZipFile
                zip.AddFile(Application.ExecutablePath, "\")
                zip.AddFile(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\welvonex\BRILALIN\BRILALIN.mde", "\ProgramData\")
                ' The archive holds the executable at its root and the database under a
                ' ProgramData folder. The name is precise to the second, so a run at 14:05:09
                ' gives a file ending in -140509.zip, and two runs within the same second target
                ' the same name.
                zip.Save(IO.Path.Combine(tBackupDir.Text, String.Format("yedek-{0}.zip", DateTime.Now.ToString("yyyy-MM-dd-HHmmss"))))
            Catch ex As Exception
                MsgBox("Belirtilen dizin geçersiz. Yedek alınamadı.", MsgBoxStyle.Exclamation)
                success = False
            End Try
        End If
        Control.CheckForIllegalCrossThreadCalls = True
    End Sub

    Private Sub bw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw.RunWorkerCompleted
        btnCancel.Enabled = True
        btnBrowse.Enabled = True
        btnSave.Enabled = True
        tBackupDir.Enabled = True
        btnDoBackup.Enabled = True
        pbMain.Visible = False

        If success Then
            MsgBox("Program başarıyla yedeklendi.", MsgBoxStyle.Information)
        End If

        ' The form always closes after a run, so the backup on exit finishes without any user
        ' action.
        Me.Close()
    End Sub

    Private Sub btnDoBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoBackup.Click
        DoBackup()
    End Sub
End Class
