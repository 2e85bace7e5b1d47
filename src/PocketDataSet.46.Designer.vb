Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIDETAYTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S2BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S2BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S3BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S3BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S4Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S4BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S4Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S4BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S5Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S5BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S5Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S5BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S6Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S6BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S6BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S7Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S7BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S7Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S7BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S8Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S8BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S8Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S8BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S9Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S9BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S9Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S9BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S10Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S10BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S10Baslik' in table 'TBLYAZICIDETAYTASARIM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S10BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S11Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S11BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S11Baslik' in table 'TBLYAZICIDETAYTASARIM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S11BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S1VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S1VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S2VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S2VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S3VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S3VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S4Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S4VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S4Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S4VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S5Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S5VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S5Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S5VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S6Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S6VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S6VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S7Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S7VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S7Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S7VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S8Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S8VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S8Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S8VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S9Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S9VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S9Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S9VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S10Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S10VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S10Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S10VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S11Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S11VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S11Veri' in table 'TBLYAZICIDETAYTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S11VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S1UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S1UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S2UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S3UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S4Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S4Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S4UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S5Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S5Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S5UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S6Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S6UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S7Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S7Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S7UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S8Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S8Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S8UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S9Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S9Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S9UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S10Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S10Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S10UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S11Uzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S11Uzunluk' in table 'TBLYAZICIDETAYTASARIM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S11UzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KalemSayisi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KalemSayisi' in table 'TBLYAZICIDETAYTASARIM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.KalemSayisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTasarimNoNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.TasarimNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTasarimNoNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.TasarimNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S1BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S1BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S2BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S2BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S3BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S3BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S4BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S4BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS5BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S5BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS5BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S5BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS6BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S6BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS6BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S6BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS7BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S7BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS7BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S7BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS8BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S8BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS8BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S8BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS9BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S9BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS9BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S9BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS10BoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIDETAYTASARIM.S10BoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS10BoslukNull()
            Me(Me.tableTBLYAZICIDETAYTASARIM.S10BoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
