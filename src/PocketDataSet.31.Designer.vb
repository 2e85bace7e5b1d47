Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIKARTLARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARIKARTLAR As TBLCARIKARTLARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alacak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.BakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bakiye' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.BakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaksitBakiye() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.TaksitBakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaksitBakiye' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.TaksitBakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PckCari() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.PckCariColumn), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'PckCari' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.PckCariColumn) = value
          End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdresNo() As Integer
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.AdresNoColumn), Integer)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As Integer)
            Me(Me.tableTBLCARIKARTLAR.AdresNoColumn) = value
          End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZELKOD4() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD4Column), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD4' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.OZELKOD4Column) = value
          End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZELKOD3() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD3Column), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD3' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.OZELKOD3Column) = value
          End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZELKOD2() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD2Column), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD2' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.OZELKOD2Column) = value
          End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OZELKOD1() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.OZELKOD1Column), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'OZELKOD1' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.OZELKOD1Column) = value
          End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SektorGrubu() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.SektorGrubuColumn), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'SektorGrubu' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.SektorGrubuColumn) = value
          End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DemirbasVar() As String
          Get
            Try
              Return CType(Me(Me.tableTBLCARIKARTLAR.DemirbasVarColumn), String)
            Catch e As Global.System.InvalidCastException
              Throw New Global.System.Data.StrongTypingException("The value for column 'DemirbasVar' in table 'TBLCARIKARTLAR' is DBNull.", e)
            End Try
          End Get
          Set(ByVal value As String)
            Me(Me.tableTBLCARIKARTLAR.DemirbasVarColumn) = value
          End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariNoNull()
            Me(Me.tableTBLCARIKARTLAR.CariNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLCARIKARTLAR.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLCARIKARTLAR.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYetkiliNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.YetkiliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYetkiliNull()
            Me(Me.tableTBLCARIKARTLAR.YetkiliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdres1Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Adres1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdres1Null()
            Me(Me.tableTBLCARIKARTLAR.Adres1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdres2Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Adres2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdres2Null()
            Me(Me.tableTBLCARIKARTLAR.Adres2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel1Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Tel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel1Null()
            Me(Me.tableTBLCARIKARTLAR.Tel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel2Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel2Null()
            Me(Me.tableTBLCARIKARTLAR.Tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCepNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCepNull()
            Me(Me.tableTBLCARIKARTLAR.CepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIlNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.IlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIlNull()
            Me(Me.tableTBLCARIKARTLAR.IlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIlceNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.IlceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIlceNull()
            Me(Me.tableTBLCARIKARTLAR.IlceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiskLimitiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.RiskLimitiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiskLimitiNull()
            Me(Me.tableTBLCARIKARTLAR.RiskLimitiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiyatGrupNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.FiyatGrupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiyatGrupNull()
            Me(Me.tableTBLCARIKARTLAR.FiyatGrupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.CariTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariTipiNull()
            Me(Me.tableTBLCARIKARTLAR.CariTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVergiDairesiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.VergiDairesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVergiDairesiNull()
            Me(Me.tableTBLCARIKARTLAR.VergiDairesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVergiNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.VergiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVergiNoNull()
            Me(Me.tableTBLCARIKARTLAR.VergiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama1Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Aciklama1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama1Null()
            Me(Me.tableTBLCARIKARTLAR.Aciklama1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama2Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Aciklama2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama2Null()
            Me(Me.tableTBLCARIKARTLAR.Aciklama2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama3Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Aciklama3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama3Null()
            Me(Me.tableTBLCARIKARTLAR.Aciklama3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto1Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Iskonto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto1Null()
            Me(Me.tableTBLCARIKARTLAR.Iskonto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto2Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Iskonto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto2Null()
            Me(Me.tableTBLCARIKARTLAR.Iskonto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto3Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.Iskonto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto3Null()
            Me(Me.tableTBLCARIKARTLAR.Iskonto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVadeGunNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.VadeGunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVadeGunNull()
            Me(Me.tableTBLCARIKARTLAR.VadeGunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGunAyNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.GunAyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGunAyNull()
            Me(Me.tableTBLCARIKARTLAR.GunAyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaKesNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.FaturaKesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaKesNull()
            Me(Me.tableTBLCARIKARTLAR.FaturaKesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKilitliNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.KilitliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKilitliNull()
            Me(Me.tableTBLCARIKARTLAR.KilitliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutIciNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.RutIciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutIciNull()
            Me(Me.tableTBLCARIKARTLAR.RutIciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutSiraNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.RutSiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutSiraNull()
            Me(Me.tableTBLCARIKARTLAR.RutSiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.BorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLCARIKARTLAR.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.AlacakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLCARIKARTLAR.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.BakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBakiyeNull()
            Me(Me.tableTBLCARIKARTLAR.BakiyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaksitBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.TaksitBakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaksitBakiyeNull()
            Me(Me.tableTBLCARIKARTLAR.TaksitBakiyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPckCariNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.PckCariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPckCariNull()
            Me(Me.tableTBLCARIKARTLAR.PckCariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.AdresNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresNoNull()
            Me(Me.tableTBLCARIKARTLAR.AdresNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZELKOD4Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.OZELKOD4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZELKOD4Null()
            Me(Me.tableTBLCARIKARTLAR.OZELKOD4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZELKOD3Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.OZELKOD3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZELKOD3Null()
            Me(Me.tableTBLCARIKARTLAR.OZELKOD3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZELKOD2Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.OZELKOD2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZELKOD2Null()
            Me(Me.tableTBLCARIKARTLAR.OZELKOD2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOZELKOD1Null() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.OZELKOD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOZELKOD1Null()
            Me(Me.tableTBLCARIKARTLAR.OZELKOD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSektorGrubuNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIKARTLAR.SektorGrubuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSektorGrubuNull()
            Me(Me.tableTBLCARIKARTLAR.SektorGrubuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDemirbasVarNull() As Boolean
          Return Me.IsNull(Me.tableTBLCARIKARTLAR.DemirbasVarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDemirbasVarNull()
          Me(Me.tableTBLCARIKARTLAR.DemirbasVarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLCEKSENETRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCEKSENET As TBLCEKSENETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCEKSENET = CType(Me.Table,TBLCEKSENETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLCEKSENET.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCEKSENET.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BordroNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.BordroNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BordroNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.BordroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvrakNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.EvrakNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EvrakNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.EvrakNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PortfoyNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.PortfoyNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortfoyNo' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.PortfoyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvrakTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCEKSENET.EvrakTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EvrakTuru' in table 'TBLCEKSENET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCEKSENET.EvrakTuruColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
