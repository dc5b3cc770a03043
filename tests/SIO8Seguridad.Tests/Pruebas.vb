Imports SIO8Seguridad.ModGlobal

''' <summary>
''' The program's jobs, through frmPrincipal and its screens as the program joins them, against the
''' services' stand-in (started by test.sh on localhost:8731).
''' </summary>
Public Class Pruebas
    ''' <summary>
    ''' Nine digits of the time of day: hours, minutes, seconds and milliseconds. They are appended
    ''' to role names, logins, file and folder names, so the records one run leaves on the service
    ''' don't collide with those of an earlier run. Being Shared ReadOnly, it is computed once and
    ''' every test in the class shares the same value.
    ''' </summary>
    Private Shared ReadOnly Marca As String = Date.Now.ToString("HHmmssfff")
    ''' <summary>
    ''' Security.log sits beside the program's assembly. Tests count its lines before a step and
    ''' then read only the lines written after it.
    ''' </summary>
    Private Shared ReadOnly RutaLog As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(frmPrincipal).Assembly.Location), "Security.log")

    ''' <summary>
    ''' Only top-level nodes are searched, by exact text. First throws when no node matches, and
    ''' that fails the test.
    ''' </summary>
    Private Shared Function Nodo(ByVal Arbol As TreeView, ByVal Texto As String) As TreeNode
        Return Arbol.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = Texto)
    End Function

    ''' <summary>
    ''' Same lookup one level down, among the direct children of Padre.
    ''' </summary>
    Private Shared Function Hijo(ByVal Padre As TreeNode, ByVal Texto As String) As TreeNode
        Return Padre.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = Texto)
    End Function

    ''' <summary>
    ''' Single requires exactly one permission row for the module. The five rights come back in the
    ''' order Ver, Consultar, Agregar, Modificar, Eliminar, which is the order of a module's child
    ''' nodes in the trees. So {1, 0, 0, 0, 0} means only Ver is set to 1.
    ''' </summary>
    Private Shared Function Derechos(ByVal Permisos() As wsLanbeto.Permiso, ByVal Modulo As String) As Integer()
        Dim p As wsLanbeto.Permiso = Permisos.Single(Function(x) x.NombreModulo = Modulo)
        Return {p.PermiteVer, p.PermiteConsultar, p.PermiteAgregar, p.PermiteModificar, p.PermiteEliminar}
    End Function

    ''' <summary>
    ''' Looks only at window buttons, not toolbar items, and throws if no button has that text.
    ''' </summary>
    Private Shared Function Habilitada(ByVal f As frmPrincipal, ByVal Opcion As String) As Boolean
        Return Controles(Of Button)(f).First(Function(b) b.Text = Opcion).Enabled
    End Function

    ''' <summary>
    ''' Creates the role straight through the service, with no screen involved, and returns the key
    ''' the service gives it. Every such role is active with the description "De prueba", which
    ''' later assertions rely on.
    ''' </summary>
    Private Shared Function CrearRol(ByVal Nombre As String) As Integer
        Return ws.CrearRol(New wsLanbeto.Rol With {.Nombre = Nombre, .Descripcion = "De prueba", .Activo = True})
    End Function

    <Fact>
    Public Sub Inicio_AbreLaVentanaDelUsuarioYRegistraElInicio()
        ' Counting first means only lines written by this start are inspected. A missing file
        ' counts as 0, so every line read afterwards is new.
        Dim antes As Integer = If(IO.File.Exists(RutaLog), IO.File.ReadAllLines(RutaLog).Length, 0)
        EnUI(Sub()
                 ' Iniciar sets the shared Login before constructing the window, so the start
                 ' signs in as admin.
                 Dim f As frmPrincipal = Iniciar("admin")
                 Assert.True(f.Visible)
                 Assert.Equal("admin", f.Usuario)
                 Assert.Equal("Security", f.Text)
                 f.Close()
             End Sub)
        ' By the time EnUI returns, the start has run on the UI thread and written its lines.
        Dim nuevas As String() = IO.File.ReadAllLines(RutaLog).Skip(antes).ToArray()
        Assert.Contains(nuevas, Function(l) l.Contains("admin") And l.EndsWith("Inicio Aplicacion"))
    End Sub

    <Fact>
    Public Sub Inicio_ConUnaVersionMasNuevaEnElServicio_CierraLaVentana()
        ' A second service is loaded from VersionNueva.xml and listens on its own port, so the
        ' usual service is untouched.
        Dim servidor As New Servicios.Servidor(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VersionNueva.xml"))
        servidor.Iniciar(8741)
        ' The value of this setting is the service URL the program builds its proxy from. It is
        ' swapped for this start only, and the Finally block restores it so later tests reach the
        ' usual service.
        Dim ajustes As Configuration.SettingsBase = Global.SIO8Seguridad.My.MySettings.Default
        Dim original As Object = ajustes("SIO8Seguridad_wsLanbeto_wsLanbeTo")
        ajustes("SIO8Seguridad_wsLanbeto_wsLanbeTo") = "http://localhost:8741/wsLanbeTo.asmx"
        Try
            EnUI(Sub()
                     Dim f As frmPrincipal = Iniciar("admin")
                     ' Runs pending messages of the UI thread once before Visible is checked. The
                     ' window is expected to be hidden after its start has compared versions.
                     Application.DoEvents()
                     Assert.False(f.Visible)
                 End Sub)
        Finally
            ajustes("SIO8Seguridad_wsLanbeto_wsLanbeTo") = original
        End Try
    End Sub

    <Fact>
    Public Sub Pantallas_SeHabilitanSegunLosPermisosEspecialesDeSecurity()
        ' A special permission whose description frmPrincipal doesn't know changes nothing.
        ws.GuardarTiposPermisosEspeciales({New wsLanbeto.TipoPermisoEspecial With {.ID = 90, .Descripcion = "Permiso Desconocido", .Modulo = "Security"}})
        ' Takes operador's current special permission IDs and drops 90, then appends 90 once. ID
        ' 90 therefore appears exactly once whether or not an earlier run already stored it.
        Dim tiene = ws.ObtenerPermisosEspeciales("Security", "operador").Permisos.Select(Function(p) p.Id).Where(Function(i) i <> 90).ToList()
        tiene.Add(90)
        ' The whole list is saved back, each entry with Valor True, so operador keeps every
        ' permission held before.
        ws.GuardarPermisosEspeciales(New wsLanbeto.PermisosEspeciales With {.Modulo = "Security", .Usuario = "operador",
            .Permisos = tiene.Select(Function(i) New wsLanbeto.TipoPermiso With {.Id = i, .Valor = True}).ToArray()})
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("operador")
                 Assert.True(Habilitada(f, "Roles"))
                 Assert.True(Habilitada(f, "Usuarios"))
                 Assert.False(Habilitada(f, "Tipos"))
                 Assert.True(Habilitada(f, "Config"))
                 ' These flags come from ModGlobal and are set during Iniciar from the signed-in
                 ' user's permissions. They are read right after the start, before anything
                 ' changes them.
                 Assert.True(EditarRol And ModificarDatosPersonales And ModificarCorreo)
                 Assert.False(AgregarRol Or DesactivarRol Or AgregarUsuario Or ModificarPassword Or CrearAdministradores Or EditarSeguridadUsuario)
                 ' Only Buscar appears: without AgregarRol the Nuevo item isn't shown.
                 Assert.Equal({"Buscar"}, Botones(f))
                 f.Close()

                 ' invitado holds no screen at all, so the message control is shown instead of a
                 ' screen.
                 f = Iniciar("invitado")
                 Assert.False(Habilitada(f, "Roles") Or Habilitada(f, "Usuarios") Or Habilitada(f, "Tipos") Or Habilitada(f, "Config"))
                 Assert.True(Controles(Of usrMensaje)(f).Single().Visible)
                 f.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Pantallas_UnUsuarioDeRol1LasTieneTodas()
        EnUI(Sub()
                 ' admin holds no special permission: Rol 1 alone gives every screen and action.
                 Dim f As frmPrincipal = Iniciar("admin")
                 Assert.True(Habilitada(f, "Roles") And Habilitada(f, "Usuarios") And Habilitada(f, "Tipos") And Habilitada(f, "Config"))
                 Assert.True(AgregarRol And DesactivarRol And EditarRol And AgregarUsuario And DesactivarUsuario And ModificarDatosPersonales And
                             ModificarPassword And ModificarRolUsuario And ModificarPermisosGenerales And ModificarPermisosReportes And
                             ModificarPermisosEspeciales And ModificarPermisosEstaciones And ModificarFoto And ModificarCorreo And
                             ModificarDatosOpcionales And CrearAdministradores And EditarSeguridadUsuario)
                 Assert.True(Controles(Of usrRoles)(f).Single().Visible)
                 ' The Roles screen is the one open after the start, and its toolbar offers Nuevo
                 ' before Buscar.
                 Assert.Equal({"Nuevo", "Buscar"}, Botones(f))
                 f.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Roles_CrearUnoConPermisosYReportes()
        ' The Marca suffix keeps the name unique, so the Single lookups after the run find just
        ' this role.
        Dim nombre As String = "Auditores " & Marca
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Dim r As usrRoles = Controles(Of usrRoles)(f).Single()
                 Pulsar(f, "Nuevo")
                 ' After Nuevo the toolbar switches to editing items only.
                 Assert.Equal({"Cancelar", "Guardar"}, Botones(f))
                 ' A new role's module node starts at image 0, which means no rights.
                 Assert.Equal(0, Nodo(r.tPermisos, "Security").ImageIndex)
                 r.txtRol.Text = nombre
                 r.txtDescripcion.Text = "Revisan"
                 r.chkActivo.Checked = True
                 ' Double-clicking a module node at 0 sets it and all five children to 1, giving
                 ' {1, 1, 1, 1, 1}. Facturacion gets a double-click on its Ver child only, giving
                 ' {1, 0, 0, 0, 0}. Inventarios is left alone, giving all zeros.
                 DobleClic(Nodo(r.tPermisos, "Security"))
                 DobleClic(Hijo(Nodo(r.tPermisos, "Facturacion"), "Ver"))
                 ' Report nodes are plain check boxes, so setting Checked is enough here.
                 Nodo(r.tReportes, "Bitacora de Accesos").Checked = True
                 Pulsar(f, "Guardar")
                 Assert.Equal("Se guardo correctamente el rol", Estado(f))
                 f.Close()
             End Sub)
        Dim rol As wsLanbeto.Rol = ws.ObtenerRoles().Single(Function(x) x.Nombre = nombre)
        Assert.True(rol.Activo)
        Assert.Equal("Revisan", rol.Descripcion)
        ' The first argument 0 selects role permissions. The user test passes 1 with a user key
        ' instead.
        Dim permisos() As wsLanbeto.Permiso = ws.ObtenerPermisos(0, rol.LlaveRol)
        Assert.Equal({1, 1, 1, 1, 1}, Derechos(permisos, "Security"))
        Assert.Equal({1, 0, 0, 0, 0}, Derechos(permisos, "Facturacion"))
        Assert.Equal({0, 0, 0, 0, 0}, Derechos(permisos, "Inventarios"))
        Assert.Equal({"Bitacora de Accesos"}, ws.ObtenerReportes2(rol.LlaveRol, 0).Where(Function(x) x.Activo).Select(Function(x) x.NombreReporte))
    End Sub

    <Fact>
    Public Sub Roles_BuscarPorNombreVerYEditar()
        Dim nombre As String = "Editable " & Marca
        Dim llave As Integer = CrearRol(nombre)
        ' This single report entry for the new role is what makes the first report node come up
        ' checked when the role is loaded.
        ws.ActualizaPermisosReportes({New wsLanbeto.Permiso With {.TipoPermiso = 0, .LlaveObjeto = llave, .LlaveModulo = 1}})
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Dim r As usrRoles = Controles(Of usrRoles)(f).Single()
                 ' The answer must be armed before Buscar is pressed. The search dialog opens
                 ' modally inside the click, and only the timer set by Responder, ticking in that
                 ' modal loop, can fill in the dialog and close it.
                 ElegirEnBusqueda("Editable", 0, "Nombre", nombre)
                 Pulsar(f, "Buscar")
                 Assert.Equal(nombre, r.txtRol.Text)
                 Assert.Equal("De prueba", r.txtDescripcion.Text)
                 Assert.True(r.chkActivo.Checked)
                 Assert.Equal({"Security", "Facturacion", "Inventarios"}, r.tPermisos.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
                 Assert.Equal({"Ver", "Consultar", "Agregar", "Modificar", "Eliminar"}, Nodo(r.tPermisos, "Security").Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
                 Assert.Equal({True, False, False}, r.tReportes.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Checked))
                 ' Two double-clicks move the module 0 → 1 → 2, and every child follows.
                 ' Inventarios is saved as {2, 2, 2, 2, 2}.
                 DobleClic(Nodo(r.tPermisos, "Inventarios"))
                 DobleClic(Nodo(r.tPermisos, "Inventarios"))
                 r.txtDescripcion.Text = "Cambiada"
                 ' This unchecks the only checked report, so afterwards no report of the role is
                 ' active.
                 Nodo(r.tReportes, "Usuarios por Rol").Checked = False
                 Pulsar(f, "Guardar")
                 Assert.Equal("Se Guardaron los Cambios Correctamente", Estado(f))
                 f.Close()
             End Sub)
        Assert.Equal("Cambiada", ws.ObtenerRoles().Single(Function(x) x.LlaveRol = llave).Descripcion)
        Assert.Equal({2, 2, 2, 2, 2}, Derechos(ws.ObtenerPermisos(0, llave), "Inventarios"))
        Assert.DoesNotContain(ws.ObtenerReportes2(llave, 0), Function(x) x.Activo)
    End Sub

    <Fact>
    Public Sub ArbolDePermisos_DobleClicCiclaElEstadoYElModuloLoTomaDeSusDerechos()
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Dim r As usrRoles = Controles(Of usrRoles)(f).Single()
                 Pulsar(f, "Nuevo")
                 Dim modulo As TreeNode = Nodo(r.tPermisos, "Security")
                 Dim ver As TreeNode = Hijo(modulo, "Ver")
                 ' With Ver at 1 and its siblings at 0, the module shows 2. With Ver at 2 the
                 ' module still shows 2. With every child back at 0 the module shows 0.
                 DobleClic(ver)
                 Assert.Equal({1, 2}, {ver.ImageIndex, modulo.ImageIndex})
                 DobleClic(ver)
                 Assert.Equal({2, 2}, {ver.ImageIndex, modulo.ImageIndex})
                 DobleClic(ver)
                 Assert.Equal({0, 0}, {ver.ImageIndex, modulo.ImageIndex})
                 ' A module double-click cycles 0 → 1 → 2 → 0 and copies its new state to every
                 ' child. One click gives all 1s, and two more bring all back to 0.
                 DobleClic(modulo)
                 Assert.Equal(1, modulo.ImageIndex)
                 Assert.All(modulo.Nodes.Cast(Of TreeNode)(), Sub(n) Assert.Equal(1, n.ImageIndex))
                 DobleClic(modulo)
                 DobleClic(modulo)
                 Assert.Equal(0, modulo.ImageIndex)
                 Assert.All(modulo.Nodes.Cast(Of TreeNode)(), Sub(n) Assert.Equal(0, n.ImageIndex))
                 f.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub BusquedaDeRoles_DuplicaLasComillasDelFiltro()
        ' The apostrophe in the name is what exercises the search filter's quoting.
        ' ElegirEnBusqueda also checks that every row shown contains "O'Neil".
        Dim nombre As String = "O'Neil " & Marca
        CrearRol(nombre)
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 ElegirEnBusqueda("O'Neil", 0, "Nombre", nombre)
                 Pulsar(f, "Buscar")
                 Assert.Equal(nombre, Controles(Of usrRoles)(f).Single().txtRol.Text)
                 f.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Roles_NombreEnBlanco_SeRechazaConUnMensaje()
        ' The count taken before lets the test prove that the refused save created no role.
        Dim antes As Integer = ws.ObtenerRoles().Length
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Pulsar(f, "Nuevo")
                 Controles(Of usrRoles)(f).Single().txtDescripcion.Text = "Sin nombre"
                 Pulsar(f, "Guardar")
                 Assert.Equal("No puede dejar en blanco el campo ROL", Estado(f))
                 f.Close()
             End Sub)
        Assert.Equal(antes, ws.ObtenerRoles().Length)
    End Sub

    <Fact>
    Public Sub Roles_DesactivarSoloConElPermisoDesactivarRol()
        Dim nombre As String = "Temporal " & Marca
        Dim llave As Integer = CrearRol(nombre)
        ' operador goes first, so admin's step starts from the untouched role. A save by operador
        ' would change the description before admin's step.
        For Each login As String In {"operador", "admin"}
            Dim mensaje As New List(Of String)
            EnUI(Sub()
                     Dim f As frmPrincipal = Iniciar(login)
                     Dim r As usrRoles = Controles(Of usrRoles)(f).Single()
                     ElegirEnBusqueda("Temporal", 0, "Nombre", nombre)
                     Pulsar(f, "Buscar")
                     r.chkActivo.Checked = False
                     r.txtDescripcion.Text = "Cambiada por " & login
                     ' Armed before Guardar. When no box opens, as for admin, EnUI disposes the
                     ' timer at its end, so it can't answer a box in a later test.
                     ResponderMensaje(mensaje)
                     Pulsar(f, "Guardar")
                     f.Close()
                 End Sub)
            Dim rol As wsLanbeto.Rol = ws.ObtenerRoles().Single(Function(x) x.LlaveRol = llave)
            If login = "operador" Then
                ' Refused: nothing of the role is saved.
                Assert.Equal("Permisos", mensaje.FirstOrDefault())
                Assert.Equal({True, "De prueba"}, {rol.Activo, rol.Descripcion})
            Else
                Assert.Empty(mensaje)
                Assert.Equal({False, "Cambiada por admin"}, {rol.Activo, rol.Descripcion})
            End If
        Next
    End Sub

    <Fact>
    Public Sub Roles_GuardarSoloConUnRolNuevoOConEditarRol()
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("operador")
                 ' Set after Iniciar, these flags override what the start computed, for this
                 ' process only. The screen is then opened again with Roles so that it works with
                 ' the new values.
                 AgregarRol = True
                 EditarRol = False
                 Pulsar(f, "Roles")
                 Pulsar(f, "Nuevo")
                 Assert.Equal({"Cancelar", "Guardar"}, Botones(f))
                 Pulsar(f, "Cancelar")
                 ElegirEnBusqueda("Oper", 0, "Nombre", "Operadores")
                 Pulsar(f, "Buscar")
                 ' An existing role loaded without EditarRol offers only Cancelar, so it can't be
                 ' saved.
                 Assert.Equal({"Cancelar"}, Botones(f))
                 f.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Usuarios_CrearUnoConTodosSusDatos()
        Dim login As String = "nuevo" & Marca
        ' The temporary picture's name carries Marca so runs don't overwrite each other's file.
        Dim archivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "foto" & Marca & ".png")
        Using foto As New Bitmap(400, 300)
            foto.Save(archivo, Imaging.ImageFormat.Png)
        End Using
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Pulsar(f, "Usuarios")
                 Dim u As usrUsuario = Controles(Of usrUsuario)(f).Single()
                 Pulsar(f, "Nuevo")
                 Assert.Equal({"Cancelar", "Guardar"}, Botones(f))
                 u.txtUsuario.Text = login
                 u.txtPassword.Text = "secreta"
                 ' Rol 2 is selected by value, and the saved user is checked for Rol 2 afterwards.
                 u.cmbRol.SelectedValue = 2
                 u.txtNombre.Text = "Nora"
                 u.txtApellidoP.Text = "Vega"
                 u.txtApellidoM.Text = "Luna"
                 u.txtCorreo.Text = "nora@empresa.mx"
                 u.txtLetra.Text = "C"
                 u.txtZona.Text = "2"
                 u.chkTodasLetras.Checked = True
                 ' The 400×300 picture is fitted into 155×171 keeping its 4:3 shape. Width 155
                 ' gives height 300×155/400 = 116.25, stored as 155×116, which is the size
                 ' asserted after the save.
                 u.picFoto.Image = u.Redimensionar(New Bitmap(archivo), 155, 171)
                 DobleClic(Nodo(u.tPermisos, "Inventarios"))
                 Nodo(u.tReportes, "Ventas por Estacion").Checked = True
                 Hijo(Nodo(u.tEspeciales, "Facturacion"), "Cancelar Facturas").Checked = True
                 Hijo(Nodo(u.tEspeciales, "Security"), "Acceso a Roles").Checked = True
                 ' The check box is changed first and then the node is clicked, as a user's click
                 ' would do. Zona Sur's stations 201 and 202 end up as the user's stations.
                 Dim sur As TreeNode = Nodo(u.tEstaciones, "Zona Sur")
                 sur.Checked = True
                 Clic(sur)
                 Pulsar(f, "Guardar")
                 Assert.Equal("Se guardo el usuario correctamente", Estado(f))
                 f.Close()
             End Sub)
        Dim usuario As wsLanbeto.Usuario = ws.BuscarUsuario(0, login).Single()
        Assert.Equal({"Nora", "Vega", "Luna", "nora@empresa.mx"}, {usuario.Nombre, usuario.AppPat, usuario.AppMat, usuario.Correo})
        Assert.Equal(2, usuario.Rol)
        ' The password is stored encrypted, so it is decrypted before comparing with the typed
        ' text.
        Assert.Equal("secreta", RG.Functions.FCifrado.Encripcion(usuario.Password, RG.Functions.FCifrado.Formatos.Texto, RG.Functions.FCifrado.Encriptar.Desencriptar))
        Using foto As Image = RG.Functions.FGenerales.Bytes2Image(usuario.Foto)
            Assert.Equal(New Size(155, 116), foto.Size)
        End Using
        ' Argument 1 selects user permissions. The single module double-click gave Inventarios all
        ' five rights.
        Assert.Equal({1, 1, 1, 1, 1}, Derechos(ws.ObtenerPermisos(1, usuario.LlaveUsuario), "Inventarios"))
        Assert.Equal({"Ventas por Estacion"}, ws.ObtenerReportes2(usuario.LlaveUsuario, 1).Where(Function(x) x.Activo).Select(Function(x) x.NombreReporte))
        Assert.Equal({"Cancelar Facturas"}, ws.ObtenerPermisosEspeciales("Facturacion", login).Permisos.Select(Function(p) p.Descripcion))
        Assert.Equal({"Acceso a Roles"}, ws.ObtenerPermisosEspeciales("Security", login).Permisos.Select(Function(p) p.Descripcion))
        Assert.Equal({201, 202}, wsf.ListaEstaciones_Desktop(login).Select(Function(e) e.NoEstacion).OrderBy(Function(n) n))
        Dim iug As wsFactura.DatosUsuarioIUG = wsf.ObtenerUsuarioIUG(login)
        Assert.Equal({"C", "True", "2"}, {iug.LetraFolio, CStr(iug.TodasLetras), CStr(iug.Zona)})
    End Sub

    <Fact>
    Public Sub Usuarios_BuscarPorNombreVerYEditarSegunLosPermisos()
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("operador")
                 Pulsar(f, "Usuarios")
                 Dim u As usrUsuario = Controles(Of usrUsuario)(f).Single()
                 ' Filter kind 1 finds operador by the name Oscar. The row is then chosen by its
                 ' Usuario column.
                 ElegirEnBusqueda("Oscar", 1, "Usuario", "operador")
                 Pulsar(f, "Buscar")
                 Assert.Equal({"operador", "operador1", "2", "Oscar", "Perez", "Diaz"},
                              {u.txtUsuario.Text, u.txtPassword.Text, CStr(u.cmbRol.SelectedValue), u.txtNombre.Text, u.txtApellidoP.Text, u.txtApellidoM.Text})
                 Assert.NotNull(u.picFoto.Image)
                 Assert.Equal({"B", "1"}, {u.txtLetra.Text, u.txtZona.Text})
                 Assert.False(u.chkTodasLetras.Checked)
                 Assert.Equal({1, 1, 0, 0, 0}, Nodo(u.tPermisos, "Facturacion").Nodes.Cast(Of TreeNode)().Select(Function(n) n.ImageIndex))
                 Assert.Equal({"Ventas por Estacion"}, u.tReportes.Nodes.Cast(Of TreeNode)().Where(Function(n) n.Checked).Select(Function(n) n.Text))
                 Assert.True(Hijo(Nodo(u.tEspeciales, "Security"), "Editar Rol").Checked)
                 Assert.True(Hijo(Nodo(u.tEspeciales, "Facturacion"), "Reimprimir Facturas").Checked)
                 Assert.True(Nodo(u.tEstaciones, "Zona Norte").Checked)
                 Assert.False(Nodo(u.tEstaciones, "Zona Sur").Checked)
                 ' The fields follow the signed-in user's permissions.
                 Assert.Equal({True, True, False, False, False}, {u.txtNombre.Enabled, u.txtCorreo.Enabled, u.txtPassword.Enabled, u.cmbRol.Enabled, u.tPermisos.Enabled})
                 ' Security's special permissions need "Editar Permisos Seguridad"; other modules' don't.
                 Hijo(Nodo(u.tEspeciales, "Security"), "Desactivar Rol").Checked = True
                 ' The Security child is refused because operador lacks "Editar Permisos
                 ' Seguridad". The Facturacion child is accepted, which the next assertion and the
                 ' service check afterwards confirm.
                 Hijo(Nodo(u.tEspeciales, "Facturacion"), "Cancelar Facturas").Checked = True
                 Assert.False(Hijo(Nodo(u.tEspeciales, "Security"), "Desactivar Rol").Checked)
                 u.txtCorreo.Text = "oscar@empresa.mx"
                 ' Setting AgregarUsuario lets this non-administrator reach the later Nuevo step.
                 AgregarUsuario = True
                 Pulsar(f, "Guardar")
                 Assert.Equal("Se guardo el usuario correctamente", Estado(f))
                 ' A new user is filled in whole, whatever the fields of the user seen before.
                 Pulsar(f, "Nuevo")
                 ' Nuevo enables every field, although the user loaded before had them disabled.
                 Assert.Equal({True, True, True, True}, {u.txtPassword.Enabled, u.cmbRol.Enabled, u.tPermisos.Enabled, u.tEstaciones.Enabled})
                 ' A refused save keeps the form; the user then chosen gets only his own stations and fields.
                 u.cmbRol.SelectedValue = 1
                 Dim sur As TreeNode = Nodo(u.tEstaciones, "Zona Sur")
                 sur.Checked = True
                 Clic(sur)
                 Dim mensaje As New List(Of String)
                 ResponderMensaje(mensaje)
                 Pulsar(f, "Guardar")
                 Assert.Equal("Usuario", mensaje.FirstOrDefault())
                 ElegirEnBusqueda("Oscar", 1, "Usuario", "operador")
                 Pulsar(f, "Buscar")
                 ' After the reload, only operador's own stations are checked, and the password
                 ' stays disabled as his permissions require.
                 Assert.Equal({False, False}, {Nodo(u.tEstaciones, "Zona Sur").Nodes(0).Checked, u.txtPassword.Enabled})
                 f.Close()
             End Sub)
        ' The search by login can match more than one user, such as operador1, so First picks the
        ' exact login.
        Dim usuario As wsLanbeto.Usuario = ws.BuscarUsuario(0, "operador").First(Function(x) x.Usuario1 = "operador")
        Assert.Equal("oscar@empresa.mx", usuario.Correo)
        Assert.DoesNotContain("Desactivar Rol", ws.ObtenerPermisosEspeciales("Security", "operador").Permisos.Select(Function(p) p.Descripcion))
        ' The new Facturacion permission is added beside the one operador already held.
        Assert.Equal({"Cancelar Facturas", "Reimprimir Facturas"}, ws.ObtenerPermisosEspeciales("Facturacion", "operador").Permisos.Select(Function(p) p.Descripcion))
        ' The refused save didn't store the Zona Sur stations, so operador keeps 101 and 102.
        Assert.Equal({101, 102}, wsf.ListaEstaciones_Desktop("operador").Select(Function(e) e.NoEstacion).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub Usuarios_GuardarRechazaSinFotoAdministradorSinPermisoYUsuarioExistente()
        Dim login As String = "rechazado" & Marca
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Pulsar(f, "Usuarios")
                 Dim u As usrUsuario = Controles(Of usrUsuario)(f).Single()
                 Dim mensaje As New List(Of String)
                 ' After each Guardar the toolbar starts again from Nuevo.
                 For Each caso As String In {"sin foto", "administrador", "existente"}
                     Pulsar(f, "Nuevo")
                     u.txtUsuario.Text = If(caso = "existente", "invitado", login)
                     u.cmbRol.SelectedValue = If(caso = "administrador", 1, 2)
                     ' Only this case clears the picture. The other two keep whatever picture
                     ' Nuevo left, so they fail for their own reason.
                     If caso = "sin foto" Then u.picFoto.Image = Nothing
                     ' False only in the administrador case, so only that case lacks the right to
                     ' create a Rol 1 user.
                     CrearAdministradores = (caso <> "administrador")
                     mensaje.Clear()
                     ' The existing-user case answers in the status bar, so no box is awaited for
                     ' it.
                     If caso <> "existente" Then ResponderMensaje(mensaje)
                     Pulsar(f, "Guardar")
                     ' The box's title comes first in the list, then its text.
                     If caso <> "existente" Then Assert.Equal({"Usuario", If(caso = "sin foto", "Por Favor Seleccione una Fotografia para el Usuario", "No tiene permisos para crear este tipo de usuario, selecccione otro ROL")}, mensaje)
                 Next
                 Assert.Equal("El usuario ya existe", Estado(f))
                 f.Close()
             End Sub)
        ' None of the refused saves created the login.
        Assert.Empty(ws.BuscarUsuario(0, login))
        Assert.Single(ws.BuscarUsuario(0, "invitado"))
        ' The existing-user refusal is the last thing logged, so it is on the final line.
        Assert.Contains("El usuario invitado ya existe", IO.File.ReadAllLines(RutaLog).Last())
    End Sub

    <Fact>
    Public Sub Tipos_F6BuscaElModuloYSeAgreganTipos()
        ' The next free IDs come after the largest existing one. For example, a largest ID of 5
        ' gives 6 and 7 to the two rows added here.
        Dim nuevo As Integer = ws.ObtenerTiposPermisosEspeciales("Facturacion").Max(Function(t) t.ID) + 1
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Pulsar(f, "Tipos")
                 Dim t As ctrTipoPermisos = Controles(Of ctrTipoPermisos)(f).Single()
                 ' The search answer is armed before F6, because F6 opens the module search dialog
                 ' modally.
                 ElegirEnBusqueda("Fact", 0, "Modulo", "Facturacion")
                 Tecla(t.txtModuloConfig, Keys.F6)
                 Assert.Equal("Facturacion", t.txtModuloConfig.Text)
                 Assert.Equal({"Cancelar", "Guardar"}, Botones(f))
                 Dim g As DataGridView = t.DataGridView1
                 ' Column 1 holds the description and column 0 the ID.
                 Assert.Contains("Cancelar Facturas", g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
                 ' Typed into the new row as a user does: a cell edited, then the next cell chosen.
                 Dim fila As DataGridViewRow = g.Rows(g.NewRowIndex)
                 Escribir(fila.Cells(0), CStr(nuevo))
                 Escribir(fila.Cells(1), "Anular Vales")
                 ' A second one with no description.
                 fila = g.Rows(g.NewRowIndex)
                 Escribir(fila.Cells(0), CStr(nuevo + 1))
                 ' Moving through the description without typing and then on to the next new row
                 ' commits the row with an empty description. It is saved as "".
                 g.CurrentCell = fila.Cells(1)
                 g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
                 ' A module typed without Enter doesn't take the rows shown.
                 t.txtModuloConfig.Text = "Inventarios"
                 Pulsar(f, "Guardar")
                 Assert.Equal("Datos Guardados Correctamente", Estado(f))
                 ' Loaded again, the types are saved again as they are.
                 t.txtModuloConfig.Text = "Facturacion"
                 Tecla(t.txtModuloConfig, Keys.Enter)
                 ' Clearing the status first means the next assertion sees this Guardar's own
                 ' message.
                 f.Mensaje("")
                 Pulsar(f, "Guardar")
                 Assert.Equal("Datos Guardados Correctamente", Estado(f))
                 f.Close()
             End Sub)
        Dim tipos() As wsLanbeto.TipoPermisoEspecial = ws.ObtenerTiposPermisosEspeciales("Facturacion")
        Assert.Equal({"Anular Vales", ""}, {tipos.Single(Function(t) t.ID = nuevo).Descripcion, tipos.Single(Function(t) t.ID = nuevo + 1).Descripcion})
        Assert.Empty(ws.ObtenerTiposPermisosEspeciales("Inventarios"))
    End Sub

    <Fact>
    Public Sub Tipos_EnterCargaElModuloYUnoDesconocidoSeAvisa()
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Pulsar(f, "Tipos")
                 Dim t As ctrTipoPermisos = Controles(Of ctrTipoPermisos)(f).Single()
                 t.txtModuloConfig.Text = "Security"
                 Tecla(t.txtModuloConfig, Keys.Enter)
                 ' The empty new row at the end is left out, because it is never read-only.
                 Dim filas = t.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
                 Assert.Contains("Editar Permisos Seguridad", filas.Select(Function(r) CStr(r.Cells(1).Value)))
                 Assert.All(filas, Sub(r) Assert.True(r.ReadOnly))
                 ' Cancelar while a new row is being typed empties the grid.
                 Dim g As DataGridView = t.DataGridView1
                 ' A row is being edited when Cancelar is pressed. Refresh then redraws the grid,
                 ' and only the empty new row is left.
                 Escribir(g.Rows(g.NewRowIndex).Cells(0), "99")
                 Pulsar(f, "Cancelar")
                 g.Refresh()
                 Assert.Equal(1, g.Rows.Count)
                 t.txtModuloConfig.Text = "NoExiste"
                 Tecla(t.txtModuloConfig, Keys.Enter)
                 Assert.Equal("El Modulo No Existe", Estado(f))
                 f.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Config_GuardaLaEstacionDelEquipoYCancelarNoLaCambia()
        ' The program's user settings go to a folder of the test's own, empty at the first start.
        Dim datos As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "SIO8Seguridad." & Marca)
        ' Set before Ejecutar, so both program domains started below resolve the same settings
        ' folder.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", carpeta)
        Try
            ' Two separate starts of the program: the second sees only what the first saved in the
            ' user settings.
            Ejecutar(AddressOf ElegirEstacionSur)
            Ejecutar(AddressOf VerEstacionSur)
        Finally
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", datos)
            ' The folder is deleted so no saved station carries over to a later run.
            If IO.Directory.Exists(carpeta) Then IO.Directory.Delete(carpeta, True)
        End Try
    End Sub

    ''' <summary>
    ''' This runs inside the program's domain, before its Main. AlAbrir registers a timer that
    ''' drives the main window once only that window is open.
    ''' </summary>
    Private Shared Sub ElegirEstacionSur()
        AlAbrir("admin", Sub(f)
                             Pulsar(f, "Config")
                             Dim c As ctrConfiguracion = Controles(Of ctrConfiguracion)(f).Single()
                             Assert.Equal({"Estacion Centro", "Estacion Sur"}, c.lstEstaciones.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
                             ' Until a station is selected the toolbar offers nothing.
                             Assert.Empty(Botones(f))
                             ' Saving with no station selected only shows a prompt in the status
                             ' bar.
                             c.GuardarConfiguracion()
                             Assert.Equal("Seleccione la Estacion de este Equipo", Estado(f))
                             c.lstEstaciones.SelectedIndex = 1
                             Assert.Equal({"Cancelar", "Guardar"}, Botones(f))
                             Pulsar(f, "Guardar")
                             Assert.Contains("Estacion Sur", Estado(f))
                             ' Choosing Centro and then pressing Cancelar clears the selection
                             ' instead of saving Centro. The stored station stays Sur, which the
                             ' second start checks.
                             c.lstEstaciones.SelectedIndex = 0
                             Pulsar(f, "Cancelar")
                             Assert.Equal(-1, c.lstEstaciones.SelectedIndex)
                         End Sub)
    End Sub

    Private Shared Sub VerEstacionSur()
        ' A fresh start in a new domain shows Sur, read back from the user settings written by the
        ' first start.
        AlAbrir("admin", Sub(f) Assert.Equal("Estacion Sur", Controles(Of ctrConfiguracion)(f).Single().lstEstaciones.Text))
    End Sub

    <Fact>
    Public Sub UnErrorDelServicioAlCargar_SeAvisaYLaPantallaSigue()
        ' A service that has the user but not the roles.
        Dim servidor As New Servicios.Servidor(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SinRoles.xml"))
        ' A separate service built from SinRoles.xml on its own port, so the usual one is
        ' unaffected.
        servidor.Iniciar(8742)
        Dim original As String = ws.Url
        ' ws is the proxy the program also uses, so changing its Url redirects the window's calls
        ' as well. The Finally block restores it.
        ws.Url = "http://localhost:8742/wsLanbeTo.asmx"
        Try
            EnUI(Sub()
                     Dim f As frmPrincipal = Iniciar("admin")
                     Assert.Equal("Hubo un error al cargar los roles, revise el log", Estado(f))
                     ' The failed role load still leaves Nuevo working.
                     Pulsar(f, "Nuevo")
                     Assert.Equal({"Cancelar", "Guardar"}, Botones(f))
                     Pulsar(f, "Usuarios")
                     Assert.Equal("Existio un error al cargar los datos, revise el archivo log", Estado(f))
                     ' The service stops answering while a user is loaded: the form is left empty.
                     ws.Url = "http://localhost:1/wsLanbeTo.asmx"
                     Pulsar(f, "Nuevo")
                     Assert.Null(Controles(Of usrUsuario)(f).Single().picFoto.Image)
                     f.Close()
                 End Sub)
        Finally
            ws.Url = original
        End Try
    End Sub

    <Fact>
    Public Sub ConvierteADataTable_UnaColumnaPorPropiedadYUnaFilaPorElemento()
        ' The roles are fetched on the test thread, before the UI work starts.
        Dim roles() As wsLanbeto.Rol = ws.ObtenerRoles()
        EnUI(Sub()
                 ' The window is created without being shown. Using disposes it when the block
                 ' ends.
                 Using f As New frmPrincipal
                     Dim tabla As DataTable = f.Convierte_A_DataTable(roles)
                     ' There is one column per property of Rol, in the order declared, and one row
                     ' per role. Row 0 is the first role the service returns.
                     Assert.Equal({"LlaveRol", "Nombre", "Descripcion", "Activo"}, tabla.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
                     Assert.Equal(roles.Length, tabla.Rows.Count)
                     Assert.Equal("Administradores", tabla.Rows(0)("Nombre"))
                     Assert.Equal(True, tabla.Rows(0)("Activo"))
                 End Using
             End Sub)
    End Sub
End Class
