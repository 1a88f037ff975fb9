' Supervisor screen that reads live values from the device through FrmPrincipal.ComA, shows them,
' and turns keys and clicks into commands for FrmInstalacion. On load it sends "C", copies the
' reply into FrmPrincipal.Configuracion and fills page 0. After that, each Timer1 tick sends "E",
' copies bytes 1 to 32 of a valid reply into FrmPrincipal.Parametros, and Mostrar and Muestro
' redraw the raw labels and the decoded gauges from them. Shared state lives on FrmPrincipal
' (Mensaje, Buffer, IsOk, Conectado, Configuracion, Parametros), plus this form's Blinking
' counter, which paces the blinking pictures, and Papa, the masked box last clicked. Clicking a
' box sets Papa and spreads its byte over the bit check boxes; toggling CKB7 writes the edited
' byte back to the box and into Configuracion.
Partial Public Class FrmSupervisor
    Inherits Form

#Region "Formulario : Carga_Configuracion"

    ''' <summary>
    ''' Requests the configuration block with "C" and copies the reply byte by byte into
    ''' FrmPrincipal.Configuracion, whose length decides how many bytes are taken. A failed send or
    ''' a short reply leaves IsOk False, but page 0 is still drawn from whatever Configuracion then
    ''' holds. The function returns the final IsOk.
    ''' </summary>
    Private Function CargoConfiguracion()
        Dim Aux(128) As Byte
        Dim i As Integer

        With FrmPrincipal
            .Mensaje = "C"
            ' TransmitoMensaje reports whether the send worked; only then is ReciboMensaje asked
            ' for the reply, which replaces FrmPrincipal.Buffer.
            .IsOk = .ComA.TransmitoMensaje(.Mensaje)
            If .IsOk Then
                .Buffer = .ComA.ReciboMensaje(.Mensaje)
                ' Each index has its own Try, so a reply shorter than Configuracion fills the
                ' leading bytes, clears IsOk and leaves the remaining bytes as they were, without
                ' stopping the loop.
                For i = 0 To .Configuracion.Length - 1
                    Try
                        .Configuracion(i) = .Buffer(i)
                    Catch ex As Exception
                        .IsOk = False
                    End Try
                Next i
            Else
                .IsOk = False
            End If
            ' Reading Configuracion(0) is the only step that ends the function early; if it
            ' throws, CargoPagina0 is skipped and False is returned.
            Try
                If .Configuracion(0) = 0 Then
                    .Configuracion(0) = &H0
                End If
            Catch ex As Exception
                .IsOk = False
                Return .IsOk
            End Try
            ' Runs after the copy so page 0 shows the bytes just received, or the earlier contents
            ' when the exchange failed.
            CargoPagina0()
            Return .IsOk
        End With

    End Function

#End Region

#Region "Formulario : Procedimento Salir"

    ''' <summary>
    ''' Close raises FormClosing, which stops Timer1 and shows FrmPrincipal again; focus then goes
    ''' to BtnSalir on that form.
    ''' </summary>
    Private Sub Salir()

        Me.Close()
        FrmPrincipal.BtnSalir.Select()

    End Sub

#End Region

#Region "Formulario : Carga y cierre"

    Private Sub FrmSupervisor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cargo la configuracion del equipo y la pagina 0
        FrmPrincipal.IsOk = CargoConfiguracion()
        ToolTips()
        ' Set only after page 0 is filled, so loading the boxes sends nothing to the device.
        FormSupervisorCargadoConfiguracion = True
        ' Focus on BtnTecla so key presses reach BtnTecla_KeyDown and the TeclaRapida shortcuts.
        BtnTecla.Select()
    End Sub

    Private Sub FrmSupervisor_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer first keeps further ticks from polling the device or writing to
        ' labels of a form that is closing.
        Timer1.Stop()
        FrmPrincipal.Show()
    End Sub

#End Region

