' Provides typed row classes for tables of the PocketDataSet DataSet, so callers read and write
' cells through typed properties and null helpers instead of raw DataRow indexing. Each row class
' with a constructor takes the DataRowBuilder its table supplies, then caches the owning table
' cast to its typed table class, and every accessor reaches its DataColumn objects through that
' cached reference. Typed getters convert the stored object with CType and rewrap an
' InvalidCastException, the result of reading a DBNull cell, as a StrongTypingException. The
' IsXNull functions let callers test a cell before reading it, and the SetXNull subs write DBNull
' back. Setters go through the DataRow indexer, so the table's column type and null checks still
' apply to every write.
Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLDEPOHARDETBAGRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the GirisDepo cell holds DBNull, finding the column through the row's
        ''' typed table reference rather than by name, so callers can branch on a missing value
        ''' without converting it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGirisDepoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, the same object as DBNull.Value, through the DataRow indexer, so
        ''' the change is recorded like any other edit and IsGirisDepoNull reports True afterwards;
        ''' a column that disallows nulls rejects the write with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGirisDepoNull()
            Me(Me.tableTBLDEPOHARDETBAG.GirisDepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull compares the current cell with DBNull only, so an IslemTipi cell holding
        ''' an empty string or zero counts as present, not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemTipiNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn)
        End Function
        
        ''' <summary>
        ''' On a row attached to a table whose RowState is Unchanged, clearing IslemTipi moves it to
        ''' Modified, so a later save treats the row as edited.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemTipiNull()
            Me(Me.tableTBLDEPOHARDETBAG.IslemTipiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for FisNo, paired with SetFisNoNull below; together they let callers mark and
        ''' detect a missing FisNo without touching its typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFisNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.FisNoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into FisNo; calling it on a cell that is already null stores the same
        ''' value again and leaves the cell null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFisNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.FisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for IslemNo in this table, read through the same cached table reference as the
        ''' other helpers of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.IslemNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears IslemNo to DBNull, after which IsIslemNoNull returns True until a real value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PocketIslemNo; IslemNo and PocketIslemNo are separate columns, so each
        ''' must be checked on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears PocketIslemNo only; IslemNo in the same row keeps whatever it held.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLDEPOHARDETBAG.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLGELIRGIDERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row, cached once by the constructor; every property and null
        ''' helper reads its column objects from here, so accessors index by DataColumn reference
        ''' instead of by column name.
        ''' </summary>
        Private tableTBLGELIRGIDER As TBLGELIRGIDERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New must run first because it binds the row to its table, and only then does
            ' Me.Table return that table for the cast; a Table that is not a
            ' TBLGELIRGIDERDataTable makes CType throw InvalidCastException here.
            Me.tableTBLGELIRGIDER = CType(Me.Table,TBLGELIRGIDERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                ' Noid is read without a Try block, so a DBNull cell raises a plain
                ' InvalidCastException rather than a StrongTypingException, and this class offers
                ' no IsNoidNull test to check first.
                Return CType(Me(Me.tableTBLGELIRGIDER.NoidColumn),Integer)
            End Get
            Set
                ' The boxed Integer is converted and validated against the column by the DataRow
                ' indexer; if the column carries a unique constraint, a duplicate value throws at
                ' this assignment.
                Me(Me.tableTBLGELIRGIDER.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GGKodu() As String
            Get
                ' The Try turns a failed conversion into a StrongTypingException that names the
                ' column and table and keeps the original exception as InnerException; for
                ' example, a row whose GGKodu cell holds DBNull fails the CType to String and the
                ' caller sees the 'GGKodu' message. Call IsGGKoduNull first to avoid it.
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDER.GGKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GGKodu' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the given string in GGKodu; clearing the cell to DBNull is done with
                ' SetGGKoduNull, since this property takes String values.
                Me(Me.tableTBLGELIRGIDER.GGKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GGAdi() As String
            Get
                Try 
                    ' GGAdi follows the GGKodu pattern: any InvalidCastException from the
                    ' conversion is caught and rethrown with this column's name in the message.
                    Return CType(Me(Me.tableTBLGELIRGIDER.GGAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GGAdi' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.GGAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarih() As Date
            Get
                Try 
                    ' Date has no null value to return, so a DBNull Tarih cell ends in a
                    ' StrongTypingException; code that shows or compares dates should check
                    ' IsTarihNull and choose its own fallback.
                    Return CType(Me(Me.tableTBLGELIRGIDER.TarihColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarih' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the Date into the cell; the time part of the value is stored as given,
                ' with no rounding here.
                Me(Me.tableTBLGELIRGIDER.TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTuru() As String
            Get
                Try 
                    ' IslemTuru read with the same DBNull-to-StrongTypingException conversion;
                    ' check IsIslemTuruNull before using the text.
                    Return CType(Me(Me.tableTBLGELIRGIDER.IslemTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTuru' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.IslemTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BA() As String
            Get
                Try 
                    ' BA is converted to String like the other text columns; no check here limits
                    ' which values it may hold.
                    Return CType(Me(Me.tableTBLGELIRGIDER.BAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BA' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.BAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borc() As Double
            Get
                Try 
                    ' A DBNull Borc cannot convert to Double, so totals need a guard: with one row
                    ' at 150.5 and one at DBNull, the sum is 150.5 only if the null row is skipped
                    ' through IsBorcNull, while reading its Borc directly throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTBLGELIRGIDER.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Double as given; nothing here ties Borc to Alacak or to any balance.
                Me(Me.tableTBLGELIRGIDER.BorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alacak() As Double
            Get
                Try 
                    ' Alacak keeps its own null state apart from Borc, so a row can hold a value
                    ' in one and DBNull in the other, and each needs its own IsNull check.
                    Return CType(Me(Me.tableTBLGELIRGIDER.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KarsiHesap() As String
            Get
                Try 
                    ' KarsiHesap read with the same wrapped conversion; check IsKarsiHesapNull
                    ' first.
                    Return CType(Me(Me.tableTBLGELIRGIDER.KarsiHesapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarsiHesap' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.KarsiHesapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    ' CariKodu is read on its own; nothing in this class keeps it in step with
                    ' CariAdi.
                    Return CType(Me(Me.tableTBLGELIRGIDER.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    ' CariAdi is stored independently of CariKodu, so setting one leaves the other
                    ' unchanged.
                    Return CType(Me(Me.tableTBLGELIRGIDER.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaKodu() As String
            Get
                Try 
                    ' KasaKodu read with the wrapped conversion; a DBNull cell yields a
                    ' StrongTypingException naming 'KasaKodu'.
                    Return CType(Me(Me.tableTBLGELIRGIDER.KasaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaKodu' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.KasaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasaAdi() As String
            Get
                Try 
                    ' KasaAdi is independent of KasaKodu in the same way as the Cari pair.
                    Return CType(Me(Me.tableTBLGELIRGIDER.KasaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasaAdi' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.KasaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemNo() As Integer
            Get
                Try 
                    ' Unlike Noid, IslemNo is wrapped in Try, so a DBNull cell here gives a
                    ' StrongTypingException and IsIslemNoNull is available to test first.
                    Return CType(Me(Me.tableTBLGELIRGIDER.IslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemNo' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.IslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PocketIslemNo() As Integer
            Get
                Try 
                    ' PocketIslemNo is an Integer column distinct from IslemNo; each can be null
                    ' while the other holds a number.
                    Return CType(Me(Me.tableTBLGELIRGIDER.PocketIslemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocketIslemNo' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.PocketIslemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    ' Aciklama read with the wrapped conversion; check IsAciklamaNull before
                    ' reading it.
                    Return CType(Me(Me.tableTBLGELIRGIDER.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLGELIRGIDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDER.AciklamaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every typed getter above has an IsXNull and SetXNull pair from here down, except Noid;
        ''' each pair reads or writes the same cached DataColumn as its property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGGKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.GGKoduColumn)
        End Function
        
        ''' <summary>
        ''' After this call the GGKodu getter throws StrongTypingException until a string is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGGKoduNull()
            Me(Me.tableTBLGELIRGIDER.GGKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGGAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.GGAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGGAdiNull()
            Me(Me.tableTBLGELIRGIDER.GGAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use before reading Tarih, since that getter cannot return a null Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarihNull()
            Me(Me.tableTBLGELIRGIDER.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.IslemTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemTuruNull()
            Me(Me.tableTBLGELIRGIDER.IslemTuruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.BAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANull()
            Me(Me.tableTBLGELIRGIDER.BAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Borc getter; True means the cell is DBNull, which is distinct from a
        ''' stored 0.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.BorcColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Borc to DBNull differs from setting it to 0: IsBorcNull reports True only for
        ''' the former, and the getter throws only for the former.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLGELIRGIDER.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.AlacakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLGELIRGIDER.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKarsiHesapNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.KarsiHesapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKarsiHesapNull()
            Me(Me.tableTBLGELIRGIDER.KarsiHesapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.CariKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariKoduNull()
            Me(Me.tableTBLGELIRGIDER.CariKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCariAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.CariAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCariAdiNull()
            Me(Me.tableTBLGELIRGIDER.CariAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.KasaKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaKoduNull()
            Me(Me.tableTBLGELIRGIDER.KasaKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasaAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.KasaAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasaAdiNull()
            Me(Me.tableTBLGELIRGIDER.KasaAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for IslemNo; Noid has no matching helper in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.IslemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIslemNoNull()
            Me(Me.tableTBLGELIRGIDER.IslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPocketIslemNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.PocketIslemNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears PocketIslemNo without touching IslemNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPocketIslemNoNull()
            Me(Me.tableTBLGELIRGIDER.PocketIslemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDER.AciklamaColumn)
        End Function
        
        ''' <summary>
        ''' Clears Aciklama to DBNull; IsAciklamaNull reports True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAciklamaNull()
            Me(Me.tableTBLGELIRGIDER.AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLGELIRGIDERTANIMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table owning this row, set once in the constructor and used by every accessor to
        ''' reach its columns.
        ''' </summary>
        Private tableTBLGELIRGIDERTANIM As TBLGELIRGIDERTANIMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLGELIRGIDERTANIM = CType(Me.Table,TBLGELIRGIDERTANIMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                ' Read without a Try block, so a DBNull Noid throws InvalidCastException directly
                ' rather than StrongTypingException.
                Return CType(Me(Me.tableTBLGELIRGIDERTANIM.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GGKodu() As String
            Get
                Try 
                    ' Same wrapped read as in TBLGELIRGIDERRow, but the message names table
                    ' 'TBLGELIRGIDERTANIM'.
                    Return CType(Me(Me.tableTBLGELIRGIDERTANIM.GGKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GGKodu' in table 'TBLGELIRGIDERTANIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.GGKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GGAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLGELIRGIDERTANIM.GGAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GGAdi' in table 'TBLGELIRGIDERTANIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.GGAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borc() As Double
            Get
                Try 
                    ' Borc for this table converts to Double and throws StrongTypingException on
                    ' DBNull; check IsBorcNull first.
                    Return CType(Me(Me.tableTBLGELIRGIDERTANIM.BorcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borc' in table 'TBLGELIRGIDERTANIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.BorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alacak() As Double
            Get
                Try 
                    ' Alacak is read on its own; its null state is independent of Borc.
                    Return CType(Me(Me.tableTBLGELIRGIDERTANIM.AlacakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacak' in table 'TBLGELIRGIDERTANIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.AlacakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bakiye() As Double
            Get
                Try 
                    ' Bakiye is a stored column read like the others, not computed here from Borc
                    ' and Alacak; nothing in this class recalculates it when they change.
                    Return CType(Me(Me.tableTBLGELIRGIDERTANIM.BakiyeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bakiye' in table 'TBLGELIRGIDERTANIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.BakiyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turu() As String
            Get
                Try 
                    ' Turu read as String with the same DBNull handling.
                    Return CType(Me(Me.tableTBLGELIRGIDERTANIM.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'TBLGELIRGIDERTANIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLGELIRGIDERTANIM.TuruColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsXNull and SetXNull pair below works on the same cached DataColumn as the matching
        ''' property above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGGKoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDERTANIM.GGKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGGKoduNull()
            Me(Me.tableTBLGELIRGIDERTANIM.GGKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGGAdiNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDERTANIM.GGAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGGAdiNull()
            Me(Me.tableTBLGELIRGIDERTANIM.GGAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorcNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDERTANIM.BorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorcNull()
            Me(Me.tableTBLGELIRGIDERTANIM.BorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlacakNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDERTANIM.AlacakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlacakNull()
            Me(Me.tableTBLGELIRGIDERTANIM.AlacakColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for Bakiye; a stored 0.0 is not null and reads without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBakiyeNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDERTANIM.BakiyeColumn)
        End Function
        
        ''' <summary>
        ''' Clears Bakiye only; Borc and Alacak keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBakiyeNull()
            Me(Me.tableTBLGELIRGIDERTANIM.BakiyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuruNull() As Boolean
            Return Me.IsNull(Me.tableTBLGELIRGIDERTANIM.TuruColumn)
        End Function
        
        ''' <summary>
        ''' Clears Turu to DBNull, after which the Turu getter throws until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuruNull()
            Me(Me.tableTBLGELIRGIDERTANIM.TuruColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLGRUPRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor for TBLGRUPRow: the base call binds the row to its table first, then
        ''' the typed table is cached in tableTBLGRUP for the accessors below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLGRUP = CType(Me.Table,TBLGRUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                ' Read without a Try block, so a DBNull Noid throws InvalidCastException directly.
                Return CType(Me(Me.tableTBLGRUP.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLGRUP.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupKodu() As String
            Get
                ' GrupKodu uses the wrapped conversion, so a DBNull cell yields a
                ' StrongTypingException naming 'GrupKodu' and table 'TBLGRUP'.
                Try 
                    Return CType(Me(Me.tableTBLGRUP.GrupKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupKodu' in table 'TBLGRUP' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, so the column's type and null checks apply
                ' to the stored string.
                Me(Me.tableTBLGRUP.GrupKoduColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
