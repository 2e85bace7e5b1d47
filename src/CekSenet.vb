' Declares the designer-generated half of a Windows Forms form for a Windows CE device. It holds
' image toolbar buttons, a three-page tab control, two bound data grids with their table styles,
' and a panel with date pickers, text boxes and radio buttons. It also holds a context menu and
' the soft input panel. Each control field is Nothing until the constructor runs
' InitializeComponent, so form code must not touch them earlier. Plain fields beside the controls
' keep the form's working state, along with one SerialPort field shared by every instance. Dispose
' frees the component container before handing off to the base form.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CekSenet
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each btn-prefixed field except btnsunucuyaz is a PictureBox used as a clickable image, and
    ''' WithEvents is what lets Handles clauses in the class attach to their events.
    ''' </summary>
    Friend WithEvents btnsil As System.Windows.Forms.PictureBox
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnyeni As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnkaydet As System.Windows.Forms.PictureBox
    Friend WithEvents tabceksenet As System.Windows.Forms.TabControl
    Friend WithEvents tabliste As System.Windows.Forms.TabPage
    Friend WithEvents tabdetay As System.Windows.Forms.TabPage
    Friend WithEvents tabsenetler As System.Windows.Forms.TabPage
    Friend WithEvents usttuspanel As System.Windows.Forms.Panel
    Friend WithEvents btnsatirsil As System.Windows.Forms.PictureBox
    Friend WithEvents btnsatirekle As System.Windows.Forms.PictureBox
    Friend WithEvents usttusresim As System.Windows.Forms.PictureBox
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLCEKSENETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCEKSENETTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLCEKSENETTableAdapter
    Friend WithEvents TBLCEKSENETDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLCEKSENETTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents txtcariadi As System.Windows.Forms.TextBox
    Friend WithEvents txtcarikodu As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtbordrono As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbturu As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TarihDateTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnara As System.Windows.Forms.PictureBox
    Friend WithEvents TBLBORDROBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLBORDROTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLBORDROTableAdapter
    Friend WithEvents TBLBORDRODataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLBORDROTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbltoplam As System.Windows.Forms.Label
    ''' <summary>
    ''' TBLCEKSENETDataGrid1 has its own table style field, separate from the one for
    ''' TBLCEKSENETDataGrid, so the two grids can be laid out independently.
    ''' </summary>
    Friend WithEvents TBLCEKSENETDataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents TBLCEKSENETTableStyleDataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents sagmenu As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents pnltahsilat As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dttahsilattarihi As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttahsilattutar As System.Windows.Forms.TextBox
    Friend WithEvents lblparcalibakiye As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdvisa As System.Windows.Forms.RadioButton
    Friend WithEvents rdnakit As System.Windows.Forms.RadioButton
    Friend WithEvents btntahsilat As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnltop As System.Windows.Forms.Panel
    Friend WithEvents txtadibul As System.Windows.Forms.TextBox
    Friend WithEvents txtkodbul As System.Windows.Forms.TextBox
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    ''' <summary>
    ''' btnsunucuyaz is declared as a MenuItem, unlike the PictureBox btn fields, so it raises menu
    ''' Click events rather than control clicks.
    ''' </summary>
    Friend WithEvents btnsunucuyaz As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' This flag is a String rather than a Boolean and starts as Evet, so any test of it must
    ''' compare against that exact text.
    ''' </summary>
    Public KlavyeAcilacakMi As String = "Evet"
    ''' <summary>
    ''' islem starts as incele and ISLEMNO starts at 0 until code in the class assigns them.
    ''' </summary>
    Dim islem As String = "incele"
    Public AktifIslemNo As Integer
    Private KaydaUygun As Integer
    Dim ISLEMNO As Integer = 0
    Private MUSNO As Integer
    Private BORDRONO As Integer
    Private PORTFOYNO As Integer
    Private VardiyaNo As String
    Private DovizKuru As Double
    Private MUSKOD As String
    Private DepartmanAdi As String
    Private DepartmanDuzeyi As String
    Private DepartmanKodu As String
    ''' <summary>
    ''' The field is Shared, so all open CekSenet instances reference one SerialPort object, and
    ''' opening or closing it in one form affects the others.
    ''' </summary>
    Private Shared yaziciportu1 As SerialPort
    Private sozcuk As String
    Private tahsilat As Double
    Private oncekibakiye As Double
    Private bakiye As Double

    ''' <summary>
    ''' InitializeComponent creates every control declared above, so code placed before this call
    ''' would find those fields Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit Dispose; when disposing is False, managed
        ' objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base Form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
