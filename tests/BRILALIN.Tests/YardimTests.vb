''' <summary>Jobs 15 to 18: licensing, general settings, backup and the about box.</summary>
Public Class YardimTests
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
        BRILALIN.dbT.Execute("INSERT INTO Musteriler (AdSoyad, Telefon, Adres) VALUES ('Ali Veli', '1', 'Ankara'), ('Ayşe Kaya', '2', 'İzmir')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Reload drops settings changed in memory during the test.
        BRILALIN.My.MySettings.Default.Reload()
        BRILALIN.My.MyProject.Forms.GeneralSettings = Nothing
        BRILALIN.dbT.Close()
    End Sub

    <Fact>
    Public Sub License_ActivationKeyFromTheNameAndAPastedKeyButNoKeyPasses()
        Using f As New BRILALIN.License
            f.tAdSoyad.Text = "Ali"
            Cagir(f, "tAdSoyad_LostFocus", f.tAdSoyad, EventArgs.Empty)
            Dim md5 As String = BRILALIN.Md5x(BRILALIN.sGetXPKey() & "Ali")
            ' The key has 16 characters: the digest's first two, a literal A in place of the
            ' third, then its next thirteen.
            Assert.Equal(md5.Substring(0, 2) & "A" & md5.Substring(3, 13), f.tActivationKey.Text)
            Clipboard.SetText("ABCD-EFGH-IJKL-MNOP")
            ' Typing into the first box while a dashed key is on the clipboard spreads the four
            ' groups across the four boxes.
            f.k1.Text = "ABCD"
            Assert.Equal({"ABCD", "EFGH", "IJKL", "MNOP"}, {f.k1.Text, f.k2.Text, f.k3.Text, f.k4.Text})
        End Using
        ' A made-up key fails validation, and with it stored CheckLicense leaves the program in
        ' Demo mode.
        Assert.False(BRILALIN.ValidateKey("ABCDEFGHIJKLMNOP"))
        BRILALIN.My.Settings.Key = "ABCDEFGHIJKLMNOP"
        BRILALIN.CheckLicense()
        Assert.Equal("Demo", BRILALIN.WorkingMode)
        ' The hidden reset of the administrator password does nothing for a cashier.
        BRILALIN.dbT.Execute("UPDATE Users SET Parola='x' WHERE ID=1")
        BRILALIN.ActiveUserID = "2"
        Using m As New BRILALIN.MMMain
            Cagir(m, "Menu_Hiddens_ResetAdminPwd_Click", m, EventArgs.Empty)
        End Using
        Assert.Equal("x", Deger("SELECT Parola FROM Users WHERE ID=1"))
    End Sub

    <Fact>
    Public Sub GeneralSettings_ChooseSaveAndClearTheDefaultCustomer()
        ' Gonderen = 4 sends the choice to GeneralSettings. The upper-case search still finds the
        ' second customer, whose id is 2.
        BRILALIN.Gonderen = 4
        Dim l As New BRILALIN.ListMusteriler
        Cagir(l, "ListMusteriler_Load", l, EventArgs.Empty)
        Alan(l, "tAdSoyad").Text = "AYŞE"
        Cagir(l, "tAdSoyad_KeyPress", l, New KeyPressEventArgs(ChrW(13)))
        Dim g As BRILALIN.GeneralSettings = BRILALIN.My.MyProject.Forms.GeneralSettings
        Assert.Equal("2", g.lHiddenCID.Text)
        Cagir(g, "btnOk_Click", g, EventArgs.Empty)
        Assert.Equal("2", BRILALIN.My.Settings.DefaultCustomer)
        Dim g2 As New BRILALIN.GeneralSettings
        Cagir(g2, "GeneralSettings_Load", g2, EventArgs.Empty)
        Assert.Equal("Ayşe Kaya", g2.tS1.Text)
        ' Clearing the choice and pressing OK stores an empty default customer.
        Cagir(g2, "btnNone_Click", g2, EventArgs.Empty)
        Cagir(g2, "btnOk_Click", g2, EventArgs.Empty)
        Assert.Equal("", BRILALIN.My.Settings.DefaultCustomer)
    End Sub

    <Fact>
    Public Sub Backup_ZipHoldsTheProgramAndTheDatabase()
        Dim klasor As String = IO.Path.Combine(IO.Path.GetTempPath(), "brilalin-yedek-" & Guid.NewGuid().ToString("N"))
        ' The per-test connection is closed before GercekYoldaCalistir opens its own database in
        ' dbT.
        BRILALIN.dbT.Close()
        Try
            GercekYoldaCalistir(
                Sub()
                    Dim b As New BRILALIN.Backup
                    b.Show()
                    Alan(b, "tBackupDir").Text = klasor
                    ' Calling DoWork directly runs the backup on the test thread, so success can
                    ' be checked at once.
                    Cagir(b, "bw_DoWork", b, New ComponentModel.DoWorkEventArgs(Nothing))
                    Assert.True(b.success)
                    ' Saving closes the dialog, and closing opens the database again.
                    Cagir(b, "btnSave_Click", b, EventArgs.Empty)
                    Assert.Equal(klasor, BRILALIN.My.Settings.BackupDir)
                    Assert.Equal("Yönetici", Deger("SELECT Ad FROM Users WHERE ID=1"))
                End Sub)
            Dim zip As String = IO.Directory.GetFiles(klasor, "yedek-*.zip").Single()
            ' The name carries a date and a six-digit time stamp.
            Assert.Matches("yedek-\d{4}-\d\d-\d\d-\d{6}\.zip$", zip)
            Using z As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(zip)
                Dim adlar As String() = z.EntryFileNames.ToArray()
                Assert.Contains(IO.Path.GetFileName(Application.ExecutablePath), adlar)
                Assert.Contains("ProgramData/BRILALIN.mde", adlar)
            End Using
        Finally
            BRILALIN.My.Settings.BackupDir = ""
            BRILALIN.My.Settings.Save()
            If IO.Directory.Exists(klasor) Then IO.Directory.Delete(klasor, True)
            ' GercekYoldaCalistir has closed dbT, so a fresh temp database gives Dispose an open
            ' one to close.
            YeniVeritabani()
        End Try
    End Sub

    <Fact>
    Public Sub About_ShowsTheNameAndVersion()
        Using f As New BRILALIN.About
            Cagir(f, "About_Load", f, EventArgs.Empty)
            ' The labels are compared with their exact Turkish text.
            Assert.Equal("Özgün Adı: Market Satış Programı", f.lPName.Text)
            Assert.Equal("Sürümü: 1.0.0", f.lVer.Text)
        End Using
    End Sub
End Class
