' Stand-in for DAO, the Jet database engine's COM library, which this machine cannot have.
' It offers only the calls that the program makes and hands them on to SQLite through
' Mono.Data.Sqlite, turning the Jet SQL that the program sends into SQLite's dialect.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace DAO

    Public Class DBEngine
        Public Function OpenDatabase(ByVal path As String) As Database
            Return New Database(path)
        End Function
    End Class

    Public Class Database
        Friend Connection As SqliteConnection
        Friend ReadOnly Tables As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(CDateFunction))
            SqliteFunction.RegisterFunction(GetType(LikeFunction))
        End Sub

        Public Sub New(ByVal path As String)
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Veritabanı bulunamadı: " & path, path)
            Connection = New SqliteConnection("Data Source=" & path)
            Connection.Open()
            Using cmd As SqliteCommand = MakeCommand("SELECT name FROM sqlite_master WHERE type='table'", Nothing)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    Do While reader.Read()
                        Tables.Add(reader.GetString(0))
                    Loop
                End Using
            End Using
        End Sub

        Public Function OpenRecordset(ByVal sql As String) As Recordset
            Return New Recordset(Me, sql, Nothing)
        End Function

        Public Sub Execute(ByVal sql As String)
            Using cmd As SqliteCommand = MakeCommand(sql, Nothing)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Function CreateQueryDef(ByVal name As String, ByVal sql As String) As QueryDef
            Return New QueryDef(Me, sql)
        End Function

        Public Sub Close()
            Connection.Close()
        End Sub

        Friend Function MakeCommand(ByVal jetSql As String, ByVal parameters As Parameters) As SqliteCommand
            Dim cmd As SqliteCommand = Connection.CreateCommand()
            cmd.CommandText = Jet.Translate(jetSql, parameters)
            If parameters IsNot Nothing Then
                For Each p As Parameter In parameters.List
                    cmd.Parameters.AddWithValue("@" & p.Name, Jet.ToSqlite(p.Value))
                Next
            End If
            Return cmd
        End Function
    End Class

    Public Class QueryDef
        Private ReadOnly db As Database
        Private ReadOnly sql As String
        Public ReadOnly Parameters As Parameters

        Friend Sub New(ByVal db As Database, ByVal sql As String)
            Me.db = db
            Me.sql = sql
            Parameters = New Parameters(sql)
        End Sub

        Public Function OpenRecordset() As Recordset
            Return New Recordset(db, sql, Parameters)
        End Function
    End Class

    Public Class Parameters
        Friend ReadOnly List As New List(Of Parameter)

        Friend Sub New(ByVal sql As String)
            Dim m As Match = Regex.Match(sql, "^\s*PARAMETERS\s+([^;]*);", RegexOptions.IgnoreCase)
            If m.Success Then
                For Each part As String In m.Groups(1).Value.Split(","c)
                    List.Add(New Parameter(part.Trim().Split(" "c)(0)))
                Next
            End If
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                ' An unknown name gives Nothing in this stub, unlike DAO, which raises an "item
                ' not found" error.
                Return List.Find(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Parameter
        Public ReadOnly Name As String
        Public Value As Object

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Recordset
        Private ReadOnly db As Database
        Private ReadOnly table As String
        Private ReadOnly names As New List(Of String)
        Private ReadOnly types As New List(Of String)
        Private ReadOnly rows As New List(Of Object())
        Private ReadOnly rowIds As New List(Of Long)
        Private position As Integer
        Private pending As Dictionary(Of String, Object)
        Private adding As Boolean
        Public ReadOnly Fields As Fields

        Friend Sub New(ByVal db As Database, ByVal jetSql As String, ByVal parameters As Parameters)
            Me.db = db
            Fields = New Fields(Me)
            ' A plain one-table SELECT can be edited: its rows carry their rowid.
            Dim m As Match = Regex.Match(jetSql, "^((?:\s*PARAMETERS[^;]*;)?\s*SELECT\s+)(?!TOP\b)(.*?\sFROM\s+\[?(\w+)\]?(?:\s+(?:WHERE|ORDER)\b.*)?\s*;?\s*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim sql As String = jetSql
            If m.Success AndAlso db.Tables.Contains(m.Groups(3).Value) AndAlso Not Regex.IsMatch(m.Groups(2).Value, "\b(JOIN|GROUP|SELECT)\b|\(", RegexOptions.IgnoreCase) Then
                table = m.Groups(3).Value
                sql = m.Groups(1).Value & "rowid AS [__rowid], " & m.Groups(2).Value
            End If
            Using cmd As SqliteCommand = db.MakeCommand(sql, parameters)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    Dim first As Integer = If(table Is Nothing, 0, 1)
                    For i As Integer = first To reader.FieldCount - 1
                        names.Add(reader.GetName(i))
                        types.Add(reader.GetDataTypeName(i))
                    Next
                    Do While reader.Read()
                        Dim values(names.Count - 1) As Object
                        For i As Integer = 0 To names.Count - 1
                            values(i) = reader.GetValue(i + first)
                        Next
                        rows.Add(values)
                        If table IsNot Nothing Then rowIds.Add(reader.GetInt64(0))
                    Loop
                End Using
            End Using
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return position >= rows.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount() As Integer
            Get
                ' Every row is read when the recordset opens, so this is the full count at once,
                ' unlike a DAO dynaset or snapshot, whose count covers only the records reached
                ' until MoveLast.
                Return rows.Count
            End Get
        End Property

        Public Sub MoveFirst()
            position = 0
        End Sub

        Public Sub MoveNext()
            ' Moving past the last row raises no error here and only leaves EOF true, unlike DAO,
            ' which raises a "no current record" error.
            position += 1
        End Sub

        Public Sub Edit()
            pending = New Dictionary(Of String, Object)
            adding = False
        End Sub

        Public Sub AddNew()
            pending = New Dictionary(Of String, Object)
            adding = True
        End Sub

        Public Sub Update(Optional ByVal type As Integer = 1, Optional ByVal force As Boolean = False)
            ' Both arguments are ignored, and an Update with no Edit or AddNew before it returns
            ' quietly, where DAO raises an error for an Update without Edit or AddNew.
            If pending Is Nothing OrElse pending.Count = 0 Then Exit Sub
            Dim cols As New List(Of String)(pending.Keys)
            Dim sql As String
            If adding Then
                sql = "INSERT INTO [" & table & "] ([" & String.Join("], [", cols) & "]) VALUES (@" & String.Join(", @", cols) & ")"
            Else
                sql = "UPDATE [" & table & "] SET " & String.Join(", ", cols.ConvertAll(Function(c) "[" & c & "] = @" & c)) & " WHERE rowid = @__rowid"
            End If
            Using cmd As SqliteCommand = db.Connection.CreateCommand()
                cmd.CommandText = sql
                For Each c As String In cols
                    cmd.Parameters.AddWithValue("@" & c, Jet.ToSqlite(pending(c)))
                Next
                If Not adding Then
                    cmd.Parameters.AddWithValue("@__rowid", rowIds(position))
                    For Each c As String In cols
                        rows(position)(IndexOf(c)) = pending(c)
                    Next
                End If
                cmd.ExecuteNonQuery()
            End Using
            pending = Nothing
        End Sub

        Public Sub Delete()
            Using cmd As SqliteCommand = db.Connection.CreateCommand()
                cmd.CommandText = "DELETE FROM [" & table & "] WHERE rowid = @__rowid"
                cmd.Parameters.AddWithValue("@__rowid", rowIds(position))
                ' The row stays in this recordset's list and can still be read, unlike DAO, where
                ' a deleted record is no longer current and reading it raises an error.
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Friend Function IndexOf(ByVal name As String) As Integer
            Dim i As Integer = names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New ArgumentException("Bu koleksiyonda öğe bulunamadı: " & name)
            Return i
        End Function

        Friend ReadOnly Property FieldCount() As Integer
            Get
                Return names.Count
            End Get
        End Property

        Friend Function FieldName(ByVal index As Integer) As String
            Return names(index)
        End Function

        Friend Function GetValue(ByVal index As Integer) As Object
            If pending IsNot Nothing AndAlso pending.ContainsKey(names(index)) Then Return pending(names(index))
            ' With no current row this gives DBNull rather than DAO's "no current record" error.
            If adding OrElse position >= rows.Count Then Return DBNull.Value
            Return rows(position)(index)
        End Function

        ' Like Jet, a value is turned into the column's own type as it is written: text typed into a
        ' box becomes money or a number in the current culture.
        Friend Sub SetValue(ByVal index As Integer, ByVal value As Object)
            ' Setting a value without Edit or AddNew starts an edit here, where DAO raises an
            ' error asking for Edit or AddNew first.
            If pending Is Nothing Then Edit()
            pending(names(index)) = Jet.Coerce(value, types(index))
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly rs As Recordset

        Friend Sub New(ByVal rs As Recordset)
            Me.rs = rs
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Return New Field(rs, rs.IndexOf(name))
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Field
            Get
                Return New Field(rs, index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return rs.FieldCount
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly rs As Recordset
        Private ReadOnly index As Integer

        Friend Sub New(ByVal rs As Recordset, ByVal index As Integer)
            Me.rs = rs
            Me.index = index
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return rs.FieldName(index)
            End Get
        End Property

        Public Property Value() As Object
            Get
                Return rs.GetValue(index)
            End Get
            Set(ByVal v As Object)
                rs.SetValue(index, v)
            End Set
        End Property
    End Class

    ' Jet's CDate inside SQL: reads a date written by this stand-in, or text in the current culture,
    ' and gives the stored form back, so that a stored day and CDate of the same day compare equal.
    <SqliteFunction(Name:="CDate", Arguments:=1, FuncType:=FunctionType.Scalar)> _
    Public Class CDateFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Dim text As String = Convert.ToString(args(0), CultureInfo.CurrentCulture)
            Dim d As Date
            If Not Date.TryParseExact(text, {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                d = Date.Parse(text, CultureInfo.CurrentCulture)
            End If
            Return Jet.ToSqlite(d)
        End Function
    End Class

    ' Jet's LIKE ignores case in the current culture, so "ALİ" finds "Ali" in tr-TR; SQLite's own
    ' LIKE ignores the case of ASCII letters only.
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)> _
    Public Class LikeFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse args(1) Is Nothing OrElse TypeOf args(0) Is DBNull OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
            Dim pattern As String = "^" & Regex.Escape(Convert.ToString(args(0), CultureInfo.InvariantCulture).ToUpper(CultureInfo.CurrentCulture)).Replace("%", ".*").Replace("_", ".") & "$"
            Return If(Regex.IsMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture).ToUpper(CultureInfo.CurrentCulture), pattern, RegexOptions.Singleline), 1L, 0L)
        End Function
    End Class

    Friend Module Jet
        ' Turns the Jet SQL that the program sends into SQLite's: drops the PARAMETERS clause and
        ' names its parameters with @, turns & into ||, "text" into 'text', the * and ? wildcards
        ' inside quoted text into % and _, and TOP n into LIMIT n at the end of its SELECT.
        Function Translate(ByVal sql As String, ByVal parameters As Parameters) As String
            sql = Regex.Replace(sql, "^\s*PARAMETERS\s+[^;]*;", "", RegexOptions.IgnoreCase)
            Dim names As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            If parameters IsNot Nothing Then
                For Each p As Parameter In parameters.List
                    names.Add(p.Name)
                Next
            End If
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            Do While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = """"c Then
                    ' A quoted text, with its doubled quotes, becomes a single-quoted SQLite text.
                    Dim body As New StringBuilder
                    i += 1
                    Do While i < sql.Length
                        If sql(i) = c Then
                            If i + 1 < sql.Length AndAlso sql(i + 1) = c Then
                                body.Append(c)
                                i += 2
                                Continue Do
                            End If
                            Exit Do
                        End If
                        body.Append(sql(i))
                        i += 1
                    Loop
                    i += 1
                    sb.Append("'"c).Append(body.ToString().Replace("'", "''").Replace("*"c, "%"c).Replace("?"c, "_"c)).Append("'"c)
                ElseIf c = "["c Then
                    Dim e As Integer = sql.IndexOf("]"c, i)
                    sb.Append(sql, i, e - i + 1)
                    i = e + 1
                ElseIf c = "&"c Then
                    sb.Append("||")
                    i += 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim s As Integer = i
                    Do While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "."c)
                        i += 1
                    Loop
                    Dim word As String = sql.Substring(s, i - s)
                    If names.Contains(word) Then
                        sb.Append("@").Append(word)
                    Else
                        sb.Append(word)
                    End If
                Else
                    sb.Append(c)
                    i += 1
                End If
            Loop
            Return MoveTop(sb.ToString())
        End Function

        Private Function MoveTop(ByVal sql As String) As String
            Dim m As Match = Regex.Match(sql, "\bSELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If Not m.Success Then Return sql
            Dim depth As Integer = 0
            Dim e As Integer = m.Index + m.Length
            Do While e < sql.Length
                If sql(e) = "("c Then depth += 1
                If sql(e) = ")"c Then
                    If depth = 0 Then Exit Do
                    depth -= 1
                End If
                e += 1
            Loop
            Dim rest As String = sql.Substring(e)
            Dim body As String = sql.Substring(m.Index + m.Length, e - m.Index - m.Length).TrimEnd()
            Dim semicolon As Boolean = body.EndsWith(";")
            If semicolon Then body = body.TrimEnd(";"c)
            Return MoveTop(sql.Substring(0, m.Index) & "SELECT " & body & " LIMIT " & m.Groups(1).Value & If(semicolon, ";", "") & rest)
        End Function

        ' Values bound for SQLite: dates in the one text form that CDate gives back, money and
        ' numbers as numbers, whatever the culture.
        Function ToSqlite(ByVal value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is Date Then
                Dim d As Date = CDate(value)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
                Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            End If
            If TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return Convert.ToDouble(value)
            Return value
        End Function

        Function Coerce(ByVal value As Object, ByVal declared As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Select Case declared.ToUpperInvariant()
                Case "CURRENCY", "MONEY", "DECIMAL"
                    Return CDec(value)
                Case "DOUBLE", "REAL", "FLOAT"
                    Return CDbl(value)
                Case "INTEGER", "INT", "LONG", "SMALLINT", "SHORT"
                    Return CLng(value)
                Case "DATETIME", "DATE"
                    Return CDate(value)
                Case "TEXT", "VARCHAR", "MEMO"
                    Return CStr(value)
            End Select
            Return value
        End Function
    End Module
End Namespace
