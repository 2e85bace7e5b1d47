Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA9BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A9BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA9BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A9BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA10BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A10BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA10BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A10BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA1VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A1VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA1VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A1VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA2VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A2VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA2VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A2VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA3VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A3VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA3VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A3VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA4VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A4VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA4VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A4VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA5VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A5VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA5VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A5VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA6VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A6VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA6VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A6VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA7VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A7VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA7VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A7VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA8VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A8VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA8VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A8VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA9VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A9VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA9VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A9VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA10VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A10VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA10VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A10VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA1VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A1VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA1VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A1VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA2VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A2VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA2VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A2VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA3VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A3VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA3VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A3VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA4VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A4VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA4VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A4VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA5VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A5VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA5VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A5VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA6VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A6VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA6VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A6VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA7VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A7VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA7VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A7VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA8VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A8VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA8VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A8VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA9VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A9VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA9VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A9VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA10VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A10VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA10VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A10VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA11BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A11BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA11BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A11BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA12BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A12BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA12BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A12BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA13BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A13BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA13BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A13BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA14BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A14BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA14BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A14BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA15BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A15BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA15BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A15BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA16BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A16BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA16BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A16BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA17BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A17BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA17BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A17BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA18BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A18BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA18BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A18BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA19BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A19BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA19BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A19BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA20BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A20BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA20BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A20BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA21BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A21BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA21BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A21BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA22BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A22BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA22BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A22BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA23BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A23BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA23BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A23BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA24BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A24BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA24BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A24BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA25BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A25BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA25BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A25BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA11BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A11BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA11BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A11BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA12BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A12BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA12BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A12BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA13BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A13BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA13BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A13BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA14BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A14BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA14BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A14BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA15BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A15BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA15BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A15BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA16BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A16BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA16BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A16BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA17BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A17BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA17BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A17BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA18BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A18BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA18BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A18BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA19BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A19BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA19BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A19BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA20BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A20BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA20BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A20BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA21BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A21BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA21BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A21BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA22BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A22BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA22BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A22BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA23BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A23BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA23BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A23BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA24BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A24BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA24BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A24BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA25BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A25BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA25BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A25BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA11BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A11BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA11BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A11BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA12BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A12BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA12BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A12BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA13BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A13BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA13BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A13BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA14BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A14BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA14BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A14BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA15BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A15BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA15BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A15BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA16BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A16BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA16BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A16BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA17BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A17BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA17BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A17BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA18BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A18BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA18BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A18BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA19BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A19BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA19BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A19BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
