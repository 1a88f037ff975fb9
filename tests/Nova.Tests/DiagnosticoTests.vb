''' <summary>The diagnostics screen (FrmDiagnostico): the unit's faults, identity and clocks, its live readings, tasks and captures.</summary>
<Collection("Programa")>
Public Class DiagnosticoTests

    ' Where byte 1 of each block sits in the unit's memory file, less one: configuration, map, counters ("Q").
    Private Const Conf As Integer = 127, Map As Integer = 255, Cont As Integer = 511

    ''' <summary>
    ''' Expected as the first line of the faults box in the opening test, ahead of the six lines
    ''' that follow it there.
    ''' </summary>
    Private Const AvArranque As String = "No es posible configurar Arranque en Caliente sin antes tener habilitada la opción Cambio Secuencial."

    ''' <summary>
    ''' Writes seven bytes of the configuration block, bytes 65 to 71 (file indices 192 to 198). The
    ''' opening test lists seven fault lines with these bytes set, and the erase tests count the
    ''' same seven. It is used through Equipo.Con, either alone or inside a larger memory lambda.
    ''' </summary>
    Private Shared Sub Averias(m As Byte())
        m(Conf + 65) = 2
        m(Conf + 66) = 3
        m(Conf + 67) = &H5
        m(Conf + 68) = 1
        m(Conf + 69) = 2
        m(Conf + 70) = 1
        m(Conf + 71) = &H3
    End Sub

    ''' <summary>
    ''' Reads Programa.Forms.FrmDiagnostico on every access. After the screen is closed and opened
    ''' again, the helpers therefore work on whatever instance it holds at that moment.
    ''' </summary>
    Private Shared ReadOnly Property D As FrmDiagnostico
        Get
            Return Programa.Forms.FrmDiagnostico
        End Get
    End Property

    ''' <summary>
    ''' Looks at Application.OpenForms rather than at D, so it turns false as soon as the screen is
    ''' closed, whatever D would return.
    ''' </summary>
    Private Shared Function Abierta() As Boolean
        Return Application.OpenForms.OfType(Of FrmDiagnostico)().Any()
    End Function

    ''' <summary>Diagnóstico (D) on the main window; waits for the screen's first reading.</summary>
    Private Shared Sub Abrir(p As Programa)
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, Keys.D))
        ' Both halves are needed. The screen counts as open before it has read anything, and only
        ' a LblRPM text other than "9999" shows that a reading has arrived.
        p.Esperar(Function() Abierta() AndAlso D.LblRPM.Text <> "9999", "la pantalla de diagnóstico")
    End Sub

    ''' <summary>
    ''' Keys for this screen go to its BtnTecla. Callers follow with a wait, or with Mensaje when
    ''' the key brings up a message.
    ''' </summary>
    Private Shared Sub Tecla(p As Programa, k As Keys)
        p.Lanzar(Sub() Programa.Tecla(D.BtnTecla, k))
    End Sub

    ''' <summary>
    ''' Evaluates D again at every check, so the condition always sees the current screen; every
    ''' wait made through here has the limit 15.
    ''' </summary>
    Private Shared Sub Esperar(p As Programa, cond As Func(Of FrmDiagnostico, Boolean), que As String)
        p.Esperar(Function() cond(D), que, 15)
    End Sub

    ''' <summary>
    ''' Splits on both CRLF and LF and drops empty entries, so blank lines and a trailing break are
    ''' not counted; an empty box gives an empty array.
    ''' </summary>
    Private Shared Function Lineas(t As TextBox) As String()
        Return t.Text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub Abrir_MuestraAveriasNumeroDeSerieYTiempos()
        Dim memoria = Sub(m As Byte())
                          Averias(m)
                          ' Little-endian over three bytes: &H70 + &H11·256 + &H01·65536 = 112 +
                          ' 4352 + 65536 = 70000 minutes. That shows as 1166:40, since 70000 =
                          ' 1166·60 + 40.
                          m(Cont + 1) = &H70 : m(Cont + 2) = &H11 : m(Cont + 3) = &H1   ' 70000 min in gas
                          ' &HE8 + &H03·256 = 232 + 768 = 1000 minutes, which is 16·60 + 40 and
                          ' shows as 16:40.
                          m(Cont + 17) = &HE8 : m(Cont + 18) = &H3                       ' 1000 min in petrol
                      End Sub
        ' Rpm 0 keeps the engine stopped. Con boots the unit once to create its memory file,
        ' patches the file with the lambda and boots the unit again, all before the program
        ' connects.
        Using e = Equipo.Con(0, memoria), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        ' The whole array is compared, so both the order of the lines and their
                        ' count must match the unit's report.
                        Assert.Equal({AvArranque,
                                      "Falla en la memoria de configuración interna # 3",
                                      "Falla en el inyector  A C",
                                      "Conmutador no detectado.",
                                      "Falla en la electroválvula # 2",
                                      "Falla 5",
                                      "Falla en el sensor de Presión. MAP."}, Lineas(D.TBAverias))
                        ' The erase button shows while faults are listed; the erase test waits for
                        ' it to hide once the box is empty.
                        Assert.True(D.BtnBorrar.Visible)
                        Assert.Equal("NH01701-25115001 (017)", D.TBNroDeSerie.Text)
                        Assert.Equal("1166:40", D.TBTiempoAGas.Text)
                        Assert.Equal("16:40", D.TBTiempoANafta.Text)
                        ' A minute on: the screen asks the unit for its clocks again.
                        D.TBTiempoAGas.Text = ""
                        ' Reflection is needed because the counter is a private instance field. It
                        ' is set in the same call that clears the box.
                        GetType(FrmDiagnostico).GetField("Timer_1_Min", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(D, 599)
                    End Sub)
            ' The box was cleared just before, so this wait can only end on a fresh answer from
            ' the unit; the same texts then show the clocks unchanged.
            Esperar(p, Function(f) f.TBTiempoAGas.Text <> "", "los tiempos de nuevo")
            p.Hacer(Sub()
                        Assert.Equal("1166:40", D.TBTiempoAGas.Text)
                        Assert.Equal("16:40", D.TBTiempoANafta.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Lecturas_MuestranElMotorEnGas()
        Dim memoria = Sub(m As Byte())
                          m(Conf + 12) = 100 : m(Conf + 13) = 30      ' pressure and reducer temperature fit to change
                          m(Conf + 16) = 1                             ' MAP shown
                          m(Conf + 17) = 1                             ' level gauge, lower reading = fuller
                          m(Conf + 18) = 200 : m(Conf + 19) = 150 : m(Conf + 20) = 100 : m(Conf + 21) = 50
                          m(Conf + 25) = 1                             ' second lambda
                          ' Sets all 256 map bytes (file indices 256 to 511) to 150, which the
                          ' ratio check on the gas pulses below relies on.
                          For i = 1 To 256
                              m(Map + i) = 150
                          Next
                      End Sub
        Using e = Equipo.Con(800, memoria), p = PrincipalTests.Conectado()
            Abrir(p)
            Tecla(p, Keys.G)
            ' The status can read "Gas" before a gas pulse has come in, so the wait also requires
            ' LblInyA to leave "0.00".
            Esperar(p, Function(f) f.LblStatus.Text = "Gas" AndAlso f.LblInyA.Text <> "0.00", "el modo gas")
            p.Hacer(Sub()
                        Assert.InRange(CInt(D.LblRPM.Text), 780, 820)
                        Assert.Equal("42", D.LblTempGas.Text)
                        Assert.Equal("82", D.LblTempRed.Text)
                        Assert.Equal(1.95, CDbl(D.LblPress.Text))
                        Assert.True(D.LblMAP.Visible)
                        Assert.InRange(CDbl(D.LblMAP.Text), 0.32, 0.36)
                        Assert.True(D.LblOx2.Visible)
                        For Each ox In {D.LblOx1, D.LblOx2}
                            Assert.InRange(CDbl(ox.Text), 0.05, 0.86)
                        Next
                        Assert.True(D.PB4_4.Visible)
                        ' With the gauge set to read lower as fuller, the full mark shows and the
                        ' reserve mark does not.
                        Assert.False(D.PBRes.Visible)
                        For Each iny In {D.LblIny1, D.LblIny2, D.LblIny3, D.LblIny4}
                            Assert.InRange(CDbl(iny.Text), 2.2, 4.0)
                        Next
                        For Each est In {D.LblEstadoIny1, D.LblEstadoIny2, D.LblEstadoIny3, D.LblEstadoIny4}
                            Assert.Equal("OK", est.Text)
                        Next
                        ' Gas pulses are the petrol pulse times the map's 150 %.
                        For Each iny In {D.LblInyA, D.LblInyB, D.LblInyC, D.LblInyD}
                            ' Each gas pulse divided by the first petrol pulse must fall between
                            ' 1.4 and 1.6. A petrol pulse of 3.00 ms, for example, passes with gas
                            ' pulses from 4.20 to 4.80 ms.
                            Assert.InRange(CDbl(iny.Text) / CDbl(D.LblIny1.Text), 1.4, 1.6)
                        Next
                        Assert.True(D.LbL12VIny.Visible)
                        Assert.True(D.LblCond.Visible)
                        Assert.False(D.LblCutOff.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Modo_TeclasYBotonCambianElModoDelEquipo()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' Each key waits for its own status before the next key is sent, so every step checks
            ' the unit's answer to that key alone.
            For Each paso In {(Keys.T, "Retraso"), (Keys.N, "Nafta"), (Keys.S, "Solicitud"), (Keys.G, "Gas")}
                Tecla(p, paso.Item1)
                Esperar(p, Function(f) f.LblStatus.Text = paso.Item2, paso.Item2)
            Next
            ' A click on BtnTecla with no key, which the unit answers here with "Retorno".
            p.Lanzar(Sub() D.BtnTecla.PerformClick())
            Esperar(p, Function(f) f.LblStatus.Text = "Retorno", "Retorno")
        End Using
    End Sub

    <Fact>
    Public Sub Excluir_ElEquipoExcluyeElInyectorYElBotonLoMuestra()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' D1 toggles injector A. The button's colour follows what the unit reports: red for
            ' excluded, green for included.
            Tecla(p, Keys.D1)
            Esperar(p, Function(f) f.BtnExcluirA.BackColor = Drawing.Color.Red, "A excluido")
            p.Lanzar(Sub() Programa.Apretar(D.BtnExcluirD))
            Esperar(p, Function(f) f.BtnExcluirD.BackColor = Drawing.Color.Red, "D excluido")
            Tecla(p, Keys.D1)
            Esperar(p, Function(f) f.BtnExcluirA.BackColor = Drawing.Color.Green, "A incluido")
            p.Hacer(Sub()
                        ' After A is excluded and included again, only D stays out, and parameter
                        ' 30 is expected at &H80.
                        Assert.Equal(&H80, CInt(Programa.Forms.FrmPrincipal.Parametros(30)))
                        Assert.Equal(Drawing.Color.Green, D.BtnExcluirB.BackColor)
                        Assert.Equal(Drawing.Color.Green, D.BtnExcluirC.BackColor)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Borrar_ConElMotorParado_ElEquipoBorraSusAverias()
        Using e = Equipo.Con(0, AddressOf Averias), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Lanzar(Sub() Programa.Apretar(D.BtnBorrar))
            Esperar(p, Function(f) f.TBAverias.Text = "" AndAlso Not f.BtnBorrar.Visible, "el borrado")
            Tecla(p, Keys.Escape)
            ' Closing and opening again makes the screen read the faults from the unit anew, so an
            ' empty box shows the unit erased them, not just the screen.
            Abrir(p)
            p.Hacer(Sub() Assert.Equal("", D.TBAverias.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Borrar_ConElMotorEnMarcha_SeRechaza()
        ' The same faults with the engine at 800 rpm, where erasing is refused.
        Using e = Equipo.Con(800, AddressOf Averias), p = PrincipalTests.Conectado()
            Abrir(p)
            Tecla(p, Keys.B)
            Assert.Equal("Para borrar las averías el vehículo no puede estar en marcha", p.Mensaje())
            p.Responder(True)
            Tecla(p, Keys.Escape)
            Abrir(p)
            p.Hacer(Sub()
                        ' The reopened screen still reads all seven lines from the unit.
                        Assert.Equal(7, Lineas(D.TBAverias).Length)
                        Assert.True(D.BtnBorrar.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Autodiagnostico_LaTeclaHLoCambiaEnElEquipo()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' A fresh unit starts unchecked, so the first H checks the box and the second clears
            ' it. Each state is checked again after the screen reopens and reads the unit.
            For Each habilitado In {True, False}
                Tecla(p, Keys.H)
                Esperar(p, Function(f) f.CkBHabilitarDiagnostico.Checked = habilitado, "la casilla")
                Tecla(p, Keys.Escape)
                Abrir(p)
                p.Hacer(Sub() Assert.Equal(habilitado, D.CkBHabilitarDiagnostico.Checked))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Captura_GuardaUnRegistroPorLectura()
        ' The path has no extension: the program adds ".cap", which the wait below looks for. The
        ' random folder keeps runs apart.
        Dim ruta = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"), "captura")
        Directory.CreateDirectory(Path.GetDirectoryName(ruta))
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            Tecla(p, Keys.I)
            Assert.Equal("Guardará en un archivo de su PC la captura de valores.", p.Mensaje())
            p.Responder(True)
            ' Two seconds of readings go into the capture before F ends it.
            Thread.Sleep(2000)
            Tecla(p, Keys.F)
            p.Archivo(ruta)
            p.Esperar(Function() File.Exists(ruta & ".cap"), "el archivo")
        End Using
        Dim datos = File.ReadAllBytes(ruta & ".cap")
        ' Records are 30 bytes each, so the length must be a whole multiple of 30.
        Assert.Equal(0, datos.Length Mod 30)
        Dim registros = Enumerable.Range(0, datos.Length \ 30).Select(Function(r) datos.Skip(30 * r).Take(30).ToArray()).ToList()
        Assert.InRange(registros.Count, 5, 40)
        For Each r In registros
            ' Bytes 1 and 2 of each record combine as r(1)·255 + r(2); bytes 3 and 35, for
            ' example, give 800.
            Assert.InRange(r(1) * 255 + r(2), 780, 820)
        Next
        ' Byte arrays compare by reference, so each record becomes a Base64 string before
        ' Distinct. More than one distinct record shows the values changed between readings.
        Assert.True(registros.Select(Function(r) Convert.ToBase64String(r)).Distinct().Count() > 1)
    End Sub

    <Fact>
    Public Sub FinDeCaptura_SinInicio_GuardaUnArchivoVacioYSigue()
        Dim ruta = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".cap")
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' F without a prior I, so nothing has been captured.
            Tecla(p, Keys.F)
            p.Archivo(ruta)
            p.Esperar(Function() File.Exists(ruta), "el archivo")
            p.Hacer(Sub() Assert.True(Abierta()))
        End Using
        Assert.Empty(File.ReadAllBytes(ruta))
    End Sub

    <Fact>
    Public Sub Salir_CierraLaPantallaYDejaDeLeer()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            Tecla(p, Keys.Escape)
            AssertCerrada(p)
            ' Reopened with BtnDiagnostico and then closed with BtnSalir, so both ways out are
            ' checked.
            p.Lanzar(Sub() Programa.Apretar(Programa.Forms.FrmPrincipal.BtnDiagnostico))
            p.Esperar(Function() Abierta(), "la pantalla de diagnóstico")
            p.Lanzar(Sub() Programa.Apretar(D.BtnSalir))
            AssertCerrada(p)
        End Using
    End Sub

    ''' <summary>
    ''' Waits for the screen to close and the main window to show, then copies Parametros. After 1.5
    ''' s an unchanged array is what shows the readings have stopped.
    ''' </summary>
    Private Shared Sub AssertCerrada(p As Programa)
        p.Esperar(Function() Not Abierta() AndAlso Programa.Forms.FrmPrincipal.Visible, "la ventana principal")
        ' Clone gives a separate array, so later readings into Parametros cannot alter the
        ' snapshot.
        Dim antes = p.Ejecutar(Function() CType(Programa.Forms.FrmPrincipal.Parametros.Clone(), Byte()))
        Thread.Sleep(1500)
        Assert.Equal(antes, p.Ejecutar(Function() Programa.Forms.FrmPrincipal.Parametros))
    End Sub

End Class
