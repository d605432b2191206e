' Each class carries the outcome of one asynchronous operation to its completion handler, as a
' subclass of AsyncCompletedEventArgs. Whoever creates an instance passes an object array of
' results together with the exception, the cancelled flag and the caller's state token; the base
' class keeps the last three and the subclass keeps the array. Reading Result first runs the base
' class's error and cancellation check and throws if either is set, so handlers should look at
' Error or Cancelled before reading Result. Only element 0 of the array is read, and it is cast to
' the operation's return type: a String for some operations and a structure type for others.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Extornos02_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds every value the finished operation produced, but only element 0 is ever read, by
        ''' Result, so any extra elements are carried and ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can create these arguments; the array is not
        ''' checked here, so Nothing or an empty array is accepted and fails only later, when Result
        ''' is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Checked before the array is touched: if Error is set, the base throws a
                ' TargetInvocationException that wraps that error, and if Cancelled is true it
                ' throws an InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String converts rather than only casting: a boxed Integer
                ' 42 in slot 0 comes back as "42", and Nothing comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos03_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout as the other argument classes in this namespace; the structure
        ''' that Result hands out sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New must be the first statement of a VB constructor, so the error, the cancel
            ' flag and the user state reach the base before the results array is stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recibos03_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' An object of any type other than Recibos03_Estructura in slot 0 makes this cast
                ' throw InvalidCastException instead of returning a value.
                Return CType(Me.results(0),Recibos03_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Extornos03_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array reference is stored as given, not copied, so if its creator later writes into
        ''' that same array, Result returns the new contents.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Worked case: exception is a timeout error and results is Nothing. Result throws
                ' a TargetInvocationException whose InnerException is that timeout, and the null
                ' array below is never reached.
                Me.RaiseExceptionIfNecessary
                ' Reached only when the call neither failed nor was cancelled; an empty array here
                ' throws IndexOutOfRangeException rather than returning Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos04_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private and assigned only in the constructor, so after construction this field keeps
        ''' pointing at the same array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState passes through untouched, so a caller that started several requests can use
        ''' the base's UserState to tell which request this completion belongs to.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recibos04_Estructura
            Get
                ' Runs on every read, so Result throws each time it is read for a failed or
                ' cancelled call, not just the first time.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 as Recibos04_Estructura; Extornos04_Get_CRIPCompletedEventArgs
                ' further down returns this same type.
                Return CType(Me.results(0),Recibos04_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Extornos04_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This operation's reply is text, but the slot holds it as Object until Result converts
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' cancelled and exception are separate arguments; when both are set, the base check raises
        ''' for the error first and never reaches the cancellation case.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A completion with cancelled False and exception Nothing passes this check
                ' without throwing.
                Me.RaiseExceptionIfNecessary
                ' If slot 0 holds Nothing, the property returns Nothing, so a handler must check
                ' Error rather than the string to tell an empty reply from a failure.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos_Completa_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first element of this array is the Extornos_Completa_Estructura result; nothing else
        ''' in the array is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Adds no state beyond the array: Error, Cancelled and UserState all come from
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Extornos_Completa_Estructura
            Get
                ' Worked case: cancelled True and exception Nothing; this line throws
                ' InvalidOperationException and the cast below is skipped.
                Me.RaiseExceptionIfNecessary
                ' Unlike the numbered Extornos classes, this one casts to
                ' Extornos_Completa_Estructura, so handlers for this operation receive that type.
                Return CType(Me.results(0),Extornos_Completa_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos01_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries a Recibos01_Estructura.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the array is kept on this class; the base class owns the other three arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recibos01_Estructura
            Get
                ' Stops a handler from reading a missing value after a failed or cancelled
                ' operation.
                Me.RaiseExceptionIfNecessary
                ' With results = {Nothing}, no error and no cancellation, this cast yields Nothing
                ' rather than throwing.
                Return CType(Me.results(0),Recibos01_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos02_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' None of these classes shares a base other than AsyncCompletedEventArgs, so a change to
        ''' how results are stored has to be repeated in each one.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored once the base constructor has run, so the array is in place before the object
            ' is handed to any handler.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recibos02_Estructura
            Get
                ' Throws nothing when Error is Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' The cast target is Recibos02_Estructura, so slot 0 must hold exactly that type
                ' or Nothing.
                Return CType(Me.results(0),Recibos02_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos03_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shape matches Extornos03_GetCompletedEventArgs higher up; both carry a
        ''' Recibos03_Estructura in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps exception, cancelled and userState; this class adds nothing besides
            ' the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recibos03_Estructura
            Get
                ' Failed or cancelled completions stop here, so the cast below only sees arrays
                ' from successful calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Recibos03_Estructura type as the other Extornos03 arguments, so
                ' a handler written for one reads the other's Result the same way.
                Return CType(Me.results(0),Recibos03_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Extornos04_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the Recibos04_Estructura result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Because the constructor is Friend, code outside the assembly can read these
            ' arguments but cannot build its own instance.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recibos04_Estructura
            Get
                ' Throws before indexing, so when the array is Nothing after an error, the handler
                ' sees the wrapped error rather than a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' Same result type as Extornos04_GetCompletedEventArgs higher up.
                Return CType(Me.results(0),Recibos04_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Companias_Completa_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the returned Companias_Completa_Estructura at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results is not validated, so a Nothing or too-short array shows up only when Result is
        ''' read on a successful completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Companias_Completa_Estructura
            Get
                ' Re-checked every time Result is read, not cached.
                Me.RaiseExceptionIfNecessary
                ' Companias_Completa_Get_CRIPCompletedEventArgs, further down, returns this same
                ' type.
                Return CType(Me.results(0),Companias_Completa_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Companias_Completa_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this operation the reply is a String, held as Object in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception and cancelled flag given here decide whether Result returns a value or
        ''' throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Worked case: exception Nothing, cancelled False, results {"abc"}; this check
                ' passes and the next line returns "abc".
                Me.RaiseExceptionIfNecessary
                ' A String already in slot 0 is returned unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Companias01_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the Companias01_Estructura value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps all four inputs: three in the base, the array here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Companias01_Estructura
            Get
                ' Throws when the operation ended in an error or was cancelled, and the array is
                ' never read.
                Me.RaiseExceptionIfNecessary
                ' Anything other than a Companias01_Estructura or Nothing in slot 0 raises
                ' InvalidCastException here.
                Return CType(Me.results(0),Companias01_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Companias01_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The text reply sits in slot 0 of this array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base call comes first, as VB requires for a constructor that calls MyBase.New.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The Exception thrown here carries the original failure as its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, with no exception.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Companias02_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the Companias02_Estructura value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing; it is only passed on to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Companias02_Estructura
            Get
                ' Worked case: exception set and cancelled True; the error wins and
                ' TargetInvocationException is thrown.
                Me.RaiseExceptionIfNecessary
                ' Cast to Companias02_Estructura, the same type
                ' Companias02_Get_CRIPCompletedEventArgs returns.
                Return CType(Me.results(0),Companias02_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Companias02_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array's first entry is the operation's string reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' No copy of the array is made; the reference passed in is what Result later indexes.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that only tests Result, without checking Error, gets an exception on
                ' failure instead of a value.
                Me.RaiseExceptionIfNecessary
                ' A boxed number in slot 0 is converted to its text form, not rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Companias_Completa_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is a Companias_Completa_Estructura.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled reaches the base here and is what makes the check in Result throw
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Companias_Completa_Estructura
            Get
                ' Guards the cast below against arrays left empty by a failed call.
                Me.RaiseExceptionIfNecessary
                ' Same result type as Companias_Completa_GetCompletedEventArgs, so either class's
                ' Result fits the same variable.
                Return CType(Me.results(0),Companias_Completa_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Companias01_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' First slot holds the Companias01_Estructura result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base constructor receives error, cancel flag and state; this class stores only the
            ' array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Companias01_Estructura
            Get
                ' Throws if the operation failed or was cancelled; otherwise it returns and the
                ' cast runs.
                Me.RaiseExceptionIfNecessary
                ' Matches the result type of Companias01_GetCompletedEventArgs.
                Return CType(Me.results(0),Companias01_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Companias02_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 carries the Companias02_Estructura value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Whatever exception is passed here becomes the base's Error, which Result checks
            ' before returning anything.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Companias02_Estructura
            Get
                ' With no error and no cancellation, this line passes and the property returns
                ' slot 0.
                Me.RaiseExceptionIfNecessary
                ' An array such as {Nothing} yields Nothing here, not an exception.
                Return CType(Me.results(0),Companias02_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Ramos_Completo_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This operation's result is held as a String, not as a structure type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Inputs are stored exactly as given; no defaults are filled in.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error comes first: TargetInvocationException if an exception was given,
                ' otherwise InvalidOperationException if cancelled.
                Me.RaiseExceptionIfNecessary
                ' Unlike most operations whose arguments return a structure, this one returns its
                ' reply as a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Ramos_Completo_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element of this array is used, as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' exception Nothing here means Result will not throw for an error.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' For a cancelled call, this throws even if the array already holds a value.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to String; an object that cannot be converted raises
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Cobertura_Completo_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds this operation's reply as an Object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The state token given here is returned unchanged through the base's UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If exception and cancelled were both left unset, execution continues to the cast
                ' below.
                Me.RaiseExceptionIfNecessary
                ' This Get operation returns a String, like Ramos_Completo_GetCompletedEventArgs
                ' above.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Cobertura_Completo_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the string reply at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the completion state in the base class, which Result relies on.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Worked case: exception Nothing, cancelled True, results {"abc"}; Result throws
                ' InvalidOperationException and "abc" is never returned.
                Me.RaiseExceptionIfNecessary
                ' A successful call with results {Nothing} returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes_Completa_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the SubAgentes_Completa_Estructura value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB needs the base call first; the array is assigned only after it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes_Completa_Estructura
            Get
                ' This check is the only thing standing between a failed call and the read of slot
                ' 0.
                Me.RaiseExceptionIfNecessary
                ' SubAgentes_Completa_Get_CRIPCompletedEventArgs, further down, returns this same
                ' type.
                Return CType(Me.results(0),SubAgentes_Completa_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_SubAgentes_Completa_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The string reply is the array's first element.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, cancel flag and user state go to the base.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Errors surface wrapped in TargetInvocationException; read InnerException to get
                ' the original.
                Me.RaiseExceptionIfNecessary
                ' Extra elements after slot 0 have no effect on what is returned.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes01_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the SubAgentes01_Estructura result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Nothing beyond the four arguments is recorded.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes01_Estructura
            Get
                ' Cancellation is reported as InvalidOperationException, which a handler can catch
                ' separately from the wrapped error.
                Me.RaiseExceptionIfNecessary
                ' Same type as SubAgentes01_Get_CRIPCompletedEventArgs returns.
                Return CType(Me.results(0),SubAgentes01_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_SubAgentes01_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a single string reply in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception argument decides whether Result throws TargetInvocationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' No result is returned for a failed call, even if the array holds one.
                Me.RaiseExceptionIfNecessary
                ' A non-string value in slot 0 is converted to text where VB conversion allows it,
                ' for example 7 becomes "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes02_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' First slot is the SubAgentes02_Estructura value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base receives completion state; the array is kept on this class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes02_Estructura
            Get
                ' Throws before slot 0 is read when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' An unexpected type in slot 0 raises InvalidCastException here.
                Return CType(Me.results(0),SubAgentes02_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_SubAgentes02_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply text sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs before the results field is assigned.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When nothing failed and nothing was cancelled, this is a no-op.
                Me.RaiseExceptionIfNecessary
                ' Result may be Nothing on a successful call if slot 0 held Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes03_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the SubAgentes03_Estructura value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' cancelled passed as True here makes every later read of Result throw.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes03_Estructura
            Get
                ' Error takes priority over cancellation in this check.
                Me.RaiseExceptionIfNecessary
                ' The same type is returned by SubAgentes03_Get_CRIPCompletedEventArgs.
                Return CType(Me.results(0),SubAgentes03_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_SubAgentes03_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 matters: the string reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Exception, flag and state are kept by AsyncCompletedEventArgs, not by this class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A Nothing or empty array is harmless as long as this check throws first.
                Me.RaiseExceptionIfNecessary
                ' An empty array on a successful call throws IndexOutOfRangeException at this
                ' index.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes_Completa_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a SubAgentes_Completa_Estructura.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The array is not checked; its length matters only when Result is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes_Completa_Estructura
            Get
                ' Worked case: exception given and results Nothing; the wrapped exception is
                ' thrown, so the null array is never indexed.
                Me.RaiseExceptionIfNecessary
                ' Returns the same type as SubAgentes_Completa_GetCompletedEventArgs.
                Return CType(Me.results(0),SubAgentes_Completa_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes01_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the SubAgentes01_Estructura value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Because the constructor is Friend, only code in the same assembly can supply these
            ' values.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes01_Estructura
            Get
                ' Passing this check means Error is Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' Same result type as SubAgentes01_GetCompletedEventArgs above.
                Return CType(Me.results(0),SubAgentes01_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes02_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' First element is the SubAgentes02_Estructura result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores completion state; this class stores only the results array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes02_Estructura
            Get
                ' A handler catching exceptions here sees TargetInvocationException for errors and
                ' InvalidOperationException for cancellation.
                Me.RaiseExceptionIfNecessary
                ' Matches SubAgentes02_GetCompletedEventArgs in result type.
                Return CType(Me.results(0),SubAgentes02_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class SubAgentes03_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SubAgentes03_Estructura value at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState goes unchanged to the base.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubAgentes03_Estructura
            Get
                ' Each read repeats this check; a cancelled completion never yields a value.
                Me.RaiseExceptionIfNecessary
                ' Same type as SubAgentes03_GetCompletedEventArgs returns.
                Return CType(Me.results(0),SubAgentes03_Estructura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Colectivos_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is an Estructura_Colectivos.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Completion state goes to the base before the array is stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estructura_Colectivos
            Get
                ' Throws for a failed or cancelled operation, so the cast below runs only for
                ' successful ones.
                Me.RaiseExceptionIfNecessary
                ' Casts to Estructura_Colectivos; a different type in slot 0 throws
                ' InvalidCastException.
                Return CType(Me.results(0),Estructura_Colectivos)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Colectivos_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The string reply is element 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception passed here is what InnerException carries if Result throws.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' With cancelled True and no error, this throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when slot 0 is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Decesos_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Estructura_Decesos value in its first slot.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base call first; the array is stored after it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estructura_Decesos
            Get
                ' Exceptions from here mean the operation failed or was cancelled, not that slot 0
                ' was bad.
                Me.RaiseExceptionIfNecessary
                ' An array such as {Nothing} returns Nothing through this cast.
                Return CType(Me.results(0),Estructura_Decesos)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class NoOperativo_Decesos_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first element is the string reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState on the base come from these three arguments.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Checked before the array is read, so an empty array after a failure does not
                ' mask the real error.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to String, with VB conversion rules for non-string values.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Class Lesiones_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the Estructura_Lesiones value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The array is not validated; a Nothing array fails only on a successful read of
            ' Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estructura_Lesiones
            Get
                ' Throws on error or cancellation, so the cast below does not run for those.
                Me.RaiseExceptionIfNecessary
                ' Anything other than an Estructura_Lesiones or Nothing in slot 0 makes this cast
                ' throw InvalidCastException.
                Return CType(Me.results(0),Estructura_Lesiones)
            End Get
        End Property
    End Class
    
End Namespace
