Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYETKILERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLYETKILER = CType(Me.Table,TBLYETKILERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLYETKILER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLYETKILER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YeniCariKart() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.YeniCariKartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YeniCariKart' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.YeniCariKartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiyatDegistir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FiyatDegistirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatDegistir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FiyatDegistirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskontolar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.IskontolarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskontolar' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.IskontolarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutDisi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.RutDisiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutDisi' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.RutDisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiskKontrol() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.RiskKontrolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskKontrol' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.RiskKontrolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiyatGrup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FiyatGrupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatGrup' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FiyatGrupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YazarKasaNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.YazarKasaNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YazarKasaNo' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.YazarKasaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKontrol() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.StokKontrolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKontrol' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.StokKontrolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKontrolGec() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.StokKontrolGecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKontrolGec' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.StokKontrolGecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KmTakibi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.KmTakibiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KmTakibi' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.KmTakibiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariSec() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.CariSecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariSec' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.CariSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvDegistir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.KdvDegistirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvDegistir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.KdvDegistirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TahsilatSil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.TahsilatSilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TahsilatSil' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.TahsilatSilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VadeRisk() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.VadeRiskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeRisk' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.VadeRiskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiskGecebilir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.RiskGecebilirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskGecebilir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.RiskGecebilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisFiyatiGorsun() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.AlisFiyatiGorsunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisFiyatiGorsun' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.AlisFiyatiGorsunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MusteriKartiAktif() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.MusteriKartiAktifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MusteriKartiAktif' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.MusteriKartiAktifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokSecimiYapabilir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.StokSecimiYapabilirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokSecimiYapabilir' in table 'TBLYETKILER' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.StokSecimiYapabilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GecmisTarih() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.GecmisTarihColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GecmisTarih' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.GecmisTarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerTarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.ServerTarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerTarih' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.ServerTarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VirmanYapabilir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.VirmanYapabilirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VirmanYapabilir' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.VirmanYapabilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaTimeOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FaturaTimeOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaTimeOut' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FaturaTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaMevcutStok() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYETKILER.FaturaMevcutStokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaMevcutStok' in table 'TBLYETKILER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYETKILER.FaturaMevcutStokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYeniCariKartNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.YeniCariKartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYeniCariKartNull()
            Me(Me.tableTBLYETKILER.YeniCariKartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiyatDegistirNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.FiyatDegistirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiyatDegistirNull()
            Me(Me.tableTBLYETKILER.FiyatDegistirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskontolarNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.IskontolarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskontolarNull()
            Me(Me.tableTBLYETKILER.IskontolarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutDisiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.RutDisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutDisiNull()
            Me(Me.tableTBLYETKILER.RutDisiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiskKontrolNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.RiskKontrolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiskKontrolNull()
            Me(Me.tableTBLYETKILER.RiskKontrolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiyatGrupNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.FiyatGrupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiyatGrupNull()
            Me(Me.tableTBLYETKILER.FiyatGrupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYazarKasaNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.YazarKasaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYazarKasaNoNull()
            Me(Me.tableTBLYETKILER.YazarKasaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKontrolNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.StokKontrolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKontrolNull()
            Me(Me.tableTBLYETKILER.StokKontrolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKontrolGecNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.StokKontrolGecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKontrolGecNull()
            Me(Me.tableTBLYETKILER.StokKontrolGecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKmTakibiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.KmTakibiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKmTakibiNull()
            Me(Me.tableTBLYETKILER.KmTakibiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariSecNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.CariSecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariSecNull()
            Me(Me.tableTBLYETKILER.CariSecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvDegistirNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.KdvDegistirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvDegistirNull()
            Me(Me.tableTBLYETKILER.KdvDegistirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTahsilatSilNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.TahsilatSilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTahsilatSilNull()
            Me(Me.tableTBLYETKILER.TahsilatSilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVadeRiskNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.VadeRiskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVadeRiskNull()
            Me(Me.tableTBLYETKILER.VadeRiskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiskGecebilirNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.RiskGecebilirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiskGecebilirNull()
            Me(Me.tableTBLYETKILER.RiskGecebilirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisFiyatiGorsunNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.AlisFiyatiGorsunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisFiyatiGorsunNull()
            Me(Me.tableTBLYETKILER.AlisFiyatiGorsunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMusteriKartiAktifNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.MusteriKartiAktifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMusteriKartiAktifNull()
            Me(Me.tableTBLYETKILER.MusteriKartiAktifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokSecimiYapabilirNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.StokSecimiYapabilirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokSecimiYapabilirNull()
            Me(Me.tableTBLYETKILER.StokSecimiYapabilirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGecmisTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.GecmisTarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGecmisTarihNull()
            Me(Me.tableTBLYETKILER.GecmisTarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.ServerTarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerTarihNull()
            Me(Me.tableTBLYETKILER.ServerTarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVirmanYapabilirNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.VirmanYapabilirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVirmanYapabilirNull()
            Me(Me.tableTBLYETKILER.VirmanYapabilirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaTimeOutNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.FaturaTimeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaTimeOutNull()
            Me(Me.tableTBLYETKILER.FaturaTimeOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaMevcutStokNull() As Boolean
            Return Me.IsNull(Me.tableTBLYETKILER.FaturaMevcutStokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaMevcutStokNull()
            Me(Me.tableTBLYETKILER.FaturaMevcutStokColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLCARICLUBKARTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARICLUBKART As TBLCARICLUBKARTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCARICLUBKART = CType(Me.Table,TBLCARICLUBKARTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLCARICLUBKART.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.CariKartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKartNo' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.CariKartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enlem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.EnlemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enlem' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.EnlemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
