Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub PAIDFURIRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDFURIRowChangeEvent)
    
    Public Delegate Sub PAIDGINKORowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDGINKORowChangeEvent)
    
    Public Delegate Sub PAIDHEADRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDHEADRowChangeEvent)
    
    Public Delegate Sub PAIDJISYARowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDJISYARowChangeEvent)
    
    Public Delegate Sub PAIDKIKANRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDKIKANRowChangeEvent)
    
    Public Delegate Sub PAIDKOMOKURowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDKOMOKURowChangeEvent)
    
    Public Delegate Sub PAIDKUBUNRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDKUBUNRowChangeEvent)
    
    Public Delegate Sub PAIDMEISAIRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDMEISAIRowChangeEvent)
    
    Public Delegate Sub PAIDPASSWORDRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDPASSWORDRowChangeEvent)
    
    Public Delegate Sub PAIDSENDHEADRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDSENDHEADRowChangeEvent)
    
    Public Delegate Sub PAIDSENDMEISAIRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDSENDMEISAIRowChangeEvent)
    
    Public Delegate Sub PAIDSITENRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDSITENRowChangeEvent)
    
    Public Delegate Sub PAIDTORIRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDTORIRowChangeEvent)
    
    Public Delegate Sub PAIDTRKHEADRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDTRKHEADRowChangeEvent)
    
    Public Delegate Sub PAIDTRKMEISAIRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDTRKMEISAIRowChangeEvent)
    
    Public Delegate Sub PAIDYOKINRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDYOKINRowChangeEvent)
    
    Public Delegate Sub PAIDYOSIHEADRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDYOSIHEADRowChangeEvent)
    
    Public Delegate Sub PAIDYOSIMEISAIRowChangeEventHandler(ByVal sender As Object, ByVal e As PAIDYOSIMEISAIRowChangeEvent)
    
    Partial Public Class PAIDSENDMEISAIRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDMEISAIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAIDMEISAIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAIDMEISAIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAIDMEISAIRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDPASSWORDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAIDPASSWORDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAIDPASSWORDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAIDPASSWORDRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDSENDHEADRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAIDSENDHEADRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAIDSENDHEADRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAIDSENDHEADRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDFURIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAIDFURIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAIDFURIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAIDFURIRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDHEADRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAIDHEADRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAIDHEADRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAIDHEADRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDTORIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PAIDTORIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PAIDTORIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PAIDTORIRow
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
End Class
