''' <summary>Job 1: the start and log-in; the key filters and the DAO SQL that the start runs.</summary>
Public Class BaslangicTests

    <Fact>
    Public Sub LogIn_AcceptsTheSeededAdministratorAndStaysInDemo()
        GercekYoldaCalistir(
            Sub()
                BRILALIN.dbT.Close()
                ' Clearing the user first means the checks below can only pass if the log-in
                ' itself sets it.
                BRILALIN.ActiveUserID = Nothing
                Using f As New BRILALIN.LogIn
                    Cagir(f, "LogIn_Load", f, EventArgs.Empty)
                    Assert.Equal("Yönetici", f.tUserName.Text)
                    ' LogIn_Load has already put the administrator's name in the box, so only the
                    ' password is typed.
                    f.tPassword.Text = "mspadmin"
                    Cagir(f, "cEnter_Click", f, EventArgs.Empty)
                End Using
                Assert.Equal("1", BRILALIN.ActiveUserID)
                Assert.Equal("Demo", BRILALIN.WorkingMode)
            End Sub)
    End Sub

    <Fact>
    Public Sub KeyFilters_LetDigitsControlKeysAndOneCommaThrough()
        Assert.Equal("7"c, BRILALIN.CheckIfNumeric("7"c))
        Assert.Equal(ChrW(Keys.Back), BRILALIN.CheckIfNumeric(ChrW(Keys.Back)))
        Assert.Equal(ChrW(Keys.Enter), BRILALIN.CheckIfNumeric(ChrW(Keys.Enter)))
        Assert.Equal(ChrW(0), BRILALIN.CheckIfNumeric("a"c))
        ' A comma is refused as a number key but, below, let through as a money key.
        Assert.Equal(ChrW(0), BRILALIN.CheckIfNumeric(","c))
        Assert.Equal(","c, BRILALIN.CheckIfMoney(","c))
        Assert.Equal(ChrW(0), BRILALIN.CheckIfMoney("x"c))
        ' 3 is the one-based position of the comma in "12,5", and 0 means the text has none.
        Assert.Equal(3, BRILALIN.CheckComma("12,5", "1"c))
        Assert.Equal(0, BRILALIN.CheckComma("125", "1"c))
    End Sub
End Class
