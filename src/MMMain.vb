<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MMMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Menu_Kisayollar_SatisTamamla As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Kisayollar_SatisIptal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Kisayollar_SonrakiSepet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Kisayollar_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Yardim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Yardim_Icindekiler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Yardim_Lisanslama As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Yardim_Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Yardim_BRILALINHakkinda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Hiddens As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Hiddens_LisansAnahtariniKaldir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_Raporlar_MusteriListesi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_Raporlar_StokListesi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_Raporlar_Diger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_Satislar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_Kulanicilar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Hiddens_ResetAdminPwd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dosya_Menu_KullaniciDegistir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_StokHareketleri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Yardim_GenelAyarlar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Dosya_AylikUrunIstatistikleri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' There is one such column per basket, but the basket 1 column uses the prefix sh rather than
    ''' ch, so search under both prefixes when tracing these columns.
    ''' </summary>
    Friend WithEvents shGelisFiyati1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGelisFiyati3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGelisFiyati4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGelisFiyati2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Menu_Yardim_Yedekleme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wb468 As System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' Each array is declared with upper bound 3, so it has four slots indexed 0 to 3, one for each
    ''' basket. Every slot starts as Nothing and must be given a control before code indexes into
    ''' it, or a NullReferenceException follows. All five names in this one declaration share the As
    ''' TextBox type. These arrays are Public, unlike the button, label and list arrays below, so
    ''' code outside this form can reach a basket's text boxes.
    ''' </summary>
    Public tAdSoyad(3), tTel(3), tBarkod(3), tMiktar(3), tGenelToplam(3) As TextBox
    ''' <summary>
    ''' These use the same four-slot layout as the text box arrays but are Private, so only code in
    ''' this class can reach a basket's buttons.
    ''' </summary>
    Private cUrunEkle(3), cSatisTamamla(3), cUrunCikart(3), cSatisIptal(3) As Button
    Private lInfo(3) As Label
    ''' <summary>
    ''' For a single basket index to select a matching set of controls, slot n here must refer to
    ''' the same basket as slot n in the text box, button and label arrays.
    ''' </summary>
    Private lSepet(3) As ListView
    ''' <summary>
    ''' The value starts as True. Because this is a field initializer, it is set before the
    ''' constructor body runs, and so before InitializeComponent creates the controls. Event
    ''' handlers that fire while the controls are being set up can therefore check it.
    ''' </summary>
    Private FormIsLoading As Boolean = True
    ''' <summary>
    ''' Decimal keeps money sums exact in base ten. For example, 0.1 added ten times gives exactly
    ''' 1, where Double would not. Like any Decimal field, it starts at 0.
    ''' </summary>
    Private satisKari As Decimal

    ''' <summary>
    ''' InitializeComponent must run first: until it does, every WithEvents control field above is
    ''' Nothing, and any access to a control, including through the basket arrays, would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal runs even if disposing the component
        ' container throws.
        Try
            ' disposing is True only for an explicit Dispose call, not during finalization, so
            ' managed components are released only then. The Nothing check covers a form whose
            ' components container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Disposing the base Form also disposes its child controls, so the controls declared
            ' above need no separate disposal here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
