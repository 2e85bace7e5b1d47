Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The members come in pairs, one check and one setter per nullable column of the header
        ''' layout table. The pattern is the same for every column. DebuggerNonUserCode makes the
        ''' debugger step over these members when only user code is being debugged, so breakpoints
        ''' set inside them can be skipped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB11BaslikNull() As Boolean
            ' IsNull is True only when the stored value is DBNull. An empty string or a zero is a
            ' real value, so a title cleared to "" still reports False here. Inside BeginEdit it
            ' reads the proposed value, so a null just written by a setter shows at once.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B11BaslikColumn)
        End Function
        
        ''' <summary>
        ''' Each setter clears exactly one column and leaves every other column of the row as it
        ''' was. Clearing a title does not clear its length or its value, so callers that treat
        ''' these as a set must clear each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB11BaslikNull()
            ' Writing DBNull goes through the normal DataRow indexer. It is refused with
            ' NoNullAllowedException when the column has AllowDBNull set to False, and it fails on
            ' a deleted row. Otherwise it raises the column and row change events and moves an
            ' Unchanged row to Modified until AcceptChanges or RejectChanges.
            Me(Me.tableTBLYAZICIUSTTASARIM.B11BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same rule as the other title checks. Only DBNull counts as null, and the check reads the
        ''' Default version of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB12BaslikNull() As Boolean
            ' Reading the flag has no side effects. It raises no events and leaves RowState as it
            ' was, so it can be called from ColumnChanged or RowChanged handlers. It does throw on
            ' a deleted row, because such a row has no Current version for the Default lookup to
            ' fall back on. Test RowState first when walking rows that may include deletions.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B12BaslikColumn)
        End Function
        
        ''' <summary>
        ''' The setter is an ordinary write through the indexer, so a ColumnChanging handler on the
        ''' table sees DBNull in e.ProposedValue and may replace it. When a handler does that,
        ''' IsB12BaslikNull returns False straight after this call. Callers should check the column
        ''' rather than assume it ended up null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB12BaslikNull()
            ' Worked example of change tracking: on an Unchanged row whose B12Baslik holds "A",
            ' this line leaves the Current version as DBNull and the Original as "A", and RowState
            ' becomes Modified. RejectChanges restores "A" and makes the check False again, while
            ' AcceptChanges makes DBNull the new Original.
            Me(Me.tableTBLYAZICIUSTTASARIM.B12BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check passes a column object rather than a name or an index. DataRow.IsNull throws
        ''' ArgumentException when that column belongs to a different table, so the table field read
        ''' here must refer to the same table instance that owns the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB13BaslikNull() As Boolean
            ' On a row made by NewRow and not yet added, the Default version is the proposed
            ' record filled from each column's DefaultValue. A fresh row therefore reports True
            ' here unless the column was given a non-null default.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B13BaslikColumn)
        End Function
        
        ''' <summary>
        ''' Calling the setter on a column that already holds DBNull still counts as a write. The
        ''' change events fire and an Unchanged row still moves to Modified, because the indexer
        ''' does not compare the new value with the old one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB13BaslikNull()
            ' On an Added row this write leaves the state Added, since there is no Original
            ' version yet. On a Detached row nothing is tracked, and the row stays Detached until
            ' it is added to a table.
            Me(Me.tableTBLYAZICIUSTTASARIM.B13BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Outside BeginEdit each setter call is an edit of its own, so each call raises
        ''' RowChanging and RowChanged once, and clearing three columns one after another raises
        ''' three pairs. Between BeginEdit and EndEdit the column events still fire per call, but
        ''' the row events come only once, at EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB14BaslikNull() As Boolean
            ' The answer depends only on this column's Default-version value, never on RowState. A
            ' Modified row can report True or False here depending on which columns were written.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B14BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB14BaslikNull()
            ' The write takes no lock. A DataSet supports concurrent reads only, so this setter
            ' must not run while another thread reads or writes the same table.
            Me(Me.tableTBLYAZICIUSTTASARIM.B14BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB15BaslikNull() As Boolean
            ' The result is computed fresh on each call and nothing is cached, so a write made by
            ' other code between two calls shows up in the second.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B15BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB15BaslikNull()
            ' Calling any of these setters from a RowChanging handler for the same row throws
            ' InRowChangingEventException. A write made from a RowChanged handler is allowed but
            ' raises RowChanged again, so such a handler needs a guard against calling itself in a
            ' loop.
            Me(Me.tableTBLYAZICIUSTTASARIM.B15BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The length columns are separate from the text they go with. A null length and a length
        ''' of 0 are different states: IsB1BaslikUzunlukNull returns False for 0. Code that uses the
        ''' length as a print width has to handle both cases, not only the null one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB1BaslikUzunlukNull() As Boolean
            ' Inside an open BeginEdit, after SetB1BaslikUzunlukNull this returns True while a
            ' read with DataRowVersion.Current still gives the old length. The null sits only in
            ' the Proposed version until EndEdit.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B1BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB1BaslikUzunlukNull()
            ' Setting the length to null does not shorten or clear B1Baslik. Only this column
            ' changes, and any rule tying the two together lives outside this class.
            Me(Me.tableTBLYAZICIUSTTASARIM.B1BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB2BaslikUzunlukNull() As Boolean
            ' This check never looks at the Original version. To see what was stored before the
            ' last AcceptChanges, read the row with DataRowVersion.Original. On an Added row that
            ' version does not exist and the read throws VersionNotFoundException, so test
            ' HasVersion first.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B2BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB2BaslikUzunlukNull()
            ' Once this write lands the row is Modified or still Added, so GetChanges on the table
            ' or the data set returns it along with every other column value it holds.
            Me(Me.tableTBLYAZICIUSTTASARIM.B2BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3BaslikUzunlukNull() As Boolean
            ' Each check here is a single row.IsNull call on a fixed column. Code that must test
            ' many of these columns can get the same answer by looking each column up by name in
            ' the table's Columns collection and calling IsNull itself.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B3BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B3BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB4BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B4BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB4BaslikUzunlukNull()
            ' The setter checks no range and no other column; it only writes DBNull. Whether the
            ' write is accepted rests on the column's own settings, for example a read-only column
            ' can refuse it with ReadOnlyException.
            Me(Me.tableTBLYAZICIUSTTASARIM.B4BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB5BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B5BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB5BaslikUzunlukNull()
            ' A ColumnChanged handler gets this column in e.Column and DBNull in e.ProposedValue.
            ' Handlers that compute other values from it must test for DBNull first, because CInt
            ' or a similar conversion of DBNull throws InvalidCastException, late binding under
            ' Option Strict Off included.
            Me(Me.tableTBLYAZICIUSTTASARIM.B5BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB6BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B6BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB6BaslikUzunlukNull()
            ' Worked example: an Unchanged row with B6BaslikUzunluk stored as 12. After this call
            ' the Current version is DBNull, the Original stays 12 and RowState is Modified. A
            ' second call changes neither, because Original moves only on AcceptChanges.
            Me(Me.tableTBLYAZICIUSTTASARIM.B6BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB7BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B7BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB7BaslikUzunlukNull()
            ' Each length column is checked on its own. Nothing here adds, compares or sums the
            ' lengths, so any total is worked out by the caller.
            Me(Me.tableTBLYAZICIUSTTASARIM.B7BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB8BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B8BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB8BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B8BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB9BaslikUzunlukNull() As Boolean
            ' A row taken out with Remove keeps no records, so this check throws for it just as
            ' for a deleted row. Only Unchanged, Added and Modified rows, and rows from NewRow not
            ' yet added, can be tested.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B9BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB9BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B9BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB10BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B10BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB10BaslikUzunlukNull()
            ' The setter returns nothing and reports no earlier value. A caller that needs the old
            ' length must read it before this call, or afterwards from the Original version.
            Me(Me.tableTBLYAZICIUSTTASARIM.B10BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB11BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B11BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB11BaslikUzunlukNull()
            ' RejectChanges on the row undoes this write together with every other change since
            ' the last AcceptChanges. It cannot undo one column on its own.
            Me(Me.tableTBLYAZICIUSTTASARIM.B11BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB12BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B12BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB12BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B12BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB13BaslikUzunlukNull() As Boolean
            ' Guard any read and numeric conversion of the stored length with this check.
            ' Converting DBNull to a number throws rather than giving 0.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B13BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB13BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B13BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB14BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B14BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB14BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B14BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB15BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B15BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB15BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B15BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The value columns follow the same null rule as the titles. A value that was never filled
        ''' and one filled with an empty string are told apart only by this check, not by comparing
        ''' with "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB1VeriNull() As Boolean
            ' The check reads the same record that a read through the row indexer without a
            ' version argument returns. A check followed by such a read therefore sees one
            ' consistent value as long as nothing writes in between.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B1VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB1VeriNull()
            ' After SetB1VeriNull and then AcceptChanges, both the Current and the Original
            ' version hold DBNull, so RejectChanges no longer brings the earlier value back.
            Me(Me.tableTBLYAZICIUSTTASARIM.B1VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB2VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B2VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB2VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B2VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B3VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3VeriNull()
            ' A DataView with a RowFilter on this column evaluates the row again after the write.
            ' Clearing the value can drop the row from a filtered view or bring it into one.
            Me(Me.tableTBLYAZICIUSTTASARIM.B3VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB4VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B4VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB4VeriNull()
            ' A DataView sorted ascending on this column places DBNull before any other value, so
            ' a cleared row moves to the top of such a view.
            Me(Me.tableTBLYAZICIUSTTASARIM.B4VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB5VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B5VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB5VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B5VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB6VeriNull() As Boolean
            ' A RowFilter or Select expression of the form "B6Veri IS NULL" picks exactly the rows
            ' for which this check returns True, which helps when many rows must be tested at
            ' once.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B6VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB6VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B6VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB7VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B7VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB7VeriNull()
            ' A deleted row still holds its values in the Original version. Reading them there
            ' with DataRowVersion.Original works even though this check throws for that row.
            Me(Me.tableTBLYAZICIUSTTASARIM.B7VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB8VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B8VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB8VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B8VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB9VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B9VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB9VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B9VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB10VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B10VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB10VeriNull()
            ' ColumnChanging fires before the value is stored and ColumnChanged fires after, both
            ' on the owning table. An exception thrown in ColumnChanging stops the write, and the
            ' column keeps its earlier value.
            Me(Me.tableTBLYAZICIUSTTASARIM.B10VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB11VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B11VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB11VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B11VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB12VeriNull() As Boolean
            ' Like every check here, it returns a plain Boolean and cannot tell a column never
            ' filled from one cleared by a setter. Only RowState and the Original version keep
            ' that history.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B12VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB12VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B12VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB13VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B13VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB13VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B13VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB14VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B14VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB14VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B14VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB15VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B15VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB15VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B15VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each value length pairs with the value column of the same number only by name, B1Veri
        ''' with B1VeriUzunluk and so on. Nothing in this class keeps a pair consistent, so a
        ''' non-null length over a null value is a possible row state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB1VeriUzunlukNull() As Boolean
            ' Worked example: with B1Veri holding "abc" and B1VeriUzunluk holding 3, calling
            ' SetB1VeriNull alone leaves this check False and the length at 3. Only
            ' SetB1VeriUzunlukNull makes it True.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B1VeriUzunlukColumn)
        End Function
        
        ''' <summary>
        ''' This setter leaves B1Veri untouched. Clearing both the value and its length takes two
        ''' calls. Inside BeginEdit the two changes stay proposed until EndEdit, and they are
        ''' discarded together by CancelEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB1VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B1VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB2VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B2VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB2VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B2VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB3VeriUzunlukNull() As Boolean
            ' Called from a ColumnChanging handler for this column, the check still reads the
            ' Default version. At that moment the Default version does not yet hold the proposed
            ' value, so the check reports the value from before the write.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B3VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB3VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B3VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB4VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B4VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB4VeriUzunlukNull()
            ' If a write in a series throws, the setters that ran before it stay applied unless
            ' the series ran inside BeginEdit. Clearing a value and its length as one
            ' all-or-nothing step needs CancelEdit on failure.
            Me(Me.tableTBLYAZICIUSTTASARIM.B4VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB5VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B5VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB5VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B5VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB6VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B6VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB6VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B6VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB7VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B7VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB7VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B7VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB8VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B8VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB8VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B8VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB9VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B9VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB9VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B9VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB10VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B10VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB10VeriUzunlukNull()
            ' For a row that was Unchanged, HasVersion(DataRowVersion.Original) stays True after
            ' this write, so the old length can still be read back until AcceptChanges.
            Me(Me.tableTBLYAZICIUSTTASARIM.B10VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB11VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B11VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB11VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B11VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB12VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B12VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB12VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B12VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB13VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B13VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB13VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B13VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB14VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B14VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB14VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B14VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB15VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B15VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB15VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B15VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The block spacing is one column for the whole row, not one per numbered block. A null
        ''' here is a state of its own and is not the same as a spacing of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBlokArasiNull() As Boolean
            ' This column is one per row, so testing it once covers every numbered block of the
            ' row. No block-specific variant exists to call.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.BlokArasiColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the block spacing changes only this column. On an Unchanged row this one call
        ''' is enough to mark the row Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBlokArasiNull()
            ' Worked example: an Unchanged row with BlokArasi 2 becomes Modified, with Current
            ' DBNull and Original 2. RejectChanges returns it to 2 and Unchanged.
            Me(Me.tableTBLYAZICIUSTTASARIM.BlokArasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The blank-line columns use their own numbers, starting at B16. They are checked and
        ''' cleared one column at a time like the others. A null means the column holds DBNull, not
        ''' that no blank line is wanted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB16BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B16BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB16BoslukNull()
            ' Same rules as the other setters. It fails when the column disallows nulls or the row
            ' is deleted, and it marks an Unchanged row Modified.
            Me(Me.tableTBLYAZICIUSTTASARIM.B16BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each blank-line check works the same way. None takes an index argument, so code that
        ''' walks them must call each method by name or use row.IsNull with columns looked up by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB17BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B17BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB17BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B17BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB18BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B18BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB18BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B18BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB19BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B19BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB19BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B19BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB20BoslukNull() As Boolean
            ' A row copied in with ImportRow gives the same answer as the source row, since
            ' ImportRow carries both the values and the RowState across.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B20BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB20BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B20BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB21BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B21BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB21BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B21BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB22BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B22BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB22BoslukNull()
            ' Copy of the data set keeps each null together with the row states, while Clone keeps
            ' only the schema. A cleared column survives Copy, but a cloned table starts with no
            ' rows.
            Me(Me.tableTBLYAZICIUSTTASARIM.B22BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB23BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B23BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB23BoslukNull()
            ' Clearing B23Bosluk changes only this column; B24Bosluk, checked next, keeps whatever
            ' it held.
            Me(Me.tableTBLYAZICIUSTTASARIM.B23BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check reads the row's Default version like every other check here. That is the
        ''' proposed value while an edit is open and the current value otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB24BoslukNull() As Boolean
            ' The check raises no events and marks nothing. A loop that tests every column of a
            ' row before using its values leaves RowState exactly as it found it.
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B24BoslukColumn)
        End Function
        
    End Class
    
End Class
