Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIUSTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B17Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B17BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B17Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B17BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B18Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B18BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B18Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B18BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B19Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B19BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B19Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B19BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B20Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B20BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B20Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B20BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B21Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B21BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B21Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B21BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B22Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B22BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B22Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B22BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B23Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B23BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B23Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B23BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B24Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B24BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B24Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B24BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B25Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B25BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B25Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B25BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B26Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B26BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B26Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B26BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B27Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B27BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B27Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B27BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B28Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B28BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B28Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B28BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B29Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B29BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B29Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B29BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B30Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B30BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B30Baslik' in table 'TBLYAZICIUSTTASARIM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B30BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B16BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B16BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B16BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B16BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B17BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B17BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B17BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B17BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B18BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B18BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B18BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B18BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B19BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B19BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B19BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B19BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B20BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B20BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B20BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B20BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B21BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B21BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B21BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B21BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B22BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B22BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B22BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B22BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B23BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B23BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B23BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B23BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B24BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B24BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B24BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B24BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B25BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B25BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B25BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B25BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B26BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B26BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B26BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B26BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B27BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B27BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B27BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B27BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B28BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B28BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B28BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B28BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B29BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B29BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B29BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B29BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B30BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B30BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B30BaslikUzunluk' in table 'TBLYAZICIUSTTASARIM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B30BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B16Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B16VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B16Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B16VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B17Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B17VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B17Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B17VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B18Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B18VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B18Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B18VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B19Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B19VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B19Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B19VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B20Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B20VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B20Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B20VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B21Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B21VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B21Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B21VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B22Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B22VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B22Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B22VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B23Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B23VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B23Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B23VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B24Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B24VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B24Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B24VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B25Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIUSTTASARIM.B25VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B25Veri' in table 'TBLYAZICIUSTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIUSTTASARIM.B25VeriColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