#Region "Formulario : Temporizador Timer1, lee los datos cada 0.5 segundos."

    ''' <summary>
    ''' Polls the device once per tick, and sends nothing while the window is minimized or
    ''' maximized. A reply whose first byte echoes the request letter carries 32 reading bytes; a
    ''' first byte of 0 marks a failed reception, and any other first byte is ignored. A missing or
    ''' short reply throws inside the Try and only clears IsOk.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        Dim i As Integer

        If Me.WindowState <> FormWindowState.Normal Then
            Exit Sub
        End If
        With FrmPrincipal
            If .Conectado Then
                .Mensaje = "E"
                .IsOk = .ComA.TransmitoMensaje(.Mensaje)                'Hubo error en la Transmisión, se aborta
                If .IsOk Then
                    .Buffer = .ComA.ReciboMensaje(.Mensaje)             'Sincronizo con el que me responde
                    Try
                        Select Case .Buffer(0)                          'Es 69 en caso de configurar, 0 de error
                            Case Is = &H0                               'Hubo error en la recepción, se aborta
                                .IsOk = False
                            ' Compared with Asc(.Mensaje) rather than a fixed number, so the test
                            ' follows whatever letter was sent.
                            Case Is = Asc(.Mensaje)                     'Dato correcto
                                ' Buffer(0) is the echo, so the readings start at Buffer(1) and
                                ' map one to one onto Parametros(1) to Parametros(32). If the
                                ' reply ends early, the copy stops midway and neither display
                                ' routine runs.
                                For i = 1 To 32
                                    .Parametros(i) = .Buffer(i)
                                Next
                                ' Mostrar shows the raw bytes and Muestro the decoded values, both
                                ' from the Parametros just stored.
                                Mostrar()
                                Muestro()
                                If .Conectado = False Then
                                    .MostrarConectado()
                                    .Conectado = True
                                End If

                            Case Else                                   'Error desconocido
                        End Select
                    Catch ex As Exception
                        .IsOk = False
                    End Try
                Else
                    .IsOk = False
                End If
            Else
                ' Without a connection, the status label is forced visible and reads
                ' "Desconectado" on every tick; nothing is sent.
                LblStatus.Visible = True
                LblStatus.ForeColor = Color.GreenYellow
                LblStatus.Text = "Desconectado"
                .MostrarDesconectado()
            End If
        End With

    End Sub


    ''' <summary>
    ''' Copies Parametros(1) to Parametros(32) as plain decimal text into Lbl101 to Lbl132, where
    ''' label 1xx shows byte xx. This lets the raw reply be checked against the values that Muestro
    ''' decodes.
    ''' </summary>
    Private Sub Mostrar()

        With FrmPrincipal
            Lbl101.Text = .Parametros(1)
            Lbl102.Text = .Parametros(2)
            Lbl103.Text = .Parametros(3)
            Lbl104.Text = .Parametros(4)
            Lbl105.Text = .Parametros(5)
            Lbl106.Text = .Parametros(6)
            Lbl107.Text = .Parametros(7)
            Lbl108.Text = .Parametros(8)
            Lbl109.Text = .Parametros(9)
            Lbl110.Text = .Parametros(10)
            Lbl111.Text = .Parametros(11)
            Lbl112.Text = .Parametros(12)
            Lbl113.Text = .Parametros(13)
            Lbl114.Text = .Parametros(14)
            Lbl115.Text = .Parametros(15)
            Lbl116.Text = .Parametros(16)
            Lbl117.Text = .Parametros(17)
            Lbl118.Text = .Parametros(18)
            Lbl119.Text = .Parametros(19)
            Lbl120.Text = .Parametros(20)
            Lbl121.Text = .Parametros(21)
            Lbl122.Text = .Parametros(22)
            Lbl123.Text = .Parametros(23)
            Lbl124.Text = .Parametros(24)
            Lbl125.Text = .Parametros(25)
            Lbl126.Text = .Parametros(26)
            Lbl127.Text = .Parametros(27)
            Lbl128.Text = .Parametros(28)
            Lbl129.Text = .Parametros(29)
            Lbl130.Text = .Parametros(30)
            Lbl131.Text = .Parametros(31)
            Lbl132.Text = .Parametros(32)
        End With

    End Sub


    ''' <summary>
    ''' Decodes Parametros into readable gauges: RPM, two temperatures, pressure, two O2 readings
    ''' with a color, level pictures, injection times, switching state and the OBD flag. Later steps
    ''' read LblRPM.Text, so the RPM step must stay first. Doubles stored into Integer or UInt16 are
    ''' rounded to the nearest whole number, with halves going to even.
    ''' </summary>
    Private Sub Muestro()
        Dim Valor1 As Byte
        Dim Valor2 As Integer = 0
        Dim Valor3 As Integer = 0
        Dim Valor4 As Double = 0
        Dim MiColor As Color
        Dim ActiveBit As Byte
        Dim temp As UInt32
        Dim temp2 As UInt16
        Dim i As Integer

        With FrmPrincipal

            'Calculo de RPM
            Valor2 = (.Parametros(1) * 255) + .Parametros(2)
            ' Parametros(1) is the high part and Parametros(2) the low part, weighted by 255, so
            ' 10 and 50 give 2600. Readings below 120 show as 0, and anything above 9999 is capped
            ' at 9999.
            temp = CUInt(Valor2)
            Select Case temp
                Case 0 To 119
                    LblRPM.Text = "0"
                Case 120 To 9999
                    LblRPM.Text = CStr(temp)
                Case Else
                    LblRPM.Text = "9999"
            End Select

            'Temp de Gas
            Valor1 = .Parametros(3)
            ' Three linear pieces on the raw byte v. From 0 to 21 the value is 137 - v*137/59,
            ' capped at 110, so v=10 gives 113.8 shown as 110 and v=21 gives 88. From 22 to 53 it
            ' is simply 108 - v, so 30 gives 78. From 54 up it is 76 - v*76/189, so 100 gives 36
            ' and 255 gives -27.
            Select Case Valor1
                Case 0 To 21
                    Valor3 = 137 - Valor1 * 137 / 59
                    If Valor3 > 110 Then
                        LblTempGas.Text = CStr(110)
                    Else
                        LblTempGas.Text = CStr(Valor3)
                    End If
                Case 22 To 53
                    LblTempGas.Text = CStr(CInt(108 - Valor1 * 108 / 108))
                Case Else
                    Valor3 = 76 - Valor1 * 76 / 189
                    If Valor3 < -40 Then
                        LblTempGas.Text = CStr(-40)
                    Else
                        LblTempGas.Text = CStr(Valor3)
                    End If
            End Select

            'Temp de Res
            Valor1 = .Parametros(4)
            ' Same three-piece conversion as the gas temperature, applied to Parametros(4) and
            ' shown in LblTempRed; the two blocks must be changed together.
            Select Case Valor1
                Case 0 To 21
                    Valor3 = 137 - Valor1 * 137 / 59
                    If Valor3 > 110 Then
                        LblTempRed.Text = CStr(110)
                    Else
                        LblTempRed.Text = CStr(Valor3)
                    End If
                Case 22 To 53
                    LblTempRed.Text = CStr(CInt(108 - Valor1 * 108 / 108))
                Case Else
                    Valor3 = 76 - Valor1 * 76 / 189
                    If Valor3 < -40 Then
                        LblTempRed.Text = CStr(-40)
                    Else
                        LblTempRed.Text = CStr(Valor3)
                    End If
            End Select

            'Presion
            temp = .Configuracion(61)
            ' Bit 1 of Configuracion(61) picks the scale for both LblPress and LblMAP. The MAP
            ' pair is shown only when Configuracion(16) is not zero.
            temp = temp And &B10
            If temp = &H0 Then
                ' With the bit clear, pressure is Parametros(5)*0.0167, so 60 gives 1.00. MAP is
                ' Parametros(6)/100 + 0.1, so 90 gives 1.00. "fixed" formats with two decimals.
                LblPress.Text = Format(.Parametros(5) * 1.67 / 100, "fixed")
                If (.Configuracion(16) <> &H0) Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format((.Parametros(6) / 100) + 0.1, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            Else
                ' With the bit set, both values use a 0.02 step, so 60 gives 1.20.
                LblPress.Text = Format(.Parametros(5) * 0.02, "fixed")
                If (.Configuracion(16) <> &H0) Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) * 0.02, "fixed")
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            End If
            'O2 Sensor 1
            LblOx1.Text = Format(.Parametros(7) * 0.0196, "fixed")
            ' The value is read back from the label text, so the color follows the rounded
            ' two-decimal figure. Format and CDbl use the same culture, so the round trip holds.
            ' For example, a byte of 25 gives 0.49, then 49 hundredths.
            Valor4 = CDbl(LblOx1.Text)
            Valor4 = Valor4 * 100.0
            If Valor4 > 255 Then Valor4 = 255
            temp2 = Valor4
            ' Hundredths pick the color. From 0 to 50, red rises from green toward yellow, so 49
            ' gives red 250. From 51 to 100, green falls from yellow toward red, so 100 gives pure
            ' red. Above 100 the color is red.
            Select Case temp2
                Case 0 To 50
                    MiColor = Color.FromArgb(temp2 * (5.1), 255, 0)
                Case 51 To 100
                    MiColor = Color.FromArgb(255, 255 - ((temp2 - 50) * 5.1), 0)
                Case Else
                    MiColor = Color.FromArgb(255, 0, 0)
            End Select
            LblOx1.BackColor = MiColor

            'O2 Sensor 2
            LblOx2.Text = Format(.Parametros(8) * 0.0196, "fixed")
            ' Sensor 2 repeats the sensor 1 conversion and color ramp on Parametros(8).
            Valor4 = CDbl(LblOx2.Text)
            Valor4 = Valor4 * 100.0
            If Valor4 > 255 Then Valor4 = 255
            temp2 = Valor4
            Select Case temp2
                Case 0 To 50
                    MiColor = Color.FromArgb(temp2 * (5.1), 255, 0)
                Case 51 To 100
                    MiColor = Color.FromArgb(255, 255 - ((temp2 - 50) * 5.1), 0)
                Case Else
                    MiColor = Color.FromArgb(255, 0, 0)
            End Select
            LblOx2.BackColor = MiColor

            'Process Bar
            Valor1 = .Parametros(10)
            ' The low five bits of Parametros(10) are the switching state, also used by the status
            ' switch below and by the shortcut keys; bit 7 is the OBD flag.
            Valor1 = Valor1 And &H1F
            ' RPM below 120, shown as "0", hides every fuel and level picture.
            If LblRPM.Text = "0" Then
                'Esperando rpm...
                PBNafta.Visible = False
                PBGas.Visible = False
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False
            Else
                ' States 1 and 10 show only the petrol picture and hide the level bars. State 13
                ' leaves the bars to the blinking in the status switch. Every other state draws
                ' the level from Parametros(9) according to the mode in Configuracion(17).
                Select Case Valor1
                    Case 1, 10
                        'Nafta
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
                        Select Case .Configuracion(17)
                            Case 2              'Resistiva
                                ' Mode 2 compares Parametros(9) with rising thresholds
                                ' Configuracion(18) to (21). At or below (18) only PBRes shows,
                                ' and each threshold passed adds a bar; with 20, 40, 60 and 80, a
                                ' reading of 50 shows two bars and 90 shows four. A range whose
                                ' start exceeds its end matches nothing, so the thresholds must
                                ' rise.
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
                            Case 1          'Unica
                                ' Mode 1 reads the same thresholds in reverse, so they must fall
                                ' from (18) to (21). A low reading shows all four bars and each
                                ' threshold passed removes one, until only PBRes shows above (18).
                                ' With 80, 60, 40 and 20, a reading of 50 shows two bars.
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
                            ' Modes 0 and 3, and any other value, leave the pictures as the
                            ' previous tick set them.
                            Case 0, 3           'Inactiva
                            Case Else
                        End Select
                End Select
            End If 'fin el if que comprueba si hay rpm
            ActiveBit = .Parametros(11)
            ActiveBit = .Parametros(12)

            'Tiempo de inyección nafta
            Valor2 = (.Parametros(13) * 255) + .Parametros(14)
            ' Same high/low weighting by 255 as RPM, divided by 125, so 2 and 0 give 510/125 =
            ' 4.08. Gas injection uses Parametros(15) and (16) the same way.
            LblInyNafta.Text = Format(Valor2 / 125, "fixed")

            'Tiempo de inyección gas
            Valor2 = (.Parametros(15) * 255) + .Parametros(16)
            LblInyGas.Text = Format(Valor2 / 125, "fixed")

            'Ciclo de trabajo , segun bibliografia es siempre 0.

            'Estado de conmutación
            Valor1 = .Parametros(10)
            Valor1 = Valor1 And &H1F

            ' Sets the status text and the petrol/gas pictures from the state. States 2 to 5 and
            ' 13 blink by stepping the shared Blinking counter once per tick. The counter wraps
            ' after a limit set per state, and the picture shows while the counter is below a
            ' smaller bound, so later states blink faster. States 0, 12 and above 13 leave the
            ' label unchanged.
            Select Case Valor1
                Case &H1
                    'Nafta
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
                Case &H2                               'Retraso
                    If LblRPM.Text = "0" Then
                        PBNafta.Visible = False
                        LblStatus.ForeColor = Color.White
                        LblStatus.Text = "Esperando rpm..."
                    Else
                        PBNafta.Visible = True
                        ' Counts 0 to 11 and wraps; the gas picture shows for 0 to 4, which is 5
                        ' ticks of every 12. Blinking is shared, so a state change starts from
                        ' whatever count the last state left.
                        If Blinking > &HA Then
                            Blinking = &H0
                        Else
                            Blinking += &H1
                        End If
                        If Blinking < &H5 Then
                            PBGas.Visible = True
                        Else
                            PBGas.Visible = False
                        End If
                        LblStatus.ForeColor = Color.Red
                        LblStatus.Text = "Retraso"
                    End If
                Case &H3                               'Solicitación
                    PBNafta.Visible = True
                    ' Counts 0 to 9; the gas picture shows for 0 to 3, which is 4 ticks of 10.
                    If Blinking > &H8 Then
                        Blinking = &H0
                    Else
                        Blinking += &H1
                    End If
                    If Blinking < &H4 Then
                        PBGas.Visible = True
                    Else
                        PBGas.Visible = False
                    End If
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Solicitud"
                Case &H4                               'Conmutación
                    PBNafta.Visible = True
                    ' Counts 0 to 7; the gas picture shows for 0 to 2, which is 3 ticks of 8.
                    If Blinking > &H6 Then
                        Blinking = &H0
                    Else
                        Blinking += &H1
                    End If
                    If Blinking < &H3 Then
                        PBGas.Visible = True
                    Else
                        PBGas.Visible = False
                    End If
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Conmutando"
                Case &H5                               'Cambio
                    ' Counts 0 to 5; the gas picture shows for 0 and 1, which is 2 ticks of 6. The
                    ' petrol picture is left as it was.
                    If Blinking > &H4 Then
                        Blinking = &H0
                    Else
                        Blinking += &H1
                    End If
                    If Blinking < &H2 Then
                        PBGas.Visible = True
                    Else
                        PBGas.Visible = False
                    End If
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Cambio"
                Case &H6                               'Gas
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Color.DarkTurquoise
                    LblStatus.Text = "Gas"
                Case &H7                               'Aporte
                    PBNafta.Visible = False
                    PBGas.Visible = True
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Aporte"
                Case &H8                               'Retorno
                    ' Retorno and Inyección Continua change only the label; the pictures keep
                    ' their last state.
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Retorno"
                Case &H9                               'Inyección Continua
                    LblStatus.ForeColor = Color.Orange
                    LblStatus.Text = "Inyección Continua"
                Case &HA
                    LblStatus.ForeColor = Color.Goldenrod
                    LblStatus.Text = "Avería"
                    LblStatus.Visible = True
                Case &HB
                    LblStatus.ForeColor = Color.White
                    LblStatus.Text = "Emergencia"
                    LblStatus.Visible = True
                Case &HD
                    ' Seguridad Presion Baja
                    LblStatus.ForeColor = Color.Red
                    LblStatus.Text = "Presión baja"
                    LblStatus.Visible = True
                    ' Low pressure alternates the level pictures on the same 6-tick cycle: all
                    ' four bars for 2 ticks, then PBRes alone for 4.
                    If Blinking > &H4 Then
                        Blinking = &H0
                    Else
                        Blinking += &H1
                    End If
                    If Blinking < &H2 Then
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

            'En caso de que haya activado el modo OBD
            ActiveBit = .Parametros(10) And &H80             ' obd Bit
            ' Bit 7 of Parametros(10), outside the five state bits, switches LblOBD between OFF
            ' and ON.
            If ActiveBit = 0 Then
                LblOBD.Text = "OFF"
            Else
                Dim Aux(32) As Byte
                For i = 0 To 31
                    Aux(i) = .Parametros(i)
                Next i
                LblOBD.Text = "ON"
            End If
        End With

    End Sub
