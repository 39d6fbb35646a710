Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helpers: a fresh database from the program's schema, and calls to private handlers.</summary>
Public Module Yardimci

    ''' <summary>Creates a database from src/BRILALIN.sql at the path (a new temp file by default) and opens it as dbT.</summary>
    Public Function YeniVeritabani(Optional ByVal yol As String = Nothing) As String
        If yol Is Nothing Then yol = IO.Path.Combine(IO.Path.GetTempPath(), "brilalin-test-" & Guid.NewGuid().ToString("N") & ".mde")
        Using c As New SqliteConnection("Data Source=" & yol)
            c.Open()
            Using cmd As SqliteCommand = c.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BRILALIN.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        BRILALIN.dbT = New DAO.DBEngine().OpenDatabase(yol)
        Return yol
    End Function

    ''' <summary>
    ''' Runs the body on a fresh database at the path where ConnectDB opens it (LogIn and Backup use
    ''' that path), keeping aside a database already there and putting it back afterwards.
    ''' </summary>
    Public Sub GercekYoldaCalistir(ByVal govde As Action)
        Dim yol As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "welvonex", "BRILALIN", "BRILALIN.mde")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(yol))
        Dim yedek As String = yol & ".testbak"
        If IO.File.Exists(yol) Then IO.File.Move(yol, yedek)
        Try
            YeniVeritabani(yol)
            govde()
        Finally
            BRILALIN.dbT.Close()
            IO.File.Delete(yol)
            If IO.File.Exists(yedek) Then IO.File.Move(yedek, yol)
        End Try
    End Sub

    ''' <summary>Calls a method of the object by name, private ones too.</summary>
    Public Function Cagir(ByVal nesne As Object, ByVal ad As String, ByVal ParamArray args() As Object) As Object
        Dim m As MethodInfo = nesne.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).First(Function(x) x.Name = ad AndAlso x.GetParameters().Length = args.Length)
        Return m.Invoke(nesne, args)
    End Function

    ''' <summary>Reads a field or a control (a WithEvents property) of the object by name, private ones too.</summary>
    Public Function Alan(ByVal nesne As Object, ByVal ad As String) As Object
        Dim p As PropertyInfo = nesne.GetType().GetProperty(ad, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        If p IsNot Nothing Then Return p.GetValue(nesne)
        Return nesne.GetType().GetField(ad, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(nesne)
    End Function

    ''' <summary>The first value of the first row that the SQL returns.</summary>
    Public Function Deger(ByVal sql As String) As Object
        Dim rs As DAO.Recordset = BRILALIN.dbT.OpenRecordset(sql)
        If rs.EOF Then Return Nothing
        Return rs.Fields(0).Value
    End Function
End Module
