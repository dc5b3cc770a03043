' Stand-in for the outside library SIO8Plantillas: the template main window that the program's
' frmPrincipal inherits. Sign-in is not rebuilt: the signed-in login is the program's first
' command-line argument. The security and invoicing services are reached at the addresses in the
' program's settings.
Namespace SIO8Plantillas

    ''' <summary>
    ''' A side bar of options (0, 1, 2... in the order added), each showing its control in the content
    ''' area; a toolbar whose buttons raise Boton_Click with the option shown; a status bar.
    ''' </summary>
    Public Class frmPrincipal
        Inherits Form

        Public Event Inicio()
        Public Event OpcionSeleccionada(ByVal idx As Integer, ByVal Texto As String)
        Public Event ErrorVersion()
        Public Event Boton_Click(ByVal Posicion As Integer, ByVal BotonTexto As String)

        ''' <summary>When set, this login signs in instead of the first command-line argument.</summary>
        Public Shared Login As String

        Public Property Modulo As String
        Public Property Version As String
        ''' <summary>In debug mode each log line is also written to the console.</summary>
        Public Property ModoDebug As Boolean

        Private Const Seguridad As String = "SIO8Seguridad_wsLanbeto_wsLanbeTo"
        Private Const Factura As String = "SIO8Seguridad_wsFactura_wsFacturacion"
        Private Shared ReadOnly Ns As XNamespace = "http://tempuri.org/"
        Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

        Private _Usuario As String = ""
        Private Ajustes As System.Configuration.SettingsBase
        Private Barra As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 150, .FlowDirection = FlowDirection.TopDown, .BackColor = Color.SteelBlue}
        Private Herramientas As New ToolStrip
        Private Contenido As New Panel With {.Dock = DockStyle.Fill}
        Private Estado As New StatusStrip
        Private EstadoTexto As New ToolStripStatusLabel
        Private Opciones As New List(Of Control)
        Private BotonesOpcion As New List(Of Button)
        Private Actual As Integer = -1

        Public Sub New()
            Estado.Items.Add(EstadoTexto)
            Controls.AddRange(New Control() {Contenido, Barra, Herramientas, Estado})
        End Sub

        Public Property Icono() As Icon
            Get
                Return Icon
            End Get
            Set(ByVal value As Icon)
                Icon = value
            End Set
        End Property

        Public Property Titulo() As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public ReadOnly Property Usuario() As String
            Get
                Return _Usuario
            End Get
        End Property

        ''' <summary>
        ''' Signs in, then raises ErrorVersion when the security service reports a newer version of
        ''' Modulo than Version, else Inicio.
        ''' </summary>
        Public Sub IniciarAplicacion()
            Dim argumentos As String() = Environment.GetCommandLineArgs()
            _Usuario = If(Login, If(argumentos.Length > 1, argumentos(1), ""))
            Dim v As XElement
            Try
                v = Llamar(Seguridad, "ObtenerVersion", "Modulo", Modulo)
            Catch ex As Exception
                MessageBox.Show("No se pudo consultar la version: " & ex.Message, Modulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Close()
                Return
            End Try
            Dim servicio As New System.Version(CInt(v.Element(Ns + "Major")), CInt(v.Element(Ns + "Minor")), CInt(v.Element(Ns + "Revision")))
            If servicio > New System.Version(Version) Then
                RaiseEvent ErrorVersion()
            Else
                RaiseEvent Inicio()
            End If
        End Sub

        ''' <summary>Asks the security service whether it is active; says so when it can't be reached.</summary>
        Public Function ValidaServicio() As Boolean
            Try
                If CBool(Llamar(Seguridad, "EstaActivo").Value) Then Return True
            Catch ex As Exception
            End Try
            MessageBox.Show("No se pudo conectar con el servicio de seguridad", Modulo, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Function

        ''' <summary>Appends a dated line to the file Modulo.log beside the program.</summary>
        Public Sub RegistraLog(ByVal Tipo As Integer, ByVal Texto As String, ByVal Proceso As String, ByVal Evento As String)
            Dim linea As String = String.Join(vbTab, Now.ToString("yyyy-MM-dd HH:mm:ss"), Tipo, Usuario, Proceso, Evento, Texto)
            File.AppendAllText(Path.Combine(Path.GetDirectoryName(Me.GetType().Assembly.Location), Modulo & ".log"), linea & Environment.NewLine)
            If ModoDebug Then Console.WriteLine(linea)
        End Sub

        ''' <summary>Each special permission type of Modulo, with Valor True where the user holds it.</summary>
        Public Function Permisos_Usuario() As DataTable
            Dim tabla As New DataTable
            tabla.Columns.Add("Descripcion")
            tabla.Columns.Add("Valor", GetType(Boolean))
            Dim tiene As List(Of String) = Llamar(Seguridad, "ObtenerPermisosEspeciales", "Modulo", Modulo, "Usuario", Usuario).Descendants(Ns + "Id").Select(Function(x) x.Value).ToList()
            For Each tipo As XElement In Llamar(Seguridad, "ObtenerTiposPermisosEspeciales", "Modulo", Modulo).Elements()
                tabla.Rows.Add(tipo.Element(Ns + "Descripcion").Value, tiene.Contains(tipo.Element(Ns + "ID").Value))
            Next
            Return tabla
        End Function

        ''' <summary>The stations the signed-in user may work with.</summary>
        Public Function Estaciones() As DataTable
            Dim tabla As New DataTable
            tabla.Columns.Add("NoEstacion", GetType(Integer))
            tabla.Columns.Add("NombreEstacion")
            For Each estacion As XElement In Llamar(Factura, "ListaEstaciones_Desktop", "Usuario", Usuario).Elements()
                tabla.Rows.Add(CInt(estacion.Element(Ns + "NoEstacion")), CStr(estacion.Element(Ns + "NombreEstacion")))
            Next
            Return tabla
        End Function

        ''' <summary>
        ''' Adds a side-bar option showing Control; a disabled one can't be chosen. Inicial is left to
        ''' the program, which chooses the first option itself with SeleccionaOpcion.
        ''' </summary>
        Public Sub AgregarOpcion(ByVal Control As Control, ByVal Inicial As Boolean, ByVal Texto As String, ByVal ImagenNoSeleccionada As Image, ByVal ImagenSeleccionada As Image, ByVal Habilitado As Boolean)
            Dim idx As Integer = Opciones.Count
            Dim boton As New Button With {.Text = If(Texto = "", Control.Text, Texto), .Image = ImagenNoSeleccionada, .Enabled = Habilitado,
                .Tag = New Image() {ImagenNoSeleccionada, ImagenSeleccionada}, .Size = New Size(140, 40), .TextImageRelation = TextImageRelation.ImageBeforeText}
            AddHandler boton.Click, Sub() Mostrar(idx, True)
            Control.Dock = DockStyle.Fill
            Control.Visible = False
            Contenido.Controls.Add(Control)
            Opciones.Add(Control)
            BotonesOpcion.Add(boton)
            Barra.Controls.Add(boton)
        End Sub

        ''' <summary>Shows the option's control without raising OpcionSeleccionada.</summary>
        Public Sub SeleccionaOpcion(ByVal idx As Integer)
            Mostrar(idx, False)
        End Sub

        Private Sub Mostrar(ByVal idx As Integer, ByVal Avisar As Boolean)
            For i As Integer = 0 To Opciones.Count - 1
                Opciones(i).Visible = (i = idx)
                BotonesOpcion(i).Image = CType(BotonesOpcion(i).Tag, Image())(If(i = idx, 1, 0))
            Next
            Actual = idx
            If Avisar Then RaiseEvent OpcionSeleccionada(idx, Opciones(idx).Text)
        End Sub

        Public Sub AgregarBoton(ByVal Texto As String, ByVal Imagen As Image, ByVal Descripcion As String)
            Dim boton As New ToolStripButton(Texto, Imagen) With {.ToolTipText = Descripcion, .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText}
            AddHandler boton.Click, Sub() RaiseEvent Boton_Click(Actual, Texto)
            Herramientas.Items.Add(boton)
        End Sub

        Public Sub QuitarBotones()
            Herramientas.Items.Clear()
        End Sub

        ''' <summary>Shows the text in the status bar.</summary>
        Public Sub Mensaje(ByVal Texto As String)
            EstadoTexto.Text = Texto
        End Sub

        ''' <summary>A printer is a device: the table is written as plain text to the file Ruta.</summary>
        Public Sub Imprimir(ByVal Datos As DataTable, ByVal Ruta As String, ByVal Orientacion As Integer, ByVal Encabezado As String, ByVal Subencabezado As String,
                            ByVal Alto As Double, ByVal Ancho As Double, ByVal MargenIzquierdo As Double, ByVal MargenDerecho As Double, ByVal MargenSuperior As Double, ByVal MargenInferior As Double)
            Dim lineas As New List(Of String)
            If Encabezado <> "" Then lineas.Add(Encabezado)
            If Subencabezado <> "" Then lineas.Add(Subencabezado)
            lineas.Add(String.Join(vbTab, Datos.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
            For Each fila As DataRow In Datos.Rows
                lineas.Add(String.Join(vbTab, fila.ItemArray))
            Next
            File.WriteAllLines(Ruta, lineas)
        End Sub

        ''' <summary>A column per public property of the elements and a row per element.</summary>
        Public Function Convertir_A_Datatable(ByVal Arreglo() As Object) As DataTable
            Dim tabla As New DataTable
            If Arreglo Is Nothing OrElse Arreglo.Length = 0 Then Return tabla
            Dim propiedades = Arreglo(0).GetType().GetProperties().Where(Function(p) p.GetIndexParameters().Length = 0).ToArray()
            For Each p In propiedades
                tabla.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Next
            For Each elemento As Object In Arreglo
                tabla.Rows.Add(propiedades.Select(Function(p) If(p.GetValue(elemento, Nothing), DBNull.Value)).ToArray())
            Next
            Return tabla
        End Function

        ''' <summary>Calls an operation of a service (SOAP 1.1) and returns its result element.</summary>
        Private Function Llamar(ByVal Ajuste As String, ByVal Operacion As String, ByVal ParamArray Parametros() As String) As XElement
            Dim cuerpo As New XElement(Ns + Operacion)
            For i As Integer = 0 To Parametros.Length - 1 Step 2
                cuerpo.Add(New XElement(Ns + Parametros(i), Parametros(i + 1)))
            Next
            Using cliente As New Net.WebClient With {.Encoding = System.Text.Encoding.UTF8}
                cliente.Headers("Content-Type") = "text/xml; charset=utf-8"
                cliente.Headers("SOAPAction") = """http://tempuri.org/" & Operacion & """"
                Dim respuesta As String
                Try
                    respuesta = cliente.UploadString(Direccion(Ajuste), New XElement(Soap + "Envelope", New XElement(Soap + "Body", cuerpo)).ToString())
                Catch ex As Net.WebException When ex.Response IsNot Nothing
                    Using lector As New StreamReader(ex.Response.GetResponseStream())
                        Throw New InvalidOperationException(XDocument.Parse(lector.ReadToEnd()).Descendants("faultstring").First().Value)
                    End Using
                End Try
                Return XDocument.Parse(respuesta).Descendants(Ns + (Operacion & "Result")).FirstOrDefault()
            End Using
        End Function

        ''' <summary>A service address from the program's settings (My.Settings), found once.</summary>
        Private Function Direccion(ByVal Ajuste As String) As String
            If Ajustes Is Nothing Then
                Dim tipo As Type = Me.GetType().Assembly.GetTypes().First(Function(t) t.Name = "MySettings")
                Ajustes = CType(tipo.GetProperty("Default").GetValue(Nothing, Nothing), System.Configuration.SettingsBase)
            End If
            Return CStr(Ajustes(Ajuste))
        End Function
    End Class
End Namespace
