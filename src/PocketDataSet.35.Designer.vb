Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEkIsk1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.EkIsk1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEkIsk1Null()
            Me(Me.tableTBLSTOKHAR.EkIsk1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEkIsk2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.EkIsk2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEkIsk2Null()
            Me(Me.tableTBLSTOKHAR.EkIsk2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEkIsk3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.EkIsk3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEkIsk3Null()
            Me(Me.tableTBLSTOKHAR.EkIsk3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvOraniNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.KdvOraniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvOraniNull()
            Me(Me.tableTBLSTOKHAR.KdvOraniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsksizTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IsksizTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsksizTutarNull()
            Me(Me.tableTBLSTOKHAR.IsksizTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatirIskTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.SatirIskTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatirIskTutarNull()
            Me(Me.tableTBLSTOKHAR.SatirIskTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEkIskTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.EkIskTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEkIskTutarNull()
            Me(Me.tableTBLSTOKHAR.EkIskTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IskTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskTutarNull()
            Me(Me.tableTBLSTOKHAR.IskTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.KdvTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvTutarNull()
            Me(Me.tableTBLSTOKHAR.KdvTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenelTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.GenelTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenelTutarNull()
            Me(Me.tableTBLSTOKHAR.GenelTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.DepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepoNull()
            Me(Me.tableTBLSTOKHAR.DepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGCNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.GCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGCNull()
            Me(Me.tableTBLSTOKHAR.GCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvHDNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.KdvHDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvHDNull()
            Me(Me.tableTBLSTOKHAR.KdvHDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLSTOKHAR.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLSTOKHAR.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToplamOkutmaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.ToplamOkutmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToplamOkutmaNull()
            Me(Me.tableTBLSTOKHAR.ToplamOkutmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTevkifatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.TevkifatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTevkifatNull()
            Me(Me.tableTBLSTOKHAR.TevkifatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTevkifatTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.TevkifatTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTevkifatTutarNull()
            Me(Me.tableTBLSTOKHAR.TevkifatTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIstasyonKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IstasyonKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIstasyonKoduNull()
            Me(Me.tableTBLSTOKHAR.IstasyonKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLSTOKHAR.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarkodNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.BarkodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarkodNull()
            Me(Me.tableTBLSTOKHAR.BarkodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAgirlikNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.StokAgirlikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAgirlikNull()
            Me(Me.tableTBLSTOKHAR.StokAgirlikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskliTutarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IskliTutarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskliTutarNull()
            Me(Me.tableTBLSTOKHAR.IskliTutarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskliFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IskliFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskliFiyatNull()
            Me(Me.tableTBLSTOKHAR.IskliFiyatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLSTOKHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLSTOKHARDETBAG As TBLSTOKHARDETBAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLSTOKHARDETBAG = CType(Me.Table,TBLSTOKHARDETBAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSTOKHARDETBAG.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.FisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FisNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.FisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HareketTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.HareketTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HareketTuru' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.HareketTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IslemTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTarihi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IslemTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IslemTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTipi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IslemTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvHD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.KdvHDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHD' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.KdvHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcikKapali() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.AcikKapaliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcikKapali' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.AcikKapaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VadeGun() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.VadeGunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeGun' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.VadeGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IrsaliyeNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IrsaliyeNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IrsaliyeTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IrsaliyeTarihi' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.IrsaliyeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.Aciklama3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama3' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.Aciklama3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yazdir() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.YazdirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yazdir' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.YazdirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YazarKasaNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.YazarKasaNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YazarKasaNo' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.YazarKasaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk1' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk2' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk3' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk1Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk1TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk1Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk1TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk2Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk2TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk2Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk2TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk3Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIsk3TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk3Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIsk3TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.TutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.TutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHARDETBAG.EkIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIskTutar' in table 'TBLSTOKHARDETBAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHARDETBAG.EkIskTutarColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
