Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSABITLERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutAdiNull()
            Me(Me.tableTBLSABITLER.RutAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTevkifatOraniNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.TevkifatOraniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTevkifatOraniNull()
            Me(Me.tableTBLSABITLER.TevkifatOraniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutBaslangicKmNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.RutBaslangicKmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutBaslangicKmNull()
            Me(Me.tableTBLSABITLER.RutBaslangicKmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutBitisKmNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.RutBitisKmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutBitisKmNull()
            Me(Me.tableTBLSABITLER.RutBitisKmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAracAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.AracAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAracAdiNull()
            Me(Me.tableTBLSABITLER.AracAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAracPlakaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.AracPlakaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAracPlakaNull()
            Me(Me.tableTBLSABITLER.AracPlakaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaKalemSayisiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.FaturaKalemSayisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaKalemSayisiNull()
            Me(Me.tableTBLSABITLER.FaturaKalemSayisiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesinIskontoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.PesinIskontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesinIskontoNull()
            Me(Me.tableTBLSABITLER.PesinIskontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.OnlineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineNull()
            Me(Me.tableTBLSABITLER.OnlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSunucuNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.SunucuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSunucuNull()
            Me(Me.tableTBLSABITLER.SunucuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.FirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmaNull()
            Me(Me.tableTBLSABITLER.FirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariSonUpdateNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.CariSonUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariSonUpdateNull()
            Me(Me.tableTBLSABITLER.CariSonUpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokSonUpdateNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.StokSonUpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokSonUpdateNull()
            Me(Me.tableTBLSABITLER.StokSonUpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupSonNoidNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.GrupSonNoidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupSonNoidNull()
            Me(Me.tableTBLSABITLER.GrupSonNoidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYaziciPortu2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.YaziciPortu2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYaziciPortu2Null()
            Me(Me.tableTBLSABITLER.YaziciPortu2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmanKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.DepartmanKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmanKoduNull()
            Me(Me.tableTBLSABITLER.DepartmanKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmanAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.DepartmanAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmanAdiNull()
            Me(Me.tableTBLSABITLER.DepartmanAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmanDuzeyiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.DepartmanDuzeyiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmanDuzeyiNull()
            Me(Me.tableTBLSABITLER.DepartmanDuzeyiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDusukBellekNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.DusukBellekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDusukBellekNull()
            Me(Me.tableTBLSABITLER.DusukBellekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicaretSicilNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.TicaretSicilNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicaretSicilNoNull()
            Me(Me.tableTBLSABITLER.TicaretSicilNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKampanyaCariAlaniNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.KampanyaCariAlaniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKampanyaCariAlaniNull()
            Me(Me.tableTBLSABITLER.KampanyaCariAlaniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKampanyaStkGosterNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.KampanyaStkGosterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKampanyaStkGosterNull()
            Me(Me.tableTBLSABITLER.KampanyaStkGosterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLKASAHAREKETLERIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKASAHAREKETLERI As TBLKASAHAREKETLERIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKASAHAREKETLERI = CType(Me.Table,TBLKASAHAREKETLERIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKASAHAREKETLERI.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaKodu' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaAdi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.BorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alacak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.BAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BA' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.BAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TahsilatTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.TahsilatTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TahsilatTipi' in table 'TBLKASAHAREKETLERI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.TahsilatTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortfoyNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.PortfoyNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortfoyNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.PortfoyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.FaturaNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.FaturaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLKASAHAREKETLERI' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASAHAREKETLERI.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLKASAHAREKETLERI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASAHAREKETLERI.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLKASAHAREKETLERI.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLKASAHAREKETLERI.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLKASAHAREKETLERI.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLKASAHAREKETLERI.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLKASAHAREKETLERI.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.BorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLKASAHAREKETLERI.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.AlacakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLKASAHAREKETLERI.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.BAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANull()
            Me(Me.tableTBLKASAHAREKETLERI.BAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLKASAHAREKETLERI.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLKASAHAREKETLERI.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTahsilatTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.TahsilatTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTahsilatTipiNull()
            Me(Me.tableTBLKASAHAREKETLERI.TahsilatTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortfoyNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.PortfoyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortfoyNoNull()
            Me(Me.tableTBLKASAHAREKETLERI.PortfoyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.FaturaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaNoNull()
            Me(Me.tableTBLKASAHAREKETLERI.FaturaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLKASAHAREKETLERI.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLKASAHAREKETLERI.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASAHAREKETLERI.CariNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariNoNull()
            Me(Me.tableTBLKASAHAREKETLERI.CariNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLYETKILERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLYETKILER As TBLYETKILERDataTable
        
    End Class
    
End Class
