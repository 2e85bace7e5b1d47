Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A13Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A13BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A13Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A13BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A14Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A14BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A14Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A14BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A15Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A15BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A15Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A15BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A16Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A16BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A16Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A16BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A17Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A17BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A17Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A17BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A18Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A18BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A18Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A18BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A19Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A19BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A19Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A19BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A20Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A20BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A20Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A20BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A21Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A21BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A21Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A21BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A22Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A22BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A22Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A22BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A23Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A23BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A23Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A23BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A24Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A24BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A24Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A24BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A25Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A25BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A25Baslik' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A25BaslikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A11BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A11BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A11BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A11BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A12BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A12BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A12BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A12BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A13BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A13BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A13BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A13BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A14BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A14BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A14BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A14BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A15BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A15BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A15BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A15BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A16BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A16BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A16BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A16BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A17BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A17BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A17BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A17BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A18BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A18BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A18BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A18BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A19BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A19BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A19BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A19BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A20BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A20BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A20BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A20BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A21BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A21BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A21BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A21BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A22BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A22BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A22BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A22BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A23BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A23BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A23BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A23BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A24BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A24BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A24BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A24BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A25BaslikUzunluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A25BaslikUzunlukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A25BaslikUzunluk' in table 'TBLYAZICIALTTASARIM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A25BaslikUzunlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A11Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A11VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A11Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A11VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A12Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A12VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A12Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A12VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A13Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A13VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A13Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A13VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A14Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A14VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A14Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A14VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A15Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A15VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A15Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A15VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A16Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A16VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A16Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A16VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A17Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A17VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A17Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A17VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A18Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A18VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A18Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A18VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A19Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A19VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A19Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A19VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A20Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A20VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A20Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A20VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A21Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A21VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A21Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A21VeriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A22Veri() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIALTTASARIM.A22VeriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A22Veri' in table 'TBLYAZICIALTTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIALTTASARIM.A22VeriColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
