' Fills this stock-card form's local binding sources from a SQL Server database through the shared
' connection Login.sunucubaglantisi. OnlineStokGetir reloads the stock-card list from the search
' boxes, and OnlineStokFiyatOku then fills all twenty price and VAT columns of whichever card is
' current. OnlineStokHareketleriGetir replaces the server-loaded movement rows with those of one
' stock code. Each method opens the shared connection itself and closes it in Finally, so it must
' be closed when any of them is called. The list methods detach their grid while rows change and
' reattach it at the end.
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class StokKartlari
    Inherits System.Windows.Forms.Form

    Public KlavyeAcilacakMi As String = "Evet"
    Dim dataAdapter As New SqlDataAdapter
    Public MevcutOlanlar As String = ""
    Public MevcutOlanlarAndli As String = ""
    Public KampanyaCariKodu As String = ""
    Dim Yukleniyor As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Empties the stock-card list and reloads up to 30 cards whose code and name start with the
    ''' text in txtkodbul and txtadibul. Only SqlException is caught and shown; any other exception
    ''' reaches the caller after Finally closes the connection.
    ''' </summary>
    Friend Sub OnlineStokGetir()
        Try
            ' The grid is detached so it does not follow each row as it is removed and added, and
            ' it is rebound at the end.
            TBLSTOKKARTLARIDataGrid.DataSource = Nothing 'Kullanıcı DataGridi
            Me.TBLSTOKKARTLARIBindingSource.RemoveFilter() 'Filtreyi kaldırarak tüm kayıtları sayınız
            ' Starting at the first row, each RemoveCurrent takes the row now at the current
            ' position. The For bound is read once, before any removal, so 5 rows give exactly 5
            ' calls.
            Me.TBLSTOKKARTLARIBindingSource.MoveFirst()
            'Kayıt sayısı kadar RemoveCurrent çağrılarak mevcut liste boşaltılır.
            For i As Integer = 1 To Me.TBLSTOKKARTLARIBindingSource.Count
                Me.TBLSTOKKARTLARIBindingSource.RemoveCurrent() 'Mevcut kayıtları listeden siliyoruz.
            Next
            ' Both boxes are prefix matches joined with AND. Typing AB in the code box and nothing
            ' in the name box returns cards whose code starts with AB. A card whose Kodu or
            ' StokAdi is NULL never matches. There is no ORDER BY, so the server decides which 30
            ' rows are returned. The weight columns are wrapped in ISNULL so they arrive as 0
            ' rather than NULL.
            Dim knmtbl As New SqlCommand("SELECT TOP(30) StokNo,Kodu,StokAdi,GrupAdi,UreticiFirmaKodu,Barkodu,OzelKod1,OzelKod2,AlisKdv,SatisKdv,AlisIndirimYuzde,AlisIndirimYuzde2,AlisIndirimYuzde3,AlisIndirimYuzde4,SatisIndirimYuzde,SatisIndirimYuzde2,SatisIndirimYuzde3,SatisIndirimYuzde4,Aciklama,AnaBirim,IkinciBirim,IkinciBirimMiktari,IkinciBirimBarkodu,UcuncuBirim,UcuncuBirimMiktari,UcuncuBirimBarkodu,DorduncuBirim,DorduncuBirimMiktari,DorduncuBirimBarkodu,F1Fiyat,F2Fiyat,F3Fiyat,F4Fiyat,F1Kdv,F2Kdv,F3Kdv,F4Kdv,ISNULL(StokAgirlik,0) as StokAgirlik,ISNULL(StokMaxAgirlik,0) as StokMaxAgirlik,ISNULL(StokMinAgirlik,0) as StokMinAgirlik,StokAdedi FROM STOKKARTI where Kodu like @kod + '%' and StokAdi like @adi + '%'", Login.sunucubaglantisi)
            ' The text goes in as a parameter value, so it never becomes part of the SQL, but any
            ' % or _ typed by the user still acts as a LIKE wildcard.
            knmtbl.Parameters.Add(New SqlParameter("@kod", txtkodbul.Text))
            knmtbl.Parameters.Add(New SqlParameter("@adi", txtadibul.Text))
            ' Open throws if the connection is already open, which is why every path closes it in
            ' Finally.
            Login.sunucubaglantisi.Open()
            Dim cariokuma As SqlDataReader = knmtbl.ExecuteReader
            Dim kayitsatiri As System.Data.DataRowView = Nothing

            While cariokuma.Read
                ' Each new row is filled column by column and then committed with EndEdit before
                ' the next row is added.
                kayitsatiri = Me.TBLSTOKKARTLARIBindingSource.AddNew
                kayitsatiri("StokNo") = cariokuma("StokNo")
                ' The server's Kodu is stored in the local StokKodu column, which
                ' OnlineStokFiyatOku later uses as its lookup key. ToString turns a DBNull text
                ' value into an empty string, while numeric columns are copied as they come.
                kayitsatiri("StokKodu") = cariokuma("Kodu").ToString
                kayitsatiri("StokAdi") = cariokuma("StokAdi").ToString
                kayitsatiri("GrupAdi") = cariokuma("GrupAdi").ToString
                kayitsatiri("UreticiFirma") = cariokuma("UreticiFirmaKodu").ToString
                kayitsatiri("Barkodu") = cariokuma("Barkodu").ToString
                kayitsatiri("OzelKod1") = cariokuma("OzelKod1").ToString
                kayitsatiri("OzelKod2") = cariokuma("OzelKod2").ToString
                kayitsatiri("AlisKdv") = cariokuma("AlisKdv")
                kayitsatiri("SatisKdv") = cariokuma("SatisKdv")
                kayitsatiri("AlisIndirim1") = cariokuma("AlisIndirimYuzde")
                kayitsatiri("AlisIndirim2") = cariokuma("AlisIndirimYuzde2")
                kayitsatiri("AlisIndirim3") = cariokuma("AlisIndirimYuzde3")
                kayitsatiri("AlisIndirim4") = cariokuma("AlisIndirimYuzde4")
                kayitsatiri("SatisIndirim1") = cariokuma("SatisIndirimYuzde")
                kayitsatiri("SatisIndirim2") = cariokuma("SatisIndirimYuzde2")
                kayitsatiri("SatisIndirim3") = cariokuma("SatisIndirimYuzde3")
                kayitsatiri("SatisIndirim4") = cariokuma("SatisIndirimYuzde4")
                kayitsatiri("Aciklama") = cariokuma("Aciklama").ToString
                kayitsatiri("AnaBirim") = cariokuma("AnaBirim").ToString
                kayitsatiri("IkinciBirim") = cariokuma("IkinciBirim").ToString
                kayitsatiri("IkinciBirimMiktari") = cariokuma("IkinciBirimMiktari")
                kayitsatiri("UcuncuBirim") = cariokuma("UcuncuBirim").ToString
                kayitsatiri("UcuncuBirimMiktari") = cariokuma("UcuncuBirimMiktari")
                kayitsatiri("DorduncuBirim") = cariokuma("DorduncuBirim").ToString
                kayitsatiri("DorduncuBirimMiktari") = cariokuma("DorduncuBirimMiktari")
                kayitsatiri("F1Fiyat") = cariokuma("F1Fiyat")
                kayitsatiri("F2Fiyat") = cariokuma("F2Fiyat")
                kayitsatiri("F3Fiyat") = cariokuma("F3Fiyat")
                kayitsatiri("F4Fiyat") = cariokuma("F4Fiyat")
                ' STOKKARTI supplies only price levels 1 to 4. Levels 5 to 20 get 0 here, and
                ' their VAT flags get "H", until OnlineStokFiyatOku overwrites all twenty for the
                ' current card.
                kayitsatiri("F5Fiyat") = 0
                kayitsatiri("F6Fiyat") = 0
                kayitsatiri("F7Fiyat") = 0
                kayitsatiri("F8Fiyat") = 0
                kayitsatiri("F9Fiyat") = 0
                kayitsatiri("F10Fiyat") = 0
                kayitsatiri("F11Fiyat") = 0
                kayitsatiri("F12Fiyat") = 0
                kayitsatiri("F13Fiyat") = 0
                kayitsatiri("F14Fiyat") = 0
                kayitsatiri("F15Fiyat") = 0
                kayitsatiri("F16Fiyat") = 0
                kayitsatiri("F17Fiyat") = 0
                kayitsatiri("F18Fiyat") = 0
                kayitsatiri("F19Fiyat") = 0
                kayitsatiri("F20Fiyat") = 0
                kayitsatiri("F1Kdv") = cariokuma("F1Kdv").ToString
                kayitsatiri("F2Kdv") = cariokuma("F2Kdv").ToString
                kayitsatiri("F3Kdv") = cariokuma("F3Kdv").ToString
                kayitsatiri("F4Kdv") = cariokuma("F4Kdv").ToString
                kayitsatiri("F5Kdv") = "H"
                kayitsatiri("F6Kdv") = "H"
                kayitsatiri("F7Kdv") = "H"
                kayitsatiri("F8Kdv") = "H"
                kayitsatiri("F9Kdv") = "H"
                kayitsatiri("F10Kdv") = "H"
                kayitsatiri("F11Kdv") = "H"
                kayitsatiri("F12Kdv") = "H"
                kayitsatiri("F13Kdv") = "H"
                kayitsatiri("F14Kdv") = "H"
                kayitsatiri("F15Kdv") = "H"
                kayitsatiri("F16Kdv") = "H"
                kayitsatiri("F17Kdv") = "H"
                kayitsatiri("F18Kdv") = "H"
                kayitsatiri("F19Kdv") = "H"
                kayitsatiri("F20Kdv") = "H"
                ' These three columns have no server source and always start at 0, 0 and "H" for a
                ' freshly loaded card.
                kayitsatiri("YuklemeMiktari") = 0
                kayitsatiri("GonderAdet") = 0
                kayitsatiri("PckStok") = "H"
                kayitsatiri("StokAdedi") = cariokuma("StokAdedi")
                ' The unit barcodes are copied without ToString, unlike Barkodu, so a DBNull
                ' passes through unchanged.
                kayitsatiri("IkinciBirimBarkodu") = cariokuma("IkinciBirimBarkodu")
                kayitsatiri("UcuncuBirimBarkodu") = cariokuma("UcuncuBirimBarkodu")
                kayitsatiri("DorduncuBirimBarkodu") = cariokuma("DorduncuBirimBarkodu")
                kayitsatiri.EndEdit()
                Me.TBLSTOKKARTLARIBindingSource.EndEdit()
            End While

            cariokuma.Close()
            Login.sunucubaglantisi.Close()
            ' If a SqlException occurs earlier, execution skips this line and the grid is left
            ' with no DataSource.
            TBLSTOKKARTLARIDataGrid.DataSource = Me.TBLSTOKKARTLARIBindingSource
        Catch ex As SqlException
            MsgBox("Sunucu ile bağlantı hatası oluştu!:" & ex.ToString)
        Finally
            ' On success the connection was already closed above; calling Close again on a closed
            ' SqlConnection does nothing.
            Login.sunucubaglantisi.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the twenty prices and VAT flags for the current card from VStk_StokveFiyat into that
    ''' card's row. With an empty list Current is Nothing and the StokKodu read fails before the
    ''' connection is opened. There is no Catch, so a SqlException reaches the caller after the
    ''' connection is closed. If no row matches, the card keeps the values it was loaded with.
    ''' </summary>
    Friend Sub OnlineStokFiyatOku()
        Dim kayitsatiri As System.Data.DataRowView
        kayitsatiri = Me.TBLSTOKKARTLARIBindingSource.Current
        Dim knmtbl As SqlCommand
        ' Kodu is matched exactly, so only the selected code is read. Each
        ' row overwrites the same card, and the last one read is what stays.
        knmtbl = New SqlCommand("select Kodu,F1Fiyat,F2Fiyat,F3Fiyat,F4Fiyat,F5Fiyat,F6Fiyat,F7Fiyat,F8Fiyat,F9Fiyat,F10Fiyat,F11Fiyat,F12Fiyat,F13Fiyat,F14Fiyat,F15Fiyat,F16Fiyat,F17Fiyat,F18Fiyat,F19Fiyat,F20Fiyat,F1Kdv,F2Kdv,F3Kdv,F4Kdv,F5Kdv,F6Kdv,F7Kdv,F8Kdv,F9Kdv,F10Kdv,F11Kdv,F12Kdv,F13Kdv,F14Kdv,F15Kdv,F16Kdv,F17Kdv,F18Kdv,F19Kdv,F20Kdv,Update_Date from VStk_StokveFiyat where Kodu = @kod", Login.sunucubaglantisi)
        ' StokKodu holds the server's Kodu, so this matches the key used in STOKKARTI.
        knmtbl.Parameters.Add(New SqlParameter("@kod", kayitsatiri("StokKodu").ToString))
        Try
            Login.sunucubaglantisi.Open()
            Dim cariokuma As SqlDataReader = knmtbl.ExecuteReader
            While cariokuma.Read
                ' Values are copied as they come, without the ToString used in OnlineStokGetir, so
                ' the VAT flags keep the server's type and DBNull is copied as is.
                kayitsatiri("F1Fiyat") = cariokuma("F1Fiyat")
                kayitsatiri("F2Fiyat") = cariokuma("F2Fiyat")
                kayitsatiri("F3Fiyat") = cariokuma("F3Fiyat")
                kayitsatiri("F4Fiyat") = cariokuma("F4Fiyat")
                kayitsatiri("F5Fiyat") = cariokuma("F5Fiyat")
                kayitsatiri("F6Fiyat") = cariokuma("F6Fiyat")
                kayitsatiri("F7Fiyat") = cariokuma("F7Fiyat")
                kayitsatiri("F8Fiyat") = cariokuma("F8Fiyat")
                kayitsatiri("F9Fiyat") = cariokuma("F9Fiyat")
                kayitsatiri("F10Fiyat") = cariokuma("F10Fiyat")
                kayitsatiri("F11Fiyat") = cariokuma("F11Fiyat")
                kayitsatiri("F12Fiyat") = cariokuma("F12Fiyat")
                kayitsatiri("F13Fiyat") = cariokuma("F13Fiyat")
                kayitsatiri("F14Fiyat") = cariokuma("F14Fiyat")
                kayitsatiri("F15Fiyat") = cariokuma("F15Fiyat")
                kayitsatiri("F16Fiyat") = cariokuma("F16Fiyat")
                kayitsatiri("F17Fiyat") = cariokuma("F17Fiyat")
                kayitsatiri("F18Fiyat") = cariokuma("F18Fiyat")
                kayitsatiri("F19Fiyat") = cariokuma("F19Fiyat")
                kayitsatiri("F20Fiyat") = cariokuma("F20Fiyat")
                kayitsatiri("F1Kdv") = cariokuma("F1Kdv")
                kayitsatiri("F2Kdv") = cariokuma("F2Kdv")
                kayitsatiri("F3Kdv") = cariokuma("F3Kdv")
                kayitsatiri("F4Kdv") = cariokuma("F4Kdv")
                kayitsatiri("F5Kdv") = cariokuma("F5Kdv")
                kayitsatiri("F6Kdv") = cariokuma("F6Kdv")
                kayitsatiri("F7Kdv") = cariokuma("F7Kdv")
                kayitsatiri("F8Kdv") = cariokuma("F8Kdv")
                kayitsatiri("F9Kdv") = cariokuma("F9Kdv")
                kayitsatiri("F10Kdv") = cariokuma("F10Kdv")
                kayitsatiri("F11Kdv") = cariokuma("F11Kdv")
                kayitsatiri("F12Kdv") = cariokuma("F12Kdv")
                kayitsatiri("F13Kdv") = cariokuma("F13Kdv")
                kayitsatiri("F14Kdv") = cariokuma("F14Kdv")
                kayitsatiri("F15Kdv") = cariokuma("F15Kdv")
                kayitsatiri("F16Kdv") = cariokuma("F16Kdv")
                kayitsatiri("F17Kdv") = cariokuma("F17Kdv")
                kayitsatiri("F18Kdv") = cariokuma("F18Kdv")
                kayitsatiri("F19Kdv") = cariokuma("F19Kdv")
                kayitsatiri("F20Kdv") = cariokuma("F20Kdv")
                ' Commits the edits made to the current row in the underlying table.
                Me.TBLSTOKKARTLARIBindingSource.EndEdit()
            End While
            cariokuma.Close()
        Finally
            Login.sunucubaglantisi.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the server-loaded movement rows, those with PocketIslemNo 0, with every STOKHAR row
    ''' for StokKodu, leaving rows that have any other PocketIslemNo untouched. New rows are marked
    ''' PocketIslemNo 0 and HareketTuru and GC "Q", so the next call removes them again.
    ''' </summary>
    Private Sub OnlineStokHareketleriGetir(ByVal StokKodu As String)
        Try
            TBLSTOKHARDataGrid.DataSource = Nothing 'Kullanıcı DataGridi
            Me.TBLSTOKHARBindingSource.RemoveFilter() 'Filtreyi kaldırarak tüm kayıtları sayınız
            ' The filter limits Count and RemoveCurrent to server-loaded rows. With 3 such rows
            ' and 2 rows having PocketIslemNo 7, the loop runs 3 times and the other 2 remain.
            Me.TBLSTOKHARBindingSource.Filter = "PocketIslemNo=0"
            Me.TBLSTOKHARBindingSource.MoveFirst()
            'Kayıt sayısı kadar RemoveCurrent çağrılarak mevcut liste boşaltılır.
            For i As Integer = 1 To Me.TBLSTOKHARBindingSource.Count
                Me.TBLSTOKHARBindingSource.RemoveCurrent() 'Mevcut kayıtları listeden siliyoruz.
            Next
            ' The filter is dropped so the new rows and the grid see every row, not just
            ' PocketIslemNo 0.
            Me.TBLSTOKHARBindingSource.RemoveFilter()
            Dim knmtbl As New SqlCommand("select * from STOKHAR Where StokKodu=@kod", Login.sunucubaglantisi)
            ' A Nothing code becomes an empty string so the parameter has a value; the match is
            ' exact, with no wildcard.
            knmtbl.Parameters.Add(New SqlParameter("@kod", If(StokKodu, "")))
            Login.sunucubaglantisi.Open()
            Dim cariokuma As SqlDataReader = knmtbl.ExecuteReader
            Dim kayitsatiri As System.Data.DataRowView = Nothing

            While cariokuma.Read
                kayitsatiri = Me.TBLSTOKHARBindingSource.AddNew

                kayitsatiri("FisNo") = cariokuma("FaturaNo")
                kayitsatiri("HareketTuru") = "Q"
                ' The numeric ids are set to 0; these rows identify the account and stock by
                ' CariKodu and StokKodu instead.
                kayitsatiri("CariNo") = 0
                kayitsatiri("CariKodu") = cariokuma("CariKodu")
                kayitsatiri("CariAdi") = cariokuma("CariAdi")
                kayitsatiri("IslemTipi") = cariokuma("IslemTuru")
                kayitsatiri("StokNo") = 0
                kayitsatiri("StokKodu") = cariokuma("StokKodu")
                kayitsatiri("StokAdi") = cariokuma("StokAdi")
                kayitsatiri("Miktar") = cariokuma("Miktar")
                kayitsatiri("FaturaMiktari") = cariokuma("FaturaMiktari")
                kayitsatiri("Birim") = cariokuma("Birim")
                kayitsatiri("KdvsizBirimFiyat") = cariokuma("BirimFiyat")
                ' The VAT-inclusive price is derived from the net price and rate: a BirimFiyat of
                ' 100 at a Kdv of 18 gives 100 * (1 + 18/100) = 118.
                kayitsatiri("KdvliBirimFiyat") = cariokuma("BirimFiyat") * (1 + (cariokuma("Kdv") / 100))
                kayitsatiri("Isk1") = cariokuma("Iskonto1")
                kayitsatiri("Isk2") = cariokuma("Iskonto2")
                kayitsatiri("Isk3") = cariokuma("Iskonto3")
                kayitsatiri("Isk4") = cariokuma("Iskonto4")
                kayitsatiri("EkIsk1") = cariokuma("AltIskYuzde1")
                kayitsatiri("EkIsk2") = cariokuma("AltIskYuzde2")
                kayitsatiri("EkIsk3") = cariokuma("AltIskYuzde3")
                kayitsatiri("KdvOrani") = cariokuma("Kdv")
                kayitsatiri("IsksizTutar") = cariokuma("Tutar")
                kayitsatiri("SatirIskTutar") = cariokuma("SatirIskTut")
                ' The discounted amount is read back from the column just set: a Tutar of 500
                ' minus a SatirIskTut of 50 gives 450.
                kayitsatiri("IskliTutar") = kayitsatiri("IsksizTutar") - cariokuma("SatirIskTut")
                kayitsatiri("EkIskTutar") = cariokuma("EkIskTutTop")
                ' Total discount is the line discount plus the extra discounts: 50 + 20 = 70.
                kayitsatiri("IskTutar") = cariokuma("SatirIskTut") + cariokuma("EkIskTutTop")
                kayitsatiri("KdvTutar") = cariokuma("KdvTutari")
                kayitsatiri("GenelTutar") = cariokuma("TopTutar")
                kayitsatiri("Depo") = cariokuma("Depo")
                kayitsatiri("GC") = "Q"
                kayitsatiri("KdvHD") = cariokuma("KDVHD")
                kayitsatiri("IslemNo") = cariokuma("IslemNo")
                ' A PocketIslemNo of 0 is what the filter above uses to find these rows on the
                ' next call.
                kayitsatiri("PocketIslemNo") = 0
                kayitsatiri.EndEdit()
                Me.TBLSTOKHARBindingSource.EndEdit()
            End While
            cariokuma.Close()
            Login.sunucubaglantisi.Close()
            ' The grid is rebound only after every row has loaded; after a SqlException it stays
            ' unbound.
            TBLSTOKHARDataGrid.DataSource = Me.TBLSTOKHARBindingSource
        Catch ex As SqlException
            MsgBox("Sunucu ile bağlantı hatası oluştu!:" & ex.ToString)
        Finally
            Login.sunucubaglantisi.Close()
        End Try

    End Sub

End Class
