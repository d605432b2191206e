' Holds the results of asynchronous web-service calls once they complete, with one class per
' operation. Each class passes the error, the cancellation flag and the user state to
' AsyncCompletedEventArgs, and keeps the call's raw values in an object array. Each read-only
' property returns one slot of that array, converted to String or Double. Every getter first calls
' RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of returning values. The
' index each property reads must match the position where the creator of the array put that value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Mundo_SMS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendsmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of one completed sendsms call, kept by position: 0 is the result, 1
        ''' the sms id, 2 the description, 3 the cost and 4 the balance.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in the same assembly can build this object. The getters below need at least
        ''' five slots, so a shorter array makes them fail.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores exception and cancelled, and RaiseExceptionIfNecessary later
            ' reads them, so getters can report a failed or cancelled call.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as given, and no length or type check happens here, so
            ' a bad array shows up only when a property is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, before any slot is touched.
                Me.RaiseExceptionIfNecessary
                ' CType to String turns a Nothing slot into Nothing. A slot holding a non-string
                ' value throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sms_id() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property description_text() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The description is slot 2 here because the sms id takes slot 1. In
                ' quotesmsCompletedEventArgs the same name reads slot 1.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property coste() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Visual Basic's CType from Object to Double gives 0 for a Nothing slot and parses
                ' a numeric string. A value that isn't numeric throws InvalidCastException.
                Return CType(Me.results(3),Double)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property saldo() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' The balance is the last slot, index 4. An array of only four elements makes this
                ' getter throw IndexOutOfRangeException even when the call succeeded.
                Return CType(Me.results(4),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class quotesmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots for a quote: result, description, cost and balance. There is no sms id, so
        ''' every later index is one lower than in sendsmsCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property description_text() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the description here. Copying the index from the sendsms class
                ' would return the wrong field.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property coste() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Cost sits at index 2 and is converted with the same Double rules as in
                ' sendsmsCompletedEventArgs.
                Return CType(Me.results(2),Double)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property saldo() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' The balance is the highest slot, index 3, so this class needs an array of at
                ' least four elements.
                Return CType(Me.results(3),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getreportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four string slots for a report: result, sms id, then two lists at indexes 2 and 3. No
        ''' numeric conversion happens in this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sms_id() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property list_ok() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' list_ok and list_ko come back as single strings. Any splitting of them into
                ' items is left to the caller.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property list_ko() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class scheduled_sendingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only three slots are read here: result, sms id and description. Every one of them is
        ''' converted to String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sms_id() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property description_text() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The description is the last slot, index 2, so an array of three elements is
                ' enough for this class.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendsms_certCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same five-slot layout as sendsmsCompletedEventArgs, so code reading either class can use
        ''' the same indexes for the same fields.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sms_id() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property description_text() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property coste() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Cost at index 3 and balance at index 4 use the same Double conversion as in the
                ' sendsms class.
                Return CType(Me.results(3),Double)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property saldo() As Double
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendcallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Six slots: result, description, call id, cost, credit and a trailing string. Unlike the
        ''' SMS classes, description comes before the id.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property description_text() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property callid() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The call id is at index 2, after the description, not at index 1 as the SMS id
                ' is in the other classes.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property cost() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Cost and credit are Double slots at indexes 3 and 4. A Nothing slot reads as 0.
                Return CType(Me.results(3),Double)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property credit() As Double
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),Double)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property other() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The last slot, index 5, is read as a string, so this class needs an array of at
                ' least six elements.
                Return CType(Me.results(5),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getreport_callCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three string slots: result, cost and a result string. Here cost is String, not Double,
        ''' so no numeric parsing happens.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property cost() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Because cost is returned as text here, a caller that needs a number must convert
                ' it. In sendcallCompletedEventArgs the same name is already a Double.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property str_result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The last slot is index 2, so a three-element array covers every getter in this
                ' class.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
End Namespace
