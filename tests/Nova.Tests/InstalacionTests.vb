''' <summary>The installation screen (FrmInstalacion): the unit's settings, live readings and running mode.</summary>
<Collection("Programa")>
Public Class InstalacionTests

    ''' <summary>
    ''' Reads Programa.Forms.FrmInstalacion on every access, so after the screen is reopened F
    ''' refers to the instance held at that moment.
    ''' </summary>
    Private Shared ReadOnly Property F As Nova.FrmInstalacion
        Get
            Return Programa.Forms.FrmInstalacion
        End Get
    End Property

    ''' <summary>A unit's memory file (layout in stubs/Equipo): a file loaded, model N, firmware 17, this configuration (pairs of offset and value) and a map of 100 %.</summary>
    Private Shared Function Memoria(ParamArray config() As Integer) As String
        ' Holds 544 bytes, indices 0 to 543. Configuration byte k sits at index 127 + k, so
        ' Memoria(3, 2, 14, 45, 70, 1) sets indices 130, 141 and 197 to 2, 45 and 1; every other
        ' configuration byte stays 0.
        Dim m(543) As Byte
        m(0) = 1
        m(1) = AscW("N")
        m(127) = 17
        ' Arguments come as pairs of offset and value. An odd count makes config(i + 1) throw on
        ' the last one, and CByte throws on a value above 255.
        For i = 0 To config.Length - 1 Step 2
            m(127 + config(i)) = CByte(config(i + 1))
        Next
        For i = 256 To 511
            m(i) = 100
        Next
        ' A new name in the temp folder on each call, so no two units share a file.
        Dim ruta = Path.Combine(Path.GetTempPath(), "equipo-" & Guid.NewGuid().ToString("N") & ".bin")
        File.WriteAllBytes(ruta, m)
        Return ruta
    End Function

    ''' <summary>Configurar (X) on the main window.</summary>
    Private Shared Sub Abrir(p As Programa)
        ' Unlike the diagnostics helper, this one does not wait for a reading; tests that need one
        ' wait for LblStatus to read "Nafta".
        p.Hacer(Sub() Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, Keys.X))
    End Sub

    ''' <summary>Salir (Esc), then Conectar (C) on the main window: the configuration the unit holds.</summary>
    Private Shared Function EnElEquipo(p As Programa) As Byte()
        ' Leaving and reconnecting makes the program read the configuration back from the unit;
        ' ToArray returns a copy taken then.
        p.Hacer(Sub() Programa.Tecla(F.BtnSalir, Keys.Escape))
        PrincipalTests.Reconectar(p)
        Return p.Ejecutar(Function() Programa.Forms.FrmPrincipal.Configuracion.ToArray())
    End Function

    <Fact>
    Public Sub Abrir_MuestraLaConfiguracion_LaMandaYAvisaAverias()
        ' The 1 in byte 70, also set in the map test, goes with the "Averias" status asserted
        ' below.
        Using e As New Equipo(memoria:=Memoria(3, 2, 14, 45, 70, 1)), p = PrincipalTests.Conectado()
            ' In one call: the first reading (Timer1, 80 ms) puts the running mode in the status.
            p.Hacer(Sub()
                        Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, Keys.X)
                        Assert.True(F.Visible)
                        Assert.False(Programa.Forms.FrmPrincipal.Visible)
                        Assert.Equal(0, F.CBCombustible.SelectedIndex)
                        Assert.Equal(1, F.CBInyectores.SelectedIndex)
                        ' Byte 14 shows on a three-digit mask, so 45 becomes "045".
                        Assert.Equal("045", F.MTBRetraso.Text)
                        Assert.Equal("Averias", F.LblStatus.Text)
                        Assert.True(F.LblStatus.Visible)
                    End Sub)
            ' The file set neither byte 1 nor byte 60, so the 1 and 4 found there were sent by the
            ' screen when it opened.
            Dim c = EnElEquipo(p)
            Assert.Equal(1, CInt(c(1)))
            Assert.Equal(4, CInt(c(60)))
        End Using
    End Sub

    <Fact>
    Public Sub Lecturas_MuestraLoQueElEquipoMide()
        Using e As New Equipo(memoria:=Memoria(16, 1, 17, 1, 18, 190, 19, 140, 20, 90, 21, 40, 25, 1, 61, 1)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Esperar(Function() F.LblStatus.Text = "Nafta", "la primera lectura")
            p.Hacer(Sub()
                        Assert.InRange(CInt(F.LblRPM.Text), 790, 810)
                        Assert.Equal("42", F.LblTempGas.Text)
                        Assert.Equal("82", F.LblTempRed.Text)
                        ' Format with "fixed" gives two decimals with the culture's separator, so
                        ' the comparison holds in any culture.
                        Assert.Equal(Format(2.0, "fixed"), F.LblPress.Text)
                        Assert.InRange(CDbl(F.LblMAP.Text), 0.32, 0.36)
                        Assert.InRange(CDbl(F.LblOx1.Text), 0.04, 0.86)
                        Assert.InRange(CDbl(F.LblOx2.Text), 0.04, 0.86)
                        Assert.InRange(CDbl(F.LblInyNafta.Text), 2.2, 3.8)
                        Assert.Equal(Format(0.0, "fixed"), F.LblInyGas.Text)
                        Assert.False(F.PB1_4.Visible)
                    End Sub)
            ' The tank gauge shows off petrol: in gas, with the gas pulse.
            p.Hacer(Sub() Programa.Tecla(F.BtnTecla, Keys.G))
            p.Esperar(Function() F.LblStatus.Text = "Gas", "el modo gas")
            p.Hacer(Sub()
                        Assert.True(F.PB4_4.Visible)
                        Assert.False(F.PBRes.Visible)
                        ' Checked only in gas, after a gas pulse has been read; the 0.00 shown in
                        ' petrol would fail this band.
                        Assert.InRange(CDbl(F.LblInyGas.Text), 2.0, 6.0)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub CambiarAjustes_ElEquipoRecibeCadaByte()
        ' The file starts with values the edits must overwrite: byte 16 = 1 and byte 84 = 100, for
        ' example, both end as 0.
        Using e As New Equipo(memoria:=Memoria(5, &H41, 16, 1, 22, 3, 25, 2, 29, &H40, 84, 100)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        F.CBInyectores.SelectedIndex = 1
                        F.CBTipoRPM.SelectedIndex = 1
                        F.CBPulsos.SelectedIndex = 2
                        F.CBTipoMAP.SelectedIndex = 0
                        F.CBTipoLambda.SelectedIndex = 1
                        F.CBLambda2.SelectedIndex = 1
                        F.CBTipoOBD.SelectedIndex = 3
                        F.CBRpmCambio.SelectedIndex = 4
                        F.MTBPresion.Text = "150"
                        F.MTBTemperatura.Text = "60"
                        F.MTBRetraso.Text = "045"
                        F.CkBArranqueCaliente.Checked = True
                        F.CBSalidaEV2.SelectedIndex = 1
                        F.CkBEVConAntelacion.Checked = True
                        F.CkBOpcionesCambioSecuencial.Checked = True
                        F.CkBSensoresTempGas.Checked = True
                        F.CkBPulsosBobina.Checked = False
                    End Sub)
            Dim c = EnElEquipo(p)
            ' Pairs of byte number and expected value, read two at a time below.
            Dim esperado = {3, 2, 53, 88, 55, 11, 62, 26, 63, 13, 85, 2, 86, 138, 5, &HC2, 4, 2, 16, 0, 22, 2, 84, 0,
                            23, 2, 25, 3, 26, 3, 11, 8, 12, 90, 13, 48, 14, 45, 29, &H4F, 15, 0, 61, 1}
            For i = 0 To esperado.Length - 1 Step 2
                ' Both sides are formatted as "byte N = V", so a failing assertion names the byte
                ' as well as the two values.
                Assert.Equal("byte " & esperado(i) & " = " & esperado(i + 1), "byte " & esperado(i) & " = " & c(esperado(i)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CorreccionesDeTemperatura_CambianDentroDe50YLleganAlEquipo()
        ' Corrections are stored around 128: byte 87 = 128 + 49 shows as 49, and byte 95 = 128
        ' shows as 0.
        Using e As New Equipo(memoria:=Memoria(61, 1, 87, 128 + 49, 95, 128)), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        Assert.True(F.BtnCTR20.Visible AndAlso F.BtnCTG0.Visible)
                        Programa.Apretar(F.BtnCTR20)
                        Programa.Apretar(F.BtnCTRMas)
                        ' Two presses up from 49: the first gives 50 and the second is held there
                        ' at the limit.
                        Programa.Apretar(F.BtnCTRMas)
                        Programa.Apretar(F.BtnCTG0)
                        ' One press down from 0 gives -1, stored as 128 - 1 = 127.
                        Programa.Apretar(F.BtnCTGMenos)
                        Assert.Equal("50", F.LblCTR20.Text)
                        Assert.Equal("-1", F.LblCTG0.Text)
                    End Sub)
            ' The screen is left only after Timer2 has stopped.
            p.Esperar(Function() Not F.Timer2.Enabled, "Timer2", 10)
            Dim c = EnElEquipo(p)
            Assert.Equal(128 + 50, CInt(c(87)))
            Assert.Equal(128 - 1, CInt(c(95)))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_ConfirmadoCargaYMandaLosValoresPorDefecto()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Lanzar(Sub() Programa.Apretar(F.BtnReset))
            Assert.Equal("Se cargará un archivo con valores de configuración por defecto", p.Mensaje())
            ' Declining leaves the configuration alone: byte 29 of a fresh unit stays 0, where the
            ' defaults put 75.
            p.Responder(False)
            p.Hacer(Sub() Assert.Equal(0, CInt(Programa.Forms.FrmPrincipal.Configuracion(29))))

            p.Lanzar(Sub() Programa.Tecla(F.BtnTecla, Keys.Z))
            ' The key Z leads to the same message; its text is read but not checked again.
            p.Mensaje()
            p.Responder(True)
            ' Copies the defaults as the program holds them, taken before leaving the screen.
            Dim enElPrograma = p.Ejecutar(Function() Programa.Forms.FrmPrincipal.Configuracion.ToArray())
            Dim c = EnElEquipo(p)
            p.Hacer(Sub() Assert.Equal("Archivo de configuración: Default 017", Programa.Forms.FrmPrincipal.LblConfiguracion.Text))
            ' Bytes 127-128 of the unit hold the sum the "B" frame carries.
            Assert.Equal(enElPrograma.Skip(1).Take(126), c.Skip(1).Take(126))
            ' Skip(1).Take(126) compared indices 1 to 126; six of those defaults are also checked
            ' by value here.
            Assert.Equal({90, 77, 75, 7, 116, 133}, {CInt(c(12)), CInt(c(13)), CInt(c(29)), CInt(c(61)), CInt(c(87)), CInt(c(102))})
        End Using
    End Sub

    <Fact>
    Public Sub Modo_TNSGYElBotonCambianElModoDelEquipo()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' The sequence starts from "Nafta", the mode a fresh unit shows after its first
            ' reading.
            p.Esperar(Function() F.LblStatus.Text = "Nafta", "el modo nafta")
            For Each paso In {(Keys.T, "Retraso"), (Keys.S, "Solicitud"), (Keys.G, "Gas"), (Keys.N, "Nafta")}
                p.Hacer(Sub() Programa.Tecla(F.BtnTecla, paso.Item1))
                p.Esperar(Function() F.LblStatus.Text = paso.Item2, paso.Item2, 10)
            Next
            ' A click on BtnTecla alone is answered with "Retraso" on this screen.
            p.Hacer(Sub() Programa.Apretar(F.BtnTecla))
            p.Esperar(Function() F.LblStatus.Text = "Retraso", "Retraso con el botón", 10)
        End Using
    End Sub

    <Fact>
    Public Sub Mapa_AbreElMapaYCierraEstaPantalla_QueElMapaVuelveAAbrir()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' M closes this screen as it opens the map, and the main window stays hidden.
            p.Hacer(Sub() Programa.Tecla(F.BtnTecla, Keys.M))
            p.Hacer(Sub()
                        Assert.True(Programa.Forms.FrmMapa.Visible)
                        Assert.False(Application.OpenForms.OfType(Of Nova.FrmInstalacion)().Any())
                        Assert.False(Programa.Forms.FrmPrincipal.Visible)
                    End Sub)
            p.Hacer(Sub() Programa.Apretar(Programa.Forms.FrmMapa.BtnInstalacion))
            ' F now refers to the installation screen reopened from the map, whose readings
            ' resume.
            p.Esperar(Function() F.LblStatus.Text = "Nafta", "las lecturas")
            p.Hacer(Sub()
                        Assert.False(Application.OpenForms.OfType(Of Nova.FrmMapa)().Any())
                        Assert.False(Programa.Forms.FrmPrincipal.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Salir_CierraDejaDeLeerYVuelveALaVentanaPrincipal()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Esperar(Function() F.LblStatus.Text = "Nafta", "las lecturas")
            ' Kept so the checks below look at the closed instance, not at whatever F returns
            ' later.
            Dim pantalla = p.Ejecutar(Function() F)
            p.Hacer(Sub() Programa.Apretar(pantalla.BtnSalir))
            ' After a second the copied readings must still match, since the closed screen asks
            ' for no more.
            Dim leido = p.Ejecutar(Function() Programa.Forms.FrmPrincipal.Parametros.ToArray())
            Thread.Sleep(1000)
            p.Hacer(Sub()
                        Assert.True(pantalla.IsDisposed)
                        Assert.Equal(leido, Programa.Forms.FrmPrincipal.Parametros)
                        Assert.True(Programa.Forms.FrmPrincipal.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Presion_FueraDe050A300_SeAcotaAlBorde()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        F.MTBPresion.Text = "020"
                        ' ToString(False, False) leaves out prompt and literal characters, keeping
                        ' only the digits.
                        Assert.Equal("050", F.MTBPresion.MaskedTextProvider.ToString(False, False))
                        ' The shown 050 goes with byte 30 and 300 with 180, as 150 goes with 90 in
                        ' the settings test: the byte is 0.6 of the pressure shown.
                        Assert.Equal(30, CInt(Programa.Forms.FrmPrincipal.Configuracion(12)))
                        F.MTBPresion.Text = "350"
                        Assert.Equal("300", F.MTBPresion.MaskedTextProvider.ToString(False, False))
                    End Sub)
            Assert.Equal(180, CInt(EnElEquipo(p)(12)))
        End Using
    End Sub

End Class
