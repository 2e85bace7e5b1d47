Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB24VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B24VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB25VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B25VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB25VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B25VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB26VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B26VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB26VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B26VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB27VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B27VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB27VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B27VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB28VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B28VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB28VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B28VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB29VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B29VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB29VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B29VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB30VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B30VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB30VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B30VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUstBlokArasiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.UstBlokArasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUstBlokArasiNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.UstBlokArasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUstBlokSayisiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.UstBlokSayisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUstBlokSayisiNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.UstBlokSayisiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLZIYARETRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLZIYARET As TBLZIYARETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLZIYARET = CType(Me.Table,TBLZIYARETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLZIYARET.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLZIYARET.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZiyaretSaati() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.ZiyaretSaatiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZiyaretSaati' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.ZiyaretSaatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdresNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLZIYARET.AdresNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLZIYARET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLZIYARET.AdresNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLZIYARET.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLZIYARET.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLZIYARET.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLZIYARET.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZiyaretSaatiNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.ZiyaretSaatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZiyaretSaatiNull()
            Me(Me.tableTBLZIYARET.ZiyaretSaatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLZIYARET.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLZIYARET.AdresNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresNoNull()
            Me(Me.tableTBLZIYARET.AdresNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLFIYATGRUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLFIYATGRUP As TBLFIYATGRUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLFIYATGRUP = CType(Me.Table,TBLFIYATGRUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLFIYATGRUP.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiyatGrupAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatGrupAdi' in table 'TBLFIYATGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisFiyat() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFIYATGRUP.AlisFiyatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisFiyat' in table 'TBLFIYATGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.AlisFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisFiyat() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLFIYATGRUP.SatisFiyatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisFiyat' in table 'TBLFIYATGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLFIYATGRUP.SatisFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiyatGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiyatGrupAdiNull()
            Me(Me.tableTBLFIYATGRUP.FiyatGrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLFIYATGRUP.AlisFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisFiyatNull()
            Me(Me.tableTBLFIYATGRUP.AlisFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLFIYATGRUP.SatisFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisFiyatNull()
            Me(Me.tableTBLFIYATGRUP.SatisFiyatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLKAMPANYARow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKAMPANYA As TBLKAMPANYADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKAMPANYA = CType(Me.Table,TBLKAMPANYADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKAMPANYA.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KampanyaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.KampanyaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaKodu' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.KampanyaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KampanyaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.KampanyaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaAdi' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.KampanyaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiyatTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.FiyatTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatTipi' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.FiyatTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvHaricFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.KdvHaricFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHaricFiyat' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.KdvHaricFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvDahilFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.KdvDahilFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvDahilFiyat' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.KdvDahilFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaslangicTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.BaslangicTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaslangicTarihi' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.BaslangicTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BitisTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.BitisTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitisTarihi' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.BitisTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiraNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.SiraNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiraNo' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.SiraNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.Iskonto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto1' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.Iskonto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.Iskonto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto2' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.Iskonto2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
