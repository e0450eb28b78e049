''' <summary>
''' The program's jobs, as its main window joins them. Each test runs on a thread of its own: My.Forms
''' keeps a default Ventana for each thread, so each test starts with a new main window.
''' </summary>
Public Class PruebasVentana

    Private Shared Sub EnHilo(prueba As Action)
        Dim fallo As Exception = Nothing
        Dim hilo As New Threading.Thread(New Threading.ThreadStart(
            Sub()
                Try
                    prueba()
                Catch ex As Exception
                    fallo = ex
                Finally
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub))
        hilo.Start()
        hilo.Join()
        If fallo IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fallo).Throw()
    End Sub

    ''' <summary>
    ''' Answers the first visible form that fits, from a timer on this thread that modal loops keep ticking.
    ''' </summary>
    Private Shared Sub AlAbrirse(cual As Func(Of Form, Boolean), respuesta As Action(Of Form))
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick,
            Sub()
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso cual(x))
                If f IsNot Nothing Then
                    reloj.Dispose()
                    respuesta(f)
                End If
            End Sub
        reloj.Start()
    End Sub

    Private Shared Sub ResponderVentana2(respuesta As Action(Of Ventana2))
        AlAbrirse(Function(f) TypeOf f Is Ventana2, Sub(f) respuesta(CType(f, Ventana2)))
    End Sub

    ''' <summary>
    ''' Closes the next message box and gives back a function that tells whether one was closed.
    ''' </summary>
    Private Shared Function CerrarAviso() As Func(Of Boolean)
        Dim cerrado = False
        AlAbrirse(Function(f) f.Text = "Error", Sub(f)
                                                    cerrado = True
                                                    f.Close()
                                                End Sub)
        Return Function() cerrado
    End Function

    ''' <summary>
    ''' Shows this thread's default Ventana. Its Load opens the first command-line argument, here the
    ''' runner's test assembly, which is no serial port, so the message that says so is closed.
    ''' </summary>
    Private Shared Function MostrarVentana() As Ventana
        Dim v = Comunicacion_serial_prueba.My.MyProject.Forms.Ventana
        CerrarAviso()
        v.Show()
        Return v
    End Function

    Private Shared Sub Esperar(hecho As Func(Of Boolean))
        Dim limite = Date.Now.AddSeconds(10)
        Do Until hecho() OrElse Date.Now > limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Starts the keypad stand-in on a new pseudo-terminal, connects the window to it and writes the lines.
    ''' </summary>
    Private Shared Function Teclado(v As Ventana, ParamArray lineas As String()) As Process
        Dim pty = Path.Combine(Path.GetTempPath(), "teclado-" & Guid.NewGuid().ToString("N"))
        Dim p = Process.Start(New ProcessStartInfo("bash", "teclado.sh " & pty) With {
            .UseShellExecute = False, .RedirectStandardInput = True})
        Esperar(Function() File.Exists(pty))
        Assert.True(File.Exists(pty))
        v.Conectar(pty)
        Assert.True(v.SerialPort1.IsOpen)
        For Each linea In lineas
            p.StandardInput.WriteLine(linea)
        Next
        p.StandardInput.Flush()
        Return p
    End Function

    ''' <summary>
    ''' Presses a key in Ventana2's box: raises the box's KeyDown as the keyboard would, and tells
    ''' whether the handler kept the box from handling the key itself.
    ''' </summary>
    Private Shared Function Pulsar(d As Ventana2, texto As String, tecla As Keys) As Boolean
        d.Combinacion.Text = texto
        Dim e As New KeyEventArgs(tecla)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(d.Combinacion, {e})
        Return e.SuppressKeyPress
    End Function

    <Fact>
    Public Sub TeclaMuestraSuCombinacionAceptarLaCambiaYCancelarNo()
        EnHilo(
            Sub()
                Dim v = MostrarVentana()
                Dim vista As String = Nothing
                ResponderVentana2(Sub(d)
                                      vista = d.Combinacion.Text
                                      d.Combinacion.Text = "^a"
                                      d.Aceptar.PerformClick()
                                  End Sub)
                v.Tecla3.PerformClick()
                Assert.Equal("^x", vista)
                Assert.Equal("^a", v.Tecla3.Text)

                ResponderVentana2(Sub(d)
                                      d.Combinacion.Text = "^b"
                                      d.Cancelar.PerformClick()
                                  End Sub)
                v.Tecla3.PerformClick()
                Assert.Equal("^a", v.Tecla3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EnterAceptaYEscapeCierraSinCambiar()
        EnHilo(
            Sub()
                Dim v = MostrarVentana()
                Dim suprimidas As New List(Of Boolean)
                ResponderVentana2(Sub(d) suprimidas.Add(Pulsar(d, "abc", Keys.Enter)))
                v.Tecla1.PerformClick()
                Assert.Equal("abc", v.Tecla1.Text)

                ResponderVentana2(Sub(d) suprimidas.Add(Pulsar(d, "xyz", Keys.Escape)))
                v.Tecla1.PerformClick()
                Assert.Equal("abc", v.Tecla1.Text)
                Assert.Equal({True, True}, suprimidas)
            End Sub)
    End Sub

    <Fact>
    Public Sub AyudaVuelveAMostrarLaMismaVentana3TrasCerrarla()
        EnHilo(
            Sub()
                Dim v = MostrarVentana()
                v.Ayuda.PerformClick()
                Dim ayuda = Application.OpenForms.OfType(Of Ventana3)().Single()
                Assert.NotNull(ayuda.PictureBox1.Image)
                Assert.NotEmpty(ayuda.Label5.Text)

                ayuda.Close()
                Assert.False(ayuda.Visible)
                v.Ayuda.PerformClick()
                Assert.True(ayuda.Visible)

                ' Windows asks each window so when it shuts down or logs off: the help may not refuse.
                Dim apagado As New FormClosingEventArgs(CloseReason.WindowsShutDown, False)
                GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(ayuda, {apagado})
                Assert.False(apagado.Cancel)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeyendaSinArchivoLoDice()
        EnHilo(
            Sub()
                MostrarVentana().Ayuda.PerformClick()
                Assert.False(File.Exists(Path.Combine(Application.StartupPath, "Leyenda.txt")))
                Dim avisado = CerrarAviso()
                Application.OpenForms.OfType(Of Ventana3)().Single().Leyenda.PerformClick()
                Assert.True(avisado())
            End Sub)
    End Sub

    <Fact>
    Public Sub PuertoQueNoAbreLoDiceYLaVentanaSigue()
        EnHilo(
            Sub()
                Dim v = MostrarVentana()
                Dim avisado = CerrarAviso()
                v.Conectar(Path.Combine(Path.GetTempPath(), "no-hay-puerto"))
                Assert.True(avisado())
                Assert.False(v.SerialPort1.IsOpen)
                Assert.True(v.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TeclasDeVolumenLleganAUser32()
        EnHilo(
            Sub()
                Dim v = MostrarVentana()
                Dim registro = Path.GetTempFileName()
                Environment.SetEnvironmentVariable("USER32_LOG", registro)
                Using dispositivo = Teclado(v, "SUBIR", "BAJAR", "SILENCIO")
                    Esperar(Function() File.ReadAllLines(registro).Length = 3)
                    dispositivo.Kill()
                End Using
                Assert.Equal({"WM_APPCOMMAND APPCOMMAND_VOLUME_UP", "WM_APPCOMMAND APPCOMMAND_VOLUME_DOWN",
                              "WM_APPCOMMAND APPCOMMAND_VOLUME_MUTE"}, File.ReadAllLines(registro))
            End Sub)
    End Sub

    <Fact>
    Public Sub TeclaNumeradaEnviaSuCombinacionYOtraLineaNada()
        EnHilo(
            Sub()
                Dim v = MostrarVentana()
                Dim caja As New TextBox
                v.Controls.Add(caja)
                v.Activate()
                Esperar(Function() Form.ActiveForm Is v)
                caja.Focus()
                v.Tecla2.Text = "hola"
                Using dispositivo = Teclado(v, "5", "2")
                    Esperar(Function() caja.Text <> "")
                    dispositivo.Kill()
                End Using
                Assert.Equal("hola", caja.Text)
            End Sub)
    End Sub
End Class
