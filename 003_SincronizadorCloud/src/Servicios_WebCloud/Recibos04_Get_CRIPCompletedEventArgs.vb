' Carries the outcome of an asynchronous call to its completion handler, exposing the first
' returned value as a Recibos04_Estructura once the call is known to have succeeded.
Namespace Servicios_WebCloud

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Recibos04_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Recibos04_Estructura
            Get
                ' Rethrows a failure wrapped in TargetInvocationException, or raises
                ' InvalidOperationException on cancellation, before the first element is cast.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Recibos04_Estructura)
            End Get
        End Property
    End Class

End Namespace
