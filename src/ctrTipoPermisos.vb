Imports RG.Functions
''' <summary>
''' Edits the special permission types of one module; the host handles Busqueda, Mensaje and
''' EstadoBusqueda.
''' </summary>
Public Class ctrTipoPermisos
    Event Busqueda(ByVal Obj As Object, ByVal Filtros As List(Of String), ByVal CampoRetorno As String, ByVal Tipo As Integer, ByVal ColumnaEsconder As String)
    Event Mensaje(ByVal str As String, ByVal log As String)
    Event EstadoBusqueda()
    ' The module whose types the grid shows, set when Seleccionar loads them.
    Private ModuloCargado As String = ""

    Private Function LeerTiposPermisos() As wsLanbeto.TipoPermisoEspecial()
        Dim Lista As New List(Of wsLanbeto.TipoPermisoEspecial)
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' The new-row placeholder and rows with an empty or non-numeric ID are skipped, so
            ' they are never sent. A cell emptied by the user holds DBNull; its shown text is "".
            If (row.Cells(0).FormattedValue <> "") And (IsNumeric(row.Cells(0).Value)) Then
                Dim TipoPermiso As New wsLanbeto.TipoPermisoEspecial
                TipoPermiso.ID = row.Cells(0).Value
                TipoPermiso.Descripcion = row.Cells(1).FormattedValue
                ' The module is the one the rows were loaded for, whatever the text box holds now.
                TipoPermiso.Modulo = ModuloCargado
                Lista.Add(TipoPermiso)
            End If
        Next

        Return Lista.ToArray
    End Function

    Private Function ObtenerTiposPermisos(ByVal Modulo As String) As DataTable
        Dim Tabla As New DataTable
        ' Column order matters: AcomodaColumnas sizes columns 0 and 1 by index.
        Tabla.Columns.Add("ID")
        Tabla.Columns.Add("DESCRIPCION")

        Dim Lista = ws.ObtenerTiposPermisosEspeciales(Modulo)

        For Each Elemento In Lista
            Dim Row As DataRow = Tabla.NewRow
            Row(0) = Elemento.ID
            Row(1) = Elemento.Descripcion
            Tabla.Rows.Add(Row)
        Next

        Return Tabla
    End Function
    Private Sub AcomodaColumnas()


        DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Loaded rows become read-only, so only new rows can be typed in.
            If Not row.IsNewRow Then
                row.ReadOnly = True
            End If

        Next

    End Sub

    Public Sub Buscar()
        Dim Filtros As New List(Of String)
        Filtros.Add("Modulo")
        RaiseEvent Busqueda(Me, Filtros, "Modulo", frmPrincipal.Tipos.Tipos, "ID")
    End Sub

    Public Sub Limpiar()
        txtModuloConfig.Text = ""
        ModuloCargado = ""
        ' The edit ends first: cleared while a cell is edited, the grid loses its new row.
        DataGridView1.CurrentCell = Nothing
        DataGridView1.Rows.Clear()
    End Sub

    Private Function ValidaModulo(ByVal Modulo As String) As Boolean
        If ws.ValidaModulo(Modulo) Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub Guardar()
        If ValidaModulo(ModuloCargado) Then
            ws.GuardarTiposPermisosEspeciales(LeerTiposPermisos)
            ' Limpiar and the message run only if the service call returns without throwing.
            Limpiar()
            RaiseEvent Mensaje("Datos Guardados Correctamente", "")
        Else
            RaiseEvent Mensaje("El Modulo No Existe", "")
        End If
    End Sub

    Public Sub Seleccionar(ByVal Modulo As String)
        txtModuloConfig.Text = Modulo
        If ValidaModulo(txtModuloConfig.Text) Then
            ' The rows are added to the grid itself: Mono's grid, bound to a data source, drops a
            ' row that the user types in.
            DataGridView1.Rows.Clear()
            ModuloCargado = txtModuloConfig.Text
            For Each Fila As DataRow In ObtenerTiposPermisos(txtModuloConfig.Text).Rows
                DataGridView1.Rows.Add(Fila.ItemArray)
            Next
            AcomodaColumnas()
        Else
            RaiseEvent Mensaje("El Modulo No Existe", "")
        End If

    End Sub

    Private Sub txtModuloConfig_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtModuloConfig.KeyDown
        If e.KeyCode = Keys.F6 Then
            Buscar()
            RaiseEvent EstadoBusqueda()
        End If

        ' KeyData matches Enter only with no modifiers, while KeyCode lets F6 fire with Shift or
        ' Ctrl held.
        If e.KeyData = Keys.Enter Then
            Seleccionar(txtModuloConfig.Text)
            RaiseEvent EstadoBusqueda()
        End If
    End Sub
End Class
