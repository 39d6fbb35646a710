''' <summary>
''' Fills the data of the reports from the database.
''' </summary>
Public Class VeriRaporIliski

    ''' <summary>A DataSet with one table of that name, holding the rows and columns that the SQL returns.</summary>
    Public Shared Function DataSetProc(ByVal SQL As String, ByVal TabloAdi As String) As DataSet
        Dim ds As New DataSet
        Dim tablo As DataTable = ds.Tables.Add(TabloAdi)
        Dim rs As DAO.Recordset = dbT.OpenRecordset(SQL)
        For i As Integer = 0 To rs.Fields.Count - 1
            tablo.Columns.Add(rs.Fields(i).Name, GetType(Object))
        Next
        Do Until rs.EOF
            Dim satir As DataRow = tablo.NewRow()
            For i As Integer = 0 To rs.Fields.Count - 1
                satir(i) = rs.Fields(i).Value
            Next
            tablo.Rows.Add(satir)
            rs.MoveNext()
        Loop
        Return ds
    End Function
End Class
