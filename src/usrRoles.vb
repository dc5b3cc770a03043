''' <summary>
''' Loads, shows and saves roles through the service object ws. Inicio fetches every role on a
''' background worker while a modal wait dialog blocks, then clears the form. Seleccionar fills the
''' name, description and active fields from one role and rebuilds two trees from the service:
''' modules, each with five action children whose image index holds a state from 0 to 2, and reports
''' shown as check boxes. Guardar copies the fields into the active role, creates or modifies it,
''' turns both trees back into Permiso arrays, sends them and then reloads through Inicio. Messages
''' and search requests reach the host through the Mensaje and Busqueda events.
''' </summary>
Public Class usrRoles
    'Objetos DT
    Private Roles() As wsLanbeto.Rol = {}
    ''' <summary>
    ''' The role being edited: the matching element of Roles after Seleccionar, or a blank Rol when
    ''' no key matches or after Limpiar. Guardar writes the fields into it before sending it.
    ''' </summary>
    Private RolActivo As wsLanbeto.Rol
    ''' <summary>
    ''' Rows last fetched by ObtenerPermisos; saving reads the tree, not this array.
    ''' </summary>
    Private Permisos() As wsLanbeto.Permiso
    Private Reportes() As wsLanbeto.Reportes
    'Otros objetos UI
    Private Wait As New Tools.frmWait
    'Eventos
    Event Busqueda(ByVal Obj As Object, ByVal Filtros As List(Of String), ByVal CampoRetorno As String, ByVal Tipo As Integer, ByVal ColumnaEsconder As String)
    ''' <summary>
    ''' str is the text for the user; log carries the exception message, or an empty string when
    ''' there is none.
    ''' </summary>
    Event Mensaje(ByVal str As String, ByVal log As String)
    'Otras variables

    Private newRol As Boolean

    ''' <summary>
    ''' RunWorkerAsync must come before ShowDialog, which blocks until RunWorkerCompleted closes the
    ''' dialog, so Limpiar only runs once the load has finished or failed.
    ''' </summary>
    Sub Inicio()
        Wait.Texto = "Cargando Roles..."
        Wait.StartPosition = FormStartPosition.CenterParent
        BackgroundWorker1.RunWorkerAsync()
        Wait.ShowDialog()
        Limpiar()
    End Sub

    ''' <summary>
    ''' Key 0 sets newRol, so the next Guardar creates a role instead of modifying one.
    ''' </summary>
    Public Sub NuevoRol()
        Seleccionar(0)
    End Sub
    Public Sub Limpiar()
        tPermisos.Nodes.Clear()
        tReportes.Nodes.Clear()
        RolActivo = New wsLanbeto.Rol
        txtRol.Text = ""
        txtDescripcion.Text = ""
        chkActivo.Checked = False
        newRol = False
    End Sub
    ''' <summary>
    ''' Any key not found in Roles leaves a blank Rol in RolActivo, so the fields are emptied. Both
    ''' trees are still requested from the service for that key.
    ''' </summary>
    Public Sub Seleccionar(ByVal Llave As Integer)
        If Llave = 0 Then
            newRol = True
        Else
            newRol = False
        End If
        RolActivo = New wsLanbeto.Rol
        For Each row As wsLanbeto.Rol In Roles
            If row.LlaveRol = Llave Then
                RolActivo = row
                Exit For
            End If
        Next
        txtRol.Text = RolActivo.Nombre
        txtDescripcion.Text = RolActivo.Descripcion
        chkActivo.Checked = RolActivo.Activo
        ObtenerPermisos(Llave)
        ObtenerReportes(Llave)
    End Sub

    ''' <summary>
    ''' Builds one top-level node per module, named by LlaveModulo, each holding five children named
    ''' "&lt;module&gt;_1" to "&lt;module&gt;_5" for Ver, Consultar, Agregar, Modificar and
    ''' Eliminar. ObtPermisos depends on these names.
    ''' </summary>
    Private Sub ObtenerPermisos(ByVal Llave As Integer)
        Permisos = ws.ObtenerPermisos(0, Llave)
        tPermisos.Nodes.Clear()

        For Each row As wsLanbeto.Permiso In Permisos
            Dim Existe As Boolean = False
            For Each nodo As TreeNode In tPermisos.Nodes
                ' A later row for a module already in the tree adds five more action children to
                ' that node and leaves the module's own icon unchanged.
                If nodo.Name = row.LlaveModulo Then
                    Existe = True
                    Dim Ver, Consultar, Agregar, Modificar, Eliminar As TreeNode

                    Dim newNode As New TreeNode

                    newNode.Name = row.LlaveModulo & "_" & 1
                    newNode.Text = "Ver"
                    ' The permission value is used directly as the image index, and all three
                    ' indices are set alike so the icon stays the same when the node is selected.
                    newNode.SelectedImageIndex = row.PermiteVer
                    newNode.StateImageIndex = row.PermiteVer
                    newNode.ImageIndex = row.PermiteVer
                    Ver = newNode

                    newNode = New TreeNode
                    newNode.Name = row.LlaveModulo & "_" & 2
                    newNode.Text = "Consultar"
                    newNode.SelectedImageIndex = row.PermiteConsultar
                    newNode.StateImageIndex = row.PermiteConsultar
                    newNode.ImageIndex = row.PermiteConsultar
                    Consultar = newNode

                    newNode = New TreeNode
                    newNode.Name = row.LlaveModulo & "_" & 3
                    newNode.Text = "Agregar"
                    newNode.SelectedImageIndex = row.PermiteAgregar
                    newNode.StateImageIndex = row.PermiteAgregar
                    newNode.ImageIndex = row.PermiteAgregar
                    Agregar = newNode

                    newNode = New TreeNode
                    newNode.Name = row.LlaveModulo & "_" & 4
                    newNode.Text = "Modificar"
                    newNode.SelectedImageIndex = row.PermiteModificar
                    newNode.StateImageIndex = row.PermiteModificar
                    newNode.ImageIndex = row.PermiteModificar
                    Modificar = newNode

                    newNode = New TreeNode
                    newNode.Name = row.LlaveModulo & "_" & 5
                    newNode.Text = "Eliminar"
                    newNode.SelectedImageIndex = row.PermiteEliminar
                    newNode.StateImageIndex = row.PermiteEliminar
                    newNode.ImageIndex = row.PermiteEliminar
                    Eliminar = newNode

                    nodo.Nodes.Add(Ver)
                    nodo.Nodes.Add(Consultar)
                    nodo.Nodes.Add(Agregar)
                    nodo.Nodes.Add(Modificar)
                    nodo.Nodes.Add(Eliminar)
                    Exit For
                End If
            Next
            If Not Existe Then
                Dim newNode As New TreeNode
                newNode.Name = row.LlaveModulo
                newNode.Text = row.NombreModulo
                Dim nodo As TreeNode = newNode
                ' Sets the module icon from its five values. For example, five 1s give 1 and five
                ' 0s give 0. Any single 2 gives 2, and because that test runs last it wins.
                If row.PermiteVer = 1 And row.PermiteAgregar = 1 And row.PermiteConsultar = 1 And row.PermiteEliminar = 1 And row.PermiteModificar = 1 Then
                    nodo.ImageIndex = 1
                    nodo.SelectedImageIndex = 1
                    nodo.StateImageIndex = 1
                End If
                If row.PermiteVer = 0 And row.PermiteAgregar = 0 And row.PermiteConsultar = 0 And row.PermiteEliminar = 0 And row.PermiteModificar = 0 Then
                    nodo.ImageIndex = 0
                    nodo.SelectedImageIndex = 0
                    nodo.StateImageIndex = 0
                End If
                If row.PermiteVer = 2 Or row.PermiteAgregar = 2 Or row.PermiteConsultar = 2 Or row.PermiteEliminar = 2 Or row.PermiteModificar = 2 Then
                    nodo.ImageIndex = 2
                    nodo.SelectedImageIndex = 2
                    nodo.StateImageIndex = 2
                End If
                Dim Ver, Consultar, Agregar, Modificar, Eliminar As TreeNode

                newNode = New TreeNode
                newNode.Name = row.LlaveModulo & "_" & 1
                newNode.Text = "Ver"
                newNode.SelectedImageIndex = row.PermiteVer
                newNode.StateImageIndex = row.PermiteVer
                newNode.ImageIndex = row.PermiteVer
                Ver = newNode

                newNode = New TreeNode
                newNode.Name = row.LlaveModulo & "_" & 2
                newNode.Text = "Consultar"
                newNode.SelectedImageIndex = row.PermiteConsultar
                newNode.StateImageIndex = row.PermiteConsultar
                newNode.ImageIndex = row.PermiteConsultar
                Consultar = newNode

                newNode = New TreeNode
                newNode.Name = row.LlaveModulo & "_" & 3
                newNode.Text = "Agregar"
                newNode.SelectedImageIndex = row.PermiteAgregar
                newNode.StateImageIndex = row.PermiteAgregar
                newNode.ImageIndex = row.PermiteAgregar
                Agregar = newNode

                newNode = New TreeNode
                newNode.Name = row.LlaveModulo & "_" & 4
                newNode.Text = "Modificar"
                newNode.SelectedImageIndex = row.PermiteModificar
                newNode.StateImageIndex = row.PermiteModificar
                newNode.ImageIndex = row.PermiteModificar
                Modificar = newNode

                newNode = New TreeNode
                newNode.Name = row.LlaveModulo & "_" & 5
                newNode.Text = "Eliminar"
                newNode.SelectedImageIndex = row.PermiteEliminar
                newNode.StateImageIndex = row.PermiteEliminar
                newNode.ImageIndex = row.PermiteEliminar
                Eliminar = newNode

                nodo.Nodes.Add(Ver)
                nodo.Nodes.Add(Consultar)
                nodo.Nodes.Add(Agregar)
                nodo.Nodes.Add(Modificar)
                nodo.Nodes.Add(Eliminar)

                tPermisos.Nodes.Add(nodo)

            End If
        Next

    End Sub
    ''' <summary>
    ''' Builds one check-box node per report, named by IdReporte and checked from Activo.
    ''' </summary>
    Private Sub ObtenerReportes(ByVal Llave As Integer)
        Reportes = ws.ObtenerReportes2(Llave, 0)
        tReportes.Nodes.Clear()

        For Each row As wsLanbeto.Reportes In Reportes
            Dim Existe As Boolean = False
            For Each nodo As TreeNode In tReportes.Nodes
                ' A repeated IdReporte updates the existing node, so the last row for that id sets
                ' its text and check state.
                If nodo.Name = row.IdReporte Then
                    Existe = True
                    nodo.Text = row.NombreReporte
                    nodo.Checked = row.Activo

                    Exit For
                End If
            Next
            If Not Existe Then
                Dim newNode As New TreeNode
                newNode.Name = row.IdReporte
                newNode.Text = row.NombreReporte
                newNode.Checked = row.Activo

                tReportes.Nodes.Add(newNode)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Flattens Roles into a string table whose column names "ID" and "Nombre" match the ones
    ''' BuscarRol passes in its search request.
    ''' </summary>
    Public ReadOnly Property RolesDT
        Get
            Dim dtRoles As New DataTable
            dtRoles.Columns.Add("ID")
            dtRoles.Columns.Add("Nombre")
            dtRoles.Columns.Add("Descripcion")
            dtRoles.Columns.Add("Activo")
            Dim newrow As Data.DataRow
            For Each row As wsLanbeto.Rol In Roles
                newrow = dtRoles.NewRow
                newrow(0) = row.LlaveRol
                newrow(1) = row.Nombre
                newrow(2) = row.Descripcion
                newrow(3) = IIf(row.Activo, "Activo", "Inactivo")
                dtRoles.Rows.Add(newrow)
            Next
            dtRoles.TableName = "DTRoles"
            Return dtRoles
        End Get
    End Property

    ''' <summary>
    ''' A blank role name stops the save before anything is sent and skips the reload.
    ''' </summary>
    Sub Guardar()

        If txtRol.Text = "" Then
            RaiseEvent Mensaje("No puede dejar en blanco el campo ROL", "")
            Exit Sub
        End If
        RolActivo.Nombre = txtRol.Text
        RolActivo.Descripcion = txtDescripcion.Text
        RolActivo.Activo = chkActivo.Checked
        If newRol Then
            Try
                ' CrearRol returns the new role's key, which every permission and report row built
                ' next uses as LlaveObjeto.
                Dim llave As Integer = ws.CrearRol(RolActivo)
                ' This local array hides the Permisos field, so the field keeps the rows last
                ' loaded.
                Dim Permisos() As wsLanbeto.Permiso = ObtPermisos(llave)
                Dim PermisosReportes() As wsLanbeto.Permiso = ObtReportes(llave)
                ' Empty arrays are not sent for a new role.
                If Permisos.Length > 0 Then
                    ws.Actualiza_Permisos(Permisos)
                End If
                If PermisosReportes.Length > 0 Then
                    ws.ActualizaPermisosReportes(PermisosReportes)
                End If

                RaiseEvent Mensaje("Se guardo correctamente el rol", "")
            Catch ex As Exception
                RaiseEvent Mensaje("Hubo un error al guardar el rol, revise el log", ex.Message)
            End Try

        Else
            Try
                ' The deactivation check runs first. When DesactivarRol is False, the early exit
                ' sends nothing and skips the reload.
                If chkActivo.Checked = False Then
                    If DesactivarRol = False Then
                        MsgBox("Usted No tiene permisos para desactivar un Rol", MsgBoxStyle.Information, "Permisos")
                        Exit Sub
                    Else
                        ' Deactivating calls EliminaRol and then still runs ModificaRol and the
                        ' permission updates below.
                        ws.EliminaRol(RolActivo)
                    End If

                End If
                ws.ModificaRol(RolActivo)
                ws.Actualiza_Permisos(ObtPermisos(RolActivo.LlaveRol))
                ' With no report checked, the role's report permissions are cleared instead of
                ' updated.
                If ObtReportes(RolActivo.LlaveRol).Length > 0 Then
                    ws.ActualizaPermisosReportes(ObtReportes(RolActivo.LlaveRol))
                Else
                    ws.BorrarPermisosReportes(RolActivo.LlaveRol, 0)
                End If

                RaiseEvent Mensaje("Se Guardaron los Cambios Correctamente", "")
            Catch ex As Exception
                RaiseEvent Mensaje("Hubo un Error al Guardar los Permisos", ex.Message)
            End Try

        End If
        ' Runs after a caught error as well. Because Inicio ends in Limpiar, the selection is
        ' cleared and newRol goes back to False.
        Inicio()

    End Sub
    Sub BuscarRol()
        Dim Filtros As New List(Of String)
        Filtros.Add("Nombre")
        ' Passes this control itself along with the filter and return column names. The host's
        ' handler decides what to show.
        RaiseEvent Busqueda(Me, Filtros, "ID", frmPrincipal.Tipos.Rol, "ID")

    End Sub

    ''' <summary>
    ''' Runs off the UI thread and only replaces Roles. An exception here reaches RunWorkerCompleted
    ''' through e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Roles = ws.ObtenerRoles()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' Closing the dialog releases the ShowDialog call in Inicio.
        Wait.Cerrar()
        ' A failed load keeps the roles loaded before, if any.
        If e.Error IsNot Nothing Then RaiseEvent Mensaje("Hubo un error al cargar los roles, revise el log", e.Error.Message)

    End Sub

    ''' <summary>
    ''' Each double-click cycles the node's state 0 → 1 → 2 → 0, for example 1 becomes 2 and 2
    ''' becomes 0.
    ''' </summary>
    Private Sub tPermisos_NodeMouseDoubleClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tPermisos.NodeMouseDoubleClick
        e.Node.ImageIndex = IIf(e.Node.ImageIndex = 2, 0, e.Node.ImageIndex + 1)
        e.Node.StateImageIndex = IIf(e.Node.StateImageIndex = 2, 0, e.Node.StateImageIndex + 1)
        e.Node.SelectedImageIndex = IIf(e.Node.SelectedImageIndex = 2, 0, e.Node.SelectedImageIndex + 1)
        ' Double-clicking a module node forces all its action children to the module's new state.
        If e.Node.Nodes.Count > 0 Then
            For Each row As TreeNode In e.Node.Nodes
                row.ImageIndex = e.Node.ImageIndex
                row.StateImageIndex = e.Node.ImageIndex
                row.SelectedImageIndex = e.Node.ImageIndex
            Next
        End If
        ' After an action node changes, the module node is recomputed from its children: any child
        ' that differs from the first gives 2, otherwise the shared value. For example, 1,1,0,1,1
        ' gives 2, and 1,1,1,1,1 gives 1.
        If e.Node.Parent IsNot Nothing Then
            Dim Igual As Boolean = True
            Dim UltEstado = e.Node.Parent.Nodes(0).ImageIndex
            For Each row As TreeNode In e.Node.Parent.Nodes
                If row.ImageIndex <> UltEstado Then
                    e.Node.Parent.ImageIndex = 2
                    e.Node.Parent.StateImageIndex = 2
                    e.Node.Parent.SelectedImageIndex = 2
                    Igual = False
                End If
            Next
            If Igual Then
                e.Node.Parent.ImageIndex = UltEstado
                e.Node.Parent.StateImageIndex = UltEstado
                e.Node.Parent.SelectedImageIndex = UltEstado
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns each module node into one Permiso with TipoPermiso 0 and the given role key. Each
    ''' action is read from the child's image index, and the module node's own icon is not sent.
    ''' </summary>
    Private Function ObtPermisos(ByVal llave As Integer) As wsLanbeto.Permiso()
        Dim lista_Permisos As New List(Of wsLanbeto.Permiso)
        For Each row As TreeNode In tPermisos.Nodes
            Dim newperm As New wsLanbeto.Permiso
            newperm.TipoPermiso = 0
            newperm.LlaveObjeto = llave
            newperm.LlaveModulo = CInt(row.Name)
            For Each nodo As TreeNode In row.Nodes
                ' Children are matched by name suffix, not by position. If a module holds repeated
                ' children, the last one with a given suffix sets that action.
                Select Case nodo.Name
                    Case row.Name & "_" & 1
                        newperm.PermiteVer = nodo.ImageIndex
                    Case row.Name & "_" & 2
                        newperm.PermiteConsultar = nodo.ImageIndex
                    Case row.Name & "_" & 3
                        newperm.PermiteAgregar = nodo.ImageIndex
                    Case row.Name & "_" & 4
                        newperm.PermiteModificar = nodo.ImageIndex
                    Case row.Name & "_" & 5
                        newperm.PermiteEliminar = nodo.ImageIndex

                End Select
            Next
            lista_Permisos.Add(newperm)
        Next
        Return lista_Permisos.ToArray
    End Function

    ''' <summary>
    ''' Only checked report nodes become rows, with the report id carried in LlaveModulo. An
    ''' unchecked report is simply left out, which is why Guardar clears the report permissions when
    ''' nothing comes back.
    ''' </summary>
    Private Function ObtReportes(ByVal llave As Integer) As wsLanbeto.Permiso()
        Dim lista_Permisos As New List(Of wsLanbeto.Permiso)
        For Each row As TreeNode In tReportes.Nodes
            If row.Checked Then
                Dim newperm As New wsLanbeto.Permiso
                newperm.TipoPermiso = 0
                newperm.LlaveObjeto = llave
                newperm.LlaveModulo = CInt(row.Name)
                lista_Permisos.Add(newperm)
            End If
        Next
        Return lista_Permisos.ToArray
    End Function
End Class
