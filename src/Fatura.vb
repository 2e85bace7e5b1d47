' Declares the designer half of the partial Fatura form for Windows CE. The constructor builds the
' controls through InitializeComponent, and the Dispose override releases the designer container
' before handing off to the base Form. The WithEvents fields hold the controls, menu items,
' timers, binding sources and typed table adapters. The long run of private and public fields
' holds totals, label and value strings and flags that any other part of the same class can read
' and write. All of them are instance fields, except the Shared serial port, so each open form
' keeps its own copy for as long as it lives.
Imports System.Data.SqlClient
Imports Microsoft.WindowsCE.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first; until a WithEvents field is assigned it is Nothing, and
    ''' its Handles clauses stay detached, so no control can be touched before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called explicitly, not from the finalizer, so
        ' managed components are released only then; components stays Nothing when the designer
        ' added nothing needing the container, hence the IsNot Nothing check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases so the Form releases its own window handle even when
        ' disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach automatically whenever the field is assigned, and
    ''' reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents pnlbarkod As System.Windows.Forms.Panel
    Friend WithEvents btnbarkodkapat As System.Windows.Forms.Button
    Friend WithEvents txtbarkodu As System.Windows.Forms.TextBox
    Friend WithEvents txtcarpan As System.Windows.Forms.TextBox
    Friend WithEvents btnbarkod As System.Windows.Forms.Button
    Friend WithEvents rdfatura As System.Windows.Forms.RadioButton
    Friend WithEvents rdsiparis As System.Windows.Forms.RadioButton
    Friend WithEvents lblsonbarkod As System.Windows.Forms.Label
    Friend WithEvents lblsonmiktar As System.Windows.Forms.Label
    ''' <summary>
    ''' The three DataGridTextBoxColumn fields are column styles, not controls, and have effect only
    ''' once they are added to a grid's table style.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents btnsonduzelt As System.Windows.Forms.Button
    Friend WithEvents TBLSABITLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSABITLERTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtekisktutar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtekisktutar3 As System.Windows.Forms.TextBox
    Friend WithEvents txtekisktutar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents txttaksittutar As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LinkZiyaret As System.Windows.Forms.LinkLabel
    Friend WithEvents btyaz2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnyaz1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkdahiliyazici As System.Windows.Forms.CheckBox
    Friend WithEvents txttevkifattutari As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txttevkifatorani As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both timers are System.Windows.Forms.Timer, so their Tick events run on the form's UI thread
    ''' and can touch controls directly.
    ''' </summary>
    Friend WithEvents tmrklavye As System.Windows.Forms.Timer
    Friend WithEvents btnRut As System.Windows.Forms.Button
    Friend WithEvents TBLKAMPANYALISTOKTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKAMPANYALISTOKTableAdapter
    Friend WithEvents TBLKAMPANYALISTOKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimerAcikKalma As System.Windows.Forms.Timer
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TblstokharTableAdapter1 As DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter

    ''' <summary>
    ''' MsgWindow comes from Microsoft.WindowsCE.Forms; it is a hidden window whose WndProc can be
    ''' overridden to receive Windows messages sent to its handle.
    ''' </summary>
    Private MsgWin As MsgWindow
    ''' <summary>
    ''' Flags here are strings rather than Booleans, so any test against them must match the exact
    ''' text, including case, of the default shown.
    ''' </summary>
    Public KlavyeAcilacakMi As String = "Evet"
    Public FormTuru As String
    Public FiyatGrup As String
    Public islem As String = "incele"
    Public KampanyaCariAlanDegeri As String = ""
    ''' <summary>
    ''' Integer fields like this one start at zero; code that reads them before they are set sees 0,
    ''' not a missing value.
    ''' </summary>
    Public FisIslemNo As Integer
    Private BulunanBirimAdi As String = ""
    ''' <summary>
    ''' These Double totals all start at 0.0; Double cannot hold most decimal fractions exactly, so
    ''' money sums built from them can carry small binary rounding differences.
    ''' </summary>
    Private Tutar As Double
    Private EkIsk1Tutar As Double
    Private EkIsk2Tutar As Double
    Private EkIsk3Tutar As Double
    Private EkIskTutar As Double
    Private SatirIskTutar As Double
    Private IskliTutar As Double
    Private KdvTutar As Double
    Private TevkifatTutar As Double
    Private GenelTutar As Double
    Private KaydaUygun As Integer
    Public AcikKalmaSn As Integer


    ''' <summary>
    ''' Shared means one port object serves every Fatura instance at once; it is not in components,
    ''' so the Dispose override above never closes it.
    ''' </summary>
    Private Shared yaziciportu As System.IO.Ports.SerialPort

    'Standart Basliklar
    Private B1Baslik As String
    ''' <summary>
    ''' B1 through B30 each have a Baslik and a matching Veri string, thirty pairs that start as
    ''' Nothing until assigned.
    ''' </summary>
    Private B2Baslik As String
    Private B3Baslik As String
    Private B4Baslik As String
    Private B5Baslik As String
    Private B6Baslik As String
    Private B7Baslik As String
    Private B8Baslik As String
    Private B9Baslik As String
    Private B10Baslik As String
    Private B11Baslik As String
    Private B12Baslik As String
    Private B13Baslik As String
    Private B14Baslik As String
    Private B15Baslik As String
    Private B16Baslik As String
    Private B17Baslik As String
    Private B18Baslik As String
    Private B19Baslik As String
    Private B20Baslik As String
    Private B21Baslik As String
    Private B22Baslik As String
    Private B23Baslik As String
    Private B24Baslik As String
    Private B25Baslik As String
    Private B26Baslik As String
    Private B27Baslik As String
    Private B28Baslik As String
    Private B29Baslik As String
    Private B30Baslik As String

    'Standart Veriler
    Private B1Veri As String
    Private B2Veri As String
    Private B3Veri As String
    Private B4Veri As String
    Private B5Veri As String
    Private B6Veri As String
    Private B7Veri As String
    Private B8Veri As String
    Private B9Veri As String
    Private B10Veri As String
    Private B11Veri As String
    Private B12Veri As String
    Private B13Veri As String
    Private B14Veri As String
    Private B15Veri As String
    Private B16Veri As String
    Private B17Veri As String
    Private B18Veri As String
    Private B19Veri As String
    Private B20Veri As String
    Private B21Veri As String
    Private B22Veri As String
    Private B23Veri As String
    Private B24Veri As String
    Private B25Veri As String
    Private B26Veri As String
    Private B27Veri As String
    Private B28Veri As String
    Private B29Veri As String
    Private B30Veri As String


    'Sozlesme Basliklari
    Private S1Baslik As String
    ''' <summary>
    ''' The S group holds eleven Baslik and Veri pairs, in the same Baslik and Veri scheme as the B
    ''' group.
    ''' </summary>
    Private S2Baslik As String
    Private S3Baslik As String
    Private S4Baslik As String
    Private S5Baslik As String
    Private S6Baslik As String
    Private S7Baslik As String
    Private S8Baslik As String
    Private S9Baslik As String
    Private S10Baslik As String
    Private S11Baslik As String

    'Sozlesme Verileri
    Private S1Veri As String
    Private S2Veri As String
    Private S3Veri As String
    Private S4Veri As String
    Private S5Veri As String
    Private S6Veri As String
    Private S7Veri As String
    Private S8Veri As String
    Private S9Veri As String
    Private S10Veri As String
    Private S11Veri As String

    'Ambalaj Basliklari
    Private A1Baslik As String
    ''' <summary>
    ''' The A group holds twenty-five pairs; VB identifiers ignore case, so A24BAslik can be
    ''' referred to with any casing.
    ''' </summary>
    Private A2Baslik As String
    Private A3Baslik As String
    Private A4Baslik As String
    Private A5Baslik As String
    Private A6Baslik As String
    Private A7Baslik As String
    Private A8Baslik As String
    Private A9Baslik As String
    Private A10Baslik As String
    Private A11Baslik As String
    Private A12Baslik As String
    Private A13Baslik As String
    Private A14Baslik As String
    Private A15Baslik As String
    Private A16Baslik As String
    Private A17Baslik As String
    Private A18Baslik As String
    Private A19Baslik As String
    Private A20Baslik As String
    Private A21Baslik As String
    Private A22Baslik As String
    Private A23Baslik As String
    Private A24BAslik As String
    Private A25Baslik As String

    'Ambalaj Verileri
    Private A1Veri As String
    Private A2Veri As String
    Private A3Veri As String
    Private A4Veri As String
    Private A5Veri As String
    Private A6Veri As String
    Private A7Veri As String
    Private A8Veri As String
    Private A9Veri As String
    Private A10Veri As String
    Private A11Veri As String
    Private A12Veri As String
    Private A13Veri As String
    Private A14Veri As String
    Private A15Veri As String
    Private A16Veri As String
    Private A17Veri As String
    Private A18Veri As String
    Private A19Veri As String
    Private A20Veri As String
    Private A21Veri As String
    Private A22Veri As String
    Private A23Veri As String
    Private A24Veri As String
    Private A25Veri As String

    Private yazi As String 'Yazicidan yazdirilacak mesaj bu degiskene veriliyor
    Private sozcuk As String 'Yazici mesajlarının kayıt edildiği bölüm

    Private sonuc As Integer
    Private barkodbirimi As String
    Private GC As String
    Public fiyatkdvgrup As String

    Private UrunBarkodu As String
    Private UrunTipi As String
    Private UrunKodu As String
    Private UrunBarkodMiktariANA As String
    Private UrunBarkodMiktariKUSURAT As String

    ''' <summary>
    ''' Working values for one line's calculation; they are fields rather than locals, so they keep
    ''' their last values between calls until reassigned.
    ''' </summary>
    Private satirisktutari As Double
    Private ekisktutari As Double
    Private miktari As Double
    Private carpan As Double
    Private faturamiktari As Double
    Private birimfiyat As Double
    Private kdvsi As Double
    Private kdvorani As Double

    Private isk1 As Double
    Private isk1t As Double
    Private isk1litutar As Double

    Private isk2 As Double
    Private isk2t As Double
    Private isk2litutar As Double

    Private isk3 As Double
    Private isk3t As Double
    Private isk3lututar As Double

    Private isk4 As Double
    Private isk4t As Double
    Private isk4lututar As Double


    Private ekisk1 As Double
    Private ekisk1t As Double

    Private ekisk2 As Double
    Private ekisk2t As Double

    Private ekisk3 As Double
    Private ekisk3t As Double

    Private ekisk1litutar As Double
    Private ekisk2litutar As Double
    Private ekisk3lututar As Double

    Private hesaplanacaktutar As Double
    Private kdvsizbirimfiyat As Double
    Private kdvlibirimfiyat As Double

    Private isksiztutar As Double

    Private stkdvtutar As Double
    Private stgeneltutar As Double
    Private ListedeVarmi As String
    ''' <summary>
    ''' Starts at 0 rather than -1, so before anything is chosen it still points at the first index.
    ''' </summary>
    Private Sonsecilen As Integer = 0

    ''' <summary>
    ''' Initialised to 100 here; since it is not a constant, any code in the class may change it at
    ''' run time.
    ''' </summary>
    Private maxsatirsayisi As Integer = 100
    ''' <summary>
    ''' FaturaKapatilacak and CariKilitli both start as "H" and use the same single-letter string
    ''' convention.
    ''' </summary>
    Private FaturaKapatilacak As String = "H"
    Private StokKodu As String
    Private OncekiEkIsk3 As Double
    Private MUSKOD As String
    Private VardiyaNo As String
    Private ISLEMNO As Integer
    Private DovizKuru As Double
    Public IslemCariNo As Integer
    ''' <summary>
    ''' Both address numbers start at 1, not 0, so code that reads them before they are set gets 1.
    ''' </summary>
    Public AdresNo As Integer = 1
    Public PckCariAdresNo As Integer = 1
    ''' <summary>
    ''' Created with no connection string; SunucuyaYaz makes it for the central server before the
    ''' writes use it. It is a SqlClient connection, not a SQL Server Compact one. It is not in
    ''' components, so the Dispose override does not close it.
    ''' </summary>
    Private sqlbaglanti As New SqlConnection
    ''' <summary>
    ''' Four Matrah and Tutar pairs of Doubles, grouped by the number in their names; every one
    ''' starts at zero.
    ''' </summary>
    Private Kdv1Matrah As Double
    Private Kdv1Tutar As Double
    Private Kdv8Matrah As Double
    Private Kdv8Tutar As Double
    Private Kdv18Matrah As Double
    Private Kdv18Tutar As Double
    Private Kdv0Matrah As Double
    Private Kdv0Tutar As Double

    Public CariKilitli As String = "H"
    Private anabirimmiktar As Double
    Private birimadi As String = ""


    Private AdresSart As String = ""

    ''' <summary>
    ''' A Const is fixed when the code is built, so PRT_ERROR is always -1 and cannot be reassigned.
    ''' </summary>
    Private Const PRT_ERROR As Integer = -1
    ''' <summary>
    ''' Starts False for every new form instance.
    ''' </summary>
    Private Kaydedildi As Boolean = False
End Class
