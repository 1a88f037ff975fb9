' Turns the live readings in FrmPrincipal.Parametros, read together with the Configuracion and
' Identificacion arrays, into label text, background colours and icon visibility on this form, and
' reacts to the BtnTecla button and to two option checkboxes. Muestro decodes the readings in a
' fixed order: RPM first, because the injector icon and level bar logic later tests LblRPM.Text =
' "0". The Blinking field carries a counter from one Muestro call to the next. The option handlers
' set or clear single bits of Configuracion(49), swap which panel controls are visible, and then
' call ActualizoConfiguracion. BtnTecla forwards keys to TeclaRapida, and its mouse clicks go to
' FrmInstalacion.SubTarea while Timer1 is paused.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counter shared by every blinking state in Muestro. Each state resets it at its own limit, so
    ''' the blink period depends on the state. When the state changes, the count goes on from its
    ''' current value and is reset on the next call if it is above the new limit.
    ''' </summary>
    Private Blinking As Byte

    ''' <summary>
    ''' Only hidden in this file, by OcultarCorrecciones. MostrarCorrecciones does not show it
    ''' again.
    ''' </summary>
    Friend WithEvents CkBCorrectorActivar As System.Windows.Forms.CheckBox

#Region "Muestro"
    ''' <summary>
    ''' Rewrites the gauges from the current readings. Later blocks read values written by earlier
    ''' ones: LblRPM.Text and the LblOx texts are parsed again further down, so the blocks must stay
    ''' in this order.
    ''' </summary>
    Private Sub Muestro()
        Dim EntradaDatos As Byte
        Dim Dato As Integer = 0
        Dim Resultado As Integer = 0
        Dim Porcentaje As Double = 0
        Dim ColorCelda As Color
        Dim ColorLetra As Color

        With FrmPrincipal
            '---------------------------------------
            'PARAMETROS
            '---------------------------------------
            'LblRPM
            Dato = .Parametros(1) * 255 + .Parametros(2)
            ' The value is high byte times 255 plus low byte, e.g. Parametros(1)=2 and
            ' Parametros(2)=10 give 520. Readings under 120 are shown as "0", which later hides
            ' the icons and shows "Esperando rpm...". Readings above 9999 are capped.
            Select Case Dato
                Case 0 To 119               'Evita fantasmas
                    LblRPM.Text = 0
                Case 120 To 9999            'Limita al máximo de la pantalla
                    LblRPM.Text = Dato
                Case Else
                    LblRPM.Text = 9999
            End Select

            'LblTempGas
            EntradaDatos = .Parametros(3)
            ' The raw byte is mapped to a temperature by three linear segments. Assigning the
            ' result to the Integer rounds it to the nearest whole number. For example, 10 gives
            ' 137 - 23.2 = 113.8, which rounds to 114 and is capped to 110; 30 gives 108 - 30 =
            ' 78; 100 gives 76 - 40.2 = 35.8, which rounds to 36.
            Select Case EntradaDatos
                Case 0 To 21
                    Resultado = 137 - EntradaDatos * 137 / 59
                    If Resultado > 110 Then Resultado = 110 'Evita que el gráfico se desborde y salga de pantalla
                    LblTempGas.Text = Resultado
                Case 22 To 53
                    ' 108 / 108 is 1, so this segment is simply 108 minus the raw value.
                    Resultado = 108 - EntradaDatos * 108 / 108
                    LblTempGas.Text = Resultado
                Case Else
                    Resultado = 76 - EntradaDatos * 76 / 189
                    If Resultado < -40 Then Resultado = -40
                    LblTempGas.Text = Resultado
            End Select

            'LblTempRed
            EntradaDatos = .Parametros(4)
            ' Same three-segment mapping as the block above, applied to Parametros(4) for
            ' LblTempRed.
            Select Case EntradaDatos
                Case 0 To 21
                    Resultado = 137 - EntradaDatos * 137 / 59
                    If Resultado > 110 Then Resultado = 110 'Evita que el gráfico se desborde y salga de pantalla
                    LblTempRed.Text = Resultado
                Case 22 To 53
                    Resultado = 108 - EntradaDatos * 108 / 108
                    LblTempRed.Text = Resultado
                Case Else
                    Resultado = 76 - EntradaDatos * 76 / 189
                    If Resultado < -40 Then Resultado = -40
                    LblTempRed.Text = Resultado
            End Select

            'LblPress
            If (.Configuracion(61) And &H2) = 0 Then   'PSI
                ' Taken when bit 1 of Configuracion(61) is clear. For example, a raw 120 gives 120
                ' * 1.67 / 100 = 2.004, shown as "2.00" because the "fixed" format keeps two
                ' decimals. The MAP labels are shown only when Configuracion(16) is non-zero. The
                ' MAP value is raw / 100 + 0.1, so a raw 90 gives "1.00".
                LblPress.Text = Format(.Parametros(5) * 1.67 / 100, "fixed") 'Bar
                If .Configuracion(16) <> 0 Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) / 100 + 0.1, "fixed") 'Bar
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            Else
                ' Taken when bit 1 of Configuracion(61) is set. Both pressures use a factor of
                ' 0.02, so a raw 150 gives "3.00".
                LblPress.Text = Format(.Parametros(5) * 0.02, "fixed")    'Bar
                If .Configuracion(16) <> 0 Then
                    LblMAPN.Visible = True
                    LblMAP.Visible = True
                    LblMAP.Text = Format(.Parametros(6) * 0.02, "fixed") 'Bar
                Else
                    LblMAPN.Visible = False
                    LblMAP.Visible = False
                End If
            End If

            'LblOx1 LblOx2
            EntradaDatos = .Configuracion(23)

            ' Raw byte times 0.0196, so 51 gives 0.9996, shown as "1.00". When Identificacion(2)
            ' is &H50, the second label repeats this same reading instead of using Parametros(8).
            LblOx1.Text = Format(.Parametros(7) * 0.0196, "fixed")   'Volts

            If .Identificacion(2) = &H50 Then   'Voltaje
                LblOx2.Text = Format(.Parametros(7) * 0.0196, "fixed")   'Volts
            Else
                LblOx2.Text = Format(.Parametros(8) * 0.0196, "fixed")   'Volts
            End If

            ' Configuracion(23) picks the colouring scheme. Any value other than 1 or 2 leaves
            ' both background colours as they were. Each scheme parses the label text just written
            ' back into a number.
            Select Case EntradaDatos
                ' The voltage is scaled by 100 and capped at 255 so it fits in the Byte. From 0 to
                ' 50 the red channel rises by 5.1 per step while green stays 255. From 51 to 100
                ' green falls back to 0. For example, "0.80" becomes 80, green = 255 - 30 * 5.1 =
                ' 102, and the colour is (255,102,0).
                Case 1  'Porcentajes
                    Porcentaje = LblOx1.Text
                    Porcentaje *= 100
                    If Porcentaje > 255 Then Porcentaje = 255  'Porcentaje > 100
                    EntradaDatos = Porcentaje
                    Select Case EntradaDatos
                        Case 0 To 50
                            ColorCelda = Color.FromArgb(EntradaDatos * 5.1, 255, 0)     'Verde-Amarillo
                        Case 51 To 100
                            ColorCelda = Color.FromArgb(255, 255 - ((EntradaDatos - 50) * 5.1), 0) 'Rojo-Amarillo
                        Case Else
                            ColorCelda = Color.FromArgb(255, 0, 0)                      'Rojo
                    End Select
                    LblOx1.BackColor = ColorCelda

                    ' Same colouring for the second lambda, written to LblOx2.
                    Porcentaje = LblOx2.Text
                    Porcentaje *= 100
                    If Porcentaje > 255 Then Porcentaje = 255  'Porcentaje > 100
                    EntradaDatos = Porcentaje
                    Select Case EntradaDatos
                        Case 0 To 50
                            ColorLetra = Color.FromArgb(EntradaDatos * 5.1, 255, 0)     'Verde-Amarillo
                        Case 51 To 100
                            ColorLetra = Color.FromArgb(255, 255 - ((EntradaDatos - 50) * 5.1), 0) 'Rojo-Amarillo
                        Case Else
                            ColorLetra = Color.FromArgb(255, 0, 0)                      'Rojo
                    End Select
                    LblOx2.BackColor = ColorLetra
                ' The value is scaled by 100 and capped at 500. Up to 200 it is pure green. From
                ' 201 to 300 it is shifted down by 200 and uses the same green-yellow-red ramp as
                ' scheme 1. Above 300 it is red. For example, "2.60" becomes 260, then 60, green =
                ' 255 - 10 * 5.1 = 204, and the colour is (255,204,0).
                Case 2  'Escala 500 utilizando solo 300
                    Porcentaje = LblOx1.Text
                    Porcentaje = CInt(Porcentaje * 100)
                    If Porcentaje > 500 Then Porcentaje = 500  'Porcentaje > 300
                    Select Case Porcentaje
                        Case 0 To 200
                            ColorCelda = Color.FromArgb(0, 255, 0)     'Verde-Amarillo
                        Case 201 To 250
                            Porcentaje -= 200
                            ColorCelda = Color.FromArgb(Porcentaje * 5.1, 255, 0)     'Verde-Amarillo
                        Case 251 To 300
                            Porcentaje -= 200
                            ColorCelda = Color.FromArgb(255, 255 - ((Porcentaje - 50) * 5.1), 0) 'Rojo-Amarillo
                        Case Else
                            ColorCelda = Color.FromArgb(255, 0, 0)                      'Rojo
                    End Select
                    LblOx1.BackColor = ColorCelda

                    ' Same scheme applied to LblOx2.
                    Porcentaje = LblOx2.Text
                    Porcentaje = CInt(Porcentaje * 100)
                    If Porcentaje > 500 Then Porcentaje = 500  'Porcentaje > 300
                    Select Case Porcentaje
                        Case 0 To 200
                            ColorLetra = Color.FromArgb(0, 255, 0)     'Verde-Amarillo
                        Case 201 To 250
                            Porcentaje -= 200
                            ColorLetra = Color.FromArgb(Porcentaje * 5.1, 255, 0)     'Verde-Amarillo
                        Case 251 To 300
                            Porcentaje -= 200
                            ColorLetra = Color.FromArgb(255, 255 - ((Porcentaje - 50) * 5.1), 0) 'Rojo-Amarillo
                        Case Else
                            ColorLetra = Color.FromArgb(255, 0, 0)                      'Rojo
                    End Select
                    LblOx2.BackColor = ColorLetra
            End Select

            'PBs
            'Calculo Estado NºCilindros
            EntradaDatos = .Parametros(10)
            ' The low five bits of Parametros(10) hold the state code. Bit 7 is read separately at
            ' the end of Muestro for OBD.
            EntradaDatos = EntradaDatos And &H1F    'Sin OBD

            ' A displayed RPM of "0" hides every fuel and level icon, whatever the state.
            If LblRPM.Text = "0" Then
                PBNafta.Visible = False
                PBGas.Visible = False
                PBRes.Visible = False
                PB1_4.Visible = False
                PB2_4.Visible = False
                PB3_4.Visible = False
                PB4_4.Visible = False
            Else
                ' States 1 and 10 show only the gasoline icon and hide the level bars. PBGas is
                ' left for the state block below to set.
                If EntradaDatos = 1 Or EntradaDatos = 10 Then
                    PBNafta.Visible = True
                    PBRes.Visible = False
                    PB1_4.Visible = False
                    PB2_4.Visible = False
                    PB3_4.Visible = False
                    PB4_4.Visible = False
                Else
                    ' State 13 leaves the level bars untouched here. The state block further down
                    ' makes them blink instead.
                    If EntradaDatos = 13 Then
                        PBNafta.Visible = True
                        PBGas.Visible = False
                    Else
                        ' Sensor types 0 and 3 leave the level icons exactly as the previous call
                        ' set them.
                        Select Case .Configuracion(17)  'Tipo de Sensores
                            Case 0, 3   'None
                            Case 1      'Capacitivos
                                ' Capacitive sensors show more bars for a lower reading. With
                                ' thresholds 40, 80, 120 and 160 in Configuracion(21), (20), (19)
                                ' and (18), a reading of 100 falls between (20)+1 and (19) and
                                ' shows two bars, and anything above 160 shows the reserve icon.
                                ' If the thresholds are not ascending, a range whose lower bound
                                ' is above its upper bound matches nothing, and the reading falls
                                ' through to a later case.
                                EntradaDatos = .Parametros(9)
                                Select Case EntradaDatos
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
                            Case 2  'Válvula
                                ' Valve sensors use the reverse order. A reading at or below
                                ' Configuracion(18) shows the reserve icon, and a reading above
                                ' Configuracion(21) shows all four bars.
                                EntradaDatos = .Parametros(9)
                                Select Case EntradaDatos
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
                End If
            End If

            'LblInyNafta
            Dato = .Parametros(13) * 255 + .Parametros(14)
            ' High byte times 255 plus low byte, divided by 125. For example, bytes 2 and 100 give
            ' 610, shown as "4.88".
            LblInyNafta.Text = Format(Dato / 125, "fixed")

            'LblInyGas
            Dato = .Parametros(15) * 255 + .Parametros(16)
            LblInyGas.Text = Format(Dato / 125, "fixed")

            'LblStatus LblOBD
            EntradaDatos = .Parametros(10)
            EntradaDatos = EntradaDatos And &H1F    'Me quedo solo con los bits del estado
            ' This block runs after the bar logic, so it can override the icons set above. State
            ' codes 0, 12 and 14 to 31 match no case, so LblStatus keeps its previous text and
            ' colour.
            Select Case EntradaDatos
                Case 1                          'Estado operativo Gasolina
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
                        ' Blinking cycles through 0 to 11, and the gas icon is visible for 0 to 4,
                        ' that is 5 of every 12 calls.
                        If Blinking > 10 Then Blinking = 0 Else Blinking += 1
                        If Blinking < 5 Then PBGas.Visible = True Else PBGas.Visible = False
                        LblStatus.ForeColor = Color.Red
                        LblStatus.Text = "Retraso"
                    End If
                Case 3
                    PBNafta.Visible = True
                    ' Blinking cycles through 0 to 9, and the icon is visible for 4 of every 10
                    ' calls.
                    If Blinking > 8 Then Blinking = 0 Else Blinking += 1
                    If Blinking < 4 Then PBGas.Visible = True Else PBGas.Visible = False
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Solicitud"
                Case 4
                    PBNafta.Visible = True
                    ' Blinking cycles through 0 to 7, and the icon is visible for 3 of every 8
                    ' calls.
                    If Blinking > 6 Then Blinking = 0 Else Blinking += 1
                    If Blinking < 3 Then PBGas.Visible = True Else PBGas.Visible = False
                    LblStatus.ForeColor = Color.Yellow
                    LblStatus.Text = "Conmutando"
                Case 5
                    ' Blinking cycles through 0 to 5, and the icon is visible for 2 of every 6
                    ' calls. The gasoline icon is left as it was.
                    If Blinking > 4 Then Blinking = 0 Else Blinking += 1
                    If Blinking < 2 Then PBGas.Visible = True Else PBGas.Visible = False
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
                Case 8
                    LblStatus.ForeColor = Color.LightGreen
                    LblStatus.Text = "Retorno"
                Case 9
                    LblStatus.ForeColor = Color.Orange
                    LblStatus.Text = "Inyección Continua"
                Case 10
                    LblStatus.ForeColor = Color.Goldenrod
                    LblStatus.Text = "Avería"
                    ' Only states 10, 11 and 13 set LblStatus.Visible. The other states do not
                    ' change it.
                    LblStatus.Visible = True
                Case 11
                    LblStatus.ForeColor = Color.White
                    LblStatus.Text = "Emergencia"
                    LblStatus.Visible = True
                Case 13
                    LblStatus.ForeColor = Color.Red
                    LblStatus.Text = "Presión baja"
                    LblStatus.Visible = True
                    ' Every 6 calls, the display switches between all four bars for 2 calls and
                    ' the reserve icon for 4 calls.
                    If Blinking > 4 Then Blinking = 0 Else Blinking += 1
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

            ' Bit 7 of the same state byte drives the OBD label.
            EntradaDatos = .Parametros(10)  'OBD
            EntradaDatos = (EntradaDatos And &H80)

            If EntradaDatos = 0 Then
                LblOBD.Text = "OFF"
            Else
                LblOBD.Text = "ON"
            End If

        End With

    End Sub
