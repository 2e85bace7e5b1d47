Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKAMPANYARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.Iskonto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto3' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.Iskonto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYA.Iskonto4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto4' in table 'TBLKAMPANYA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYA.Iskonto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLKAMPANYA.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLKAMPANYA.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLKAMPANYA.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLKAMPANYA.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKampanyaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.KampanyaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKampanyaKoduNull()
            Me(Me.tableTBLKAMPANYA.KampanyaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKampanyaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.KampanyaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKampanyaAdiNull()
            Me(Me.tableTBLKAMPANYA.KampanyaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiyatTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.FiyatTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiyatTipiNull()
            Me(Me.tableTBLKAMPANYA.FiyatTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvHaricFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.KdvHaricFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvHaricFiyatNull()
            Me(Me.tableTBLKAMPANYA.KdvHaricFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvDahilFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.KdvDahilFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvDahilFiyatNull()
            Me(Me.tableTBLKAMPANYA.KdvDahilFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaslangicTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.BaslangicTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaslangicTarihiNull()
            Me(Me.tableTBLKAMPANYA.BaslangicTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBitisTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.BitisTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBitisTarihiNull()
            Me(Me.tableTBLKAMPANYA.BitisTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama1Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.Aciklama1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama1Null()
            Me(Me.tableTBLKAMPANYA.Aciklama1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama2Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.Aciklama2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama2Null()
            Me(Me.tableTBLKAMPANYA.Aciklama2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiraNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.SiraNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiraNoNull()
            Me(Me.tableTBLKAMPANYA.SiraNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto1Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.Iskonto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto1Null()
            Me(Me.tableTBLKAMPANYA.Iskonto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto2Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.Iskonto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto2Null()
            Me(Me.tableTBLKAMPANYA.Iskonto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto3Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.Iskonto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto3Null()
            Me(Me.tableTBLKAMPANYA.Iskonto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto4Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYA.Iskonto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto4Null()
            Me(Me.tableTBLKAMPANYA.Iskonto4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLKULLANICILARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKULLANICILAR As TBLKULLANICILARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKULLANICILAR = CType(Me.Table,TBLKULLANICILARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLKULLANICILAR.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKULLANICILAR.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KullaniciNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLKULLANICILAR.KullaniciNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KullaniciNo' in table 'TBLKULLANICILAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKULLANICILAR.KullaniciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KullaniciAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKULLANICILAR.KullaniciAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KullaniciAdi' in table 'TBLKULLANICILAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKULLANICILAR.KullaniciAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sifre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKULLANICILAR.SifreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sifre' in table 'TBLKULLANICILAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKULLANICILAR.SifreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKullaniciNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLKULLANICILAR.KullaniciNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKullaniciNoNull()
            Me(Me.tableTBLKULLANICILAR.KullaniciNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKullaniciAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKULLANICILAR.KullaniciAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKullaniciAdiNull()
            Me(Me.tableTBLKULLANICILAR.KullaniciAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSifreNull() As Boolean
            Return Me.IsNull(Me.tableTBLKULLANICILAR.SifreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSifreNull()
            Me(Me.tableTBLKULLANICILAR.SifreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLSABITLERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSABITLER As TBLSABITLERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSABITLER = CType(Me.Table,TBLSABITLERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSABITLER.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSABITLER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VDepoKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDepoKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDepoKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDepoKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VDepoAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDepoAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDepoAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDepoAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VSaticiKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VSaticiKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VSaticiKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VSaticiKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VSaticiAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VSaticiAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VSaticiAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VSaticiAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VDovizKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDovizKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDovizKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDovizKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VDovizAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VDovizAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDovizAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VDovizAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VKasaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VKasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VKasaKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VKasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VKasaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VKasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VKasaAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VKasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VVisaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VVisaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VVisaKodu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VVisaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VVisaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.VVisaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VVisaAdi' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.VVisaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SSeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSeri' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SSeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.ISeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISeri' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.ISeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.INoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.INoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FSeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSeri' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FSeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BordroNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.BordroNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BordroNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.BordroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortfoyNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.PortfoyNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortfoyNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.PortfoyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BelgeNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.BelgeNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BelgeNo' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.BelgeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YaziciPortu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.YaziciPortuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YaziciPortu' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.YaziciPortuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaKdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.FaturaKdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaKdv' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.FaturaKdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiparisKdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSABITLER.SiparisKdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiparisKdv' in table 'TBLSABITLER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSABITLER.SiparisKdvColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
