Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B9Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B9VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B9Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B9VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B10Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B10VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B10Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B10VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B11Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B11VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B11Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B11VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B12Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B12VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B12Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B12VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B13Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B13VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B13Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B13VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B14Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B14VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B14Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B14VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B15Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B15VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B15Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B15VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B1VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B1VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B1VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B1VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B2VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B2VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B2VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B3VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B3VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B3VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B3VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B4VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B4VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B4VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B4VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B5VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B5VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B5VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B5VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B6VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B6VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B6VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B6VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B7VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B7VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B7VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B7VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B8VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B8VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B8VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B8VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B9VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B9VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B9VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B9VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B10VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B10VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B10VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B10VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B11VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B11VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B11VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B11VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B12VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B12VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B12VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B12VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B13VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B13VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B13VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B13VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B14VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B14VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B14VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B14VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B15VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B15VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B15VeriUzunluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B15VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BlokArasi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.BlokArasiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlokArasi' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.BlokArasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B16Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B16BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B16Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B16BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B17Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B17BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B17Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B17BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B18Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B18BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B18Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B18BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B19Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B19BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B19Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B19BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B20Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B20BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B20Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B20BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B21Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B21BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B21Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B21BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B22Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B22BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B22Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B22BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B23Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B23BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B23Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B23BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B24Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B24BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B24Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B24BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B25Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B25BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B25Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B25BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B26Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B26BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B26Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B26BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B27Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B27BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B27Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B27BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B28Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B28BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B28Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B28BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B29Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B29BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B29Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B29BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B30Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B30BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B30Bosluk' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B30BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B16Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B16BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B16Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B16BaslikColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
