Option Strict Off
Option Explicit On

Namespace wsFactura
    
    ''' <summary>
    ''' Client of the invoicing service, with the operations this program calls: the stations, the
    ''' stations each user may work with, and each user's invoice letter and zone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsFacturacionSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsFacturacion
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each instance reads the endpoint only here, when it is built; ModGlobal.wsf is created
        ''' once, when that module's fields are first set up, so it keeps the address it found then.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from the application settings entry
            ' SIO8Seguridad_wsFactura_wsFacturacion.
            Me.Url = My.MySettings.Default.SIO8Seguridad_wsFactura_wsFacturacion
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones() As Estacion()
            ' The operation takes no parameters, so an empty array (upper bound -1) is passed.
            ' Invoke pairs the array's elements by position with this method's declared
            ' parameters, so an empty array matches an empty parameter list.
            Dim results() As Object = Me.Invoke("ListaEstaciones", New Object(-1) {})
            ' Invoke throws on a SOAP fault or a failed connection before this line runs, so the
            ' cast is reached only on a normal response, and results(0) then holds the return
            ' value.
            Return CType(results(0),Estacion())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones_Desktop", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones_Desktop(ByVal Usuario As String) As Estacion()
            Dim results() As Object = Me.Invoke("ListaEstaciones_Desktop", New Object() {Usuario})
            ' When the response carries no result element, results(0) is Nothing. CType of Nothing
            ' is Nothing, so callers then get Nothing rather than an empty array.
            Return CType(results(0),Estacion())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarPermisoEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarPermisoEstacion(ByVal Usuario As String)
            ' The operation returns nothing, so the array from Invoke is dropped. Success shows
            ' only in that no exception is thrown.
            Me.Invoke("QuitarPermisoEstacion", New Object() {Usuario})
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregaPermisoEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregaPermisoEstacion(ByVal Usuario As String, ByVal Estaciones() As Integer)
            ' The values must follow the declared parameter order, Usuario and then Estaciones,
            ' because Invoke pairs them by position with this method's signature.
            Me.Invoke("AgregaPermisoEstacion", New Object() {Usuario, Estaciones})
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuarioIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUsuarioIUG(ByVal Usuario As String) As DatosUsuarioIUG
            Dim results() As Object = Me.Invoke("ObtenerUsuarioIUG", New Object() {Usuario})
            ' A missing result also gives Nothing here rather than an exception, so a caller that
            ' reads its members must check for Nothing first.
            Return CType(results(0),DatosUsuarioIUG)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarUsuarioIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarUsuarioIUG(ByVal Usuario As String, ByVal Nombre As String, ByVal Letra As String, ByVal TodasLetras As Boolean, ByVal Zona As Integer)
            ' The five values go in the declared order. Swapping Nombre and Letra, which are both
            ' strings, would still serialize, but each would be sent under the other's name.
            Me.Invoke("AgregarUsuarioIUG", New Object() {Usuario, Nombre, Letra, TodasLetras, Zona})
        End Sub
    End Class
End Namespace