#End Region

#Region "Formulario : Tecla Rapida"

    ''' <summary>
    ''' Runs the shortcut for a key pressed on BtnTecla. It first maps the current state to the step
    ''' sent with T: 0 to 4 move to the next number, 5 and 6 both become 8, 8 becomes 1, and the
    ''' rest pass unchanged. So 3 gives 4, 5 gives 8, and 9 stays 9. The 8-to-1 test runs before the
    ''' 6-to-8 test, so an 8 produced from 5 or 6 is not sent on to 1.
    ''' </summary>
    Private Sub TeclaRapida(ByVal TeclaPresionada As Object)

        Dim Mensaje, Tarea, SubTarea As Byte

        Mensaje = &H0
        Tarea = FrmPrincipal.Parametros(10)
        Tarea = Tarea And &H1F             '0001 1111 
        If Tarea < 6 Then                   'Solo modifica si del 1 al 5
            Tarea += 1
        End If
        If Tarea = 8 Then                   'Retorno
            Tarea = 1
        End If
        If Tarea = 6 Then                   'Gas
            Tarea = 8
        End If
        ' Escape closes the form. T sends the step, Parametros(30) and a zero message to
        ' FrmInstalacion.SubTarea. N, S and G go straight to FrmInstalacion. Other keys do
        ' nothing. The step is worked out for every key, but only T uses it.
        Select Case TeclaPresionada
            Case Keys.Escape                  'Salir
                Salir()
            Case Keys.T                      'Test
                SubTarea = FrmPrincipal.Parametros(30)
                FrmInstalacion.SubTarea(Tarea, SubTarea, Mensaje)
            Case Keys.N                      'Nafta
                Nafta()
            Case Keys.S                      'Solicitud
                Solicitud()
            Case Keys.G                      'Gas
                Gas()
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Passes straight to FrmInstalacion.Nafta; Solicitud and Gas below do the same for their own
    ''' calls.
    ''' </summary>
    Private Sub Nafta()
        'Test
        FrmInstalacion.Nafta()
    End Sub

    Private Sub Solicitud()
        'Test
        FrmInstalacion.Solicitud()
    End Sub

    Private Sub Gas()
        'Test
        FrmInstalacion.Gas()
    End Sub

    Private Sub BtnTecla_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles BtnTecla.KeyDown
        ' KeyCode is passed boxed as Object, and TeclaRapida's Select Case compares it against the
        ' Keys values.
        Dim TeclaPresionada As Object = e.KeyCode

        Call TeclaRapida(TeclaPresionada)                'Pasos a ejecutar para el botón Iniciar
    End Sub

    ''' <summary>
    ''' A click does what T does on the keyboard, using the same state-to-step mapping as
    ''' TeclaRapida, so the two must change together. Timer1 is stopped so no tick polls the device
    ''' until FrmInstalacion.SubTarea returns, then it is started again.
    ''' </summary>
    Private Sub BtnTecla_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BtnTecla.MouseDown
        Dim Mensaje, Tarea, SubTarea As Byte

        Mensaje = &H0
        Tarea = FrmPrincipal.Parametros(10)
        Tarea = Tarea And &H1F             '0001 1111 
        If Tarea < 6 Then                   'Solo modifica si del 1 al 5
            Tarea += 1
        End If
        If Tarea = 8 Then                   'Retorno
            Tarea = 1
        End If
        If Tarea = 6 Then                   'Gas
            Tarea = 8
        End If
        SubTarea = FrmPrincipal.Parametros(30)
        Timer1.Stop()
        FrmInstalacion.SubTarea(Tarea, SubTarea, Mensaje)
        Timer1.Start()
    End Sub
#End Region

#Region "Formulario : MaskTextBox"

    Private Sub MTB01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB01.KeyDown
        ' Each MTB box sends its sender and key code to TestInput in the same way.
        Call TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB01_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MTB01.MouseDown
        ' Papa is set before the text is checked, so a click on a box with invalid text still
        ' makes it the target of later check box edits.
        Papa = sender
        ' The box text must be a decimal number from 0 to 255. TestBits ignores the click
        ' otherwise.
        Call TestBits(sender.Text, Papa)                'El byte a desglosar

    End Sub

    ''' <summary>
    ''' Shows byte Valor as eight check boxes, CKB7 for bit 7 down to CKB0 for bit 0, and in hex in
    ''' Lbl00. For example, 165 checks CKB7, CKB5, CKB2 and CKB0 and shows A5.
    ''' </summary>
    Private Sub TestBits(ByVal Valor As Object, ByVal sender As Object)
        Dim q As Byte
        ' Each box hands in its text. Text that is not a number from 0 to 255 makes the
        ' conversion to Byte throw, and the click is then ignored.
        Try
            q = Valor
        Catch ex As Exception
            Exit Sub
        End Try
        ' When CKB7's state flips here, CKB7_CheckedChanged runs and writes this same byte back to
        ' the box in Papa and into Configuracion.
        If (q And &B10000000) Then CKB7.CheckState = CheckState.Checked Else CKB7.CheckState = CheckState.Unchecked
        If (q And &H40) Then CKB6.CheckState = CheckState.Checked Else CKB6.CheckState = CheckState.Unchecked
        If (q And &H20) Then CKB5.CheckState = CheckState.Checked Else CKB5.CheckState = CheckState.Unchecked
        If (q And &H10) Then CKB4.CheckState = CheckState.Checked Else CKB4.CheckState = CheckState.Unchecked
        If (q And &H8) Then CKB3.CheckState = CheckState.Checked Else CKB3.CheckState = CheckState.Unchecked
        If (q And &H4) Then CKB2.CheckState = CheckState.Checked Else CKB2.CheckState = CheckState.Unchecked
        If (q And &H2) Then CKB1.CheckState = CheckState.Checked Else CKB1.CheckState = CheckState.Unchecked
        If (q And &H1) Then CKB0.CheckState = CheckState.Checked Else CKB0.CheckState = CheckState.Unchecked
        Lbl00.Text = Hex(q)
    End Sub

    Private Sub MTB02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB02.KeyDown
        Call TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB02_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MTB02.MouseDown
        ' Same as MTB01: the box becomes Papa and its byte is spread over the check boxes.
        Papa = sender
        Call TestBits(sender.Text, Papa)                'El byte a desglosar

    End Sub

    Private Sub MTB03_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB03.KeyDown
        Call TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB03_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MTB03.MouseDown
        Papa = sender
        Call TestBits(sender.Text, Papa)                'El byte a desglosar

    End Sub

    Private Sub MTB04_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB04.KeyDown
        Call TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB04_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MTB04.MouseDown

        Papa = sender
        Call TestBits(sender.Text, Papa)                'El byte a desglosar

    End Sub

#End Region

#Region "Formulario : CheckBox"

    ''' <summary>
    ''' Runs whenever CKB7 changes, whether from a click or from TestBits. Papa must already point
    ''' at a box, so a MouseDown on a box has to come first. The box text is read as a byte, bit 7
    ''' is set or cleared, and the result is stored in the box, in Lbl00 and in
    ''' FrmPrincipal.Configuracion.
    ''' </summary>
    Private Sub CKB7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB7.CheckedChanged

        Dim q, Numb As Byte

        q = Papa.text                              'El byte a desglosar
        If CKB7.CheckState = CheckState.Checked Then
            q = q Or &H80
        Else
            q = q And &H7F
        End If

        'Cargo en la eeprom
        Numb = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        ' The index is the two digits at positions 4 and 5 of the box name plus 88 per page. So
        ' MTB03 on page 1 maps to 91, and checking CKB7 with text 5 stores 133, shown as 85. Numb
        ' is a Byte, so the sum must stay at or below 255.
        FrmPrincipal.Configuracion(Numb) = q
        Papa.text = q
        Lbl00.Text = Hex(q)

    End Sub

#End Region

End Class
