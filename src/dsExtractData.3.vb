' Extends a DataSet with strongly typed row-change plumbing. One delegate type per table describes
' a handler that takes the sender and an argument object specific to that table. The nested
' argument classes carry the affected typed row together with the DataRowAction that says what
' happened to it. Each argument class sets both values once in its constructor and exposes them
' only through read-only properties, so no handler can swap the row or action that other handlers
' of the same event see.
Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each delegate pairs with the argument class of the same table name, so a handler for
    ''' transaction rows gets the typed row directly and needs no cast from DataRow.
    ''' </summary>
    Public Delegate Sub tblTransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTransactionsRowChangeEvent)
    
    Public Delegate Sub tblTotalsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTotalsRowChangeEvent)
    
    Public Delegate Sub tblShiftRowChangeEventHandler(ByVal sender As Object, ByVal e As tblShiftRowChangeEvent)
    
    Public Delegate Sub tblDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDepartmentRowChangeEvent)
    
    Public Delegate Sub tblOvertimeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOvertimeRowChangeEvent)
    
    Public Delegate Sub tblPayTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayTypeRowChangeEvent)
    
    Public Delegate Sub tblLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLocationRowChangeEvent)
    
    Public Delegate Sub tblSystemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSystemRowChangeEvent)
    
    Public Delegate Sub tblHolidaysRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHolidaysRowChangeEvent)
    
    Public Delegate Sub tblCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCompanyRowChangeEvent)
    
    Public Delegate Sub tblProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProfileRowChangeEvent)
    
    ''' <summary>
    ''' Arguments for a change to a transaction row; the constructor is the only place where the row
    ''' and action are set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTransactionsRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Keeps whatever was passed in, including Nothing, because the constructor does not check
        ''' it.
        ''' </summary>
        Private eventRow As tblTransactionsRow
        
        ''' <summary>
        ''' Tells handlers what kind of change this was, such as Add for a new row or Delete for a
        ''' removal, so one handler can branch on it.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this constructor and the property
        ''' getters instead of stopping in them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblTransactionsRow, ByVal action As System.Data.DataRowAction)
            ' The EventArgs base constructor runs before the fields are filled.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblTransactionsRow
            Get
                ' Returns the stored row without reading the table again.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the transaction arguments, but for totals rows; handlers for the two tables
    ''' cannot be mixed because Row has a different type in each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTotalsRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As tblTotalsRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblTotalsRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblTotalsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shift-row arguments, built and read the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblShiftRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As tblShiftRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblShiftRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblShiftRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' System-row arguments; the delegate declared for this table takes this class as its second
    ''' parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSystemRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As tblSystemRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSystemRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSystemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Returns the action captured at construction, so every handler sees the same
                ' value even if the row changes later.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
