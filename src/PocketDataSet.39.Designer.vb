Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F1FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F1FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F2FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F2FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF3FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F3FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF3FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F3FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF4FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F4FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF4FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F4FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF5FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F5FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF5FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F5FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF6FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F6FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF6FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F6FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF7FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F7FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF7FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F7FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF8FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F8FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF8FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F8FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF9FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F9FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF9FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F9FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF10FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F10FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF10FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F10FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F11FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F11FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F12FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F12FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F13FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F13FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F14FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F14FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF15FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F15FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF15FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F15FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF16FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F16FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF16FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F16FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF17FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F17FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF17FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F17FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF18FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F18FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF18FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F18FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF19FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F19FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF19FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F19FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF20FiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F20FiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF20FiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.F20FiyatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F1KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F1KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F2KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F2KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF3KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F3KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF3KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F3KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF4KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F4KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF4KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F4KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF5KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F5KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF5KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F5KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF6KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F6KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF6KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F6KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF7KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F7KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF7KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F7KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF8KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F8KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF8KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F8KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF9KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F9KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF9KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F9KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF10KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F10KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF10KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F10KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F11KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F11KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F12KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F12KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F13KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F13KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F14KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F14KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF15KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F15KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF15KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F15KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF16KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F16KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF16KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F16KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF17KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F17KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF17KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F17KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF18KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F18KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF18KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F18KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF19KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F19KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF19KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F19KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF20KdvNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.F20KdvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF20KdvNull()
            Me(Me.tableTBLSTOKKARTLARI.F20KdvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYuklemeMiktariNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.YuklemeMiktariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYuklemeMiktariNull()
            Me(Me.tableTBLSTOKKARTLARI.YuklemeMiktariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGonderAdetNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.GonderAdetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGonderAdetNull()
            Me(Me.tableTBLSTOKKARTLARI.GonderAdetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPckStokNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.PckStokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPckStokNull()
            Me(Me.tableTBLSTOKKARTLARI.PckStokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStokAdediNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.StokAdediColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStokAdediNull()
            Me(Me.tableTBLSTOKKARTLARI.StokAdediColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIkinciBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIkinciBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.IkinciBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcuncuBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcuncuBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.UcuncuBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDorduncuBirimBarkoduNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDorduncuBirimBarkoduNull()
            Me(Me.tableTBLSTOKKARTLARI.DorduncuBirimBarkoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGonderBirimNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.GonderBirimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGonderBirimNull()
            Me(Me.tableTBLSTOKKARTLARI.GonderBirimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGonderFiyatNull() As Boolean
            Return Me.IsNull(Me.tableTBLSTOKKARTLARI.GonderFiyatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGonderFiyatNull()
            Me(Me.tableTBLSTOKKARTLARI.GonderFiyatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLTAHSILATRAPORURow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLTAHSILATRAPORU As TBLTAHSILATRAPORUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLTAHSILATRAPORU = CType(Me.Table,TBLTAHSILATRAPORUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noid() As Integer
            Get
                Return CType(Me(Me.tableTBLTAHSILATRAPORU.NoidColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.NoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.CariKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariKodu' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.CariKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CariAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.CariAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CariAdi' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.CariAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.IslemTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTuru' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.IslemTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IslemTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.IslemTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslemTarihi' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.IslemTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VadeTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.VadeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VadeTarihi' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.VadeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GecikenGun() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLTAHSILATRAPORU.GecikenGunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GecikenGun' in table 'TBLTAHSILATRAPORU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLTAHSILATRAPORU.GecikenGunColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
