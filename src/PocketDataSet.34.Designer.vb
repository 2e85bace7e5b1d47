Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.BirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birim' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.BirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvsizBirimFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvsizBirimFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvsizBirimFiyat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvsizBirimFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvliBirimFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvliBirimFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvliBirimFiyat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvliBirimFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isk1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk1' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isk2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk2' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isk3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk3' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isk4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.Isk4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isk4' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.Isk4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIsk1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk1' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIsk1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIsk2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk2' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIsk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIsk3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIsk3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIsk3' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIsk3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvOrani() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvOraniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvOrani' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvOraniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsksizTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IsksizTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsksizTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IsksizTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatirIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.SatirIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatirIskTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.SatirIskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EkIskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.EkIskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EkIskTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.EkIskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IskTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IskTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IskTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IskTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenelTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.GenelTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenelTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.GenelTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Depo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.DepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.DepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.GCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GC' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.GCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvHD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.KdvHDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHD' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.KdvHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLSTOKHAR.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToplamOkutma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.ToplamOkutmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToplamOkutma' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.ToplamOkutmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tevkifat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.TevkifatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tevkifat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.TevkifatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TevkifatTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.TevkifatTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TevkifatTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.TevkifatTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IstasyonKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IstasyonKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IstasyonKodu' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IstasyonKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.BarkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barkod' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.BarkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAgirlik() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.StokAgirlikColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAgirlik' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.StokAgirlikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IskliTutar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IskliTutarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IskliTutar' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IskliTutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IskliFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKHAR.IskliFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IskliFiyat' in table 'TBLSTOKHAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKHAR.IskliFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFisNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.FisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFisNoNull()
            Me(Me.tableTBLSTOKHAR.FisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHareketTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.HareketTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHareketTuruNull()
            Me(Me.tableTBLSTOKHAR.HareketTuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.CariNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariNoNull()
            Me(Me.tableTBLSTOKHAR.CariNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLSTOKHAR.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLSTOKHAR.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.IslemTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLSTOKHAR.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.StokNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokNoNull()
            Me(Me.tableTBLSTOKHAR.StokNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLSTOKHAR.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLSTOKHAR.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiktarNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.MiktarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiktarNull()
            Me(Me.tableTBLSTOKHAR.MiktarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.FaturaMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaMiktariNull()
            Me(Me.tableTBLSTOKHAR.FaturaMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.BirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirimNull()
            Me(Me.tableTBLSTOKHAR.BirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvsizBirimFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.KdvsizBirimFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvsizBirimFiyatNull()
            Me(Me.tableTBLSTOKHAR.KdvsizBirimFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvliBirimFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.KdvliBirimFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvliBirimFiyatNull()
            Me(Me.tableTBLSTOKHAR.KdvliBirimFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsk1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.Isk1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsk1Null()
            Me(Me.tableTBLSTOKHAR.Isk1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsk2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.Isk2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsk2Null()
            Me(Me.tableTBLSTOKHAR.Isk2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsk3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.Isk3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsk3Null()
            Me(Me.tableTBLSTOKHAR.Isk3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsk4Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKHAR.Isk4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsk4Null()
            Me(Me.tableTBLSTOKHAR.Isk4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
