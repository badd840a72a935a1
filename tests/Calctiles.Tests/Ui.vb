<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one STA thread, since the program's default form instances belong to the
''' thread that creates them, and opens the main form as the program does, in an empty folder.
''' </summary>
Public Module Ui
    Private ReadOnly cola As New BlockingCollection(Of Action)
    Private hilo As Thread

    <DllImport("libX11.so.6")> Private Function XOpenDisplay(ByVal nombre As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Function XCloseDisplay(ByVal pantalla As IntPtr) As Integer
    End Function

    Public Sub Run(ByVal accion As Action)
        If hilo Is Nothing Then
            ' A new Xvfb was seen to fail the first client now and then, which leaves Windows Forms
            ' without a display for the whole run; a first connection, retried, goes before it.
            For i = 1 To 50
                Dim pantalla = XOpenDisplay(IntPtr.Zero)
                If pantalla <> IntPtr.Zero Then XCloseDisplay(pantalla) : Exit For
                Thread.Sleep(200)
            Next
            hilo = New Thread(Sub()
                                  For Each a In cola.GetConsumingEnumerable()
                                      a()
                                  Next
                              End Sub)
            hilo.IsBackground = True
            hilo.SetApartmentState(ApartmentState.STA)
            hilo.Start()
        End If
        Dim fallo As Exception = Nothing
        Dim hecho As New ManualResetEventSlim()
        cola.Add(Sub()
                     Try
                         accion()
                     Catch ex As Exception
                         fallo = ex
                     End Try
                     hecho.Set()
                 End Sub)
        hecho.Wait()
        If fallo IsNot Nothing Then Throw New Exception(fallo.ToString(), fallo)
    End Sub

    Public Function NuevaCarpeta() As String
        Dim d = Path.Combine(Path.GetTempPath(), "calctiles-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>Opens My.Forms.CPmain in the folder given (a new empty one by default).</summary>
    Public Function Abrir(Optional ByVal carpeta As String = Nothing) As CPmain
        If carpeta Is Nothing Then carpeta = NuevaCarpeta()
        Environment.CurrentDirectory = carpeta
        CerrarAcercaDe()
        Dim f = Calcútiles.My.MyProject.Forms.CPmain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs prueba on a main form opened by Abrir, and closes the form after it.</summary>
    Public Sub ConFormulario(ByVal prueba As Action(Of CPmain))
        Run(Sub()
                Dim f = Abrir()
                Try
                    prueba(f)
                Finally
                    Cerrar(f)
                End Try
            End Sub)
    End Sub

    ''' <summary>Closes the about dialog each time it is shown, as a user pressing Aceptar.</summary>
    Public Sub CerrarAcercaDe()
        Dim about = Calcútiles.My.MyProject.Forms.CPabout
        RemoveHandler about.VisibleChanged, AddressOf AlMostrar
        AddHandler about.VisibleChanged, AddressOf AlMostrar
    End Sub

    Public VecesAcercaDe As Integer

    Private Sub AlMostrar(ByVal sender As Object, ByVal e As EventArgs)
        Dim about = CType(sender, Form)
        If Not about.Visible Then Return
        VecesAcercaDe += 1
        about.BeginInvoke(New Action(Sub() CType(about, CPabout).Aceptar.PerformClick()))
    End Sub

    ''' <summary>The number a result label shows, whichever decimal separator the culture uses.</summary>
    Public Function Num(ByVal texto As String) As Double
        Return Double.Parse(texto.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Runs accion once the dialog is shown next, then closes it.</summary>
    Public Sub AlAbrir(ByVal dialogo As Form, ByVal accion As Action)
        Dim alMostrar As EventHandler = Nothing
        alMostrar = Sub(s, e)
                        If Not dialogo.Visible Then Return
                        RemoveHandler dialogo.VisibleChanged, alMostrar
                        dialogo.BeginInvoke(New Action(Sub()
                                                           Try
                                                               accion()
                                                           Finally
                                                               dialogo.Close()
                                                           End Try
                                                       End Sub))
                    End Sub
        AddHandler dialogo.VisibleChanged, alMostrar
    End Sub

    ''' <summary>
    ''' Closes the form, and finalizes what it left (the program makes fonts it never disposes)
    ''' here, on this thread, rather than at the test process's exit, where it hung once.
    ''' </summary>
    Public Sub Cerrar(ByVal f As Form)
        f.Close()
        Application.DoEvents()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Module
