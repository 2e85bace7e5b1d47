Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB24BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B24BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB25BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B25BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB25BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B25BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB26BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B26BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB26BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B26BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB27BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B27BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB27BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B27BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB28BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B28BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB28BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B28BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB29BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B29BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB29BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B29BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB30BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B30BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB30BoslukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B30BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB16BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B16BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB16BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B16BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB17BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B17BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB17BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B17BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB18BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B18BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB18BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B18BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB19BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B19BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB19BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B19BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB20BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B20BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB20BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B20BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB21BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B21BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB21BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B21BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB22BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B22BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB22BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B22BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB23BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B23BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB23BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B23BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB24BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B24BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB24BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B24BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB25BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B25BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB25BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B25BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB26BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B26BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB26BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B26BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB27BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B27BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB27BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B27BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB28BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B28BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB28BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B28BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB29BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B29BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB29BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B29BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB30BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B30BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB30BaslikNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B30BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB16BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B16BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB16BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B16BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB17BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B17BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB17BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B17BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB18BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B18BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB18BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B18BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB19BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B19BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB19BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B19BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB20BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B20BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB20BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B20BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB21BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B21BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB21BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B21BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB22BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B22BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB22BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B22BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB23BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B23BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB23BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B23BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB24BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B24BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB24BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B24BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB25BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B25BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB25BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B25BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB26BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B26BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB26BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B26BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB27BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B27BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB27BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B27BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB28BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B28BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB28BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B28BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB29BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B29BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB29BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B29BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB30BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B30BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB30BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B30BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB16VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B16VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB16VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B16VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB17VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B17VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB17VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B17VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB18VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B18VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB18VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B18VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB19VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B19VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB19VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B19VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB20VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B20VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB20VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B20VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB21VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B21VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB21VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B21VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB22VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B22VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB22VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B22VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB23VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B23VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB23VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B23VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB24VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B24VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB24VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B24VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB25VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B25VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB25VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B25VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB26VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B26VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB26VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B26VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB27VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B27VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB27VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B27VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB28VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B28VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB28VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B28VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB29VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B29VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB29VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B29VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB30VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B30VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB30VeriNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B30VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB16VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B16VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB16VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B16VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB17VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B17VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB17VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B17VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB18VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B18VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB18VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B18VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB19VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B19VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB19VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B19VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB20VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B20VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB20VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B20VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB21VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B21VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB21VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B21VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB22VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B22VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB22VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B22VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB23VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B23VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB23VeriUzunlukNull()
            Me(Me.tableTBLYAZICIUSTTASARIM.B23VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB24VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIUSTTASARIM.B24VeriUzunlukColumn)
        End Function
        
    End Class
    
End Class
