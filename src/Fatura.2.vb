' Puts the invoice form into data-entry mode by unlocking the header fields and switching the
' toolbar to save, cancel and barcode. Two columns of the current permissions record decide the
' rest: "Iskontolar" controls the extra discount boxes here and the line discount boxes on
' SatirAktar, and "CariSec" controls customer search and editing.
Imports M3PosDllNet

Imports System.Data.SqlClient
Imports System.Data.sqlServerCe
Imports System.Data
Imports System.Drawing.Bitmap

Imports Microsoft.WindowsMobile.Samples.Location 'gps

Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every Fatura instance uses this one Gps object.
    ''' </summary>
    Private Shared GPS As New Gps()

    Sub DataGirisModuAc()

        ' Needs a current record in the permissions binding source, because the flags below are
        ' read from it.
        Dim row As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        TarihDateTime.Enabled = True
        dtirsaliyetarihi.Enabled = True
        cmbkdv.Enabled = True
        cmbak.Enabled = True
        cmbturu.Enabled = True
        txtfisno.ReadOnly = False

        ' Only "A" unlocks discounts. Any other value locks them, so an earlier editable state
        ' never carries over.
        If row("Iskontolar") = "A" Then

            txtekisk1.ReadOnly = False
            txtekisk2.ReadOnly = False
            txtekisk3.ReadOnly = False
            txtekisktutar1.ReadOnly = False
            txtekisktutar2.ReadOnly = False
            txtekisktutar3.ReadOnly = False

            SatirAktar.txtsatirisk1.ReadOnly = False
            SatirAktar.txtsatirisk2.ReadOnly = False
            SatirAktar.txtsatirisk3.ReadOnly = False
            SatirAktar.txtsatirisk4.ReadOnly = False

        Else

            txtekisk1.ReadOnly = True
            txtekisk2.ReadOnly = True
            txtekisk3.ReadOnly = True
            txtekisktutar1.ReadOnly = True
            txtekisktutar2.ReadOnly = True
            txtekisktutar3.ReadOnly = True

            SatirAktar.txtsatirisk1.ReadOnly = True
            SatirAktar.txtsatirisk2.ReadOnly = True
            SatirAktar.txtsatirisk3.ReadOnly = True
            SatirAktar.txtsatirisk4.ReadOnly = True

        End If

        ' Only save, cancel and barcode stay visible, so new, edit, delete, print, collection,
        ' back and route are unavailable during entry.
        btnyeni.Visible = False
        btnduzelt.Visible = False
        btnsil.Visible = False
        btnyazdir.Visible = False
        btntahsilat.Visible = False
        btnkaydet.Visible = True
        btniptal.Visible = True
        btnbarkod.Visible = True
        btngeri.Visible = False
        btnRut.Visible = False

        If row("CariSec") = "E" Then

            btnara.Visible = True

            txtcariadi.ReadOnly = False
            txtcarikodu.ReadOnly = False

        Else

            btnara.Visible = False

            txtcariadi.ReadOnly = True
            txtcarikodu.ReadOnly = True
        End If
        ' These fields are unlocked regardless of permissions.
        txtaciklama1.ReadOnly = False
        txtaciklama2.ReadOnly = False
        txtaciklama3.ReadOnly = False

        txtvadegun.ReadOnly = False

        txtirsaliyeno.ReadOnly = False

        usttuspanel.Visible = True
        txttevkifatorani.ReadOnly = False
    End Sub
End Class
