' Defines, inside the typed DataSet, a family of event-argument classes, each of which pairs one
' specific typed row with the DataRowAction describing what happened to that row. Every class
' follows the same path: a caller builds an instance once through the two-argument constructor,
' and handlers then read the pair back through the read-only Row and Action properties. The
' classes share no state with one another or with the enclosing dataset, and each instance holds
' only its own row reference and action value. Because the properties expose the concrete row
' class rather than a plain DataRow, a handler can use the row's typed members without a cast.
Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q住所録RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a reference to the row object passed in, not a snapshot of its values, so a
        ''' handler sees the row as it is when it reads it; Nothing is stored without complaint if
        ''' the caller passes Nothing.
        ''' </summary>
        Private eventRow As Q住所録Row
        
        ''' <summary>
        ''' DataRowAction is a flags enumeration in System.Data (Nothing = 0, Delete = 1, Change =
        ''' 2, Rollback = 4, Commit = 8, Add = 16, ChangeOriginal = 32, ChangeCurrentAndOriginal =
        ''' 64), so this field can carry one member or a bitwise combination of members.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no validation: the base EventArgs constructor runs
        ''' first, then the row and action go into the private fields, which nothing else in this
        ''' class writes, so the pair stays fixed for the life of the instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q住所録Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the concrete row class, so a handler reads columns through typed members instead
        ''' of casting a DataRow; the result is Nothing exactly when the constructor received
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q住所録Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' There is no setter, so every handler that receives this same instance sees the same
        ''' action value, whatever order the handlers run in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q人事考課コンボRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private and assigned only by the constructor, so Row returns the same reference on every
        ''' read of a given instance.
        ''' </summary>
        Private eventRow As Q人事考課コンボRow
        
        ''' <summary>
        ''' Starts as DataRowAction.Nothing, the enum's zero value, but the constructor assigns it
        ''' unconditionally, so the stored value is always the one the caller supplied.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q人事考課コンボRow, ByVal action As Global.System.Data.DataRowAction)
            ' MyBase.New calls the parameterless EventArgs constructor; EventArgs carries no data
            ' of its own, so everything this object reports lives in the two fields set next.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q人事考課コンボRow
            Get
                ' Because the row comes back by reference, setting a column through it changes the
                ' row itself, which in ADO.NET raises the owning table's own column and row change
                ' events in turn.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A plain equality test such as Action = DataRowAction.Delete is enough when exactly one
        ''' action is expected; a combined value needs a bitwise test instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q等級マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The declared field type fixes which row class this event can carry, so Row hands it back
        ''' with no conversion.
        ''' </summary>
        Private eventRow As Q等級マスターRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any DataRowAction value, including an integer cast to the enum that matches no
        ''' defined member; such a value, say 128, is stored and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q等級マスターRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Holding this argument object keeps the row object reachable, since the field refers to
        ''' it directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q等級マスターRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For a combined action the equality test fails: with Change Or Commit the stored value is
        ''' 2 + 8 = 10, and (Action And DataRowAction.Commit) &lt;&gt; 0 evaluates 10 And 8 = 8,
        ''' which is true, whereas Action = DataRowAction.Commit compares 10 with 8 and is false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q等級マスター２RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to this row class; only an instance of it, or Nothing, can reach the constructor
        ''' under the declared parameter type.
        ''' </summary>
        Private eventRow As Q等級マスター２Row
        
        ''' <summary>
        ''' Stores the action exactly as received; the class neither maps nor normalises it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q等級マスター２Row, ByVal action As Global.System.Data.DataRowAction)
            ' The two assignments that follow are independent of each other, so their order has no
            ' effect on the result.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q等級マスター２Row
            Get
                ' Returns the stored reference itself, not a copy, so comparing it with Is against
                ' a row already held by the caller tells whether both refer to the same row.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Describes the event, not the row's present state: once DataRowAction.Commit has been
        ''' reported the row's RowState reads Unchanged, so the two values need not match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q年月RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same role as the row field in the other argument classes, here tied to this row class.
        ''' </summary>
        Private eventRow As Q年月Row
        
        ''' <summary>
        ''' Being an enum, this value is copied whenever it is read, so later assignments by the
        ''' caller to a local never reach this field.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q年月Row, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs base constructor before either field is set; no other
            ' initialisation happens in this class.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q年月Row
            Get
                ' The property type lets a handler use the row's typed accessors directly, for
                ' example inside an If that tests Action first.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the enum by value; the caller receives its own copy, and nothing it does to that
        ''' copy changes this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q名刺RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Kept for the whole life of the instance; the class offers no member that replaces or
        ''' clears it.
        ''' </summary>
        Private eventRow As Q名刺Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute marks this constructor so that, with Just My Code enabled,
        ''' the debugger steps over it instead of into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q名刺Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' When Action includes Delete and the row has already been deleted, reading a column
        ''' through the row's default version raises DeletedRowInaccessibleException in ADO.NET; the
        ''' Original version still holds the values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q名刺Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A value of DataRowAction.Rollback, 4, accompanies changes that are being rejected, so
        ''' the row's values may already be back at their originals when a handler reads them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q役職マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Points to the row the event concerns; two argument objects built from the same row share
        ''' one row object.
        ''' </summary>
        Private eventRow As Q役職マスターRow
        
        ''' <summary>
        ''' Only the constructor assigns this field, so its value cannot drift between handlers
        ''' reading it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor is the sole way to populate this instance; there is no parameterless
        ''' form, so both a row and an action must be supplied, even if one of them is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q役職マスターRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q役職マスターRow
            Get
                ' Returns exactly what the constructor stored, with no lookup in any table and no
                ' check of the row's state.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Add has the value 16, so a handler distinguishing additions from edits can test (Action
        ''' And DataRowAction.Add) &lt;&gt; 0 and treat Change, 2, on its own branch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q役職マスター２RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds this row class's reference; nothing here checks that the row belongs to any
        ''' particular table.
        ''' </summary>
        Private eventRow As Q役職マスター２Row
        
        ''' <summary>
        ''' Stored as received, so a value combining several flags keeps every bit it arrived with.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q役職マスター２Row, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs base first, which has no side effects, then records the pair.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q役職マスター２Row
            Get
                ' A handler that stores this reference beyond the event keeps pointing at the live
                ' row, so later edits to that row will show through it.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' ChangeOriginal is 32 and ChangeCurrentAndOriginal is 64, values that fall outside the
        ''' simple Add, Change and Delete checks, so a handler testing only those three ignores
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q社員番号件数RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field, so the Row property needs no cast on its way out.
        ''' </summary>
        Private eventRow As Q社員番号件数Row
        
        ''' <summary>
        ''' Zero, DataRowAction.Nothing, is a legal stored value when the caller passes it, and
        ''' every bitwise test against another flag then gives False.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q社員番号件数Row, ByVal action As Global.System.Data.DataRowAction)
            ' With no checks in the constructor, a Nothing row is only noticed when a handler
            ' dereferences Row and gets a NullReferenceException.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q社員番号件数Row
            Get
                ' Returns the same object each time, so repeated reads within a handler cost only
                ' a field access.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Immutable after construction: the property has no setter and the backing field is
        ''' private.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q社員番号最終RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Refers to, rather than copies, the row supplied by the caller.
        ''' </summary>
        Private eventRow As Q社員番号最終Row
        
        ''' <summary>
        ''' Holds one DataRowAction member or a bitwise combination of members.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q社員番号最終Row, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs' constructor is called explicitly here; the two fields are then filled
            ' from the arguments in the order given.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q社員番号最終Row
            Get
                ' The concrete row class comes back, so members specific to it are available
                ' without CType or DirectCast.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Check Action before reading column values from Row: the action tells the handler whether
        ''' those values can still be read as current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T役職マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row reference supplied by the caller; it is Nothing only if Nothing was passed in.
        ''' </summary>
        Private eventRow As T役職マスターRow
        
        ''' <summary>
        ''' Flag-typed field; for example Delete Or Commit is stored as 1 + 8 = 9.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor does no work beyond storing its arguments, so building many of these
        ''' objects costs little.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T役職マスターRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T役職マスターRow
            Get
                ' Returns the stored row unchanged, so identity comparisons with Is against a row
                ' held by the caller are meaningful.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' With Action = 9 (Delete Or Commit), (Action And DataRowAction.Delete) &lt;&gt; 0
        ''' evaluates 9 And 1 = 1, which is true, and the Commit test evaluates 9 And 8 = 8, which
        ''' is also true.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T等級マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Tied to this row class by its declared type.
        ''' </summary>
        Private eventRow As T等級マスターRow
        
        ''' <summary>
        ''' Holds whatever action the caller passes; defined members and undefined cast values are
        ''' kept alike.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T等級マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base construction comes first, as Visual Basic requires a MyBase.New call to be the
            ' first statement of a constructor when it is written explicitly.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T等級マスターRow
            Get
                ' Hands back the live row, so reading it after further edits to the table shows
                ' those edits.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Compare with DataRowAction members rather than raw numbers, so handlers stay readable
        ''' and match the enum's defined values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T車両マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the row supplied to the constructor and is not reassigned afterwards.
        ''' </summary>
        Private eventRow As T車両マスターRow
        
        ''' <summary>
        ''' The action paired with that row for this one event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Marked DebuggerNonUserCode like the other members here, so stepping through a raised
        ''' event in the debugger usually lands in the handler rather than in this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T車両マスターRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T車両マスターRow
            Get
                ' The typed return spares handlers a cast from DataRow; a Nothing row passes
                ' through as Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler that only cares about new rows can return early unless (Action And
        ''' DataRowAction.Add) &lt;&gt; 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T通勤経路RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to this row class, shared with whatever else holds the same row.
        ''' </summary>
        Private eventRow As T通勤経路Row
        
        ''' <summary>
        ''' Kept as an enum value with no conversion or defaulting by this class.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T通勤経路Row, ByVal action As Global.System.Data.DataRowAction)
            ' Accepts Nothing for the row and any enum value for the action; both are recorded
            ' unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T通勤経路Row
            Get
                ' Each read returns the same row object the constructor received.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' With the value Change, 2, the row's Original version holds the values before the edit
        ''' and the Current version the values after it, which lets a handler compare the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T人事関連書類RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row this event describes.
        ''' </summary>
        Private eventRow As T人事関連書類Row
        
        ''' <summary>
        ''' The recorded action; a handler usually branches on it before touching Row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T人事関連書類Row, ByVal action As Global.System.Data.DataRowAction)
            ' Records the pair exactly as supplied; later changes to the row are visible through
            ' it, while the recorded action does not change.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T人事関連書類Row
            Get
                ' Returns the row as stored, which may be Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The getter only returns the field, so reading it repeatedly within a handler is cheap
        ''' and gives the same value each time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T家族個人情報マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row reference for this event, set once by the constructor.
        ''' </summary>
        Private eventRow As T家族個人情報マスターRow
        
        ''' <summary>
        ''' May hold a single flag or several flags combined with Or.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T家族個人情報マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' The parameters are ByVal, but the row is a reference type, so the field and the
            ' caller's variable refer to the same row object.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T家族個人情報マスターRow
            Get
                ' Returns that shared row object; edits made through it are edits to the row the
                ' caller holds.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' When Action includes Delete, read column values through DataRowVersion.Original, since
        ''' the current values of a deleted row cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q家族個人情報マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pattern as the T-prefixed family member for this row class, but typed to its own
        ''' row class, so the two argument classes are not interchangeable.
        ''' </summary>
        Private eventRow As Q家族個人情報マスターRow
        
        ''' <summary>
        ''' Action value recorded at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q家族個人情報マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base constructor, then the row, then the action; no step depends on another.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q家族個人情報マスターRow
            Get
                ' A typed reference to the row, available without a cast.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Commit, 8, accompanies accepted changes; after it the row's RowState reads Unchanged and
        ''' its Original values equal its Current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q社内履歴一覧表RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the row reference given at construction.
        ''' </summary>
        Private eventRow As Q社内履歴一覧表Row
        
        ''' <summary>
        ''' Stores the action given at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q社内履歴一覧表Row, ByVal action As Global.System.Data.DataRowAction)
            ' Performs no range or null checks, so the caller decides what pair this object
            ' reports.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q社内履歴一覧表Row
            Get
                ' Returns the row object itself, not a copy of its columns.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers should test for the exact combination they expect, because a value such as
        ''' Change Or Commit, 10, passes both a Change test and a Commit test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q社内履歴最新データRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row reference for this event.
        ''' </summary>
        Private eventRow As Q社内履歴最新データRow
        
        ''' <summary>
        ''' Enum field, copied out by value on each read.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q社内履歴最新データRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs constructor and then fills both fields from the arguments.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q社内履歴最新データRow
            Get
                ' Gives back the stored row; Nothing if Nothing was supplied.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The getter has no side effects, so it can be read any number of times within one
        ''' handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T部署マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row this event concerns.
        ''' </summary>
        Private eventRow As T部署マスターRow
        
        ''' <summary>
        ''' Holds the DataRowAction reported alongside that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T部署マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' The EventArgs base constructor first, then the two field assignments.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T部署マスターRow
            Get
                ' The stored row, typed so its own members can be used without conversion.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only, so the value seen by the first handler is the value every later handler sees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T研修マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the affected row, kept for the object's lifetime.
        ''' </summary>
        Private eventRow As T研修マスターRow
        
        ''' <summary>
        ''' The accompanying action flags.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T研修マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' Fixes both values at construction; the class exposes no way to change them
            ' afterwards.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T研修マスターRow
            Get
                ' Returns the stored reference without checking the row's RowState.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Ignoring undefined bits, as the earlier examples do, keeps handlers working when several
        ''' flags arrive together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T賞罰マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row reference, typed to this row class.
        ''' </summary>
        Private eventRow As T賞罰マスターRow
        
        ''' <summary>
        ''' DataRowAction value as supplied.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T賞罰マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base call first, then the assignments; the constructor does nothing else.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T賞罰マスターRow
            Get
                ' Returns that row by reference.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action by value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T資格免許マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row reference supplied to the constructor.
        ''' </summary>
        Private eventRow As T資格免許マスターRow
        
        ''' <summary>
        ''' Action supplied to the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T資格免許マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' Same construction path as the sibling classes: base EventArgs, then the row, then
            ' the action.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T資格免許マスターRow
            Get
                ' The typed row, or Nothing if Nothing was supplied.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The stored action, possibly a combination of flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class T資格免許明細マスターRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Takes the typed row and its action and, like the sibling classes, stores them without
        ''' any check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T資格免許明細マスターRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the parameterless EventArgs constructor before the row and action are
            ' recorded.
            MyBase.New
            ' Records the row reference as received, including Nothing.
            Me.eventRow = row
            ' Records the action as received, including combined or undefined enum values.
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
