' Holds the form's controls and working state: WithEvents picture boxes and check boxes,
' per-instance values, a serial port shared across instances and a SQL connection; the constructor
' builds the controls and Dispose frees the component container.
Imports M3POS.Cihaz
Imports DalviNia.ArtiZeka
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Collections.Generic
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CariIslemler
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btyaz2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnyaz1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkdahiliyazici As System.Windows.Forms.CheckBox
    Friend WithEvents chkdahiliyazici2 As System.Windows.Forms.CheckBox

    Const PRT_ERROR As Integer = -1
    Dim MsgWin As MsgWindow
    Public KlavyeAcilacakMi As String = "Evet"
    Public islem As String = "incele"
    Public CariKilitli As String = "H"
    Dim KaydaUygun As Integer = 0
    Dim AktifIslemNo As Integer
    Dim EskiCariKodu As String
    Dim EskiCariAdi As String
    ''' <summary>
    ''' Shared, so every instance of this form sees one port reference, which starts as Nothing.
    ''' </summary>
    Private Shared yaziciportu1 As System.IO.Ports.SerialPort
    Dim sozcuk As String
    Public GelenForm As String
    Dim tahsilat As Double
    Dim oncekibakiye As Double
    Dim bakiye As Double
    Public IslemCariNo As Integer = 0
    ''' <summary>
    ''' Each instance gets its own connection object, created closed and with no connection string
    ''' set here.
    ''' </summary>
    Dim sqlbaglanti As New SqlConnection
    Dim DovizKuru As Double
    Dim VardiyaNo As String
    Dim ISLEMNO As Integer
    Dim PckCariAdresNo As Integer

    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on managed disposal and only when it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
