Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsLanbeto
    
    ''' <summary>
    ''' A SOAP client for one service binding. Each service operation appears three ways: a blocking
    ''' method that calls Invoke, two XAsync overloads that call InvokeAsync, and a private OnX
    ''' callback that turns the completion into the XCompleted event. DebuggerStepThrough makes the
    ''' debugger step over these members. DesignerCategory("code") keeps the designer from opening
    ''' the class as a component. The binding name in WebServiceBinding ties the SoapDocumentMethod
    ''' attributes below to one binding. An instance keeps its Url, its credential mode and its
    ''' pending asynchronous calls from one call to the next.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsLanbeToSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsLanbeTo
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached completion delegate per operation. Each stays Nothing until the first
        ''' asynchronous call of its operation and is reused for every later call.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for ObtenerVersionAsync. Once the first ObtenerVersionAsync call has
        ''' run, it points at OnObtenerVersionOperationCompleted.
        ''' </summary>
        Private ObtenerVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set by the first GuardaBitacoraVersionAsync call to
        ''' OnGuardaBitacoraVersionOperationCompleted, and read only inside that method.
        ''' </summary>
        Private GuardaBitacoraVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ObtenerActualizacionesAsync. It is separate from the Hist, V2 and V3
        ''' fields, so those completions do not share a delegate.
        ''' </summary>
        Private ObtenerActualizacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnObtenerCamposReestriccionesOperationCompleted after the first
        ''' ObtenerCamposReestriccionesAsync call.
        ''' </summary>
        Private ObtenerCamposReestriccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MarcarDescargadoAsync, created lazily in that method.
        ''' </summary>
        Private MarcarDescargadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MarcarInstaladoAsync, created lazily in that method.
        ''' </summary>
        Private MarcarInstaladoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MarcarReinstalarAsync. It stays Nothing until that method first runs.
        ''' </summary>
        Private MarcarReinstalarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MarcarProcesandoAsync. It stays Nothing until that method first runs.
        ''' </summary>
        Private MarcarProcesandoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MarcarErrorAsync. It points at OnMarcarErrorOperationCompleted once set.
        ''' </summary>
        Private MarcarErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for QuitarProcesandoAsync. It points at OnQuitarProcesandoOperationCompleted
        ''' once set.
        ''' </summary>
        Private QuitarProcesandoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ValidaProcesadoAsync. Only that method assigns and reads it.
        ''' </summary>
        Private ValidaProcesadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerActualizacionesHistAsync. Only that method assigns and reads it.
        ''' </summary>
        Private ObtenerActualizacionesHistOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerActualizacionesV2Async, bound to
        ''' OnObtenerActualizacionesV2OperationCompleted on first use.
        ''' </summary>
        Private ObtenerActualizacionesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerActualizacionesV3Async, bound to
        ''' OnObtenerActualizacionesV3OperationCompleted on first use.
        ''' </summary>
        Private ObtenerActualizacionesV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerRutasActualizacionesAsync, set on its first call.
        ''' </summary>
        Private ObtenerRutasActualizacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for AutentificarDominioLoginAsync, set on its first call.
        ''' </summary>
        Private AutentificarDominioLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EjecutarReporteAsync. It is kept apart from the EjecutarReporte2 field
        ''' because the two operations raise different events.
        ''' </summary>
        Private EjecutarReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EjecutarReporte2Async, bound to OnEjecutarReporte2OperationCompleted.
        ''' </summary>
        Private EjecutarReporte2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerReportesAsync, bound to OnObtenerReportesOperationCompleted.
        ''' </summary>
        Private ObtenerReportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerReportes2Async, bound to OnObtenerReportes2OperationCompleted.
        ''' </summary>
        Private ObtenerReportes2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerReportesXUsuarioAsync, assigned lazily there.
        ''' </summary>
        Private ObtenerReportesXUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerModulosAsync, assigned lazily there.
        ''' </summary>
        Private ObtenerModulosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerRolesAsync, assigned lazily there.
        ''' </summary>
        Private ObtenerRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerUsuariosAsync, assigned lazily there.
        ''' </summary>
        Private ObtenerUsuariosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for BuscarUsuarioAsync. It points at OnBuscarUsuarioOperationCompleted once
        ''' set.
        ''' </summary>
        Private BuscarUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for BuscarRolesAsync. It points at OnBuscarRolesOperationCompleted once set.
        ''' </summary>
        Private BuscarRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerPermisosAsync. It is not shared with ObtenerPermisosEspecialesAsync,
        ''' which has its own field.
        ''' </summary>
        Private ObtenerPermisosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerUsuariosXRolAsync, set on first use.
        ''' </summary>
        Private ObtenerUsuariosXRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CrearRolAsync, set on first use.
        ''' </summary>
        Private CrearRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CrearUsuarioAsync, set on first use.
        ''' </summary>
        Private CrearUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Modifica_UsuarioAsync, set on first use.
        ''' </summary>
        Private Modifica_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EliminaRolAsync, bound to OnEliminaRolOperationCompleted.
        ''' </summary>
        Private EliminaRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ModificaRolAsync, bound to OnModificaRolOperationCompleted.
        ''' </summary>
        Private ModificaRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Actualiza_PermisosAsync, bound to OnActualiza_PermisosOperationCompleted.
        ''' </summary>
        Private Actualiza_PermisosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ActualizaPermisosReportesAsync, bound to
        ''' OnActualizaPermisosReportesOperationCompleted.
        ''' </summary>
        Private ActualizaPermisosReportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for BorrarPermisosReportesAsync. Only that method writes it.
        ''' </summary>
        Private BorrarPermisosReportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerTodosModulosAsync. Only that method writes it.
        ''' </summary>
        Private ObtenerTodosModulosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerTodosModulosLikeAsync. Only that method writes it.
        ''' </summary>
        Private ObtenerTodosModulosLikeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GuardarPermisosEspecialesAsync, created on its first call.
        ''' </summary>
        Private GuardarPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GuardarTiposPermisosEspecialesAsync, created on its first call.
        ''' </summary>
        Private GuardarTiposPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CrearModuloAsync, created on its first call.
        ''' </summary>
        Private CrearModuloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EditarModuloAsync, created on its first call.
        ''' </summary>
        Private EditarModuloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CrearReporteAsync. It points at OnCrearReporteOperationCompleted once set.
        ''' </summary>
        Private CrearReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EditarReporteAsync. It points at OnEditarReporteOperationCompleted once
        ''' set.
        ''' </summary>
        Private EditarReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DatosAsync. It points at OnDatosOperationCompleted once set.
        ''' </summary>
        Private DatosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerLoginAsync, assigned on first use.
        ''' </summary>
        Private ObtenerLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerParametrosAsync, assigned on first use.
        ''' </summary>
        Private ObtenerParametrosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerConexionesAsync, assigned on first use.
        ''' </summary>
        Private ObtenerConexionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CrearConexionAsync, assigned on first use.
        ''' </summary>
        Private CrearConexionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EditarConexionAsync, assigned on first use.
        ''' </summary>
        Private EditarConexionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ActualizacionAsync. It is distinct from the ObtenerActualizaciones fields.
        ''' </summary>
        Private ActualizacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerPermisosEspecialesAsync, bound lazily.
        ''' </summary>
        Private ObtenerPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ObtenerTiposPermisosEspecialesAsync, bound lazily.
        ''' </summary>
        Private ObtenerTiposPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ValidaModuloAsync, bound lazily.
        ''' </summary>
        Private ValidaModuloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are on because the constructor found a local
        ''' endpoint. It becomes True when the endpoint was not local at construction, or as soon as
        ''' the caller assigns UseDefaultCredentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Beyond Url, UseDefaultCredentials and the explicit flag, every setting keeps the
        ''' SoapHttpClientProtocol default after construction. A caller who needs other credentials
        ''' or a different timeout sets them on the instance before the first call.
        ''' </summary>
        Public Sub New()
            ' The base constructor must run first, because the Url setter called next reads
            ' MyBase.Url and may write MyBase.UseDefaultCredentials.
            MyBase.New
            ' The endpoint comes from the application settings entry
            ' SIO8Seguridad_wsLanbeto_wsLanbeTo. To point the client elsewhere, change that setting or
            ' assign Url after construction. This assignment already runs through the shadowed Url
            ' setter below.
            Me.Url = My.MySettings.Default.SIO8Seguridad_wsLanbeto_wsLanbeTo
            ' Only a localhost endpoint on port 1024 or above counts as local. For such an
            ' endpoint the request carries the default credentials of the current security
            ' context.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed UseDefaultCredentials property, not
                ' MyBase. That setter marks the choice as made by the caller, which is why the
                ' flag has to be cleared again by the next statement.
                Me.UseDefaultCredentials = true
                ' This must come after the assignment above it. It records that default
                ' credentials were switched on only because the endpoint is local. Because of
                ' that, the Url setter may switch them off again if the client is pointed at
                ' another host.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' The flag is marked explicit so that later Url changes never alter
                ' UseDefaultCredentials for a client that started with a non-local endpoint.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property is declared Shadows, not Overrides. Its credential handling runs only when
        ''' Url is set through a wsLanbeTo reference. Code that holds the object as
        ''' SoapHttpClientProtocol or WebClientProtocol sets the base Url directly and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reading has no side effects. It returns whatever the base holds, including a
                ' value written through a base-class reference that bypassed the setter below.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three conditions hold: the current
                ' URL is local, nobody set UseDefaultCredentials explicitly, and the new URL is
                ' not local. For example, moving from localhost on port 8080 to a remote host
                ' clears them. Moving from a remote host back to localhost leaves them as they
                ' are, because this setter never switches them back on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so that useDefaultCredentialsSetExplicitly stays
                    ' False. Going through Me would record an explicit choice the caller never
                    ' made.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new value is stored only after the check, because the check reads the old
                ' URL from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also declared Shadows, so only assignments made through a wsLanbeTo reference mark the
        ''' choice as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value, so it reflects changes made by the constructor or the
                ' Url setter as well as by callers.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base property is the one the request actually uses. The shadowing property
                ' only adds the bookkeeping on the next line.
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, False included. From then on, changing Url
                ' never touches UseDefaultCredentials again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completed events are raised only for calls started with the matching XAsync method,
        ''' never for the blocking methods. InvokeAsync posts the completion through the
        ''' SynchronizationContext that was current when the call began. A call started on a Windows
        ''' Forms UI thread therefore raises its event on that thread.
        ''' </summary>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerVersionOperationCompleted. Its args wrap the raw Results array, whose
        ''' index 0 holds the VersionApp on success.
        ''' </summary>
        Public Event ObtenerVersionCompleted As ObtenerVersionCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnGuardaBitacoraVersionOperationCompleted. On success the Boolean result sits
        ''' at index 0 of the wrapped Results.
        ''' </summary>
        Public Event GuardaBitacoraVersionCompleted As GuardaBitacoraVersionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ObtenerActualizacionesAsync only. The Hist, V2 and V3 variants each have
        ''' their own event.
        ''' </summary>
        Public Event ObtenerActualizacionesCompleted As ObtenerActualizacionesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerCamposReestriccionesOperationCompleted with the clsCampoReestriccion
        ''' array wrapped in its args.
        ''' </summary>
        Public Event ObtenerCamposReestriccionesCompleted As ObtenerCamposReestriccionesCompletedEventHandler
        
        ''' <summary>
        ''' Raised with plain AsyncCompletedEventArgs, because MarcarDescargado returns no value.
        ''' </summary>
        Public Event MarcarDescargadoCompleted As MarcarDescargadoCompletedEventHandler
        
        ''' <summary>
        ''' Raised with plain AsyncCompletedEventArgs, because MarcarInstalado returns no value.
        ''' </summary>
        Public Event MarcarInstaladoCompleted As MarcarInstaladoCompletedEventHandler
        
        ''' <summary>
        ''' MarcarReinstalar returns nothing, so this event carries only AsyncCompletedEventArgs.
        ''' </summary>
        Public Event MarcarReinstalarCompleted As MarcarReinstalarCompletedEventHandler
        
        ''' <summary>
        ''' MarcarProcesando returns nothing, so this event carries only AsyncCompletedEventArgs.
        ''' </summary>
        Public Event MarcarProcesandoCompleted As MarcarProcesandoCompletedEventHandler
        
        ''' <summary>
        ''' MarcarError returns nothing, so handlers see only whether the call failed or was
        ''' cancelled.
        ''' </summary>
        Public Event MarcarErrorCompleted As MarcarErrorCompletedEventHandler
        
        ''' <summary>
        ''' QuitarProcesando returns nothing, so handlers see only whether the call failed or was
        ''' cancelled.
        ''' </summary>
        Public Event QuitarProcesandoCompleted As QuitarProcesandoCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnValidaProcesadoOperationCompleted. On success the Boolean answer is at index
        ''' 0 of the wrapped Results.
        ''' </summary>
        Public Event ValidaProcesadoCompleted As ValidaProcesadoCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerActualizacionesHistOperationCompleted with the Actualizacion array in
        ''' its args.
        ''' </summary>
        Public Event ObtenerActualizacionesHistCompleted As ObtenerActualizacionesHistCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerActualizacionesV2OperationCompleted with the Actualizacion array in
        ''' its args.
        ''' </summary>
        Public Event ObtenerActualizacionesV2Completed As ObtenerActualizacionesV2CompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerActualizacionesV3OperationCompleted with the Actualizacion array in
        ''' its args.
        ''' </summary>
        Public Event ObtenerActualizacionesV3Completed As ObtenerActualizacionesV3CompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerRutasActualizacionesOperationCompleted. The wrapped result is a
        ''' RutasDescarga array.
        ''' </summary>
        Public Event ObtenerRutasActualizacionesCompleted As ObtenerRutasActualizacionesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnAutentificarDominioLoginOperationCompleted. The wrapped result is the
        ''' Boolean the service returned.
        ''' </summary>
        Public Event AutentificarDominioLoginCompleted As AutentificarDominioLoginCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnEjecutarReporteOperationCompleted. The wrapped result is a String.
        ''' </summary>
        Public Event EjecutarReporteCompleted As EjecutarReporteCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnEjecutarReporte2OperationCompleted. The wrapped result is a String.
        ''' </summary>
        Public Event EjecutarReporte2Completed As EjecutarReporte2CompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerReportesOperationCompleted with a Reportes array in its args.
        ''' </summary>
        Public Event ObtenerReportesCompleted As ObtenerReportesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerReportes2OperationCompleted with a Reportes array in its args.
        ''' </summary>
        Public Event ObtenerReportes2Completed As ObtenerReportes2CompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerReportesXUsuarioOperationCompleted with a Reportes array in its args.
        ''' </summary>
        Public Event ObtenerReportesXUsuarioCompleted As ObtenerReportesXUsuarioCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerModulosOperationCompleted with a Modulos array in its args.
        ''' </summary>
        Public Event ObtenerModulosCompleted As ObtenerModulosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerRolesOperationCompleted with a Rol array in its args.
        ''' </summary>
        Public Event ObtenerRolesCompleted As ObtenerRolesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerUsuariosOperationCompleted with a Usuario array in its args.
        ''' </summary>
        Public Event ObtenerUsuariosCompleted As ObtenerUsuariosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnBuscarUsuarioOperationCompleted with a Usuario array in its args.
        ''' </summary>
        Public Event BuscarUsuarioCompleted As BuscarUsuarioCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnBuscarRolesOperationCompleted with a Rol array in its args.
        ''' </summary>
        Public Event BuscarRolesCompleted As BuscarRolesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerPermisosOperationCompleted with a Permiso array in its args.
        ''' </summary>
        Public Event ObtenerPermisosCompleted As ObtenerPermisosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerUsuariosXRolOperationCompleted with a Usuario array in its args.
        ''' </summary>
        Public Event ObtenerUsuariosXRolCompleted As ObtenerUsuariosXRolCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnCrearRolOperationCompleted. The wrapped result is the Integer the service
        ''' returned.
        ''' </summary>
        Public Event CrearRolCompleted As CrearRolCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnCrearUsuarioOperationCompleted. The wrapped result is the Integer the
        ''' service returned.
        ''' </summary>
        Public Event CrearUsuarioCompleted As CrearUsuarioCompletedEventHandler
        
        ''' <summary>
        ''' Modifica_Usuario returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event Modifica_UsuarioCompleted As Modifica_UsuarioCompletedEventHandler
        
        ''' <summary>
        ''' EliminaRol returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event EliminaRolCompleted As EliminaRolCompletedEventHandler
        
        ''' <summary>
        ''' ModificaRol returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event ModificaRolCompleted As ModificaRolCompletedEventHandler
        
        ''' <summary>
        ''' Actualiza_Permisos returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event Actualiza_PermisosCompleted As Actualiza_PermisosCompletedEventHandler
        
        ''' <summary>
        ''' ActualizaPermisosReportes returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event ActualizaPermisosReportesCompleted As ActualizaPermisosReportesCompletedEventHandler
        
        ''' <summary>
        ''' BorrarPermisosReportes returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event BorrarPermisosReportesCompleted As BorrarPermisosReportesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerTodosModulosOperationCompleted with a Modulos array in its args.
        ''' </summary>
        Public Event ObtenerTodosModulosCompleted As ObtenerTodosModulosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerTodosModulosLikeOperationCompleted with a Modulos array in its args.
        ''' </summary>
        Public Event ObtenerTodosModulosLikeCompleted As ObtenerTodosModulosLikeCompletedEventHandler
        
        ''' <summary>
        ''' GuardarPermisosEspeciales returns nothing, so only Error, Cancelled and UserState reach
        ''' handlers.
        ''' </summary>
        Public Event GuardarPermisosEspecialesCompleted As GuardarPermisosEspecialesCompletedEventHandler
        
        ''' <summary>
        ''' GuardarTiposPermisosEspeciales returns nothing, so only Error, Cancelled and UserState
        ''' reach handlers.
        ''' </summary>
        Public Event GuardarTiposPermisosEspecialesCompleted As GuardarTiposPermisosEspecialesCompletedEventHandler
        
        ''' <summary>
        ''' CrearModulo returns nothing. The event tells handlers only whether it finished cleanly.
        ''' </summary>
        Public Event CrearModuloCompleted As CrearModuloCompletedEventHandler
        
        ''' <summary>
        ''' EditarModulo returns nothing. The event tells handlers only whether it finished cleanly.
        ''' </summary>
        Public Event EditarModuloCompleted As EditarModuloCompletedEventHandler
        
        ''' <summary>
        ''' CrearReporte returns nothing. The event tells handlers only whether it finished cleanly.
        ''' </summary>
        Public Event CrearReporteCompleted As CrearReporteCompletedEventHandler
        
        ''' <summary>
        ''' EditarReporte returns nothing. The event tells handlers only whether it finished
        ''' cleanly.
        ''' </summary>
        Public Event EditarReporteCompleted As EditarReporteCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnDatosOperationCompleted. The wrapped result is a single Dato object.
        ''' </summary>
        Public Event DatosCompleted As DatosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerLoginOperationCompleted. The wrapped result is a single Usuario
        ''' object.
        ''' </summary>
        Public Event ObtenerLoginCompleted As ObtenerLoginCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerParametrosOperationCompleted with a Parametros array in its args.
        ''' </summary>
        Public Event ObtenerParametrosCompleted As ObtenerParametrosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerConexionesOperationCompleted with a Conexiones array in its args.
        ''' </summary>
        Public Event ObtenerConexionesCompleted As ObtenerConexionesCompletedEventHandler
        
        ''' <summary>
        ''' CrearConexion returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event CrearConexionCompleted As CrearConexionCompletedEventHandler
        
        ''' <summary>
        ''' EditarConexion returns nothing, so this event uses AsyncCompletedEventArgs.
        ''' </summary>
        Public Event EditarConexionCompleted As EditarConexionCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnActualizacionOperationCompleted. The wrapped result is a single
        ''' Actualizaciones object.
        ''' </summary>
        Public Event ActualizacionCompleted As ActualizacionCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerPermisosEspecialesOperationCompleted. The wrapped result is a single
        ''' PermisosEspeciales object.
        ''' </summary>
        Public Event ObtenerPermisosEspecialesCompleted As ObtenerPermisosEspecialesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnObtenerTiposPermisosEspecialesOperationCompleted with a TipoPermisoEspecial
        ''' array in its args.
        ''' </summary>
        Public Event ObtenerTiposPermisosEspecialesCompleted As ObtenerTiposPermisosEspecialesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnValidaModuloOperationCompleted. The wrapped result is the Boolean the
        ''' service returned.
        ''' </summary>
        Public Event ValidaModuloCompleted As ValidaModuloCompletedEventHandler
        
        ''' <summary>
        ''' This attribute governs how the call is written to the wire, and every operation below
        ''' follows the same rules. The SOAP action must match the service. With Literal use and
        ''' Wrapped style, the request is an element named after the operation, and each VB
        ''' parameter name becomes the name of a child element. Renaming a parameter therefore
        ''' changes the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' Invoke looks up the operation by this string, so it must stay equal to the name of
            ' the VB method carrying the attribute. New Object(-1) {} is a zero-length argument
            ' array, because VB array bounds give the upper index, not the length.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' results(0) holds the single return value. CType of a missing value to Boolean gives
            ' False, so a response without a value reads as not active.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The completed handler then cannot tell this call apart from
        ''' other calls of the same operation.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync()
            ' Forwards to the userState overload, so the cached-delegate set-up exists in one
            ' place only.
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call in the completed event and in CancelAsync. Two pending
        ''' calls must not share the same non-Nothing userState, because InvokeAsync rejects the
        ''' second one with an exception.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only, so every later call
            ' posts to the same callback.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion runs on the same client
                ' object that started the call.
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' InvokeAsync returns before the response arrives. Transport errors and SOAP faults
            ' reach the handler through Error instead of being thrown from this line.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call, whether the call succeeded, failed or was
        ''' cancelled. arg is the InvokeCompletedEventArgs that InvokeAsync builds.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' EstaActivoCompletedEvent is the hidden delegate field VB declares for the
            ' EstaActivoCompleted event. When no handler is attached, the result is dropped
            ' without notice, including any error.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs. Any other
                ' argument would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over unread. The typed value is taken from it inside
                ' EstaActivoCompletedEventArgs.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerVersion sends one string child, Modulo, and gets back one VersionApp object that
        ''' the XML serializer builds from the response element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerVersion(ByVal Modulo As String) As VersionApp
            ' A one-element argument array. Its position must match the single Modulo parameter of
            ' this method.
            Dim results() As Object = Me.Invoke("ObtenerVersion", New Object() {Modulo})
            ' This CType is a plain cast of the deserialized object. A response without a
            ' VersionApp yields Nothing, so callers should test for Nothing before reading
            ' members.
            Return CType(results(0),VersionApp)
        End Function
        
        Public Overloads Sub ObtenerVersionAsync(ByVal Modulo As String)
            ' The completed event for this call reports Nothing as UserState.
            Me.ObtenerVersionAsync(Modulo, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerVersionAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerVersionOperationCompleted Is Nothing) Then
                Me.ObtenerVersionOperationCompleted = AddressOf Me.OnObtenerVersionOperationCompleted
            End If
            ' Modulo sits at index 0, the same position the blocking call uses, so both paths
            ' produce the same request element.
            Me.InvokeAsync("ObtenerVersion", New Object() {Modulo}, Me.ObtenerVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerVersionOperationCompleted(ByVal arg As Object)
            ' The field is checked when the response arrives, not when the call starts. A handler
            ' attached in between still receives this completion.
            If (Not (Me.ObtenerVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ObtenerVersionCompletedEventArgs receives the whole Results array, not just the
                ' VersionApp, together with Error, Cancelled and the caller's userState.
                RaiseEvent ObtenerVersionCompleted(Me, New ObtenerVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four string children in this order: Maquina, DirIps, Modulo, Version. It gets back
        ''' one Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaBitacoraVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaBitacoraVersion(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String) As Boolean
            ' The array has upper bound 3, so four elements, one per parameter. Because all four
            ' are strings, swapping two of them compiles but sends each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("GuardaBitacoraVersion", New Object() {Maquina, DirIps, Modulo, Version})
            ' The Boolean returned by the service. A missing value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GuardaBitacoraVersionAsync(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String)
            ' Adds Nothing as userState and keeps the same four-string order.
            Me.GuardaBitacoraVersionAsync(Maquina, DirIps, Modulo, Version, Nothing)
        End Sub
        
        Public Overloads Sub GuardaBitacoraVersionAsync(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String, ByVal userState As Object)
            If (Me.GuardaBitacoraVersionOperationCompleted Is Nothing) Then
                Me.GuardaBitacoraVersionOperationCompleted = AddressOf Me.OnGuardaBitacoraVersionOperationCompleted
            End If
            ' Same argument order as the blocking GuardaBitacoraVersion call.
            Me.InvokeAsync("GuardaBitacoraVersion", New Object() {Maquina, DirIps, Modulo, Version}, Me.GuardaBitacoraVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaBitacoraVersionOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, a False result and a failure look the same to the
            ' caller: neither is reported.
            If (Not (Me.GuardaBitacoraVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result is still at index 0 inside the Results array handed to
                ' GuardaBitacoraVersionCompletedEventArgs.
                RaiseEvent GuardaBitacoraVersionCompleted(Me, New GuardaBitacoraVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an array of Actualizacion, deserialized from the repeated
        ''' items in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizaciones() As Actualizacion()
            ' No request children are written for this operation, so the argument array is empty.
            Dim results() As Object = Me.Invoke("ObtenerActualizaciones", New Object(-1) {})
            ' Expect either Nothing or an empty array when the service has nothing to return, and
            ' handle both before iterating.
            Return CType(results(0),Actualizacion())
        End Function
        
        Public Overloads Sub ObtenerActualizacionesAsync()
            ' This overload gives up the ability to tell overlapping ObtenerActualizaciones calls
            ' apart in the completed event.
            Me.ObtenerActualizacionesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerActualizacionesAsync(ByVal userState As Object)
            If (Me.ObtenerActualizacionesOperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesOperationCompleted = AddressOf Me.OnObtenerActualizacionesOperationCompleted
            End If
            ' The empty argument array mirrors the blocking call. The response arrives later
            ' through OnObtenerActualizacionesOperationCompleted.
            Me.InvokeAsync("ObtenerActualizaciones", New Object(-1) {}, Me.ObtenerActualizacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerActualizacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args take the untyped Results. The Actualizacion array sits at index 0
                ' on success.
                RaiseEvent ObtenerActualizacionesCompleted(Me, New ObtenerActualizacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Modulo and receives an array of clsCampoReestriccion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerCamposReestricciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerCamposReestricciones(ByVal Modulo As String) As clsCampoReestriccion()
            ' Modulo is the only element of the argument array, at index 0.
            Dim results() As Object = Me.Invoke("ObtenerCamposReestricciones", New Object() {Modulo})
            ' The cast accepts Nothing, so an absent array comes back as Nothing, not as an empty
            ' array.
            Return CType(results(0),clsCampoReestriccion())
        End Function
        
        Public Overloads Sub ObtenerCamposReestriccionesAsync(ByVal Modulo As String)
            ' Starts the call with Nothing as userState.
            Me.ObtenerCamposReestriccionesAsync(Modulo, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerCamposReestriccionesAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerCamposReestriccionesOperationCompleted Is Nothing) Then
                Me.ObtenerCamposReestriccionesOperationCompleted = AddressOf Me.OnObtenerCamposReestriccionesOperationCompleted
            End If
            ' Same single-element array as the blocking call. Completion is posted to
            ' OnObtenerCamposReestriccionesOperationCompleted.
            Me.InvokeAsync("ObtenerCamposReestricciones", New Object() {Modulo}, Me.ObtenerCamposReestriccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerCamposReestriccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerCamposReestriccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success the clsCampoReestriccion array is at index 0 of invokeArgs.Results.
                RaiseEvent ObtenerCamposReestriccionesCompleted(Me, New ObtenerCamposReestriccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub operation. The response has no value, so success is only the absence of an
        ''' exception. It sends three strings: MD5, Maquina and Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarDescargado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarDescargado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The array Invoke returns is discarded. A SOAP fault from the service is raised here
            ' as a SoapException on the calling thread.
            Me.Invoke("MarcarDescargado", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        Public Overloads Sub MarcarDescargadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.MarcarDescargadoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub MarcarDescargadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarDescargadoOperationCompleted Is Nothing) Then
                Me.MarcarDescargadoOperationCompleted = AddressOf Me.OnMarcarDescargadoOperationCompleted
            End If
            ' Three elements in parameter order: MD5 at 0, Maquina at 1, Tipo at 2.
            Me.InvokeAsync("MarcarDescargado", New Object() {MD5, Maquina, Tipo}, Me.MarcarDescargadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarDescargadoOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed MarcarDescargadoAsync call goes unnoticed.
            If (Not (Me.MarcarDescargadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to pass on, so the handler receives only Error, Cancelled and
                ' UserState.
                RaiseEvent MarcarDescargadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-string request shape as MarcarDescargado. Only the action and element name
        ''' differ, so a call routed to the wrong method still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarInstalado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarInstalado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' No return value is read. Failure shows up only as an exception from Invoke.
            Me.Invoke("MarcarInstalado", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        Public Overloads Sub MarcarInstaladoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.MarcarInstaladoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub MarcarInstaladoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarInstaladoOperationCompleted Is Nothing) Then
                Me.MarcarInstaladoOperationCompleted = AddressOf Me.OnMarcarInstaladoOperationCompleted
            End If
            ' Argument order MD5, Maquina, Tipo, identical to the blocking call.
            Me.InvokeAsync("MarcarInstalado", New Object() {MD5, Maquina, Tipo}, Me.MarcarInstaladoOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarInstaladoOperationCompleted(ByVal arg As Object)
            ' The event is raised only while a handler is attached at completion time.
            If (Not (Me.MarcarInstaladoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with MarcarDescargado, completion carries no result, only Error, Cancelled
                ' and UserState.
                RaiseEvent MarcarInstaladoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three strings again: MD5, Maquina, Tipo. The operation returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarReinstalar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarReinstalar(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The result array is ignored. An exception here means the call did not complete
            ' normally.
            Me.Invoke("MarcarReinstalar", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        Public Overloads Sub MarcarReinstalarAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.MarcarReinstalarAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub MarcarReinstalarAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarReinstalarOperationCompleted Is Nothing) Then
                Me.MarcarReinstalarOperationCompleted = AddressOf Me.OnMarcarReinstalarOperationCompleted
            End If
            ' The element order matches the blocking MarcarReinstalar.
            Me.InvokeAsync("MarcarReinstalar", New Object() {MD5, Maquina, Tipo}, Me.MarcarReinstalarOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarReinstalarOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarcarReinstalarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs is enough here because no value comes back.
                RaiseEvent MarcarReinstalarCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another three-string Sub operation with MD5, Maquina and Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarProcesando", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarProcesando(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The result array is discarded, so the only outcome the caller sees is success or an
            ' exception.
            Me.Invoke("MarcarProcesando", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        Public Overloads Sub MarcarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.MarcarProcesandoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub MarcarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarProcesandoOperationCompleted Is Nothing) Then
                Me.MarcarProcesandoOperationCompleted = AddressOf Me.OnMarcarProcesandoOperationCompleted
            End If
            ' The element order matches the blocking MarcarProcesando.
            Me.InvokeAsync("MarcarProcesando", New Object() {MD5, Maquina, Tipo}, Me.MarcarProcesandoOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarProcesandoOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarcarProcesandoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive only the error, the cancelled flag and the userState.
                RaiseEvent MarcarProcesandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a fourth string, DescError, after the three strings the other Marcar operations
        ''' send.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarError", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarError(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String)
            ' DescError is at index 3. Leaving it out would shift nothing else but would send one
            ' element fewer than the operation declares.
            Me.Invoke("MarcarError", New Object() {MD5, Maquina, Tipo, DescError})
        End Sub
        
        Public Overloads Sub MarcarErrorAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String)
            ' Forwards all four strings with Nothing as userState.
            Me.MarcarErrorAsync(MD5, Maquina, Tipo, DescError, Nothing)
        End Sub
        
        Public Overloads Sub MarcarErrorAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String, ByVal userState As Object)
            If (Me.MarcarErrorOperationCompleted Is Nothing) Then
                Me.MarcarErrorOperationCompleted = AddressOf Me.OnMarcarErrorOperationCompleted
            End If
            ' Same four-element order as the blocking MarcarError call.
            Me.InvokeAsync("MarcarError", New Object() {MD5, Maquina, Tipo, DescError}, Me.MarcarErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarcarErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is passed on, because MarcarError returns nothing.
                RaiseEvent MarcarErrorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-string Sub operation: MD5, Maquina, Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarProcesando", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarProcesando(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The result array is discarded. Errors surface as exceptions from Invoke.
            Me.Invoke("QuitarProcesando", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        Public Overloads Sub QuitarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.QuitarProcesandoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub QuitarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.QuitarProcesandoOperationCompleted Is Nothing) Then
                Me.QuitarProcesandoOperationCompleted = AddressOf Me.OnQuitarProcesandoOperationCompleted
            End If
            ' Same order as the blocking QuitarProcesando: MD5, Maquina, Tipo.
            Me.InvokeAsync("QuitarProcesando", New Object() {MD5, Maquina, Tipo}, Me.QuitarProcesandoOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitarProcesandoOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitarProcesandoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent QuitarProcesandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three strings as the Marcar operations but returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaProcesado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaProcesado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String) As Boolean
            ' Argument order MD5, Maquina, Tipo, matching the signature.
            Dim results() As Object = Me.Invoke("ValidaProcesado", New Object() {MD5, Maquina, Tipo})
            ' A missing Boolean converts to False, which a caller cannot tell apart from a genuine
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ValidaProcesadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.ValidaProcesadoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub ValidaProcesadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.ValidaProcesadoOperationCompleted Is Nothing) Then
                Me.ValidaProcesadoOperationCompleted = AddressOf Me.OnValidaProcesadoOperationCompleted
            End If
            ' Same three-element array as the blocking call.
            Me.InvokeAsync("ValidaProcesado", New Object() {MD5, Maquina, Tipo}, Me.ValidaProcesadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaProcesadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaProcesadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success the Boolean is at index 0 of the Results passed to
                ' ValidaProcesadoCompletedEventArgs.
                RaiseEvent ValidaProcesadoCompleted(Me, New ValidaProcesadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Maquina and receives an Actualizacion array, the same element type as
        ''' ObtenerActualizaciones.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesHist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizacionesHist(ByVal Maquina As String) As Actualizacion()
            ' Maquina is the single argument, at index 0.
            Dim results() As Object = Me.Invoke("ObtenerActualizacionesHist", New Object() {Maquina})
            ' An absent array is returned as Nothing.
            Return CType(results(0),Actualizacion())
        End Function
        
        Public Overloads Sub ObtenerActualizacionesHistAsync(ByVal Maquina As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerActualizacionesHistAsync(Maquina, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerActualizacionesHistAsync(ByVal Maquina As String, ByVal userState As Object)
            If (Me.ObtenerActualizacionesHistOperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesHistOperationCompleted = AddressOf Me.OnObtenerActualizacionesHistOperationCompleted
            End If
            ' One-element argument array, matching the blocking call.
            Me.InvokeAsync("ObtenerActualizacionesHist", New Object() {Maquina}, Me.ObtenerActualizacionesHistOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesHistOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerActualizacionesHistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Actualizacion array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerActualizacionesHistCompleted(Me, New ObtenerActualizacionesHistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request and response types as ObtenerActualizacionesHist. Only the action and
        ''' element name differ, so the service decides what each variant returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizacionesV2(ByVal Maquina As String) As Actualizacion()
            ' Maquina alone, at index 0.
            Dim results() As Object = Me.Invoke("ObtenerActualizacionesV2", New Object() {Maquina})
            ' Cast to an Actualizacion array. Nothing is passed through unchanged.
            Return CType(results(0),Actualizacion())
        End Function
        
        Public Overloads Sub ObtenerActualizacionesV2Async(ByVal Maquina As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerActualizacionesV2Async(Maquina, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerActualizacionesV2Async(ByVal Maquina As String, ByVal userState As Object)
            If (Me.ObtenerActualizacionesV2OperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesV2OperationCompleted = AddressOf Me.OnObtenerActualizacionesV2OperationCompleted
            End If
            ' Same one-element array as the blocking V2 call.
            Me.InvokeAsync("ObtenerActualizacionesV2", New Object() {Maquina}, Me.ObtenerActualizacionesV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerActualizacionesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ObtenerActualizacionesV2CompletedEventArgs gets the untyped Results array.
                RaiseEvent ObtenerActualizacionesV2Completed(Me, New ObtenerActualizacionesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third variant with the Maquina-in, Actualizacion-array-out shape, under its own action
        ''' and element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizacionesV3(ByVal Maquina As String) As Actualizacion()
            ' Maquina alone, at index 0.
            Dim results() As Object = Me.Invoke("ObtenerActualizacionesV3", New Object() {Maquina})
            ' Cast to an Actualizacion array. Nothing is passed through unchanged.
            Return CType(results(0),Actualizacion())
        End Function
        
        Public Overloads Sub ObtenerActualizacionesV3Async(ByVal Maquina As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerActualizacionesV3Async(Maquina, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerActualizacionesV3Async(ByVal Maquina As String, ByVal userState As Object)
            If (Me.ObtenerActualizacionesV3OperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesV3OperationCompleted = AddressOf Me.OnObtenerActualizacionesV3OperationCompleted
            End If
            ' Same one-element array as the blocking V3 call.
            Me.InvokeAsync("ObtenerActualizacionesV3", New Object() {Maquina}, Me.ObtenerActualizacionesV3OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerActualizacionesV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The V3 args wrap Results in the same way as the other variants.
                RaiseEvent ObtenerActualizacionesV3Completed(Me, New ObtenerActualizacionesV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an array of RutasDescarga.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerRutasActualizaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerRutasActualizaciones() As RutasDescarga()
            ' Empty argument array, since the operation declares no parameters.
            Dim results() As Object = Me.Invoke("ObtenerRutasActualizaciones", New Object(-1) {})
            ' Nothing or an empty array are both possible when no items are returned.
            Return CType(results(0),RutasDescarga())
        End Function
        
        Public Overloads Sub ObtenerRutasActualizacionesAsync()
            ' Forwards with Nothing as userState.
            Me.ObtenerRutasActualizacionesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerRutasActualizacionesAsync(ByVal userState As Object)
            If (Me.ObtenerRutasActualizacionesOperationCompleted Is Nothing) Then
                Me.ObtenerRutasActualizacionesOperationCompleted = AddressOf Me.OnObtenerRutasActualizacionesOperationCompleted
            End If
            ' The empty argument array matches the blocking call.
            Me.InvokeAsync("ObtenerRutasActualizaciones", New Object(-1) {}, Me.ObtenerRutasActualizacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerRutasActualizacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerRutasActualizacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The RutasDescarga array is at index 0 of the Results handed on.
                RaiseEvent ObtenerRutasActualizacionesCompleted(Me, New ObtenerRutasActualizacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four strings, rutaDominio, strDominio, strUsuario and strContrasena, and gets back
        ''' a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutentificarDominioLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutentificarDominioLogin(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String) As Boolean
            ' Positions 0 to 3 follow the parameter list. Reordering them would send each value
            ' under another element name, and the compiler would not object because all four are
            ' strings.
            Dim results() As Object = Me.Invoke("AutentificarDominioLogin", New Object() {rutaDominio, strDominio, strUsuario, strContrasena})
            ' False covers both a rejected check and a response with no value. A transport failure
            ' throws instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AutentificarDominioLoginAsync(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String)
            ' Forwards the four strings with Nothing as userState.
            Me.AutentificarDominioLoginAsync(rutaDominio, strDominio, strUsuario, strContrasena, Nothing)
        End Sub
        
        Public Overloads Sub AutentificarDominioLoginAsync(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String, ByVal userState As Object)
            If (Me.AutentificarDominioLoginOperationCompleted Is Nothing) Then
                Me.AutentificarDominioLoginOperationCompleted = AddressOf Me.OnAutentificarDominioLoginOperationCompleted
            End If
            ' Same four-element order as the blocking call.
            Me.InvokeAsync("AutentificarDominioLogin", New Object() {rutaDominio, strDominio, strUsuario, strContrasena}, Me.AutentificarDominioLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnAutentificarDominioLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.AutentificarDominioLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is at index 0 of the wrapped Results.
                RaiseEvent AutentificarDominioLoginCompleted(Me, New AutentificarDominioLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Reportes object and one Resultados array as two child elements and returns a
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EjecutarReporte(ByVal rpt As Reportes, ByVal Valores() As Resultados) As String
            ' Valores is placed as a single element, so the argument array has two entries: index
            ' 0 the Reportes object, index 1 the whole Resultados array.
            Dim results() As Object = Me.Invoke("EjecutarReporte", New Object() {rpt, Valores})
            ' An absent result arrives as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EjecutarReporteAsync(ByVal rpt As Reportes, ByVal Valores() As Resultados)
            ' Forwards both arguments with Nothing as userState.
            Me.EjecutarReporteAsync(rpt, Valores, Nothing)
        End Sub
        
        Public Overloads Sub EjecutarReporteAsync(ByVal rpt As Reportes, ByVal Valores() As Resultados, ByVal userState As Object)
            If (Me.EjecutarReporteOperationCompleted Is Nothing) Then
                Me.EjecutarReporteOperationCompleted = AddressOf Me.OnEjecutarReporteOperationCompleted
            End If
            ' The same two-element layout as the blocking call.
            Me.InvokeAsync("EjecutarReporte", New Object() {rpt, Valores}, Me.EjecutarReporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnEjecutarReporteOperationCompleted(ByVal arg As Object)
            If (Not (Me.EjecutarReporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result is at index 0 of the wrapped Results.
                RaiseEvent EjecutarReporteCompleted(Me, New EjecutarReporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Integer, Conexion, and a String, Store, and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarReporte2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EjecutarReporte2(ByVal Conexion As Integer, ByVal Store As String) As String
            ' Conexion is boxed at index 0, and Store follows at index 1.
            Dim results() As Object = Me.Invoke("EjecutarReporte2", New Object() {Conexion, Store})
            ' The String comes back as Nothing when the response holds no value.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EjecutarReporte2Async(ByVal Conexion As Integer, ByVal Store As String)
            ' Forwards with Nothing as userState.
            Me.EjecutarReporte2Async(Conexion, Store, Nothing)
        End Sub
        
        Public Overloads Sub EjecutarReporte2Async(ByVal Conexion As Integer, ByVal Store As String, ByVal userState As Object)
            If (Me.EjecutarReporte2OperationCompleted Is Nothing) Then
                Me.EjecutarReporte2OperationCompleted = AddressOf Me.OnEjecutarReporte2OperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("EjecutarReporte2", New Object() {Conexion, Store}, Me.EjecutarReporte2OperationCompleted, userState)
        End Sub
        
        Private Sub OnEjecutarReporte2OperationCompleted(ByVal arg As Object)
            If (Not (Me.EjecutarReporte2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result is at index 0 of the wrapped Results.
                RaiseEvent EjecutarReporte2Completed(Me, New EjecutarReporte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments. It returns a Reportes array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReportes() As Reportes()
            ' Empty argument array for a parameterless operation.
            Dim results() As Object = Me.Invoke("ObtenerReportes", New Object(-1) {})
            ' May be Nothing or empty. Check before iterating.
            Return CType(results(0),Reportes())
        End Function
        
        Public Overloads Sub ObtenerReportesAsync()
            ' Forwards with Nothing as userState.
            Me.ObtenerReportesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerReportesAsync(ByVal userState As Object)
            If (Me.ObtenerReportesOperationCompleted Is Nothing) Then
                Me.ObtenerReportesOperationCompleted = AddressOf Me.OnObtenerReportesOperationCompleted
            End If
            ' The empty argument array mirrors the blocking call.
            Me.InvokeAsync("ObtenerReportes", New Object(-1) {}, Me.ObtenerReportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReportesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerReportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Reportes array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerReportesCompleted(Me, New ObtenerReportesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two Integers, Objeto and Tipo, and returns a Reportes array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportes2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReportes2(ByVal Objeto As Integer, ByVal Tipo As Integer) As Reportes()
            ' Both values are Integers, so swapping Objeto and Tipo compiles but changes which
            ' element each value is sent under.
            Dim results() As Object = Me.Invoke("ObtenerReportes2", New Object() {Objeto, Tipo})
            ' Cast to a Reportes array. Nothing passes through unchanged.
            Return CType(results(0),Reportes())
        End Function
        
        Public Overloads Sub ObtenerReportes2Async(ByVal Objeto As Integer, ByVal Tipo As Integer)
            ' Forwards with Nothing as userState.
            Me.ObtenerReportes2Async(Objeto, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerReportes2Async(ByVal Objeto As Integer, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.ObtenerReportes2OperationCompleted Is Nothing) Then
                Me.ObtenerReportes2OperationCompleted = AddressOf Me.OnObtenerReportes2OperationCompleted
            End If
            ' Objeto at index 0 and Tipo at index 1, as in the blocking call.
            Me.InvokeAsync("ObtenerReportes2", New Object() {Objeto, Tipo}, Me.ObtenerReportes2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReportes2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerReportes2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Reportes array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerReportes2Completed(Me, New ObtenerReportes2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Integer, Usuario, and returns a Reportes array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportesXUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReportesXUsuario(ByVal Usuario As Integer) As Reportes()
            ' Usuario is boxed at index 0.
            Dim results() As Object = Me.Invoke("ObtenerReportesXUsuario", New Object() {Usuario})
            ' Nothing passes through unchanged when no array is returned.
            Return CType(results(0),Reportes())
        End Function
        
        Public Overloads Sub ObtenerReportesXUsuarioAsync(ByVal Usuario As Integer)
            ' Forwards with Nothing as userState.
            Me.ObtenerReportesXUsuarioAsync(Usuario, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerReportesXUsuarioAsync(ByVal Usuario As Integer, ByVal userState As Object)
            If (Me.ObtenerReportesXUsuarioOperationCompleted Is Nothing) Then
                Me.ObtenerReportesXUsuarioOperationCompleted = AddressOf Me.OnObtenerReportesXUsuarioOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ObtenerReportesXUsuario", New Object() {Usuario}, Me.ObtenerReportesXUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReportesXUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerReportesXUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Reportes array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerReportesXUsuarioCompleted(Me, New ObtenerReportesXUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Integer, idUsuario, and returns a Modulos array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerModulos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerModulos(ByVal idUsuario As Integer) As Modulos()
            ' idUsuario is boxed at index 0.
            Dim results() As Object = Me.Invoke("ObtenerModulos", New Object() {idUsuario})
            ' Cast to a Modulos array. It can be Nothing.
            Return CType(results(0),Modulos())
        End Function
        
        Public Overloads Sub ObtenerModulosAsync(ByVal idUsuario As Integer)
            ' Forwards with Nothing as userState.
            Me.ObtenerModulosAsync(idUsuario, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerModulosAsync(ByVal idUsuario As Integer, ByVal userState As Object)
            If (Me.ObtenerModulosOperationCompleted Is Nothing) Then
                Me.ObtenerModulosOperationCompleted = AddressOf Me.OnObtenerModulosOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ObtenerModulos", New Object() {idUsuario}, Me.ObtenerModulosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerModulosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerModulosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Modulos array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerModulosCompleted(Me, New ObtenerModulosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments. It returns a Rol array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerRoles() As Rol()
            ' Empty argument array for a parameterless operation.
            Dim results() As Object = Me.Invoke("ObtenerRoles", New Object(-1) {})
            ' Cast to a Rol array. It can be Nothing.
            Return CType(results(0),Rol())
        End Function
        
        Public Overloads Sub ObtenerRolesAsync()
            ' Forwards with Nothing as userState.
            Me.ObtenerRolesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerRolesAsync(ByVal userState As Object)
            If (Me.ObtenerRolesOperationCompleted Is Nothing) Then
                Me.ObtenerRolesOperationCompleted = AddressOf Me.OnObtenerRolesOperationCompleted
            End If
            ' The empty argument array mirrors the blocking call.
            Me.InvokeAsync("ObtenerRoles", New Object(-1) {}, Me.ObtenerRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerRolesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Rol array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerRolesCompleted(Me, New ObtenerRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments. It returns a Usuario array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUsuarios() As Usuario()
            ' Empty argument array for a parameterless operation.
            Dim results() As Object = Me.Invoke("ObtenerUsuarios", New Object(-1) {})
            ' Cast to a Usuario array. It can be Nothing.
            Return CType(results(0),Usuario())
        End Function
        
        Public Overloads Sub ObtenerUsuariosAsync()
            ' Forwards with Nothing as userState.
            Me.ObtenerUsuariosAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerUsuariosAsync(ByVal userState As Object)
            If (Me.ObtenerUsuariosOperationCompleted Is Nothing) Then
                Me.ObtenerUsuariosOperationCompleted = AddressOf Me.OnObtenerUsuariosOperationCompleted
            End If
            ' The empty argument array mirrors the blocking call.
            Me.InvokeAsync("ObtenerUsuarios", New Object(-1) {}, Me.ObtenerUsuariosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerUsuariosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerUsuariosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerUsuariosCompleted(Me, New ObtenerUsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Integer, Tipo, and a String, Dato, and returns a Usuario array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscarUsuario(ByVal Tipo As Integer, ByVal Dato As String) As Usuario()
            ' Tipo at index 0 and Dato at index 1. How Tipo selects the search is decided by the
            ' service.
            Dim results() As Object = Me.Invoke("BuscarUsuario", New Object() {Tipo, Dato})
            ' Nothing or an empty array are both possible when nothing matches.
            Return CType(results(0),Usuario())
        End Function
        
        Public Overloads Sub BuscarUsuarioAsync(ByVal Tipo As Integer, ByVal Dato As String)
            ' Forwards with Nothing as userState.
            Me.BuscarUsuarioAsync(Tipo, Dato, Nothing)
        End Sub
        
        Public Overloads Sub BuscarUsuarioAsync(ByVal Tipo As Integer, ByVal Dato As String, ByVal userState As Object)
            If (Me.BuscarUsuarioOperationCompleted Is Nothing) Then
                Me.BuscarUsuarioOperationCompleted = AddressOf Me.OnBuscarUsuarioOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("BuscarUsuario", New Object() {Tipo, Dato}, Me.BuscarUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuscarUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuscarUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario array is at index 0 of the wrapped Results.
                RaiseEvent BuscarUsuarioCompleted(Me, New BuscarUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument shape as BuscarUsuario (Integer Tipo, String Dato) but returns a Rol
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscarRoles(ByVal Tipo As Integer, ByVal Dato As String) As Rol()
            ' Tipo at index 0 and Dato at index 1.
            Dim results() As Object = Me.Invoke("BuscarRoles", New Object() {Tipo, Dato})
            ' Cast to a Rol array. It can be Nothing.
            Return CType(results(0),Rol())
        End Function
        
        Public Overloads Sub BuscarRolesAsync(ByVal Tipo As Integer, ByVal Dato As String)
            ' Forwards with Nothing as userState.
            Me.BuscarRolesAsync(Tipo, Dato, Nothing)
        End Sub
        
        Public Overloads Sub BuscarRolesAsync(ByVal Tipo As Integer, ByVal Dato As String, ByVal userState As Object)
            If (Me.BuscarRolesOperationCompleted Is Nothing) Then
                Me.BuscarRolesOperationCompleted = AddressOf Me.OnBuscarRolesOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("BuscarRoles", New Object() {Tipo, Dato}, Me.BuscarRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuscarRolesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuscarRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Rol array is at index 0 of the wrapped Results.
                RaiseEvent BuscarRolesCompleted(Me, New BuscarRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two Integers, Tipo and Clave, and returns a Permiso array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerPermisos(ByVal Tipo As Integer, ByVal Clave As Integer) As Permiso()
            ' Both values are Integers, so their order is the only thing that tells the service
            ' which one is which.
            Dim results() As Object = Me.Invoke("ObtenerPermisos", New Object() {Tipo, Clave})
            ' Cast to a Permiso array. It can be Nothing.
            Return CType(results(0),Permiso())
        End Function
        
        Public Overloads Sub ObtenerPermisosAsync(ByVal Tipo As Integer, ByVal Clave As Integer)
            ' Forwards with Nothing as userState.
            Me.ObtenerPermisosAsync(Tipo, Clave, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerPermisosAsync(ByVal Tipo As Integer, ByVal Clave As Integer, ByVal userState As Object)
            If (Me.ObtenerPermisosOperationCompleted Is Nothing) Then
                Me.ObtenerPermisosOperationCompleted = AddressOf Me.OnObtenerPermisosOperationCompleted
            End If
            ' Tipo at index 0 and Clave at index 1, as in the blocking call.
            Me.InvokeAsync("ObtenerPermisos", New Object() {Tipo, Clave}, Me.ObtenerPermisosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerPermisosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerPermisosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Permiso array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerPermisosCompleted(Me, New ObtenerPermisosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Integer, rol, and returns a Usuario array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuariosXRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUsuariosXRol(ByVal rol As Integer) As Usuario()
            ' rol is boxed at index 0.
            Dim results() As Object = Me.Invoke("ObtenerUsuariosXRol", New Object() {rol})
            ' Cast to a Usuario array. It can be Nothing.
            Return CType(results(0),Usuario())
        End Function
        
        Public Overloads Sub ObtenerUsuariosXRolAsync(ByVal rol As Integer)
            ' Forwards with Nothing as userState.
            Me.ObtenerUsuariosXRolAsync(rol, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerUsuariosXRolAsync(ByVal rol As Integer, ByVal userState As Object)
            If (Me.ObtenerUsuariosXRolOperationCompleted Is Nothing) Then
                Me.ObtenerUsuariosXRolOperationCompleted = AddressOf Me.OnObtenerUsuariosXRolOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ObtenerUsuariosXRol", New Object() {rol}, Me.ObtenerUsuariosXRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerUsuariosXRolOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerUsuariosXRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerUsuariosXRolCompleted(Me, New ObtenerUsuariosXRolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole Rol object as one child element and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearRol(ByVal NuevoRol As Rol) As Integer
            ' The Rol object is serialized as the single argument, at index 0.
            Dim results() As Object = Me.Invoke("CrearRol", New Object() {NuevoRol})
            ' CType of a missing value to Integer gives 0, so 0 is what the caller gets when the
            ' response carries no number.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CrearRolAsync(ByVal NuevoRol As Rol)
            ' Forwards with Nothing as userState.
            Me.CrearRolAsync(NuevoRol, Nothing)
        End Sub
        
        Public Overloads Sub CrearRolAsync(ByVal NuevoRol As Rol, ByVal userState As Object)
            If (Me.CrearRolOperationCompleted Is Nothing) Then
                Me.CrearRolOperationCompleted = AddressOf Me.OnCrearRolOperationCompleted
            End If
            ' The same single-element array as the blocking call.
            Me.InvokeAsync("CrearRol", New Object() {NuevoRol}, Me.CrearRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearRolOperationCompleted(ByVal arg As Object)
            If (Not (Me.CrearRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result is at index 0 of the wrapped Results.
                RaiseEvent CrearRolCompleted(Me, New CrearRolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Usuario object and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearUsuario(ByVal User As Usuario) As Integer
            ' User is the only argument, at index 0.
            Dim results() As Object = Me.Invoke("CrearUsuario", New Object() {User})
            ' A missing value converts to 0 here as well.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CrearUsuarioAsync(ByVal User As Usuario)
            ' Forwards with Nothing as userState.
            Me.CrearUsuarioAsync(User, Nothing)
        End Sub
        
        Public Overloads Sub CrearUsuarioAsync(ByVal User As Usuario, ByVal userState As Object)
            If (Me.CrearUsuarioOperationCompleted Is Nothing) Then
                Me.CrearUsuarioOperationCompleted = AddressOf Me.OnCrearUsuarioOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("CrearUsuario", New Object() {User}, Me.CrearUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.CrearUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result is at index 0 of the wrapped Results.
                RaiseEvent CrearUsuarioCompleted(Me, New CrearUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Usuario object and returns nothing. Success is signalled only by the absence of
        ''' an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Modifica_Usuario(ByVal user As Usuario)
            ' The result array is discarded. The element is named user after the parameter.
            Me.Invoke("Modifica_Usuario", New Object() {user})
        End Sub
        
        Public Overloads Sub Modifica_UsuarioAsync(ByVal user As Usuario)
            ' Forwards with Nothing as userState.
            Me.Modifica_UsuarioAsync(user, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_UsuarioAsync(ByVal user As Usuario, ByVal userState As Object)
            If (Me.Modifica_UsuarioOperationCompleted Is Nothing) Then
                Me.Modifica_UsuarioOperationCompleted = AddressOf Me.OnModifica_UsuarioOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("Modifica_Usuario", New Object() {user}, Me.Modifica_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is passed on, so handlers see only Error, Cancelled and UserState.
                RaiseEvent Modifica_UsuarioCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Rol object and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EliminaRol(ByVal rol As Rol)
            ' The Rol is the single argument, and the result array is ignored.
            Me.Invoke("EliminaRol", New Object() {rol})
        End Sub
        
        Public Overloads Sub EliminaRolAsync(ByVal rol As Rol)
            ' Forwards with Nothing as userState.
            Me.EliminaRolAsync(rol, Nothing)
        End Sub
        
        Public Overloads Sub EliminaRolAsync(ByVal rol As Rol, ByVal userState As Object)
            If (Me.EliminaRolOperationCompleted Is Nothing) Then
                Me.EliminaRolOperationCompleted = AddressOf Me.OnEliminaRolOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("EliminaRol", New Object() {rol}, Me.EliminaRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnEliminaRolOperationCompleted(ByVal arg As Object)
            If (Not (Me.EliminaRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent EliminaRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as EliminaRol, one Rol object, under a different action and element
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ModificaRol(ByVal rol As Rol)
            ' The result array is ignored. A failure surfaces as an exception.
            Me.Invoke("ModificaRol", New Object() {rol})
        End Sub
        
        Public Overloads Sub ModificaRolAsync(ByVal rol As Rol)
            ' Forwards with Nothing as userState.
            Me.ModificaRolAsync(rol, Nothing)
        End Sub
        
        Public Overloads Sub ModificaRolAsync(ByVal rol As Rol, ByVal userState As Object)
            If (Me.ModificaRolOperationCompleted Is Nothing) Then
                Me.ModificaRolOperationCompleted = AddressOf Me.OnModificaRolOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ModificaRol", New Object() {rol}, Me.ModificaRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificaRolOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificaRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent ModificaRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Permiso array as one child element and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Actualiza_Permisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Actualiza_Permisos(ByVal Permisos() As Permiso)
            ' Permisos is wrapped inside a one-element Object array. Passed on its own, the array
            ' would take the place of the whole argument list instead of being the single Permisos
            ' argument.
            Me.Invoke("Actualiza_Permisos", New Object() {Permisos})
        End Sub
        
        Public Overloads Sub Actualiza_PermisosAsync(ByVal Permisos() As Permiso)
            ' Forwards with Nothing as userState.
            Me.Actualiza_PermisosAsync(Permisos, Nothing)
        End Sub
        
        Public Overloads Sub Actualiza_PermisosAsync(ByVal Permisos() As Permiso, ByVal userState As Object)
            If (Me.Actualiza_PermisosOperationCompleted Is Nothing) Then
                Me.Actualiza_PermisosOperationCompleted = AddressOf Me.OnActualiza_PermisosOperationCompleted
            End If
            ' Wrapped in the same way as in the blocking call, for the same reason.
            Me.InvokeAsync("Actualiza_Permisos", New Object() {Permisos}, Me.Actualiza_PermisosOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualiza_PermisosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Actualiza_PermisosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancelled flag and the userState reach handlers.
                RaiseEvent Actualiza_PermisosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as Actualiza_Permisos, one Permiso array, under its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaPermisosReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActualizaPermisosReportes(ByVal Permisos() As Permiso)
            ' The array is wrapped as the only argument, as in Actualiza_Permisos.
            Me.Invoke("ActualizaPermisosReportes", New Object() {Permisos})
        End Sub
        
        Public Overloads Sub ActualizaPermisosReportesAsync(ByVal Permisos() As Permiso)
            ' Forwards with Nothing as userState.
            Me.ActualizaPermisosReportesAsync(Permisos, Nothing)
        End Sub
        
        Public Overloads Sub ActualizaPermisosReportesAsync(ByVal Permisos() As Permiso, ByVal userState As Object)
            If (Me.ActualizaPermisosReportesOperationCompleted Is Nothing) Then
                Me.ActualizaPermisosReportesOperationCompleted = AddressOf Me.OnActualizaPermisosReportesOperationCompleted
            End If
            ' The one-element wrapping is kept here too, so the whole array is the single
            ' argument.
            Me.InvokeAsync("ActualizaPermisosReportes", New Object() {Permisos}, Me.ActualizaPermisosReportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualizaPermisosReportesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActualizaPermisosReportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent ActualizaPermisosReportesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two Integers, IdObjeto and Tipo, and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BorrarPermisosReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BorrarPermisosReportes(ByVal IdObjeto As Integer, ByVal Tipo As Integer)
            ' IdObjeto at index 0 and Tipo at index 1. Swapping two Integers here is not caught at
            ' compile time.
            Me.Invoke("BorrarPermisosReportes", New Object() {IdObjeto, Tipo})
        End Sub
        
        Public Overloads Sub BorrarPermisosReportesAsync(ByVal IdObjeto As Integer, ByVal Tipo As Integer)
            ' Forwards with Nothing as userState.
            Me.BorrarPermisosReportesAsync(IdObjeto, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub BorrarPermisosReportesAsync(ByVal IdObjeto As Integer, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.BorrarPermisosReportesOperationCompleted Is Nothing) Then
                Me.BorrarPermisosReportesOperationCompleted = AddressOf Me.OnBorrarPermisosReportesOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("BorrarPermisosReportes", New Object() {IdObjeto, Tipo}, Me.BorrarPermisosReportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorrarPermisosReportesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BorrarPermisosReportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent BorrarPermisosReportesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments. It returns a Modulos array, unlike ObtenerModulos, which sends idUsuario.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTodosModulos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerTodosModulos() As Modulos()
            ' Empty argument array for a parameterless operation.
            Dim results() As Object = Me.Invoke("ObtenerTodosModulos", New Object(-1) {})
            ' Cast to a Modulos array. It can be Nothing.
            Return CType(results(0),Modulos())
        End Function
        
        Public Overloads Sub ObtenerTodosModulosAsync()
            ' Forwards with Nothing as userState.
            Me.ObtenerTodosModulosAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerTodosModulosAsync(ByVal userState As Object)
            If (Me.ObtenerTodosModulosOperationCompleted Is Nothing) Then
                Me.ObtenerTodosModulosOperationCompleted = AddressOf Me.OnObtenerTodosModulosOperationCompleted
            End If
            ' The empty argument array mirrors the blocking call.
            Me.InvokeAsync("ObtenerTodosModulos", New Object(-1) {}, Me.ObtenerTodosModulosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerTodosModulosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerTodosModulosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Modulos array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerTodosModulosCompleted(Me, New ObtenerTodosModulosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string, Modulo, and returns a Modulos array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTodosModulosLike", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerTodosModulosLike(ByVal Modulo As String) As Modulos()
            ' Modulo is the single argument, at index 0. Its text is passed as given, and any
            ' matching is done by the service.
            Dim results() As Object = Me.Invoke("ObtenerTodosModulosLike", New Object() {Modulo})
            ' Cast to a Modulos array. It can be Nothing.
            Return CType(results(0),Modulos())
        End Function
        
        Public Overloads Sub ObtenerTodosModulosLikeAsync(ByVal Modulo As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerTodosModulosLikeAsync(Modulo, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerTodosModulosLikeAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerTodosModulosLikeOperationCompleted Is Nothing) Then
                Me.ObtenerTodosModulosLikeOperationCompleted = AddressOf Me.OnObtenerTodosModulosLikeOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ObtenerTodosModulosLike", New Object() {Modulo}, Me.ObtenerTodosModulosLikeOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerTodosModulosLikeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerTodosModulosLikeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Modulos array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerTodosModulosLikeCompleted(Me, New ObtenerTodosModulosLikeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single PermisosEspeciales object and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarPermisosEspeciales(ByVal Permisos As PermisosEspeciales)
            ' The object is the only argument. The result array is ignored.
            Me.Invoke("GuardarPermisosEspeciales", New Object() {Permisos})
        End Sub
        
        Public Overloads Sub GuardarPermisosEspecialesAsync(ByVal Permisos As PermisosEspeciales)
            ' Forwards with Nothing as userState.
            Me.GuardarPermisosEspecialesAsync(Permisos, Nothing)
        End Sub
        
        Public Overloads Sub GuardarPermisosEspecialesAsync(ByVal Permisos As PermisosEspeciales, ByVal userState As Object)
            If (Me.GuardarPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.GuardarPermisosEspecialesOperationCompleted = AddressOf Me.OnGuardarPermisosEspecialesOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("GuardarPermisosEspeciales", New Object() {Permisos}, Me.GuardarPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarPermisosEspecialesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to pass on, so the event uses AsyncCompletedEventArgs.
                RaiseEvent GuardarPermisosEspecialesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a TipoPermisoEspecial array as one child element and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarTiposPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarTiposPermisosEspeciales(ByVal Tipos() As TipoPermisoEspecial)
            ' Tipos is wrapped in a one-element Object array, so the whole array travels as the
            ' single argument.
            Me.Invoke("GuardarTiposPermisosEspeciales", New Object() {Tipos})
        End Sub
        
        Public Overloads Sub GuardarTiposPermisosEspecialesAsync(ByVal Tipos() As TipoPermisoEspecial)
            ' Forwards with Nothing as userState.
            Me.GuardarTiposPermisosEspecialesAsync(Tipos, Nothing)
        End Sub
        
        Public Overloads Sub GuardarTiposPermisosEspecialesAsync(ByVal Tipos() As TipoPermisoEspecial, ByVal userState As Object)
            If (Me.GuardarTiposPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.GuardarTiposPermisosEspecialesOperationCompleted = AddressOf Me.OnGuardarTiposPermisosEspecialesOperationCompleted
            End If
            ' The same one-element wrapping as the blocking call.
            Me.InvokeAsync("GuardarTiposPermisosEspeciales", New Object() {Tipos}, Me.GuardarTiposPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarTiposPermisosEspecialesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarTiposPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to pass on, so the event uses AsyncCompletedEventArgs.
                RaiseEvent GuardarTiposPermisosEspecialesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Modulos object and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CrearModulo(ByVal NuevoModulo As Modulos)
            ' NuevoModulo is the single argument. The result array is ignored.
            Me.Invoke("CrearModulo", New Object() {NuevoModulo})
        End Sub
        
        Public Overloads Sub CrearModuloAsync(ByVal NuevoModulo As Modulos)
            ' Forwards with Nothing as userState.
            Me.CrearModuloAsync(NuevoModulo, Nothing)
        End Sub
        
        Public Overloads Sub CrearModuloAsync(ByVal NuevoModulo As Modulos, ByVal userState As Object)
            If (Me.CrearModuloOperationCompleted Is Nothing) Then
                Me.CrearModuloOperationCompleted = AddressOf Me.OnCrearModuloOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("CrearModulo", New Object() {NuevoModulo}, Me.CrearModuloOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearModuloOperationCompleted(ByVal arg As Object)
            If (Not (Me.CrearModuloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent CrearModuloCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as CrearModulo, one Modulos object, under its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EditarModulo(ByVal ModuloEditado As Modulos)
            ' ModuloEditado is the single argument. The result array is ignored.
            Me.Invoke("EditarModulo", New Object() {ModuloEditado})
        End Sub
        
        Public Overloads Sub EditarModuloAsync(ByVal ModuloEditado As Modulos)
            ' Forwards with Nothing as userState.
            Me.EditarModuloAsync(ModuloEditado, Nothing)
        End Sub
        
        Public Overloads Sub EditarModuloAsync(ByVal ModuloEditado As Modulos, ByVal userState As Object)
            If (Me.EditarModuloOperationCompleted Is Nothing) Then
                Me.EditarModuloOperationCompleted = AddressOf Me.OnEditarModuloOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("EditarModulo", New Object() {ModuloEditado}, Me.EditarModuloOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditarModuloOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditarModuloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent EditarModuloCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Reportes object and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CrearReporte(ByVal NuevoReporte As Reportes)
            ' NuevoReporte is the single argument. The result array is ignored.
            Me.Invoke("CrearReporte", New Object() {NuevoReporte})
        End Sub
        
        Public Overloads Sub CrearReporteAsync(ByVal NuevoReporte As Reportes)
            ' Forwards with Nothing as userState.
            Me.CrearReporteAsync(NuevoReporte, Nothing)
        End Sub
        
        Public Overloads Sub CrearReporteAsync(ByVal NuevoReporte As Reportes, ByVal userState As Object)
            If (Me.CrearReporteOperationCompleted Is Nothing) Then
                Me.CrearReporteOperationCompleted = AddressOf Me.OnCrearReporteOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("CrearReporte", New Object() {NuevoReporte}, Me.CrearReporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearReporteOperationCompleted(ByVal arg As Object)
            If (Not (Me.CrearReporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent CrearReporteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as CrearReporte, one Reportes object, under its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EditarReporte(ByVal ReporteEditado As Reportes)
            ' ReporteEditado is the single argument. The result array is ignored.
            Me.Invoke("EditarReporte", New Object() {ReporteEditado})
        End Sub
        
        Public Overloads Sub EditarReporteAsync(ByVal ReporteEditado As Reportes)
            ' Forwards with Nothing as userState.
            Me.EditarReporteAsync(ReporteEditado, Nothing)
        End Sub
        
        Public Overloads Sub EditarReporteAsync(ByVal ReporteEditado As Reportes, ByVal userState As Object)
            If (Me.EditarReporteOperationCompleted Is Nothing) Then
                Me.EditarReporteOperationCompleted = AddressOf Me.OnEditarReporteOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("EditarReporte", New Object() {ReporteEditado}, Me.EditarReporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditarReporteOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditarReporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent EditarReporteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Integer, LlaveUsuario, and returns a single Dato object rather than an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Datos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Datos(ByVal LlaveUsuario As Integer) As Dato
            ' LlaveUsuario is boxed at index 0.
            Dim results() As Object = Me.Invoke("Datos", New Object() {LlaveUsuario})
            ' A response without a Dato yields Nothing.
            Return CType(results(0),Dato)
        End Function
        
        Public Overloads Sub DatosAsync(ByVal LlaveUsuario As Integer)
            ' Forwards with Nothing as userState.
            Me.DatosAsync(LlaveUsuario, Nothing)
        End Sub
        
        Public Overloads Sub DatosAsync(ByVal LlaveUsuario As Integer, ByVal userState As Object)
            If (Me.DatosOperationCompleted Is Nothing) Then
                Me.DatosOperationCompleted = AddressOf Me.OnDatosOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("Datos", New Object() {LlaveUsuario}, Me.DatosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDatosOperationCompleted(ByVal arg As Object)
            If (Not (Me.DatosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Dato object is at index 0 of the wrapped Results.
                RaiseEvent DatosCompleted(Me, New DatosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two strings and a Boolean, User, pass and UsaDominio, and returns a single Usuario
        ''' object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerLogin(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean) As Usuario
            ' User at index 0, pass at index 1 and UsaDominio at index 2. Swapping the two strings
            ' would still compile.
            Dim results() As Object = Me.Invoke("ObtenerLogin", New Object() {User, pass, UsaDominio})
            ' A response without a Usuario yields Nothing, so callers should check for Nothing
            ' before using the result.
            Return CType(results(0),Usuario)
        End Function
        
        Public Overloads Sub ObtenerLoginAsync(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean)
            ' Forwards all three arguments with Nothing as userState.
            Me.ObtenerLoginAsync(User, pass, UsaDominio, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerLoginAsync(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean, ByVal userState As Object)
            If (Me.ObtenerLoginOperationCompleted Is Nothing) Then
                Me.ObtenerLoginOperationCompleted = AddressOf Me.OnObtenerLoginOperationCompleted
            End If
            ' Same three-element array as the blocking call.
            Me.InvokeAsync("ObtenerLogin", New Object() {User, pass, UsaDominio}, Me.ObtenerLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario object is at index 0 of the wrapped Results.
                RaiseEvent ObtenerLoginCompleted(Me, New ObtenerLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a String, Store, and an Integer, idCnx, and returns a Parametros array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerParametros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerParametros(ByVal Store As String, ByVal idCnx As Integer) As Parametros()
            ' Store at index 0 and idCnx at index 1.
            Dim results() As Object = Me.Invoke("ObtenerParametros", New Object() {Store, idCnx})
            ' Cast to a Parametros array. It can be Nothing.
            Return CType(results(0),Parametros())
        End Function
        
        Public Overloads Sub ObtenerParametrosAsync(ByVal Store As String, ByVal idCnx As Integer)
            ' Forwards with Nothing as userState.
            Me.ObtenerParametrosAsync(Store, idCnx, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerParametrosAsync(ByVal Store As String, ByVal idCnx As Integer, ByVal userState As Object)
            If (Me.ObtenerParametrosOperationCompleted Is Nothing) Then
                Me.ObtenerParametrosOperationCompleted = AddressOf Me.OnObtenerParametrosOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("ObtenerParametros", New Object() {Store, idCnx}, Me.ObtenerParametrosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerParametrosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerParametrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Parametros array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerParametrosCompleted(Me, New ObtenerParametrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments. It returns a Conexiones array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerConexiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerConexiones() As Conexiones()
            ' Empty argument array for a parameterless operation.
            Dim results() As Object = Me.Invoke("ObtenerConexiones", New Object(-1) {})
            ' Cast to a Conexiones array. It can be Nothing.
            Return CType(results(0),Conexiones())
        End Function
        
        Public Overloads Sub ObtenerConexionesAsync()
            ' Forwards with Nothing as userState.
            Me.ObtenerConexionesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerConexionesAsync(ByVal userState As Object)
            If (Me.ObtenerConexionesOperationCompleted Is Nothing) Then
                Me.ObtenerConexionesOperationCompleted = AddressOf Me.OnObtenerConexionesOperationCompleted
            End If
            ' The empty argument array mirrors the blocking call.
            Me.InvokeAsync("ObtenerConexiones", New Object(-1) {}, Me.ObtenerConexionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerConexionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerConexionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Conexiones array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerConexionesCompleted(Me, New ObtenerConexionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Conexiones object and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearConexion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CrearConexion(ByVal NuevoCnx As Conexiones)
            ' NuevoCnx is the single argument. The result array is ignored.
            Me.Invoke("CrearConexion", New Object() {NuevoCnx})
        End Sub
        
        Public Overloads Sub CrearConexionAsync(ByVal NuevoCnx As Conexiones)
            ' Forwards with Nothing as userState.
            Me.CrearConexionAsync(NuevoCnx, Nothing)
        End Sub
        
        Public Overloads Sub CrearConexionAsync(ByVal NuevoCnx As Conexiones, ByVal userState As Object)
            If (Me.CrearConexionOperationCompleted Is Nothing) Then
                Me.CrearConexionOperationCompleted = AddressOf Me.OnCrearConexionOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("CrearConexion", New Object() {NuevoCnx}, Me.CrearConexionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearConexionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CrearConexionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent CrearConexionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as CrearConexion, one Conexiones object, under its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarConexion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EditarConexion(ByVal CnxEditada As Conexiones)
            ' CnxEditada is the single argument. The result array is ignored.
            Me.Invoke("EditarConexion", New Object() {CnxEditada})
        End Sub
        
        Public Overloads Sub EditarConexionAsync(ByVal CnxEditada As Conexiones)
            ' Forwards with Nothing as userState.
            Me.EditarConexionAsync(CnxEditada, Nothing)
        End Sub
        
        Public Overloads Sub EditarConexionAsync(ByVal CnxEditada As Conexiones, ByVal userState As Object)
            If (Me.EditarConexionOperationCompleted Is Nothing) Then
                Me.EditarConexionOperationCompleted = AddressOf Me.OnEditarConexionOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("EditarConexion", New Object() {CnxEditada}, Me.EditarConexionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditarConexionOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditarConexionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no return value.
                RaiseEvent EditarConexionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string, RutaActualizacion, and returns a single Actualizaciones object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Actualizacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Actualizacion(ByVal RutaActualizacion As String) As Actualizaciones
            ' RutaActualizacion is the single argument, at index 0.
            Dim results() As Object = Me.Invoke("Actualizacion", New Object() {RutaActualizacion})
            ' A response without a value yields Nothing.
            Return CType(results(0),Actualizaciones)
        End Function
        
        Public Overloads Sub ActualizacionAsync(ByVal RutaActualizacion As String)
            ' Forwards with Nothing as userState.
            Me.ActualizacionAsync(RutaActualizacion, Nothing)
        End Sub
        
        Public Overloads Sub ActualizacionAsync(ByVal RutaActualizacion As String, ByVal userState As Object)
            If (Me.ActualizacionOperationCompleted Is Nothing) Then
                Me.ActualizacionOperationCompleted = AddressOf Me.OnActualizacionOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("Actualizacion", New Object() {RutaActualizacion}, Me.ActualizacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualizacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActualizacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Actualizaciones object is at index 0 of the wrapped Results.
                RaiseEvent ActualizacionCompleted(Me, New ActualizacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two strings, Modulo and Usuario, and returns a single PermisosEspeciales object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerPermisosEspeciales(ByVal Modulo As String, ByVal Usuario As String) As PermisosEspeciales
            ' Modulo at index 0 and Usuario at index 1. Both are strings, so their order is not
            ' checked by the compiler.
            Dim results() As Object = Me.Invoke("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario})
            ' A response without a value yields Nothing.
            Return CType(results(0),PermisosEspeciales)
        End Function
        
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerPermisosEspecialesAsync(Modulo, Usuario, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String, ByVal userState As Object)
            If (Me.ObtenerPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.ObtenerPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerPermisosEspecialesOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario}, Me.ObtenerPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerPermisosEspecialesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The PermisosEspeciales object is at index 0 of the wrapped Results.
                RaiseEvent ObtenerPermisosEspecialesCompleted(Me, New ObtenerPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string, Modulo, and returns a TipoPermisoEspecial array, the same element type
        ''' that GuardarTiposPermisosEspeciales sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTiposPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerTiposPermisosEspeciales(ByVal Modulo As String) As TipoPermisoEspecial()
            ' Modulo is the single argument, at index 0.
            Dim results() As Object = Me.Invoke("ObtenerTiposPermisosEspeciales", New Object() {Modulo})
            ' Cast to a TipoPermisoEspecial array. It can be Nothing.
            Return CType(results(0),TipoPermisoEspecial())
        End Function
        
        Public Overloads Sub ObtenerTiposPermisosEspecialesAsync(ByVal Modulo As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerTiposPermisosEspecialesAsync(Modulo, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerTiposPermisosEspecialesAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerTiposPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.ObtenerTiposPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerTiposPermisosEspecialesOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ObtenerTiposPermisosEspeciales", New Object() {Modulo}, Me.ObtenerTiposPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerTiposPermisosEspecialesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerTiposPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TipoPermisoEspecial array is at index 0 of the wrapped Results.
                RaiseEvent ObtenerTiposPermisosEspecialesCompleted(Me, New ObtenerTiposPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string, Modulo, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaModulo(ByVal Modulo As String) As Boolean
            ' Modulo is the single argument, at index 0.
            Dim results() As Object = Me.Invoke("ValidaModulo", New Object() {Modulo})
            ' A missing value converts to False, the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ValidaModuloAsync(ByVal Modulo As String)
            ' Forwards with Nothing as userState.
            Me.ValidaModuloAsync(Modulo, Nothing)
        End Sub
        
        Public Overloads Sub ValidaModuloAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ValidaModuloOperationCompleted Is Nothing) Then
                Me.ValidaModuloOperationCompleted = AddressOf Me.OnValidaModuloOperationCompleted
            End If
            ' Same one-element array as the blocking call.
            Me.InvokeAsync("ValidaModulo", New Object() {Modulo}, Me.ValidaModuloOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaModuloOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaModuloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is at index 0 of the wrapped Results.
                RaiseEvent ValidaModuloCompleted(Me, New ValidaModuloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the base CancelAsync public. It cancels the pending asynchronous call that was
        ''' started with this same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' A cancelled call still completes through its OnX callback, and the event it raises
            ' reports Cancelled as True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the host equals localhost, compared case-insensitively, and the
        ''' port is 1024 or higher. For example, localhost on port 8080 gives True. An http URL on
        ''' localhost with no port uses port 80 and gives False. A numeric loopback host gives
        ''' False, because only the host text is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string returns False before the Uri constructor is reached, so
            ' an empty setting does not throw here.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw UriFormatException.
            ' That exception then surfaces from the constructor or from the Url setter that called
            ' this function.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions are required. A low port on localhost, or any port on another host,
            ' is treated as remote.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' For example, an https URL on localhost port 44300 reaches here, and so does
                ' localhost on port 1024, the lowest port accepted. Localhost on port 1023 falls
                ' through to False.
                Return true
            End If
            ' Reached for any other host text, for ports below 1024, and for the scheme's default
            ' port (80 for http, 443 for https) when the URL names no port.
            Return false
        End Function
    End Class
    
End Namespace
