''' <summary>
''' Runs the program's windows on one UI thread with its own message loop, as the program does,
''' answers the modal dialogs they open and reaches their controls as a user would.
''' </summary>
Public Module Interfaz
    Private Hilo As Threading.Thread
    Private Puente As Control
    Private Relojes As New List(Of Timer)
    Private FalloPaso As String
    Private Bloqueada As Boolean

    ''' <summary>Runs Accion on the UI thread and waits for it; a failure there fails the test.</summary>
    Public Sub EnUI(ByVal Accion As Action)
        If Hilo Is Nothing Then
            Dim listo As New Threading.ManualResetEvent(False)
            Hilo = New Threading.Thread(Sub()
                                            Puente = New Control()
                                            Dim h As IntPtr = Puente.Handle
                                            listo.Set()
                                            Application.Run()
                                        End Sub) With {.IsBackground = True}
            Hilo.SetApartmentState(Threading.ApartmentState.STA)
            Hilo.Start()
            listo.WaitOne()
        End If
        Dim fallo As Exception = Nothing
        FalloPaso = Nothing
        If Bloqueada Then Throw New Exception("La interfaz quedo bloqueada en una prueba anterior")
        Dim llamada As IAsyncResult = Puente.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    Accion()
                Catch ex As Exception
                    fallo = ex
                Finally
                    For Each reloj As Timer In Relojes
                        reloj.Dispose()
                    Next
                    Relojes.Clear()
                End Try
            End Sub))
        ' A window left waiting (a message nobody answers) fails the test instead of hanging the run.
        If Not llamada.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(2)) Then
            Bloqueada = True
            Throw New Exception("La interfaz no respondio en 2 minutos")
        End If
        If fallo IsNot Nothing Then Throw New Exception(fallo.ToString())
        If FalloPaso IsNot Nothing Then Throw New Exception(FalloPaso)
    End Sub

    ''' <summary>
    ''' Answers the next window of type T that opens (and that Filtro accepts): Paso runs at each tick
    ''' of the message loop while it is open, until it returns True. After 15 seconds it is cancelled.
    ''' </summary>
    Public Sub Responder(Of T As Form)(ByVal Paso As Func(Of T, Boolean), Optional ByVal Filtro As Func(Of T, Boolean) = Nothing)
        Dim reloj As New Timer With {.Interval = 100}
        Dim vueltas As Integer = 0
        AddHandler reloj.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso (Filtro Is Nothing OrElse Filtro(x)))
                                   If f Is Nothing Then Return
                                   vueltas += 1
                                   Try
                                       If Paso(f) Then reloj.Stop()
                                   Catch ex As Exception
                                       FalloPaso = ex.ToString()
                                   End Try
                                   If reloj.Enabled And (vueltas > 150 Or FalloPaso IsNot Nothing) Then
                                       If FalloPaso Is Nothing Then FalloPaso = "No se termino de responder a " & f.Text
                                       reloj.Stop()
                                       f.DialogResult = DialogResult.Cancel
                                   End If
                               End Sub
        Relojes.Add(reloj)
        reloj.Start()
    End Sub

    ''' <summary>Answers the next message box, keeping its title and text in Mensaje.</summary>
    Public Sub ResponderMensaje(ByVal Mensaje As List(Of String))
        Responder(Of Form)(Function(f)
                               Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                               Mensaje.Add(f.Text)
                               If campo IsNot Nothing Then Mensaje.Add(CStr(campo.GetValue(f)))
                               f.Close()
                               Return True
                           End Function, Function(f) f.GetType().Name = "MessageBoxForm")
    End Sub

    ''' <summary>
    ''' Starts the program as its own start does (its Main, its configuration file and so its user
    ''' settings) in a domain of its own, so that a second call is a new start. Preparar runs there
    ''' first and sets up what drives the window (AlAbrir); a failure there fails the test.
    ''' </summary>
    Public Sub Ejecutar(ByVal Preparar As CrossAppDomainDelegate)
        Dim programa As Reflection.Assembly = GetType(frmPrincipal).Assembly
        Dim ajustes As AppDomainSetup = AppDomain.CurrentDomain.SetupInformation
        ajustes.ConfigurationFile = programa.Location & ".config"
        Dim dominio As AppDomain = AppDomain.CreateDomain("Programa", Nothing, ajustes)
        Dim fallo As Object = Nothing
        Dim hilo As New Threading.Thread(Sub()
                                             Try
                                                 dominio.DoCallBack(Preparar)
                                                 dominio.ExecuteAssemblyByName(programa.GetName())
                                                 fallo = dominio.GetData("Fallo")
                                             Catch ex As Exception
                                                 fallo = ex.ToString()
                                             End Try
                                         End Sub) With {.IsBackground = True}
        hilo.SetApartmentState(Threading.ApartmentState.STA)
        hilo.Start()
        If Not hilo.Join(TimeSpan.FromMinutes(2)) Then Throw New Exception("El programa no termino en 2 minutos")
        AppDomain.Unload(dominio)
        If fallo IsNot Nothing Then Throw New Exception(CStr(fallo))
    End Sub

    ''' <summary>In the program's domain: once its main window shows, signed in as Login, runs Paso on it and closes it.</summary>
    Public Sub AlAbrir(ByVal Login As String, ByVal Paso As Action(Of frmPrincipal))
        SIO8Plantillas.frmPrincipal.Login = Login
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   Dim f As frmPrincipal = Application.OpenForms.OfType(Of frmPrincipal)().FirstOrDefault(Function(x) x.Visible)
                                   ' Once the window is the only one open (the start's wait form has closed).
                                   If f Is Nothing Or Application.OpenForms.Count > 1 Then Return
                                   reloj.Stop()
                                   Try
                                       Paso(f)
                                   Catch ex As Exception
                                       AppDomain.CurrentDomain.SetData("Fallo", ex.ToString())
                                   End Try
                                   f.Close()
                               End Sub
        reloj.Start()
    End Sub

    ''' <summary>Opens the main window signed in as Login.</summary>
    Public Function Iniciar(ByVal Login As String) As frmPrincipal
        SIO8Plantillas.frmPrincipal.Login = Login
        Dim f As New frmPrincipal
        f.Show()
        Return f
    End Function

    Public Function Controles(Of T As Control)(ByVal Raiz As Control) As List(Of T)
        Dim lista As New List(Of T)
        For Each c As Control In Raiz.Controls
            If TypeOf c Is T Then lista.Add(CType(c, T))
            lista.AddRange(Controles(Of T)(c))
        Next
        Return lista
    End Function

    Private Function ItemsDeBarra(ByVal Ventana As Control) As IEnumerable(Of ToolStripItem)
        Return Controles(Of ToolStrip)(Ventana).Where(Function(b) Not TypeOf b Is StatusStrip).SelectMany(Function(b) b.Items.Cast(Of ToolStripItem)())
    End Function

    ''' <summary>Clicks the toolbar or window button whose text is Texto.</summary>
    Public Sub Pulsar(ByVal Ventana As Control, ByVal Texto As String)
        Dim item As ToolStripItem = ItemsDeBarra(Ventana).FirstOrDefault(Function(i) i.Text = Texto)
        If item IsNot Nothing Then
            item.PerformClick()
        Else
            Controles(Of Button)(Ventana).First(Function(b) b.Text = Texto).PerformClick()
        End If
    End Sub

    Public Function Botones(ByVal Ventana As Control) As List(Of String)
        Return ItemsDeBarra(Ventana).Select(Function(i) i.Text).ToList()
    End Function

    Public Function Estado(ByVal Ventana As Control) As String
        Return Controles(Of StatusStrip)(Ventana).First().Items(0).Text
    End Function

    ''' <summary>Types Texto into a grid cell as a user does: the cell becomes current and is edited.</summary>
    Public Sub Escribir(ByVal Celda As DataGridViewCell, ByVal Texto As String)
        Celda.DataGridView.CurrentCell = Celda
        Celda.DataGridView.BeginEdit(True)
        Celda.DataGridView.EditingControl.Text = Texto
    End Sub

    ''' <summary>Double-clicks a tree node.</summary>
    Public Sub DobleClic(ByVal Nodo As TreeNode)
        GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Nodo.TreeView, {New TreeNodeMouseClickEventArgs(Nodo, MouseButtons.Left, 2, 0, 0)})
    End Sub

    ''' <summary>Clicks a tree node (after a check box change).</summary>
    Public Sub Clic(ByVal Nodo As TreeNode)
        GetType(TreeView).GetMethod("OnNodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Nodo.TreeView, {New TreeNodeMouseClickEventArgs(Nodo, MouseButtons.Left, 1, 0, 0)})
    End Sub

    Public Sub Tecla(ByVal Control As Control, ByVal Tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Control, {New KeyEventArgs(Tecla)})
    End Sub

    ''' <summary>In the open search dialog: searches Texto with the filter kind Tipo, then chooses the row where Columna is Valor.</summary>
    Public Sub ElegirEnBusqueda(ByVal Texto As String, ByVal Tipo As Integer, ByVal Columna As String, ByVal Valor As String)
        Dim buscado As Boolean = False
        Responder(Of RG.Controls.frmBuscar)(Function(b)
                                                 Dim grid As DataGridView = Controles(Of DataGridView)(b).First()
                                                 If b.Cargando Or b.Datos Is Nothing Then Return False
                                                 If Not buscado Then
                                                     Controles(Of ComboBox)(b).First().SelectedIndex = Tipo
                                                     Controles(Of TextBox)(b).First().Text = Texto
                                                     b.Datos = Nothing
                                                     Pulsar(b, "Buscar")
                                                     buscado = True
                                                     Return False
                                                 End If
                                                 ' Every row shown matches the text searched.
                                                 For Each r As DataGridViewRow In grid.Rows
                                                     If Not r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value).IndexOf(Texto, StringComparison.OrdinalIgnoreCase) >= 0) Then Throw New Exception("Fila que no cumple el filtro " & Texto)
                                                 Next
                                                 Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(Columna).Value) = Valor)
                                                 grid.CurrentCell = fila.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                                                 Pulsar(b, "Aceptar")
                                                 Return True
                                             End Function)
    End Sub
End Module