#End Region

#Region "Funciones Tiempo Real"

    ''' <summary>
    ''' Only the key code is passed on, and TeclaRapida acts on it.
    ''' </summary>
    Private Sub BtnTecla_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnTecla.KeyUp
        Dim Tecla As Keys = e.KeyCode
        TeclaRapida(Tecla)
    End Sub

    ''' <summary>
    ''' Up and Down (±1 %) are input keys for BtnTecla, so the form does not take them to move the
    ''' focus and they reach BtnTecla_KeyUp.
    ''' </summary>
    Private Sub BtnTecla_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles BtnTecla.PreviewKeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then e.IsInputKey = True
    End Sub

    ''' <summary>
    ''' Picks the task to request from the current state code. Codes 0 to 4 advance by one, 5 and 6
    ''' both become 8, 8 wraps to 1, and 7 or codes above 8 are passed unchanged. The 8 check runs
    ''' before the 6 remap, which is why 5 ends at 8 rather than at 1.
    ''' </summary>
    Private Sub BtnTecla_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnTecla.MouseDown
        Dim Tarea As Byte
        Dim SubTarea As Byte
        Dim Inyector As Byte = 0    'Sin Inyector

        With FrmPrincipal

            Tarea = .Parametros(10)
            Tarea = Tarea And &H1F
            If Tarea < 6 Then Tarea += 1
            If Tarea = 8 Then Tarea = 1      'Retardo al aporte
            If Tarea = 6 Then Tarea = 8      'Funcion Inversa
            SubTarea = .Parametros(30)      'Estado del interruptor 7 bits usado 1

            ' Timer1 is stopped while FrmInstalacion.SubTarea runs and restarted after it returns,
            ' so no Tick event is raised during the call.
            Timer1.Stop()

            FrmInstalacion.SubTarea(Tarea, SubTarea, Inyector)

            Timer1.Start()

        End With

    End Sub

    ''' <summary>
    ''' Nafta, Solicitud and Gas each delegate directly to the method of the same name on
    ''' FrmInstalacion.
    ''' </summary>
    Private Sub Nafta()

        FrmInstalacion.Nafta()

    End Sub

    Private Sub Solicitud()

        FrmInstalacion.Solicitud()

    End Sub

    Private Sub Gas()

        FrmInstalacion.Gas()

    End Sub

