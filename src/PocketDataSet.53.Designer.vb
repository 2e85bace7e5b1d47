Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSABITLERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PetrolSistemi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PetrolSistemiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PetrolSistemi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PetrolSistemiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdminSifre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.AdminSifreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdminSifre' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.AdminSifreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TevkifatOrani() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.TevkifatOraniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TevkifatOrani' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.TevkifatOraniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutBaslangicKm() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutBaslangicKmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutBaslangicKm' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutBaslangicKmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutBitisKm() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.RutBitisKmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutBitisKm' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.RutBitisKmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AracAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.AracAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AracAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.AracAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AracPlaka() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.AracPlakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AracPlaka' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.AracPlakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaKalemSayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FaturaKalemSayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaKalemSayisi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FaturaKalemSayisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PesinIskonto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PesinIskontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PesinIskonto' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PesinIskontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Online() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.OnlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Online' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.OnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sunucu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SunucuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sunucu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SunucuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firma' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariSonUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.CariSonUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariSonUpdate' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.CariSonUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokSonUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.StokSonUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokSonUpdate' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.StokSonUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupSonNoid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.GrupSonNoidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupSonNoid' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.GrupSonNoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YaziciPortu2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.YaziciPortu2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YaziciPortu2' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.YaziciPortu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmanKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DepartmanKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmanKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DepartmanKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmanAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DepartmanAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmanAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DepartmanAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmanDuzeyi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DepartmanDuzeyiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmanDuzeyi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DepartmanDuzeyiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DusukBellek() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.DusukBellekColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DusukBellek' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.DusukBellekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicaretSicilNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.TicaretSicilNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicaretSicilNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.TicaretSicilNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KampanyaCariAlani() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.KampanyaCariAlaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaCariAlani' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.KampanyaCariAlaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KampanyaStkGoster() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.KampanyaStkGosterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaStkGoster' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.KampanyaStkGosterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDepoKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VDepoKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDepoKoduNull()
            Me(Me.tableTBLSABITLER.VDepoKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDepoAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VDepoAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDepoAdiNull()
            Me(Me.tableTBLSABITLER.VDepoAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVSaticiKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VSaticiKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVSaticiKoduNull()
            Me(Me.tableTBLSABITLER.VSaticiKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVSaticiAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VSaticiAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVSaticiAdiNull()
            Me(Me.tableTBLSABITLER.VSaticiAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDovizKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VDovizKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDovizKoduNull()
            Me(Me.tableTBLSABITLER.VDovizKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDovizAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VDovizAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDovizAdiNull()
            Me(Me.tableTBLSABITLER.VDovizAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VKasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVKasaKoduNull()
            Me(Me.tableTBLSABITLER.VKasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VKasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVKasaAdiNull()
            Me(Me.tableTBLSABITLER.VKasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVVisaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VVisaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVVisaKoduNull()
            Me(Me.tableTBLSABITLER.VVisaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVVisaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.VVisaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVVisaAdiNull()
            Me(Me.tableTBLSABITLER.VVisaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.SSeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSeriNull()
            Me(Me.tableTBLSABITLER.SSeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.SNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNoNull()
            Me(Me.tableTBLSABITLER.SNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.ISeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISeriNull()
            Me(Me.tableTBLSABITLER.ISeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.INoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINoNull()
            Me(Me.tableTBLSABITLER.INoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFSeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.FSeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFSeriNull()
            Me(Me.tableTBLSABITLER.FSeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.FNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFNoNull()
            Me(Me.tableTBLSABITLER.FNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBordroNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.BordroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBordroNoNull()
            Me(Me.tableTBLSABITLER.BordroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortfoyNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.PortfoyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortfoyNoNull()
            Me(Me.tableTBLSABITLER.PortfoyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBelgeNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.BelgeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBelgeNoNull()
            Me(Me.tableTBLSABITLER.BelgeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYaziciPortuNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.YaziciPortuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYaziciPortuNull()
            Me(Me.tableTBLSABITLER.YaziciPortuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaKdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.FaturaKdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaKdvNull()
            Me(Me.tableTBLSABITLER.FaturaKdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiparisKdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.SiparisKdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiparisKdvNull()
            Me(Me.tableTBLSABITLER.SiparisKdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPetrolSistemiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.PetrolSistemiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPetrolSistemiNull()
            Me(Me.tableTBLSABITLER.PetrolSistemiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdminSifreNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.AdminSifreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdminSifreNull()
            Me(Me.tableTBLSABITLER.AdminSifreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLSABITLER.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.RutKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutKoduNull()
            Me(Me.tableTBLSABITLER.RutKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSABITLER.RutAdiColumn)
        End Function
        
    End Class
    
End Class
