Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace belvibex_connexions
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_checkCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_checkCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_checkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values of one finished asynchronous call as an untyped array. The code
        ''' that builds this object decides how many elements there are and in what order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in the same assembly can build these args, so event
        ''' handlers receive them but cannot create them. exception and cancelled describe how the
        ''' call ended. userState is the token given when the call was started, which lets one
        ''' handler tell overlapping calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor call to come first in a constructor. The
            ' base keeps exception, cancelled and userState and exposes them as Error, Cancelled
            ' and UserState.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored, so later writes by the builder to the same array
            ' show through here. A Nothing array is accepted and kept without any check.
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_aCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_aCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_aCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as the other results arrays in this namespace. Elements are Object, so a
        ''' reader must cast each one to the type it expects.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The parameters follow the base order (exception, cancelled, userState) after the leading
        ''' results array. Swapping the two object arguments at a call site would still compile and
        ''' silently mix up results and state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigning after the base call means the base state is already set by the time
            ' results is stored.
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_vCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_vCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_vCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object typing means a wrong cast on an element fails only at run time, not at compile
        ''' time.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' For example, starting two calls with user states 1 and 2 lets a shared handler read
        ''' e.UserState to see which one finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' If cancelled is True, the inherited RaiseExceptionIfNecessary throws
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_wCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_wCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_wCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled once by the constructor. The class declares no setter for it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handler signatures use this args type, so a subscriber to this completion event receives
        ''' exactly this class and no other.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' When exception is not Nothing, the inherited RaiseExceptionIfNecessary wraps it in a
            ' TargetInvocationException, so a reader calls that first and only then trusts the
            ' results.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_autovCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_autovCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_autovCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array's length is not checked here, so an empty array is stored as is.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Option Strict Off in this file permits late-bound use of the elements, but the
        ''' constructor itself does no conversion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are read-only on the base, so their values are fixed
            ' from this point on.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_numserieCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_numserieCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_numserieCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Independent of the arrays held by the sibling args classes; each instance holds its own
        ''' reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the other constructors in this file; only the args type differs, which
        ''' ties this class to its own completion delegate.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing cancelled as True makes Cancelled report True to handlers, whatever the
            ' results array holds.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_nungsCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_nungsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_nungsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores whatever the builder passed, including Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access keeps construction within the declaring assembly even though the class is
        ''' Public.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor does not copy the array, so the builder and this instance share it.
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_uservCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_uservCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_uservCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The elements are Object, so value types in the array arrive boxed and must be unboxed by
        ''' cast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing. The base stores it unchanged, and handlers that start several
        ''' calls with Nothing cannot tell them apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No validation links results to exception, so both can be set at once.
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_userrCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_userrCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_userrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Its contents are meaningful only when Error is Nothing and Cancelled is False.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The argument order matches every sibling constructor in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Last step. The object is complete once this reference is stored.
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_useraCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_useraCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_useraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single array holds every returned value for the call, in the order the builder placed
        ''' them.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class handles exception and cancellation state, so this constructor adds only
        ''' the results reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference. Mutating the array after raising the event changes what a
            ' handler sees.
            Me.results = results
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub belvibex_useruCompletedEventHandler(ByVal sender As Object, ByVal e As belvibex_useruCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class belvibex_useruCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same storage rule as every other args class here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Pairs with its completion delegate, whose second parameter is typed to this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs before the field assignment, as the language requires.
            MyBase.New(exception, cancelled, userState)
            ' Nothing is allowed and stored as is.
            Me.results = results
        End Sub
    End Class
    
End Namespace