#End Region

#Region "Configuracion"

    ''' <summary>
    ''' Sets or clears bit 2 of Configuracion(49), but only while FormMapaCargadoConfiguracion is
    ''' True. Otherwise the event changes nothing. When checked, each cell's text colour follows its
    ''' value. Values below 100 run from green toward white, e.g. 40 gives (102,255,102). Values
    ''' from 100 up run from white toward red, e.g. 200 gives (255,91,91).
    ''' </summary>
    Private Sub CkBOpcionesPerfil_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkBOpcionesPerfil.CheckedChanged
        Dim pulsos As Short = 0

        If FormMapaCargadoConfiguracion Then
            If CkBOpcionesPerfil.Checked = False Then
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) And &HFB   '1111 1011 Pongo a 0 el bit 2 Mapa en Pulsos
                'CONVIERTO PULSOS A PORCENTAJE
                For Each Barra In Cuadricula
                    Barra.ForeColor = Color.White
                Next
            Else

                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) Or 4    '0000 0100 pongo a 1 el bit 2 Mapa en Pulsos
                'CONVIERTO PORCENTAJE A PULSOS
                For Each Barra In Cuadricula
                    pulsos = CInt(Barra.text)
                    Dim Color As Color
                    If pulsos >= 100 Then
                        '+100%
                        Color = Color.FromArgb(255, 255 - CInt((pulsos - 100) * 1.645), 255 - CInt((pulsos - 100) * 1.645))
                    Else
                        '0 A 100%
                        Color = Color.FromArgb(CInt(pulsos * 2.55), 255, CInt(pulsos * 2.55))
                    End If
                    Barra.ForeColor = Color
                Next
            End If

            Dim Dato As Byte = FrmPrincipal.Configuracion(49)

            ' Runs after the new Configuracion(49) byte has been written, so it sees the updated
            ' bit.
            ActualizoConfiguracion()
        End If

    End Sub

    ''' <summary>
    ''' Shows the lambda group and its caption label together. OcultarLambdas hides the same pair.
    ''' </summary>
    Private Sub MostrarLambdas()

        LblGrpLambdas.Show()
        GrpLambdas.Show()

    End Sub

    Private Sub OcultarLambdas()

        LblGrpLambdas.Hide()
        GrpLambdas.Hide()

    End Sub

    ''' <summary>
    ''' Shares LblRalenti_Corrector and LblAlta_Sensibilidad with OcultarCorrecciones and rewrites
    ''' their titles, so whichever of the two runs last decides what that panel area shows. The idle
    ''' and high controls are hidden. The corrector labels appear unless Identificacion(2) is
    ''' &amp;H50.
    ''' </summary>
    Private Sub MostrarCorrecciones()
        Dim Dato As Byte = 0

        CBRalenti.Hide()
        LblRalentiRpm.Hide()
        MTBRalentiRpm.Hide()
        LblRalentiTiempo.Hide()
        MTBRalentiTiempo.Hide()
        If FrmPrincipal.Identificacion(2) = &H50 Then
            LblRalenti_Corrector.Text = ""
            LblCorrectorLentoN.Hide()
            LblCorrectorLento.Hide()
            LblCorrectorRapidoN.Hide()
            LblCorrectorRapido.Hide()
        Else
            LblRalenti_Corrector.Text = "Correctores"
            LblCorrectorLentoN.Show()
            LblCorrectorLento.Show()
            LblCorrectorRapidoN.Show()
            LblCorrectorRapido.Show()
        End If


        LblAlta_Sensibilidad.Text = "Sensibilidad"
        CBAlta.Hide()
        LblAltaRpmInicio.Hide()
        MTBAltaRpmInicio.Hide()
        LblAltaRpmFin.Hide()
        MTBAltaRpmFin.Hide()
        LblAltaPulso.Hide()
        MTBAltaPulso.Hide()

        CkBSensibilidadIgnorar.Show()

        ' The sensitivity controls follow bits of Configuracion(49): bit 0 (&H1) means ignore, bit
        ' 1 (&H2) means extra pulses, and bit 4 (&H10) means ignore below.
        Dato = FrmPrincipal.Configuracion(49)

        ' With bit 0 set, the extra-pulse controls are hidden. The ignore-below checkbox appears
        ' only when Identificacion(128) is above 12. Its box appears only when bit 4 is set and
        ' that checkbox is ticked.
        If (Dato And &H1) <> 0 Then 'Elimino
            CkBSensibilidadIgnorar.Checked = True
            CkBSensibilidadForzarExtraPulsos.Visible = False
            MTBSensibilidadExtraPulsos.Visible = False
            If FrmPrincipal.Identificacion(128) > 12 Then  'Posterior al 1.5
                CkbSensibilidadIgnorarPorDebajo.Visible = True
                If (Dato And &H10) <> 0 Then
                    If CkbSensibilidadIgnorarPorDebajo.Checked = True Then
                        MTBSensibilidadIgnorarPorDebajo.Visible = True
                    Else
                        MTBSensibilidadIgnorarPorDebajo.Visible = False
                    End If
                Else
                    MTBSensibilidadIgnorarPorDebajo.Visible = False
                End If
            Else
                CkbSensibilidadIgnorarPorDebajo.Visible = False
                MTBSensibilidadIgnorarPorDebajo.Visible = False
            End If
        Else
            CkBSensibilidadIgnorar.Checked = False
            CkBSensibilidadForzarExtraPulsos.Visible = True
            ' With bit 0 clear, bit 1 alone decides whether the extra-pulse box is shown.
            If (Dato And &H2) <> 0 Then
                MTBSensibilidadExtraPulsos.Visible = True
            Else
                MTBSensibilidadExtraPulsos.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the idle and high panels from the two combo boxes' selected indexes. An index
    ''' outside 0 to 2, including -1 when nothing is selected, hides nothing further and paints that
    ''' combo red.
    ''' </summary>
    Private Sub OcultarCorrecciones()
        Dim Dato As Integer = 0

        LblRalenti_Corrector.Text = "Ralentí"
        CBRalenti.Show()
        Dato = CBRalenti.SelectedIndex
        CBRalenti.BackColor = Color.Black
        ' Index 0 shows no idle fields, 1 shows RPM only, and 2 shows RPM and time.
        Select Case Dato
            Case 0
                LblRalentiRpm.Visible = False
                MTBRalentiRpm.Visible = False
                LblRalentiTiempo.Visible = False
                MTBRalentiTiempo.Visible = False
                Dato = 1
            Case 1
                LblRalentiRpm.Visible = True
                MTBRalentiRpm.Visible = True
                LblRalentiTiempo.Visible = False
                MTBRalentiTiempo.Visible = False
                Dato = 2
            Case 2
                LblRalentiRpm.Visible = True
                MTBRalentiRpm.Visible = True
                LblRalentiTiempo.Visible = True
                MTBRalentiTiempo.Visible = True
                Dato = 4
            Case Else
                CBRalenti.BackColor = Color.Red
        End Select


        CkBCorrectorActivar.Hide()
        LblCorrectorLentoN.Hide()
        LblCorrectorLento.Hide()
        LblCorrectorRapidoN.Hide()
        LblCorrectorRapido.Hide()

        LblAlta_Sensibilidad.Text = "Alta"
        CBAlta.Show()
        Dato = CBAlta.SelectedIndex
        CBAlta.BackColor = Color.Black
        ' Index 0 shows no high fields and 1 shows all three. Index 2 shows the RPM range, and
        ' shows the pulse field only when Identificacion(128) is 13 or below.
        Select Case Dato
            Case 0
                LblAltaRpmInicio.Visible = False
                MTBAltaRpmInicio.Visible = False
                LblAltaRpmFin.Visible = False
                MTBAltaRpmFin.Visible = False
                LblAltaPulso.Visible = False
                MTBAltaPulso.Visible = False
                Dato = 1
            Case 1
                LblAltaRpmInicio.Visible = True
                MTBAltaRpmInicio.Visible = True
                LblAltaRpmFin.Visible = True
                MTBAltaRpmFin.Visible = True
                LblAltaPulso.Visible = True
                MTBAltaPulso.Visible = True
                Dato = 2
            Case 2
                LblAltaRpmInicio.Visible = True
                MTBAltaRpmInicio.Visible = True
                LblAltaRpmFin.Visible = True
                MTBAltaRpmFin.Visible = True
                If FrmPrincipal.Identificacion(128) > 13 Then  ' Mayor a B.1.6
                    LblAltaPulso.Visible = False
                    MTBAltaPulso.Visible = False
                Else
                    LblAltaPulso.Visible = True
                    MTBAltaPulso.Visible = True
                End If
                Dato = 4
            Case Else
                CBAlta.BackColor = Color.Red
        End Select

        ' Every sensitivity control is hidden in this view, whatever the bits of Configuracion(49)
        ' say.
        CkBSensibilidadIgnorar.Hide()
        MTBSensibilidadExtraPulsos.Hide()
        CkBSensibilidadForzarExtraPulsos.Hide()
        MTBSensibilidadExtraPulsos.Hide()
        CkbSensibilidadIgnorarPorDebajo.Hide()
        MTBSensibilidadIgnorarPorDebajo.Hide()

    End Sub

    ''' <summary>
    ''' Bit 3 of Configuracion(49) chooses the view: set shows corrections, clear shows idle and
    ''' high. For example, 0x05 becomes 0x0D when checked and goes back to 0x05 when unchecked. Like
    ''' the profile option, it does nothing until FormMapaCargadoConfiguracion is True.
    ''' </summary>
    Private Sub CkBOpcionesVerCorrecciones_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkBOpcionesVerCorrecciones.CheckedChanged

        If FormMapaCargadoConfiguracion Then
            If CkBOpcionesVerCorrecciones.Checked = False Then
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) And &HF7   '1111 0111 Pongo a 0 el bit 3
                OcultarCorrecciones()
            Else
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) Or 8    '0000 1000 pongo a 1 el bit 3
                MostrarCorrecciones()
            End If
            Dim Dato As Byte = FrmPrincipal.Configuracion(49)
            ActualizoConfiguracion()
        End If

    End Sub

#End Region

End Class
