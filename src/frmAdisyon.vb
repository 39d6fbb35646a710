Public Class frmAdisyon
    ''' <summary>
    ''' Stays zero until the caller sets SatisId, which must happen before the form is shown because
    ''' Load reads it.
    ''' </summary>
    Private _SatisId As Integer = 0

    Public Property SatisId() As Integer
        Get
            Return _SatisId
        End Get
        Set(ByVal value As Integer)
            _SatisId = value
        End Set
    End Property

    Private Sub frmAdisyon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Crystal Reports
        Dim dtsV3 As DataSet
        Dim crds As New Adisyon

        ' The id is joined into the query text. The report is then printed directly and the form
        ' closes at once without staying open.
        dtsV3 = VeriRaporIliski.DataSetProc("SELECT * FROM SatisDetay WHERE SatisID=" & _SatisId.ToString + ";", "SatisDetay")
        crds.SetDataSource(dtsV3)

        crvMain.ReportSource = crds
        crvMain.PrintReport()
        Me.Close()
    End Sub
End Class
