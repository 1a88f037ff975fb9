' Shows live readings from the device and edits installation options on this form, using state
' kept on FrmPrincipal. The request methods fill FrmPrincipal.Tarea and send the "T" command
' through ComA. When the reply starts with that command's character code, they copy reply bytes 1
' to 16 into FrmPrincipal.Parametros. Muestro turns Parametros and Configuracion into label text,
' sensor colours and fuel and level icons, and steps the Blinking counter once per call for
' flashing states. The option handlers set or clear single bits in Configuracion bytes and call
' ActualizoConfig, and most do nothing until FormInstalacionCargado is true.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

#Region "Funciones Locales"

#Region "Muestro"

    ''' <summary>
    ''' Redraws every reading from the 16 bytes last copied into Parametros. It reads only
    ''' FrmPrincipal state, so it shows new values only after a request method has refreshed
    ''' Parametros. The Blinking counter advances on each call, so flashing speed depends on how
    ''' often this runs.
    ''' </summary>
    Private Sub Muestro()
        Dim Modo As Byte
        Dim RPM As Int32
        Dim Temp As Int32
        Dim Lambda As Double
        Dim Color1 As Color
        Dim Color2 As Color

        With FrmPrincipal
            ' Aquí muestro todos los datos en la pantalla.
            RPM = .Parametros(1) * 255 + .Parametros(2)
            RPM = CInt(RPM)

            ' Readings under 120 display as 0 and anything above 9999 is clamped. The "0" text is
            ' tested further down to decide whether the engine is running.
            Select Case RPM
                Case 0 To 119
                    LblRPM.Text = "0"
                Case 120 To 9999
                    LblRPM.Text = RPM
                Case Else
                    LblRPM.Text = "9999"
            End Select

            Modo = .Parametros(3)

            ' Parametros(3) is a raw byte mapped to degrees by one of three linear pieces, chosen
            ' by its range. The same mapping is repeated for Parametros(4) below.
            Select Case Modo
                Case 0 To 21
                    ' Assigning the Double result to Int32 rounds it: 10 gives 137-23.2=113.8,
                    ' which rounds to 114 and is capped at 110, while 21 gives 88.
                    Temp = 137 - (Modo * 137 / 59)
                    If Temp > 110 Then
                        LblTempGas.Text = 110
                    Else
                        LblTempGas.Text = Temp
                    End If
                Case 22 To 53
                    ' This piece reduces to 108 minus the raw value, so 30 shows 78.
                    LblTempGas.Text = CInt(108 - (Modo * 108 / 108))
                Case Else
                    ' For example, 100 gives 76-40.2=35.8, shown as 36, and 255 gives -27.
                    Temp = 76 - (Modo * 76 / 189)
                    If Temp < -40 Then
                        LblTempGas.Text = -40
                    Else
                        LblTempGas.Text = Temp
                    End If
            End Select

            Modo = .Parametros(4)

            Select Case Modo
                Case 0 To 21
                    Temp = 137 - (Modo * 137 / 59)
                    If Temp > 110 Then
                        LblTempRed.Text = 110
                    Else
                        LblTempRed.Text = Temp
                    End If
                Case 22 To 53
                    LblTempRed.Text = CInt(108 - (Modo * 108 / 108))
                Case Else
                    Temp = 76 - (Modo * 76 / 189)
                    If Temp < -40 Then
                        LblTempRed.Text = -40
                    Else
                        LblTempRed.Text = Temp
                    End If
            End Select

            Modo = .Configuracion(61)
            ' Bit 1 of Configuracion(61) picks the pressure scaling. Bit 0 of the same byte is the
            ' gas temperature sensor option, set in the last handler of this file.
            If (Modo And &H2) = &H0 Then
                ' With the bit clear, a raw 100 shows as 1.67; with it set, the Else branch shows
                ' 100 as 2.00. "fixed" formatting gives two decimals with the current culture's
                ' separator.
                LblPress.Text = Format(.Parametros(5) * 1.67 / 100, "fixed")
                ' A nonzero Configuracion(16) shows the MAP reading. With bit 1 clear, a raw 90
                ' shows as 1.00 (0.9 plus the 0.1 offset).
                If .Configuracion(16) Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) / 100 + 0.1, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            Else
                LblPress.Text = Format(.Parametros(5) * 0.02, "fixed")
                If .Configuracion(16) Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) * 0.02, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            End If

            ' Configuracion(23) picks the colour scale for the lambda labels below: 1 or 2. Any
            ' other value leaves their background colours as they were.
            Modo = .Configuracion(23)

            ' Each lambda byte is scaled by 0.0196, so 51 shows about 1.00.
            LblOx1.Text = Format(.Parametros(7) * 0.0196, "fixed")
            ' When Identificacion(2) is 80, both lambda labels show Parametros(7); otherwise the
            ' second label uses Parametros(8).
            Select Case .Identificacion(2)
                Case 80
                    LblOx2.Text = Format(.Parametros(7) * 0.0196, "fixed")
                Case Else
                    LblOx2.Text = Format(.Parametros(8) * 0.0196, "fixed")
            End Select

            Select Case Modo
                Case 1
                    ' The value is read back from the label text, so it carries the two-decimal
                    ' rounding of the display. Multiplied by 100 and capped at 255, it becomes the
                    ' colour step.
                    Lambda = LblOx1.Text
                    Lambda *= 100
                    If Lambda > 255 Then Lambda = 255
                    Modo = CInt(Lambda)

                    ' Steps 0 to 50 fade green to yellow by raising red 5.1 per step (30 gives red
                    ' 153, green 255). Steps 51 to 100 fade yellow to red by lowering green (80
                    ' gives green 102), and higher steps are pure red.
                    Select Case Modo
                        Case 0 To 50
                            Color1 = Color.FromArgb(Modo * 5.1, 255, 0)
                        Case 51 To 100
                            Color1 = Color.FromArgb(255, 255 - (Modo - 50) * 5.1, 0)
                        Case Else
                            Color1 = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx1.BackColor = Color1

                    Lambda = LblOx2.Text
                    Lambda *= 100
                    If Lambda > 255 Then Lambda = 255
                    Modo = CInt(Lambda)

                    Select Case Modo
                        Case 0 To 50
                            Color2 = Color.FromArgb(Modo * 5.1, 255, 0)
                        Case 51 To 100
                            Color2 = Color.FromArgb(255, 255 - (Modo - 50) * 5.1, 0)
                        Case Else
                            Color2 = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx2.BackColor = Color2
                Case 2
                    Lambda = LblOx1.Text
                    ' This scale uses a wider range capped at 500: up to 2.00 is green, 2.01 to
                    ' 2.50 fades to yellow, 2.51 to 3.00 fades to red, and anything above is red.
                    Lambda = CInt(Lambda * 100)
                    If Lambda > 500 Then Lambda = 500
                    Select Case Lambda
                        Case 0 To 200
                            Color1 = Color.FromArgb(0, 255, 0)
                        Case 201 To 250
                            ' Subtracting 200 reuses the 5.1-per-step ramp of scale 1; 2.30 gives
                            ' 230, then 30, so red is 153.
                            Lambda -= 200
                            Color1 = Color.FromArgb(Lambda * 5.1, 255, 0)
                        Case 251 To 300
                            Lambda -= 200
                            Color1 = Color.FromArgb(255, 255 - (Lambda - 50) * 5.1, 0)
                        Case Else
                            Color1 = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx1.BackColor = Color1

                    Lambda = LblOx2.Text
                    Lambda = CInt(Lambda * 100)
                    If Lambda > 500 Then Lambda = 500
                    Select Case Lambda
                        Case 0 To 200
                            Color2 = Color.FromArgb(0, 255, 0)
                        Case 201 To 250
                            Lambda -= 200
                            Color2 = Color.FromArgb(Lambda * 5.1, 255, 0)
                        Case 251 To 300
                            Lambda -= 200
                            Color2 = Color.FromArgb(255, 255 - (Lambda - 50) * 5.1, 0)
                        Case Else
                            Color2 = Color.FromArgb(255, 0, 0)
                    End Select
                    LblOx2.BackColor = Color2
            End Select

            ' The low five bits of Parametros(10) hold the device state used for the icons here
            ' and for the status text below. Bit 7 is read separately at the end.
            Modo = .Parametros(10)
            Modo = Modo And &H1F
            ' With the RPM label at 0, every fuel and level icon is hidden, whatever the state.
            If LblRPM.Text = "0" Then
                PBNafta.Visible = False
                PBGas.Visible = False
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False

            ElseIf Modo = 1 Or Modo = 10 Then
                ' States 1 and 10 show the gasoline icon and hide the level bars. PBGas is left as
                ' it was here.
                PBNafta.Visible = True
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False

            ElseIf Modo = 13 Then
                ' State 13 leaves the level icons to the flashing logic in the status block below.
                PBNafta.Visible = True
                PBGas.Visible = False
            Else
                ' Configuracion(17) chooses how Parametros(9), the level reading, maps to bars,
                ' using thresholds from Configuracion(18) to 21. Any value other than 1 or 2
                ' leaves the bars unchanged.
                Select Case .Configuracion(17)
                    Case 1
                        ' Scale 1 treats low readings as full and needs Configuracion(21) < 20 <
                        ' 19 < 18. With 50, 100, 150 and 200, a reading of 120 shows two bars and
                        ' anything over 200 shows only the reserve icon. A case whose lower bound
                        ' exceeds its upper bound matches nothing, so out-of-order thresholds fall
                        ' through to later cases.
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
                        ' Scale 2 runs the other way and needs Configuracion(18) < 19 < 20 < 21.
                        ' Readings up to Configuracion(18) show reserve, and readings above
                        ' Configuracion(21) show all four bars.
                        Select Case .Parametros(9)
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

            ' Both injection times reuse the RPM variable and its high*255+low combination, then
            ' divide by 125; bytes 5 and 0 give 1275, shown as 10.20.
            RPM = .Parametros(13) * 255 + .Parametros(14)
            LblInyNafta.Text = Format(RPM / 125, "fixed")

            RPM = .Parametros(15) * 255 + .Parametros(16)
            LblInyGas.Text = Format(RPM / 125, "fixed")

            Modo = .Parametros(10)
            Modo = Modo And &H1F
            ' Sets the status text and the gasoline and gas icons for each state. States not
            ' listed (0, 12 and 14 to 31) leave the status label untouched.
            Select Case Modo
                Case 1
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
                        ' Blinking is kept across calls and shared by all flashing states. Here it
                        ' cycles 0 to 11, and the gas icon is on for 5 of every 12 calls.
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
                Case 3
                    PBNafta.Visible = True
                    ' Faster flashing: the cycle runs 0 to 9, and the gas icon is on for 4 of
                    ' every 10 calls.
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
                Case 4
                    PBNafta.Visible = True
                    ' The cycle runs 0 to 7, and the gas icon is on for 3 of every 8 calls.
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
                Case 5
                    ' The cycle runs 0 to 5, and the gas icon is on for 2 of every 6 calls;
                    ' PBNafta is not changed in this state.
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
                Case 6
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Color.DarkTurquoise
                    LblStatus.Text = "Gas"
                Case 7
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Aporte"
                ' States 8 to 11 change only the status label and leave the icons as set above.
                Case 8
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Retorno"
                Case 9
                    LblStatus.ForeColor = Color.Orange
                    LblStatus.Text = "Inyección Continua"
                Case 10
                    LblStatus.ForeColor = Color.Goldenrod
                    LblStatus.Text = "Avería"
                    LblStatus.Visible = True
                Case 11 ' Modo = 11
                    LblStatus.ForeColor = Color.White
                    LblStatus.Text = "Emergencia"
                    LblStatus.Visible = True
                Case 13
                    LblStatus.ForeColor = Color.Red
                    LblStatus.Text = "Presión baja"
                    LblStatus.Visible = True
                    ' Same 0 to 5 cycle: for 2 of every 6 calls the four level bars show, and for
                    ' the other 4 only the reserve icon shows.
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

            ' Aquí muestro el estado del dispositivo
            Modo = .Parametros(10)
            ' Bit 7 of the state byte drives the OBD label, independently of the low five bits.
            Modo = Modo And &H80
            If Modo = 0 Then
                LblOBD.Text = "OFF"
            Else
                LblOBD.Text = "ON"
            End If

        End With
    End Sub
