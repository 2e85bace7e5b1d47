Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisKdv() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisKdvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisKdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisKdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisIndirim1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim1' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisIndirim2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim2' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisIndirim3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim3' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlisIndirim4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlisIndirim4' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AlisIndirim4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisIndirim1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim1' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisIndirim2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim2' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisIndirim3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim3' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SatisIndirim4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatisIndirim4' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.SatisIndirim4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnaBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.AnaBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.AnaBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IkinciBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IkinciBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.IkinciBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UcuncuBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UcuncuBirimMiktari' in table 'TBLSTOKKARTLARI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirim' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DorduncuBirimMiktari() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DorduncuBirimMiktari' in table 'TBLSTOKKARTLARI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F1FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F1FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F2FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F2FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F3Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F3FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F3FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F4FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F4FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F5Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F5FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F5FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F6Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F6FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F6FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F7Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F7FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F7Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F7FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F8Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F8FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F8Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F8FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F9Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F9FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F9Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F9FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F10Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F10FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F10Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F10FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F11FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F11FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F12FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F12FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F13FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F13FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F14FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F14FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F15Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F15FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F15FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F16Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F16FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F16Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F16FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F17Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F17FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F17Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F17FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F18Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F18FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F18Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F18FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F19Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F19FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F19Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F19FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F20Fiyat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F20FiyatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F20Fiyat' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F20FiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F1KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F1KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F2KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F2KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F3Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F3KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F3KdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4Kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLSTOKKARTLARI.F4KdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4Kdv' in table 'TBLSTOKKARTLARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLSTOKKARTLARI.F4KdvColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
