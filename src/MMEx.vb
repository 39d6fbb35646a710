' A Windows Forms form, split across partial class files, that declares grid column, grid, text
' box and button fields for its controls and keeps per-instance state: an edit ID, a form-loading
' flag, three SQL strings and four data-loading flags. All field initializers run before the
' constructor body, so every flag is already set when InitializeComponent builds the controls.
' Dispose releases the components container before handing off to the base form.
Imports System.ComponentModel
Imports System.Globalization.CultureInfo
Imports System.Diagnostics
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Ionic.Zip


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MMEx
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these fields through Handles clauses, and they
    ''' stay attached when a field is reassigned.
    ''' </summary>
    Friend WithEvents DGSatisDetaylari_BarkodNumarasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatisDetaylari_UrunAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatisDetaylari_Miktar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatisDetaylari_GelisFiyati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatisDetaylari_BirimFiyat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatisKari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GelisFiyati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tKarToplami As System.Windows.Forms.TextBox
    Friend WithEvents DGUrunler As System.Windows.Forms.DataGridView
    Friend WithEvents DGUrunler_Barkod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGUrunler_UrunAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGUrunler_Stokta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGUrunler_BirimFiyat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGUrunler_GelisFiyati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGUrunler_Kategori As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatislar_SatisNumarasi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatislar_Tarihi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatislar_AdSoyad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatislar_SatisKari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGSatislar_Toplam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGStokHareketleri_Tarih As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGStokHareketleri_Barkod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGStokHareketleri_UrunAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGStokHareketleri_Miktar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGStokHareketleri_Toplam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cSatisYazdir As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts at -1 on every new instance, so code can compare against -1 to tell whether it has
    ''' been set since then.
    ''' </summary>
    Dim EditMusID As Long = -1
    Dim FormIsLoading As Boolean = True
    ''' <summary>
    ''' With no As clause, this is Boolean when Option Infer is On and Object when it is Off.
    ''' </summary>
    Dim ListEver = False
    ''' <summary>
    ''' These String fields are Nothing until some code assigns them.
    ''' </summary>
    Dim ExSQL As String
    Dim ExSHSQL As String
    Dim ExUISQL As String
    ''' <summary>
    ''' These four flags all start True on each new form instance. While a flag is True, grid events
    ''' fired by programmatic filling can be told apart from user actions.
    ''' </summary>
    Dim SHareketlerDataLoading As Boolean = True
    Dim SatislarDataLoading As Boolean = True
    Dim UrunlerDataLoading As Boolean = True
    Dim MusterilerDataLoading As Boolean = True

    ''' <summary>
    ''' Field initializers run before this body, so any events raised while InitializeComponent
    ''' fills the controls already see all loading flags True.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even when disposing the components container throws.
        Try
            ' When disposing is False, the call comes from finalization and other managed objects
            ' must not be touched; components stays Nothing if nothing was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and disposes the child controls in its
            ' Controls collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
