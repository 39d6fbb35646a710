' Defines the partial class of a Windows Forms main window, with its designer fields, constructor
' and disposal. Its menu items, column headers, logo picture box and web browser are WithEvents
' fields, so handlers can bind to them with Handles clauses. Four-slot arrays of text boxes,
' buttons, labels and list views are kept in parallel, so one basket index selects a matching set
' of controls. The constructor builds the controls through InitializeComponent, and Dispose
' releases the components container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MMMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from other code in the same assembly. WithEvents
    ''' re-attaches Handles-bound handlers whenever a field is reassigned.
    ''' </summary>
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
    Friend WithEvents chGelisFiyati1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGelisFiyati3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGelisFiyati4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGelisFiyati2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Menu_Yardim_Yedekleme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wb468 As System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' A bound of 3 gives four elements, indexed 0 to 3. Each element stays Nothing until code
    ''' assigns a control to it.
    ''' </summary>
    Public tAdSoyad(3), tTel(3), tBarkod(3), tMiktar(3), tGenelToplam(3) As TextBox
    Private cUrunEkle(3), cSatisTamamla(3), cUrunCikart(3), cSatisIptal(3) As Button
    Private lInfo(3) As Label
    ''' <summary>
    ''' For a single basket index to select a matching set of controls, slot n here must refer to
    ''' the same basket as slot n in the text box, button and label arrays.
    ''' </summary>
    Private lSepet(3) As ListView
    ''' <summary>
    ''' Starts as True when the form object is created.
    ''' </summary>
    Private FormIsLoading As Boolean = True
    ''' <summary>
    ''' A Decimal field starts at 0.
    ''' </summary>
    Private satisKari As Decimal

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose, not on the finalizer
            ' path. The Nothing check covers forms with no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
