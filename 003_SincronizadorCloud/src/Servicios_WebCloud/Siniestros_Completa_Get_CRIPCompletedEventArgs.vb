' Carries the outcome of an asynchronous call to its completion handler; Result yields the first
' returned value as Siniestros_Completa_Estructura, the same type and slot that
' Siniestros_Completa_GetCompletedEventArgs reads.
Namespace Servicios_WebCloud

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Siniestros_Completa_Get_CRIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Siniestros_Completa_Estructura
            Get
                ' A handler should check Error and Cancelled first, since this call throws when
                ' either is set.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Siniestros_Completa_Estructura)
            End Get
        End Property
    End Class

End Namespace