#End Region

    ''' <summary>
    ''' Puts the readings back to their idle text, which uses a comma decimal separator, and hides
    ''' every icon. LblStatus, LblOBD and the lambda colours are not reset.
    ''' </summary>
    Private Sub LimpioValores()
        LblRPM.Text = "0"
        LblTempGas.Text = "00"
        LblTempRed.Text = "00"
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

    ''' <summary>
    ''' Forwards the key code of any key pressed on BtnTecla to TeclaRapida.
    ''' </summary>
    Private Sub BtnTecla_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BtnTecla.KeyDown
        Dim NumKey As Keys
        With e
            NumKey = .KeyCode
        End With
        TeclaRapida(NumKey)
    End Sub

    ''' <summary>
    ''' On a click, sends a request that advances the device state by one step, starting from the
    ''' low five bits of Parametros(10).
    ''' </summary>
    Private Sub BtnTecla_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnTecla.MouseDown
        Dim Modo As Byte
        Dim Excl As Byte
        Dim Borr As Byte

        Borr = 0
        Modo = FrmPrincipal.Parametros(10)
        Modo = Modo And &H1F
        ' The checks run in this order: 0 to 4 step up by one, then 8 wraps to 1, then 6 jumps to
        ' 8. So 5 and 6 both become 8, 8 becomes 1, and 7 or anything above 8 is sent unchanged.
        If Modo < 6 Then
            Modo += 1
        End If
        If Modo = 8 Then
            Modo = 1
        End If
        If Modo = 6 Then
            Modo = 8
        End If

        ' Parametros(30) is passed as the second task byte, as in the fixed request methods; the
        ' third byte is 0.
        Excl = FrmPrincipal.Parametros(30)

        ' Timer1 is stopped for the whole exchange, including any error dialog SubTarea opens, and
        ' restarted afterwards.
        Timer1.Stop()
        SubTarea(Modo, Excl, Borr)
        Timer1.Start()

    End Sub

    'Pide los parámetros de la Nafta
    Public Sub Nafta()

        ' Requests the gasoline state with task code 1, filling the other two Tarea slots with
        ' Parametros(30) and 0 before the "T" command is sent. When not connected, nothing happens
        ' and IsOk keeps its previous value.
        With FrmPrincipal
            If .Conectado Then
                .Tarea(1) = 1
                .Tarea(2) = .Parametros(30)
                .Tarea(3) = 0
                .Mensaje = "T"
                ' IsOk holds the send result. It is cleared on a failed send or on any exception
                ' while reading the reply, so callers can check it after this returns.
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                If .IsOk Then
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        ' A first byte of 0 shows an error dialog with its own number. A first
                        ' byte equal to the character code of Mensaje copies bytes 1 to 16 into
                        ' Parametros, and any other first byte leaves Parametros as it was.
                        Select Case .Buffer(0)
                            Case 0
                                .Mensaje = "Error en la comunicación 24"
                                FrmMsg.ShowDialog()
                            Case Asc(.Mensaje)
                                For i As Integer = 1 To 16
                                    .Parametros(i) = .Buffer(i)
                                Next
                            Case Else
                        End Select
                    Catch ex As Exception
                        ' Any exception while reading the reply, such as a reply too short to
                        ' index, only clears IsOk and shows no message.
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
    End Sub

    ' Pide unos parámetros y los clasifica
    Public Sub Solicitud()

        With FrmPrincipal
            If .Conectado Then
                ' Same exchange as Nafta with task code 3; only the code and the error number
                ' differ.
                .Tarea(1) = 3
                .Tarea(2) = .Parametros(30)
                .Tarea(3) = 0
                .Mensaje = "T"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                If .IsOk Then
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        Select Case .Buffer(0)
                            Case 0
                                .Mensaje = "Error en la comunicación 25"
                                FrmMsg.ShowDialog()
                            Case Asc(.Mensaje)
                                For i As Integer = 1 To 16
                                    .Parametros(i) = .Buffer(i)
                                Next
                            Case Else
                        End Select
                    Catch ex As Exception
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
    End Sub

    Public Sub Gas()

        With FrmPrincipal
            If .Conectado Then
                ' Same exchange with task code 6.
                .Tarea(1) = 6
                .Tarea(2) = .Parametros(30)
                .Tarea(3) = 0
                .Mensaje = "T"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                If .IsOk Then
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        Select Case .Buffer(0)
                            Case 0
                                .Mensaje = "Error en la comunicación 26"
                                FrmMsg.ShowDialog()
                            Case Asc(.Mensaje)
                                For i As Integer = 1 To 16
                                    .Parametros(i) = .Buffer(i)
                                Next
                            Case Else
                        End Select
                    Catch ex As Exception
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' General form of the request methods, with all three task bytes supplied by the caller. The
    ''' parameters are untyped, so they accept whatever the caller passes.
    ''' </summary>
    Public Sub SubTarea(Modo, Excl, Borr)

        With FrmPrincipal
            If .Conectado Then
                .Tarea(1) = Modo
                .Tarea(2) = Excl
                .Tarea(3) = Borr
                .Mensaje = "T"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                If .IsOk Then
                    ' Unlike the fixed requests, this waits 10 ms between sending and reading the
                    ' reply.
                    System.Threading.Thread.Sleep(10)
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)
                    Try
                        Select Case .Buffer(0)
                            Case 0
                                .Mensaje = "Error en la comunicación 27"
                                FrmMsg.ShowDialog()
                            Case Asc(.Mensaje)
                                For i As Integer = 1 To 16
                                    .Parametros(i) = .Buffer(i)
                                Next
                            Case Else
                        End Select
                    Catch ex As Exception
                        ' Here an exception also shows an error dialog, not just clearing IsOk.
                        .IsOk = False
                        .Mensaje = "Error en la comunicación 28"
                        FrmMsg.ShowDialog()
                    End Try
                Else
                    .IsOk = False
                End If
            End If
        End With
    End Sub

#End Region


    ''' <summary>
    ''' Adelantar Secuencia and Cambio Secuencial exclude each other: checking this box while the
    ''' other is checked shows a message and unchecks it again.
    ''' </summary>
    Private Sub CkBOpcionesAdelantarSecuencia_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CkBOpcionesAdelantarSecuencia.CheckedChanged
        If CkBOpcionesAdelantarSecuencia.Checked Then
            If CkBOpcionesCambioSecuencial.Checked = True Then
                FrmPrincipal.Mensaje = "No es posible adelantar la secuencia si se encuentra seleccionada la opción Cambio Secuencial."
                FrmMsg.ShowDialog()
                ' Unchecking raises CheckedChanged again, which takes the Else branch and calls
                ' ActualizoOpcionesGrales, so the stored byte is rewritten with the bit clear.
                CkBOpcionesAdelantarSecuencia.Checked = False
            Else
                ' On a valid check, a notice is shown before the option is stored.
                FrmPrincipal.Mensaje = "Seleccionando la opción Adelantar Secuencia, el sistema no admitirá el aporte de nafta."
                FrmMsg.ShowDialog()
                Call ActualizoOpcionesGrales()
                BtnTecla.Select()
            End If
        Else
            Call ActualizoOpcionesGrales()
            BtnTecla.Select()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds bits 0 to 4 of Configuracion(29) and bit 1 of Configuracion(15) from the option
    ''' controls, keeping every other bit, then passes them on through ActualizoConfig.
    ''' </summary>
    Public Sub ActualizoOpcionesGrales()
        Dim ValGral As Byte
        Dim ValLPI As Byte

        ' Does nothing until FormInstalacionCargado is true, so control changes made before then
        ' write no configuration.
        If FormInstalacionCargado Then

            ValGral = FrmPrincipal.Configuracion(29)
            ValLPI = FrmPrincipal.Configuracion(15)

            ' Bit 0 of Configuracion(29).
            If CkBArranqueCaliente.CheckState = Windows.Forms.CheckState.Checked Then
                ValGral = (ValGral Or &H1)
            Else
                ValGral = (ValGral And &HFE)
            End If

            ' The EV2 output list sets bit 1 of both bytes. Index 0 clears both, 1 sets only
            ' Configuracion(29), 2 sets both, and any other index, including -1 for no selection,
            ' clears both.
            If CBSalidaEV2.SelectedIndex = 0 Then
                ValGral = (ValGral And &HFD)
                ValLPI = (ValLPI And &HFD)
            ElseIf CBSalidaEV2.SelectedIndex = 1 Then
                ValGral = (ValGral Or &H2)
                ValLPI = (ValLPI And &HFD)
            ElseIf CBSalidaEV2.SelectedIndex = 2 Then
                ' Index 2 is refused when Identificacion(&H80) is below 15. A message is shown,
                ' the list is moved to index 1, and this pass leaves bit 1 of both bytes at their
                ' stored values.
                If FrmPrincipal.Identificacion(&H80) < 15 Then
                    FrmPrincipal.Mensaje = "No es posible seleccionar esta opción para versiones de firmware anteriores a la 015"
                    FrmMsg.ShowDialog()
                    CBSalidaEV2.SelectedIndex = 1
                Else
                    ValGral = (ValGral Or &H2)
                    ValLPI = (ValLPI Or &H2)
                End If
            Else
                ValGral = (ValGral And &HFD)
                ValLPI = (ValLPI And &HFD)
            End If

            ' Bits 2, 3 and 4 follow the remaining three check boxes. Starting from 0, with
            ' Arranque Caliente checked, EV2 at index 1, only Cambio Secuencial checked of these
            ' three, the byte becomes 1+2+8 = &H0B.
            If CkBEVConAntelacion.CheckState = Windows.Forms.CheckState.Checked Then
                ValGral = (ValGral Or &H4)
            Else
                ValGral = (ValGral And &HFB)
            End If

            If CkBOpcionesCambioSecuencial.CheckState = Windows.Forms.CheckState.Checked Then
                ValGral = (ValGral Or &H8)
            Else
                ValGral = (ValGral And &HF7)
            End If

            If CkBOpcionesAdelantarSecuencia.CheckState = Windows.Forms.CheckState.Checked Then
                ValGral = (ValGral Or &H10)
            Else
                ValGral = (ValGral And &HEF)
            End If

            ' Both bytes are written back before ActualizoConfig is called.
            FrmPrincipal.Configuracion(29) = ValGral
            FrmPrincipal.Configuracion(15) = ValLPI

            Call ActualizoConfig()
            BtnTecla.Select()

        End If
    End Sub
    ''' <summary>
    ''' Mirrors the Adelantar Secuencia handler: checking this box while that option is checked
    ''' shows a message and unchecks this box. That uncheck re-enters the handler and stores the
    ''' cleared bit.
    ''' </summary>
    Private Sub CkBOpcionesCambioSecuencial_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CkBOpcionesCambioSecuencial.CheckedChanged

        If CkBOpcionesCambioSecuencial.Checked Then
            If CkBOpcionesAdelantarSecuencia.Checked = True Then
                FrmPrincipal.Mensaje = "No es posible hacer el cambio secuencial si se encuentra seleccionada la opción Adelantar Secuencia."
                FrmMsg.ShowDialog()
                CkBOpcionesCambioSecuencial.Checked = False
            Else
                If FormInstalacionCargado = True Then
                    Call ActualizoOpcionesGrales()
                    BtnTecla.Select()
                End If
            End If
        Else
            If FormInstalacionCargado = True Then
                Call ActualizoOpcionesGrales()
                BtnTecla.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On Enter or Escape, the masked box is padded with trailing zeros until its mask is full,
    ''' then focus moves to BtnTecla.
    ''' </summary>
    Private Sub MTBCorrecLambda2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MTBCorrecLambda2.KeyDown
        Dim NumKeyD As Keys

        With e
            NumKeyD = .KeyCode
        End With

        Select Case NumKeyD
            Case Keys.Enter, Keys.Escape
                With MTBCorrecLambda2
                    ' Each pass appends one '0' to the current text; with three digit positions
                    ' and '1' typed, the text becomes '100'.
                    While Not .MaskFull
                        .Text = MTBCorrecLambda2.Text + "0"
                    End While
                End With
                BtnTecla.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Bit 0 of Configuracion(25) records whether the second lambda sensor is used, and its labels
    ''' are shown or hidden to match. Other indexes leave the byte and those labels as they were.
    ''' </summary>
    Private Sub CBLambda2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CBLambda2.SelectedIndexChanged
        Dim SelIndex As Byte = 0
        Dim BufferH25 As Byte = 0

        If FormInstalacionCargado = True Then
            With FrmPrincipal
                SelIndex = CBLambda2.SelectedIndex
                BufferH25 = .Configuracion(25)
                Select Case SelIndex
                    Case 0
                        BufferH25 = (BufferH25 And &HFE)
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                    Case 1
                        BufferH25 = (BufferH25 Or &H1)
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True
                End Select
                .Configuracion(25) = BufferH25

                ' When Identificacion(2) is 80, Muestro fills both lambda labels from the same
                ' byte, so only one is shown: the first is hidden whenever the second is visible.
                ' Every other identification shows the first label.
                Select Case .Identificacion(2)
                    Case 78
                        LblLambda1N.Visible = True
                        LblOx1.Visible = True
                    Case 80
                        If LblOx2.Visible = True Then
                            LblLambda1N.Visible = False
                            LblOx1.Visible = False
                        Else
                            LblLambda1N.Visible = True
                            LblOx1.Visible = True
                        End If
                    Case Else
                        LblLambda1N.Visible = True
                        LblOx1.Visible = True
                End Select
            End With

            Call ActualizoConfig()
            BtnTecla.Select()
        End If
    End Sub

    ''' <summary>
    ''' Bit 0 of Configuracion(61) records the gas temperature sensor option, and the display is
    ''' shown or hidden through VerTempGas or OcultarTempGas. This handler has no
    ''' FormInstalacionCargado check, so it writes the byte and calls ActualizoConfig on every
    ''' change.
    ''' </summary>
    Private Sub CkBSensoresTempGas_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CkBSensoresTempGas.CheckedChanged
        Dim Buffer59 As Byte

        Buffer59 = FrmPrincipal.Configuracion(61)
        If CkBSensoresTempGas.CheckState = Windows.Forms.CheckState.Checked Then
            Buffer59 = (Buffer59 Or &H1)
            Call VerTempGas()
        Else
            Buffer59 = (Buffer59 And &HFE)
            Call OcultarTempGas()
        End If
        FrmPrincipal.Configuracion(61) = Buffer59
        Call ActualizoConfig()
        BtnTecla.Select()
    End Sub

End Class
