Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKAMPANYALISTOKRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto8' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto9' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto10' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecilenCariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.SecilenCariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecilenCariKodu' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.SecilenCariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAlanDegeri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.CariAlanDegeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAlanDegeri' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.CariAlanDegeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTBLKAMPANYALISTOK.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKampanyaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKampanyaKoduNull()
            Me(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKampanyaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKampanyaAdiNull()
            Me(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.StokKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokKoduNull()
            Me(Me.tableTBLKAMPANYALISTOK.StokKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.StokAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdiNull()
            Me(Me.tableTBLKAMPANYALISTOK.StokAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvHaricFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvHaricFiyatNull()
            Me(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKdvDahilFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKdvDahilFiyatNull()
            Me(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaslangicTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.BaslangicTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaslangicTarihiNull()
            Me(Me.tableTBLKAMPANYALISTOK.BaslangicTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBitisTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.BitisTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBitisTarihiNull()
            Me(Me.tableTBLKAMPANYALISTOK.BitisTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama1Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Aciklama1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama1Null()
            Me(Me.tableTBLKAMPANYALISTOK.Aciklama1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklama2Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Aciklama2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklama2Null()
            Me(Me.tableTBLKAMPANYALISTOK.Aciklama2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto1Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto1Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto2Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto2Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto3Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto3Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto4Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto4Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto5Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto5Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto6Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto6Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto7Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto7Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto8Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto8Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto9Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto9Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIskonto10Null() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.Iskonto10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIskonto10Null()
            Me(Me.tableTBLKAMPANYALISTOK.Iskonto10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecilenCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.SecilenCariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecilenCariKoduNull()
            Me(Me.tableTBLKAMPANYALISTOK.SecilenCariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAlanDegeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLKAMPANYALISTOK.CariAlanDegeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAlanDegeriNull()
            Me(Me.tableTBLKAMPANYALISTOK.CariAlanDegeriColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLCARIBARKODLARIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLCARIBARKODLARI As TBLCARIBARKODLARIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLCARIBARKODLARI = CType(Me.Table,TBLCARIBARKODLARIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTBLCARIBARKODLARI.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barkodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.BarkoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barkodu' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.BarkoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KontrolTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.KontrolTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontrolTarihi' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.KontrolTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdresNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIBARKODLARI.AdresNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLCARIBARKODLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIBARKODLARI.AdresNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIBARKODLARI.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLCARIBARKODLARI.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIBARKODLARI.BarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarkoduNull()
            Me(Me.tableTBLCARIBARKODLARI.BarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIBARKODLARI.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLCARIBARKODLARI.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKontrolTarihiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIBARKODLARI.KontrolTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKontrolTarihiNull()
            Me(Me.tableTBLCARIBARKODLARI.KontrolTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIBARKODLARI.AdresNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresNoNull()
            Me(Me.tableTBLCARIBARKODLARI.AdresNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLBORDRORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLBORDRORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLBORDRORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLBORDRORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLCARIISLEMLERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLCARIISLEMLERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLCARIISLEMLERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLCARIISLEMLERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLCARIKARTLARRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLCARIKARTLARRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLCARIKARTLARRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLCARIKARTLARRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLCEKSENETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLCEKSENETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLCEKSENETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLCEKSENETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLDEPOHARDETBAGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLDEPOHARDETBAGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLDEPOHARDETBAGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLDEPOHARDETBAGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLGELIRGIDERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLGELIRGIDERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLGELIRGIDERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLGELIRGIDERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLGELIRGIDERTANIMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLGELIRGIDERTANIMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLGELIRGIDERTANIMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLGELIRGIDERTANIMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLGRUPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLGRUPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLGRUPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLGRUPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKASARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLKASARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLKASARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLKASARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKONTROLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLKONTROLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLKONTROLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLKONTROLRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLSONSATISFIYATRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLSONSATISFIYATRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLSONSATISFIYATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLSONSATISFIYATRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class TBLSTOKHARRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLSTOKHARRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLSTOKHARRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
