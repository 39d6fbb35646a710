Imports System.Data.OleDb
Imports System.Drawing.Color

Partial Public Class MMEx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared handler for the cashier list, the four period radio buttons and the filter button;
    ''' changing the period raises CheckedChanged twice, once for each affected button, and the
    ''' empty body ignores every call.
    ''' </summary>
    Private Sub ListStokHareketleri(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSHKasiyer.SelectedIndexChanged, optSHTumu.CheckedChanged, optSHBugunku.CheckedChanged, optSHBuAyki.CheckedChanged, optSHBuHaftaki.CheckedChanged, cSHSatislarFiltre.Click

    End Sub
End Class
