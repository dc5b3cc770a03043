' Main window of the Security module: it builds the roles, users, permission-type and
' configuration panels, turns the signed-in user's permission rows into flags that decide which
' panels and toolbar buttons appear, and routes toolbar clicks to the active panel by its
' position. A panel's Busqueda event opens a modal frmBuscar dialog. The dialog's Buscar event
' runs BuscarDatos on BackgroundWorker1, and the result reaches the dialog when the worker
' completes. The search kind chosen in Buscar, the filter text and the filter type are kept in
' form fields because the worker reads them from there, so Buscar must run before the dialog asks
' for data.
Imports RG.Functions
Imports SIO8Plantillas.frmPrincipal
Public Class frmPrincipal
    Inherits SIO8Plantillas.frmPrincipal
    ''' <summary>
    ''' Search kinds passed as the Tipo argument of Buscar; each value picks one branch of
    ''' BuscarDatos, and any other number falls to its Case Else and yields Nothing.
    ''' </summary>
    Enum Tipos As Integer
        Rol = 0
        Usuario = 1
        Tipos = 2
    End Enum
    ''' <summary>
    ''' Replaced with a new dialog on every Buscar call; being WithEvents, the Buscar handler
    ''' follows whichever instance is current.
    ''' </summary>
    Public WithEvents Busqueda As RG.Controls.frmBuscar
    ''' <summary>
    ''' Filter text captured when a search starts and read later on the worker thread.
    ''' </summary>
    Dim _Filtro As String
    ''' <summary>
    ''' If a search is already running, the request is dropped and the dialog keeps its current
    ''' data. The filter is stored in fields because the worker reads it from there, so only a search
    ''' that starts sets them.
    ''' </summary>
    Private Sub busqueda_Buscar(ByVal Filtro As String, ByVal Tipo As Integer) Handles Busqueda.Buscar
        If Not BackgroundWorker1.IsBusy Then
            _Filtro = Filtro
            _TipoFiltro = Tipo
            Busqueda.Cargando = True
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Search result shared between the worker and RunWorkerCompleted; both DoWork and BuscarDatos
    ''' assign it.
    ''' </summary>
    Dim dtB As New DataTable
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Reset first so that if BuscarDatos throws, the dialog receives an empty table rather
        ' than the previous search's rows.
        dtB = New DataTable
        dtB = BuscarDatos(_Filtro, _TipoBusqueda)
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' On failure the exception message goes to the log through MuestraMensaje, yet the dialog
        ' still gets dtB and loading is switched off, so it is not left waiting.
        If e.Error IsNot Nothing Then MuestraMensaje("Hubo un error en la busqueda, revise el log", e.Error.Message)
        Busqueda.Datos = dtB
        Busqueda.Cargando = False
    End Sub
    ''' <summary>
    ''' Set by Buscar before the dialog opens; the Integer argument there is converted to this enum.
    ''' </summary>
    Dim _TipoBusqueda As Tipos
    ''' <summary>
    ''' Filter type chosen in the dialog for the current search; the role branch acts only on 0, and
    ''' the user branch passes it through unchanged.
    ''' </summary>
    Dim _TipoFiltro As Integer
    ''' <summary>
    ''' Runs on the worker thread, reading panel data or the web service rather than any dialog
    ''' control, and also writes its result into dtB.
    ''' </summary>
    Private Function BuscarDatos(ByVal valor As String, ByVal TipoBusqueda As Tipos) As DataTable
        Select Case TipoBusqueda
            Case Tipos.Rol
                Dim dv As New DataView
                dv.Table = Roles.RolesDT
                If _TipoFiltro = 0 Then
                    ' Single quotes are doubled so the text stays inside the RowFilter literal;
                    ' e.g. O'Neil becomes Nombre like '%O''Neil%'. With any other filter type the
                    ' view is unfiltered and every role is returned.
                    dv.RowFilter = "Nombre like '%" & Replace(valor, "'", "''") & "%'"
                End If
                ' ToTable copies the visible rows, so the dialog gets its own table instead of the
                ' roles panel's one.
                dtB = dv.ToTable
            Case Tipos.Usuario
                dtB = Usuarios.UsuariosDT(_TipoFiltro, valor)
            Case Tipos.Tipos
                Dim dT As New DataTable
                dT.Columns.Add("Modulo")
                dT.Columns.Add("ID")
                ' Matching is done by the web service; each returned module becomes one row
                ' holding its name and key.
                Dim lM As wsLanbeto.Modulos() = ws.ObtenerTodosModulosLike(valor)
                For Each m As wsLanbeto.Modulos In lM
                    Dim dR As DataRow = dT.NewRow
                    With m
                        dR(0) = .Nombre
                        dR(1) = .LlaveModulo
                    End With
                    dT.Rows.Add(dR)
                Next
                dtB = dT
            Case Else
                Return Nothing
        End Select
        Return dtB
    End Function
    ''' <summary>
    ''' Handler for the Busqueda event of the Roles, Usuarios and Tipos panels. It blocks on the
    ''' modal dialog, then uses the panel's Name, set in frmPrincipal_Inicio, to choose which panel
    ''' receives the chosen value or is reset.
    ''' </summary>
    Private Sub Buscar(ByVal Obj As Object, ByVal Filtros As List(Of String), ByVal CampoRetorno As String, ByVal Tipo As Integer, ByVal ColumnaEsconder As String)
        Busqueda = New RG.Controls.frmBuscar
        Busqueda.FiltroActivos = False
        Busqueda.Filtros = Filtros
        Busqueda.Campo_Retorno = CampoRetorno
        Busqueda.Columna_Esconder = ColumnaEsconder
        _TipoBusqueda = Tipo
        ' Any result other than OK, including closing the window, resets the panel; Roles and
        ' Usuarios also return to their Nuevo/Buscar buttons, while Tipos is only cleared.
        If Busqueda.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Obj.name is late-bound; a name outside the three cases does nothing.
            Select Case Obj.name
                Case "Roles"
                    Roles.Seleccionar(Busqueda.Valor)
                Case "Usuarios"
                    Usuarios.Seleccionar(Busqueda.Valor)
                Case "Tipos"
                    TiposP.Seleccionar(Busqueda.Valor)
            End Select
        Else
            Select Case Obj.name
                Case "Roles"
                    EstadoInicioRoles()
                    Roles.Limpiar()
                Case "Usuarios"
                    EstadoInicioUsuarios()
                    Usuarios.Limpiar()
                Case "Tipos"
                    TiposP.Limpiar()
            End Select
        End If
    End Sub

