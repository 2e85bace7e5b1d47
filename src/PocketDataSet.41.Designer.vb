Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A8BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A8BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A8BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A8BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A9BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A9BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A9BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A9BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A10BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A10BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A10BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A10BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A1Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A1VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A1Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A1VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A2Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A2VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A2Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A2VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A3Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A3VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A3Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A3VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A4Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A4VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A4Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A4VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A5Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A5VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A5Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A5VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A6Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A6VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A6Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A6VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A7Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A7VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A7Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A7VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A8Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A8VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A8Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A8VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A9Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A9VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A9Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A9VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A10Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A10VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A10Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A10VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A1VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A1VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A1VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A1VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A2VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A2VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A2VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A2VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A3VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A3VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A3VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A3VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A4VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A4VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A4VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A4VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A5VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A5VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A5VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A5VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A6VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A6VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A6VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A6VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A7VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A7VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A7VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A7VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A8VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A8VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A8VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A8VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A9VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A9VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A9VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A9VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A10VeriUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A10VeriUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A10VeriUzunluk' in table 'TBLYAZICIALTTASARIM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A10VeriUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A11Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A11BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A11Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A11BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A12Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A12BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A12Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A12BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A13Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A13BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A13Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A13BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A14Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A14BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A14Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A14BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A15Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A15BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A15Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A15BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A16Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A16BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A16Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A16BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A17Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A17BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A17Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A17BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A18Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A18BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A18Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A18BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A19Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A19BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A19Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A19BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A20Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A20BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A20Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A20BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A21Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A21BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A21Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A21BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A22Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A22BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A22Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A22BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A23Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A23BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A23Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A23BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A24Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A24BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A24Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A24BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A25Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A25BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A25Bosluk' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A25BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A11Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A11BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A11Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A11BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A12Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A12BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A12Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A12BaslikColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
