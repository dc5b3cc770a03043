''' <summary>
''' Chooses this computer's station among the stations of the signed-in user; the host handles
''' Mensaje and Seleccionado.
''' </summary>
Public Class ctrConfiguracion
    Event Mensaje(ByVal str As String, ByVal log As String)
    Event Seleccionado()

    Private _Estaciones As DataTable
    Private Cargando As Boolean

    ''' <summary>
    ''' The stations to choose from, with the columns NoEstacion and NombreEstacion. The station
    ''' saved as this computer's shows as chosen.
    ''' </summary>
    Public Property Estaciones() As DataTable
        Get
            Return _Estaciones
        End Get
        Set(ByVal value As DataTable)
            _Estaciones = value
            Cargando = True
            lstEstaciones.Items.Clear()
            For Each row As DataRow In _Estaciones.Rows
                lstEstaciones.Items.Add(row("NombreEstacion"))
                If row("NoEstacion") = My.Settings.Estacion Then lstEstaciones.SelectedIndex = lstEstaciones.Items.Count - 1
            Next
            Cargando = False
        End Set
    End Property

    Public Sub Limpiar()
        Cargando = True
        lstEstaciones.SelectedIndex = -1
        Cargando = False
    End Sub

    ''' <summary>
    ''' Keeps the chosen station as this computer's station in the user settings.
    ''' </summary>
    Public Sub GuardarConfiguracion()
        If lstEstaciones.SelectedIndex < 0 Then
            RaiseEvent Mensaje("Seleccione la Estacion de este Equipo", "")
            Exit Sub
        End If
        My.Settings.Estacion = _Estaciones.Rows(lstEstaciones.SelectedIndex)("NoEstacion")
        My.Settings.Save()
        RaiseEvent Mensaje("Se guardo " & lstEstaciones.Text & " como la Estacion de este Equipo", "")
    End Sub

    Private Sub lstEstaciones_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEstaciones.SelectedIndexChanged
        If Not Cargando And lstEstaciones.SelectedIndex >= 0 Then RaiseEvent Seleccionado()
    End Sub
End Class
