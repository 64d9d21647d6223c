Option Strict On
Option Explicit On


Namespace net.azurewebsites.huananwebapi
    
    ''' <summary>
    ''' Handler signature for GetCustomerList completion; the handler receives the sender and a
    ''' GetCustomerListCompletedEventArgs whose Result holds the string answer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCustomerListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerCompletedEventArgs)
    
    ''' <summary>
    ''' Pairs a results array with the error, cancellation flag and user state kept by the
    ''' AsyncCompletedEventArgs base, so a handler checks Error or Cancelled before reading Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is ever read, so an array longer than one carries extra entries that are
        ''' ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores exception, cancelled and userState, which the base then
        ''' exposes as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws when Error is set or Cancelled is True, so Result is only reached after a
                ' successful completion.
                Me.RaiseExceptionIfNecessary
                ' An empty results array throws IndexOutOfRangeException here, and a Nothing array
                ' throws NullReferenceException; for results = {"abc"} the property returns "abc".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GetCustomerListCompletedEventArgs, used by the
    ''' GetCustomerCompletedEventHandler delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array reference rather than a copy, so Result reflects later changes
        ''' to that array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled, so a completion with both set surfaces the
                ' wrapped error.
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only for a String or Nothing in slot 0; any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorld2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference, so later changes to that array show through
            ' Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result on a call that failed or was cancelled throws here, before the
                ' results array is touched. A failure comes back wrapped in a
                ' TargetInvocationException, and a cancellation raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' The string answer is expected in slot 0. A Nothing entry returns Nothing, and a
                ' non-string entry throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape again, with Result typed as String and read from slot 0, for
    ''' HelloWorld3CompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorld3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No check is made on results here, so a bad array only fails later, when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled completion throws InvalidOperationException here even if results
                ' holds a value.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry in slot 0 returns Nothing rather than throwing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Takes HelloWorld2CompletedEventArgs, whose Result follows the slot 0 rule described on that
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub HelloWorld2CompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorld2CompletedEventArgs)
    
    ''' <summary>
    ''' Takes HelloWorld3CompletedEventArgs; a handler should test e.Error and e.Cancelled before
    ''' reading e.Result to avoid the exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub HelloWorld3CompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorld3CompletedEventArgs)
    
End Namespace
