' Shows a customer account's transactions and, when a row is clicked, reveals a detail grid chosen
' by the transaction type: stock lines for invoices and returns, cash movements for collections
' and payments. The click handler uses Login's online checkbox to pick a path. The offline path
' only filters the local binding sources. The online path first copies the stock lines of an
' invoice recorded off the handheld from the company's SQL Server database into the local stock
' table. Printing writes the account header, every listed transaction and the account totals as
' fixed-width lines to a serial printer, folding Turkish letters to ASCII through the shared
' sozcuk field.
Imports System.Data.SqlClient
Imports System.IO.Ports

Public Class CariHareketler
    Inherits System.Windows.Forms.Form

    Private Sub CariHareketler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLCARIISLEMLERTableStyleDataGridTableStyle.MappingName = CType(TBLCARIISLEMLERBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLKASAHAREKETLERITableStyleDataGridTableStyle.MappingName = CType(TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLSTOKHARTableStyleDataGridTableStyle.MappingName = CType(TBLSTOKHARBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        ' The handheld's DataGrid has no caption bar; Mono's would take the 55-pixel cash grid's row.
        TBLKASAHAREKETLERIDataGrid.CaptionVisible = False
    End Sub

    ''' <summary>
    ''' Offline detail view of the current transaction row. With an empty list Current is Nothing
    ''' and nothing changes.
    ''' </summary>
    Public Sub KayitDetayGetir()

        Dim IslemNo As Integer
        Dim IslemTipi As String
        Dim PocketislemNo As Integer

        Dim drv As DataRowView
        drv = CType(TBLCARIISLEMLERBindingSource.Current, DataRowView)
        If drv Is Nothing Then Exit Sub

        IslemTipi = drv("IslemTipi")
        PocketislemNo = drv("PocketIslemNo")
        IslemNo = drv("IslemNo")

        ' Debit, credit and carry-over entries have no detail lines, so both detail grids are
        ' hidden.
        If IslemTipi = "Borç" Or IslemTipi = "Alacak" Or IslemTipi = "Devir" Then
            TBLSTOKHARDataGrid.Visible = False
            TBLKASAHAREKETLERIDataGrid.Visible = False
        End If
        ' Collections and payments show cash movements only when PocketislemNo is above zero.
        ' Those movements are matched by that number, so PocketislemNo 17 gives the filter
        ' "PocketIslemNo=17".
        If IslemTipi = "Tahsilat" Or IslemTipi = "Ödeme" Then
            TBLSTOKHARDataGrid.Visible = False
            TBLKASAHAREKETLERIDataGrid.Visible = False
            If PocketislemNo > 0 Then
                TBLKASAHAREKETLERIBindingSource.Filter = "PocketIslemNo=" & PocketislemNo
                TBLKASAHAREKETLERIDataGrid.Visible = True
            End If

        End If

        ' Invoices and returns show stock lines. A zero PocketislemNo means the lines carry only
        ' the server's IslemNo, so the filter switches to that column.
        If IslemTipi = "Satış" Or IslemTipi = "Alış" Or IslemTipi = "Satış İade" Or IslemTipi = "Alış İade" Then
            TBLKASAHAREKETLERIDataGrid.Visible = False
            If PocketislemNo = 0 Then ' işlem dışarıda yapılmış
                TBLSTOKHARBindingSource.Filter = "IslemNo=" & IslemNo
            Else
                TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & PocketislemNo
            End If
            TBLSTOKHARDataGrid.Visible = True
            ' Mono's DataGrid, hidden while the filter changed, still counts the rows it had before;
            ' told again here, or it shows too few lines and Down fails. One left shown (a sale after
            ' a sale) is not drawn again with the new lines until it is invalidated.
            TBLSTOKHARBindingSource.ResetBindings(False)
            TBLSTOKHARDataGrid.Invalidate()
            ' The division is floating, and the result is rounded when assigned to Height. A form
            ' 268 pixels tall gives 268 / 100 * 30 = 80.4, so the grid is 80 pixels tall.
            TBLSTOKHARDataGrid.Height = Me.Height / 100 * 30
        End If

    End Sub

    ''' <summary>
    ''' Online counterpart of KayitDetayGetir. It has no cash-movement branch, so collections and
    ''' payments hide both grids here.
    ''' </summary>
    Public Sub OnlineDetayGetir()
        Try
            ' Online - Offline Detay

            ' Faturalar Offline aktarılıyor

            Cursor.Current = Cursors.WaitCursor
            Dim IslemNo As Integer
            Dim IslemTipi As String
            Dim PocketislemNo As Integer

            Dim drv As DataRowView
            drv = CType(TBLCARIISLEMLERBindingSource.Current, DataRowView)

            ' With an empty list drv is Nothing, so this read throws and ends in the Catch message
            ' below.
            IslemTipi = drv("IslemTipi")
            PocketislemNo = drv("PocketIslemNo")
            IslemNo = drv("IslemNo")

            If IslemTipi = "Satış" Or IslemTipi = "Alış" Or IslemTipi = "Satış İade" Or IslemTipi = "Alış İade" Then
                TBLKASAHAREKETLERIDataGrid.Visible = False
                If PocketislemNo = 0 Then ' işlem dışarıda yapılmış
                    ' The server copy must be loaded before the filter is applied, because
                    ' FaturaDetayAktar replaces the local lines stored under this IslemNo.
                    FaturaDetayAktar(IslemNo)
                    TBLSTOKHARBindingSource.Filter = "IslemNo=" & IslemNo
                Else
                    TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & PocketislemNo
                End If
                TBLSTOKHARDataGrid.Visible = True
                ' Here the grid gets a fixed height of 100, unlike the 30 percent used offline.
                TBLSTOKHARDataGrid.Height = 100
            Else
                TBLSTOKHARDataGrid.Visible = False
                TBLKASAHAREKETLERIDataGrid.Visible = False
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MsgBox("Fatura Detay Alınamadı.Sunucu Bağlantısını Kontrol Ediniz")
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the local stock lines of one invoice with the rows the server holds under the same
    ''' IslemNo.
    ''' </summary>
    Private Sub FaturaDetayAktar(ByVal IslemNo As Integer)
        ' The filter narrows the binding source to this invoice, so RemoveCurrent deletes only
        ' this invoice's rows.
        TBLSTOKHARBindingSource.Filter = "IslemNo=" & IslemNo

        For Each ele In TBLSTOKHARBindingSource
            TBLSTOKHARBindingSource.RemoveCurrent()
        Next

        Dim fatbas As SqlDataReader
        Dim baglanti As New SqlConnection
        ' The server name comes from Login's txtsunucu. The database is "Ent_" plus the company
        ' text, so company 001 opens Ent_001.
        baglanti = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=YOUR_USER;password=YOUR_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
        Dim fatsor As New SqlCommand("select * from STOKHAR Where IslemNo=@IslemNo", baglanti)
        ' IslemNo is sent as a typed Int parameter, not joined into the SQL text.
        fatsor.Parameters.Add("@IslemNo", SqlDbType.Int).Value = IslemNo
        Try
            baglanti.Open()
            fatbas = fatsor.ExecuteReader

            Dim drv As DataRowView

            While fatbas.Read()

                ' Each server row becomes a new local row, with server column names mapped onto
                ' local ones.
                drv = CType(TBLSTOKHARBindingSource.AddNew, DataRowView)

                drv("FisNo") = fatbas("FaturaNo")
                ' HareketTuru and GC are set to the fixed value "Q", and CariNo and StokNo are set
                ' to zero rather than looked up.
                drv("HareketTuru") = "Q"
                drv("CariNo") = 0
                drv("CariKodu") = fatbas("CariKodu")
                drv("CariAdi") = fatbas("CariAdi")
                drv("IslemTipi") = fatbas("IslemTuru")
                drv("StokNo") = 0
                drv("StokKodu") = fatbas("StokKodu")
                drv("StokAdi") = fatbas("StokAdi")
                drv("Miktar") = fatbas("Miktar")
                drv("FaturaMiktari") = fatbas("FaturaMiktari")
                drv("Birim") = fatbas("Birim")
                ' Both the VAT-free and the VAT-inclusive unit price receive the server's single
                ' BirimFiyat.
                drv("KdvsizBirimFiyat") = fatbas("BirimFiyat")
                drv("KdvliBirimFiyat") = fatbas("BirimFiyat")
                drv("Isk1") = fatbas("Iskonto1")
                drv("Isk2") = fatbas("Iskonto2")
                drv("Isk3") = fatbas("Iskonto3")
                drv("Isk4") = fatbas("Iskonto4")
                drv("EkIsk1") = fatbas("AltIskYuzde1")
                drv("EkIsk2") = fatbas("AltIskYuzde2")
                drv("EkIsk3") = fatbas("AltIskYuzde3")
                drv("KdvOrani") = fatbas("Kdv")
                drv("IsksizTutar") = fatbas("Tutar")
                drv("SatirIskTutar") = fatbas("SatirIskTut")
                drv("EkIskTutar") = fatbas("EkIskTutTop")
                ' The total discount is the line discount plus the extra discount. For example,
                ' 5.00 + 2.50 stores 7.50.
                drv("IskTutar") = fatbas("SatirIskTut") + fatbas("EkIskTutTop")
                drv("KdvTutar") = fatbas("KdvTutari")
                drv("GenelTutar") = fatbas("TopTutar")
                drv("Depo") = fatbas("Depo")
                drv("GC") = "Q"
                drv("KdvHD") = fatbas("KDVHD")
                drv("IslemNo") = fatbas("IslemNo")
                ' A zero PocketIslemNo keeps these rows in OnlineDetayGetir's IslemNo branch on
                ' later clicks.
                drv("PocketIslemNo") = 0
                drv("ToplamOkutma") = 0
                drv("StokAgirlik") = 0
                TBLSTOKHARBindingSource.EndEdit()
                drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

            End While

        Finally
            ' The reader and connection are closed even when a read or column mapping throws. The
            ' exception still reaches OnlineDetayGetir's Catch.
            If fatbas IsNot Nothing Then fatbas.Close()
            baglanti.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Works in place on the sozcuk field: callers store text there, call this method, then read
    ''' the field back. The six Turkish letters are mapped in both cases, so "Çalışma" becomes
    ''' "Calisma".
    ''' </summary>
    Private Sub turkcesuzgeci()
        sozcuk = sozcuk.Replace("ı", "i")
        sozcuk = sozcuk.Replace("ğ", "g")
        sozcuk = sozcuk.Replace("ü", "u")
        sozcuk = sozcuk.Replace("ş", "s")
        sozcuk = sozcuk.Replace("ö", "o")
        sozcuk = sozcuk.Replace("ç", "c")

        sozcuk = sozcuk.Replace("İ", "I")
        sozcuk = sozcuk.Replace("Ğ", "G")
        sozcuk = sozcuk.Replace("Ü", "U")
        sozcuk = sozcuk.Replace("Ş", "S")
        sozcuk = sozcuk.Replace("Ö", "O")
        sozcuk = sozcuk.Replace("Ç", "C")
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Cursor.Current = Cursors.WaitCursor
        If Login.chkonlineaktif.Checked Then
            ' TabloOnlineBosalt is called only in online mode, before the form hides.
            TBLCARIISLEMLERTableAdapter.TabloOnlineBosalt()
        End If
        ' The form is hidden rather than closed, so its instance and bindings remain for the next
        ' use.
        Me.Hide()
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub btnyazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyazdir.Click

        Cursor.Current = Cursors.WaitCursor
        Dim sc As StringComparer = StringComparer.OrdinalIgnoreCase

        Dim Sabitlerdrv As DataRowView
        Dim Carikartlardrv As DataRowView

        ' Two other forms' current rows are used: Sabitler supplies the port name, and CariKartlar
        ' supplies the account header and totals.
        Sabitlerdrv = CType(Sabitler.TBLSABITLERBindingSource.Current, DataRowView)
        Carikartlardrv = CType(CariKartlar.TBLCARIKARTLARBindingSource.Current, DataRowView)

        Dim Satirsayisi As Integer = 0
        Dim Kolonsayisi As Integer = 0


        Try

            ' A new port object is opened each time, at 9600 baud, 8 data bits, no parity, one
            ' stop bit and no handshake, with 500 ms read and write timeouts.
            yaziciportu = New System.IO.Ports.SerialPort
            yaziciportu.PortName = Sabitlerdrv("YaziciPortu")
            yaziciportu.BaudRate = 9600
            yaziciportu.Parity = Parity.None
            yaziciportu.DataBits = 8
            yaziciportu.StopBits = StopBits.One
            yaziciportu.Handshake = Handshake.None
            yaziciportu.ReadTimeout = 500
            yaziciportu.WriteTimeout = 500
            yaziciportu.Open()

            ' A 500 ms sleep follows each step: nine before the rows, one per row and four after.
            ' Twenty rows therefore take about (13 + 20) × 0.5 = 16.5 seconds of sleeping.
            System.Threading.Thread.Sleep(500)
            yaziciportu.WriteLine(Space(15) & "DETAYLI CARI HAREKET LISTESI") ' Space(15) IKI CUMLE ARASINA KOYACAGIN BOŞLUK SAYISI
            System.Threading.Thread.Sleep(500)
            yaziciportu.WriteLine("-----------------------------------------------------------")
            System.Threading.Thread.Sleep(500)

            CariKodu = Carikartlardrv("CariKodu")
            System.Threading.Thread.Sleep(500)

            sozcuk = CariKodu
            Call turkcesuzgeci()
            CariKodu = sozcuk

            yaziciportu.WriteLine("CARI KODU : " & CariKodu)
            System.Threading.Thread.Sleep(500)

            CariAdi = Carikartlardrv("CariAdi")
            System.Threading.Thread.Sleep(500)

            sozcuk = CariAdi
            Call turkcesuzgeci()
            CariAdi = sozcuk

            yaziciportu.WriteLine("CARI ADI  : " & CariAdi)
            System.Threading.Thread.Sleep(500)

            yaziciportu.WriteLine("  TARIH     ISLEM TURU        BORC       ALACAK      BAKIYE")
            System.Threading.Thread.Sleep(500)
            yaziciportu.WriteLine("-----------------------------------------------------------")
            System.Threading.Thread.Sleep(500)

            ' The count is taken first, and MoveNext walks the list in its current sort and
            ' filter. This moves the grid's selection, which stays on the last row afterwards.
            Satirsayisi = TBLCARIISLEMLERBindingSource.Count
            TBLCARIISLEMLERBindingSource.MoveFirst()

            Dim yaziciray As Integer
            Dim liray As Integer
            Dim satir As Integer

            For satir = 1 To Satirsayisi

                Dim drv As DataRowView
                drv = CType(TBLCARIISLEMLERBindingSource.Current, DataRowView)

                ' Columns are 10, 12, 9, 10 and 10 characters wide with two spaces between, so
                ' each row is 59 characters.
                Tarih = drv("Tarih").ToString
                Kolonsayisi = Len(Tarih)
                yaziciray = 10
                liray = yaziciray - Kolonsayisi

                ' Longer text keeps only its first characters, and shorter text is left-aligned
                ' with trailing spaces.
                If Kolonsayisi > yaziciray Then
                    Tarih = Microsoft.VisualBasic.Left(Tarih, yaziciray)
                Else
                    Tarih = Tarih & Space(liray)
                End If


                IslemTuru = drv("IslemTipi").ToString
                sozcuk = IslemTuru
                Call turkcesuzgeci()
                IslemTuru = sozcuk
                Kolonsayisi = Len(IslemTuru)
                yaziciray = 12
                liray = yaziciray - Kolonsayisi

                If Kolonsayisi > yaziciray Then
                    IslemTuru = Microsoft.VisualBasic.Left(IslemTuru, yaziciray)
                Else
                    IslemTuru = IslemTuru & Space(liray)
                End If


                ' "#0.00" always gives two decimals, so 1234.5 becomes "1234.50" (7 characters)
                ' and gets 2 leading spaces to fill 9.
                Borc = Format(drv("Borc"), "#0.00")
                Kolonsayisi = Len(Borc)
                yaziciray = 9
                liray = yaziciray - Kolonsayisi

                If Kolonsayisi > yaziciray Then
                    Borc = Microsoft.VisualBasic.Left(Borc, yaziciray)
                Else
                    Borc = Space(liray) & Borc ' boşluk başa eklendiği için sağa dayalı oluyor
                End If

                Alacak = Format(drv("Alacak"), "#0.00")
                Kolonsayisi = Len(Alacak)
                yaziciray = 10
                liray = yaziciray - Kolonsayisi

                If Kolonsayisi > yaziciray Then
                    Alacak = Microsoft.VisualBasic.Left(Alacak, yaziciray)
                Else
                    Alacak = Space(liray) & Alacak ' boşluk başa eklendiği için sağa dayalı oluyor
                End If

                Bakiye = Format(drv("Bakiye"), "#0.00")
                Kolonsayisi = Len(Bakiye)
                yaziciray = 10
                liray = yaziciray - Kolonsayisi

                If Kolonsayisi > yaziciray Then
                    Bakiye = Microsoft.VisualBasic.Left(Bakiye, yaziciray)
                Else
                    Bakiye = Space(liray) & Bakiye ' boşluk başa eklendiği için sağa dayalı olur
                End If


                yaziciportu.WriteLine(Tarih & "  " & IslemTuru & "  " & Borc & "  " & Alacak & "  " & Bakiye)

                System.Threading.Thread.Sleep(500)

                TBLCARIISLEMLERBindingSource.MoveNext()

            Next

            yaziciportu.WriteLine("-----------------------------------------------------------")
            System.Threading.Thread.Sleep(500)
            ' Totals come from the account card, not from summing the printed rows, and are
            ' printed without padding.
            yaziciportu.WriteLine("BORC TOPLAMI   : " & Carikartlardrv("Borc"))
            System.Threading.Thread.Sleep(500)
            yaziciportu.WriteLine("ALACAK TOPLAMI : " & Carikartlardrv("Alacak"))
            System.Threading.Thread.Sleep(500)
            yaziciportu.WriteLine("SON BAKIYE     : " & Carikartlardrv("Bakiye"))
            System.Threading.Thread.Sleep(500)
            yaziciportu.Close()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ' The port is closed and the full exception text is shown, whichever step failed.
            yaziciportu.Close()
            Cursor.Current = Cursors.Default
            MsgBox("Yazıcı Bağlantısı Yok : " & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The online checkbox on Login decides which detail path runs for the clicked row.
    ''' </summary>
    Private Sub TBLCARIISLEMLERDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLCARIISLEMLERDataGrid.Click
        If Login.chkonlineaktif.Checked = False Then
            KayitDetayGetir()
        Else
            OnlineDetayGetir()
        End If
    End Sub

    ''' <summary>
    ''' Shared across all instances of the form and replaced by each print run.
    ''' </summary>
    Private Shared yaziciportu As SerialPort
    ''' <summary>
    ''' In/out buffer for turkcesuzgeci.
    ''' </summary>
    Dim sozcuk As String
    ''' <summary>
    ''' These fields hold each printed row's padded column texts and are overwritten on every row.
    ''' </summary>
    Dim Tarih As String
    Dim IslemTuru As String
    Dim Borc As String
    Dim Alacak As String
    Dim Bakiye As String
    Dim CariKodu As String
    Dim CariAdi As String


End Class
