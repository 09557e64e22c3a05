Option Strict Off
Option Explicit On

Partial Public Class datafileDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each delegate takes its table's own event class, so a handler gets the typed row without
    ''' casting from DataRow.
    ''' </summary>
    Public Delegate Sub tblCustomerInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCustomerInfoRowChangeEvent)
    
    ''' <summary>
    ''' Handlers of this type receive tblEarningsRowChangeEvent, so e.Row already comes back as
    ''' tblEarningsRow. The eight delegates differ only in that second parameter.
    ''' </summary>
    Public Delegate Sub tblEarningsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEarningsRowChangeEvent)
    
    ''' <summary>
    ''' Handlers of this type receive the order-data event class, which pairs the changed order-data
    ''' row with its action.
    ''' </summary>
    Public Delegate Sub tblOrderDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOrderDataRowChangeEvent)
    
    Public Delegate Sub tblOrderNotesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOrderNotesRowChangeEvent)
    
    Public Delegate Sub tblOrderTotalRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOrderTotalRowChangeEvent)
    
    ''' <summary>
    ''' This delegate fixes the argument type for the orders table in the same way as the delegates
    ''' above.
    ''' </summary>
    Public Delegate Sub tblOrdersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOrdersRowChangeEvent)
    
    Public Delegate Sub tblPrintQueRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPrintQueRowChangeEvent)
    
    ''' <summary>
    ''' This delegate is for the products table and works like the others; only the event class
    ''' named in e changes.
    ''' </summary>
    Public Delegate Sub tblProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProductsRowChangeEvent)
    
    Partial Public Class tblOrderNotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This field holds the value that Action returns, and it is the only state declared in
        ''' this event class.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' With Just My Code enabled, the debugger steps over this getter because of
        ''' DebuggerNonUserCode.
        ''' </summary>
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblOrderTotalRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Only the constructor sets these fields, and no member changes them afterwards.
        ''' </summary>
        Private eventRow As tblOrderTotalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and the action are stored exactly as passed, with no null check. Passing Nothing
        ''' for the row makes Row return Nothing to handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblOrderTotalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' For example, constructing with DataRowAction.Delete makes Action report Delete to
            ' any handler that reads this object.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblOrderTotalRow
            Get
                ' This returns the typed tblOrderTotalRow that was given to the constructor, not a
                ' copy or a lookup.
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPrintQueRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row is kept at its typed class, tblPrintQueRow, so the Row property needs no cast.
        ''' </summary>
        Private eventRow As tblPrintQueRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' This has the same shape as the order-total constructor: the print-queue row and its
        ''' action are kept as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPrintQueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPrintQueRow
            Get
                ' Handlers get the print-queue row typed, so they can read its columns without
                ' casting from DataRow.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' This reports the DataRowAction passed at construction, such as Add or Change.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEarningsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This field is assigned only in the constructor below. No member of this class writes to
        ''' it later, so the earnings row stays fixed for the life of the event object.
        ''' </summary>
        Private eventRow As tblEarningsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are stored without validation, so an action value is reported back
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblEarningsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblEarningsRow
            Get
                ' This returns the earnings row typed as tblEarningsRow, matching the delegate's
                ' event class.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The constructor sets this action once, so each read returns the same value.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
