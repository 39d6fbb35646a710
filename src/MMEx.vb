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
    ''' <summary>
    ''' A Button raises Click when pressed with the mouse or keyboard, and also when PerformClick is
    ''' called from code.
    ''' </summary>
    Friend WithEvents cSatisYazdir As System.Windows.Forms.Button

    ''' <summary>
    ''' A field declared with Dim at class level is Private to the form. It starts at -1 for every
    ''' new form instance and keeps its value across handlers until something assigns it.
    ''' </summary>
    Dim EditMusID As Long = -1
    ''' <summary>
    ''' Starts True for each new instance of the form. Any handler that checks it runs with the
    ''' initial value until the flag is changed.
    ''' </summary>
    Dim FormIsLoading As Boolean = True
    ''' <summary>
    ''' With no As clause, this field is typed Boolean when Option Infer is On and Object when it is
    ''' Off. In the Object case comparisons with it are late-bound.
    ''' </summary>
    Dim ListEver = False
    ''' <summary>
    ''' These query-text fields start as Nothing. In VB, comparing Nothing to "" with = yields True,
    ''' but calling a member such as Length or Trim on Nothing throws a NullReferenceException.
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
    ''' InitializeComponent must be the first call here. Code placed after it can rely on the
    ''' WithEvents control fields being assigned, and code placed before it would see them as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees the base Form disposal runs even if disposing the component
        ' container throws, so window handles and child controls are still released.
        Try
            ' The disposing flag is False when called from a finalizer, and managed objects must
            ' not be touched then. The container may be Nothing when no component requiring it was
            ' added, so both checks are needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Calling the base implementation last disposes the form's own controls and handle
            ' after the components container has been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
