Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA20BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A20BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA20BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A20BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA21BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A21BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA21BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A21BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA22BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A22BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA22BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A22BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA23BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A23BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA23BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A23BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA24BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A24BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA24BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A24BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA25BaslikUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A25BaslikUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA25BaslikUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A25BaslikUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA11VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A11VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA11VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A11VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA12VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A12VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA12VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A12VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA13VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A13VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA13VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A13VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA14VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A14VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA14VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A14VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA15VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A15VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA15VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A15VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA16VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A16VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA16VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A16VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA17VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A17VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA17VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A17VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA18VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A18VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA18VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A18VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA19VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A19VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA19VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A19VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA20VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A20VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA20VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A20VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA21VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A21VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA21VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A21VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA22VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A22VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA22VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A22VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA23VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A23VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA23VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A23VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA24VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A24VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA24VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A24VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA25VeriNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A25VeriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA25VeriNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A25VeriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA11VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A11VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA11VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A11VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA12VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A12VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA12VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A12VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA13VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A13VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA13VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A13VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA14VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A14VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA14VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A14VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA15VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A15VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA15VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A15VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA16VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A16VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA16VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A16VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA17VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A17VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA17VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A17VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA18VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A18VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA18VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A18VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA19VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A19VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA19VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A19VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA20VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A20VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA20VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A20VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA21VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A21VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA21VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A21VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA22VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A22VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA22VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A22VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA23VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A23VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA23VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A23VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA24VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A24VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA24VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A24VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA25VeriUzunlukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.A25VeriUzunlukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA25VeriUzunlukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.A25VeriUzunlukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltBlokBoslukNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.AltBlokBoslukColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltBlokBoslukNull()
            Me(Me.tableTBLYAZICIALTTASARIM.AltBlokBoslukColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltBlokSayisiNull() As Boolean
            Return Me.IsNull(Me.tableTBLYAZICIALTTASARIM.AltBlokSayisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltBlokSayisiNull()
            Me(Me.tableTBLYAZICIALTTASARIM.AltBlokSayisiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLYAZICIDETAYTASARIMRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLYAZICIDETAYTASARIM As TBLYAZICIDETAYTASARIMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLYAZICIDETAYTASARIM = CType(Me.Table,TBLYAZICIDETAYTASARIMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TasarimNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.TasarimNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TasarimNo' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.TasarimNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S1BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S1BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S2BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S2BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S3BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S3BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S4Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S4BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S4Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S4BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S5Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S5BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S5Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S5BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S6Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S6BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S6BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S7Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S7BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S7Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S7BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S8Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S8BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S8Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S8BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S9Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S9BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S9Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S9BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S10Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S10BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S10Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S10BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S11Bosluk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S11BoslukColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S11Bosluk' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S11BoslukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1Baslik() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLYAZICIDETAYTASARIM.S1BaslikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1Baslik' in table 'TBLYAZICIDETAYTASARIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLYAZICIDETAYTASARIM.S1BaslikColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
