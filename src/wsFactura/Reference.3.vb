Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    ''' <summary>
    ''' File format the invoicing service is asked to return, serialized in the tempuri.org XML
    ''' namespace. XmlSerializer writes and reads these members by name ("PDF", "XML", "PDFTicket"),
    ''' not by number, so renaming a member changes the value sent to the service and no longer
    ''' matches what it expects. Reordering members leaves the wire format alone but changes the
    ''' local integer values (PDF = 0, XML = 1, PDFTicket = 2), which matters to any code that casts
    ''' them to or from Integer. An uninitialized TipoArchivos variable is PDF, because that member
    ''' is 0. If the service returns a name not listed here, deserializing the response throws
    ''' instead of yielding a default. Updating the web reference rewrites this file, so hand edits
    ''' here are lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoArchivos
        
        '''<remarks/>
        PDF
        
        '''<remarks/>
        XML
        
        '''<remarks/>
        PDFTicket
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ValidarUsuarioWSCompletedEventHandler(ByVal sender As Object, ByVal e As ValidarUsuarioWSCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneVersionMinimaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneVersionMinimaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PrecioUnitarioCompletedEventHandler(ByVal sender As Object, ByVal e As PrecioUnitarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PrecioProductoCompletedEventHandler(ByVal sender As Object, ByVal e As PrecioProductoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ReporteClientesValesCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteClientesValesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ListaZonas_Desktop_EstadisticaCompletedEventHandler(ByVal sender As Object, ByVal e As ListaZonas_Desktop_EstadisticaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerBancosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerBancosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerCatalogoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCatalogoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ReportesValesCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesValesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ListaTiposCompletedEventHandler(ByVal sender As Object, ByVal e As ListaTiposCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ListaFacturaCreditosCompletedEventHandler(ByVal sender As Object, ByVal e As ListaFacturaCreditosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ValidaClienteCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaClienteCreditoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneClienteSIO8CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneClienteSIO8CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneEmpresaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneClienteCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneClienteCreditoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneClienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneConfEstCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneConfEstCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneServicio1CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneServicio1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneServicio2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneServicio2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneCorreosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneCorreosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneCorreosCBCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneCorreosCBCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtienePermisosFacCompletedEventHandler(ByVal sender As Object, ByVal e As ObtienePermisosFacCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneDatosFacturaImpCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDatosFacturaImpCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneValesDatosImpCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneValesDatosImpCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneDatosFacturaImpECNCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDatosFacturaImpECNCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneTicketCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneHistorialFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneHistorialFacturaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneHistorialFacturaWEBCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneHistorialFacturaWEBCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ReemiteFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ReemiteFacturaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ReenviarFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneDetalleHistorialFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDetalleHistorialFacturaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerAvisoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAvisoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerCodigosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCodigosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarCodigosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAnexoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitaAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerApoderadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitaApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneDireccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDireccionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerArchivoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerArchivoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerArchivoZIPCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerArchivoZIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ModificaDireccionCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaDireccionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ModificaCorreosCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaCorreosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ModificaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaClienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RegistrarMovimientosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RegenerarFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As RegenerarFacturaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarPermisoEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosEspecialesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerValesXEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerValesXEstacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerUsuarioIUGCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuarioIUGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtieneAddendaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAddendaCompletedEventArgs)
    
End Namespace

Namespace wsLanbeto
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TiposDato
        
        '''<remarks/>
        Texto
        
        '''<remarks/>
        Fecha
        
        '''<remarks/>
        Numerico
        
        '''<remarks/>
        Boleano
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardarTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardarPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposPermisosEspecialesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosEspecialesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesHistCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesHistCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesV3CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerUsuariosXRolCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosXRolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerRolesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRolesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerLoginCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerPermisosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerCamposReestriccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCamposReestriccionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerConexionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerConexionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerParametrosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerReportesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerRutasActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRutasActualizacionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardaBitacoraVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaBitacoraVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ValidaModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaModuloCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub Modifica_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub Actualiza_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerModulosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerTodosModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerTodosModulosLikeCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosLikeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EditarModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BorrarPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ActualizaPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerReportesXUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesXUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerReportes2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportes2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EjecutarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EjecutarReporte2CompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporte2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EditarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ActualizacionCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EditarConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ModificaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EliminaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearRolCompletedEventHandler(ByVal sender As Object, ByVal e As CrearRolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ValidaProcesadoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaProcesadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarReinstalarCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarInstaladoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarDescargadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DatosCompletedEventHandler(ByVal sender As Object, ByVal e As DatosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As CrearUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BuscarUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BuscarRolesCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarRolesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AutentificarDominioLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AutentificarDominioLoginCompletedEventArgs)
    
End Namespace
