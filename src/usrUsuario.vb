Imports RG.Controls
Imports RG.Functions
Imports Tools

Public Class usrUsuario
    ''' <summary>
    ''' Holds the rows from the last UsuariosDT search; Seleccionar looks up a nonzero key only in
    ''' this array, so a search must have filled it before a user can be selected.
    ''' </summary>
    Private Usuarios() As wsLanbeto.Usuario
    ''' <summary>
    ''' The user being edited. Seleccionar either points it at one of the searched users or replaces
    ''' it with a blank object, and Guardar writes the form values back into it before sending it.
    ''' </summary>
    Private UsuarioActivo As New wsLanbeto.Usuario
    Private Permisos() As wsLanbeto.Permiso
    Private Reportes() As wsLanbeto.Reportes
    Private estaciones() As wsFactura.Estacion
    Private UsuarioIUG As wsFactura.DatosUsuarioIUG
    ''' <summary>
    ''' Special-permission module nodes are built here, off screen, while BackgroundWorker2 runs,
    ''' and are only moved onto tEspeciales by FinalizaPermisosEspeciales on the UI thread.
    ''' </summary>
    Private Especiales As New List(Of TreeNode)

    ''' <summary>
    ''' Stations already assigned to the active user; EstacionesPermisos ticks the matching station
    ''' nodes from this list.
    ''' </summary>
    Private EstacionesUsuario() As wsFactura.Estacion
    ''' <summary>
    ''' One modal wait dialog is reused by Inicio and Seleccionar; it stays open until Cerrar reacts
    ''' to the worker finishing.
    ''' </summary>
    Private Wait As New frmWait
    Public Event Busqueda(ByVal Obj As Object, ByVal Filtros As List(Of String), ByVal CampoRetorno As String, ByVal Tipo As Integer, ByVal ColumnaEsconder As String)
    ''' <summary>
    ''' The first argument is the text shown to the user; the second carries the exception message,
    ''' or an empty string when there is none.
    ''' </summary>
    Public Event Mensaje(ByVal str As String, ByVal log As String)
    ''' <summary>
    ''' When True, Configura enables every editable control and Guardar creates a user instead of
    ''' modifying one; Limpiar resets it to False.
    ''' </summary>
    Public newUser As Boolean
    Private Roles() As wsLanbeto.Rol
    ''' <summary>
    ''' Selecting key 0 loads a blank user, so after the flag is set the form opens empty with all
    ''' controls enabled.
    ''' </summary>
    Public Sub NuevoUsuario()
        newUser = True
        Call Seleccionar(0)
    End Sub
    ''' <summary>
    ''' The filter names and the returned "ID" field match the three columns that UsuariosDT builds.
    ''' </summary>
    Public Sub BuscarUsuario()
        Dim FiltrosUsuarios As New List(Of String)

        FiltrosUsuarios.Add("Usuario")
        FiltrosUsuarios.Add("Nombre")

        RaiseEvent Busqueda(Me, FiltrosUsuarios, "ID", frmPrincipal.Tipos.Usuario, "ID")
    End Sub

    ''' <summary>
    ''' The worker loads roles and the station list while ShowDialog blocks; the combo and station
    ''' tree are filled only if the dialog ends with OK, and the form is cleared either way.
    ''' </summary>
    Public Sub Inicio()
        Wait.Texto = "Cargando..."
        Wait.StartPosition = FormStartPosition.CenterParent
        Call BackgroundWorker1.RunWorkerAsync()
        If Wait.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Call ObtenerComboRoles()
            Call ObtenerEstaciones()
        End If
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' The station tree is only unticked, not rebuilt, because it is filled once in Inicio; the
    ''' permission, report and special trees are emptied because Seleccionar rebuilds them for each
    ''' user.
    ''' </summary>
    Public Sub Limpiar()
        tPermisos.Nodes.Clear()
        tReportes.Nodes.Clear()
        tEspeciales.Nodes.Clear()

        For Each nZona As TreeNode In tEstaciones.Nodes
            nZona.Checked = False
            For Each nEstacion As TreeNode In nZona.Nodes
                nEstacion.Checked = False
            Next
        Next
        txtUsuario.Text = ""
        txtPassword.Text = ""
        ' The role combo's value column is typed Integer, so an integer is assigned here.
        cmbRol.SelectedValue = 0
        txtNombre.Text = ""
        txtApellidoM.Text = ""
        txtApellidoP.Text = ""
        txtCorreo.Text = ""
        txtLetra.Text = ""
        txtZona.Text = ""

        picFoto.Image = Nothing
        Me.UsuarioActivo = New wsLanbeto.Usuario
        chkActivo.Checked = False
        newUser = False
        Especiales = New List(Of TreeNode)
    End Sub
    ''' <summary>
    ''' Columns are filled by position: 0 = login, 1 = full name, 2 = key. For example, first name A
    ''' with surnames B and C gives "A B C" in the Nombre column.
    ''' </summary>
    Public Function UsuariosDT(ByVal Tipo As Integer, ByVal Valor As String) As DataTable
        Dim Tabla As New DataTable
        Dim DRow As DataRow

        Tabla.Columns.Add("Usuario")
        Tabla.Columns.Add("Nombre")
        Tabla.Columns.Add("ID")

        ' The result also replaces Usuarios, which Seleccionar searches later.
        Usuarios = ws.BuscarUsuario(Tipo, Valor)

        For Each usu As wsLanbeto.Usuario In Usuarios
            DRow = Tabla.NewRow
            DRow(0) = usu.Usuario1
            DRow(1) = usu.Nombre & " " & usu.AppPat & " " & usu.AppMat
            DRow(2) = usu.LlaveUsuario
            Tabla.Rows.Add(DRow)
        Next
        Return Tabla
    End Function

    Public Sub Seleccionar(ByVal Llave As Integer)
        ' Key 0 means a new user; any other key must belong to the last search result, otherwise
        ' UsuarioActivo keeps whatever object it held before.
        If Llave = 0 Then
            Me.UsuarioActivo = New wsLanbeto.Usuario
        Else
            For Each usu As wsLanbeto.Usuario In Usuarios
                If usu.LlaveUsuario = Llave Then
                    Me.UsuarioActivo = usu
                    Exit For
                End If
            Next
        End If


        With UsuarioActivo
            txtUsuario.Text = .Usuario1
            If .Password Is Nothing Then
                txtPassword.Text = ""
            Else
                ' The stored password is decrypted so it can be shown and edited; Guardar encrypts
                ' the textbox text again when saving.
                txtPassword.Text = RG.Functions.FCifrado.Encripcion(.Password, RG.Functions.FCifrado.Formatos.Texto, RG.Functions.FCifrado.Encriptar.Desencriptar)
            End If

            cmbRol.SelectedValue = .Rol

            txtNombre.Text = .Nombre
            txtApellidoP.Text = .AppPat
            txtApellidoM.Text = .AppMat
            txtCorreo.Text = .Correo

            ' A user without a photo shows the bundled default image, so a loaded user never
            ' leaves picFoto empty.
            If .Foto Is Nothing Then
                picFoto.Image = My.Resources.user
            Else
                picFoto.Image = RG.Functions.FGenerales.Bytes2Image(.Foto)
            End If

            chkActivo.Checked = .Activo
        End With

        Wait.Texto = "Cargando..."
        Wait.StartPosition = FormStartPosition.CenterParent
        ' BackgroundWorker2 fetches permissions, reports, special permissions, stations and the
        ' folio data, and builds part of the trees through its progress handler. The remaining
        ' tree work and the UsuarioIUG fields must wait until the dialog returns OK, because those
        ' values are only set by the worker.
        Call BackgroundWorker2.RunWorkerAsync()
        If Wait.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Call ObtenerReportes()
            Call FinalizaPermisosEspeciales()
            Call EstacionesPermisos()
            txtLetra.Text = UsuarioIUG.LetraFolio
            chkTodasLetras.Checked = UsuarioIUG.TodasLetras
            txtZona.Text = CStr(UsuarioIUG.Zona)
        Else
            ' On a load error the form is cleared, which also resets newUser to False before
            ' Configura runs.
            Call Limpiar()
        End If
        Call Configura()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' This runs on the worker thread and only stores the results; Inicio binds them to
        ' controls after the dialog closes.
        Me.Roles = ws.ObtenerRoles
        estaciones = wsf.ListaEstaciones
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Call Cerrar(e)
    End Sub

    ''' <summary>
    ''' Each control is editable when a new user is being created, or when the matching global flag
    ''' allows that kind of change for an existing user.
    ''' </summary>
    Private Sub Configura()
        txtNombre.Enabled = newUser Or ModGlobal.ModificarDatosPersonales
        txtApellidoM.Enabled = newUser Or ModGlobal.ModificarDatosPersonales
        txtApellidoP.Enabled = newUser Or ModGlobal.ModificarDatosPersonales
        txtPassword.Enabled = newUser Or ModGlobal.ModificarPassword
        cmbRol.Enabled = newUser Or ModGlobal.ModificarRolUsuario
        tPermisos.Enabled = newUser Or ModGlobal.ModificarPermisosGenerales
        tReportes.Enabled = newUser Or ModGlobal.ModificarPermisosReportes
        tEspeciales.Enabled = newUser Or ModGlobal.ModificarPermisosEspeciales
        tEstaciones.Enabled = newUser Or ModGlobal.ModificarPermisosEstaciones
        btnSeleccionar.Enabled = newUser Or ModGlobal.ModificarFoto
        txtCorreo.Enabled = newUser Or ModGlobal.ModificarCorreo
        txtLetra.Enabled = newUser Or ModGlobal.ModificarDatosOpcionales
        txtZona.Enabled = newUser Or ModGlobal.ModificarDatosOpcionales
        chkTodasLetras.Enabled = newUser Or ModGlobal.ModificarDatosOpcionales

    End Sub
    Private Sub ObtenerComboRoles()
        Dim Tabla As New DataTable
        Dim DRow As DataRow

        Tabla.Columns.Add("Nombre")
        ' Typing the value column as Integer lets SelectedValue match the integer Rol of a user in
        ' Seleccionar and feed Guardar directly.
        Tabla.Columns.Add("id", GetType(Integer))
        For Each Rol As wsLanbeto.Rol In Roles
            DRow = Tabla.NewRow
            DRow(0) = Rol.Nombre
            DRow(1) = Rol.LlaveRol
            Tabla.Rows.Add(DRow)
        Next
        cmbRol.DataSource = Tabla
        cmbRol.DisplayMember = "Nombre"
        cmbRol.ValueMember = "id"
    End Sub
    ''' <summary>
    ''' Groups permission rows into one top-level node per module key, each with five children named
    ''' key_1 to key_5 (for module key 7: "7_1" … "7_5"). Each child's image index is set to the
    ''' permission value itself, and ObtPermisos later reads the value back from that index, so
    ''' images and values must stay in step.
    ''' </summary>
    Private Sub ObtenerPermisos()
        tPermisos.Nodes.Clear()

        For Each P As wsLanbeto.Permiso In Me.Permisos
            Dim Existe As Boolean = False
            For Each NodoC As TreeNode In tPermisos.Nodes
                ' A later row with a module key already in the tree appends another five children
                ' under the existing node; the parent image is not recomputed in that case.
                If NodoC.Name = P.LlaveModulo Then


                    Existe = True


                    Dim N1 As New TreeNode
                    N1.Name = P.LlaveModulo & "_" & 1
                    N1.Text = "Ver"
                    N1.SelectedImageIndex = P.PermiteVer
                    N1.StateImageIndex = P.PermiteVer
                    N1.ImageIndex = P.PermiteVer
                    Dim N2 As New TreeNode
                    N2.Name = P.LlaveModulo & "_" & 2
                    N2.Text = "Consultar"
                    N2.SelectedImageIndex = P.PermiteConsultar
                    N2.StateImageIndex = P.PermiteConsultar
                    N2.ImageIndex = P.PermiteConsultar
                    Dim N3 As New TreeNode
                    N3.Name = P.LlaveModulo & "_" & 3
                    N3.Text = "Agregar"
                    N3.SelectedImageIndex = P.PermiteAgregar
                    N3.StateImageIndex = P.PermiteAgregar
                    N3.ImageIndex = P.PermiteAgregar
                    Dim N4 As New TreeNode
                    N4.Name = P.LlaveModulo & "_" & 4
                    N4.Text = "Modificar"
                    N4.SelectedImageIndex = P.PermiteModificar
                    N4.StateImageIndex = P.PermiteModificar
                    N4.ImageIndex = P.PermiteModificar
                    Dim N5 As New TreeNode
                    N5.Name = P.LlaveModulo & "_" & 5
                    N5.Text = "Eliminar"
                    N5.SelectedImageIndex = P.PermiteEliminar
                    N5.StateImageIndex = P.PermiteEliminar
                    N5.ImageIndex = P.PermiteEliminar

                    NodoC.Nodes.Add(N1)
                    NodoC.Nodes.Add(N2)
                    NodoC.Nodes.Add(N3)
                    NodoC.Nodes.Add(N4)
                    NodoC.Nodes.Add(N5)

                    Exit For
                End If
            Next

            If Existe = False Then
                Dim Nodo As New TreeNode
                Nodo.Name = P.LlaveModulo
                Nodo.Text = P.NombreModulo

                ' The parent image summarises the five values: all 1 gives 1, all 0 gives 0, and
                ' any 2 gives 2, the last check overriding the others. A mix of only 0s and 1s
                ' matches none of these, so the parent index is left at its default.
                If P.PermiteVer = 1 And P.PermiteAgregar = 1 And P.PermiteConsultar = 1 And P.PermiteEliminar = 1 And P.PermiteModificar = 1 Then
                    Nodo.ImageIndex = 1
                    Nodo.SelectedImageIndex = 1
                    Nodo.StateImageIndex = 1
                End If

                If P.PermiteVer = 0 And P.PermiteAgregar = 0 And P.PermiteConsultar = 0 And P.PermiteEliminar = 0 And P.PermiteModificar = 0 Then
                    Nodo.ImageIndex = 0
                    Nodo.SelectedImageIndex = 0
                    Nodo.StateImageIndex = 0
                End If

                If P.PermiteVer = 2 Or P.PermiteAgregar = 2 Or P.PermiteConsultar = 2 Or P.PermiteEliminar = 2 Or P.PermiteModificar = 2 Then
                    Nodo.ImageIndex = 2
                    Nodo.SelectedImageIndex = 2
                    Nodo.StateImageIndex = 2
                End If


                Dim N1 As New TreeNode
                N1.Name = P.LlaveModulo & "_" & 1
                N1.Text = "Ver"
                N1.SelectedImageIndex = P.PermiteVer
                N1.StateImageIndex = P.PermiteVer
                N1.ImageIndex = P.PermiteVer
                Dim N2 As New TreeNode
                N2.Name = P.LlaveModulo & "_" & 2
                N2.Text = "Consultar"
                N2.SelectedImageIndex = P.PermiteConsultar
                N2.StateImageIndex = P.PermiteConsultar
                N2.ImageIndex = P.PermiteConsultar
                Dim N3 As New TreeNode
                N3.Name = P.LlaveModulo & "_" & 3
                N3.Text = "Agregar"
                N3.SelectedImageIndex = P.PermiteAgregar
                N3.StateImageIndex = P.PermiteAgregar
                N3.ImageIndex = P.PermiteAgregar
                Dim N4 As New TreeNode
                N4.Name = P.LlaveModulo & "_" & 4
                N4.Text = "Modificar"
                N4.SelectedImageIndex = P.PermiteModificar
                N4.StateImageIndex = P.PermiteModificar
                N4.ImageIndex = P.PermiteModificar
                Dim N5 As New TreeNode
                N5.Name = P.LlaveModulo & "_" & 5
                N5.Text = "Eliminar"
                N5.SelectedImageIndex = P.PermiteEliminar
                N5.StateImageIndex = P.PermiteEliminar
                N5.ImageIndex = P.PermiteEliminar


                Nodo.Nodes.Add(N1)
                Nodo.Nodes.Add(N2)
                Nodo.Nodes.Add(N3)
                Nodo.Nodes.Add(N4)
                Nodo.Nodes.Add(N5)

                tPermisos.Nodes.Add(Nodo)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Report nodes are keyed by report id; a repeated id only updates the existing node's text and
    ''' tick, so the last row for that id wins.
    ''' </summary>
    Private Sub ObtenerReportes()
        tReportes.Nodes.Clear()

        For Each R As wsLanbeto.Reportes In Me.Reportes
            Dim Existe As Boolean = False
            For Each NodoC As TreeNode In tReportes.Nodes
                If NodoC.Name = R.IdReporte Then

                    Existe = True
                    NodoC.Text = R.NombreReporte
                    NodoC.Checked = R.Activo

                    Exit For
                End If
            Next

            If Existe = False Then
                Dim Nodo As New TreeNode
                Nodo.Name = R.IdReporte
                Nodo.Text = R.NombreReporte
                Nodo.Checked = R.Activo
                tReportes.Nodes.Add(Nodo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates one special-permission group per module already shown in tPermisos, so
    ''' ObtenerPermisos must run first. Checking is switched off because the following code ticks
    ''' nodes programmatically and must not trigger the click propagation in the tree handlers.
    ''' </summary>
    Private Sub IniciaPermisosEspeciales()
        tEspeciales.Nodes.Clear()

        Especiales = New List(Of TreeNode)
        ValidaCheck = False
        For Each NodoC As TreeNode In tPermisos.Nodes

            ' Both name and text are the module's display text, which ObtienePermisosEspeciales
            ' sends to the service and GuardarPermisos sends back as the module.
            Especiales.Add(New TreeNode With {.Name = NodoC.Text, .Text = NodoC.Text})

        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread after the progress handler has filled Especiales. It adds the
    ''' permission types of each module as children named by type id, ticks the ones the user holds,
    ''' then derives each module's tick.
    ''' </summary>
    Private Sub ObtienePermisosEspeciales(ByVal Usuario As String)
        For Each NodoC As TreeNode In Especiales
            Dim Tipos() As wsLanbeto.TipoPermisoEspecial = ws.ObtenerTiposPermisosEspeciales(NodoC.Text)
            For Each TipoP As wsLanbeto.TipoPermisoEspecial In Tipos
                Dim Nodo As New TreeNode With {.Name = TipoP.ID, .Text = TipoP.Descripcion}
                NodoC.Nodes.Add(Nodo)
            Next
        Next
        ' A new user has no login yet, so this step is skipped and every type stays unticked.
        If Usuario Is Nothing = False Then
            For Each NodoC As TreeNode In Especiales
                Dim P As wsLanbeto.PermisosEspeciales = ws.ObtenerPermisosEspeciales(NodoC.Text, Usuario)

                For Each Pt As wsLanbeto.TipoPermiso In P.Permisos
                    For Each Nodo As TreeNode In NodoC.Nodes
                        If Nodo.Name = Pt.Id Then Nodo.Checked = True
                    Next
                Next
            Next
        End If

        ' A module is ticked only when all of its types share one state: for types ticked [yes,
        ' yes] it becomes ticked, for [yes, no] it becomes unticked. A module with no types keeps
        ' its default state.
        For Each NodoC As TreeNode In Especiales

            Dim Igual As Boolean = True
            If NodoC.Nodes.Count > 0 Then
                Dim ValorN As Boolean = NodoC.Nodes(0).Checked
                For Each NodoH As TreeNode In NodoC.Nodes
                    If NodoH.Checked <> NodoC.Nodes(0).Checked Then Igual = False
                Next
                If Igual = True Then
                    NodoC.Checked = ValorN
                Else
                    NodoC.Checked = False
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Moves the prepared module nodes into the visible tree on the UI thread and turns user check
    ''' handling back on.
    ''' </summary>
    Private Sub FinalizaPermisosEspeciales()
        For Each N As TreeNode In Especiales
            tEspeciales.Nodes.Add(N)
        Next

        ValidaCheck = True
    End Sub

    ''' <summary>
    ''' Check handling is off while station ticks are set from data, so the programmatic changes are
    ''' not treated as clicks and propagated.
    ''' </summary>
    Private Sub EstacionesPermisos()
        ValidaCheck = False
        For Each nZona As TreeNode In tEstaciones.Nodes
            For Each nEstacion As TreeNode In nZona.Nodes
                nEstacion.Checked = False
            Next
        Next
        ' Station node names are compared with each station number the user holds; a match ticks
        ' the node, so duplicates in the list are harmless.
        For Each Estacion As wsFactura.Estacion In EstacionesUsuario
            For Each nZona As TreeNode In tEstaciones.Nodes
                For Each nEstacion As TreeNode In nZona.Nodes
                    If nEstacion.Name = Estacion.NoEstacion Then nEstacion.Checked = True
                Next
            Next
        Next

        ' A zone is ticked only when all its stations share one state, the same rule used for
        ' special-permission modules.
        For Each nZona As TreeNode In tEstaciones.Nodes

            Dim Igual As Boolean = True
            If nZona.Nodes.Count > 0 Then
                Dim ValorN As Boolean = nZona.Nodes(0).Checked
                For Each NodoH As TreeNode In nZona.Nodes
                    If NodoH.Checked <> nZona.Nodes(0).Checked Then Igual = False
                Next
                If Igual = True Then
                    nZona.Checked = ValorN
                Else
                    nZona.Checked = False
                End If
            End If
        Next
        ValidaCheck = True
    End Sub

    ''' <summary>
    ''' Each double-click cycles the node's value 0 → 1 → 2 → 0; for example a node at 1 becomes 2
    ''' and a node at 2 becomes 0.
    ''' </summary>
    Private Sub tPermisos_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tPermisos.NodeMouseDoubleClick
        e.Node.ImageIndex = IIf(e.Node.ImageIndex = 2, 0, e.Node.ImageIndex + 1)
        e.Node.StateImageIndex = IIf(e.Node.StateImageIndex = 2, 0, e.Node.StateImageIndex + 1)
        e.Node.SelectedImageIndex = IIf(e.Node.SelectedImageIndex = 2, 0, e.Node.SelectedImageIndex + 1)
        ' Double-clicking a module copies its new value to all five children, so every action
        ' takes the same value.
        If e.Node.Nodes.Count > 0 Then
            For Each n As TreeNode In e.Node.Nodes
                n.ImageIndex = e.Node.ImageIndex
                n.StateImageIndex = e.Node.ImageIndex
                n.SelectedImageIndex = e.Node.ImageIndex
            Next
        End If
        ' After a child changes, the parent takes the shared value when all siblings agree,
        ' otherwise 2. For siblings 1,1,0,1,1 the parent becomes 2.
        If e.Node.Parent Is Nothing = False Then
            Dim Igual As Boolean = True
            Dim ValorN As Integer = e.Node.Parent.Nodes(0).ImageIndex
            For Each h As TreeNode In e.Node.Parent.Nodes
                If h.ImageIndex <> ValorN Then
                    e.Node.Parent.ImageIndex = 2
                    e.Node.Parent.StateImageIndex = 2
                    e.Node.Parent.SelectedImageIndex = 2
                    Igual = False
                End If
            Next

            If Igual = True Then
                e.Node.Parent.ImageIndex = ValorN
                e.Node.Parent.StateImageIndex = ValorN
                e.Node.Parent.SelectedImageIndex = ValorN
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one Permiso per module node from the child image indexes, matching children by their
    ''' key_n names. Every module is sent, including unchanged ones, with permission type 1 and the
    ''' given user key.
    ''' </summary>
    Private Function ObtPermisos(ByVal llave As Integer) As wsLanbeto.Permiso()
        Dim Permisos As New List(Of wsLanbeto.Permiso)
        For Each Nodo As TreeNode In tPermisos.Nodes
            Dim M As New wsLanbeto.Permiso
            M.TipoPermiso = 1
            M.LlaveObjeto = llave
            M.LlaveModulo = Nodo.Name
            For Each NodoH As TreeNode In Nodo.Nodes
                Select Case NodoH.Name
                    Case Nodo.Name & "_" & 1
                        M.PermiteVer = NodoH.ImageIndex
                    Case Nodo.Name & "_" & 2
                        M.PermiteConsultar = NodoH.ImageIndex
                    Case Nodo.Name & "_" & 3
                        M.PermiteAgregar = NodoH.ImageIndex
                    Case Nodo.Name & "_" & 4
                        M.PermiteModificar = NodoH.ImageIndex
                    Case Nodo.Name & "_" & 5
                        M.PermiteEliminar = NodoH.ImageIndex
                End Select

            Next
            Permisos.Add(M)
        Next
        Return Permisos.ToArray
    End Function

    ''' <summary>
    ''' Only ticked reports are returned, so an empty array means no report is allowed.
    ''' </summary>
    Private Function ObtReportes(ByVal llave As Integer) As wsLanbeto.Permiso()
        Dim Permisos As New List(Of wsLanbeto.Permiso)
        For Each Nodo As TreeNode In tReportes.Nodes
            If Nodo.Checked Then
                Dim M As New wsLanbeto.Permiso
                M.TipoPermiso = 1
                M.LlaveObjeto = llave
                M.LlaveModulo = Nodo.Name

                Permisos.Add(M)
            End If
        Next
        Return Permisos.ToArray
    End Function

    ''' <summary>
    ''' The photo check and the admin-role check run before any service call. The form values are
    ''' written into UsuarioActivo before the role check, so a rejected save still leaves the edited
    ''' values in that object.
    ''' </summary>
    Public Sub Guardar()
        If ValidaFoto() = False Then
            MsgBox("Por Favor Seleccione una Fotografia para el Usuario", MsgBoxStyle.Information, "Usuario")
            Exit Sub
        End If
        With UsuarioActivo
            .Nombre = txtNombre.Text
            .AppPat = txtApellidoP.Text
            .AppMat = txtApellidoM.Text
            .Rol = cmbRol.SelectedValue
            ' The password is encrypted before sending; Seleccionar decrypts it when loading.
            .Password = RG.Functions.FCifrado.Encripcion(txtPassword.Text, RG.Functions.FCifrado.Formatos.Texto, RG.Functions.FCifrado.Encriptar.Encriptar)
            .Usuario1 = txtUsuario.Text
            .Correo = txtCorreo.Text
            .Foto = RG.Functions.FGenerales.Image2Bytes(picFoto.Image)
        End With

        ' Role 1 can only be assigned when the global flag allows creating that kind of user.
        If ModGlobal.CrearAdministradores = False And UsuarioActivo.Rol = 1 Then
            MsgBox("No tiene permisos para crear este tipo de usuario, selecccione otro ROL", MsgBoxStyle.Information, "Usuario")
            Exit Sub
        End If


        If newUser Then


            Try
                Dim llave As Integer

                ' Any failure of the create call is reported as an existing user, and nothing else
                ' is saved.
                Try
                    llave = ws.CrearUsuario(Me.UsuarioActivo)
                Catch ex As Exception
                    RaiseEvent Mensaje("El usuario ya existe", ex.Message)
                    Exit Sub
                End Try

                ' The key returned by the create call is needed to save permissions and reports,
                ' so a key of 0 or less stops the save and is also reported as an existing user.
                If llave > 0 Then
                    Dim PermisosW() As wsLanbeto.Permiso = ObtPermisos(llave)
                    Dim ReportesW() As wsLanbeto.Permiso = ObtReportes(llave)

                    If PermisosW.Length > 0 Then
                        ws.Actualiza_Permisos(PermisosW)
                    End If

                    If ReportesW.Length > 0 Then
                        ws.ActualizaPermisosReportes(ReportesW)
                    End If

                    ' Special permissions and stations are keyed by login name rather than by
                    ' numeric key.
                    Call Me.GuardarPermisos(UsuarioActivo.Usuario1)
                    Call Me.GuardarEstaciones(UsuarioActivo.Usuario1)
                    ' Folio data is sent only when a letter was typed; otherwise nothing is sent
                    ' for it.
                    If txtLetra.Text <> "" Then
                        wsf.AgregarUsuarioIUG(UsuarioActivo.Usuario1, UsuarioActivo.Nombre, txtLetra.Text, chkTodasLetras.Checked, txtZona.Text)
                    End If

                Else
                    RaiseEvent Mensaje("El usuario ya existe", "")
                    Exit Sub
                End If

                RaiseEvent Mensaje("Se guardo el usuario correctamente", "")
                ' Clearing after success also resets newUser, so a second Guardar cannot create
                ' the same user twice.
                Call Me.Limpiar()

            Catch ex As Exception
                RaiseEvent Mensaje("Existio un error al guardar el usuario, revise el archivo log", ex.Message)
            End Try

        Else
            Try
                Call ws.Modifica_Usuario(UsuarioActivo)

                ' Module permissions are always resent for the existing key, replacing the
                ' previous values with the tree's current ones.
                Call ws.Actualiza_Permisos(ObtPermisos(UsuarioActivo.LlaveUsuario))
                ' When no report is ticked, the user's report permissions are deleted instead, so
                ' unticking every report still takes effect.
                If ObtReportes(UsuarioActivo.LlaveUsuario).Length > 0 Then
                    Call ws.ActualizaPermisosReportes(ObtReportes(UsuarioActivo.LlaveUsuario))
                Else
                    Call ws.BorrarPermisosReportes(UsuarioActivo.LlaveUsuario, 1)
                End If

                Call Me.GuardarPermisos(UsuarioActivo.Usuario1)
                Call Me.GuardarEstaciones(UsuarioActivo.Usuario1)
                If txtLetra.Text <> "" Then
                    wsf.AgregarUsuarioIUG(UsuarioActivo.Usuario1, UsuarioActivo.Nombre, txtLetra.Text, chkTodasLetras.Checked, txtZona.Text)
                End If
                RaiseEvent Mensaje("Se guardo el usuario correctamente", "")
                Call Me.Limpiar()

            Catch ex As Exception
                RaiseEvent Mensaje("Existio un error al editar el usuario, revise el archivo log", ex.Message)
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Sends one request per module that has permission types, listing only the ticked types with
    ''' Valor True; modules without types are skipped.
    ''' </summary>
    Private Sub GuardarPermisos(ByVal Usuario1 As String)
        For Each M As TreeNode In tEspeciales.Nodes
            If M.Nodes.Count > 0 Then
                Dim MP As New wsLanbeto.PermisosEspeciales
                MP.Usuario = Usuario1
                MP.Modulo = M.Text
                Dim ListaP As New List(Of wsLanbeto.TipoPermiso)
                For Each P As TreeNode In M.Nodes
                    If P.Checked Then
                        ListaP.Add(New wsLanbeto.TipoPermiso With {.Id = P.Name, .Valor = True})
                    End If
                Next
                MP.Permisos = ListaP.ToArray
                Call ws.GuardarPermisosEspeciales(MP)

            End If
        Next
    End Sub

    ''' <summary>
    ''' Removes all of the user's stations first, then adds the ticked ones, so the saved set always
    ''' equals the current ticks; with none ticked an empty array is sent.
    ''' </summary>
    Private Sub GuardarEstaciones(ByVal Usuario As String)
        wsf.QuitarPermisoEstacion(Usuario)
        Dim Seleccionadas As New List(Of Integer)
        For Each nZona As TreeNode In tEstaciones.Nodes
            For Each nEstacion As TreeNode In nZona.Nodes
                ' Station node names hold station numbers and are converted to Integer when added.
                If nEstacion.Checked Then Seleccionadas.Add(nEstacion.Name)
            Next
        Next
        wsf.AgregaPermisoEstacion(Usuario, Seleccionadas.ToArray)
    End Sub

    ''' <summary>
    ''' Each station is added as a child of its zone node, which NodoPadre finds or creates, so
    ''' stations group by zone whatever their order in the list.
    ''' </summary>
    Private Sub ObtenerEstaciones()
        tEstaciones.Nodes.Clear()

        For Each Estacion As wsFactura.Estacion In estaciones
            Dim nodoHijo As New TreeNode
            nodoHijo.Name = Estacion.NoEstacion
            nodoHijo.Text = Estacion.NombreEstacion

            Call NodoPadre(Estacion.intZona, Estacion.strZona).Nodes.Add(nodoHijo)
        Next
    End Sub

    ''' <summary>
    ''' Returns the zone node whose name equals ID. When none matches, the fresh node's name still
    ''' differs from ID, so it gets the zone's ID and name and is added to the tree; later stations
    ''' of the same zone then find it.
    ''' </summary>
    Private Function NodoPadre(ByVal ID As String, ByVal nombre As String) As TreeNode
        Dim n As New TreeNode

        For Each nZona As TreeNode In tEstaciones.Nodes
            If nZona.Name = ID Then
                n = nZona
                Exit For
            End If
        Next

        If n.Name <> ID Then
            n.Name = ID
            n.Text = nombre
            tEstaciones.Nodes.Add(n)
        End If

        Return n
    End Function
    ''' <summary>
    ''' False while trees are filled from data. BeforeCheck ignores tick changes while it is False,
    ''' so programmatic ticks do not raise Check.
    ''' </summary>
    Private ValidaCheck As Boolean
    ''' <summary>
    ''' Set by BeforeCheck when a user tick is allowed and cleared by the click handler after it
    ''' propagates, so propagation only follows changes made through BeforeCheck.
    ''' </summary>
    Private Check As Boolean
    ''' <summary>
    ''' Handshake between BackgroundWorker2's DoWork and its progress handler: DoWork waits until
    ''' the UI thread has built the permission tree and the special-permission groups.
    ''' </summary>
    Private Siguiente As Boolean
    ''' <summary>
    ''' Shared by the special-permission and station trees. A node named "Security", or any child of
    ''' one, cannot change its tick unless the global flag allows editing that section.
    ''' </summary>
    Private Sub tEspeciales_BeforeCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tEspeciales.BeforeCheck, tEstaciones.BeforeCheck
        If ValidaCheck Then
            If e.Node.Parent Is Nothing Then
                If e.Node.Text = "Security" Then
                    If ModGlobal.EditarSeguridadUsuario = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Else
                If e.Node.Parent.Text = "Security" Then
                    If ModGlobal.EditarSeguridadUsuario = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
            Check = True
        End If
    End Sub

    ''' <summary>
    ''' After an allowed tick, a parent passes its state to all children, and a child's parent
    ''' becomes ticked only when every sibling shares the same state, otherwise unticked.
    ''' </summary>
    Private Sub tEstaciones_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tEstaciones.NodeMouseClick, tEspeciales.NodeMouseClick
        If Check Then
            If e.Node.Nodes.Count > 0 Then
                For Each n As TreeNode In e.Node.Nodes
                    n.Checked = e.Node.Checked
                Next
            End If
            If e.Node.Parent Is Nothing = False Then
                Dim Igual As Boolean = True
                Dim ValorN As Boolean = e.Node.Parent.Nodes(0).Checked
                For Each h As TreeNode In e.Node.Parent.Nodes
                    If h.Checked <> ValorN Then Igual = False
                Next
                If Igual = True Then
                    e.Node.Parent.Checked = ValorN
                Else
                    e.Node.Parent.Checked = False
                End If
            End If
            Check = False
        End If
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. Siguiente is reset first because an earlier run leaves it True.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Siguiente = False

        Permisos = ws.ObtenerPermisos(1, UsuarioActivo.LlaveUsuario)
        ' Progress 10 asks the UI thread to build tPermisos and the special-permission groups from
        ' the permissions just loaded; the loop below waits for that before loading the special
        ' permissions into those groups.
        BackgroundWorker2.ReportProgress(10)

        Reportes = ws.ObtenerReportes2(UsuarioActivo.LlaveUsuario, 1)

        While Siguiente = False
        End While
        ObtienePermisosEspeciales(UsuarioActivo.Usuario1)
        ' A new user has no login, so stations are requested with an empty name and blank folio
        ' data is used.
        If UsuarioActivo.Usuario1 Is Nothing = True Then
            EstacionesUsuario = wsf.ListaEstaciones_Desktop("")
            UsuarioIUG = New wsFactura.DatosUsuarioIUG
        Else
            EstacionesUsuario = wsf.ListaEstaciones_Desktop(UsuarioActivo.Usuario1)
            UsuarioIUG = wsf.ObtenerUsuarioIUG(UsuarioActivo.Usuario1)
        End If

    End Sub

    ''' <summary>
    ''' Tree controls are built here because progress events run on the UI thread; Siguiente
    ''' releases the waiting DoWork only after both trees are ready.
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged
        If e.ProgressPercentage = 10 Then
            Call ObtenerPermisos()
            Call IniciaPermisosEspeciales()
            Siguiente = True
        End If
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Call Cerrar(e)
    End Sub

    ' The wait form closes with OK only when the worker's service calls all answered.
    Private Sub Cerrar(ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        If e.Error Is Nothing Then
            Wait.Cerrar()
        Else
            ' Setting DialogResult on the modal dialog closes it with Cancel, so Inicio and
            ' Seleccionar skip filling the controls.
            RaiseEvent Mensaje("Existio un error al cargar los datos, revise el archivo log", e.Error.Message)
            Wait.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    ' Redimensiona una imagen
    ' imagen - imagen original
    ' ancho - ancho deseado
    ' alto - alto deseado
    Public Function Redimensionar(ByVal imagen As Image, ByVal ancho As Integer, ByVal alto As Integer) As Image

        ' The longer side keeps its target size and the other is scaled to keep the proportions.
        ' With a 155×171 target, a 310×200 image becomes 155×100; a 200×400 image becomes 86×171,
        ' since CInt rounds 85.5 to the even 86. A square image takes the second branch.
        If imagen.Width > imagen.Height Then
            alto = CInt((imagen.Height * ancho) / imagen.Width)
        Else
            ancho = CInt((imagen.Width * alto) / imagen.Height)
        End If

        'Imagen que se va a devolver 
        Dim bmp As New Bitmap(ancho, alto, Imaging.PixelFormat.Format24bppRgb)
        ' The result is always a 24-bit RGB bitmap at 72 dpi, encoded as JPEG below.
        bmp.SetResolution(72, 72)

        'Hace que la imagen redimensionada tenga suavizado 
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        g.DrawImage(imagen, New Rectangle(0, 0, ancho, alto), 0, 0, imagen.Width, imagen.Height, GraphicsUnit.Pixel)
        Dim buffer As New System.IO.MemoryStream
        bmp.Save(buffer, System.Drawing.Imaging.ImageFormat.Jpeg)
        ' The input image is disposed here, so callers must not use it after this call.
        imagen.Dispose()
        bmp.Dispose()
        g.Dispose()

        ' The image is rebuilt from the encoded JPEG bytes in memory, so the returned image is
        ' independent of the bitmap disposed above.
        Return FGenerales.Bytes2Image(buffer.GetBuffer)
    End Function

    ''' <summary>
    ''' Guardar refuses to save while the picture box is empty; Limpiar empties it.
    ''' </summary>
    Private Function ValidaFoto() As Boolean
        If picFoto.Image Is Nothing Then Return False Else Return True
    End Function
    Private Sub btnSeleccionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeleccionar.Click
        OFD.Filter = "PNG|*.png|JPG|*.jpg|JPEG|*.jpeg|BMP|*.bmp|Todos los Archivos|*.*"
        If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file is opened as a new Bitmap that Redimensionar disposes after resizing it to
            ' fit 155×171.
            picFoto.Image = Redimensionar(New Bitmap(OFD.FileName), 155, 171)
        End If
    End Sub


End Class
