Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A23Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A23VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A23Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A23VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A24Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A24VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A24Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A24VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A25Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A25VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A25Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A25VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A11VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A11VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A11VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A11VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A12VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A12VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A12VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A12VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A13VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A13VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A13VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A13VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A14VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A14VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A14VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A14VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A15VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A15VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A15VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A15VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A16VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A16VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A16VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A16VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A17VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A17VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A17VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A17VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A18VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A18VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A18VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A18VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A19VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A19VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A19VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A19VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A20VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A20VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A20VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A20VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A21VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A21VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A21VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A21VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A22VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A22VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A22VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A22VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A23VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A23VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A23VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A23VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A24VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A24VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A24VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A24VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A25VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A25VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A25VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A25VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltBlokBosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.AltBlokBoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltBlokBosluk' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.AltBlokBoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltBlokSayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.AltBlokSayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltBlokSayisi' in table 'TBLYAZICIALTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.AltBlokSayisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasarimNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.TasarimNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasarimNoNull()
            Me(Me.tableTBLYAZICIALTTASARIM.TasarimNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSayfaAltBoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.SayfaAltBoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSayfaAltBoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.SayfaAltBoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA1BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A1BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA1BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A1BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA2BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A2BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA2BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A2BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA3BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A3BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA3BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A3BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA4BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A4BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA4BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A4BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA5BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A5BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA5BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A5BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA6BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A6BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA6BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A6BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA7BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A7BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA7BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A7BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA8BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A8BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA8BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A8BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA9BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A9BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA9BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A9BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA10BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A10BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA10BoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A10BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA1BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A1BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA1BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A1BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA2BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A2BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA2BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A2BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA3BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A3BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA3BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A3BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA4BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A4BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA4BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A4BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA5BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A5BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA5BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A5BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA6BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A6BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA6BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A6BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA7BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A7BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA7BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A7BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA8BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A8BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA8BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A8BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA9BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A9BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA9BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A9BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA10BaslikNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A10BaslikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA10BaslikNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A10BaslikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA1BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A1BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA1BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A1BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA2BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A2BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA2BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A2BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA3BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A3BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA3BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A3BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA4BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A4BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA4BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A4BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA5BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A5BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA5BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A5BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA6BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A6BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA6BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A6BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA7BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A7BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA7BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A7BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA8BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A8BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA8BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A8BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
