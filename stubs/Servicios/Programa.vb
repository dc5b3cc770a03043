' Stand-in for the two SOAP services that the program calls: the security service (wsLanbeTo) and
' the invoicing service (wsFacturacion). It serves both on localhost, SOAP 1.1 document/literal,
' loads its data from Datos.xml at start, keeps it in memory and computes every answer from it.
'   Servicios.exe [puerto (8731)] [archivo de datos (Datos.xml beside the program)]
Module Programa
    Sub Main(ByVal args As String())
        Dim puerto As Integer = If(args.Length > 0, CInt(args(0)), 8731)
        Dim archivo As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos.xml"))
        Dim servidor As New Servidor(archivo)
        servidor.Iniciar(puerto)
        Console.WriteLine("Servicios en http://localhost:" & puerto & "/ con los datos de " & archivo)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module

Public Class Servidor
    Private Shared ReadOnly Ns As XNamespace = "http://tempuri.org/"
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Datos As XElement
    Private ReadOnly Escucha As New HttpListener

    Public Sub New(ByVal Archivo As String)
        Datos = XElement.Load(Archivo)
    End Sub

    Public Sub Iniciar(ByVal Puerto As Integer)
        Escucha.Prefixes.Add("http://localhost:" & Puerto & "/")
        Escucha.Start()
        Dim hilo As New Threading.Thread(AddressOf Escuchar) With {.IsBackground = True}
        hilo.Start()
    End Sub

    Private Sub Escuchar()
        While Escucha.IsListening
            Dim contexto As HttpListenerContext = Escucha.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Atender(contexto))
        End While
    End Sub

    ''' <summary>Answers one call; an error goes back as a SOAP fault.</summary>
    Private Sub Atender(ByVal Contexto As HttpListenerContext)
        Dim respuesta As XElement
        Try
            Dim peticion As XElement
            Using lector As New StreamReader(Contexto.Request.InputStream)
                peticion = XElement.Parse(lector.ReadToEnd()).Element(Soap + "Body").Elements().First()
            End Using
            Dim operacion As String = peticion.Name.LocalName
            Dim resultado As Object
            SyncLock Datos
                If Contexto.Request.Url.AbsolutePath.EndsWith("wsFacturacion.asmx", StringComparison.OrdinalIgnoreCase) Then
                    resultado = Facturacion(operacion, peticion)
                Else
                    resultado = Seguridad(operacion, peticion)
                End If
            End SyncLock
            respuesta = New XElement(Ns + (operacion & "Response"))
            If resultado IsNot Nothing Then respuesta.Add(New XElement(Ns + (operacion & "Result"), resultado))
            Contexto.Response.StatusCode = 200
        Catch ex As Exception
            respuesta = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
            Contexto.Response.StatusCode = 500
        End Try
        Dim sobre As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName), New XElement(Soap + "Body", respuesta))
        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(sobre.ToString(SaveOptions.DisableFormatting))
        Contexto.Response.ContentType = "text/xml; charset=utf-8"
        Contexto.Response.ContentLength64 = bytes.Length
        Contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        Contexto.Response.Close()
    End Sub

    Private Function Seguridad(ByVal Operacion As String, ByVal P As XElement) As Object
        Select Case Operacion
            Case "EstaActivo"
                Return True
            Case "ObtenerVersion"
                Dim version As XElement = Lista("Versiones").FirstOrDefault(Function(v) Igual(v.@Modulo, Dato(P, "Modulo")))
                If version Is Nothing Then Throw New ArgumentException("El modulo " & Dato(P, "Modulo") & " no tiene version")
                Return ConNs(version).Elements()
            Case "BuscarUsuario"
                Return Lista("Usuarios").Where(Function(u) Contiene(If(Dato(P, "Tipo") = "0", Valor(u, "Usuario"), Valor(u, "Nombre") & " " & Valor(u, "AppPat") & " " & Valor(u, "AppMat")), Dato(P, "Dato"))).Select(AddressOf ConNs).ToList()
            Case "ObtenerRoles"
                Return Lista("Roles").Select(AddressOf ConNs).ToList()
            Case "ObtenerPermisos"
                Return Lista("Modulos").Select(Function(m) PermisoDe(Dato(P, "Tipo"), Dato(P, "Clave"), m)).ToList()
            Case "CrearRol"
                Dim rol As XElement = SinNs(P.Element(Ns + "NuevoRol"), "Rol")
                rol.SetElementValue("LlaveRol", Siguiente("Roles", "LlaveRol"))
                Datos.Element("Roles").Add(rol)
                Return Valor(rol, "LlaveRol")
            Case "ModificaRol"
                ' Deactivating is EliminaRol's: here Activo can only turn a role active again.
                Dim enviado As XElement = P.Element(Ns + "rol")
                Dim rol As XElement = Buscar("Roles", "LlaveRol", Dato(enviado, "LlaveRol"))
                rol.SetElementValue("Nombre", Dato(enviado, "Nombre"))
                rol.SetElementValue("Descripcion", Dato(enviado, "Descripcion"))
                If Dato(enviado, "Activo") = "true" Then rol.SetElementValue("Activo", True)
            Case "EliminaRol"
                Buscar("Roles", "LlaveRol", Dato(P.Element(Ns + "rol"), "LlaveRol")).SetElementValue("Activo", False)
            Case "Actualiza_Permisos"
                For Each permiso As XElement In P.Element(Ns + "Permisos").Elements().Select(Function(x) SinNs(x, "Permiso"))
                    Lista("Permisos").Where(Function(x) MismoObjeto(x, permiso) And Valor(x, "LlaveModulo") = Valor(permiso, "LlaveModulo")).Remove()
                    Datos.Element("Permisos").Add(permiso)
                Next
            Case "ObtenerReportes2"
                Return Lista("Reportes").Select(Function(r) ConNs(ReporteDe(Dato(P, "Tipo"), Dato(P, "Objeto"), r))).ToList()
            Case "ActualizaPermisosReportes"
                Dim permisos As List(Of XElement) = P.Element(Ns + "Permisos").Elements().Select(Function(x) SinNs(x, "Permiso")).ToList()
                For Each permiso As XElement In permisos
                    Lista("PermisosReportes").Where(Function(x) MismoObjeto(x, permiso)).Remove()
                Next
                Datos.Element("PermisosReportes").Add(permisos)
            Case "BorrarPermisosReportes"
                Lista("PermisosReportes").Where(Function(x) Valor(x, "TipoPermiso") = Dato(P, "Tipo") And Valor(x, "LlaveObjeto") = Dato(P, "IdObjeto")).Remove()
            Case "ObtenerTodosModulosLike"
                Return Lista("Modulos").Where(Function(m) Contiene(Valor(m, "Nombre"), Dato(P, "Modulo"))).Select(AddressOf ConNs).ToList()
            Case "ValidaModulo"
                Return Lista("Modulos").Any(Function(m) Igual(Valor(m, "Nombre"), Dato(P, "Modulo")))
            Case "ObtenerTiposPermisosEspeciales"
                Return TiposDe(Dato(P, "Modulo")).Select(AddressOf ConNs).ToList()
            Case "GuardarTiposPermisosEspeciales"
                For Each tipo As XElement In P.Element(Ns + "Tipos").Elements().Select(Function(x) SinNs(x, "TipoPermisoEspecial"))
                    TiposDe(Valor(tipo, "Modulo")).Where(Function(x) Valor(x, "ID") = Valor(tipo, "ID")).Remove()
                    Datos.Element("TiposPermisosEspeciales").Add(tipo)
                Next
            Case "ObtenerPermisosEspeciales"
                Dim tiene As List(Of String) = EspecialesDe(Dato(P, "Modulo"), Dato(P, "Usuario")).Select(Function(x) x.@Id).ToList()
                Return {New XElement(Ns + "Modulo", Dato(P, "Modulo")), New XElement(Ns + "Usuario", Dato(P, "Usuario")),
                        New XElement(Ns + "Permisos", TiposDe(Dato(P, "Modulo")).Where(Function(t) tiene.Contains(Valor(t, "ID"))).Select(Function(t) _
                            New XElement(Ns + "TipoPermiso", New XElement(Ns + "Id", Valor(t, "ID")), New XElement(Ns + "Descripcion", Valor(t, "Descripcion")), New XElement(Ns + "Valor", True))))}
            Case "GuardarPermisosEspeciales"
                Dim permisos As XElement = P.Element(Ns + "Permisos")
                Dim modulo As String = Dato(permisos, "Modulo"), usuario As String = Dato(permisos, "Usuario")
                EspecialesDe(modulo, usuario).Remove()
                For Each tipo As XElement In permisos.Element(Ns + "Permisos").Elements().Where(Function(x) Dato(x, "Valor") = "true")
                    Datos.Element("PermisosEspeciales").Add(New XElement("Permiso", New XAttribute("Modulo", modulo), New XAttribute("Usuario", usuario), New XAttribute("Id", Dato(tipo, "Id"))))
                Next
            Case "CrearUsuario"
                Dim usuario As XElement = SinNs(P.Element(Ns + "User"), "Usuario")
                If Lista("Usuarios").Any(Function(u) Igual(Valor(u, "Usuario"), Valor(usuario, "Usuario"))) Then Throw New ArgumentException("El usuario " & Valor(usuario, "Usuario") & " ya existe")
                usuario.SetElementValue("LlaveUsuario", Siguiente("Usuarios", "LlaveUsuario"))
                Datos.Element("Usuarios").Add(usuario)
                Return Valor(usuario, "LlaveUsuario")
            Case "Modifica_Usuario"
                Dim usuario As XElement = SinNs(P.Element(Ns + "user"), "Usuario")
                Buscar("Usuarios", "LlaveUsuario", Valor(usuario, "LlaveUsuario")).ReplaceWith(usuario)
            Case Else
                Throw New NotSupportedException("Operacion no disponible: " & Operacion)
        End Select
        Return Nothing
    End Function

    Private Function Facturacion(ByVal Operacion As String, ByVal P As XElement) As Object
        Dim usuario As String = Dato(P, "Usuario")
        Select Case Operacion
            Case "ListaEstaciones"
                Return Lista("Estaciones").Select(AddressOf ConNs).ToList()
            Case "ListaEstaciones_Desktop"
                Dim suyas As List(Of String) = EstacionesDe(usuario).Select(Function(x) x.@NoEstacion).ToList()
                Return Lista("Estaciones").Where(Function(e) suyas.Contains(Valor(e, "NoEstacion"))).Select(AddressOf ConNs).ToList()
            Case "QuitarPermisoEstacion"
                EstacionesDe(usuario).Remove()
            Case "AgregaPermisoEstacion"
                For Each estacion As XElement In P.Element(Ns + "Estaciones").Elements()
                    If Not EstacionesDe(usuario).Any(Function(x) x.@NoEstacion = estacion.Value) Then
                        Datos.Element("EstacionesUsuario").Add(New XElement("Estacion", New XAttribute("Usuario", usuario), New XAttribute("NoEstacion", estacion.Value)))
                    End If
                Next
            Case "ObtenerUsuarioIUG"
                Dim iug As XElement = Lista("UsuariosIUG").FirstOrDefault(Function(x) Igual(x.@Usuario, usuario))
                If iug Is Nothing Then iug = New XElement("DatosUsuarioIUG", New XElement("TodasLetras", False), New XElement("Zona", 0))
                Return ConNs(iug).Elements()
            Case "AgregarUsuarioIUG"
                Lista("UsuariosIUG").Where(Function(x) Igual(x.@Usuario, usuario)).Remove()
                Datos.Element("UsuariosIUG").Add(New XElement("DatosUsuarioIUG", New XAttribute("Usuario", usuario), New XAttribute("Nombre", Dato(P, "Nombre")),
                    New XElement("LetraFolio", Dato(P, "Letra")), New XElement("TodasLetras", Dato(P, "TodasLetras")), New XElement("Zona", Dato(P, "Zona"))))
            Case Else
                Throw New NotSupportedException("Operacion no disponible: " & Operacion)
        End Select
        Return Nothing
    End Function

    ''' <summary>The stored rights of an object (Tipo 0 a role, 1 a user) over a module; zeros where none are stored.</summary>
    Private Function PermisoDe(ByVal Tipo As String, ByVal Clave As String, ByVal Modulo As XElement) As XElement
        Dim guardado As XElement = Lista("Permisos").FirstOrDefault(Function(x) Valor(x, "TipoPermiso") = Tipo And Valor(x, "LlaveObjeto") = Clave And Valor(x, "LlaveModulo") = Valor(Modulo, "LlaveModulo"))
        Dim permiso As New XElement(Ns + "Permiso", New XElement(Ns + "LlavePermiso", 0), New XElement(Ns + "TipoPermiso", Tipo), New XElement(Ns + "LlaveObjeto", Clave),
                                    New XElement(Ns + "LlaveModulo", Valor(Modulo, "LlaveModulo")), New XElement(Ns + "NombreModulo", Valor(Modulo, "Nombre")))
        For Each derecho As String In {"PermiteVer", "PermiteAgregar", "PermiteModificar", "PermiteConsultar", "PermiteEliminar"}
            permiso.Add(New XElement(Ns + derecho, If(guardado Is Nothing, "0", Valor(guardado, derecho))))
        Next
        Return permiso
    End Function

    Private Function ReporteDe(ByVal Tipo As String, ByVal Objeto As String, ByVal Reporte As XElement) As XElement
        Dim copia As New XElement(Reporte)
        copia.SetElementValue("Activo", Lista("PermisosReportes").Any(Function(x) Valor(x, "TipoPermiso") = Tipo And Valor(x, "LlaveObjeto") = Objeto And Valor(x, "LlaveModulo") = Valor(Reporte, "IdReporte")))
        Return copia
    End Function

    Private Function TiposDe(ByVal Modulo As String) As IEnumerable(Of XElement)
        Return Lista("TiposPermisosEspeciales").Where(Function(t) Igual(Valor(t, "Modulo"), Modulo)).OrderBy(Function(t) CInt(Valor(t, "ID")))
    End Function

    Private Function EspecialesDe(ByVal Modulo As String, ByVal Usuario As String) As IEnumerable(Of XElement)
        Return Lista("PermisosEspeciales").Where(Function(x) Igual(x.@Modulo, Modulo) And Igual(x.@Usuario, Usuario))
    End Function

    Private Function EstacionesDe(ByVal Usuario As String) As IEnumerable(Of XElement)
        Return Lista("EstacionesUsuario").Where(Function(x) Igual(x.@Usuario, Usuario))
    End Function

    Private Function MismoObjeto(ByVal A As XElement, ByVal B As XElement) As Boolean
        Return Valor(A, "TipoPermiso") = Valor(B, "TipoPermiso") And Valor(A, "LlaveObjeto") = Valor(B, "LlaveObjeto")
    End Function

    Private Function Lista(ByVal Coleccion As String) As IEnumerable(Of XElement)
        Return Datos.Element(Coleccion).Elements()
    End Function

    Private Function Buscar(ByVal Coleccion As String, ByVal Llave As String, ByVal Valor As String) As XElement
        Dim elemento As XElement = Lista(Coleccion).FirstOrDefault(Function(x) Me.Valor(x, Llave) = Valor)
        If elemento Is Nothing Then Throw New ArgumentException("No existe " & Llave & " " & Valor)
        Return elemento
    End Function

    Private Function Siguiente(ByVal Coleccion As String, ByVal Llave As String) As Integer
        Return Lista(Coleccion).Select(Function(x) CInt(Valor(x, Llave))).DefaultIfEmpty(0).Max() + 1
    End Function

    Private Function Valor(ByVal Elemento As XElement, ByVal Nombre As String) As String
        Return CStr(Elemento.Element(Nombre))
    End Function

    Private Shared Function Dato(ByVal Elemento As XElement, ByVal Nombre As String) As String
        Return CStr(Elemento.Element(Ns + Nombre))
    End Function

    Private Shared Function Igual(ByVal A As String, ByVal B As String) As Boolean
        Return String.Equals(A, B, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function Contiene(ByVal Texto As String, ByVal Parte As String) As Boolean
        Return If(Texto, "").IndexOf(If(Parte, ""), StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    ''' <summary>A copy in the services' namespace, as the clients read it.</summary>
    Private Shared Function ConNs(ByVal Elemento As XElement) As XElement
        Return New XElement(Ns + Elemento.Name.LocalName, Elemento.Nodes().Select(Function(n) If(TypeOf n Is XElement, ConNs(CType(n, XElement)), n)))
    End Function

    ''' <summary>A copy without namespace, named as it is stored.</summary>
    Private Shared Function SinNs(ByVal Elemento As XElement, ByVal Nombre As String) As XElement
        Return New XElement(Nombre, Elemento.Elements().Select(Function(e) If(e.HasElements, SinNs(e, e.Name.LocalName), New XElement(e.Name.LocalName, e.Value))))
    End Function
End Class
