Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCEKSENETRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvrakDurum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.EvrakDurumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EvrakDurum' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.EvrakDurumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VadeTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.VadeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeTarihi' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.VadeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tutar' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.CiroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ciro' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.CiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borclu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.BorcluColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borclu' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.BorcluColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OdemeYeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.OdemeYeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeYeri' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.OdemeYeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VergiDairesi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.VergiDairesiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VergiDairesi' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.VergiDairesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VergiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.VergiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VergiNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.VergiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HesapNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.HesapNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HesapNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.HesapNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banka() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.BankaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Banka' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.BankaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sube() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.SubeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sube' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.SubeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Durum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.DurumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Durum' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.DurumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parcali() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.ParcaliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parcali' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.ParcaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParcaliBakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.ParcaliBakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcaliBakiye' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.ParcaliBakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBordroNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.BordroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBordroNoNull()
            Me(Me.tableTBLCEKSENET.BordroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvrakNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.EvrakNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvrakNoNull()
            Me(Me.tableTBLCEKSENET.EvrakNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortfoyNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.PortfoyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortfoyNoNull()
            Me(Me.tableTBLCEKSENET.PortfoyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvrakTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.EvrakTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvrakTuruNull()
            Me(Me.tableTBLCEKSENET.EvrakTuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvrakDurumNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.EvrakDurumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvrakDurumNull()
            Me(Me.tableTBLCEKSENET.EvrakDurumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLCEKSENET.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLCEKSENET.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLCEKSENET.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVadeTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.VadeTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVadeTarihiNull()
            Me(Me.tableTBLCEKSENET.VadeTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.TutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTutarNull()
            Me(Me.tableTBLCEKSENET.TutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCiroNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.CiroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCiroNull()
            Me(Me.tableTBLCEKSENET.CiroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorcluNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.BorcluColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorcluNull()
            Me(Me.tableTBLCEKSENET.BorcluColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOdemeYeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.OdemeYeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOdemeYeriNull()
            Me(Me.tableTBLCEKSENET.OdemeYeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVergiDairesiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.VergiDairesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVergiDairesiNull()
            Me(Me.tableTBLCEKSENET.VergiDairesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVergiNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.VergiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVergiNoNull()
            Me(Me.tableTBLCEKSENET.VergiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHesapNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.HesapNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHesapNoNull()
            Me(Me.tableTBLCEKSENET.HesapNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.BankaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankaNull()
            Me(Me.tableTBLCEKSENET.BankaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.SubeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubeNull()
            Me(Me.tableTBLCEKSENET.SubeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurumNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.DurumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurumNull()
            Me(Me.tableTBLCEKSENET.DurumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParcaliNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.ParcaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParcaliNull()
            Me(Me.tableTBLCEKSENET.ParcaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParcaliBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.ParcaliBakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParcaliBakiyeNull()
            Me(Me.tableTBLCEKSENET.ParcaliBakiyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLCEKSENET.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCEKSENET.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLCEKSENET.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLDEPOHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLDEPOHARDETBAG As TBLDEPOHARDETBAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLDEPOHARDETBAG = CType(Me.Table,TBLDEPOHARDETBAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLDEPOHARDETBAG.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CikisDepo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CikisDepo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GirisDepo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GirisDepo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLDEPOHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLDEPOHARDETBAG.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCikisDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCikisDepoNull()
            Me(Me.tableTBLDEPOHARDETBAG.CikisDepoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
