' Polls a connected controller through FrmPrincipal.ComA and turns the returned bytes into engine
' and gas-system readings on this diagnostic form; it also sends the user's changes back. On each
' Timer1 tick while the window is in Normal state, Timer1_Tick sends "E", copies reply bytes 1 to
' 32 into FrmPrincipal.Parametros, and calls Mostrar and then Muestro, which sets label text,
' colours and icon visibility from those bytes. Every 600 connected ticks, the tick also fetches
' running-time totals with "Q". The exclusion buttons and BtnTecla either flip bits or advance the
' state code, then hand the result to FrmInstalacion.SubTarea; the checkbox edits
' Configuracion(29) and sends "B". State is shared through FrmPrincipal (Parametros,
' Configuracion, Buffer, Mensaje, IsOk, Conectado) and the Blinking, Intentos and Timer_1_Min
' counters; Tecla and ActualizoCambios stop Timer1 around their exchanges, while
' ActualizoTiempoFuncionamiento runs inside a tick.
Partial Public Class FrmDiagnostico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Parametros, Configuracion and Identificacion from FrmPrincipal and writes only to this
    ''' form's controls; it sends nothing to the device. LblRPM must be set first, because the
    ''' emulator and status sections below test LblRPM.Text = "0" rather than the raw bytes.
    ''' </summary>
    Private Sub Muestro()
        Dim I As Byte
        Dim CalParam As Integer = 0
        Dim ValParam As Integer = 0
        Dim Valord As Double = 0
        Dim Color1 As Drawing.Color
        Dim Color2 As Drawing.Color
        With FrmPrincipal

            'RPM  Vel 
            CalParam = (.Parametros(1) * 255) + .Parametros(2)
            ValParam = CalParam
            ' Combines a high and a low byte as high * 255 + low, so bytes 2 and 10 give 520.
            ' Values below 120 show "0" and values above 9999 show "9999". That "0" is what the
            ' later sections treat as the engine being stopped.
            Select Case ValParam
                Case 0 To 119
                    LblRPM.Text = "0"
                Case 120 To 9999
                    LblRPM.Text = CalParam
                Case Else
                    LblRPM.Text = "9999"
            End Select


            'TEMP. GAS
            I = .Parametros(3)
            Select Case I
                Case 0 To 21
                    ValParam = 137 - ((I * 137) / 59)
                    If ValParam > 110 Then
                        LblTempGas.Text = 110
                    Else
                        LblTempGas.Text = ValParam
                    End If

                Case 22 To 53
                    LblTempGas.Text = CInt(108 - ((I * 108) / 108))

                Case Else
                    ValParam = 76 - ((I * 76) / 189)
                    If ValParam < -40 Then
                        LblTempGas.Text = -40
                    Else
                        LblTempGas.Text = ValParam
                    End If
            End Select

            'TEMPERATURA Reductor
            I = .Parametros(4)
            ' Identical three-band conversion to the gas temperature, differing only in the source
            ' byte Parametros(4) and the target LblTempRed.
            Select Case I
                Case 0 To 21
                    ValParam = 137 - ((I * 137) / 59)
                    If ValParam > 110 Then
                        LblTempRed.Text = 110
                    Else
                        LblTempRed.Text = ValParam
                    End If
                Case 22 To 53
                    LblTempRed.Text = CInt(108 - ((I * 108) / 108))
                Case Else
                    ValParam = 76 - ((I * 76) / 189)
                    If ValParam < -40 Then
                        LblTempRed.Text = -40
                    Else
                        LblTempRed.Text = ValParam
                    End If
            End Select


            'Pres. Gas
            I = .Configuracion(61)
            ' Bit 1 of Configuracion(61) picks the scale for both pressure and MAP. Clear gives
            ' Parametros(5) * 1.67 / 100, so 60 shows 1.00; set gives Parametros(5) * 0.02, so 60
            ' shows 1.20. In either scale the MAP label and caption appear only when
            ' Configuracion(16) is nonzero.
            If (I And &H2) = 0 Then
                ' The "fixed" format writes two decimals with the current culture's separator; the
                ' oxygen colouring below parses the label text back with that same culture.
                LblPress.Text = Format((.Parametros(5) * 1.67) / 100, "fixed")
                'MAP final
                If .Configuracion(16) <> 0 Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format((.Parametros(6) / 100) + 0.1, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            Else
                LblPress.Text = Format((.Parametros(5) * 0.02), "fixed")
                'MAP final
                If .Configuracion(16) <> 0 Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format((.Parametros(6) * 0.02), "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            End If

            'OX 1  
            I = .Configuracion(23)
            LblOx1.Text = Format(.Parametros(7) * 0.0196, "fixed")

            ' When Identificacion(2) is 80, the second label repeats Parametros(7) instead of
            ' reading Parametros(8), so both labels and their colours always match on such units.
            If .Identificacion(2) = 80 Then
                'SI TIENE 1 SOLA SONDA--------------------------
                LblOx2.Text = Format((.Parametros(7) * 0.0196), "fixed")
            Else
                '                                     PARTIMOS DE QUE TENGO 2 O MAS SONDAS---
                'OX 2
                LblOx2.Text = Format(.Parametros(8) * 0.0196, "fixed")
            End If

            ' Only sensor types 1 and 2 recolour the labels; any other type leaves BackColor as it
            ' was. The colour comes from the label text parsed into Valord, so it uses the rounded
            ' two-decimal value rather than the raw byte.
            Select Case I
                Case 1  '0.02v. por 50 divisiones. AFR de 08.5..a..30
                    ' Volts are scaled by 100 and capped at 255 so the result fits the Byte I.
                    ' From 0 to 50 red ramps up with green full (I = 40 gives red 204, a
                    ' yellow-green). From 51 to 100 green ramps down with red full (I = 80 gives
                    ' green 102). Anything above 100 is pure red.
                    Valord = LblOx1.Text
                    Valord = Valord * 100
                    If Valord > 255 Then
                        Valord = 255
                    End If
                    I = Valord
                    Select Case I
                        Case 0 To 50
                            Color1 = Drawing.Color.FromArgb(I * 5.1, 255, 0)
                        Case 51 To 100
                            Color1 = Drawing.Color.FromArgb(255, 255 - ((I - 50) * 5.1), 0)
                        Case Else
                            Color1 = Drawing.Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx1.BackColor = Color1

                    ' The second label goes through the same mapping independently, so each sensor
                    ' gets its own colour.
                    Valord = LblOx2.Text
                    Valord = Valord * 100
                    If Valord > 255 Then
                        Valord = 255
                    End If
                    I = Valord
                    Select Case I
                        Case 0 To 50
                            Color2 = Drawing.Color.FromArgb(I * 5.1, 255, 0)
                        Case 51 To 100
                            Color2 = Drawing.Color.FromArgb(255, 255 - ((I - 50) * 5.1), 0)
                        Case Else
                            Color2 = Drawing.Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx2.BackColor = Color2

                Case 2  '0.01v. por 100 divisiones. AFR de .9..a...20.. 
                    'sonda lineal

                    Valord = LblOx1.Text
                    ' CInt keeps Valord whole, so it never falls between the integer Case ranges,
                    ' for example at 200.5. From 0 to 200 the label is plain green. From 201 to
                    ' 250 red rises after subtracting 200 (220 gives red 102). From 251 to 300
                    ' green falls (290 leaves 90, giving green 255 - 40*5.1 = 51). Above 300 the
                    ' label is red.
                    Valord = CInt(Valord * 100)
                    If Valord > 500 Then
                        Valord = 500
                    End If
                    Select Case Valord
                        Case 0 To 200
                            Color1 = Drawing.Color.FromArgb(0, 255, 0)
                        Case 201 To 250
                            Valord -= 200
                            Color1 = Drawing.Color.FromArgb(Valord * 5.1, 255, 0)

                        Case 251 To 300
                            Valord -= 200
                            Color1 = Drawing.Color.FromArgb(255, 255 - ((Valord - 50) * 5.1), 0)
                        Case Else
                            Color1 = Drawing.Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx1.BackColor = Color1


                    Valord = LblOx2.Text
                    Valord = CInt(Valord * 100)
                    If Valord > 500 Then
                        Valord = 500
                    End If
                    Select Case Valord
                        Case 0 To 200
                            Color2 = Drawing.Color.FromArgb(0, 255, 0)
                        Case 201 To 250
                            Valord = Valord - 200
                            Color2 = Drawing.Color.FromArgb(Valord * 5.1, 255, 0)
                        Case 251 To 300
                            Valord = Valord - 200
                            Color2 = Drawing.Color.FromArgb(255, 255 - ((Valord - 50) * 5.1), 0)
                        Case Else
                            Color2 = Drawing.Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx2.BackColor = Color2

            End Select

            'EMULADOR   
            I = .Parametros(10)
            ' Only the low five bits of Parametros(10) form the state code; bit 7 is read
            ' separately at the end for OBD.
            I = (I And &H1F)
            ' With the engine shown as stopped, every icon is hidden. States 1 and 10 show the
            ' petrol icon and clear the bars. State 13 shows petrol and hides gas without touching
            ' the bars, which the status section then blinks.
            If LblRPM.Text = "0" Then
                PBNafta.Visible = False
                PBGas.Visible = False
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False

            ElseIf I = 1 Or I = 10 Then
                PBNafta.Visible = True
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False


            ElseIf I = 13 Then
                PBNafta.Visible = True
                PBGas.Visible = False
            Else
                ' Configuracion(17) picks how Parametros(9) fills the four quarter bars. Modes 0
                ' and 3, and any value other than 1 or 2, leave the bars as they were.
                Select Case .Configuracion(17)
                    Case 0, 3

                    Case 1
                        ' Thresholds run Configuracion(21) <= (20) <= (19) <= (18): the lower
                        ' Parametros(9), the more bars, and anything above Configuracion(18) shows
                        ' only PBRes. With thresholds 50, 100, 150 and 200, a reading of 120
                        ' lights three bars. A Case range whose bottom is above its top matches
                        ' nothing, so out-of-order thresholds skip bands.
                        Select Case .Parametros(9)
                            Case 0 To .Configuracion(21)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = True
                                PB3_4.Visible = True
                                PB4_4.Visible = True
                            Case .Configuracion(21) + 1 To .Configuracion(20)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = True
                                PB3_4.Visible = True
                                PB4_4.Visible = False
                            Case .Configuracion(20) + 1 To .Configuracion(19)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = True
                                PB3_4.Visible = False
                                PB4_4.Visible = False
                            Case .Configuracion(19) + 1 To .Configuracion(18)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = False
                                PB3_4.Visible = False
                                PB4_4.Visible = False
                            Case Else
                                PBRes.Visible = True
                                PB1_4.Visible = False
                                PB2_4.Visible = False
                                PB3_4.Visible = False
                                PB4_4.Visible = False
                        End Select

                    Case 2
                        ' Thresholds run the other way, Configuracion(18) <= (19) <= (20) <= (21).
                        ' At or below Configuracion(18) only PBRes shows, each higher band adds a
                        ' bar, and all four show above Configuracion(21). With thresholds 50, 100,
                        ' 150 and 200, a reading of 120 lights two bars.
                        Select Case .Parametros(9)
                                '                                          AQUI INVERTI EL FUNCIONAMIENTO, ASI QUE LOS RETRASOS SON LO PRIMERO QUE SE APAGA...
                            Case 0 To .Configuracion(18)
                                PBRes.Visible = True
                                PB1_4.Visible = False
                                PB2_4.Visible = False
                                PB3_4.Visible = False
                                PB4_4.Visible = False
                            Case .Configuracion(18) + 1 To .Configuracion(19)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = False
                                PB3_4.Visible = False
                                PB4_4.Visible = False
                            Case .Configuracion(19) + 1 To .Configuracion(20)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = True
                                PB3_4.Visible = False
                                PB4_4.Visible = False
                            Case .Configuracion(20) + 1 To .Configuracion(21)
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = True
                                PB3_4.Visible = True
                                PB4_4.Visible = False
                            Case Else
                                PBRes.Visible = False
                                PB1_4.Visible = True
                                PB2_4.Visible = True
                                PB3_4.Visible = True
                                PB4_4.Visible = True
                        End Select

                End Select

            End If

            I = .Parametros(11)
            I = .Parametros(12)
            'TIEMPO DE INYECCION nafta
            CalParam = (.Parametros(13) * 255) + .Parametros(14)
            ' Injection times use the same high * 255 + low combination divided by 125, so bytes 1
            ' and 0 give 255 / 125 = 2.04.
            LblInyNafta.Text = Format(CalParam / 125, "fixed")

            'TIEMPO DE INYECCION gas
            CalParam = (.Parametros(15) * 255) + .Parametros(16)
            LblInyGas.Text = Format(CalParam / 125, "fixed")

            I = .Parametros(10)
            I = (I And &H1F)
            ' The state code sets LblStatus text and colour and drives PBNafta and PBGas. Codes 0,
            ' 12 and 14 to 31 match no case, so the label keeps whatever text it had from an
            ' earlier tick.
            Select Case I
                Case 1
                    If LblRPM.Text = "0" Then
                        PBNafta.Visible = False
                        LblStatus.ForeColor = Drawing.Color.White
                        LblStatus.Text = "Esperando rpm..."
                    Else
                        PBNafta.Visible = True
                        LblStatus.ForeColor = Drawing.Color.Red
                        LblStatus.Text = "Nafta"
                    End If
                    PBGas.Visible = False
                Case 2
                    If LblRPM.Text = "0" Then
                        PBNafta.Visible = False
                        LblStatus.ForeColor = Drawing.Color.White
                        LblStatus.Text = "Esperando rpm..."
                    Else
                        PBNafta.Visible = True
                        ' Blinking is one counter shared by every blinking state. Here it cycles 0
                        ' to 11, and the gas icon shows for the first 5 of each 12 ticks. States
                        ' 3, 4, 5 and 13 use cycles of 10, 8, 6 and 6 ticks. A count left above a
                        ' new state's limit resets to 0 on that state's next tick.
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
                        LblStatus.ForeColor = Drawing.Color.Red
                        LblStatus.Text = "Retraso"
                    End If
                Case 3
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
                    LblStatus.ForeColor = Drawing.Color.Yellow
                    LblStatus.Text = "Solicitud"

                Case 4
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

                    LblStatus.ForeColor = Drawing.Color.Yellow
                    LblStatus.Text = "Conmutando"
                Case 5
                    ' State 5 leaves PBNafta as the emulator section set it and blinks only the
                    ' gas icon, visible 2 ticks in 6.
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
                    LblStatus.ForeColor = Drawing.Color.Yellow
                    LblStatus.Text = "Cambio"
                ' Gas and Aporte show the gas icon alone. Retorno and Inyección Continua change
                ' only the text and colour, so the icons stay as the emulator section left them.
                Case 6
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Drawing.Color.DarkTurquoise
                    LblStatus.Text = "Gas"

                Case 7
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Drawing.Color.LightGreen
                    LblStatus.Text = "Aporte"
                Case 8
                    LblStatus.ForeColor = Drawing.Color.LightGreen
                    LblStatus.Text = "Retorno"

                Case 9
                    LblStatus.ForeColor = Drawing.Color.Orange
                    LblStatus.Text = "Inyección Continua"
                ' Avería, Emergencia and Presión baja also force LblStatus visible; the other
                ' states leave its visibility unchanged.
                Case 10
                    LblStatus.ForeColor = Drawing.Color.Goldenrod
                    LblStatus.Text = "Avería"
                    LblStatus.Visible = True
                Case 11
                    LblStatus.ForeColor = Drawing.Color.White
                    LblStatus.Text = "Emergencia"
                    LblStatus.Visible = True
                Case 13
                    LblStatus.ForeColor = Drawing.Color.Red
                    LblStatus.Text = "Presión baja"
                    LblStatus.Visible = True
                    ' Presión baja alternates all four bars with the PBRes icon on a 6-tick cycle.
                    ' The emulator section left the bars untouched for this state.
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

            ' Bit 7 of Parametros(10) is the OBD flag and is independent of the five-bit state
            ' code.
            I = (.Parametros(10)) And &H80
            If I = 0 Then
                LblOBD.Text = "OFF"
            Else
                LblOBD.Text = "ON"
            End If

        End With
    End Sub


    ''' <summary>
    ''' Polling runs only while WindowState is Normal, so a minimized or maximized form neither
    ''' polls nor counts failures or running time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim CharPorcion As Byte

        With FrmPrincipal
            If Me.WindowState = FormWindowState.Normal Then
                If .Conectado Then
                    .Mensaje = "E"
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    If .IsOk Then

                        .Buffer = .ComA.ReciboMensaje(.Mensaje)


                        Try
                            ' A first byte of 0 counts as a failure, and an echoed "E" is the only
                            ' success path. Any other first byte leaves IsOk True, which resets
                            ' Intentos without updating the readings. A reply shorter than 33
                            ' bytes throws on copying, is caught and counts as a failure.
                            CharPorcion = .Buffer(0)
                            Select Case CharPorcion

                                Case 0   'si el Aduino devuelve un codigo de error
                                    .IsOk = False

                                Case Asc(.Mensaje)  'si el Arduino devuelve el mismo caracter que mande
                                    Dim J As Integer
                                    ' Reply bytes 1 to 32 map one-to-one onto Parametros(1) to
                                    ' Parametros(32), so Parametros must hold at least 33
                                    ' elements; byte 0 is the echo.
                                    For J = 1 To 32
                                        .Parametros(J) = .Buffer(J)
                                    Next

                                    ' Display runs only after all 32 bytes are copied, so Muestro
                                    ' never mixes values from two replies.
                                    Mostrar()
                                    Muestro()
                                    If .Conectado = False Then
                                        .MostrarConectado()
                                        .Conectado = True
                                    End If
                                Case Else
                            End Select
                        Catch ex As Exception
                            .IsOk = False
                        End Try
                    Else
                        .IsOk = False
                    End If

                    ' Intentos counts consecutive failures, and any success resets it to 0. The
                    ' sixth failure in a row shows Desconectado and clears the readings. Clamping
                    ' back to 5 makes every further failure repeat that until one reply succeeds.
                    If .IsOk = False Then
                        Intentos += 1
                    Else
                        Intentos = 0
                    End If

                    If Intentos > 5 Then
                        Intentos = 5
                        LblStatus.Visible = True
                        LblStatus.ForeColor = Drawing.Color.GreenYellow
                        LblStatus.Text = "Desconectado"
                        LimpioValores()
                        .MostrarDesconectado()
                    End If

                    ' Timer_1_Min counts every connected tick, successful or not. On the 600th it
                    ' calls ActualizoTiempoFuncionamiento, which sends "Q" on the same port within
                    ' this tick.
                    Timer_1_Min += 1
                    If Timer_1_Min >= 600 Then
                        Timer_1_Min = 0
                        ActualizoTiempoFuncionamiento()
                    End If

                Else
                    ' When not connected nothing is sent, and Desconectado is shown on every tick
                    ' without calling LimpioValores.
                    LblStatus.Visible = True
                    LblStatus.ForeColor = Drawing.Color.GreenYellow
                    LblStatus.Text = "Desconectado"
                    .MostrarDesconectado()
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Sends "Q", keeps the whole reply in FrmPrincipal.Reloj, then decodes two little-endian
    ''' counters from it: bytes 1 to 15 for gas and 17 to 31 for petrol. Each counter is shown as
    ''' its quotient and remainder by 60, with the remainder padded to two digits.
    ''' </summary>
    Private Sub ActualizoTiempoFuncionamiento()
        Dim valor_long As ULong
        With FrmPrincipal
            .Mensaje = "Q"
            .IsOk = .ComA.TransmitoMensaje(.Mensaje)
            If .IsOk Then
                .Buffer = .ComA.ReciboMensaje(.Mensaje)
                .Reloj = .Buffer
            Else
                .IsOk = False
            End If
            If .IsOk Then
                Dim I As Integer
                ' Both boxes are emptied before decoding, so a reply that throws partway leaves
                ' them blank, or leaves only the gas box filled.
                TBTiempoAGas.Text = ""
                TBTiempoANafta.Text = ""
                Try
                Dim H(32) As Byte
                ' Reloj must hold at least 33 bytes, because this loop reads index 32; a shorter
                ' reply is caught below.
                For I = 0 To 32
                    H(I) = FrmPrincipal.Reloj(I)
                Next
                'AHORA ACTUALIZO LOS VALORES DE TIEMPOS DE FUNCIONAMIENTO
                valor_long = FrmPrincipal.Reloj(1)
                For I = 2 To 15
                    valor_long += FrmPrincipal.Reloj(I) * (256 ^ (I - 1))
                Next
                ' The text is built right to left. For 300, the remainder 0 is padded to "00",
                ' prefixed with ":", and then the quotient 5 is prepended, giving "5:00".
                TBTiempoAGas.Text = (valor_long Mod 60)
                If (valor_long Mod 60) < 10 Then
                    TBTiempoAGas.Text = ("0") & TBTiempoAGas.Text
                End If
                TBTiempoAGas.Text = (":") & TBTiempoAGas.Text
                valor_long = valor_long \ 60
                TBTiempoAGas.Text = valor_long & TBTiempoAGas.Text

                'hago lo mismo para los tiempos de nafta
                valor_long = FrmPrincipal.Reloj(17)
                ' Petrol uses bytes 17 to 31 with weights 256^(I-17). Bytes 16 and 32 belong to
                ' neither total.
                For I = 18 To 31
                    valor_long += FrmPrincipal.Reloj(I) * (256 ^ (I - 17))
                Next
                ' Same formatting as the gas total, so a petrol total of 125 shows "2:05".
                TBTiempoANafta.Text = (valor_long Mod 60)
                If (valor_long Mod 60) < 10 Then
                    TBTiempoANafta.Text = ("0") & TBTiempoANafta.Text
                End If
                TBTiempoANafta.Text = (":") & TBTiempoANafta.Text
                valor_long = valor_long \ 60
                TBTiempoANafta.Text = valor_long & TBTiempoANafta.Text
                Catch ex As Exception
                    .IsOk = False
                End Try

            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets readings and icons after a lost connection. The zero texts are fixed strings with a
    ''' comma separator, unlike the Format calls in Muestro, which follow the current culture.
    ''' LblStatus, LblOBD and the oxygen background colours are left as they were.
    ''' </summary>
    Private Sub LimpioValores()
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
        LblInyNafta.Text = "0,00"
        LblInyGas.Text = "0,00"

    End Sub


    Private Sub BtnExcluirA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcluirA.Click
        ExcluirA()
    End Sub

    Private Sub BtnExcluirA_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnExcluirA.MouseDown
        ExcluirA()
    End Sub

    ''' <summary>
    ''' Flips bit 4 (&amp;H10) of Parametros(30). Bits 4 to 7 of that byte are toggled by ExcluirA
    ''' to ExcluirD. The new byte is passed, with the current five-bit state code and Porc = 0, to
    ''' FrmInstalacion.SubTarea. The toggle starts from Parametros(30) as it stands at each call.
    ''' </summary>
    Public Sub ExcluirA()
        Dim SubTar, TareaA As Byte
        Dim Porc As Byte = 0
        With FrmPrincipal
            SubTar = .Parametros(10)
            SubTar = (SubTar And &H1F)
            TareaA = .Parametros(30)
            If (TareaA And &H10) <> 0 Then
                TareaA = TareaA And &HEF
            Else
                TareaA = TareaA Or &H10
            End If
        End With
        FrmInstalacion.SubTarea(SubTar, TareaA, Porc)
        ' Focus goes back to BtnTecla, so its KeyDown handler keeps passing keys to TeclaRapida.
        BtnTecla.Select()
    End Sub

    Private Sub BtnExcluirB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcluirB.Click
        ExcluirB()
    End Sub


    Private Sub BtnExcluirB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnExcluirB.MouseDown
        ExcluirB()
    End Sub

    ''' <summary>
    ''' Same as ExcluirA but for bit 5 (&amp;H20); the mask &amp;HDF clears only that bit.
    ''' </summary>
    Public Sub ExcluirB()
        Dim SubTar, TareaA As Byte
        Dim Porc As Byte = 0
        With FrmPrincipal
            SubTar = .Parametros(10)
            SubTar = (SubTar And &H1F)
            TareaA = .Parametros(30)
            If (TareaA And &H20) <> 0 Then
                TareaA = TareaA And &HDF
            Else
                TareaA = TareaA Or &H20
            End If
        End With
        FrmInstalacion.SubTarea(SubTar, TareaA, Porc)
        BtnTecla.Select()
    End Sub

    Private Sub BtnExcluirC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcluirC.Click
        ExcluirC()
    End Sub

    Private Sub BtnExcluirC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnExcluirC.MouseDown
        ExcluirC()
    End Sub

    ''' <summary>
    ''' Toggles bit 6 (&amp;H40); the mask &amp;HBF clears only that bit.
    ''' </summary>
    Public Sub ExcluirC()
        Dim SubTar, TareaA As Byte
        Dim Porc As Byte = 0
        With FrmPrincipal
            SubTar = .Parametros(10)
            SubTar = (SubTar And &H1F)
            TareaA = .Parametros(30)
            If (TareaA And &H40) <> 0 Then
                TareaA = TareaA And &HBF
            Else
                TareaA = TareaA Or &H40
            End If
        End With
        FrmInstalacion.SubTarea(SubTar, TareaA, Porc)
        BtnTecla.Select()
    End Sub

    Private Sub BtnExcluirD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcluirD.Click
        ExcluirD()
    End Sub

    Private Sub BtnExcluirD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnExcluirD.MouseDown
        ExcluirD()
    End Sub

    ''' <summary>
    ''' Toggles bit 7 (&amp;H80); the mask &amp;H7F clears only that bit.
    ''' </summary>
    Public Sub ExcluirD()
        Dim SubTar, TareaA As Byte
        Dim Porc As Byte = 0
        With FrmPrincipal
            SubTar = .Parametros(10)
            SubTar = (SubTar And &H1F)
            TareaA = .Parametros(30)
            If (TareaA And &H80) <> 0 Then
                TareaA = TareaA And &H7F
            Else
                TareaA = TareaA Or &H80
            End If
        End With
        FrmInstalacion.SubTarea(SubTar, TareaA, Porc)
        BtnTecla.Select()
    End Sub

    Private Sub BtnTecla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTecla.Click
        Tecla()
    End Sub

    Private Sub BtnTecla_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnTecla.KeyDown
        Dim numKeyCode As System.Windows.Forms.Keys = e.KeyCode
        TeclaRapida(numKeyCode)
    End Sub

    ''' <summary>
    ''' Advances the five-bit state code one step and requests it through SubTarea, passing
    ''' Parametros(30) unchanged. Codes 0 to 4 become 1 to 5, codes 5 and 6 become 8, and 8 wraps to
    ''' 1; 7 and 9 to 31 are sent unchanged. The checks must stay in this order, since testing 6
    ''' before 8 would carry 5 straight on to 1.
    ''' </summary>
    Private Sub Tecla()
        Dim SubTar, TareaA As Byte
        Dim Porc As Byte = 0

        With FrmPrincipal
            SubTar = .Parametros(10)
            SubTar = (SubTar And &H1F)
            If SubTar < 6 Then
                SubTar += 1
            End If
            If SubTar = 8 Then
                SubTar = 1
            End If
            If SubTar = 6 Then
                SubTar = 8
            End If
            TareaA = .Parametros(30)
        End With

        ' Timer1 is paused so no poll tick runs while SubTarea executes.
        Timer1.Stop()
        FrmInstalacion.SubTarea(SubTar, TareaA, Porc)
        Timer1.Start()
    End Sub

    Private Sub CkBHabilitarDiagnostico_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkBHabilitarDiagnostico.CheckedChanged
        HabilitarDiagnostico()
    End Sub

    ''' <summary>
    ''' Sets or clears bit 6 (&amp;H40) of Configuracion(29) from the checkbox state, so the
    ''' CheckedChanged and Click handlers that both call this compute the same byte. The byte is
    ''' written back before ActualizoCambios sends "B".
    ''' </summary>
    Private Sub HabilitarDiagnostico()
        Dim configuracion29 As Byte = FrmPrincipal.Configuracion(29)
        If CkBHabilitarDiagnostico.CheckState = CheckState.Checked Then
            configuracion29 = configuracion29 Or &H40
        Else
            configuracion29 = configuracion29 And &HBF
        End If
        FrmPrincipal.Configuracion(29) = configuracion29
        ActualizoCambios()
        BtnTecla.Select()
    End Sub


    ''' <summary>
    ''' Sends "B" and waits 100 ms before reading the reply, with Timer1 stopped for the whole
    ''' exchange and restarted on every path. A reply byte of 6 is success. A 0 or an echoed "B"
    ''' replaces Mensaje with an error text and shows FrmMsg modally. A missing or empty reply is
    ''' caught and only sets IsOk to False, without a message.
    ''' </summary>
    Private Sub ActualizoCambios()


        'GuardarConfigEnArduino
        If Not FormDiagnosticoCargado Then
            Exit Sub
        End If
        Timer1.Stop()

        With FrmPrincipal
            If .Conectado = True Then
                .Mensaje = "B"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                Threading.Thread.Sleep(100)
                If .IsOk Then

                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        Select Case .Buffer(0)
                            Case 0  'si el Arduino devuelve un codigo de error
                                .Mensaje = "Error en la comunicación 51"
                                FrmMsg.ShowDialog()

                            ' Case 0 is tested first, so when this case is reached Mensaje still
                            ' holds "B".
                            Case Asc(.Mensaje)  'si el Arduino devuelve el mismo caracter que mande
                                .Mensaje = "Error en la comunicación 52"
                                FrmMsg.ShowDialog()
                            Case 6  'Recibió bien los datos        
                                Timer1.Start()
                                Exit Sub
                        End Select
                    Catch ex As Exception
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
        Timer1.Start()

    End Sub


    Private Sub CkBHabilitarDiagnostico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkBHabilitarDiagnostico.Click
        HabilitarDiagnostico()
    End Sub

    ''' <summary>
    ''' Shows the gas temperature reading with its captions and panel. OcultarTempGas hides exactly
    ''' these four controls, so the two methods must be edited together.
    ''' </summary>
    Private Sub VerTempGas()

        LblTempGasN.Visible = True
        LblTempGas.Visible = True
        LblSensoresTempGasN.Visible = True
        PnlBaseTempGas.Visible = True

    End Sub

    Private Sub OcultarTempGas()

        LblTempGasN.Visible = False
        LblTempGas.Visible = False
        LblSensoresTempGasN.Visible = False
        PnlBaseTempGas.Visible = False
    End Sub

    ''' <summary>
    ''' One ToolTip instance serves both pressure captions; calling SetToolTip again on the same
    ''' control replaces the previous text rather than adding a second tip.
    ''' </summary>
    Private TTLblPresGasN As New ToolTip

    ''' <summary>
    ''' Relabels the pressure reading as injector pressure; only the caption and tooltip change, not
    ''' the scaling in Muestro.
    ''' </summary>
    Private Sub MostrarPresionInyectores()
        LblPresGasN.Text = ("Pres. Iny. [bar]")
        TTLblPresGasN.SetToolTip(LblPresGasN, "Presión en los Inyectores," & vbNewLine & _
                "expresada en Bar relativos.")
    End Sub

    ''' <summary>
    ''' Counterpart for reducer pressure, rewriting the same label and tooltip.
    ''' </summary>
    Private Sub MostrarPresionReductor()
        LblPresGasN.Text = ("Pres. Red. [bar]")
        TTLblPresGasN.SetToolTip(LblPresGasN, "Presión en el reductor de presión," & vbNewLine & _
                "expresada en Bar relativos.")
    End Sub
End Class
