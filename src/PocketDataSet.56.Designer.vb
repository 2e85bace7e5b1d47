Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARICLUBKARTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Boylam() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BoylamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Boylam' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BoylamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDerece() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.EDereceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDerece' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.EDereceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDakika() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.EDakikaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDakika' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.EDakikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESaniye() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.ESaniyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESaniye' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.ESaniyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESalise() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.ESaliseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESalise' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.ESaliseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDerece() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BDereceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDerece' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BDereceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDakika() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BDakikaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDakika' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BDakikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSaniye() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BSaniyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSaniye' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BSaniyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSalise() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.BSaliseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSalise' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.BSaliseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdresNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARICLUBKART.AdresNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresNo' in table 'TBLCARICLUBKART' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARICLUBKART.AdresNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLCARICLUBKART.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKartNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.CariKartNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKartNoNull()
            Me(Me.tableTBLCARICLUBKART.CariKartNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnlemNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.EnlemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnlemNull()
            Me(Me.tableTBLCARICLUBKART.EnlemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoylamNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.BoylamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoylamNull()
            Me(Me.tableTBLCARICLUBKART.BoylamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDereceNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.EDereceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDereceNull()
            Me(Me.tableTBLCARICLUBKART.EDereceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDakikaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.EDakikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDakikaNull()
            Me(Me.tableTBLCARICLUBKART.EDakikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESaniyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.ESaniyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESaniyeNull()
            Me(Me.tableTBLCARICLUBKART.ESaniyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESaliseNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.ESaliseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESaliseNull()
            Me(Me.tableTBLCARICLUBKART.ESaliseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDereceNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.BDereceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDereceNull()
            Me(Me.tableTBLCARICLUBKART.BDereceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDakikaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.BDakikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDakikaNull()
            Me(Me.tableTBLCARICLUBKART.BDakikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSaniyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.BSaniyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSaniyeNull()
            Me(Me.tableTBLCARICLUBKART.BSaniyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSaliseNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.BSaliseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSaliseNull()
            Me(Me.tableTBLCARICLUBKART.BSaliseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARICLUBKART.AdresNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresNoNull()
            Me(Me.tableTBLCARICLUBKART.AdresNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLACIKLAMARow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLACIKLAMA As TBLACIKLAMADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLACIKLAMA = CType(Me.Table,TBLACIKLAMADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLACIKLAMA.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLACIKLAMA.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'TBLACIKLAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.TuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLACIKLAMA.KoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kodu' in table 'TBLACIKLAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.KoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLACIKLAMA.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLACIKLAMA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLACIKLAMA.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLACIKLAMA.TuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLACIKLAMA.TuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLACIKLAMA.KoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoduNull()
            Me(Me.tableTBLACIKLAMA.KoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLACIKLAMA.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLACIKLAMA.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLKAMPANYALISTOKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLKAMPANYALISTOK As TBLKAMPANYALISTOKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLKAMPANYALISTOK = CType(Me.Table,TBLKAMPANYALISTOKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KampanyaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaKodu' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KampanyaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KampanyaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KampanyaAdi' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KampanyaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.StokKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokKodu' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.StokKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StokAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.StokAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StokAdi' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.StokAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvHaricFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvHaricFiyat' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KdvHaricFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KdvDahilFiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KdvDahilFiyat' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.KdvDahilFiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaslangicTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.BaslangicTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaslangicTarihi' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.BaslangicTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BitisTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.BitisTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitisTarihi' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.BitisTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto1' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto2' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto3' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto4' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto5' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto6' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLKAMPANYALISTOK.Iskonto7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto7' in table 'TBLKAMPANYALISTOK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLKAMPANYALISTOK.Iskonto7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
