' Stand-in for the outside library RG.Controls: the modal search dialog.
Namespace RG.Controls

    ''' <summary>
    ''' The user picks a filter kind, types a text and searches; the host answers the Buscar event by
    ''' setting Datos. Choosing a row (double-click, Enter or Aceptar) keeps its Campo_Retorno value
    ''' in Valor and closes with OK.
    ''' </summary>
    Public Class frmBuscar
        Inherits Form

        Public Event Buscar(ByVal Filtro As String, ByVal Tipo As Integer)

        Public Property FiltroActivos As Boolean
        Public Property Campo_Retorno As String
        Public Property Columna_Esconder As String
        Public Property Valor As String

        Private cmbFiltro As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 140}
        Private txtFiltro As New TextBox With {.Width = 260}
        Private WithEvents btnBuscar As New Button With {.Text = "Buscar"}
        Private lblCargando As New Label With {.Text = "Buscando...", .AutoSize = True, .Visible = False}
        Private WithEvents dgvDatos As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .MultiSelect = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Private WithEvents btnAceptar As New Button With {.Text = "Aceptar"}
        Private btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

        Public Sub New()
            Text = "Buscar"
            ClientSize = New Size(560, 400)
            StartPosition = FormStartPosition.CenterParent
            Dim arriba As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 34}
            arriba.Controls.AddRange(New Control() {cmbFiltro, txtFiltro, btnBuscar, lblCargando})
            Dim abajo As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft}
            abajo.Controls.AddRange(New Control() {btnCancelar, btnAceptar})
            Controls.AddRange(New Control() {dgvDatos, arriba, abajo})
            AcceptButton = btnBuscar
            CancelButton = btnCancelar
        End Sub

        Public WriteOnly Property Filtros() As List(Of String)
            Set(ByVal value As List(Of String))
                cmbFiltro.Items.Clear()
                cmbFiltro.Items.AddRange(value.ToArray())
                If cmbFiltro.Items.Count > 0 Then cmbFiltro.SelectedIndex = 0
            End Set
        End Property

        ''' <summary>True while a search runs: the search button is disabled and a notice shows.</summary>
        Public Property Cargando() As Boolean
            Get
                Return lblCargando.Visible
            End Get
            Set(ByVal value As Boolean)
                lblCargando.Visible = value
                btnBuscar.Enabled = Not value
            End Set
        End Property

        Public Property Datos() As DataTable
            Get
                Return TryCast(dgvDatos.DataSource, DataTable)
            End Get
            Set(ByVal value As DataTable)
                dgvDatos.DataSource = value
                If value IsNot Nothing AndAlso dgvDatos.Columns.Contains(Columna_Esconder) Then dgvDatos.Columns(Columna_Esconder).Visible = False
            End Set
        End Property

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            RaiseEvent Buscar("", cmbFiltro.SelectedIndex)
        End Sub

        Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
            RaiseEvent Buscar(txtFiltro.Text, cmbFiltro.SelectedIndex)
        End Sub

        Private Sub Elegir()
            If dgvDatos.CurrentRow Is Nothing Then Exit Sub
            Valor = CStr(CType(dgvDatos.CurrentRow.DataBoundItem, DataRowView)(Campo_Retorno))
            DialogResult = DialogResult.OK
        End Sub

        Private Sub dgvDatos_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvDatos.CellDoubleClick
            If e.RowIndex >= 0 Then Elegir()
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso dgvDatos.ContainsFocus Then
                Elegir()
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAceptar.Click
            Elegir()
        End Sub
    End Class
End Namespace
