''' <summary>
''' The receipt report: the lines of one sale from the saved query SatisDetay.
''' </summary>
Public Class Adisyon
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
