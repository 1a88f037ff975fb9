Imports System.Drawing
Imports System.Reflection
Imports System.Diagnostics

''' <summary>The map screen (FrmMapa), opened from the installation screen with M.</summary>
<Collection("Programa")>
Public Class MapaTests

    ''' <summary>The unit's memory file as the stand-in keeps it: its identity (model N, firmware 17), configuration and map.</summary>
    Private Shared Function Memoria(config As Func(Of Integer, Byte), mapa As Func(Of Integer, Byte)) As String
        ' Holds 544 bytes: the identity from index 0, the firmware at 127, configuration byte i at
        ' 127 + i for i from 1 to 128 (indices 128 to 255), and map byte i at 255 + i (indices 256
        ' to 511).
        Dim m(543) As Byte
        ' Written one character per byte from index 1.
        Dim serie = "NH0170125115001"
        m(0) = 1
        For i = 0 To serie.Length - 1
            m(1 + i) = AscW(serie(i))
        Next
        m(127) = 17
        For i = 1 To 128
            m(127 + i) = config(i)
        Next
        ' Map byte i lands at index 255 + i, and the program holds it as Mapa(i), which the tests
        ' read after reconnecting.
        For i = 1 To 256
            m(255 + i) = mapa(i)
        Next
        Dim ruta = Path.Combine(Path.GetTempPath(), "equipo-" & Guid.NewGuid().ToString("N") & ".bin")
        File.WriteAllBytes(ruta, m)
        Return ruta
    End Function

    ''' <summary>A configuration with the MAP sensor and direct pressure readings, two lambdas shown on the 1 V
    ''' scale, idle on profile only (its rpm 800), high load from 3500 to 6500 rpm, and no faults.</summary>
    Private Shared Function Config(i As Integer) As Byte
        ' Two-byte values are high byte first. Bytes 31-32 give 3·256 + 32 = 800, bytes 36-37 give
        ' 13·256 + 172 = 3500, and bytes 38-39 give 25·256 + 100 = 6500. Every byte not listed is
        ' 0.
        Select Case i
            Case 16 : Return 1
            Case 23 : Return 1
            Case 25 : Return 3
            Case 30 : Return 1
            Case 31 : Return 3
            Case 32 : Return 32
            Case 35 : Return 2
            Case 36 : Return 13
            Case 37 : Return 172
            Case 38 : Return 25
            Case 39 : Return 100
            Case 61 : Return 2
            Case Else : Return 0
        End Select
    End Function

    Private Shared Function Pantalla() As FrmMapa
        Return Programa.Forms.FrmMapa
    End Function

    Private Shared Function Celda(n As Integer) As TextBox
        ' The tests use cells 11 to 200. Find with True searches nested containers too, and a name
        ' that is not found makes the index (0) throw.
        Return CType(Pantalla().Controls.Find("TextBox" & n, True)(0), TextBox)
    End Function

    ''' <summary>Configuración (X) on the main window; the installation screen opens.</summary>
    Private Shared Sub Instalacion(p As Programa)
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, Keys.X))
        ' Returns only once the installation screen is visible, so a key sent next reaches it.
        p.Esperar(Function() Programa.Forms.FrmInstalacion.Visible, "la instalación")
    End Sub

    ''' <summary>Mapa (M) on the installation screen, where the focus rests on its BtnTecla.</summary>
    Private Shared Sub TeclaM()
        ' Has no wait of its own; it is called inside Hacer, sometimes with assertions in the same
        ' call.
        Programa.Tecla(Programa.Forms.FrmInstalacion.BtnTecla, Keys.M)
    End Sub

    Private Shared Sub Abrir(p As Programa)
        ' The installation screen comes first, since M is a key of that screen; then the helper
        ' waits for the map.
        Instalacion(p)
        p.Hacer(AddressOf TeclaM)
        p.Esperar(Function() Pantalla().Visible, "el mapa")
    End Sub

    ''' <summary>A key as the map screen receives it: released on BtnTecla, where its focus rests.</summary>
    Private Shared Sub Suelta(k As Keys)
        ' Raises the key straight on the button through OnKeyUp, without keyboard or focus, since
        ' the screen acts on keys when they are released.
        Dispara(Pantalla().BtnTecla, "OnKeyUp", New KeyEventArgs(k))
    End Sub

    Private Shared Sub Teclas(ParamArray k() As Keys)
        For Each t In k
            Suelta(t)
        Next
    End Sub

    ''' <summary>A click of the mouse, for handlers of Click (the map's cells, check boxes).</summary>
    Private Shared Sub Clic(c As Control)
        Dispara(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Dispara(c As Control, metodo As String, e As EventArgs)
        ' Calls Control's protected On method by reflection, so the control's handlers run as for
        ' a real event. Exceptions come back wrapped in TargetInvocationException.
        GetType(Control).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Answers the message, and waits until the dialog has returned to the code that showed it: with the
    ''' screen's timer ticking, that takes a tick or two after the message has gone.</summary>
    Private Shared Sub Contesta(p As Programa, aceptar As Boolean)
        p.Responder(aceptar)
        ' Modal turns false once the dialog has returned, so the next step cannot find the message
        ' still up.
        p.Esperar(Function() Not Programa.Forms.FrmMsg.Modal, "que el mensaje vuelva")
    End Sub

    ''' <summary>Salir (Esc) back to the main window, then Conectar (C) there: the program reads the unit's
    ''' configuration and map anew, into arrays emptied first.</summary>
    Private Shared Sub LeoElEquipo(p As Programa)
        p.Hacer(Sub() Suelta(Keys.Escape))
        p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible, "la ventana principal")
        ' LblCom is cleared so the wait below can only end on the new connection. Both arrays are
        ' zeroed so that every value checked afterwards comes from the new read.
        p.Hacer(Sub()
                    Dim f = Programa.Forms.FrmPrincipal
                    f.LblCom.Text = ""
                    Array.Clear(f.Configuracion, 0, f.Configuracion.Length)
                    Array.Clear(f.Mapa, 0, f.Mapa.Length)
                End Sub)
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, Keys.C))
        p.Esperar(Function() Programa.Forms.FrmPrincipal.LblCom.Text = "Equipo detectado en " & Equipo.Enlace, "la reconexión")
    End Sub

    <Fact>
    Public Sub Abrir_MuestraElMapaYLaConfiguracion_YMandaElMapa()
        ' Mod binds before +, so this is 100 + (i Mod 150). Cell 11 holds 111, cell 150 holds 100
        ' and cell 200 holds 150, and no value passes 249.
        Dim mapa = Function(i As Integer) CByte(100 + i Mod 150)
        ' Byte 70 = 1, added on top of Config, gives the "Averias" status asserted below.
        Using e As New Equipo(800, Memoria(Function(i) If(i = 70, CByte(1), Config(i)), mapa)), p = PrincipalTests.Conectado()
            Instalacion(p)
            p.Hacer(Sub()
                        ' The map opens in the same call as the assertions, before any reading has
                        ' arrived.
                        TeclaM()
                        Dim f = Pantalla()
                        Assert.True(f.Visible)
                        ' Shown at once; the live state takes the label over from the first reading on.
                        Assert.Equal("Averias", f.LblStatus.Text)
                        Assert.True(f.LblStatus.Visible)
                        For n = 11 To 200
                            ' Cell n shows map byte n.
                            Assert.Equal(CStr(mapa(n)), Celda(n).Text)
                        Next
                        Assert.True(f.CkBOpcionesVerLambdas.Checked)
                        Assert.True(f.GrpLambdas.Visible)
                        Assert.False(f.CkBOpcionesPerfil.Checked)
                        Assert.False(f.CkBOpcionesVerCorrecciones.Checked)
                        Assert.False(f.CkBOpcionesVerPresion.Checked)
                        Assert.Equal(0, f.CBRalenti.SelectedIndex)
                        Assert.Equal(1, f.CBAlta.SelectedIndex)
                        ' "0800" is the four-digit mask of the 800 held in bytes 31-32.
                        Assert.Equal("0800", f.MTBRalentiRpm.Text)
                        Assert.Equal("3500", f.MTBAltaRpmInicio.Text)
                        Assert.Equal("6500", f.MTBAltaRpmFin.Text)
                    End Sub)
            ' The map goes back whole, its first ten places holding a copy of the grid's first column.
            LeoElEquipo(p)
            p.Hacer(Sub()
                        Dim f = Programa.Forms.FrmPrincipal
                        For n = 1 To 256
                            ' Places 1 to 10 hold the grid's first column: Mapa(1) = mapa(11) =
                            ' 111, and Mapa(10) = mapa(20) = 120.
                            Assert.Equal(mapa(If(n <= 10, n + 10, n)), f.Mapa(n))
                        Next
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Traza_SigueAlMotorEnLaCeldaDeSusRpmYSuPulso()
        ' The engine runs at 2000 rpm with every map byte at 150.
        Using e As New Equipo(2000, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            ' Clearing 16 entries from index 17 zeroes indices 17 to 32, so the wait below needs a
            ' fresh 1 in index 29.
            p.Hacer(Sub() Array.Clear(Programa.Forms.FrmPrincipal.Parametros, 17, 16))
            p.Esperar(Function() Math.Abs(CInt(Pantalla().LblRPM.Text) - 2000) <= 10 AndAlso Programa.Forms.FrmPrincipal.Parametros(29) = 1, "las lecturas G y E")
            p.Hacer(Sub()
                        Dim f = Pantalla()
                        ' 2000 rpm is the fourth row; a petrol pulse of 2.2 + 2.0 ms is nearest the column of 4 ms.
                        Dim traza = f.Controls.OfType(Of Punto)().First()
                        ' Taken 5 pixels right and down of the trace's corner.
                        Dim centro = traza.Location + New Size(5, 5)
                        ' Each cell's middle is mapped through screen coordinates into the form's,
                        ' since cells may sit in nested containers. The cell at the least squared
                        ' distance wins.
                        Dim cerca = Enumerable.Range(11, 190).OrderBy(Function(n)
                                                                          Dim c = Celda(n)
                                                                          Dim o = f.PointToClient(c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2)))
                                                                          Return (o.X - centro.X) ^ 2 + (o.Y - centro.Y) ^ 2
                                                                      End Function).First()
                        ' Cells go in tens per column: (34 - 1) \ 10 = 3 puts 34 among cells
                        ' 31-40, the fourth column, and 34 - 30 = 4 makes it the fourth row.
                        Assert.Equal(34, cerca)
                        Assert.True(f.PnlLambda1.Width < f.PnlBaseLambda1.Width)
                        Assert.True(f.PnlLambda2.Width < f.PnlBaseLambda2.Width)
                        ' Format with "#0.0" gives the culture's decimal separator, so the
                        ' comparison holds in any culture.
                        Assert.Equal(Format(0.0, "#0.0"), f.LblCorrectorLento.Text)
                        Assert.Equal(Format(0.0, "#0.0"), f.LblCorrectorRapido.Text)
                        Assert.Equal("42", f.LblTempGas.Text)
                        Assert.Equal(Format(2.0, "fixed"), f.LblPress.Text)
                        Assert.Equal("Nafta", f.LblStatus.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Editar_CambiaLasCeldasElegidas_YElEquipoRecibeElMapa()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        Dim f = Pantalla()
                        Clic(Celda(95))
                        Teclas(Keys.D1, Keys.D8, Keys.D0)
                        ' The typed digits replace the cell's text.
                        Assert.Equal("180", Celda(95).Text)
                        Suelta(Keys.Enter)
                        ' Enter commits 180 and ends the selection, turning the cell back to
                        ' black.
                        Assert.Equal(Color.Black, Celda(95).BackColor)
                        ' Btn3 to Btn6 select columns 3 to 6, each changed by its own key and
                        ' committed. From 150, PageUp gives 153, PageDown 147, Up 152 and Down
                        ' 149.
                        Programa.Apretar(f.Btn3) : Teclas(Keys.PageUp, Keys.Enter)
                        Programa.Apretar(f.Btn4) : Teclas(Keys.PageDown, Keys.Enter)
                        Programa.Apretar(f.Btn5) : Teclas(Keys.Up, Keys.Enter)
                        Programa.Apretar(f.Btn6) : Teclas(Keys.Down, Keys.Enter)

                        Programa.Apretar(f.Btn7000)
                        ' Btn7000 selects a row, and cell 20 turns slate grey.
                        Assert.Equal(Color.SlateGray, Celda(20).BackColor)
                        ' With a selection, Escape only clears it and the screen stays open; with
                        ' none, Escape leaves the screen.
                        Suelta(Keys.Escape)
                        Assert.True(f.Visible)
                        Assert.Equal(Color.Black, Celda(20).BackColor)
                        ' With nothing selected, 9 and Enter change no cell, so cell 20 ends at
                        ' 151 like the others.
                        Teclas(Keys.D9, Keys.Enter)

                        ' After BtnRT, Add, Add and Subtract leave every cell 1 higher, so 150
                        ' ends as 151 and 180 as 181.
                        Programa.Apretar(f.BtnRT) : Teclas(Keys.Add, Keys.Add, Keys.Subtract, Keys.Enter)
                    End Sub)
            ' Columns 3 to 6 of the grid are the cells 21-30, 31-40, 41-50 and 51-60.
            Dim esperado = Function(n As Integer) As Integer
                               If n = 95 Then Return 181
                               ' (n - 1) \ 10 gives the column less one: cell 21 gives 2 (column
                               ' 3), and cell 60 gives 5 (column 6).
                               Select Case (n - 1) \ 10
                                   Case 2 : Return 153 + 1
                                   Case 3 : Return 147 + 1
                                   Case 4 : Return 152 + 1
                                   Case 5 : Return 149 + 1
                                   Case Else : Return 150 + 1
                               End Select
                           End Function
            p.Hacer(Sub()
                        For n = 11 To 200
                            Assert.Equal(CStr(esperado(n)), Celda(n).Text)
                        Next
                    End Sub)
            ' After reconnecting, the program's Mapa must hold the same values, read back from the
            ' unit.
            LeoElEquipo(p)
            p.Hacer(Sub()
                        For n = 11 To 200
                            Assert.Equal(esperado(n), CInt(Programa.Forms.FrmPrincipal.Mapa(n)))
                        Next
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Arriba_DelTeclado_SubeUnoPorCientoYElEquipoLoRecibe()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            ' The screen takes the keyboard, its focus on BtnTecla where the screen puts it, and Up goes
            ' through the form's own key processing as the keyboard sends it.
            Process.Start("xdotool", "windowfocus --sync " & p.Ejecutar(Function() Pantalla().Handle).ToInt64()).WaitForExit()
            ' The keystroke is sent only once the map is the active form.
            p.Esperar(Function() Form.ActiveForm Is Pantalla(), "el teclado")
            p.Hacer(Sub()
                        Clic(Celda(95))
                        Pantalla().BtnTecla.Focus()
                        ' SendKeys posts Up to the active window, so it passes through the form's
                        ' own key processing rather than a raised event.
                        SendKeys.Send("{UP}")
                    End Sub)
            ' From 150 the cell is expected at 152.
            p.Esperar(Function() Celda(95).Text = "152", "el 1 % de 150", 10)
            ' Enter commits the value before reconnecting.
            p.Hacer(Sub() Suelta(Keys.Enter))
            LeoElEquipo(p)
            p.Hacer(Sub() Assert.Equal(152, CInt(Programa.Forms.FrmPrincipal.Mapa(95))))
        End Using
    End Sub

    <Fact>
    Public Sub Enter_AcotaLasCeldasEntre100y255()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        Clic(Celda(57))
                        Teclas(Keys.D8, Keys.D0, Keys.Enter)
                        ' The 80 typed into cell 57 is raised to 100 on Enter.
                        Assert.Equal("100", Celda(57).Text)
                        Clic(Celda(58))
                        Teclas(Keys.D9, Keys.D9, Keys.D9)
                        ' The 999 typed into cell 58 already shows 255 before Enter.
                        Assert.Equal("255", Celda(58).Text)
                        Suelta(Keys.Enter)
                        Assert.Equal("255", Celda(58).Text)
                        ' Enter writes the bounded values into the program's Mapa at once, with no
                        ' reconnection.
                        Assert.Equal(100, Programa.Forms.FrmPrincipal.Mapa(57))
                        Assert.Equal(255, Programa.Forms.FrmPrincipal.Mapa(58))
                        ' A cell emptied by hand counts as 0.
                        Clic(Celda(59))
                        ' The text is emptied directly rather than by keys, so Enter finds an
                        ' empty cell.
                        Celda(59).Text = ""
                        Suelta(Keys.Enter)
                        Assert.Equal("100", Celda(59).Text)
                        Assert.Equal(100, Programa.Forms.FrmPrincipal.Mapa(59))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Reset_TrasConfirmar_CargaYMandaElMapaPorDefecto()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Lanzar(Sub() Suelta(Keys.Z))
            Assert.Equal("Se cargará un archivo con valores de mapa por defecto", p.Mensaje())
            ' Declining leaves the map as it was, with cell 11 still at 150.
            Contesta(p, False)
            p.Hacer(Sub() Assert.Equal("150", Celda(11).Text))

            ' The button leads to the same message as Z.
            p.Lanzar(Sub() Programa.Apretar(Pantalla().BtnReset))
            Assert.Equal("Se cargará un archivo con valores de mapa por defecto", p.Mensaje())
            Contesta(p, True)
            p.Hacer(Sub()
                        For n = 11 To 200
                            ' MapaBase is read one place below the cell number, so cell 11 is
                            ' compared with MapaBase(10).
                            Assert.Equal(CStr(MapaBase(n - 1)), Celda(n).Text)
                        Next
                    End Sub)
            ' The unit must hold the defaults too.
            LeoElEquipo(p)
            p.Hacer(Sub()
                        For n = 11 To 200
                            Assert.Equal(MapaBase(n - 1), Programa.Forms.FrmPrincipal.Mapa(n))
                        Next
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Opciones_EscribenSusBytesYLosMandanAlEquipo()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        Dim f = Pantalla()
                        ' P, L and R toggle profile, lambdas and injector pressure: the profile
                        ' box ticks, the lambda group hides and the pressure label changes.
                        Teclas(Keys.P, Keys.L, Keys.R)
                        Assert.True(f.CkBOpcionesPerfil.Checked)
                        Assert.False(f.GrpLambdas.Visible)
                        Assert.Equal("Pres. Iny. [bar]", f.LblPresGasN.Text)

                        f.CBRalenti.SelectedIndex = 2
                        f.MTBRalentiRpm.Text = "0900"
                        f.MTBRalentiTiempo.Text = "5"
                        f.MTBAltaRpmInicio.Text = "4000"
                        f.MTBAltaRpmFin.Text = "6000"
                        f.MTBAltaPulso.Text = "20"
                        f.CBAlta.SelectedIndex = 2

                        ' V shows the sensitivity options.
                        Suelta(Keys.V)
                        Assert.True(f.CkBSensibilidadForzarExtraPulsos.Visible)
                        Clic(f.CkBSensibilidadForzarExtraPulsos)
                        f.MTBSensibilidadExtraPulsos.Text = "25"
                        Clic(f.CkBSensibilidadIgnorar)
                        ' Ticking Ignorar hides the forced extra pulses box.
                        Assert.False(f.CkBSensibilidadForzarExtraPulsos.Visible)
                        Clic(f.CkbSensibilidadIgnorarPorDebajo)
                        f.MTBSensibilidadIgnorarPorDebajo.Text = "1500"
                    End Sub)
            LeoElEquipo(p)
            p.Hacer(Sub()
                        Dim c = Programa.Forms.FrmPrincipal.Configuracion
                        Assert.Equal(1, c(22))
                        Assert.Equal(1, c(25))
                        Assert.Equal(4, c(30))
                        ' Two-byte values read high byte first, as in Config; 900 is 3·256 + 132.
                        Assert.Equal(900, c(31) * 256 + c(32))
                        ' The typed 5 comes back as 50.
                        Assert.Equal(50, c(33) * 256 + c(34))
                        Assert.Equal(4, c(35))
                        Assert.Equal(4000, c(36) * 256 + c(37))
                        Assert.Equal(6000, c(38) * 256 + c(39))
                        ' The typed 20 comes back as 20·125 = 2500, held in bytes 40-41 as 9 and
                        ' 196.
                        Assert.Equal(20 * 125, c(40) * 256 + c(41))
                        ' The typed 25 is expected as 312 in bytes 45-46.
                        Assert.Equal(312, c(45) * 256 + c(46))
                        Assert.Equal(1500, c(47) * 256 + c(48))
                        Assert.Equal(&H1F, c(49))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub RpmBajoElMinimo_GuardanElMinimoQueMuestran()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        Pantalla().MTBAltaRpmFin.Text = "3000"
                        ' The 3000 is shown as 4500 at once.
                        Assert.Equal("4500", Pantalla().MTBAltaRpmFin.Text)
                        ' Idle rpm 400, then Return, which fills a mask left short with zeros.
                        Pantalla().MTBRalentiRpm.Text = "0400"
                        ' Return fills the short mask, and 400 then shows as 500.
                        Programa.Tecla(Pantalla().MTBRalentiRpm, Keys.Return)
                        Assert.Equal("0500", Pantalla().MTBRalentiRpm.Text)
                    End Sub)
            LeoElEquipo(p)
            p.Hacer(Sub()
                        Dim c = Programa.Forms.FrmPrincipal.Configuracion
                        ' The unit keeps the values shown, not the ones typed.
                        Assert.Equal(4500, c(38) * 256 + c(39))
                        Assert.Equal(500, c(31) * 256 + c(32))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub IgnorarPorDebajo_De600_GuardaLos600QueMuestra()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        Pantalla().MTBSensibilidadIgnorarPorDebajo.Text = "0500"
                        ' The 500 typed is below the minimum; the shown 0600 is what the unit
                        ' receives.
                        Assert.Equal("0600", Pantalla().MTBSensibilidadIgnorarPorDebajo.Text)
                    End Sub)
            LeoElEquipo(p)
            p.Hacer(Sub()
                        Dim c = Programa.Forms.FrmPrincipal.Configuracion
                        Assert.Equal(600, c(47) * 256 + c(48))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub VerPresionIny_SinIndicacionDirecta_AvisaYNoSeActiva()
        ' Byte 61 is set to 0 instead of Config's 2.
        Using e As New Equipo(800, Memoria(Function(i) If(i = 61, CByte(0), Config(i)), Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Lanzar(Sub() Suelta(Keys.R))
            Assert.Equal("No es posible seleccionar esta opción sin la indicación directa de presiones (contáctese con Soporte Técnico)", p.Mensaje())
            Contesta(p, True)
            p.Hacer(Sub()
                        Assert.False(Pantalla().CkBOpcionesVerPresion.Checked)
                        Assert.Equal("Pres. Red. [bar]", Pantalla().LblPresGasN.Text)
                        ' Config leaves byte 22 at 0, and the refusal keeps it there.
                        Assert.Equal(0, Programa.Forms.FrmPrincipal.Configuracion(22))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Modo_TeclasYBotonCambianElModoDelEquipo()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            ' Runs each step and then waits, within a limit of 10, for its status before the next
            ' step.
            Dim modo = Sub(accion As Action, estado As String)
                           p.Hacer(accion)
                           p.Esperar(Function() Pantalla().LblStatus.Text = estado, estado, 10)
                       End Sub
            modo(Sub() Suelta(Keys.G), "Gas")
            modo(Sub() Suelta(Keys.N), "Nafta")
            modo(Sub() Suelta(Keys.S), "Solicitud")
            ' On this screen T is answered with "Conmutando" and a BtnTecla click with "Cambio".
            modo(Sub() Suelta(Keys.T), "Conmutando")
            modo(Sub() Programa.Apretar(Pantalla().BtnTecla), "Cambio")
        End Using
    End Sub

    <Fact>
    Public Sub Instalacion_YAutoCalibracionTrasConfirmar_AbrenSusPantallas()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            ' Kept so the check below can tell this map instance was closed.
            Dim mapa = p.Ejecutar(AddressOf Pantalla)
            p.Hacer(Sub() Suelta(Keys.I))
            p.Esperar(Function() Programa.Forms.FrmInstalacion.Visible, "la instalación")
            p.Hacer(Sub()
                        Assert.True(mapa.IsDisposed)
                        Assert.False(Programa.Forms.FrmPrincipal.Visible)
                    End Sub)
            p.Hacer(AddressOf TeclaM)
            p.Esperar(Function() Pantalla().Visible, "el mapa")

            ' BtnAuto and the key A lead to the same message.
            p.Lanzar(Sub() Programa.Apretar(Pantalla().BtnAuto))
            Assert.StartsWith("Se realizará una Auto Calibración.", p.Mensaje())
            ' Declining keeps the map open.
            Contesta(p, False)
            p.Hacer(Sub() Assert.True(Pantalla().Visible))

            ' The map reopened by TeclaM is a new instance, so it is fetched again.
            mapa = p.Ejecutar(AddressOf Pantalla)
            p.Lanzar(Sub() Suelta(Keys.A))
            Assert.StartsWith("Se realizará una Auto Calibración.", p.Mensaje())
            ' Accepted, the map closes and the calibration screen opens after two messages of its own.
            For Each texto In {"Antes de iniciar", "Verifique que todos los accesorios"}
                ' Each Enter accepts the message on screen. The wait needs the next one shown,
                ' modal and carrying its own text, so it cannot end on the message just closed.
                p.Hacer(Sub() Programa.Tecla(Programa.Forms.FrmMsg.BtnAceptar, Keys.Enter))
                p.Esperar(Function() Programa.Forms.FrmMsg.Visible AndAlso Programa.Forms.FrmMsg.Modal AndAlso Programa.Forms.FrmMsg.Label1.Text.StartsWith(texto), texto)
            Next
            ' Accepts the third message, after which the calibration screen opens.
            Contesta(p, True)
            p.Esperar(Function() Programa.Forms.FrmAuto.Visible, "la autocalibración")
            p.Hacer(Sub()
                        Assert.True(mapa.IsDisposed)
                        Assert.False(Programa.Forms.FrmPrincipal.Visible)
                    End Sub)
            ' Left at once (Esc), the calibration returns to the map.
            p.Hacer(Sub() Dispara(Programa.Forms.FrmAuto.BtnTecla, "OnKeyUp", New KeyEventArgs(Keys.Escape)))
            p.Esperar(Function() Pantalla().Visible, "la vuelta al mapa")
        End Using
    End Sub

    <Fact>
    Public Sub Salir_CierraElMapaYMuestraLaVentanaPrincipal()
        Using e As New Equipo(800, Memoria(AddressOf Config, Function(i) 150)), p = PrincipalTests.Conectado()
            Abrir(p)
            Dim mapa = p.Ejecutar(AddressOf Pantalla)
            p.Hacer(Sub() Suelta(Keys.Escape))
            p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible, "la ventana principal")
            p.Hacer(Sub() Assert.True(mapa.IsDisposed))
            ' Opened again and closed with BtnSalir, so both ways out are checked.
            Abrir(p)
            mapa = p.Ejecutar(AddressOf Pantalla)
            p.Hacer(Sub() Programa.Apretar(mapa.BtnSalir))
            p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible, "la ventana principal")
            p.Hacer(Sub() Assert.True(mapa.IsDisposed))
        End Using
    End Sub

End Class
