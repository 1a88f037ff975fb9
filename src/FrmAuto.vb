Public Class FrmAuto

    'Limites de la autocalibracion
    Private Const RPM_MIN As Integer = 500
    ''' <summary>
    ''' rpm must be strictly between RPM_MIN and RPM_MAX; 500 and 1000 themselves fail. RPM_MAX is
    ''' also used as a 1000 ms sleep in EjecutoPaso5.
    ''' </summary>
    Private Const RPM_MAX As Integer = 1000
    Private Const TEMP_MIN As Integer = 50
    ''' <summary>
    ''' Bar limits. Steps compare them with pressure in hundredths of a bar.
    ''' </summary>
    Private Const PRES_MIN As Double = 1.65
    Private Const PRES_MAX As Double = 2.55
    Private Const MAP_MIN As Double = 0.26
    Private Const MAP_MAX As Double = 0.42
    'Cuentas para la transicion entre pasos
    Private Const CUENTAS_PASO_1 As Integer = 70
    ''' <summary>
    ''' Ticks of 250 ms that a step must collect, so 80 ticks is 20 s. CUENTAS_PASO_1 and
    ''' CUENTAS_PASO_5 also serve as checkbox Y coordinates, and CUENTAS_PASO_3 as a bar width in
    ''' Paso 1.
    ''' </summary>
    Private Const CUENTAS_PASO_2 As Integer = 80
    Private Const CUENTAS_PASO_3 As Integer = 60
    Private Const CUENTAS_PASO_4 As Integer = 50
    Private Const CUENTAS_PASO_5 As Integer = 100
    'Detecta el ciclo normal de la sonda
    Private Const LAMBDA_MEDIO_1V As Integer = 23
    ''' <summary>
    ''' Thresholds are compared with raw Parametros(7) bytes, shown as raw * 0.0196 V. 23 is about
    ''' 0.45 V and 130 about 2.55 V. LAMBDA_MEDIO_1V is also the index into Configuracion that
    ''' selects which threshold is used.
    ''' </summary>
    Private Const LAMBDA_MEDIO_5V As Integer = 130
    'Factor de cada TINY por pulso
    Private Const FACTOR_TINY As Integer = 30
    Private Const FACTOR_OX As Integer = 36
    'Variables de centinela
    Private IsOK As Boolean
    ''' <summary>
    ''' A single blink counter shared by all states. Each state wraps it at a different count, so
    ''' switching states can start the blink part-way through its cycle.
    ''' </summary>
    Private Blinking As Byte
    Private Intentos As Byte
    ''' <summary>
    ''' 1 to 5 are running steps driven by Timer2_Tick, 0 is stopped after an error, and 6 is
    ''' finished. Salir keeps the saved calibration only when this is 6.
    ''' </summary>
    Private Paso As Byte
    Public ContadorPobre As Byte
    Public ContadorRico As Byte
    ''' <summary>
    ''' Set only in ArrancoPaso1 from a Configuracion value of 1 or 2. Any other value keeps the
    ''' previous threshold, and with 0 every sample counts as rich.
    ''' </summary>
    Private LambdaMedio As Byte
    Private Tamaño As Size = New Size(200, 20)
    'Variables para trabajar con arreglos
    Private MapaRespaldo(256) As Single
    ''' <summary>
    ''' Sample buffers indexed by ContadorOK from 1. Index 0 receives writes made after a counter
    ''' reset. A step uses at most 100 entries.
    ''' </summary>
    Public RpmPr(180) As Short
    Public TInyPr(180) As Short
    Public Ox1Pr(180) As Short
    Public PresPr(180) As Short
    Public PromedioRpm As Double
    Public PromedioTIny As Double
    Public PromedioOx1 As Double
    Public PromedioPres As Double
    Private ContadorOK As Short
    Private ContadorFail As Short
    Private ContadorPres As Short
    Private Ciclos As Short
    ''' <summary>
    ''' Percent weights for the map blend, set in ArrancoPaso1 (normal) and ArrancoPaso5 (fine).
    ''' </summary>
    Public Atenuacion As Double
    Public RelacionTinyOx As Double

    ''' <summary>
    ''' This form's polling stops before FrmMapa's timer restarts, so the two forms never poll at
    ''' once.
    ''' </summary>
    Private Sub FrmAuto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Paro el timer
        Timer1.Stop()
        Timer2.Stop()
        'Muestro la pantalla principal
        FrmMapa.Show()
        FrmPrincipal.Hide()
        FrmMapa.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Two confirmations are required. Cancelling either one exits through Salir, which writes the
    ''' default calibration because Paso is still 0. Timer3 starts ArrancoPaso1 a second later.
    ''' </summary>
    Private Sub FrmAuto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Limpio los valores
        LblRPM.Text = "0"
        LblTempGas.Text = "0"
        LblTempRed.Text = "0"
        LblInyGas.Text = "0"
        LblInyNafta.Text = "0"
        LblPress.Text = "0"
        LblMAP.Text = "0"
        LblOx1.Text = "0"
        LblOx2.Text = "0"
        PnlTiempo.Visible = False
        PnlBaseTiempo.Visible = False
        GrpPasos.Visible = False
        ' Forces a repaint before the modal dialog blocks the thread.
        Update()
        'Muestro el mensaje de previo
        FrmPrincipal.Hide()
        FrmPrincipal.Mensaje = "Antes de iniciar, controle el correcto funcionamiento del motor con gasolina y que no tenga averías guardadas en la unidad de mando original del vehículo."
        Dim Respuesta As System.Windows.Forms.DialogResult = FrmMsg.ShowDialog()
        CargoConfiguracion()
        Update()
        If Respuesta = System.Windows.Forms.DialogResult.OK Then
            FrmPrincipal.Mensaje = "Verifique que todos los accesorios eléctricos se encuentren apagados (climatizador, luces, audio, etc.)"
            If FrmMsg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                Timer3.Start()
            Else
                [Salir]()
            End If
        Else
            [Salir]()
        End If
        'Selecciono el boton salir
        BtnSalir.Select()
    End Sub

    ''' <summary>
    ''' Scales the working map by Valor percent and sends it with ActualizoMapa. The result is
    ''' written back to MapaRespaldo, so successive calls compound. An entry of 150 scaled by 110
    ''' becomes 165, and a second call with 110 makes it 181.5. Valor is clamped to 0..255 and each
    ''' entry to 100..255.
    ''' </summary>
    Private Sub AjustarMapa(ByVal Valor As Double)
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de modificar el mapa, comprime o extiende el mismo
        'Requisitos 
        '           Forms:FrmPrincipal
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim i As Byte
        Dim Auxiliar As Single

        'Pongo el valor en condiciones
        If Valor > 255 Then
            Valor = 255
        End If
        If Valor < 0 Then
            Valor = 0
        End If
        'Ajusto los valores del mapa
        With FrmPrincipal
            For i = 1 To 200
                'Traigo el valor que guarde; lo uso por si aumento y decremento
                Auxiliar = MapaRespaldo(i)
                'Hago el factor multiplicador
                Auxiliar = Auxiliar * Valor
                Auxiliar = Auxiliar / 100
                If Auxiliar > 255 Then
                    Auxiliar = 255
                End If
                ' The floor applies on every call, so even a 100% call lifts entries below 100 up
                ' to 100.
                If Auxiliar < 100 Then
                    Auxiliar = 100
                End If
                MapaRespaldo(i) = Auxiliar
                .Mapa(i) = Auxiliar
            Next
        End With
        'Actualizo el mapa
        ActualizoMapa()
    End Sub

    Private Sub BtnSalir_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnSalir.KeyDown
        TeclaRapida(e.KeyCode)
    End Sub

    Private Sub BtnSalir_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnSalir.MouseDown
        Salir()
    End Sub

    ''' <summary>
    ''' Refreshes the live panel from the 32 Parametros bytes of the last reply. Timer2_Tick reads
    ''' several of these labels back as numbers.
    ''' </summary>
    Private Sub Muestro()
        Dim Tiempo As Byte
        Dim Valor As Integer = 0
        Dim Valor2 As Integer = 0
        Dim Numero As Double = 0
        Dim Color As Color
        Dim Color2 As Color
        With FrmPrincipal
            '--- Datos N
            Valor = (.Parametros(1) * 255) + .Parametros(2)          'Rotacion
            Valor = Valor
            Select Case Valor
                Case 0 To 119
                    LblRPM.Text = "0"
                Case 120 To 9999
                    LblRPM.Text = Valor
                Case Else
                    LblRPM.Text = "9999"
            End Select
            ' Piecewise conversion of the raw byte. Raw 21 gives 88 (below 22, anything computing
            ' above 110 is capped at 110). Raw 22 to 53 gives 108 minus raw, so 22 gives 86. Raw
            ' 54 gives 54 and raw 255 gives -26. Mostrar holds two more copies of this formula,
            ' which must be kept in step.
            Tiempo = .Parametros(3)                                 'Temp.Gas
            Select Case Tiempo
                Case 0 To 21
                    Valor2 = 137 - (Tiempo * 137 / 59)
                    If Valor2 > 110 Then
                        LblTempGas.Text = 110
                    Else
                        LblTempGas.Text = Valor2
                    End If
                Case 22 To 53
                    LblTempGas.Text = CInt(108 - (Tiempo * 108 / 108))
                Case Else
                    Valor2 = 76 - (Tiempo * 76 / 189)
                    If Valor2 < -40 Then
                        LblTempGas.Text = -40
                    Else
                        LblTempGas.Text = Valor2
                    End If
            End Select
            Tiempo = .Parametros(4)                                 'Temp.Red
            Select Case Tiempo
                Case 0 To 21
                    Valor2 = 137 - (Tiempo * 137 / 59)
                    If Valor2 > 110 Then
                        LblTempRed.Text = 110
                    Else
                        LblTempRed.Text = Valor2
                    End If
                Case 22 To 53
                    LblTempRed.Text = CInt(108 - (Tiempo * 108 / 108))
                Case Else
                    Valor2 = 76 - (Tiempo * 76 / 189)
                    If Valor2 < -40 Then
                        LblTempRed.Text = -40
                    Else
                        LblTempRed.Text = Valor2
                    End If
            End Select
            ' Bit 1 of Configuracion(61) chooses the pressure scale. Clear: raw * 1.67 / 100, so
            ' 100 gives 1.67 bar. Set: raw * 0.02, so 100 gives 2.00 bar. ArrancoPaso1 requires
            ' the bit to be set, so calibration always uses the 0.02 scale.
            Tiempo = .Configuracion(61)
            If (Tiempo And &H2) = 0 Then
                'Muestro la presion relativa
                LblPress.Text = Format((.Parametros(5) * 1.67 / 100), "fixed")
                'Disparo calculo del MAP
                If .Configuracion(16) <> 0 Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) / 100 + 0.1, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            Else
                LblPress.Text = Format(.Parametros(5) * 0.02, "fixed")
                'Disparo calculo del MAP
                If .Configuracion(16) <> 0 Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) * 0.02, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            End If
            ' Configuracion(23) selects the sensor palette. With 1, green to red spans 0 to 1.00
            ' V. With 2, the colour stays green up to 2.00 V and ramps to red by 3.00 V.
            Tiempo = .Configuracion(LAMBDA_MEDIO_1V)
            'Verifico si hay sondas Lambda
            LblOx1.Text = Format(.Parametros(7) * 0.0196, "fixed")                   'Ox1
            LblOx2.Text = Format(.Parametros(8) * 0.0196, "fixed")                   'Ox2
            Select Case Tiempo
                Case 1
                    Numero = LblOx1.Text
                    Numero *= 100
                    If Numero > 255 Then
                        Numero = 255
                    End If
                    ' Numero is capped at 255 above, so it fits the Byte. 0 to 50 ramps green to
                    ' yellow (50 * 5.1 = 255), and 51 to 100 ramps yellow to red.
                    Tiempo = Numero
                    Select Case Tiempo
                        Case 0 To 50
                            Color = Color.FromArgb((Tiempo * 5.1), 255, 0)
                        Case 51 To 100
                            Color = Color.FromArgb(255, 255 - ((Tiempo - 50) * 5.1), 0)
                        Case Else
                            Color = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx1.BackColor = Color
                    'Ahora voy con la otra
                    Numero = LblOx2.Text
                    Numero *= 100
                    If Numero > 255 Then
                        Numero = 255
                    End If
                    Tiempo = Numero
                    Select Case Tiempo
                        Case 0 To 50
                            Color2 = Color.FromArgb((Tiempo * 5.1), 255, 0)
                        Case 51 To 100
                            Color2 = Color.FromArgb(255, 255 - ((Tiempo - 50) * 5.1), 0)
                        Case Else
                            Color2 = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx2.BackColor = Color2
                Case 2
                    Numero = LblOx1.Text
                    Numero = CInt(Numero * 100)
                    If Numero > 500 Then
                        Numero = 500
                    End If
                    Select Case Numero
                        Case 0 To 200
                            Color = Color.FromArgb(0, 255, 0)
                        Case 201 To 250
                            Numero -= 200
                            Color = Color.FromArgb((Numero * 5.1), 255, 0)
                        Case 251 To 300
                            Numero -= 200
                            Color = Color.FromArgb(255, 255 - ((Numero - 50) * 5.1), 0)
                        Case Else
                            Color = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx1.BackColor = Color
                    'Ahora con la otra
                    Numero = LblOx2.Text
                    Numero = CInt(Numero * 100)
                    If Numero > 500 Then
                        Numero = 500
                    End If
                    Select Case Numero
                        Case 0 To 200
                            Color2 = Color.FromArgb(0, 255, 0)
                        Case 201 To 250
                            Numero -= 200
                            Color2 = Color.FromArgb((Numero * 5.1), 255, 0)
                        Case 251 To 300
                            Numero -= 200
                            Color2 = Color.FromArgb(255, 255 - ((Numero - 50) * 5.1), 0)
                        Case Else
                            Color2 = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx2.BackColor = Color2
            End Select
            ' The low 5 bits of Parametros(10) are the controller state code used throughout. Bit
            ' 7 is the OBD flag.
            Tiempo = .Parametros(10)
            Tiempo = Tiempo And &H1F
            'Proceso los estados de la inyeccion
            If LblRPM.Text = "0" Then
                PBNafta.Visible = False
                PBGas.Visible = False
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False
            Else
                Select Case Tiempo
                    Case 1, 10
                        PBNafta.Visible = True
                        PBRes.Visible = False
                        PB1_4.Visible = False
                        PB2_4.Visible = False
                        PB3_4.Visible = False
                        PB4_4.Visible = False
                    Case 13
                        PBNafta.Visible = True
                        PBGas.Visible = False
                    Case Else
                        ' Configuracion(17) sets the gauge direction. With 1 a lower reading is
                        ' fuller and thresholds 21, 20, 19, 18 must ascend in that order. With 2
                        ' the order is reversed. With 0 or 3 the gauge is left unchanged.
                        Select Case .Configuracion(17)
                            Case 0
                            Case 3
                            Case 1
                                Select Case .Parametros(9)                           '% Llenado Gas
                                    Case 0 To .Configuracion(21)                     '3/4
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = True
                                        PB3_4.Visible = True
                                        PB4_4.Visible = True
                                    Case .Configuracion(21) + 1 To .Configuracion(20)'2/4
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = True
                                        PB3_4.Visible = True
                                        PB4_4.Visible = False
                                    Case .Configuracion(20) + 1 To .Configuracion(19)'1/4
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = True
                                        PB3_4.Visible = False
                                        PB4_4.Visible = False
                                    Case .Configuracion(19) + 1 To .Configuracion(18)'Reserva
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = False
                                        PB3_4.Visible = False
                                        PB4_4.Visible = False
                                    Case Else                                        'Vacio
                                        PBRes.Visible = True
                                        PB1_4.Visible = False
                                        PB2_4.Visible = False
                                        PB3_4.Visible = False
                                        PB4_4.Visible = False
                                End Select
                            Case 2
                                Select Case .Parametros(9)                           '% Llenado Gas
                                    Case 0 To .Configuracion(18)                     'Vacio
                                        PBRes.Visible = True
                                        PB1_4.Visible = False
                                        PB2_4.Visible = False
                                        PB3_4.Visible = False
                                        PB4_4.Visible = False
                                    Case .Configuracion(18) + 1 To .Configuracion(19)'Reserva
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = False
                                        PB3_4.Visible = False
                                        PB4_4.Visible = False
                                    Case .Configuracion(19) + 1 To .Configuracion(20)'1/4
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = True
                                        PB3_4.Visible = False
                                        PB4_4.Visible = False
                                    Case .Configuracion(20) + 1 To .Configuracion(21)'2/4
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = True
                                        PB3_4.Visible = True
                                        PB4_4.Visible = False
                                    Case Else                                        '3/4
                                        PBRes.Visible = False
                                        PB1_4.Visible = True
                                        PB2_4.Visible = True
                                        PB3_4.Visible = True
                                        PB4_4.Visible = True
                                End Select
                        End Select
                End Select
            End If
            Tiempo = .Parametros(11)                        'Estado de la bomba
            Tiempo = .Parametros(12)                        'Estado de Inyeccion
            ' Raw pulse divided by 125 gives ms, so 500 is 4.00 ms.
            Valor = (.Parametros(13) * 255) + .Parametros(14) 'Tiny Nafta
            LblInyNafta.Text = Format(Valor / 125, "fixed")
            Valor = (.Parametros(15) * 255) + .Parametros(16) 'Tiny Gas
            LblInyGas.Text = Format(Valor / 125, "fixed")
            Tiempo = .Parametros(10)
            Tiempo = Tiempo And &H1F
            Select Case Tiempo
                Case 1                             'Nafta
                    'Hago blinking del flag de nafta
                    If LblRPM.Text = "0" Then
                        PBNafta.Visible = False
                        LblStatus.ForeColor = Color.White
                        LblStatus.Text = "Esperando rpm..."
                    Else
                        PBNafta.Visible = True
                        LblStatus.ForeColor = Color.Red
                        LblStatus.Text = "Nafta"
                    End If
                    PBGas.Visible = False
                Case 2
                    If LblRPM.Text = "0" Then
                        PBNafta.Visible = False
                        LblStatus.ForeColor = Color.White
                        LblStatus.Text = "Esperando rpm..."
                    Else
                        PBNafta.Visible = True
                        ' Blink periods in Timer1 ticks: state 2 is 12 ticks with 5 on, state 3 is
                        ' 10 with 4 on, state 4 is 8 with 3 on, and states 5 and 13 are 6 with 2
                        ' on.
                        If Blinking > 10 Then
                            Blinking = 0
                        Else
                            Blinking += 1
                        End If
                        If Blinking < 5 Then
                            PBGas.Visible = True
                        Else
                            PBGas.Visible = False
                        End If
                        LblStatus.ForeColor = Color.Red
                        LblStatus.Text = "Retraso"
                    End If
                Case 3                   'Solicitud de Gas
                    PBNafta.Visible = True
                    If Blinking > 8 Then
                        Blinking = 0
                    Else
                        Blinking += 1
                    End If
                    If Blinking < 4 Then
                        PBGas.Visible = True
                    Else
                        PBGas.Visible = False
                    End If
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Solicitud"
                Case 4                                 'Conmutando Nafta->Gas
                    PBNafta.Visible = True
                    If Blinking > 6 Then
                        Blinking = 0
                    Else
                        Blinking += 1
                    End If
                    If Blinking < 3 Then
                        PBGas.Visible = True
                    Else
                        PBGas.Visible = False
                    End If
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Conmutando"
                Case 5                 'Cambiando
                    If Blinking > 4 Then
                        Blinking = 0
                    Else
                        Blinking += 1
                    End If
                    If Blinking < 2 Then
                        PBGas.Visible = True
                    Else
                        PBGas.Visible = False
                    End If
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Cambio"
                Case 6      'Gas
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Color.DarkTurquoise
                    LblStatus.Text = "Gas"
                Case 7       'Aporte
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Aporte"
                Case 8                                               'Retorno
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Retorno"
                Case 9
                    LblStatus.ForeColor = Color.Orange
                    LblStatus.Text = "Inyección Continua"
                Case 10
                    LblStatus.ForeColor = Color.Goldenrod
                    LblStatus.Text = "Avería"
                    LblStatus.Visible = True
                Case 11
                    LblStatus.ForeColor = Color.White
                    LblStatus.Text = "Emergencia"
                    LblStatus.Visible = True
                Case 13
                    LblStatus.ForeColor = Color.Red
                    LblStatus.Text = "Presión baja"
                    LblStatus.Visible = True
                    'Hago el Blinking
                    If Blinking > 4 Then
                        Blinking = 0
                    Else
                        Blinking += 1
                    End If
                    If Blinking < 2 Then
                        PBRes.Visible = False
                        PB1_4.Visible = True
                        PB2_4.Visible = True
                        PB3_4.Visible = True
                        PB4_4.Visible = True
                    Else
                        PBRes.Visible = True
                        PB1_4.Visible = False
                        PB2_4.Visible = False
                        PB3_4.Visible = False
                        PB4_4.Visible = False
                    End If
            End Select
            'Verifico si hay OBD II
            Tiempo = .Parametros(10) And CInt(128)
            If Tiempo = 0 Then
                LblOBD.Text = "OFF"
            Else
                LblOBD.Text = "ON"
            End If
        End With
    End Sub

    ''' <summary>
    ''' Polls the controller with "E". A reply whose byte 0 echoes 'E' supplies bytes 1 to 32. Byte
    ''' 0 equal to 0, or an exception such as a short buffer, counts as a failure. Any other first
    ''' byte is ignored and still counts as success. Nothing is polled while the window is not in
    ''' the Normal state.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Pregunto si la pantalla debe estar activa
        With FrmPrincipal
            If WindowState = FormWindowState.Normal Then
                'Me traigo los datos
                If .Conectado Then
                    .Mensaje = "E"
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    If .IsOk Then
                        .Buffer = .ComA.ReciboMensaje(.Mensaje)
                        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                        'Verifico que lo recibido sea correcto
                        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                        Try
                            Select Case .Buffer(0)
                                Case 0
                                    'Area de errores de programacion
                                    .IsOk = False
                                Case Asc(.Mensaje)
                                    'Cargo los datos
                                    For k As Integer = 1 To 32
                                        .Parametros(k) = .Buffer(k)
                                    Next
                                    Mostrar()
                                    Muestro()
                                    If .Conectado = False Then
                                        .MostrarConectado()
                                        .Conectado = True
                                    End If
                                Case Else
                            End Select
                        Catch ex As Exception
                            'Area de errores de programacion
                            .IsOk = False
                        End Try
                    Else
                        .IsOk = False
                    End If
                    If Not .IsOk Then
                        Intentos += 1
                    Else
                        Intentos = 0
                    End If
                    ' The sixth consecutive failure shows "Desconectado". Intentos is held at 5,
                    ' so every further failure repeats this, and one good reply resets it.
                    If Intentos > 5 Then
                        'Desconectar, fallo de comunicacion
                        Intentos = 5
                        LblStatus.Visible = True
                        LblStatus.ForeColor = Color.GreenYellow
                        LblStatus.Text = "Desconectado"
                        LimpioValores()
                        .MostrarDesconectado()
                    End If
                Else
                    'Desconectar, fallo de comunicacion
                    LblStatus.Visible = True
                    LblStatus.ForeColor = Color.GreenYellow
                    LblStatus.Text = "Desconectado"
                    .MostrarDesconectado()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the step panel rows A to D for the current step. Nothing is shown in steps 0 and 6.
    ''' </summary>
    Private Sub Mostrar()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de mostrar en pantalla los datos
        'Requisitos 
        '           Forms:FrmPrincipal
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Tiempo As Byte
        Dim Valor As Integer = 0
        Dim Valor2 As Integer = 0
        With FrmPrincipal
            Select Case Paso
                Case 1
                    '--- Datos N
                    Valor = (.Parametros(1) * 255) + .Parametros(2)          'RPM
                    Valor = Valor
                    Select Case Valor
                        Case 0 To 119
                            LblA.Text = "0"
                        Case 120 To 9999
                            LblA.Text = Valor
                        Case Else
                            LblA.Text = "9999"
                    End Select
                    Tiempo = .Parametros(4)                                 'Temp.Red
                    Select Case Tiempo
                        Case 0 To 21
                            Valor2 = 137 - (Tiempo * 137 / 59)
                            If Valor2 > 110 Then
                                LblB.Text = 110
                            Else
                                LblB.Text = Valor2
                            End If
                        Case 22 To 53
                            LblB.Text = CInt(108 - (Tiempo * 108 / 108))
                        Case Else
                            Valor2 = 76 - (Tiempo * 76 / 189)
                            If Valor2 < -40 Then
                                LblB.Text = -40
                            Else
                                LblB.Text = Valor2
                            End If
                    End Select
                    ' Always uses the 0.02 scale, which matches the precondition checked in
                    ' ArrancoPaso1.
                    LblC.Text = Format(.Parametros(5) * 0.02, "fixed")        'Presion Distribucion gas
                    LblD.Text = Format(.Parametros(6) * 0.02, "fixed")     'MAP
                Case 2
                    Valor = (.Parametros(1) * 255) + .Parametros(2)          'RPM
                    Valor = Valor
                    Select Case Valor
                        Case 0 To 119
                            LblA.Text = "0"
                        Case 120 To 9999
                            LblA.Text = Valor
                        Case Else
                            LblA.Text = "9999"
                    End Select
                    Valor = (.Parametros(13) * 255) + .Parametros(14) 'Tiny Nafta
                    LblB.Text = Format(Valor / 125, "fixed")
                    LblC.Text = Format(.Parametros(7) * 0.0196, "fixed")         'Oxig1
                Case 3
                    Valor = (.Parametros(13) * 255) + .Parametros(14)        'Tiny Nafta
                    LblA.Text = Format(Valor / 125, "fixed")
                    Valor = (.Parametros(17) * 255) + .Parametros(18)        'Tiny Nafta+25
                    LblB.Text = Format(Valor / 125, "fixed")
                    Valor = (.Parametros(19) * 255) + .Parametros(20)        'Tiny Nafta-25
                    LblC.Text = Format(Valor / 125, "fixed")
                    Valor = (.Parametros(21) * 255) + .Parametros(22)        'Tiny Gas
                    LblD.Text = Format(Valor / 125, "fixed")
                Case 4
                    Valor = (.Parametros(1) * 255) + .Parametros(2)          'RPM
                    Valor = Valor
                    Select Case Valor
                        Case 0 To 119
                            LblA.Text = "0"
                        Case 120 To 9999
                            LblA.Text = Valor
                        Case Else
                            LblA.Text = "9999"
                    End Select
                    Valor = (.Parametros(13) * 255) + .Parametros(14)        'Tiny Nafta
                    LblB.Text = Format(Valor / 125, "fixed")
                    LblC.Text = Format(.Parametros(7) * 0.0196, "fixed")         'Oxig1
                Case 5
                    Valor = (.Parametros(13) * 255) + .Parametros(14)        'Tiny Nafta
                    LblA.Text = Format(Valor / 125, "fixed")
                    Valor = (.Parametros(17) * 255) + .Parametros(18)        'Tiny Nafta+25
                    LblB.Text = Format(Valor / 125, "fixed")
                    Valor = (.Parametros(19) * 255) + .Parametros(20)        'Tiny Nafta-25
                    LblC.Text = Format(Valor / 125, "fixed")
                    Valor = (.Parametros(21) * 255) + .Parametros(22)        'Tiny Gas
                    LblD.Text = Format(Valor / 125, "fixed")
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Blanks the live panel after a disconnect. Timer2_Tick reads these labels, so running steps
    ''' then see zeros.
    ''' </summary>
    Private Sub LimpioValores()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de mostrar en blanco los valores
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        LblRPM.Text = "0"
        LblTempGas.Text = "0"
        LblTempRed.Text = "0"
        LblPress.Text = "0,00"
        LblMAP.Text = "0,00"
        LblOx1.Text = "0,00"
        LblOx2.Text = "0,00"
        PBRes.Visible = False
        PB1_4.Visible = False
        PB2_4.Visible = False
        PB3_4.Visible = False
        PB4_4.Visible = False
        PBNafta.Visible = False
        PBGas.Visible = False
        'Limpio el resto de los datos
        LblInyNafta.Text = "0,00"
        LblInyGas.Text = "0,00"
    End Sub

