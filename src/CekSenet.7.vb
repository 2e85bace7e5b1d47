' Writes one payment-plan row into the Odeme table of a per-company SQL Server database, taking
' its values from the record currently selected in CariIslemler's binding source. It also keeps
' two date pickers from going earlier than the server date. The Login form supplies the server,
' the company and the user for the insert. Sabitler's permission row supplies the past-date rule
' and ServerTarih for both pickers.
Imports System.Data.SqlClient
Imports System.data.SqlServerCe
Imports Microsoft.WindowsCE.Forms
Imports System.Windows.Forms.CurrencyManager

Partial Public Class CekSenet
    Inherits System.Windows.Forms.Form

    Private Sub CariOdemePlaniYaz()

        Dim sqlcon As New SqlConnection
        Try
            ' The catalog name is "Ent_" plus the company text, so company "01" connects to
            ' database Ent_01 on the server typed in Login.
            sqlcon.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=YOUR_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" + Login.txtfirma.Text}).ConnectionString
            Dim sqlda As New SqlDataAdapter("select * from Odeme", sqlcon)
            ' Bakiye, ValorB, ValorA and NoNo are written as 0, and Departman, KayitDuzeyi, SiraNo
            ' and Modul get fixed literals.
            Dim sqlcmd As New SqlCommand("insert into Odeme (IslemNo,Tarih,Tutar,Aciklama,Durum,CariNo,CariKodu,CariAdi,Borc,Alacak,Bakiye,ValorB,ValorA,NoNo,KULNO,KULADI,BAAcikla,Departman,KayitDuzeyi,SiraNo,Modul)values (@IslemNo,@Tarih,@Tutar,@Aciklama,@Durum,@CariNo,@CariKodu,@CariAdi,@Borc,@Alacak,0,0,0,0,@KULNO,@KULADI,@BAAcikla,'01000000',0,1,'001')", sqlcon)
            Dim odenmeyenrow2 As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current

            sqlcmd.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            sqlcmd.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = odenmeyenrow2.Item("Tarih")
            sqlcmd.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = ""
            sqlcmd.Parameters.Add("@CariNo", SqlDbType.Int).Value = odenmeyenrow2.Item("CariNo")
            sqlcmd.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = odenmeyenrow2.Item("CariKodu")
            sqlcmd.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = odenmeyenrow2.Item("CariAdi")
            ' IslemTipi picks Tutar and the one-letter Durum. Borç and Ödeme take Tutar from Borc,
            ' while Alacak and Tahsilat take it from Alacak. Borc and Alacak are copied unchanged
            ' in all four cases. For any other IslemTipi, those four parameters are never added,
            ' so the insert fails and the catch message appears.
            If odenmeyenrow2.Item("IslemTipi") = "Borç" Then
                sqlcmd.Parameters.Add("@Tutar", SqlDbType.Float).Value = odenmeyenrow2.Item("Borc")
                sqlcmd.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "B"
                sqlcmd.Parameters.Add("@Borc", SqlDbType.Float).Value = odenmeyenrow2.Item("Borc")
                sqlcmd.Parameters.Add("@Alacak", SqlDbType.Float).Value = odenmeyenrow2.Item("Alacak")
            End If
            If odenmeyenrow2.Item("IslemTipi") = "Alacak" Then
                sqlcmd.Parameters.Add("@Tutar", SqlDbType.Float).Value = odenmeyenrow2.Item("Alacak")
                sqlcmd.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "A"
                sqlcmd.Parameters.Add("@Borc", SqlDbType.Float).Value = odenmeyenrow2.Item("Borc")
                sqlcmd.Parameters.Add("@Alacak", SqlDbType.Float).Value = odenmeyenrow2.Item("Alacak")
            End If
            If odenmeyenrow2.Item("IslemTipi") = "Tahsilat" Then
                sqlcmd.Parameters.Add("@Tutar", SqlDbType.Float).Value = odenmeyenrow2.Item("Alacak")
                sqlcmd.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "T"
                sqlcmd.Parameters.Add("@Borc", SqlDbType.Float).Value = odenmeyenrow2.Item("Borc")
                sqlcmd.Parameters.Add("@Alacak", SqlDbType.Float).Value = odenmeyenrow2.Item("Alacak")
            End If
            If odenmeyenrow2.Item("IslemTipi") = "Ödeme" Then
                sqlcmd.Parameters.Add("@Tutar", SqlDbType.Float).Value = odenmeyenrow2.Item("Borc")
                sqlcmd.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "Ö"
                sqlcmd.Parameters.Add("@Borc", SqlDbType.Float).Value = odenmeyenrow2.Item("Borc")
                sqlcmd.Parameters.Add("@Alacak", SqlDbType.Float).Value = odenmeyenrow2.Item("Alacak")
            End If

            sqlcmd.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            sqlcmd.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text

            Dim sira As String
            ' VB's And evaluates both sides, so KasaTipi is read even when IslemTipi is not
            ' Tahsilat.
            If odenmeyenrow2.Item("IslemTipi") = "Tahsilat" And odenmeyenrow2.Item("KasaTipi") = "V" Then
                ' A Tahsilat with KasaTipi "V" is labelled "KK.Tahsilat". Every other row stores
                ' its IslemTipi text, e.g. "Alacak".
                sira = "KK.Tahsilat"
            Else
                sira = odenmeyenrow2.Item("IslemTipi")
            End If
            sqlcmd.Parameters.Add("@BAAcikla", SqlDbType.NVarChar).Value = sira
            ' The connection opens only after every parameter is bound. The Finally block closes
            ' it again whether or not the insert succeeds.
            sqlcon.Open()
            sqlcmd.ExecuteNonQuery()
            sqlcon.Close()
        Catch ex As Exception
            ' Every exception, including a missing parameter, shows this same message and is not
            ' rethrown.
            MsgBox("Yeni Cari İşleme ait ödeme planı yazma işlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        Finally
            sqlcon.Close()
        End Try

    End Sub

    Private Sub TarihDateTime_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TarihDateTime.LostFocus
        Dim yetkirow As DataRowView
        yetkirow = Sabitler.TBLYETKILERBindingSource.Current
        ' When GecmisTarih is "H", a picked date earlier than ServerTarih is rejected. The
        ' comparison includes the time, so an earlier hour on the server's own day also counts as
        ' past.
        If yetkirow.Item("GecmisTarih").ToString = "H" And TarihDateTime.Value < Convert.ToDateTime(yetkirow.Item("ServerTarih")) Then
            MsgBox("Eski tarihli giriş yapamazsınız !")
            ' Example: a date two days before ServerTarih is replaced, first by the server's date
            ' part in Text and then by the full ServerTarih in Value.
            TarihDateTime.Text = Convert.ToDateTime(yetkirow.Item("ServerTarih")).Date
            TarihDateTime.Value = Convert.ToDateTime(yetkirow.Item("ServerTarih"))
        End If
    End Sub

    ''' <summary>
    ''' Applies the same past-date rule to the collection date picker, using the same permission row
    ''' and reset steps.
    ''' </summary>
    Private Sub dttahsilattarihi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dttahsilattarihi.LostFocus
        Dim yetkirow As DataRowView
        yetkirow = Sabitler.TBLYETKILERBindingSource.Current
        If yetkirow.Item("GecmisTarih").ToString = "H" And dttahsilattarihi.Value < Convert.ToDateTime(yetkirow.Item("ServerTarih")) Then
            MsgBox("Eski tarihli giriş yapamazsınız !")
            dttahsilattarihi.Text = Convert.ToDateTime(yetkirow.Item("ServerTarih")).Date
            dttahsilattarihi.Value = Convert.ToDateTime(yetkirow.Item("ServerTarih"))
        End If
    End Sub
End Class
