Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIISLEMLERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code is
        ''' on. A StrongTypingException raised in here appears to come from the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bakiye() As Double
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer passes
                ' through unwrapped, such as DeletedRowInaccessibleException when the row has been
                ' deleted, and is not reported as DBNull.
                Try 
                    ' Every InvalidCastException is reported as DBNull, even one caused by a type
                    ' mismatch. The message is only accurate while the column's DataType stays
                    ' Double. Reading a null Bakiye always throws rather than returning 0, so
                    ' check IsBakiyeNull first.
                    Return CType(Me(Me.tableTBLCARIISLEMLER.BakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes InnerException, so a handler can look there to
                    ' tell a real cast failure from a DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bakiye' in table 'TBLCARIISLEMLER' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double can never hold DBNull, so this setter cannot clear the column; use
                ' SetBakiyeNull for that. The value goes through the DataRow indexer, so column
                ' constraints are checked and ColumnChanging and ColumnChanged fire before this
                ' returns.
                Me(Me.tableTBLCARIISLEMLER.BakiyeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null function in this class only reads one column through DataRow.IsNull and
        ''' changes nothing, so it can be called any number of times, before or after the matching
        ''' Set...Null, without side effects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariNoNull() As Boolean
            ' DataRow.IsNull is true only for DBNull. A stored 0 in CariNo returns False, so 0 and
            ' null stay distinct states.
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.CariNoColumn)
        End Function
        
        ''' <summary>
        ''' Clearing CariNo touches this column only. No other column in the row is cleared,
        ''' recalculated or checked along with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariNoNull()
            ' Convert.DBNull is the same object as DBNull.Value. If the column does not allow
            ' nulls, this assignment throws NoNullAllowedException instead of clearing the value.
            ' Once it succeeds, the matching typed property throws StrongTypingException until a
            ' real value is set again.
            Me(Me.tableTBLCARIISLEMLER.CariNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CariNo, CariKodu and CariAdi each keep their own null state. A row can have a code and
        ''' no name, or the reverse, and nothing in this class checks that they agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            ' IsNull reads the row's default version of the value. That is the proposed value
            ' during BeginEdit and the current one otherwise, so an edit that has not been
            ' accepted already changes the answer.
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.CariKoduColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block this null is only proposed. CancelEdit brings the previous
        ''' CariKodu back, and EndEdit makes the null current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLCARIISLEMLER.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull makes this return True. Any stored string counts as a value, whatever its
        ''' length or content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.CariAdiColumn)
        End Function
        
        ''' <summary>
        ''' Clearing CariAdi on this row does not touch any TBLCARIKARTLAR row. The two tables'
        ''' CariAdi columns are not linked by anything in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLCARIISLEMLER.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tarih is tested only for DBNull. A stored value is reported as present whatever it
        ''' holds, and no range is checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLCARIISLEMLER.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored IslemTipi counts as present, whatever its value. Only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.IslemTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLCARIISLEMLER.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLCARIISLEMLER.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' BA is tested on its own. A null BA says nothing about whether Borc or Alacak are null,
        ''' so each of them needs its own check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.BAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANull()
            Me(Me.tableTBLCARIISLEMLER.BAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.BorcColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Borc leaves Alacak and Bakiye as they are. No total in this class is recomputed
        ''' when one of them becomes null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLCARIISLEMLER.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.AlacakColumn)
        End Function
        
        ''' <summary>
        ''' Like SetBorcNull, this changes one column only. Code that keeps Borc, Alacak and Bakiye
        ''' consistent has to clear or update each one itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLCARIISLEMLER.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' MakbuzNo and FaturaNo are checked independently. A row may have both, one or neither
        ''' set, and neither check looks at the other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMakbuzNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.MakbuzNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMakbuzNoNull()
            Me(Me.tableTBLCARIISLEMLER.MakbuzNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaturaNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.FaturaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaturaNoNull()
            Me(Me.tableTBLCARIISLEMLER.FaturaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' KasaTipi, KasaKodu and KasaAdi are three separate columns with three separate null
        ''' checks. A present KasaTipi does not imply the other two are present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.KasaTipiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaTipiNull()
            Me(Me.tableTBLCARIISLEMLER.KasaTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.KasaKoduColumn)
        End Function
        
        ''' <summary>
        ''' Clearing KasaKodu leaves KasaTipi and KasaAdi unchanged. Callers that treat the three as
        ''' a group must clear each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLCARIISLEMLER.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLCARIISLEMLER.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IslemNo and PocketIslemNo each have their own null state. Nothing here copies one into
        ''' the other or checks that they match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLCARIISLEMLER.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.PocketIslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLCARIISLEMLER.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBakiyeNull() As Boolean
            ' This is the guard to call before reading Bakiye, whose getter has no fallback for
            ' DBNull.
            Return Me.IsNull(Me.tableTBLCARIISLEMLER.BakiyeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBakiyeNull()
            ' Clearing is an edit like any other. An Unchanged row becomes Modified, so the null
            ' is carried along with the row's other changes.
            Me(Me.tableTBLCARIISLEMLER.BakiyeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLCARIKARTLARRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so construction stays inside this assembly. A DataRowBuilder
        ''' is only handed out by DataTable while it creates a row, so rows of this type come from
        ''' the table's new-row path, not from New in calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor links the row to the table that supplied the builder and gives
            ' it its record, which the cast below relies on.
            MyBase.New(rb)
            ' Me.Table is only set once the base constructor has run, so this cast must stay after
            ' MyBase.New. If the row was built for any table other than a TBLCARIKARTLARDataTable,
            ' the cast throws InvalidCastException here, before any typed accessor can be used.
            Me.tableTBLCARIKARTLAR = CType(Me.Table,TBLCARIKARTLARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                ' Unlike the other getters, this one has no Try. A DBNull in Noid therefore
                ' surfaces as a plain InvalidCastException, not a StrongTypingException, and a
                ' handler that only catches StrongTypingException will miss it.
                Return CType(Me(Me.tableTBLCARIKARTLAR.NoidColumn),Integer)
            End Get
            Set
                ' If the table defines a primary key or unique constraint on Noid, a duplicate
                ' value throws ConstraintException here in the setter rather than later.
                Me(Me.tableTBLCARIKARTLAR.NoidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This class neither looks up nor updates TBLCARIISLEMLER rows that carry the same CariNo.
        ''' Changing it here leaves those rows as they are, unless the DataSet defines a
        ''' DataRelation whose foreign key constraint cascades updates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariNo() As Integer
            Get
                Try 
                    ' For Integer columns a null CariNo throws instead of reading as 0. A real
                    ' stored 0 is therefore never confused with a missing value.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariNo' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the Integer as given. Edits made inside BeginEdit are only
                ' validated and committed at EndEdit; outside an edit they apply at once.
                Me(Me.tableTBLCARIKARTLAR.CariNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    ' String columns follow the same rule. A null CariKodu throws
                    ' StrongTypingException rather than returning Nothing or an empty string, so
                    ' test the column for DBNull before reading it.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored exactly as given, with no trimming or case change. Codes
                ' that differ only in surrounding spaces or letter case are different values.
                Me(Me.tableTBLCARIKARTLAR.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    ' CType from Object to String goes through the Visual Basic runtime
                    ' conversion. DBNull has no String form there, which is what raises the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yetkili() As String
            Get
                Try 
                    ' Yetkili follows the same read rule as every other String column here. A null
                    ' throws, so display code must decide what to show for a missing value before
                    ' reading it.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.YetkiliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yetkili' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.YetkiliColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Adres1 and Adres2 are read and written separately. Neither getter falls back to the
        ''' other when its own column is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adres1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Adres1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Adres1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adres2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Adres2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Adres2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tel1, Tel2 and Cep are three independent strings. Each getter throws only for its own
        ''' null, and none is tried in place of another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength, a longer string makes this assignment throw
                ' ArgumentException. The setter does not truncate.
                Me(Me.tableTBLCARIKARTLAR.Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cep() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cep' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Il and Ilce are independent strings. The setters do not check that one fits the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Il() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.IlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Il' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.IlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ilce() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.IlceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ilce' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.IlceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiskLimiti() As Double
            Get
                Try 
                    ' A null RiskLimiti is neither 0 nor unlimited here; reading it throws. Any
                    ' comparison against this limit has to decide how the null case is handled
                    ' before calling the getter.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.RiskLimitiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskLimiti' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' Double accepts NaN, infinities and negative numbers, and nothing here rejects
                ' them. Any range rule for the limit has to be applied by the caller.
                Me(Me.tableTBLCARIKARTLAR.RiskLimitiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiyatGrup() As String
            Get
                Try 
                    ' FiyatGrup is returned as stored text. The getter does not look the value up
                    ' or check it against any list.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.FiyatGrupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiyatGrup' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.FiyatGrupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariTipi() As String
            Get
                Try 
                    ' CariTipi is plain text as well, returned unchanged. Any set of allowed
                    ' values is not enforced by this getter or its setter.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.CariTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariTipi' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.CariTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VergiDairesi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.VergiDairesiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VergiDairesi' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.VergiDairesiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VergiNo is held as a String, so leading zeros are kept. No numeric or length format is
        ''' checked when it is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VergiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.VergiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VergiNo' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.VergiNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Aciklama1, Aciklama2 and Aciklama3 are three separate columns. Each getter throws on its
        ''' own null, and none joins them or falls back to another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Aciklama1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Aciklama1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Aciklama2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Aciklama2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Aciklama3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama3' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Aciklama3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto1() As Double
            Get
                Try 
                    ' Iskonto1, Iskonto2 and Iskonto3 are stored and checked independently. Each
                    ' throws on its own null, so reading all three safely takes three separate
                    ' null checks.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Iskonto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto1' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given, with no range check. The three Iskonto values are
                ' neither combined nor compared with each other in this class.
                Me(Me.tableTBLCARIKARTLAR.Iskonto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Iskonto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto2' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Iskonto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iskonto3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.Iskonto3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iskonto3' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.Iskonto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VadeGun() As Integer
            Get
                Try 
                    ' VadeGun has no default. A null value throws like the other Integer columns
                    ' rather than falling back to 0 days.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.VadeGunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeGun' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' A zero or negative VadeGun is stored unchanged. The setter does no range check.
                Me(Me.tableTBLCARIKARTLAR.VadeGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GunAy() As String
            Get
                Try 
                    ' GunAy is kept as text. Nothing here parses it or ties it to VadeGun.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.GunAyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GunAy' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.GunAyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FaturaKes is read as a String like the other text columns. The getter does no trimming
        ''' or case folding, so comparisons against it see exactly what was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaturaKes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.FaturaKesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaturaKes' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.FaturaKesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kilitli is only stored and returned as a String. No code in this class reads it to
        ''' refuse later edits, so setting it does not by itself lock the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kilitli() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.KilitliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kilitli' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.KilitliColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RutIci is independent of RutSira. A row can carry one without the other, and each getter
        ''' throws only for its own null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutIci() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLCARIKARTLAR.RutIciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutIci' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLCARIKARTLAR.RutIciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutSira() As Integer
            Get
                Try 
                    ' RutSira throws on null as well. Code that sorts rows by it has to filter or
                    ' handle null rows first, or the first null aborts the whole pass.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.RutSiraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutSira' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter compares against no other row. Two cards can therefore hold the same
                ' RutSira unless the table adds a unique constraint on this column.
                Me(Me.tableTBLCARIKARTLAR.RutSiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borc() As Double
            Get
                Try 
                    ' Borc on this card is its own column. Nothing in this class derives it from,
                    ' or keeps it in step with, Borc or Bakiye on TBLCARIISLEMLER rows.
                    Return CType(Me(Me.tableTBLCARIKARTLAR.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLCARIKARTLAR' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing Borc changes only this card's own column. No TBLCARIISLEMLER row is
                ' added or adjusted as a result.
                Me(Me.tableTBLCARIKARTLAR.BorcColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