#Region " Roles "

    ''' <summary>
    ''' Treated as option position 0 by OpcionSeleccionada and Boton_Click.
    ''' </summary>
    Private WithEvents Roles As New usrRoles

#End Region

#Region " Usuarios "

    ''' <summary>
    ''' Treated as option position 1 by OpcionSeleccionada and Boton_Click.
    ''' </summary>
    Private WithEvents Usuarios As New usrUsuario

#End Region

#Region "Tipos"
    ''' <summary>
    ''' Treated as option position 2 by OpcionSeleccionada and Boton_Click.
    ''' </summary>
    Private WithEvents TiposP As New ctrTipoPermisos
#End Region

#Region "Configuracion"
    ''' <summary>
    ''' Treated as option position 3; no Busqueda handler is attached to it.
    ''' </summary>
    Private WithEvents ConfigP As New ctrConfiguracion
#End Region

    ''' <summary>
    ''' True while a new role is being edited, False after the roles Buscar button; EstadoNuevoRoles
    ''' reads it to decide whether Guardar appears.
    ''' </summary>
    Private NuevoRol As Boolean
    Private NuevoUsuario As Boolean
    Private Sub frmPrincipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Modulo = "Security"
        Me.Version = "1.0.5"
        Me.ModoDebug = False
        Me.IniciarAplicacion()
    End Sub
    Private Sub frmPrincipal_Inicio() Handles MyBase.Inicio
        Try
            MyBase.Icono = My.Resources.security
            MyBase.Titulo = "Security"
            ValidaServicio()
            RegistraLog(2, "Inicio Aplicacion", "Cargar", "Inicio")
            ' These Name values are what Buscar matches against Obj.name, so changing one breaks
            ' that panel's search selection.
            Roles.Name = "Roles"
            Roles.Text = "Roles"
            Usuarios.Name = "Usuarios"
            Usuarios.Text = "Usuarios"
            TiposP.Name = "Tipos"
            TiposP.Text = "Tipos"
            ConfigP.Name = "Config"
            ConfigP.Text = "Config"
            ConfigP.Estaciones = Estaciones()

            ' Every flag starts False so a permission absent from the user's rows stays denied.
            PantallaRol = False
            PantallaUsuario = False
            PantallaTipo = False
            PantallaConfig = False


            AgregarRol = False
            DesactivarRol = False
            EditarRol = False
            AgregarUsuario = False
            DesactivarUsuario = False
            ModificarDatosPersonales = False
            ModificarPassword = False
            ModificarRolUsuario = False
            ModificarPermisosGenerales = False
            ModificarPermisosReportes = False
            ModificarPermisosEspeciales = False
            ModificarPermisosEstaciones = False
            ModificarFoto = False
            ModificarCorreo = False
            ModificarDatosOpcionales = False
            CrearAdministradores = False
            EditarSeguridadUsuario = False

            ' Each row's Descripcion names one permission and its Valor is converted to Boolean;
            ' unknown descriptions are ignored, and when a description repeats, the later row
            ' wins.
            For Each f As Object In Permisos_Usuario().Rows
                Select Case f("Descripcion")
                    Case "Acceso a Roles" : PantallaRol = f("Valor")
                    Case "Acceso a Usuarios" : PantallaUsuario = f("Valor")
                    Case "Acceso a Tipos" : PantallaTipo = f("Valor")
                    Case "Acceso a Configuracion" : PantallaConfig = f("Valor")
                    Case "Crear Rol" : AgregarRol = f("Valor")
                    Case "Desactivar Rol" : DesactivarRol = f("Valor")
                    Case "Editar Rol" : EditarRol = f("Valor")
                    Case "Crear Usuario" : AgregarUsuario = f("Valor")
                    Case "Desactivar Usuario" : DesactivarUsuario = f("Valor")
                    Case "Modificar Datos Personales" : ModificarDatosPersonales = f("Valor")
                    Case "Modificar Password" : ModificarPassword = f("Valor")
                    Case "Modificar Rol Usuario" : ModificarRolUsuario = f("Valor")
                    Case "Modificar Permisos Gral" : ModificarPermisosGenerales = f("Valor")
                    Case "Modificar Permisos Reportes" : ModificarPermisosReportes = f("Valor")
                    Case "Modificar Permisos Especiales" : ModificarPermisosEspeciales = f("Valor")
                    Case "Modificar Permisos Estaciones" : ModificarPermisosEstaciones = f("Valor")
                    Case "Modificar Foto" : ModificarFoto = f("Valor")
                    Case "Modificar Correo" : ModificarCorreo = f("Valor")
                    Case "Modificar Datos Opcionales" : ModificarDatosOpcionales = f("Valor")
                    Case "Crear Administradores" : CrearAdministradores = f("Valor")
                    Case "Editar Permisos Seguridad" : EditarSeguridadUsuario = f("Valor")
                End Select
            Next

            ' When the first user returned by the service has Rol 1, every flag is forced to True
            ' whatever the rows above said. An empty result would make the (0) index throw, which
            ' the Catch below logs.
            If ws.BuscarUsuario(0, Usuario)(0).Rol = 1 Then
                PantallaRol = True
                PantallaUsuario = True
                PantallaTipo = True
                PantallaConfig = True

                AgregarRol = True
                DesactivarRol = True
                EditarRol = True
                AgregarUsuario = True
                DesactivarUsuario = True
                ModificarDatosPersonales = True
                ModificarPassword = True
                ModificarRolUsuario = True
                ModificarPermisosGenerales = True
                ModificarPermisosReportes = True
                ModificarPermisosEspeciales = True
                ModificarPermisosEstaciones = True
                ModificarFoto = True
                ModificarCorreo = True
                ModificarDatosOpcionales = True
                CrearAdministradores = True
                EditarSeguridadUsuario = True
            End If

            ' Options are added in the order Roles, Usuarios, Tipos, Config, matching positions 0
            ' to 3 used by OpcionSeleccionada and Boton_Click; each receives its own Pantalla
            ' flag.
            AgregarOpcion(Roles, True, "", My.Resources.group_unselected, My.Resources.group, PantallaRol)
            AddHandler Roles.Busqueda, AddressOf Buscar
            AddHandler Roles.Mensaje, AddressOf MuestraMensaje

            AgregarOpcion(Usuarios, False, "", My.Resources.user_unselected, My.Resources.user1, PantallaUsuario)
            AddHandler Usuarios.Busqueda, AddressOf Buscar
            AddHandler Usuarios.Mensaje, AddressOf MuestraMensaje

            AgregarOpcion(TiposP, False, "", My.Resources.application_list_unselected, My.Resources.application_list, PantallaTipo)
            AddHandler TiposP.Busqueda, AddressOf Buscar
            AddHandler TiposP.Mensaje, AddressOf MuestraMensaje
            ' Tipos and Config have no start-state buttons; their EstadoBusqueda and Seleccionado
            ' events switch the bar to Cancelar/Guardar.
            AddHandler TiposP.EstadoBusqueda, AddressOf EstadoNuevo

            AgregarOpcion(ConfigP, False, "", My.Resources.fix_unselected, My.Resources.fix, PantallaConfig)
            AddHandler ConfigP.Mensaje, AddressOf MuestraMensaje
            AddHandler ConfigP.Seleccionado, AddressOf EstadoNuevo

            ' Opens the first panel the user may see, calling the handler directly so buttons are
            ' set up as if the user had clicked it.
            If PantallaRol Then
                SeleccionaOpcion(0)
                frmPrincipal_OpcionSeleccionada(0, "Roles")
            ElseIf PantallaUsuario Then
                SeleccionaOpcion(1)
                frmPrincipal_OpcionSeleccionada(1, "Usuarios")
            ElseIf PantallaTipo Then
                SeleccionaOpcion(2)
                frmPrincipal_OpcionSeleccionada(2, "Tipos")
            ElseIf PantallaConfig Then
                SeleccionaOpcion(3)
                frmPrincipal_OpcionSeleccionada(3, "Config")
            Else
                ' With no accessible panel, a placeholder message option is added as position 4
                ' and selected, leaving an empty button bar.
                AgregarOpcion(New usrMensaje With {.Name = "Mensaje", .Text = "Mensaje"},
                              False, "", My.Resources.home1, My.Resources.home, False)
                SeleccionaOpcion(4)
                frmPrincipal_OpcionSeleccionada(4, "")
            End If

        Catch ex As Exception
            ' A setup failure is only logged: the user sees no message, and steps after the
            ' failing one are skipped.
            RegistraLog(0, ex.Message, "Cargar", "Inicio")
        End Try
    End Sub
    ''' <summary>
    ''' idx is the option position; Roles and Usuarios get their Nuevo/Buscar buttons and restart,
    ''' while every other position begins with no buttons.
    ''' </summary>
    Private Sub frmPrincipal_OpcionSeleccionada(ByVal idx As Integer, ByVal Texto As String) Handles MyBase.OpcionSeleccionada
        Select Case idx
            Case 0
                EstadoInicioRoles()
                Roles.Inicio()
            Case 1
                EstadoInicioUsuarios()
                Usuarios.Inicio()
            Case 2
                EstadoInicio()
            Case 3
                EstadoInicio()
            Case 4
                EstadoInicio()
        End Select
    End Sub
    Private Sub frmPrincipal_ErrorVersion() Handles MyBase.ErrorVersion
        Me.Close()
    End Sub
    Private Sub EstadoInicioRoles()
        QuitarBotones()
        If AgregarRol Then AgregarBoton("Nuevo", My.Resources.document, Nothing)
        AgregarBoton("Buscar", My.Resources.zoom, Nothing)
    End Sub
    Private Sub EstadoNuevoRoles()
        QuitarBotones()
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        ' Guardar appears for a new role, or for an existing one when EditarRol is granted; e.g.
        ' NuevoRol False with EditarRol False leaves only Cancelar.
        If (Not NuevoRol And EditarRol) Or (NuevoRol) Then AgregarBoton("Guardar", My.Resources.save__2_, Nothing)
    End Sub
    Private Sub EstadoInicioUsuarios()
        QuitarBotones()
        If AgregarUsuario Then AgregarBoton("Nuevo", My.Resources.document, Nothing)
        AgregarBoton("Buscar", My.Resources.zoom, Nothing)
    End Sub
    Private Sub EstadoNuevoUsuarios()
        QuitarBotones()
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        ' Unlike roles, no permission flag is checked before offering Guardar for users.
        AgregarBoton("Guardar", My.Resources.save__2_, Nothing)
    End Sub
    Private Sub EstadoNuevo()
        QuitarBotones()
        AgregarBoton("Cancelar", My.Resources.close, Nothing)
        AgregarBoton("Guardar", My.Resources.save__2_, Nothing)
    End Sub
    Private Sub EstadoInicio()
        QuitarBotones()
    End Sub
    ''' <summary>
    ''' Posicion is the active option position and BotonTexto the caption given to AgregarBoton, so
    ''' the captions matched here must equal those exactly.
    ''' </summary>
    Private Sub frmPrincipal_Boton_Click(ByVal Posicion As Integer, ByVal BotonTexto As String) Handles MyBase.Boton_Click
        Select Case Posicion
            Case 0
                Select Case BotonTexto
                    Case "Nuevo"
                        Roles.NuevoRol()
                        ' Set before EstadoNuevoRoles so Guardar is offered for a new role even
                        ' without EditarRol.
                        NuevoRol = True
                        EstadoNuevoRoles()
                    Case "Buscar"
                        ' Cleared before EstadoNuevoRoles, which reads it to decide on Guardar.
                        NuevoRol = False
                        EstadoNuevoRoles()
                        Roles.BuscarRol()
                    Case "Cancelar"
                        EstadoInicioRoles()
                        Roles.Limpiar()
                    Case "Guardar"
                        Roles.Guardar()
                        EstadoInicioRoles()
                End Select
            Case 1
                Select Case BotonTexto
                    Case "Nuevo"
                        Usuarios.NuevoUsuario()
                        EstadoNuevoUsuarios()
                        NuevoUsuario = True
                    Case "Buscar"
                        EstadoNuevoUsuarios()
                        Usuarios.newUser = False
                        Usuarios.BuscarUsuario()
                        NuevoUsuario = False
                    Case "Cancelar"
                        EstadoInicioUsuarios()
                        Usuarios.Limpiar()
                    Case "Guardar"
                        Usuarios.Guardar()
                        EstadoInicioUsuarios()
                End Select
            Case 2
                Select Case BotonTexto
                    Case "Cancelar"
                        TiposP.Limpiar()
                        EstadoInicio()
                    Case "Guardar"
                        TiposP.Guardar()
                        EstadoInicio()
                End Select
            Case 3
                Select Case BotonTexto
                    Case "Cancelar"
                        ConfigP.Limpiar()
                        EstadoInicio()
                    Case "Guardar"
                        ConfigP.GuardarConfiguracion()
                        EstadoInicio()
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Target of every panel's Mensaje event and of search errors: the text is always shown, and
    ''' log is written at level 0 only when it is not empty.
    ''' </summary>
    Private Sub MuestraMensaje(ByVal texto As String, ByVal log As String)
        MyBase.Mensaje(texto)
        If log <> "" Then RegistraLog(0, log, "No Definido", "No Definido")
    End Sub
    Private Sub Imprime(datos As DataTable, Ruta As String)
        ' Page size and margins are fixed arguments, so every printout from this form uses the
        ' same layout.
        Imprimir(datos, Ruta, 0, "", "", 27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
    End Sub
    ''' <summary>
    ''' Public wrapper that hands the array straight to Convertir_A_Datatable.
    ''' </summary>
    Public Function Convierte_A_DataTable(array() As Object) As DataTable
        Return Convertir_A_Datatable(array)
    End Function
End Class
