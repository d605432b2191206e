' Wraps the outcome of each asynchronous web service call so that a completion handler can read
' it. Every class takes the raw reply array together with the error, the cancelled flag and the
' caller's user state. It passes the last three to AsyncCompletedEventArgs and keeps the array.
' Reading Result first rethrows any error or cancellation, then casts element 0 of the array to
' the call's return type. That type is a String for the NoOperativo_*_Put classes and the matching
' *_Estructura type for the Get classes. No class shares state with another, so handlers should
' check Error and Cancelled before reading Result, or be ready to catch.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    ''' <summary>
    ''' Delivers the outcome of NoOperativo_Polizas_Completa_Put to completion handlers as a String.
    ''' Error, Cancelled and UserState come from the AsyncCompletedEventArgs base.
    ''' DebuggerStepThrough makes step-into in a debugger pass over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas_Completa_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply values given at construction. Result reads only element 0, so any
        ''' further elements are ignored. The array is kept by reference and not copied, so later
        ''' writes to the caller's array show through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build the object. Result indexes results only
        ''' when exception is Nothing and cancelled is False, so a failed or cancelled call may pass
        ''' Nothing or an empty array without harm.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base exposes these as Error, Cancelled and UserState. UserState lets one handler
            ' tell apart several calls in flight that share it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Runs before the array is touched. A non-Nothing Error makes this throw
                ' TargetInvocationException with that error as InnerException. Otherwise a True
                ' Cancelled throws InvalidOperationException, so a failed call never yields a
                ' misleading value.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String follows the Visual Basic conversion rules. A String
                ' comes back unchanged, Nothing stays Nothing, and a boxed Integer 5 becomes "5".
                ' An empty array throws IndexOutOfRangeException, and a Nothing array throws
                ' NullReferenceException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the class above but typed for Polizas01_Get, so Result yields a
    ''' Polizas01_Estructura instead of a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas01_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 matters here as well. The reply must sit in the first slot for Result to
        ''' find it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas01_Estructura
            Get
                ' On a failed call this throws before the cast, so handlers never receive a
                ' half-built structure from an errored reply.
                Me.RaiseExceptionIfNecessary
                ' Unlike the String case, no text conversion happens. Element 0 must already hold
                ' a Polizas01_Estructura, or InvalidCastException is thrown once the error and
                ' cancellation checks pass.
                Return CType(Me.results(0),Polizas01_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for NoOperativo_Polizas01_Put. It sits beside
    ''' Polizas01_GetCompletedEventArgs, but where the Get side returns a structure, this one
    ''' reports a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas01_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failed or cancelled call makes this throw rather than return Nothing. A
                ' Nothing Result therefore means the reply itself held Nothing in slot 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is typed as Polizas02_Estructura. Polizas02_Get_CRIPCompletedEventArgs further down
    ''' returns the same type, so one handler body can process either reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas02_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' When exception is Nothing and cancelled is False, results must have at least one
        ''' element, or reading Result fails on index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas02_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas02_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas02_Put, read as a String through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas02_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Each read of Result repeats the check and the conversion, since nothing is
                ' cached. Every read of a failed call throws again.
                Me.RaiseExceptionIfNecessary
                ' A non-String value in slot 0 is converted rather than rejected. For example, a
                ' boxed Boolean True reads back as "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas03_Get, with Result typed as Polizas03_Estructura. Its CRIP counterpart
    ''' below shares this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas03_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments are the whole input. Nothing is validated here, so an unusable
        ''' results array only shows up when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas03_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts without conversion, so slot 0 must hold a Polizas03_Estructura.
                Return CType(Me.results(0),Polizas03_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas03_Put, exposed as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas03_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Worked case: New({"x"}, Nothing, False, token) gives Result "x" and UserState token.
        ''' New(Nothing, ex, False, token) makes Result throw TargetInvocationException wrapping ex,
        ''' and the Nothing array is never indexed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas04_Get, with Result typed as Polizas04_Estructura and shared with
    ''' Polizas04_Get_CRIPCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas04_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas04_Estructura
            Get
                ' When both an error and cancellation are reported, the error wins, because the
                ' base checks Error before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A wrong type in slot 0 raises InvalidCastException here, not in the constructor.
                Return CType(Me.results(0),Polizas04_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas04_Put as a String, with the same error-first rule as the
    ''' other Put results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas04_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The caller keeps ownership of results. Since it is stored by reference, changing it
        ''' after construction changes what Result returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas05_Get, with Result typed as Polizas05_Estructura. The same type comes
    ''' back from Polizas05_Get_CRIPCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas05_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas05_Estructura
            Get
                ' Handlers that test Error and Cancelled first can read Result without a Try
                ' block.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas05_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas05_Put as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas05_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 goes through String conversion, so numbers and booleans arrive as their
                ' text form and Nothing passes through as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas06_Get, with Result typed as Polizas06_Estructura and shared with the
    ''' Polizas06 CRIP variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas06_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas06_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must already be a Polizas06_Estructura, because no conversion is
                ' attempted.
                Return CType(Me.results(0),Polizas06_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas06_Put, delivered as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas06_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As with the other classes, exception, cancelled and userState go straight to the base,
        ''' and only results is kept locally.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas07_Get, with Result typed as Polizas07_Estructura, the same type its CRIP
    ''' counterpart uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas07_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas07_Estructura
            Get
                ' A cancelled call throws InvalidOperationException here even if slot 0 was
                ' filled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas07_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas07_Put as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas07_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty but non-Nothing array gives IndexOutOfRangeException here once the
                ' error checks pass.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas08_Get, the last of the numbered Polizas Get results, with Result typed as
    ''' Polizas08_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas08_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas08_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Any type other than Polizas08_Estructura in slot 0 raises InvalidCastException.
                Return CType(Me.results(0),Polizas08_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Polizas08_Put, read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Polizas08_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base keeps userState unchanged and returns it as UserState, whatever object the
        ''' caller passed, including Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Polizas_Completa_Get_CRIP, with Result typed as Polizas_Completa_Estructura. That
    ''' type differs from the numbered Polizas structures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas_Completa_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas_Completa_Estructura
            Get
                ' This is the same error-first gate as every other class here, so a failed CRIP
                ' call never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a Polizas_Completa_Estructura for the cast to succeed.
                Return CType(Me.results(0),Polizas_Completa_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas01, returning the same Polizas01_Estructura as
    ''' Polizas01_GetCompletedEventArgs, so both paths hand handlers one type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas01_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas01_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' No conversion is attempted, so a mismatched type in slot 0 throws
                ' InvalidCastException.
                Return CType(Me.results(0),Polizas01_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas02, typed as Polizas02_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas02_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As elsewhere, a successful call must put its reply at index 0 of results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas02_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas02_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas03, with Result typed as Polizas03_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas03_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas03_Estructura
            Get
                ' Error takes precedence over cancellation in this check.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas03_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas04, typed as Polizas04_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas04_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas04_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Repeated reads redo the cast and return whatever slot 0 holds at that moment.
                Return CType(Me.results(0),Polizas04_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas05, with Result typed as Polizas05_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas05_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create these, through this Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas05_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas05_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas06, typed as Polizas06_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas06_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas06_Estructura
            Get
                ' A handler that skips the Error check gets TargetInvocationException here, with
                ' the real failure in InnerException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Polizas06_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas07, with Result typed as Polizas07_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas07_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas07_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to Polizas07_Estructura directly, and extra slots are ignored.
                Return CType(Me.results(0),Polizas07_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Polizas08, typed as Polizas08_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Polizas08_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Polizas08_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong type in slot 0 surfaces as InvalidCastException here rather than at
                ' construction.
                Return CType(Me.results(0),Polizas08_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Recibos_Completa_Get, with Result typed as Recibos_Completa_Estructura.
    ''' Recibos_Completa_Get_CRIPCompletedEventArgs returns the same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos_Completa_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos_Completa_Estructura
            Get
                ' Same gate as the Polizas classes: error first, then cancellation, then the cast.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must already be a Recibos_Completa_Estructura.
                Return CType(Me.results(0),Recibos_Completa_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Recibos_Completa_Put, exposed as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Recibos_Completa_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Values that are not strings are converted to text, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Recibos01_Get, with Result typed as Recibos01_Estructura, shared with its CRIP
    ''' counterpart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos01_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos01_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' No conversion is attempted, so a mismatched slot 0 throws InvalidCastException.
                Return CType(Me.results(0),Recibos01_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Recibos01_Put as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Recibos01_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results is stored without a copy, so the caller should not reuse the array for another
        ''' call while this object is still being read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Recibos02_Get, with Result typed as Recibos02_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos02_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos02_Estructura
            Get
                ' Reading Result on a cancelled call throws InvalidOperationException, so handlers
                ' should test Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Recibos02_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Recibos02_Put, read as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Recibos02_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' For example, a boxed Decimal in slot 0 comes back as its text form under the
                ' current culture, following Visual Basic String conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Recibos03_Get, with Result typed as Recibos03_Estructura, the same type as the
    ''' Recibos03 CRIP variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos03_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos03_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must be a Recibos03_Estructura, or the cast fails.
                Return CType(Me.results(0),Recibos03_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Recibos03_Put as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Recibos03_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Any error recorded at construction resurfaces here as TargetInvocationException,
                ' on every read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of Recibos04_Get, the last numbered Recibos Get result, with Result typed as
    ''' Recibos04_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos04_GetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos04_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' A mismatched type in slot 0 raises InvalidCastException.
                Return CType(Me.results(0),Recibos04_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of NoOperativo_Recibos04_Put, delivered as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoOperativo_Recibos04_PutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' When cancelled is True, Result throws regardless of what results holds, so the array may
        ''' be left empty.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Recibos_Completa, returning the same Recibos_Completa_Estructura as the
    ''' plain Get result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos_Completa_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos_Completa_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast needs a Recibos_Completa_Estructura in slot 0.
                Return CType(Me.results(0),Recibos_Completa_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Recibos01, typed as Recibos01_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos01_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos01_Estructura
            Get
                ' Same error-first gate as every class in this namespace.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Recibos01_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Recibos02, with Result typed as Recibos02_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos02_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos02_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' Only slot 0 is read, and it is cast without conversion.
                Return CType(Me.results(0),Recibos02_Estructura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CRIP variant for Recibos03, typed as Recibos03_Estructura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recibos03_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Recibos03_Estructura
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong type in slot 0 throws InvalidCastException after the error and
                ' cancellation checks pass.
                Return CType(Me.results(0),Recibos03_Estructura)
            End Get
        End Property
    End Class
    
End Namespace