#Region "Uso de teclas rapidas"
    ''' <summary>
    ''' The key goes through the same shortcut table as the other buttons.
    ''' </summary>
    Private Sub BtnTecla_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnTecla.KeyUp
        TeclaRapida(e.KeyCode)
    End Sub

    Private Sub BtnTecla_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnTecla.MouseDown
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Proceso la tecla en el boton
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        Dim Tecla, Flancos As Byte
        Dim Orden As Byte = 0
        Tecla = FrmPrincipal.Parametros(10)                     'Leo la tecla
        Tecla = Tecla And CInt(&H1F)
        'Verifico cual debo mandar y como
        If Tecla < 6 Then Tecla += 1
        'Verifico cual debo revertir
        If Tecla = 8 Then Tecla = 1
        ' Maps the current state to the one to send. States 0 to 4 advance by one, 5 sends 8, and
        ' 8 sends 1. The order matters: checking 6 before 8 would turn 5 into 1.
        If Tecla = 6 Then Tecla = 8
        Flancos = FrmPrincipal.Parametros(30)                   'Leo flancos 
        ' Polling stops while SubTarea uses the link, so a poll never interleaves with the
        ' command.
        Timer1.Stop()
        FrmInstalacion.SubTarea(Tecla, Flancos, Orden)
        Timer1.Start()
    End Sub

    Private Sub Nafta()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de elegir naftear
        'Requisitos 
        '           Forms:FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        FrmInstalacion.Nafta()
    End Sub

    Private Sub Solicitud()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de elegir solicitud
        'Requisitos 
        '           Forms:FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        FrmInstalacion.Solicitud()
    End Sub

    Private Sub Gas()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de elegir gasificar
        'Requisitos 
        '           Forms:FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        FrmInstalacion.Gas()
    End Sub

    Private Sub TeclaRapida(ByVal TeclaPresionada As Object)
        Dim Tecla, Flancos As Byte
        Dim Orden As Byte = 0
        Tecla = FrmPrincipal.Parametros(10)             'Leo la tecla
        Tecla = Tecla And CInt(&H1F)
        'Verifico cual debo mandar y como
        If Tecla < 6 Then Tecla += 1
        'Verifico cual debo revertir
        If Tecla = 8 Then Tecla = 1
        If Tecla = 6 Then Tecla = 8
        Select Case TeclaPresionada
            Case Keys.Escape
                [Salir]()
            Case Keys.I
                ArrancoPaso1()
            Case Keys.T
                Flancos = FrmPrincipal.Parametros(30)           'Leo flancos 
                FrmInstalacion.SubTarea(Tecla, Flancos, Orden)
            Case Keys.S
                FrmInstalacion.Solicitud()
            Case Keys.N
                FrmInstalacion.Nafta()
            Case Keys.G
                FrmInstalacion.Gas()
            Case Keys.P
                Select Case Paso
                    Case 1
                        ' Sets the count to one below the target, so the next valid tick completes
                        ' the step. Averages then include buffer entries not written in this step.
                        ' Step 5 is not covered.
                        ContadorOK = CUENTAS_PASO_1 - 1
                    Case 2
                        ContadorOK = CUENTAS_PASO_2 - 1
                    Case 3
                        ContadorOK = CUENTAS_PASO_3 - 1
                    Case 4
                        ContadorOK = CUENTAS_PASO_4 - 1
                    Case Else
                        'Nada
                End Select
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' When the step is not 6, a default calibration pressure is written and the same bits as a
    ''' successful run are set before closing. Either way the timers stop, and FormClosing hands
    ''' control back to FrmMapa.
    ''' </summary>
    Private Sub [Salir]()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de cerrar la pantalla
        'Requisitos 
        '           Forms:FrmPrincipal
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        'Almaceno los datos de calibracion (si los hay)
        If Paso <> 6 Then
            'Al salir de esta manera nunca los deje listos
            FrmPrincipal.Configuracion(12) = 75 'Default
            ' The same bits a successful run sets, so the controller ends in the same mode either
            ' way.
            FrmPrincipal.Configuracion(22) = FrmPrincipal.Configuracion(22) Or &H2 'Activo PS
            FrmPrincipal.Configuracion(61) = FrmPrincipal.Configuracion(61) Or &H4 'Activo MAP
            ActualizoConfiguracion()
        End If
        'Paro los timers
        Cursor = Cursors.WaitCursor
        Timer1.Stop()
        Timer2.Stop()
        Timer3.Stop()
        Close()
    End Sub

    Private Sub ArrancoPaso0()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de detener la autocalibracion por error en la programacion
        'Requisitos 
        '           Forms:FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        'Muestro el cartel
        LblGrpPasos.Text = "Paso 0"
        LblDescripcionPaso.Text = "Error. Reinicie la calibración."
        'Oculto los paneles
        CkbA.Visible = False
        LblA.Visible = False
        LblNA.Visible = False
        CkbB.Visible = False
        LblB.Visible = False
        LblNB.Visible = False
        CkbC.Visible = False
        LblC.Visible = False
        LblNC.Visible = False
        CkbD.Visible = False
        LblD.Visible = False
        LblND.Visible = False
        LblTIny.Visible = False
        LblPorcentajeRico.Visible = False
        'Limpio el tiempo
        Tamaño = PnlBaseTiempo.Size
        PnlTiempo.Size = Tamaño
        GrpPasos.Refresh()
        'Seteo las variables de control
        Paso = 0
        'Me aseguro de dejarlo en nafta
        Nafta()
        ContadorOK = 0
        ContadorFail = 0
        Timer2.Stop()
        BtnIniciar.Select()
    End Sub

    ''' <summary>
    ''' Returns False, leaving Paso unchanged, when a precondition fails. Timer3_Tick stores the
    ''' result in IsOK. On success it resets counters and the map, requests gas and then petrol, and
    ''' starts sampling.
    ''' </summary>
    Private Function ArrancoPaso1() As Object
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de arrancar los mensajes, controles y demases
        'Requisitos 
        '           Forms:FrmPrincipal, FrmInstalacion
        'Retorno    Boolean con el éxito o fracaso de la misma
        '-----------------------------------------------------------------------------------
        Dim Temp As Byte
        With FrmPrincipal
            'Verifico si hay inyectores
            If .Identificacion(2) = 80 Then
                Temp = .Configuracion(25)
                If (Temp And &H1) = 1 Then
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                    .Mensaje = "No es posible realizar la Auto Calibración si la entrada Lambda1 no está conectada al sensor de oxígeno 1."
                    FrmMsg.ShowDialog()
                    Return False
                End If
            End If
            Temp = .Configuracion(61)
            If (Temp And &H2) = 0 Then
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                .Mensaje = "No es posible realizar la Auto Calibración si no se utiliza una configuración basada en el archivo Default 013 o posterior."
                FrmMsg.ShowDialog()
                Return False
            Else
                'Tiene la proteccion del Manifold en ON?
                Temp = .Configuracion(22)
                If (Temp And &H1) = 0 Then
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                    .Mensaje = "No es posible realizar la Auto Calibración si no está configurada la opción Ver Presión sobre los Inyectores en la pantalla Mapa."
                    FrmMsg.ShowDialog()
                    Return False
                Else
                    LblPresGasN.Text = "Pres. Iny. [bar]"
                    If (Temp And &H2) = 0 Then
                        Temp = Temp Or &H2                                     'Forzo a activo 
                        .Configuracion(22) = Temp
                        ActualizoConfiguracion()
                    End If
                    ' This value reaches the controller only if an ActualizoConfiguracion call
                    ' follows. When both bits below are already set, it stays in memory until the
                    ' next send, which happens in EjecutoPaso3.
                    .Configuracion(12) = 40                                    'Fijo la pre manifold en 2,5 PS
                    Temp = .Configuracion(61)
                    If (Temp And &H4) = 0 Then
                        Temp = Temp Or &H4
                        .Configuracion(61) = Temp
                        ActualizoConfiguracion()
                    End If
                    'Monitoreo la sonda Lambda y busco que sea la primera
                    Temp = .Configuracion(LAMBDA_MEDIO_1V)
                    Select Case Temp
                        Case 1
                            LambdaMedio = LAMBDA_MEDIO_1V
                        Case 2
                            LambdaMedio = LAMBDA_MEDIO_5V
                    End Select
                    'Cargo valores
                    Atenuacion = .AtenuacionNormal
                    If Atenuacion = 0 Then Atenuacion = 55              'En el caso que este en cero
                    Dim RestoTiny As Double = 100 - Atenuacion
                    RelacionTinyOx = .RelacionTinyOxByte
                    If RelacionTinyOx = 0 Then RelacionTinyOx = 70      'En el caso que este en cero
                    ' With Atenuacion 55 and a relation byte of 70, RestoTiny is 45 and
                    ' RelacionTinyOx is 45 * 70 / 100 = 31.5. That leaves 13.5 for the lambda
                    ' term, and the three weights add up to 100.
                    RelacionTinyOx = (RestoTiny * RelacionTinyOx) / 100 'Calculo la atenuacion de Ti
                    'Ajusto el mapa
                    For Temp = 1 To 200
                        .Mapa(Temp + 1) = MapaBase(Temp)
                        MapaRespaldo(Temp + 1) = MapaBase(Temp)
                    Next
                    LblGrpPasos.Text = "Paso 1"
                    LblDescripcionPaso.Text = "Verificando condiciones iniciales..."
                    ' The Y coordinate equals CUENTAS_PASO_1 (70). Changing that constant also
                    ' moves this checkbox, and CkbB is positioned the same way by CUENTAS_PASO_5.
                    CkbA.Location = New Point(35, CUENTAS_PASO_1)
                    CkbA.Visible = True
                    'RPM
                    CkbA.Text = "Vueltas [rpm]"
                    CkbA.ForeColor = Color.DarkGray
                    CkbA.Checked = False
                    LblA.Location = New Point(180, 65)
                    LblA.Visible = True
                    LblA.Text = "0"
                    LblNA.Visible = True
                    LblNA.Text = RPM_MIN & "-" & RPM_MAX
                    'Temp. Red
                    CkbB.Location = New Point(35, CUENTAS_PASO_5)
                    CkbB.Visible = True
                    CkbB.Text = "Temp. Red [ºC]"
                    CkbB.ForeColor = Color.DarkGray
                    CkbB.Checked = False
                    LblB.Location = New Point(180, 95)
                    LblB.Visible = True
                    LblB.Text = "0"
                    LblNB.Visible = True
                    LblNB.Text = TEMP_MIN & " o más"
                    'Pres. Iny
                    CkbC.Location = New Point(35, 130)
                    CkbC.Visible = True
                    CkbC.Text = "Pres. Iny. [bar]"
                    CkbC.ForeColor = Color.DarkGray
                    CkbC.Checked = False
                    LblC.Location = New Point(180, 125)
                    LblC.Visible = True
                    LblC.Text = "0"
                    LblNC.Visible = True
                    LblNC.Text = PRES_MIN & "-" & PRES_MAX
                    CkbD.Visible = False
                    LblD.Visible = False
                    LblTIny.Visible = False
                    LblND.Visible = False
                    LblPorcentajeRico.Visible = False
                    'Limpio el tiempo
                    Tamaño = PnlBaseTiempo.Size
                    PnlTiempo.Size = Tamaño
                    GrpPasos.Visible = True
                    PnlBaseTiempo.Visible = True
                    PnlTiempo.Visible = True
                    ' Sleep blocks the UI thread, so no timer tick runs during the 1.5 s between
                    ' the gas and petrol requests.
                    Gas()
                    'Hago invalidar el grupo
                    GrpPasos.Invalidate()
                    Cursor = Cursors.Default
                    'Arranco el siguiente paso
                    Paso = 1
                    System.Threading.Thread.Sleep(1500)
                    Nafta()
                    ContadorOK = 0
                    ContadorFail = 0
                    Timer1.Start()
                    Timer2.Start()
                    Return True
                End If
            End If
        End With
    End Function

    Private Sub ArrancoPaso2()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de vueltas, temperatura, presion y lambda
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        LblGrpPasos.Text = "Paso 2"
        LblDescripcionPaso.Text = "Monitoreando..."
        CkbA.Location = New Point(75, CUENTAS_PASO_1)
        CkbA.Visible = True
        'RPM
        CkbA.Text = "Vueltas [rpm]"
        CkbA.ForeColor = Color.DarkGray
        CkbA.Checked = True
        LblA.Location = New Point(210, 65)
        LblA.Visible = True
        LblA.Text = "0"
        LblNA.Visible = False
        'Tiempos
        CkbB.Location = New Point(75, CUENTAS_PASO_5)
        CkbB.Visible = True
        CkbB.Text = "Pulso [ms]"
        CkbB.ForeColor = Color.DarkGray
        CkbB.Checked = True
        LblB.Location = New Point(210, 95)
        LblB.Visible = True
        LblB.Text = "0"
        LblNB.Visible = False
        'Oxigeno
        CkbC.Location = New Point(75, 130)
        CkbC.Visible = True
        CkbC.Text = "Lambda 1 [V]"
        CkbC.ForeColor = Color.DarkGray
        CkbC.Checked = True
        LblC.Location = New Point(210, 125)
        LblC.Visible = True
        LblC.Text = "0"
        LblNC.Visible = False
        CkbD.Visible = False
        LblD.Visible = False
        LblND.Visible = False
        LblTIny.Visible = False
        LblPorcentajeRico.Visible = False
        'Limpio el tiempo
        Tamaño = PnlBaseTiempo.Size
        PnlTiempo.Size = Tamaño
        'Arranco el siguiente paso
        Paso = 2
        ContadorOK = 0
        ContadorFail = 0
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Moves the engine to gas injector by injector. Timer1 and Timer2 stop while SubTarea sends
    ''' mode 6. IsOK = True grants Paso 5 one retry. Timer4 resumes sampling after 2.5 s.
    ''' </summary>
    Private Sub ArrancoPaso3()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de arrancar la verificacion de la inyeccion
        'Requisitos 
        '           Forms:FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Modo, Flancos, Parcial As Byte
        Dim Orden As Byte = 0
        Timer1.Stop()                       'Paro el sincronismo y el mensaje
        Timer2.Stop()
        LblGrpPasos.Text = "Paso 3"
        LblDescripcionPaso.Text = "Ajustando..."
        CkbA.Location = New Point(75, CUENTAS_PASO_1)
        CkbA.Visible = True
        'Iny.1
        CkbA.Text = "Iny. 1 [ms]"
        CkbA.ForeColor = Color.MediumSpringGreen
        CkbA.Checked = True
        LblA.Location = New Point(210, 65)
        LblA.Visible = True
        LblA.Text = "0"
        LblNA.Visible = False
        'Iny. 2
        CkbB.Location = New Point(75, CUENTAS_PASO_5)
        CkbB.Visible = True
        CkbB.Text = "Iny. 2 [ms]"
        CkbB.ForeColor = Color.DarkGray
        CkbB.Checked = False
        LblB.Location = New Point(210, 95)
        LblB.Visible = True
        LblB.Text = "0"
        LblNB.Visible = False
        'Iny.3
        CkbC.Location = New Point(75, 130)
        CkbC.Visible = True
        CkbC.Text = "Iny. 3 [ms]"
        CkbC.ForeColor = Color.DarkGray
        CkbC.Checked = False
        LblC.Location = New Point(210, 125)
        LblC.Visible = True
        LblC.Text = "0"
        LblNC.Visible = False
        'Iny. 4
        CkbD.Location = New Point(75, &HA0)
        CkbD.Visible = True
        CkbD.Text = "Iny. 4 [ms]"
        CkbD.ForeColor = Color.DarkGray
        CkbD.Checked = False
        LblD.Location = New Point(210, &H9B)
        LblD.Visible = True
        LblD.Text = "0"
        LblND.Visible = False
        'Tiempo Iny.
        LblTIny.Visible = True
        LblPorcentajeRico.Visible = True
        'Limpio el tiempo
        Tamaño = PnlBaseTiempo.Size
        PnlTiempo.Size = Tamaño
        'Arranco el siguiente paso
        Paso = 3
        'Activo los inyectores y deforzo la salida
        Modo = &H6
        Modo = Modo And CInt(&H1F)
        Flancos = &HE0
        Parcial = 0
        FrmInstalacion.SubTarea(Modo, Flancos, Orden)
        ContadorOK = 0
        ContadorFail = 0
        ContadorPres = 0
        IsOK = True
        'Arranco el timer para iniciar en nafta
        Timer4.Interval = 2500
        Timer1.Start()
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' The gas baseline is 50 ticks. Timer4 delays the first sample by 3.5 s.
    ''' </summary>
    Private Sub ArrancoPaso4()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de volver a restaurar los valores
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        LblGrpPasos.Text = "Paso 4"
        LblDescripcionPaso.Text = "Monitoreando..."
        CkbA.Location = New Point(75, CUENTAS_PASO_1)
        CkbA.Visible = True
        'RPM
        CkbA.Text = "Vueltas [rpm]"
        CkbA.ForeColor = Color.DarkGray
        CkbA.Checked = True
        LblA.Location = New Point(210, 65)
        LblA.Visible = True
        LblA.Text = "0"
        LblNA.Visible = False
        'Tiempos
        CkbB.Location = New Point(75, CUENTAS_PASO_5)
        CkbB.Visible = True
        CkbB.Text = "Pulso [ms]"
        CkbB.ForeColor = Color.DarkGray
        CkbB.Checked = True
        LblB.Location = New Point(210, 95)
        LblB.Visible = True
        LblB.Text = "0"
        LblNB.Visible = False
        'Oxigeno1
        CkbC.Location = New Point(75, 130)
        CkbC.Visible = True
        CkbC.Text = "Lambda 1 [V]"
        CkbC.ForeColor = Color.DarkGray
        CkbC.Checked = True
        LblC.Location = New Point(210, 125)
        LblC.Visible = True
        LblC.Text = "0"
        LblNC.Visible = False
        CkbD.Visible = False
        LblD.Visible = False
        LblND.Visible = False
        LblTIny.Visible = False
        LblPorcentajeRico.Visible = False
        'Limpio el tiempo
        Tamaño = PnlBaseTiempo.Size
        PnlTiempo.Size = Tamaño
        'Arranco el siguiente paso
        Paso = 4
        ContadorOK = 0
        ContadorFail = 0
        Ciclos = 0
        Cursor = Cursors.Default
        Timer4.Interval = 3500
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Fine-tuning uses AtenuacionFina, defaulting to 60. With a relation byte of 70 that gives
    ''' RelacionTinyOx 28 and a fixed lambda weight of 12.
    ''' </summary>
    Private Sub ArrancoPaso5()
        Dim Modo, Flancos, Parcial As Byte
        Dim Orden As Byte = 0
        LblGrpPasos.Text = "Paso 5"
        LblDescripcionPaso.Text = "Ajuste final..."
        CkbA.Location = New Point(75, CUENTAS_PASO_1)
        CkbA.Visible = True
        'Iny.1
        CkbA.Text = "Iny. 1 [ms]"
        CkbA.ForeColor = Color.MediumSpringGreen
        CkbA.Checked = True
        LblA.Location = New Point(210, 65)
        LblA.Visible = True
        LblA.Text = "0"
        LblNA.Visible = False
        'Iny.2
        CkbB.Location = New Point(75, CUENTAS_PASO_5)
        CkbB.Visible = True
        CkbB.Text = "Iny. 2 [ms]"
        CkbB.ForeColor = Color.MediumSpringGreen
        CkbB.Checked = True
        LblB.Location = New Point(210, 95)
        LblB.Visible = True
        LblB.Text = "0"
        LblNB.Visible = False
        'Iny.3
        CkbC.Location = New Point(75, 130)
        CkbC.Visible = True
        CkbC.Text = "Iny. 3 [ms]"
        CkbC.ForeColor = Color.MediumSpringGreen
        CkbC.Checked = True
        LblC.Location = New Point(210, 125)
        LblC.Visible = True
        LblC.Text = "0"
        LblNC.Visible = False
        'Iny.4
        CkbD.Location = New Point(75, &HA0)
        CkbD.Visible = True
        CkbD.Text = "Iny. 4 [ms]"
        CkbD.ForeColor = Color.MediumSpringGreen
        CkbD.Checked = True
        LblD.Location = New Point(210, &H9B)
        LblD.Visible = True
        LblD.Text = "0"
        LblND.Visible = False
        'Tiempo Iny.
        LblTIny.Visible = True
        LblPorcentajeRico.Visible = True
        'Limpio el tiempo
        Tamaño = PnlBaseTiempo.Size
        PnlTiempo.Size = Tamaño
        'Verifico la atenuacion
        Atenuacion = FrmPrincipal.AtenuacionFina
        If Atenuacion = 0 Then Atenuacion = 60              'En el caso que este en cero
        Dim RestoTiny As Double = 100 - Atenuacion
        RelacionTinyOx = FrmPrincipal.RelacionTinyOxByte
        If RelacionTinyOx = 0 Then RelacionTinyOx = 70      'En el caso que este en cero
        RelacionTinyOx = (RestoTiny * RelacionTinyOx) / 100 'Calculo la atenuacion de Ti
        'Arranco el siguiente paso
        Paso = 5
        'Mando la orden de forzar la salida en gas para su calibracion
        Modo = &H1
        Modo = Modo And CInt(&H1F)
        Flancos = 0
        Parcial = 0
        FrmInstalacion.SubTarea(Modo, Flancos, Orden)
        'Limpio los valores
        For Parcial = 0 To 179
            TInyPr(Parcial) = 0
        Next
        'Pongo en cero los contadores
        ContadorOK = 0
        ContadorFail = 0
        ContadorPres = 0
        'Arranco el timer para forzar el iniciar en nafta
        Timer4.Interval = 1000
        Timer4.Start()
        BtnIniciar.Select()
    End Sub

    ''' <summary>
    ''' Finished. Paso 6 makes Salir keep the saved calibration. The mouse pointer is moved onto
    ''' BtnSalir using screen coordinates from the form location.
    ''' </summary>
    Private Sub ArrancoPaso6()
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de finalizar la autocalibracion
        'Requisitos 
        '           Forms:FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Pos As Point = New Point
        'Muestro el cartel
        LblGrpPasos.Text = "Paso 6"
        LblDescripcionPaso.Text = "Ajuste finalizado."
        'Oculto los paneles
        CkbA.Visible = False
        LblA.Visible = False
        LblNA.Visible = False
        CkbB.Visible = False
        LblB.Visible = False
        LblNB.Visible = False
        CkbC.Visible = False
        LblC.Visible = False
        LblNC.Visible = False
        CkbD.Visible = False
        LblD.Visible = False
        LblND.Visible = False
        LblTIny.Visible = False
        LblPorcentajeRico.Visible = False
        'Limpio el tiempo
        Tamaño = PnlBaseTiempo.Size
        PnlTiempo.Size = Tamaño
        'Seteo las variables de control
        Paso = 6
        ContadorOK = 0
        ContadorFail = 0
        'Paro el timmer
        Timer2.Stop()
        'Me aseguro de dejarlo en gas
        Gas()
        Pos.X = Location.X + BtnSalir.Left + 140
        Pos.Y = Location.Y + BtnSalir.Top + 50
        System.Windows.Forms.Cursor.Position = Pos
        BtnSalir.Select()
        BtnSalir.Focus()
    End Sub

    Private Sub EjecutoPaso1(ByRef rpm, ByRef temp, ByRef pres, ByRef map)
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de monitorear si debo seguir en el estado uno, entrada a la
        'plataforma.
        'Requisitos 
        '           Forms:FrmPrincipal, FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim i, Modo As Byte
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Primero verifica todos los factores antes de iniciar la calibracion
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        ContadorOK += 1
        ' ContadorFail counts every tick of the step and is not reset by out-of-range ticks. More
        ' than 420 ticks, about 105 s, times out.
        ContadorFail += 1
        Modo = FrmPrincipal.Parametros(10)          'Leo la tecla
        Modo = Modo And CInt(&H1F)
        ' Counting needs controller state 1 and rpm strictly above RPM_MIN. A tick in any other
        ' state restarts the count.
        If Modo = 1 And rpm > RPM_MIN Then
            'Solo muestro las rpm, los tiempos y el Oxig1
            If rpm < RPM_MAX Then
                'Muestro check
                CkbA.ForeColor = Color.MediumSpringGreen
                CkbA.Checked = True
            Else
                'Muestro incompleto
                CkbA.ForeColor = Color.DarkGray
                CkbA.Checked = False
                ContadorOK = 0
            End If
            If temp >= TEMP_MIN Then
                'Muestro check
                CkbB.ForeColor = Color.MediumSpringGreen
                CkbB.Checked = True
            Else
                'Muestro incompleto
                CkbB.ForeColor = Color.DarkGray
                CkbB.Checked = False
                ContadorOK = 0
            End If
            ' PRES_MIN / 0.01 converts bar into the hundredths that Timer2_Tick passes in, giving
            ' 165 to 255.
            If pres >= PRES_MIN / 0.01 And pres <= PRES_MAX / 0.01 Then
                'Muestro check
                CkbC.ForeColor = Color.MediumSpringGreen
                CkbC.Checked = True
            Else
                'Muestro incompleto
                CkbC.ForeColor = Color.DarkGray
                CkbC.Checked = False
                ContadorOK = 0
            End If
            'Monitoreo el tiempo
            Tamaño = PnlTiempo.Size
            ' While the bar is wider than 40/70 of the base (ContadorOK under about 30), it simply
            ' shrinks. Beyond that, a failing check sets ContadorOK to CUENTAS_PASO_3 and the bar
            ' width to that many pixels, instead of restarting from 0. The failing check above has
            ' already zeroed ContadorOK, and this overrides it.
            If Tamaño.Width > (PnlBaseTiempo.Size.Width * 40 / 70) Then
                'Resto de manera simple
                Tamaño.Width = (PnlBaseTiempo.Size.Width - (ContadorOK * PnlBaseTiempo.Size.Width / 70))
                PnlTiempo.Size = Tamaño
            Else
                'Resto de manera compleja, es decir, evalúo que todos estén check
                If CkbA.ForeColor = Color.MediumSpringGreen And
                   CkbB.ForeColor = Color.MediumSpringGreen And
                   CkbC.ForeColor = Color.MediumSpringGreen Then
                    Tamaño.Width = (PnlBaseTiempo.Size.Width - (ContadorOK * PnlBaseTiempo.Size.Width / 70))
                Else
                    ContadorOK = CUENTAS_PASO_3
                    Tamaño.Width = CUENTAS_PASO_3
                End If
                PnlTiempo.Size = Tamaño
            End If
            ' Lambda samples are kept for indices 1 to 68 only, and the sweep check below runs
            ' once, exactly when ContadorOK reaches 68.
            If ContadorOK <= 69 - 1 Then
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                'Meto todos los enteros que necesito para lambda
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                Ox1Pr(ContadorOK) = FrmPrincipal.Parametros(7)
            End If
        Else
            'Me fui de valores, seteo el contador en cero
            If rpm < RPM_MIN Then
                'mensaje, fuera de rango rpm
                LblDescripcionPaso.Text = "Vueltas fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                LblDescripcionPaso.Text = "Verificando condiciones iniciales..."
            End If
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ContadorOK = 0
        End If
        If ContadorOK = 69 - 1 Then
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Verifico si cumplio todo el barrido
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            ContadorPobre = 0
            ContadorRico = 0
            'Busco que tenga dos ciclos completos de la sonda durante el rango de pruebas, es
            'decir, que haga como mínimo un viaje de pobre a rico.
            For i = 1 To (69 - 1)
                If Ox1Pr(i) < LambdaMedio Then
                    ContadorPobre += 1
                Else
                    ContadorRico += 1
                End If
            Next
            'Muestro el mensaje si no hubiera dos ciclos completos
            If ContadorPobre < 3 Or ContadorRico < 3 Then
                ' Fewer than 3 lean or 3 rich samples among 68 means the sensor is not switching,
                ' and calibration stops.
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                FrmPrincipal.Mensaje = "La sonda Lambda1 no está haciendo su ciclo o está mal configurada la entrada del sensor de oxígeno 1."
                FrmMsg.ShowDialog()
                ArrancoPaso0()
            End If
        End If
        'Se que vino mal, entonces fallo al primer intento, pregunto que se vaya a cero
        If ContadorFail > 60 * 7 Then
            'mensaje, tiempo superado
            LblDescripcionPaso.Text = "Tiempo superado. Reinicie."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ArrancoPaso0()
        End If
        'Cumpli las condiciones, arranco el siguiente paso
        If ContadorOK >= CUENTAS_PASO_1 Then
            ArrancoPaso2()
        End If
    End Sub
    Private Sub EjecutoPaso2(ByRef rpm, ByRef temp, ByRef pres, ByRef map)
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de monitorear los datos del motor en nafta, calibrando en
        'reposo nafta
        'Requisitos 
        '           Forms:FrmPrincipal, FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Buff, Modo As Byte
        Dim DoubleAux1 As Double
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Primero almaceno todos los datos para trabajarlos, luego van sacando el promedio.
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        ContadorOK += 1
        ContadorFail += 1
        Modo = FrmPrincipal.Parametros(10)          'Leo la tecla
        Modo = Modo And CInt(&H1F)
        ' Unlike Paso 1, leaving the rpm, temperature or pressure window here aborts the
        ' calibration instead of waiting.
        If Modo = 1 And rpm > RPM_MIN Then
            'La rpm debo estar dentro del rango evaluado
            If rpm < RPM_MAX Then
                RpmPr(ContadorOK) = (FrmPrincipal.Parametros(1) * 255) + FrmPrincipal.Parametros(2)
            Else
                'Cruzo los limites de rpm
                LblDescripcionPaso.Text = "Vueltas fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                ArrancoPaso0()
            End If
            'Evaluo que la temperatura no quede fuera de rango
            If temp < TEMP_MIN Then
                'Cruzo los limites de temperatura
                LblDescripcionPaso.Text = "Temperatura fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                ArrancoPaso0()
            End If
            'Evaluo que no quede fuera el rango de presion
            If Not (pres >= PRES_MIN / 0.01 And pres <= PRES_MAX / 0.01) Then
                'Cruzo los limites de presion
                LblDescripcionPaso.Text = "Presión fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                ArrancoPaso0()
            End If
            TInyPr(ContadorOK) = (FrmPrincipal.Parametros(13) * 255) + FrmPrincipal.Parametros(14)
            Ox1Pr(ContadorOK) = FrmPrincipal.Parametros(7)
            'Escribo el progreso de la barrita
            Tamaño = PnlTiempo.Size
            Tamaño.Width = (PnlBaseTiempo.Size.Width - (ContadorOK * PnlBaseTiempo.Size.Width / 80))
            PnlTiempo.Size = Tamaño
        Else
            'Me fui de valores, seteo el contador en cero
            If rpm < RPM_MIN Then
                'mensaje, fuera de rango rpm
                LblDescripcionPaso.Text = "Vueltas fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                LblDescripcionPaso.Text = "Verificando condiciones iniciales..."
            End If
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ContadorOK = 0
        End If
        ' 240 ticks is 60 s.
        If ContadorFail > 60 * 4 Then
            'mensaje, tiempo superado
            LblDescripcionPaso.Text = "Tiempo superado. Reinicie."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ArrancoPaso0()
        End If
        Dim DoubleAux2 As Double
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Verifico si cumple la condicion y arranco con el siguiente paso
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        If ContadorOK >= CUENTAS_PASO_2 Then
            'Ya obtuve una buena captura de la pantalla, ahora obtengo la RPM real, que debe
            'ser la prendida
            DoubleAux1 = 0
            For Buff = 1 To (80)
                DoubleAux1 += RpmPr(Buff)
            Next
            DoubleAux1 /= 80
            PromedioRpm = CInt(DoubleAux1)
            'Promedio la pulsacion de nafta
            DoubleAux1 = 0
            For Buff = 1 To (80)
                DoubleAux1 += TInyPr(Buff)
            Next
            DoubleAux1 /= 80
            ' The petrol pulse baseline in raw units of 125 per ms, used as 100% by EjecutoPaso3.
            PromedioTIny = CInt(DoubleAux1)
            'Calculo el porcentaje de valores pobres de la sonda
            ContadorPobre = 0
            ContadorRico = 0
            For Buff = 1 To (80)
                If Ox1Pr(Buff) < LambdaMedio Then
                    ContadorPobre += 1
                Else
                    ContadorRico += 1
                End If
            Next
            DoubleAux2 = (ContadorPobre / 80)
            ' Percent of lean samples. For example, 32 of 80 gives 40, which is shown as 60% rich.
            PromedioOx1 = CInt(DoubleAux2 * 100)
            LblTIny.Text = Format(PromedioTIny / 125, "fixed") & "ms"
            LblPorcentajeRico.Text = (100 - PromedioOx1) & "%"
            ArrancoPaso3()
        End If
    End Sub
    Private Sub EjecutoPaso3(ByRef rpm, ByRef temp, ByRef pres, ByRef map)
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de la calibracion de tienyl, modificando todos los valores
        'Requisitos 
        '           Forms:FrmPrincipal, FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Modo, Flancos, Parcial As Byte
        Dim Orden As Byte = 0
        Dim Buff, Valor As Byte
        Dim NuevoTiny As Double
        Dim DoubleAux1, DoubleAux2, NuevoAjuste As Double
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Verifico si cumplo las condiciones para comenzar a ajustar
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Evaluo que la rpm no quede fuera de rango
        If rpm >= RPM_MAX Then
            'Cruzo los limites de rpm
            LblDescripcionPaso.Text = "Vueltas fuera de rango."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            ArrancoPaso0()
        End If
        'Evaluo que la temperatura no quede fuera de rango
        If temp < TEMP_MIN Then
            'Cruzo los limites de temperatura
            LblDescripcionPaso.Text = "Temperatura fuera de rango."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            ArrancoPaso0()
        End If
        'Evaluo que no quede fuera el rango de presion
        If Not (pres >= PRES_MIN / 0.01 And pres <= PRES_MAX / 0.01) Then
            'Cruzo los limites de presion
            LblDescripcionPaso.Text = "Presión fuera de rango."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            ArrancoPaso0()
        End If
        ' The range checks above run before counting, and rpm at or below RPM_MIN only restarts
        ' the count. Samples are counted only in state 6.
        ContadorOK += 1
        ContadorFail += 1
        Modo = FrmPrincipal.Parametros(10)          'Leo la tecla
        Modo = Modo And CInt(&H1F)
        If Modo = 6 And rpm > RPM_MIN Then
            'Cargo los valores a los modificadores
            TInyPr(ContadorOK) = (FrmPrincipal.Parametros(13) * 255) + FrmPrincipal.Parametros(14)
            Ox1Pr(ContadorOK) = FrmPrincipal.Parametros(7)
            ' This is always true inside the branch, so every counted sample also records
            ' pressure.
            If Modo = 6 Then
                'Proceso la solicitud de la inyeccion
                PresPr(ContadorOK) = FrmPrincipal.Parametros(5)
                ContadorPres += 1
            End If
            'Escribo el progreso de la barrita
            Tamaño = PnlTiempo.Size
            Tamaño.Width = (PnlBaseTiempo.Size.Width - (ContadorOK * PnlBaseTiempo.Size.Width / 60))
            PnlTiempo.Size = Tamaño
        Else
            'Me fui de valores, seteo el contador en cero
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ContadorOK = 0
            ContadorPres = 0
        End If
        ' ContadorFail is reset only by ArrancoPaso3, so this 900-tick limit (225 s) covers all
        ' four rounds together.
        If ContadorFail > 60 * 15 Then
            'mensaje, tiempo superado
            LblDescripcionPaso.Text = "Tiempo superado. Reinicie."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ArrancoPaso0()
        End If
        If ContadorOK >= CUENTAS_PASO_3 Then
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Ya obtuve una buena captura de la pantalla, ahora calculo el ajuste del Ti
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            With FrmPrincipal
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                'Procedo a calcular el lambda objetivo
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                '×××××××××××× Parte Ti ×××××××××××
                ContadorPobre = 0
                ContadorRico = 0
                'Busco que tenga dos ciclos completos de la sonda durante el rango de pruebas, es
                'decir, que haga como mínimo un viaje de pobre a rico.
                For Buff = 1 To (60)
                    If Ox1Pr(Buff) < LambdaMedio Then
                        ContadorPobre += 1
                    Else
                        ContadorRico += 1
                    End If
                Next
                NuevoAjuste = ContadorPobre / 60
                Valor = CByte(NuevoAjuste * 100)
                'Muestro el porcentaje
                LblPorcentajeRico.Text = (100 - Valor) & "%"
                LblPorcentajeRico.Refresh()
                'Si hubiera dado cero aca, la fallo de lambda estuvo clara, se disparo con el
                'timer principal
                If PromedioOx1 = 0 Then PromedioOx1 = 1
                ' Lean share on gas divided by lean share in the petrol baseline. For example, 50%
                ' lean now against 40% in Paso 2 gives 1.25. A baseline of 0 is replaced by 1, so
                ' the ratio then equals the raw percentage. AjustarMapa caps that at 255.
                NuevoAjuste = Valor / PromedioOx1        'Determino el ajuste por lambda
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                'De acá tomo el Ti y determino el ajuste del mismo
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                'Ahora debo sacar un promedio del Ti
                DoubleAux1 = 0
                For Buff = 1 To (60)
                    DoubleAux1 += TInyPr(Buff)
                Next
                DoubleAux1 /= 60
                'Muestro el relativo del mismo
                LblTIny.Text = Format(DoubleAux1 / 125, "fixed") & "ms"
                LblTIny.Refresh()
                'Determino el valor final del relativo del mismo
                If DoubleAux1 = 0 Then DoubleAux1 = 1
                ' Current average petrol pulse relative to the Paso 2 baseline. For example, 550
                ' against 500 gives 1.10. An average of 0 is raised to 1 before dividing.
                DoubleAux1 /= PromedioTIny
                DoubleAux2 = 0
                For Buff = 1 To ContadorPres
                    DoubleAux2 += PresPr(Buff)
                Next
                ' ContadorPres is reset here and whenever ContadorOK restarts after a bad tick.
                DoubleAux2 /= ContadorPres
                ContadorPres = 0
                If DoubleAux2 < 1 Then DoubleAux2 = 1
                Buff = CByte(DoubleAux2)
                ' The average raw pressure byte from gas samples, floored at 1. CByte rounds to
                ' the nearest whole number, with halves going to the even one.
                .Configuracion(12) = Buff                   'Guardo la presion de calibracion
                ActualizoConfiguracion()
                System.Threading.Thread.Sleep(200)
                'Analizo los estados
                If CkbC.ForeColor = Color.MediumSpringGreen Then 'Cil 1
                    If CkbD.ForeColor = Color.MediumSpringGreen Then 'Cil 2
                        If CkbB.ForeColor = Color.MediumSpringGreen Then    'Cil 3
                            'Estoy en caso de compensacion de inyeccion
                            NuevoTiny = ((100 - Atenuacion - RelacionTinyOx) * NuevoAjuste) + (RelacionTinyOx * DoubleAux1) + Atenuacion
                            'Modifico el mapa
                            AjustarMapa(NuevoTiny)
                            LblDescripcionPaso.Text = Format(NuevoTiny, "fixed")
                            LblDescripcionPaso.Text = "Ajustando: " & LblDescripcionPaso.Text & "%"
                            LblDescripcionPaso.Refresh()
                            Timer2.Stop()               'Paro la captura de parametros
                            Cursor = Cursors.WaitCursor
                            Modo = 1
                            Modo = Modo And CInt(&H1F)
                            Flancos = 0
                            Parcial = 0
                            'Me aseguro de dejarlo en gas
                            FrmInstalacion.SubTarea(Modo, Flancos, Orden)
                            Timer4.Interval = 4000
                            ArrancoPaso4()      'Disparo la siguiente etapa
                        Else
                            NuevoTiny = ((100 - Atenuacion - RelacionTinyOx) * NuevoAjuste) + (RelacionTinyOx * DoubleAux1) + Atenuacion
                            'Modifico el mapa
                            AjustarMapa(NuevoTiny)
                            LblDescripcionPaso.Text = Format(NuevoTiny, "fixed")
                            LblDescripcionPaso.Text = "Ajustando: " & LblDescripcionPaso.Text & "%"
                            LblDescripcionPaso.Refresh()
                            Timer2.Stop()               'Paro la captura de parametros
                            CkbB.ForeColor = Color.MediumSpringGreen 'Cil 3
                            CkbB.Checked = True
                            Modo = 6
                            Modo = Modo And CInt(&H1F)
                            Flancos = 0
                            Parcial = 0
                            FrmInstalacion.SubTarea(Modo, Flancos, Orden)
                            Timer4.Interval = 1500
                            Timer4.Start()      'Disparo la siguiente inyeccion en gas
                        End If
                    Else
                        'Inyector 2 falta
                        NuevoTiny = ((100 - Atenuacion - RelacionTinyOx) * NuevoAjuste) + (RelacionTinyOx * DoubleAux1) + Atenuacion
                        'Modifico el mapa
                        AjustarMapa(NuevoTiny)
                        LblDescripcionPaso.Text = Format(NuevoTiny, "fixed")
                        LblDescripcionPaso.Text = "Ajustando: " & LblDescripcionPaso.Text & "%"
                        LblDescripcionPaso.Refresh()
                        Timer2.Stop()               'Paro la captura de parametros
                        CkbD.ForeColor = Color.MediumSpringGreen 'Cil 2
                        CkbD.Checked = True
                        Modo = 6
                        Modo = Modo And CInt(&H1F)
                        Flancos = 32
                        Parcial = 0
                        FrmInstalacion.SubTarea(Modo, Flancos, Orden)
                        Timer4.Interval = 1500
                        Timer4.Start()          'Disparo la siguiente inyeccion en gas
                    End If
                Else
                    'Inyector 1 falta
                    NuevoTiny = ((100 - Atenuacion - RelacionTinyOx) * NuevoAjuste) + (RelacionTinyOx * DoubleAux1) + Atenuacion
                    'Modifico el mapa
                    AjustarMapa(NuevoTiny)
                    LblDescripcionPaso.Text = Format(NuevoTiny, "fixed")
                    LblDescripcionPaso.Text = "Ajustando: " & LblDescripcionPaso.Text & "%"
                    LblDescripcionPaso.Refresh()
                    Timer2.Stop()               'Paro la captura de parametros
                    CkbC.ForeColor = Color.MediumSpringGreen 'Cil 1
                    CkbC.Checked = True
                    Modo = 6
                    Modo = Modo And CInt(&H1F)
                    Flancos = 160
                    Parcial = 0
                    FrmInstalacion.SubTarea(Modo, Flancos, Orden)
                    Timer4.Interval = 1500
                    Timer4.Start()          'Disparo la siguiente inyeccion en gas
                End If
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                'Recupero todo para la siguiente pasada
                '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
                ContadorOK = 0
            End With
        End If
    End Sub
    Private Sub EjecutoPaso4(ByRef rpm, ByRef temp, ByRef pres, ByRef map)
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de monitorear los datos del motor en GAS, calibrando en
        'reposo GAS
        'Requisitos 
        '           Forms:FrmPrincipal, FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Buff, Modo As Byte
        Dim DoubleAux1, DoubleAux2 As Double
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Primero almaceno todos los datos para trabajarlos, luego van sacando el promedio.
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        ContadorOK += 1
        ContadorFail += 1
        Modo = FrmPrincipal.Parametros(10)          'Leo la tecla
        Modo = Modo And CInt(&H1F)
        ' No controller state check here; any state with rpm above RPM_MIN is sampled.
        If rpm > RPM_MIN Then
            'Evaluo que no quede fuera el rango de rpm
            If rpm < RPM_MAX Then
                RpmPr(ContadorOK) = (FrmPrincipal.Parametros(1) * 255) + FrmPrincipal.Parametros(2)
            Else
                'Cruzo los limites de rpm
                LblDescripcionPaso.Text = "Vueltas fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                ArrancoPaso0()
            End If
            'Evaluo que la temperatura no quede fuera de rango
            If temp < TEMP_MIN Then
                'Cruzo los limites de temperatura
                LblDescripcionPaso.Text = "Temperatura fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                ArrancoPaso0()
            End If
            'Evaluo que no quede fuera el rango de presion
            If Not (pres >= PRES_MIN / 0.01 And pres <= PRES_MAX / 0.01) Then
                'Cruzo los limites de presion
                LblDescripcionPaso.Text = "Presión fuera de rango."
                LblDescripcionPaso.Refresh()
                System.Threading.Thread.Sleep(2000)
                ArrancoPaso0()
            End If
            TInyPr(ContadorOK) = (FrmPrincipal.Parametros(13) * 255) + FrmPrincipal.Parametros(14)
            Ox1Pr(ContadorOK) = FrmPrincipal.Parametros(7)
            'Escribo el progreso de la barrita
            Tamaño = PnlTiempo.Size
            Tamaño.Width = (PnlBaseTiempo.Size.Width - (ContadorOK * PnlBaseTiempo.Size.Width / 50))
            PnlTiempo.Size = Tamaño
        Else
            'Me fui de valores, seteo el contador en cero
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ContadorOK = 0
        End If
        ' 150 ticks is 37.5 s.
        If ContadorFail > 60 * 2.5 Then
            'mensaje, tiempo superado
            LblDescripcionPaso.Text = "Tiempo superado. Reinicie."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ArrancoPaso0()
        End If
        ' At 48 samples, at least 2 must be lean and 2 rich. The two messages cannot both fire,
        ' because the counts add up to 48.
        If ContadorOK = 48 Then
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Verifico si cumplio todo el barrido
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            ContadorPobre = 0
            ContadorRico = 0
            'Busco que tenga dos ciclos completos de la sonda durante el rango de pruebas, es
            'decir, que haga como mínimo un viaje de pobre a rico.
            For Buff = 1 To (48)
                If Ox1Pr(Buff) < LambdaMedio Then
                    ContadorPobre += 1
                Else
                    ContadorRico += 1
                End If
            Next
            'Cheque que llegue a rico y a pobre un minimo de dos veces
            If ContadorPobre < 2 Then
                'Muestro el mensaje si no hubiera dos ciclos completos
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                FrmPrincipal.Mensaje = "La sonda Lambda1 no está haciendo su ciclo normal. Disminuya la presión de trabajo o coloque picos de menor diámetro."
                FrmMsg.ShowDialog()
                ArrancoPaso0()
            End If
            If ContadorRico < 2 Then
                'Muestro el mensaje si no hubiera dos ciclos completos
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                FrmPrincipal.Mensaje = "La sonda Lambda1 no está haciendo su ciclo normal. Aumente la presión de trabajo o coloque picos de mayor diámetro."
                FrmMsg.ShowDialog()
                ArrancoPaso0()
            End If
        End If
        If ContadorOK >= 50 Then
            'Ya obtuve una buena captura de la pantalla, ahora obtengo la RPM real, que debe
            'ser la prendida
            'Promedio las rpm
            DoubleAux1 = 0
            For Buff = 1 To (50)
                DoubleAux1 += RpmPr(Buff)
            Next
            DoubleAux1 /= 50
            PromedioRpm = CInt(DoubleAux1)
            'Promedio la pulsacion de inyeccion
            DoubleAux1 = 0
            For Buff = 1 To (50)
                DoubleAux1 += TInyPr(Buff)
            Next
            DoubleAux1 /= 50
            ' From here PromedioTIny holds the gas-side pulse baseline and is treated as 100% in
            ' Paso 5.
            PromedioTIny = CInt(DoubleAux1)
            LblTIny.Text = Format(DoubleAux1 / 125, "fixed") & "ms"
            LblTIny.Refresh()
            'PromedioTIny es la variable que me indica cuanto demora por pulso el tiny que con-
            'siderare 100% de atenuacion. Solo me indica la atenuacion para la relacion Ox/Ti
            ContadorPobre = 0
            ContadorRico = 0
            For Buff = 1 To (50)
                If Ox1Pr(Buff) < LambdaMedio Then
                    ContadorPobre += 1
                Else
                    ContadorRico += 1
                End If
            Next
            DoubleAux2 = (ContadorPobre / 50)
            PromedioOx1 = CInt(DoubleAux2 * 100)
            Buff = CByte(DoubleAux2 * 100)
            LblPorcentajeRico.Text = (100 - Buff) & "%"
            LblPorcentajeRico.Refresh()
            Timer2.Stop()
            'me fui al siguiente paso
            ArrancoPaso5()
        End If
    End Sub

    Private Sub EjecutoPaso5(ByRef rpm, ByRef temp, ByRef pres, ByRef map)
        '-----------------------------------------------------------------------------------
        'Rutina que se encarga de la calibracion de tienyl, modificando todos los valores
        'Requisitos 
        '           Forms:FrmPrincipal, FrmInstalacion
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Modo, Flancos, Parcial As Byte
        Dim Buff As Byte
        Dim NuevoTiny, ValorPromedio As Double
        Dim DoubleAux As Double
        Dim Orden As Byte = 0
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Verifico si cumplo las condiciones para ajustar
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Evaluo que la rpm no quede fuera de rango
        If rpm >= RPM_MAX Then
            'Cruzo los limites de rpm
            LblDescripcionPaso.Text = "Vueltas fuera de rango."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            ArrancoPaso0()
        End If
        'Evaluo que la temperatura no quede fuera de rango
        If temp < TEMP_MIN Then
            'Cruzo los limites de temperatura
            LblDescripcionPaso.Text = "Temperatura fuera de rango."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            ArrancoPaso0()
        End If
        'Evaluo que no quede fuera el rango de presion
        If Not (pres >= PRES_MIN / 0.01 And pres <= PRES_MAX / 0.01) Then
            'Cruzo los limites de presion
            LblDescripcionPaso.Text = "Presión fuera de rango."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            ArrancoPaso0()
        End If
        ContadorOK += 1
        ContadorFail += 1
        If rpm > RPM_MIN Then
            'Cargo los valores a los datos
            TInyPr(ContadorOK) = (FrmPrincipal.Parametros(13) * 255) + FrmPrincipal.Parametros(14)
            Ox1Pr(ContadorOK) = FrmPrincipal.Parametros(7)
            Modo = FrmPrincipal.Parametros(10)          'Leo la tecla
            Modo = Modo And CInt(&H1F)
            If Modo = 6 Then
                ContadorPres += 1
                PresPr(ContadorPres) = FrmPrincipal.Parametros(5)     'Proceso la solicitud de la inyeccion
            End If
            Tamaño = PnlTiempo.Size
            Tamaño.Width = (PnlBaseTiempo.Size.Width - (ContadorOK * PnlBaseTiempo.Size.Width / 100))
            PnlTiempo.Size = Tamaño
        Else
            'Me fui de valores, seteo el contador en cero
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ContadorOK = 0
            ContadorPres = 0
        End If
        If ContadorFail > 60 * 25 Then
            'mensaje, tiempo superado
            LblDescripcionPaso.Text = "Tiempo superado. Reinicie."
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(2000)
            'Monitoreo el tiempo
            Tamaño = PnlBaseTiempo.Size
            PnlTiempo.Size = Tamaño
            ArrancoPaso0()
        End If
        ' Paso 5 alternates 10-tick windows. At 10, 30, 50, 70 and 90 the pulse average becomes
        ' the new reference and mode 6 is sent. At 20, 40, 60, 80 and 100 the average is compared
        ' with that reference, mode 1 is sent and the map is scaled. Each command pauses sampling
        ' for 5 s through Timer4. If rpm drops and ContadorOK resets, the alternation restarts
        ' from the first window.
        If ContadorOK = 20 Or ContadorOK = 40 Or ContadorOK = 60 Or ContadorOK = 80 _
                             Or ContadorOK = 100 Then
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Primero calculo su Ti
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Ahora debo sacar un promedio de 10 valores de Ti
            DoubleAux = 0
            For Buff = (ContadorOK - 9) To (ContadorOK)
                DoubleAux += TInyPr(Buff)
            Next
            DoubleAux /= 10
            ValorPromedio = 1                                       'Inicializo 100%
            'Muestro el relativo del mismo
            LblTIny.Text = Format(DoubleAux / 125, "fixed") & "ms"
            LblTIny.ForeColor = Color.DarkTurquoise
            LblTIny.Refresh()
            DoubleAux /= PromedioTIny
            ' In this step the lambda term is fixed at 1. With Atenuacion 60 and a relation byte
            ' of 70, RelacionTinyOx is 28, so NuevoTiny = 12 + 28 * ratio + 60. A ratio of 550/500
            ' = 1.1 gives 102.8%.
            NuevoTiny = ((100 - Atenuacion - RelacionTinyOx) * ValorPromedio) + _
                         (RelacionTinyOx * DoubleAux) + Atenuacion
            'Muestro el relativo del TiNyl
            LblDescripcionPaso.Text = Format(NuevoTiny, "fixed")
            LblDescripcionPaso.Text = "Ajustando: " & LblDescripcionPaso.Text & "%"
            LblDescripcionPaso.Refresh()
            Timer2.Stop()
            Modo = 1
            Modo = Modo And CInt(&H1F)
            'Me aseguro de dejarlo en gas
            FrmInstalacion.SubTarea(Modo, 0, 0)
            'Modifico el mapa
            AjustarMapa(NuevoTiny)
            'Retardo la captura
            Timer4.Interval = 5000
            Timer4.Start()
        ElseIf ContadorOK = 10 Or ContadorOK = 30 Or ContadorOK = 50 Or ContadorOK = 70 _
                                  Or ContadorOK = 90 Then
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Ahora si me voy con el analisis del Ti
            'Primero calculo su Ti
            '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
            'Ahora debo sacar un promedio de 10 valores de Ti
            DoubleAux = 0
            For Buff = (ContadorOK - 9) To (ContadorOK)
                DoubleAux += TInyPr(Buff)
            Next
            DoubleAux /= 10
            ValorPromedio = 1                               'Inicializo 100%
            'Muestro el relativo del mismo
            LblTIny.Text = Format(DoubleAux / 125, "fixed") & "ms"
            LblTIny.ForeColor = Color.Red
            LblTIny.Refresh()
            ' The reference is replaced every reference window, so each scaling compares against
            ' the pulse measured just before it, not the Paso 4 baseline.
            PromedioTIny = DoubleAux
            Timer2.Stop()
            'Primero la inyeccion
            Modo = 6
            Modo = Modo And CInt(&H1F)
            Flancos = 0
            Parcial = 0
            FrmInstalacion.SubTarea(Modo, Flancos, Orden)
            Timer4.Interval = 5000
            Timer4.Start()
        End If
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        'Del analisis del Ti, determino si estoy dentro de rango para controlarlo
        '×××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××××
        If ContadorOK >= CUENTAS_PASO_5 Then
            LblPorcentajeRico.Text = ""
            LblPorcentajeRico.Refresh()
            LblTIny.Text = ""
            LblTIny.Refresh()
            DoubleAux = 0
            For Buff = 1 To (ContadorPres)
                DoubleAux += PresPr(Buff)
            Next
            If ContadorPres > 0 Then
                DoubleAux /= ContadorPres
            Else
                DoubleAux = FrmPrincipal.Configuracion(12)
            End If
            ContadorPres = 0
            If DoubleAux < 1 Then DoubleAux = 1
            LblDescripcionPaso.Text = Format(NuevoTiny, "fixed")
            LblDescripcionPaso.Text = "Ajustando: " & LblDescripcionPaso.Text & "%"
            LblDescripcionPaso.Refresh()
            System.Threading.Thread.Sleep(3000)
            'Analizo si llego a 96% mínimo.
            If NuevoTiny > 96 And NuevoTiny < 104 Then
                ' Accepted only when NuevoTiny is strictly between 96 and 104. Exactly 96 or 104
                ' counts as a miss.
                ArrancoPaso6()
                System.Threading.Thread.Sleep(RPM_MAX)
                Buff = CByte(DoubleAux)
                FrmPrincipal.Configuracion(12) = Buff           'Guardo la presion de calibracion
                FrmPrincipal.Configuracion(22) = FrmPrincipal.Configuracion(22) Or &H2 'Activo PS2
                FrmPrincipal.Configuracion(61) = FrmPrincipal.Configuracion(61) Or &H4 'Activo MAP
                ActualizoConfiguracion()
                BtnSalir.Select()
            Else
                ' On a miss the map is scaled again. The IsOK flag, set to True in ArrancoPaso3,
                ' allows one more pass through Paso 4 and 5. A second miss ends in Paso 0.
                AjustarMapa(NuevoTiny)
                'Verifico si pudo ajustar o siguió fuera de rango de ajuste
                If IsOK Then
                    ArrancoPaso4()              'Debo partir de nuevo o rehacer el ciclo
                    IsOK = False
                Else
                    'Mensaje, no puede salir del rango
                    ArrancoPaso0()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs every 250 ms. Each step's tick counts map to time at this rate; for example, 70 ticks
    ''' is 17.5 s. rpm comes straight from Parametros, but temp, pres and map are parsed back from
    ''' the label text that Muestro wrote. Those readings therefore lag by one Timer1 poll and
    ''' depend on the label format and the current culture's decimal separator.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim rpm As Short
        Dim temp, pres, map As Short
        rpm = (FrmPrincipal.Parametros(1) * 255) + FrmPrincipal.Parametros(2)          'RPM
        rpm = rpm
        ' After a disconnect LimpioValores sets this label to "0", so a running step sees
        ' temperature 0 and handles it as out of range.
        temp = LblTempRed.Text                     'Temp.Red
        ' Pressure in hundredths of a bar. A label reading "2,00" gives 200, so the
        ' PRES_MIN/PRES_MAX window becomes 165 to 255 in these units.
        pres = LblPress.Text * 100                 'Pres MF
        map = LblMAP.Text * 100                    'MAP 
        'Muevo hacia los respectivos pasos
        Select Case Paso
            Case 1
                EjecutoPaso1(rpm, temp, pres, map)
            Case 2
                EjecutoPaso2(rpm, temp, pres, map)
            Case 3
                EjecutoPaso3(rpm, temp, pres, map)
            Case 4
                EjecutoPaso4(rpm, temp, pres, map)
            Case 5
                EjecutoPaso5(rpm, temp, pres, map)
            Case Else
                'Ya termino, no hago nada
        End Select
    End Sub


    Private Sub BtnIniciar_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnIniciar.KeyDown
        TeclaRapida(e.KeyCode)
    End Sub

    ''' <summary>
    ''' May be pressed at any time. ArrancoPaso1 resets the counters and reloads the map.
    ''' </summary>
    Private Sub BtnIniciar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnIniciar.MouseDown
        'Inicio la auto calibracion
        LblDescripcionPaso.Text = ""
        LblDescripcionPaso.Refresh()
        GrpPasos.Refresh()
        ArrancoPaso1()
    End Sub

  
    ''' <summary>
    ''' Sends "L". A reply byte of 6 (ASCII ACK) is success. 0 or an echo of 'L' shows an error, and
    ''' any other byte passes silently. Timer1 is stopped during the exchange and always restarted.
    ''' </summary>
    Private Sub ActualizoMapa()
        '-----------------------------------------------------------------------------------
        'Proceso que le ordena a la plaqueta que actualice el mapa
        'Requisitos 
        '           Forms:FrmPrincipal
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Timer1.Stop()
        With FrmPrincipal
            If .Conectado Then
                .Mensaje = "L"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                System.Threading.Thread.Sleep(100)
                If .IsOk Then
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        Select Case .Buffer(0)
                            Case 0
                                'Area de errores de programacion
                                .Mensaje = "Error en la comunicación 42"
                                FrmMsg.ShowDialog()
                            Case Asc(.Mensaje)
                                'Area de errores de programacion
                                .Mensaje = "Error en la comunicación 43"
                                FrmMsg.ShowDialog()
                            Case 6
                                Timer1.Start()
                                Exit Sub
                        End Select
                    Catch Ex As Exception
                        'Area de errores de programacion
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' The same exchange for "B", with errors 44 and 45. Focus ends on BtnTecla, so later shortcut
    ''' keys arrive through its KeyUp handler.
    ''' </summary>
    Private Sub ActualizoConfiguracion()
        '-----------------------------------------------------------------------------------
        'Proceso que le ordena a la plaqueta que actualice los valores de la configuracion
        'Requisitos 
        '           Forms:FrmPrincipal
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Timer1.Stop()
        With FrmPrincipal
            If .Conectado Then
                .Mensaje = "B"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                System.Threading.Thread.Sleep(100)
                If .IsOk Then
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        Select Case .Buffer(0)
                            Case 0
                                'Area de errores de programacion
                                .Mensaje = "Error en la comunicación 44"
                                FrmMsg.ShowDialog()
                            Case Asc(.Mensaje)
                                'Area de errores de programacion
                                .Mensaje = "Error en la comunicación 45"
                                FrmMsg.ShowDialog()
                            Case 6
                                Timer1.Start()
                                BtnTecla.Select()
                                Exit Sub
                        End Select
                    Catch Ex As Exception
                        'Area de errores de programacion
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
        Timer1.Start()
        BtnTecla.Select()
    End Sub

    ''' <summary>
    ''' A one-shot timer stopped first, so the dialogs and the 1.5 s sleep in ArrancoPaso1 cannot
    ''' re-enter it. On failure it waits 3 s, then exits.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        'Implemento el tiempo que necesito para hacer el mensaje y que pueda verse
        'toda aquella informacion que considere relevante para la explicacion final.
        IsOK = ArrancoPaso1()
        If Not IsOK Then
            System.Threading.Thread.Sleep(3000)
            [Salir]()
        End If
    End Sub

    ''' <summary>
    ''' For identification 80, bit 0 of Configuracion(25) selects which single sensor row is shown.
    ''' For 78, Lambda 1 is always shown and bit 0 adds Lambda 2.
    ''' </summary>
    Private Sub CargoConfiguracion()
        '-----------------------------------------------------------------------------------
        'Rutina que me carga los valores de la configuracion.
        'Requisitos 
        '           Forms:FrmPrincipal
        'Retorno    Nada
        '-----------------------------------------------------------------------------------
        Dim Temp As Byte
        With FrmPrincipal
            Temp = .Configuracion(25)                                  'Inyeccion Secuencial
            Select Case .Identificacion(2)
                Case 78    'Es inyector puro
                    If (Temp And &H1) = 0 Then
                        LblLambda2N.Visible = False                    '1V
                        LblOx2.Visible = False
                    Else
                        LblLambda2N.Visible = True                     '5v
                        LblOx2.Visible = True
                    End If
                    LblLambda1N.Visible = True
                    LblOx1.Visible = True
                    LblOBD.Visible = True
                    LblOBDNombre.Visible = True
                Case 80    'Es inyector escencial
                    If (Temp And &H1) = 0 Then
                        LblLambda1N.Visible = True                     '1V
                        LblOx1.Visible = True                          '1V
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                    Else
                        LblLambda1N.Visible = False
                        LblOx1.Visible = False
                        LblLambda2N.Visible = True                     '5v
                        LblOx2.Visible = True                          '5v
                    End If
                    LblOBD.Visible = False
                    LblOBDNombre.Visible = False
                Case Else
                    LblLambda1N.Visible = True                         '1V
                    LblOx1.Visible = True                              '1V
            End Select
        End With
    End Sub

    ''' <summary>
    ''' One-shot delay armed after each command. Timer2 sampling resumes only after the interval the
    ''' caller set.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        'Reanudo la captura de parametros
        Timer4.Stop()
        Timer2.Start()
    End Sub
End Class
