Partial Public Class DataSet2
    Partial Public Class SatislarKisiler2ListeDataTable

    End Class

End Class
