' Holds the designer-generated half of a Windows CE form: the controls, binding sources and typed
' table adapters bound to the form, plus a few state fields, a constructor that calls
' InitializeComponent and a Dispose override that releases them. Other members of this partial
' class live in other code.
Imports System.Data.SqlClient
Imports Microsoft.WindowsMobile.Samples.Location
Imports System.Data.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CariKartlar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FiyatGrupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TBLGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGRUPTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
    Friend WithEvents btnhareketler As System.Windows.Forms.PictureBox
    Friend WithEvents btnrutici As System.Windows.Forms.PictureBox
    Friend WithEvents btnrutdisi As System.Windows.Forms.PictureBox
    Friend WithEvents btnsil As System.Windows.Forms.PictureBox
    Friend WithEvents GunAyTextBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' InputPanel is the Windows CE soft input panel, the on-screen keyboard.
    ''' </summary>
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TBLGRUPBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TBLCARICLUBKARTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARICLUBKARTTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLCARICLUBKARTTableAdapter
    Friend WithEvents CariMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents GpsKoordinatAl As System.Windows.Forms.MenuItem
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents btnKayitGetir As System.Windows.Forms.Button

    ''' <summary>
    ''' Public fields can be set by the caller after New and before the form is shown; the ones with
    ''' initializers start at the string values shown.
    ''' </summary>
    Public GelenForm As String
    Public KlavyeAcilacakMi As String = "Evet"
    Dim KaydaUygun As Integer = 0
    Public RutIci As String = "E"
    Public islem As String = "incele"
    Dim CariFiyat As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only non-Nothing if the designer created a container, so the check avoids
        ' a null call; the base Dispose runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
