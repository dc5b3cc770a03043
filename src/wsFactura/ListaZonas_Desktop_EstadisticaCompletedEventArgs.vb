' Holds the outcome of an asynchronous call: the raw result array, any error, the cancellation
' flag and the caller's state object. Reading Result first rethrows a stored error or
' cancellation, and only then casts the first array element to an Estacion array.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace wsFactura
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListaZonas_Desktop_EstadisticaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estacion()
            Get
                ' This throws if the call failed or was cancelled, so the cast below never runs on
                ' a missing result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Estacion())
            End Get
        End Property
    End Class
End Namespace
