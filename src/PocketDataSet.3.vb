' Typed row accessors for two tables of a DataSet, where each member reads, tests or writes one
' column of its own row. Columns are reached through the typed table object the row holds, so no
' lookup by column name happens at call time. The detail-table row offers paired members: the
' check asks DataRow.IsNull and the clear stores DBNull through the row indexer. The header-table
' row caches its typed table in its constructor and exposes Integer properties that unbox the
' stored value. For every one of those properties except Noid, reading a null column throws
' StrongTypingException, so a caller that may meet nulls should test for null before reading.
Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIDETAYTASARIMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The check and clear pairs below all share one shape. The Is method reports whether the
        ''' column now holds DBNull, and the Set method puts DBNull there. A caller uses the check
        ''' to avoid reading a null into a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS11BoslukNull() As Boolean
            ' IsNull gets the DataColumn object held by the row's table rather than a name string.
            ' A row holding 0 in this column returns False, because 0 is a value and only DBNull
            ' counts as null.
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S11BoslukColumn)
        End Function
        
        ''' <summary>
        ''' Clearing changes only S11Bosluk and leaves the other S11 columns as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS11BoslukNull()
            ' The write goes through DataRow's normal change path. ColumnChanging and
            ' ColumnChanged fire, an unchanged row attached to a table becomes Modified, and a
            ' column that disallows nulls can reject the DBNull with NoNullAllowedException.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S11BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Start of the Baslik checks and clears, numbered S1 through S11 with one pair per column;
        ''' each pair touches only its own numbered column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S1BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1BaslikNull()
            ' Convert.DBNull is the same object as DBNull.Value, so IsS1BaslikNull returns True
            ' straight after this call.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S1BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S2BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2BaslikNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S2BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S3BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3BaslikNull()
            ' After this call, a strongly typed read of S3Baslik that does not first check
            ' IsS3BaslikNull would meet DBNull instead of a value.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S3BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S4BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4BaslikNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S4BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS5BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S5BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS5BaslikNull()
            ' Clearing S5Baslik leaves S5Veri and S5Uzunluk unchanged; a caller that wants a whole
            ' numbered group emptied must call each clear separately.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S5BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS6BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S6BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS6BaslikNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S6BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS7BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S7BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS7BaslikNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S7BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS8BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S8BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS8BaslikNull()
            ' Inside a BeginEdit and EndEdit span, this write changes the proposed version, so the
            ' check reports the null at once, and CancelEdit would restore the earlier value.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S8BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS9BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S9BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS9BaslikNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S9BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS10BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S10BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS10BaslikNull()
            ' The indexer call here resolves the column through the table's S10Baslik column
            ' property. That property must belong to the same table as this row, or DataRow
            ' rejects the column with an ArgumentException.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S10BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS11BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S11BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS11BaslikNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S11BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Start of the Veri checks and clears, S1 through S11. They follow the same check and
        ''' clear rules as the Baslik group above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S1VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1VeriNull()
            ' Once this row has been added to its table, marking S1Veri null changes the row
            ' state. AcceptChanges or RejectChanges then decides whether the null is kept.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S1VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S2VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S2VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S3VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S3VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S4VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S4VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS5VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S5VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS5VeriNull()
            ' A cleared S5Veri stays DBNull until a value is written again. No default is put back
            ' by this method.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S5VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS6VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S6VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS6VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S6VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS7VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S7VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS7VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S7VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS8VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S8VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS8VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S8VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS9VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S9VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS9VeriNull()
            ' Clearing a column that already holds DBNull still goes through the indexer, so
            ' change events still fire for that column.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S9VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS10VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S10VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS10VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S10VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS11VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S11VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS11VeriNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S11VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Start of the Uzunluk checks and clears, S1 through S11. They are the same pattern again,
        ''' one pair per numbered column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S1UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S1UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3UzunlukNull() As Boolean
            ' A stored 0 or a negative number is not null here, so this check returns False for
            ' both. Only DBNull makes it True.
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS5UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS5UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS6UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS6UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS7UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS7UzunlukNull()
            ' On a detached row, one made but not yet added to the table, the clear only changes
            ' the row's own value. No table-level change tracking takes place until the row is
            ' added.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS8UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS8UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS9UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS9UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS10UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS10UzunlukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS11UzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS11UzunlukNull()
            ' This clear is independent of SetS11BoslukNull and SetS11BaslikNull. Each of the
            ' three S11 columns needs its own call.
            Me(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' KalemSayisi stands alone, outside the numbered groups, with its own single check and
        ''' clear pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKalemSayisiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKalemSayisiNull()
            ' This is the last clear for this row type. Setting KalemSayisi to DBNull does not
            ' touch any of the numbered columns.
            Me(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, and rows are built by the table through a DataRowBuilder, for
        ''' example by DataTable.NewRow or by loading data, rather than by outside callers with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor ties the row to its table, and Me.Table is available only after
            ' it returns. The order of these two lines therefore matters.
            MyBase.New(rb)
            ' The typed table is cached once so that every property below reaches its column
            ' without casting Table again. CType throws InvalidCastException if the builder
            ' belongs to a table of another type.
            Me.tableTBLYAZICIUSTTASARIM = CType(Me.Table,TBLYAZICIUSTTASARIMDataTable)
        End Sub
        
        ''' <summary>
        ''' Noid is the only property in this class whose getter has no Try block. A DBNull stored
        ''' here reaches the caller as a plain InvalidCastException, not a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                ' Under Option Strict Off, CType from Object goes through the Visual Basic runtime
                ' conversion. A boxed 42 gives 42, a boxed string "42" would also give 42, and
                ' DBNull cannot be converted.
                Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.NoidColumn),Integer)
            End Get
            Set
                ' Writing Noid goes through the same DataRow change path as every other setter. If
                ' the table declares this column read-only or as part of a unique constraint, the
                ' write can be refused.
                Me(Me.tableTBLYAZICIUSTTASARIM.NoidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TasarimNo sets the pattern that every later property in this class copies: unbox the
        ''' column as an Integer and translate a failed cast into StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TasarimNo() As Integer
            Get
                ' The Try catches only InvalidCastException. Other failures, such as reading a
                ' deleted row, pass through to the caller unchanged.
                Try 
                    ' A boxed Double of 2.5 would be converted to 2 here by the banker's rounding
                    ' of Visual Basic. A boxed Long beyond the Integer range would raise
                    ' OverflowException, which the Catch below does not translate.
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.TasarimNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as the inner exception. The message text is a
                    ' fixed literal, so renaming the column or the table means editing this string
                    ' by hand.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TasarimNo' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is an Integer and can never be Nothing or DBNull when it reaches the
                ' column, so this setter cannot empty the column. Storing null means writing
                ' DBNull through the row indexer.
                Me(Me.tableTBLYAZICIUSTTASARIM.TasarimNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SayfaUstBosluk is read the same way as TasarimNo. On a freshly made row it returns the
        ''' column's DefaultValue if one is set, and otherwise it throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SayfaUstBosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.SayfaUstBoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SayfaUstBosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.SayfaUstBoslukColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' B1Bosluk through B14Bosluk each map one Integer property to one column. Adding another
        ''' number needs a matching column property on the typed table and its own message literal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B1BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B1Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B1BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2Bosluk() As Integer
            Get
                Try 
                    ' The getter reads the row's default version. During BeginEdit it returns the
                    ' proposed value, so a value just set is visible before EndEdit.
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B2BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B2BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3Bosluk() As Integer
            Get
                Try 
                    ' For a row marked deleted, the indexer throws
                    ' DeletedRowInaccessibleException. That is not an InvalidCastException, so it
                    ' escapes this Catch as it is.
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B3BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B3Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B3BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B4Bosluk() As Integer
            Get
                Try 
                    ' Worked case: if B4Bosluk holds 12, the getter returns 12. If it holds
                    ' DBNull, the cast fails and the caller gets StrongTypingException naming
                    ' B4Bosluk.
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B4BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B4Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B4BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B5Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B5BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B5Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting B5Bosluk raises the table's column change events before the value is
                ' stored. A handler there can read the proposed value or throw to block the write.
                Me(Me.tableTBLYAZICIUSTTASARIM.B5BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B6Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B6BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B6Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column's DataType is not Integer, DataRow converts the boxed Integer to
                ' that type when storing it. A value that cannot be converted is refused with an
                ' ArgumentException.
                Me(Me.tableTBLYAZICIUSTTASARIM.B6BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B7Bosluk() As Integer
            Get
                Try 
                    ' The cast works on the value as stored, so a row loaded with a non-numeric
                    ' string in this column would fail the conversion and report DBNull in the
                    ' message.
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B7BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B7Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B7BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B8Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B8BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B8Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not compare the new value with the old one. Writing the same
                ' number again still goes through the change path.
                Me(Me.tableTBLYAZICIUSTTASARIM.B8BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B9Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B9BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B9Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B9BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B10Bosluk() As Integer
            Get
                Try 
                    ' DebuggerNonUserCode marks these accessors as not user code. With Just My
                    ' Code enabled, the debugger steps over them, and exceptions appear at the
                    ' calling line.
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B10BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B10Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B10BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B11Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B11BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B11Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' B11Bosluk in this header row is unrelated to the S11Bosluk column of the detail
                ' row above. Each one is reached only through its own table object.
                Me(Me.tableTBLYAZICIUSTTASARIM.B11BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B12Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B12BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B12Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' After AcceptChanges, a value written here becomes the original version. Before
                ' it, RejectChanges puts the earlier value back.
                Me(Me.tableTBLYAZICIUSTTASARIM.B12BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B13Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B13BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B13Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes only this column. Any rule linking B13Bosluk to the other
                ' spacing columns would have to be enforced by the caller or by table constraints.
                Me(Me.tableTBLYAZICIUSTTASARIM.B13BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B14Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B14BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B14Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                ' B14Bosluk is the last Integer property in this class, and it keeps the same rule
                ' as the others: any Integer is accepted, and emptying the column is not possible
                ' through it.
                Me(Me.tableTBLYAZICIUSTTASARIM.B14BoslukColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
