Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' The program's shared state and helpers: the open database, the user and baskets of this
''' session, the look-ups by id and name, the key filters and the licence check.
''' </summary>
Module Genel

    Public dbT As DAO.Database
    ''' <summary>Set by LogIn and TransferUser; Nothing until a user has logged in.</summary>
    Public ActiveUserID As String
    ''' <summary>Customer id of each basket 0 to 3; slot 4 holds the report wizard's customer.</summary>
    Public AktifMusteri(4) As Long
    ''' <summary>Which form opened ListMusteriler: 1 basket, 2 report wizard, 4 settings.</summary>
    Public Gonderen As Byte
    ''' <summary>The MMEx tab to open.</summary>
    Public ActiveTabIndex As Integer
    ''' <summary>"Demo" without a valid licence.</summary>
    Public WorkingMode As String = "Demo"

    ''' <summary>
    ''' Opens the database where Backup archives it: welvonex\BRILALIN\BRILALIN.mde under the common
    ''' application data folder.
    ''' </summary>
    Public Sub ConnectDB()
        dbT = New DAO.DBEngine().OpenDatabase(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "welvonex", "BRILALIN", "BRILALIN.mde"))
    End Sub

    Private Function IlkDeger(ByVal sql As String, ByVal alan As String, ByVal ParamArray degerler() As Object) As Object
        Dim qd As DAO.QueryDef = dbT.CreateQueryDef("", sql)
        Dim adlar() As String = {"p1", "p2"}
        For i As Integer = 0 To degerler.Length - 1
            qd.Parameters(adlar(i)).Value = degerler(i)
        Next
        Dim rs As DAO.Recordset = qd.OpenRecordset()
        If rs.EOF Then Return Nothing
        Return rs.Fields(alan).Value
    End Function

    Public Function GetUserID(ByVal Ad As String) As Integer
        Return Val(IlkDeger("PARAMETERS p1 Text ( 255 ); SELECT ID FROM Users WHERE Ad=p1", "ID", Ad))
    End Function

    Public Function GetMusAdi(ByVal MusteriID As Integer) As String
        Return IlkDeger("PARAMETERS p1 Long; SELECT AdSoyad FROM Musteriler WHERE MusteriID=p1", "AdSoyad", MusteriID) & ""
    End Function

    Public Function GetMusTel(ByVal MusteriID As Integer) As String
        Return IlkDeger("PARAMETERS p1 Long; SELECT Telefon FROM Musteriler WHERE MusteriID=p1", "Telefon", MusteriID) & ""
    End Function

    Public Function GetMusID(ByVal AdSoyad As String, ByVal Telefon As String) As Long
        Return Val(IlkDeger("PARAMETERS p1 Text ( 255 ), p2 Text ( 255 ); SELECT MusteriID FROM Musteriler WHERE AdSoyad=p1 AND Telefon=p2", "MusteriID", AdSoyad, Telefon) & "")
    End Function

    Public Function GetCatID(ByVal Adi As String) As Long
        Return Val(IlkDeger("PARAMETERS p1 Text ( 255 ); SELECT KatID FROM UKategoriler WHERE Adi=p1", "KatID", Adi) & "")
    End Function

    ''' <summary>The administrator is the account with ID 1.</summary>
    Public Function IsAdministrator(ByVal UserID As Object) As Boolean
        Return Val(UserID & "") = 1
    End Function

    ''' <summary>
    ''' The text without the quote characters that would break a SQL literal. The callers pass a box's
    ''' Text from its TextChanged handler; the parameter is ByVal because writing the text back would
    ''' raise TextChanged again, and under Mono a box emptied by Clear() raises it for every write, so
    ''' the handler would call itself until the stack overflows.
    ''' </summary>
    Public Function SQLDeInject(ByVal Metin As String) As String
        Return Replace(Replace(Metin & "", "'", ""), """", "")
    End Function

    ''' <summary>KeyPress filter: digits and control keys pass, any other key becomes ChrW(0).</summary>
    Public Function CheckIfNumeric(ByVal Tus As Char) As Char
        If Char.IsControl(Tus) OrElse (Tus >= "0"c AndAlso Tus <= "9"c) Then Return Tus
        Return ChrW(0)
    End Function

    ''' <summary>KeyPress filter for money: as CheckIfNumeric, and the comma passes too.</summary>
    Public Function CheckIfMoney(ByVal Tus As Char) As Char
        If Tus = ","c Then Return Tus
        Return CheckIfNumeric(Tus)
    End Function

    ''' <summary>The 1-based place of the comma in the text, 0 when there is none.</summary>
    Public Function CheckComma(ByVal Metin As String, ByVal Tus As Char) As Byte
        Return InStr(Metin, ",")
    End Function

    ''' <summary>The MD5 of the text as lower-case hex.</summary>
    Public Function Md5x(ByVal Metin As String) As String
        Using md5 As MD5 = MD5.Create()
            Dim sb As New StringBuilder
            For Each b As Byte In md5.ComputeHash(Encoding.UTF8.GetBytes(Metin & ""))
                sb.Append(b.ToString("x2"))
            Next
            Return sb.ToString()
        End Using
    End Function

    ''' <summary>The sale time as HH:mm:ss text.</summary>
    Public Function gimmeTheTime() As String
        Return Now.ToString("HH:mm:ss")
    End Function

    ''' <summary>Sets WorkingMode: "Demo" unless the saved key is valid.</summary>
    Public Sub CheckLicense()
        If ValidateKey(My.Settings.Key) Then
            WorkingMode = "Full"
        Else
            WorkingMode = "Demo"
        End If
    End Sub

    ''' <summary>
    ''' Stands in for the vendor's key rule, which is not in these files: it refuses every key, so
    ''' the program stays in demo mode.
    ''' </summary>
    Public Function ValidateKey(ByVal Key As String) As Boolean
        Return False
    End Function

    ''' <summary>This machine's Windows product id from the registry, or empty text where there is none.</summary>
    Public Function sGetXPKey() As String
        Return Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductId", "") & ""
    End Function

End Module
