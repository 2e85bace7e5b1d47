Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLGRUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLGRUP As TBLGRUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGRUP.GrupAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupAdi' in table 'TBLGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGRUP.GrupAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGRUP.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'TBLGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGRUP.TuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLGRUP.GrupKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupKoduNull()
            Me(Me.tableTBLGRUP.GrupKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLGRUP.GrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupAdiNull()
            Me(Me.tableTBLGRUP.GrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLGRUP.TuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLGRUP.TuruColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLKASARow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKASA As TBLKASADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKASA = CType(Me.Table,TBLKASADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKASA.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKASA.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.KasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaKodu' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.KasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.KasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaAdi' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.KasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.KasaTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaTuru' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.KasaTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giren() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.GirenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Giren' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.GirenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cikan() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.CikanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cikan' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.CikanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKASA.BakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bakiye' in table 'TBLKASA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKASA.BakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.KasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLKASA.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLKASA.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.KasaTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaTuruNull()
            Me(Me.tableTBLKASA.KasaTuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGirenNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.GirenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGirenNull()
            Me(Me.tableTBLKASA.GirenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCikanNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.CikanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCikanNull()
            Me(Me.tableTBLKASA.CikanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLKASA.BakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBakiyeNull()
            Me(Me.tableTBLKASA.BakiyeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLKONTROLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKONTROL As TBLKONTROLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKONTROL = CType(Me.Table,TBLKONTROLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKONTROL.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKONTROL.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SonGiris() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKONTROL.SonGirisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SonGiris' in table 'TBLKONTROL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKONTROL.SonGirisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VTSurum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKONTROL.VTSurumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VTSurum' in table 'TBLKONTROL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKONTROL.VTSurumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExeSurum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKONTROL.ExeSurumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExeSurum' in table 'TBLKONTROL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKONTROL.ExeSurumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSonGirisNull() As Boolean
            Return Me.IsNull(Me.tableTBLKONTROL.SonGirisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSonGirisNull()
            Me(Me.tableTBLKONTROL.SonGirisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVTSurumNull() As Boolean
            Return Me.IsNull(Me.tableTBLKONTROL.VTSurumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVTSurumNull()
            Me(Me.tableTBLKONTROL.VTSurumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExeSurumNull() As Boolean
            Return Me.IsNull(Me.tableTBLKONTROL.ExeSurumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExeSurumNull()
            Me(Me.tableTBLKONTROL.ExeSurumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLSONSATISFIYATRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSONSATISFIYAT As TBLSONSATISFIYATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSONSATISFIYAT = CType(Me.Table,TBLSONSATISFIYATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSONSATISFIYAT.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisKdvHaric() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisKdvHaric' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisKdvHaric() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisKdvHaric' in table 'TBLSONSATISFIYAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLSONSATISFIYAT.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLSONSATISFIYAT.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLSONSATISFIYAT.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLSONSATISFIYAT.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisKdvHaricNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisKdvHaricNull()
            Me(Me.tableTBLSONSATISFIYAT.SatisKdvHaricColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisKdvHaricNull() As Boolean
            Return Me.IsNull(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisKdvHaricNull()
            Me(Me.tableTBLSONSATISFIYAT.AlisKdvHaricColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLSTOKHARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSTOKHAR As TBLSTOKHARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSTOKHAR = CType(Me.Table,TBLSTOKHARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HareketTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.HareketTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HareketTuru' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.HareketTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Miktar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.MiktarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miktar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.MiktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.FaturaMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaMiktari' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.FaturaMiktariColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
