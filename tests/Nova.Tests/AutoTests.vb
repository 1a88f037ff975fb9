''' <summary>The automatic calibration (FrmAuto), opened with F6 from the main window.</summary>
<Collection("Programa")>
Public Class AutoTests

    ''' <summary>What calibration asks for: pressure over the injectors shown (22 bit 0), the newer scales (61 bit 1), a 0-1 V lambda sensor (23).</summary>
    Private Shared Function Lista(i As Integer) As Byte
        Select Case i
            Case 22 : Return 1
            Case 23 : Return 1
            Case 61 : Return 2
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>Cargar (L) on the main window: the configuration and the program's default map (MapaBase from cell 2) go to the unit.</summary>
    Private Shared Sub Cargar(p As Programa, config As Func(Of Integer, Byte))
        PrincipalTests.Cargar(p, PrincipalTests.Nov("auto.nov", config, Function(i) If(i >= 2 AndAlso i <= 201, Nova.Globales.MapaBase(i - 1), CByte(0))))
        p.Esperar(Function() Programa.Forms.FrmPrincipal.LblConfiguracion.Text.EndsWith("auto.nov"), "la carga")
    End Sub

    ''' <summary>Answers a message that another follows at once, and returns the text of the next one.</summary>
    Private Shared Function Siguiente(p As Programa) As String
        Dim anterior = p.Ejecutar(Function() Programa.Forms.FrmMsg.Label1.Text)
        p.Hacer(Sub() Programa.Tecla(Programa.Forms.FrmMsg.BtnAceptar, Keys.Enter))
        Dim texto As String = Nothing
        p.Esperar(Function()
                      Dim m = Programa.Forms.FrmMsg
                      If m.Visible AndAlso m.Modal AndAlso m.Label1.Text <> anterior Then texto = m.Label1.Text
                      Return texto IsNot Nothing
                  End Function, "el mensaje siguiente")
        Return texto
    End Function

    ''' <summary>F6 and both confirmations; the calibration starts by itself a second later.</summary>
    Private Shared Sub Abrir(p As Programa)
        PrincipalTests.Tecla(p, Keys.F6)
        Assert.StartsWith("Antes de iniciar", p.Mensaje())
        Assert.StartsWith("Verifique que todos", Siguiente(p))
        p.Responder(True)
    End Sub

    Private Shared Sub EsperarPaso(p As Programa, paso As String, segundos As Integer)
        p.Esperar(Function() Programa.Forms.FrmAuto.LblGrpPasos.Text = paso, paso, segundos)
    End Sub

    Private Shared Sub TeclaAuto(p As Programa, k As Keys)
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmAuto.BtnSalir, k))
    End Sub

    Private Shared Sub EsperarMapa(p As Programa)
        p.Esperar(Function() Programa.Forms.FrmMapa.Visible AndAlso Not Programa.Forms.FrmAuto.Visible, "la pantalla del mapa")
    End Sub

    ''' <summary>From the map screen back to the main window (Esc), and Conectar (C) there: the program reads the unit again.</summary>
    Private Shared Sub LeerEquipo(p As Programa)
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmMapa.BtnSalir, Keys.Escape))
        p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible, "la ventana principal")
        PrincipalTests.Reconectar(p)
    End Sub

    <Fact>
    Public Sub Calibracion_LlegaAlPaso6_ConElMapaEscaladoYLaPresionMedida()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Cargar(p, AddressOf Lista)
            Abrir(p)
            EsperarPaso(p, "Paso 1", 30)
            p.Lanzar(Sub() Programa.Apretar(Programa.Forms.FrmAuto.BtnIniciar))
            EsperarPaso(p, "Paso 6", 400)
            Dim calibrado = p.Ejecutar(Function() CType(Programa.Forms.FrmPrincipal.Mapa.Clone(), Byte()))
            p.Hacer(Sub() Assert.Equal("Ajuste finalizado.", Programa.Forms.FrmAuto.LblDescripcionPaso.Text))
            TeclaAuto(p, Keys.Escape)
            EsperarMapa(p)
            LeerEquipo(p)
            p.Hacer(Sub()
                        Dim f = Programa.Forms.FrmPrincipal
                        ' 1.95 bar with the four gas injectors open, at 0.02 bar a step.
                        Assert.Equal(98, f.Configuracion(12))
                        ' Cells 11-200, the map's pulse columns (the map screen fills 1-10 from 11-20 when it opens),
                        ' hold what the calibration computed: the default map scaled by one factor. Cells near
                        ' 100 drift from it, as every scaling keeps them at 100 or more.
                        Dim celdas = Enumerable.Range(11, 190)
                        Assert.Equal(celdas.Select(Function(i) calibrado(i)), celdas.Select(Function(i) f.Mapa(i)))
                        Dim altas = celdas.Where(Function(i) Nova.Globales.MapaBase(i - 1) >= 120).ToList()
                        Dim k = altas.Sum(Function(i) CDbl(f.Mapa(i))) / altas.Sum(Function(i) CDbl(Nova.Globales.MapaBase(i - 1)))
                        Assert.NotEqual(1.0, k, 2)
                        For Each i In altas
                            Assert.InRange(CDbl(f.Mapa(i)), Nova.Globales.MapaBase(i - 1) * k - 1, Nova.Globales.MapaBase(i - 1) * k + 1)
                        Next
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SinPresionSobreLosInyectores_RechazaYSale()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Cargar(p, Function(i) If(i = 22, CByte(0), Lista(i)))
            Abrir(p)
            Assert.Equal("No es posible realizar la Auto Calibración si no está configurada la opción Ver Presión sobre los Inyectores en la pantalla Mapa.", p.Mensaje())
            p.Responder(True)
            EsperarMapa(p)
        End Using
    End Sub

    <Fact>
    Public Sub MotorParado_ElPaso1NoAvanza()
        Using e As New Equipo(0), p = PrincipalTests.Conectado()
            Cargar(p, AddressOf Lista)
            Abrir(p)
            EsperarPaso(p, "Paso 1", 30)
            ' Longer than the 70 good readings of 250 ms that step 1 takes with the engine idling. Its
            ' time limit (420 ticks) is not waited for here: with rpm under 500 each tick pauses 2 s.
            Thread.Sleep(20000)
            p.Hacer(Sub()
                        Dim f = Programa.Forms.FrmAuto
                        Assert.Equal("Paso 1", f.LblGrpPasos.Text)
                        Assert.Equal(f.PnlBaseTiempo.Width, f.PnlTiempo.Width)
                        Assert.Equal("0", f.LblRPM.Text)
                        Assert.Equal("Esperando rpm...", f.LblStatus.Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub EnGas_ElPaso1VenceYTerminaEnPaso0ConNafta()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Cargar(p, AddressOf Lista)
            Abrir(p)
            EsperarPaso(p, "Paso 1", 30)
            TeclaAuto(p, Keys.G)
            p.Esperar(Function() Programa.Forms.FrmAuto.LblStatus.Text = "Gas", "gas")
            ' Step 1 counts only in petrol; its time is up after 420 ticks of 250 ms, more as the readings hold it up.
            EsperarPaso(p, "Paso 0", 200)
            p.Esperar(Function() Programa.Forms.FrmAuto.LblStatus.Text = "Nafta", "nafta", 5)
            p.Hacer(Sub() Assert.Equal("Error. Reinicie la calibración.", Programa.Forms.FrmAuto.LblDescripcionPaso.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Salir_AntesDelFin_MandaLaPresionPorDefectoYVuelveAlMapa()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Cargar(p, AddressOf Lista)
            Abrir(p)
            EsperarPaso(p, "Paso 1", 30)
            TeclaAuto(p, Keys.Escape)
            EsperarMapa(p)
            LeerEquipo(p)
            p.Hacer(Sub() Assert.Equal(75, Programa.Forms.FrmPrincipal.Configuracion(12)))
        End Using
    End Sub

End Class
