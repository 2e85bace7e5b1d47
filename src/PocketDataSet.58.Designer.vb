Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLSTOKHARRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLSTOKHARDETBAGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLSTOKHARDETBAGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLSTOKHARDETBAGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLSTOKHARDETBAGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLSTOKKARTLARIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLSTOKKARTLARIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLSTOKKARTLARIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLSTOKKARTLARIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLTAHSILATRAPORURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLTAHSILATRAPORURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLTAHSILATRAPORURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLTAHSILATRAPORURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLYAZICIALTTASARIMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLYAZICIALTTASARIMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLYAZICIALTTASARIMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLYAZICIALTTASARIMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLYAZICIDETAYTASARIMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLYAZICIDETAYTASARIMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLYAZICIDETAYTASARIMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLYAZICIDETAYTASARIMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLYAZICIUSTTASARIMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLYAZICIUSTTASARIMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLYAZICIUSTTASARIMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLYAZICIUSTTASARIMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLZIYARETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLZIYARETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLZIYARETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLZIYARETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLFIYATGRUPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLFIYATGRUPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLFIYATGRUPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLFIYATGRUPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKAMPANYARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLKAMPANYARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLKAMPANYARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLKAMPANYARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKULLANICILARRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLKULLANICILARRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLKULLANICILARRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLKULLANICILARRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLSABITLERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLSABITLERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLSABITLERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLSABITLERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKASAHAREKETLERIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLKASAHAREKETLERIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLKASAHAREKETLERIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLKASAHAREKETLERIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLYETKILERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLYETKILERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLYETKILERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLYETKILERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLCARICLUBKARTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLCARICLUBKARTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLCARICLUBKARTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLCARICLUBKARTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLACIKLAMARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLACIKLAMARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLACIKLAMARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLACIKLAMARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLKAMPANYALISTOKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLKAMPANYALISTOKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLKAMPANYALISTOKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLKAMPANYALISTOKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TBLCARIBARKODLARIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLCARIBARKODLARIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLCARIBARKODLARIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLCARIBARKODLARIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLSTOKHARRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLSTOKHARRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLSTOKHARDETBAGRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLSTOKHARDETBAGRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLSTOKKARTLARIRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLSTOKKARTLARIRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLTAHSILATRAPORURowChangeEventHandler(ByVal sender As Object, ByVal e As TBLTAHSILATRAPORURowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLYAZICIALTTASARIMRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLYAZICIALTTASARIMRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLYAZICIDETAYTASARIMRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLYAZICIDETAYTASARIMRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLYAZICIUSTTASARIMRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLYAZICIUSTTASARIMRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLZIYARETRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLZIYARETRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLFIYATGRUPRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLFIYATGRUPRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLKAMPANYARowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKAMPANYARowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLKULLANICILARRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKULLANICILARRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLSABITLERRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLSABITLERRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLKASAHAREKETLERIRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKASAHAREKETLERIRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLYETKILERRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLYETKILERRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLCARICLUBKARTRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLCARICLUBKARTRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLACIKLAMARowChangeEventHandler(ByVal sender As Object, ByVal e As TBLACIKLAMARowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLKAMPANYALISTOKRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKAMPANYALISTOKRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLCARIBARKODLARIRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLCARIBARKODLARIRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLBORDRORowChangeEventHandler(ByVal sender As Object, ByVal e As TBLBORDRORowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLCARIISLEMLERRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLCARIISLEMLERRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLCARIKARTLARRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLCARIKARTLARRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLCEKSENETRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLCEKSENETRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLDEPOHARDETBAGRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLDEPOHARDETBAGRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLGELIRGIDERRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLGELIRGIDERRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLGELIRGIDERTANIMRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLGELIRGIDERTANIMRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLGRUPRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLGRUPRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLKASARowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKASARowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLKONTROLRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLKONTROLRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    Public Delegate Sub TBLSONSATISFIYATRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLSONSATISFIYATRowChangeEvent)
    
End Class
