' Declares the designer-held controls and data components of a Windows CE form, and disposes them
' with the form. There are eighteen numbered text boxes, a DataGrid with its table style, an
' InputPanel, layout controls, and binding sources paired by name with typed table adapters from
' DalviNia.PocketDataSetTableAdapters.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StokKartlari
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization and managed components must
        ' not be touched. The Nothing check covers a form whose designer registered no container
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False, so the form's own resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on these fields receive control events. The eighteen text
    ''' boxes are declared from F18 down to F1.
    ''' </summary>
    Friend WithEvents F18FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F17FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F16FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F15FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F14FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F13FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F12FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F11FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F10FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F9FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F8FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F7FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F6FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F5FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F4FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F3FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F2FiyatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F1FiyatTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each BindingSource here pairs by name with a typed TableAdapter of the same table prefix.
    ''' </summary>
    Friend WithEvents TBLSTOKHARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKHARTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
    Friend WithEvents TBLSTOKHARDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLSTOKHARTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' klavye is the Windows CE soft input panel component, which can be shown or hidden to give
    ''' text fields an on-screen keyboard.
    ''' </summary>
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TBLGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGRUPTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' TBLGRUP has two binding sources, so two controls can bind to that table with separate
    ''' current positions.
    ''' </summary>
    Friend WithEvents TBLGRUPBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cmburetici As System.Windows.Forms.ComboBox
    Friend WithEvents TBLKAMPANYABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKAMPANYATableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKAMPANYATableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tabaciklama As System.Windows.Forms.TabPage
    Friend WithEvents txtstokaciklama As System.Windows.Forms.TextBox
    Friend WithEvents TBLACIKLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLACIKLAMATableAdapter As DalviNia.PocketDataSetTableAdapters.TBLACIKLAMATableAdapter
    Friend WithEvents btnKayitGetir As System.Windows.Forms.Button
    Friend WithEvents txtadibul As System.Windows.Forms.TextBox

    ''' <summary>
    ''' GelenForm is Public, unlike the Friend fields above, so other code can set it. It stays
    ''' Nothing until something assigns it.
    ''' </summary>
    Public GelenForm As String

End Class
