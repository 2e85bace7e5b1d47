Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F5Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F5KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F5KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F6Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F6KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F6KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F7Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F7KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F7Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F7KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F8Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F8KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F8Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F8KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F9Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F9KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F9Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F9KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F10Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F10KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F10Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F10KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F11KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F11KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F12KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F12KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F13KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F13KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F14KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F14KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F15Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F15KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F15KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F16Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F16KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F16Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F16KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F17Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F17KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F17Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F17KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F18Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F18KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F18Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F18KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F19Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F19KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F19Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F19KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F20Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F20KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F20Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F20KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YuklemeMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.YuklemeMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YuklemeMiktari' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.YuklemeMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GonderAdet() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.GonderAdetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GonderAdet' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.GonderAdetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PckStok() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.PckStokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PckStok' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.PckStokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdedi() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.StokAdediColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdedi' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.StokAdediColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimBarkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimBarkodu' in table 'TBLSTOKKARTLARI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GonderBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.GonderBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GonderBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.GonderBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GonderFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.GonderFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GonderFiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.GonderFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokNoNull()
            Me(Me.tableTBLSTOKKARTLARI.StokNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLSTOKKARTLARI.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLSTOKKARTLARI.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.GrupAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupAdiNull()
            Me(Me.tableTBLSTOKKARTLARI.GrupAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUreticiFirmaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UreticiFirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUreticiFirmaNull()
            Me(Me.tableTBLSTOKKARTLARI.UreticiFirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.BarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.BarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOzelKod1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.OzelKod1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOzelKod1Null()
            Me(Me.tableTBLSTOKKARTLARI.OzelKod1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOzelKod2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.OzelKod2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOzelKod2Null()
            Me(Me.tableTBLSTOKKARTLARI.OzelKod2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisKdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisKdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisKdvNull()
            Me(Me.tableTBLSTOKKARTLARI.AlisKdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisKdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisKdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisKdvNull()
            Me(Me.tableTBLSTOKKARTLARI.SatisKdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim1Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim2Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim3Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlisIndirim4Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlisIndirim4Null()
            Me(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim1Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim1Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim2Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim2Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim3Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim3Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSatisIndirim4Null() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSatisIndirim4Null()
            Me(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLSTOKKARTLARI.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnaBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.AnaBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnaBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.AnaBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
