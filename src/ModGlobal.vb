''' <summary>
''' Shared state of the program: the clients of the security and invoicing services, and the
''' permission flags that frmPrincipal sets at start from the signed-in user's special permissions.
''' </summary>
Module ModGlobal
    Public ws As New wsLanbeto.wsLanbeTo
    Public wsf As New wsFactura.wsFacturacion

    'Pantallas
    Public PantallaRol As Boolean
    Public PantallaUsuario As Boolean
    Public PantallaTipo As Boolean
    Public PantallaConfig As Boolean

    'Roles
    Public AgregarRol As Boolean
    Public DesactivarRol As Boolean
    Public EditarRol As Boolean

    'Usuarios
    Public AgregarUsuario As Boolean
    Public DesactivarUsuario As Boolean
    Public ModificarDatosPersonales As Boolean
    Public ModificarPassword As Boolean
    Public ModificarRolUsuario As Boolean
    Public ModificarPermisosGenerales As Boolean
    Public ModificarPermisosReportes As Boolean
    Public ModificarPermisosEspeciales As Boolean
    Public ModificarPermisosEstaciones As Boolean
    Public ModificarFoto As Boolean
    Public ModificarCorreo As Boolean
    Public ModificarDatosOpcionales As Boolean
    Public CrearAdministradores As Boolean
    Public EditarSeguridadUsuario As Boolean
End Module
