' Moves a byte array of device settings, held in FrmPrincipal.Configuracion, into this
' installation form's controls, and moves user edits back into that array. CargoConfiguracion
' reads the bytes by index and selects combo items, fills masked boxes and shows or hides controls
' according to FrmPrincipal.Identificacion; it also resets some out-of-range bytes in the array to
' defaults. The pressure, temperature and delay handlers do nothing while FormInstalacionCargado
' is False, so the load's own text assignments do not write back. Once a mask is full they clamp,
' convert, store into Configuracion and call ActualizoConfig. The resistance boxes validate on
' LostFocus and keep their four values ordered by CBTipoNivel.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read-only for most bytes, but bytes 1, 2, 3, 60, 62, 63, 85 and 86 are rewritten in
    ''' Configuracion when out of range, so loading can change what is later saved. Each combo block
    ''' sits in a Try, so an index the combo cannot take colours that control red instead of
    ''' stopping the load.
    ''' </summary>
    Private Sub CargoConfiguracion()
        Dim valor As Byte = 0
        Dim valor2 As Byte = 0
        Dim jdx As Int16 = 0
        Dim Temp(128) As Byte
        Dim Texto As String
        Dim Temp_Grados As Integer = 0
        With FrmPrincipal
            For jdx = 0 To .Configuracion.Length - 1
                Temp(jdx) = .Configuracion(jdx)
            Next jdx

            'Bytes 25 - Opciones 8
            valor = .Configuracion(25)

            ' Identificacion(2) holds a character code: 78 is "N" and 80 is "P". Bit 0 of byte 25
            ' chooses the second lambda. For "N" the lambda-1 labels stay visible and the lambda-2
            ' labels follow the bit. For "P" exactly one of the two lambda label pairs is visible,
            ' and OBD and EV2 are hidden. Any other code shows OBD, EV2 and lambda 1, and leaves
            ' CBLambda2 and the lambda-2 labels as they were.
            Select Case .Identificacion(2)
                Case 78 ' N 
                    ' A Byte And an Integer gives a number, and any nonzero result counts as True.
                    ' For example, 0x05 And 1 = 1 takes the first branch, and 0x04 And 1 = 0 takes
                    ' the Else.
                    If valor And &H1 Then
                        Me.CBLambda2.SelectedIndex = 1
                        Me.LblLambda2N.Visible = True
                        Me.LblOx2.Visible = True
                    Else
                        Me.CBLambda2.SelectedIndex = 0
                        Me.LblLambda2N.Visible = False
                        Me.LblOx2.Visible = False
                    End If
                    Me.LblGrpOBD.Visible = True
                    Me.GrpOBD.Visible = True
                    Me.LblLambda1N.Visible = True
                    Me.LblOx1.Visible = True
                    Me.LblSalidaEV2.Visible = True
                    Me.CBSalidaEV2.Visible = True
                Case 80 ' P O
                    If valor And &H1 Then
                        Me.CBLambda2.SelectedIndex = 1
                        Me.LblLambda1N.Visible = False
                        Me.LblOx1.Visible = False
                        Me.LblLambda2N.Visible = True
                        Me.LblOx2.Visible = True
                    Else
                        Me.CBLambda2.SelectedIndex = 0
                        Me.LblLambda1N.Visible = True
                        Me.LblOx1.Visible = True
                        Me.LblLambda2N.Visible = False
                        Me.LblOx2.Visible = False
                    End If
                    Me.LblGrpOBD.Visible = False
                    Me.GrpOBD.Visible = False
                    Me.LblSalidaEV2.Visible = False
                    Me.CBSalidaEV2.Visible = False
                Case Else
                    Me.LblGrpOBD.Visible = True
                    Me.GrpOBD.Visible = True
                    Me.LblLambda1N.Visible = True
                    Me.LblOx1.Visible = True
                    Me.LblSalidaEV2.Visible = True
                    Me.CBSalidaEV2.Visible = True
            End Select


            '***************************
            '             BYTE 01
            '               Tipo de combustible (1 a 2)
            valor = .Configuracion(1)
            Try
                ' A stored value of 1 or 2 maps to index 0 or 1. Any other value selects index 0
                ' and also writes 1 back, so the array agrees with what is shown. For example, a
                ' stored 0 becomes index 0 and byte 1 becomes 1.
                Select Case valor
                    Case 1 To 2
                        Me.CBCombustible.SelectedIndex = valor - 1
                    Case Else
                        Me.CBCombustible.SelectedIndex = 0
                        .Configuracion(1) = 1
                End Select
            Catch ex As Exception
                Me.CBCombustible.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 02
            '               Modo de Inyección de GNC (1 - Secuencial, 2- de Chispa Perdida)
            valor = .Configuracion(2)
            Try
                ' Same pattern as byte 1: an invalid value is replaced by 1 in the array.
                Select Case valor
                    Case 1 To 2
                        Me.CBInyeccion.SelectedIndex = valor - 1
                    Case Else
                        Me.CBInyeccion.SelectedIndex = 0
                        .Configuracion(2) = 1
                End Select
            Catch ex As Exception
                Me.CBInyeccion.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 03
            '               Tamaño de los inyectores (1 a 6)
            valor = .Configuracion(3)
            Try
                ' Values 1 to 6 map to indexes 0 to 5, and anything else is stored back as 1.
                Select Case valor
                    Case 1 To 6
                        Me.CBInyectores.SelectedIndex = valor - 1
                    Case Else
                        Me.CBInyectores.SelectedIndex = 0
                        .Configuracion(3) = 1
                End Select
                ' Among these first combo blocks, only this one resets the colour to black after a
                ' successful load. This clears a red mark left by an earlier failure.
                Me.CBInyectores.BackColor = System.Drawing.Color.Black
            Catch ex As Exception
                Me.CBInyectores.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 04
            '               Cantidad de pulsos (0 a 5)
            valor = .Configuracion(4)
            Try
                ' The stored value is used directly as the index. A value above 5 leaves the
                ' previous selection, with no red mark.
                Select Case valor
                    Case 0 To 5
                        Me.CBPulsos.SelectedIndex = valor
                End Select
            Catch ex As Exception
                Me.CBPulsos.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 05
            '               Tipo de RPM
            valor = .Configuracion(5) And 15
            valor2 = .Configuracion(5)

            Try
                ' Only the low nibble selects the RPM type. For example, 0x12 And 15 = 2 selects
                ' index 1. A nibble outside 1 to 2 marks the combo red but keeps its current
                ' selection.
                Select Case valor
                    Case 1 To 2
                        Me.CBTipoRPM.SelectedIndex = valor - 1
                        Me.CBTipoRPM.BackColor = System.Drawing.Color.Black
                    Case Else
                        Me.CBTipoRPM.BackColor = System.Drawing.Color.Red
                End Select
            Catch ex As Exception
                Me.CBTipoRPM.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 09
            '               Bit 0: Pulsos por Bobina
            valor = .Configuracion(9)
            ' Inverted sense: a set bit 0 leaves the box unchecked, and a clear bit checks it.
            If valor And &H1 Then
                Me.CkBPulsosBobina.Checked = False
            Else
                Me.CkBPulsosBobina.Checked = True
            End If


            '***************************
            '             BYTE 10
            '               Tipo de cambio
            valor = .Configuracion(10)
            Try
                ' Values 1 and 2 map to indexes 0 and 1. Other values leave the selection
                ' untouched and are not marked.
                Select Case valor
                    Case 1 To 2
                        Me.CBTipoCambio.SelectedIndex = valor - 1
                End Select
            Catch ex As Exception
                Me.CBTipoCambio.BackColor = Color.Red
            End Try
            '***************************
            '             BYTE 11
            '               RPM de cambio secuencial
            valor = .Configuracion(11)
            Try
                ' Only even values from 0 to 20 are recognised, and each maps to index value / 2.
                ' For example, 8 gives index 4. Odd values or values above 20 leave the selection
                ' unchanged.
                Select Case valor
                    Case 0
                        Me.CBRpmCambio.SelectedIndex = 0
                    Case 2
                        Me.CBRpmCambio.SelectedIndex = 1
                    Case 4
                        Me.CBRpmCambio.SelectedIndex = 2
                    Case 6
                        Me.CBRpmCambio.SelectedIndex = 3
                    Case 8
                        Me.CBRpmCambio.SelectedIndex = 4
                    Case 10
                        Me.CBRpmCambio.SelectedIndex = 5
                    Case 12
                        Me.CBRpmCambio.SelectedIndex = 6
                    Case 14
                        Me.CBRpmCambio.SelectedIndex = 7
                    Case 16
                        Me.CBRpmCambio.SelectedIndex = 8
                    Case 18
                        Me.CBRpmCambio.SelectedIndex = 9
                    Case 20
                        Me.CBRpmCambio.SelectedIndex = 10
                End Select
            Catch ex As Exception
                Me.CBRpmCambio.BackColor = Color.Red
            End Try


            '***************************
            '             BYTE 12
            '               Presion de Corte de Inyección por retraso
            '               Se clona el byte del reductor, ya que son iguales las unidades
            ' Si es una UDM ruso, presenta unidades distintas (bar a 10 dados/bar)
            ' Se verifica si es un UDM ruso
            valor = FrmPrincipal.Configuracion(61)
            ' Bit 1 of byte 61 chooses the pressure scale. When the bit is clear, bar = raw × 1.67
            ' / 100; when it is set, bar = raw × 2 / 100. "fixed" formats with two decimals. For
            ' example, a raw 90 on the clear scale gives 1.503, shown as "1.50", and a raw 75 on
            ' the set scale gives "1.50".
            If (valor And &H2) = 0 Then
                valor = .Configuracion(12)
                Me.MTBPresion.Text = Format(valor * 1.67 / 100, "fixed")
            Else
                valor = .Configuracion(12)
                Me.MTBPresion.Text = Format(((valor * 2) / 100), "fixed")
            End If
            '***************************
            '             BYTE 13
            '               Temperatura de Corte de Inyección por retraso
            '               Los grados se calculan a partir del numero entero cargado en el Byte 13 de configuracion
            '               de acuerdo a los valores que se toman desde el analisis de la Salida del Sensor
            '               Los valores obtenidos son los siguientes:
            '                   0F -> 100° C
            '                   85 -> 10° C
            '                   BF -> 0° C

            Temp_Grados = 0
            valor = .Configuracion(13)
            ' Three linear segments turn the raw byte into degrees, and assigning to an Integer
            ' rounds the result. For example, 10 gives 137 − 23.2 = 113.8, which becomes 114 and
            ' is then capped to 99; 30 gives 108 − 30 = 78; 100 gives 76 − 40.2 = 35.8, which
            ' becomes 36. Str puts a leading space before positive numbers, and Mid(…, 2, 2) takes
            ' the two characters after it, so " 78" is shown as "78".
            Select Case valor
                Case 0 To 21
                    'Temperaturas entre -55 y +37
                    Temp_Grados = 137 - valor * 137 / 59
                    ' The box shows two digits, so the first segment, which can reach 137, is
                    ' capped here.
                    If Temp_Grados > 99 Then Temp_Grados = 99
                    Texto = Str(Temp_Grados)
                    Me.MTBTemperatura.Text = Mid(Texto, 2, 2)
                Case 22 To 53
                    'Temperaturas entre +40 y +115
                    Temp_Grados = 108 - valor * 108 / 108
                    Texto = Str(Temp_Grados)
                    Me.MTBTemperatura.Text = Mid(Texto, 2, 2)
                Case Else
                    'Temperaturas entre +120 y +225
                    Temp_Grados = 76 - valor * 76 / 189
                    Texto = Str(Temp_Grados)
                    Me.MTBTemperatura.Text = Mid(Texto, 2, 2)
            End Select

            '***************************
            '             BYTE 14
            '               Retraso entre inyecciones de prueba para detectar el punto de corte de inyección
            '
            valor = .Configuracion(14)

            ' The box takes three digits. Values 10 to 99 get a leading zero, so 45 is shown as
            ' "045". Values under 10 are shown as the minimum, 10, which the edit handler below
            ' also enforces.
            Select Case valor
                Case 0 To 9
                    Me.MTBRetraso.Text = "010"
                Case 10 To 99
                    Me.MTBRetraso.Text = "0" & CStr(valor)
                Case Else
                    Me.MTBRetraso.Text = CStr(valor)
            End Select

            '***************************
            '             BYTE 15
            '               Bit 0 Arranque en Caliente
            '***************************
            '             BYTE 16
            '               Bit 0 Tipo de Sensor MAP
            valor = .Configuracion(15)
            valor = .Configuracion(16)

            ' Only 0 and 1 are recognised, and each is used directly as the index. Byte 15, read
            ' just above, is overwritten before it is used.
            Try
                Select Case valor
                    Case 0
                        Me.CBTipoMAP.SelectedIndex = 0
                    Case 1
                        Me.CBTipoMAP.SelectedIndex = 1
                End Select
            Catch ex As Exception
                Me.CBTipoMAP.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 17
            '               Bit 0 Tipo de Nivel Resistivo
            '               
            '***************************
            valor = .Configuracion(17)

            Try
                Select Case valor
                    Case 1 To 2
                        Me.CBTipoNivel.SelectedIndex = valor - 1
                End Select
            Catch ex As Exception
                Me.CBTipoNivel.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 18
            '               Cantidad de digitos de la resistencia
            '               
            '***************************
            valor = .Configuracion(18)

            ' The mask width follows the number of digits, so the value fits exactly. For example,
            ' 7 uses mask "0" and 150 uses "000". The same rule is repeated for bytes 19 to 21 and
            ' in the LostFocus handlers.
            Select Case valor
                Case 0 To 9
                    Me.MTBRes.Mask = "0"
                Case 10 To 99
                    Me.MTBRes.Mask = "00"
                Case Else
                    Me.MTBRes.Mask = "000"
            End Select
            ' The Byte is turned into its decimal text by implicit conversion.
            Me.MTBRes.Text = valor
            '***************************
            '             BYTE 19 a BYTE 21
            '               Valor resistencia
            '***************************
            valor = .Configuracion(19)

            Select Case valor
                Case 0 To 9
                    Me.MTB1_4.Mask = "0"
                Case 10 To 99
                    Me.MTB1_4.Mask = "00"
                Case Else
                    Me.MTB1_4.Mask = "000"
            End Select
            Me.MTB1_4.Text = valor

            valor = .Configuracion(20)

            Select Case valor
                Case 0 To 9
                    Me.MTB2_4.Mask = "0"
                Case 10 To 99
                    Me.MTB2_4.Mask = "00"
                Case Else
                    Me.MTB2_4.Mask = "000"
            End Select
            Me.MTB2_4.Text = valor

            valor = .Configuracion(21)

            Select Case valor
                Case 0 To 9
                    Me.MTB3_4.Mask = "0"
                Case 10 To 99
                    Me.MTB3_4.Mask = "00"
                Case Else
                    Me.MTB3_4.Mask = "000"
            End Select
            Me.MTB3_4.Text = valor

            '***************************
            '             BYTE 22
            '***************************
            valor = .Configuracion(22)

            ' Bit 1 of byte 22 changes only the label caption here. Bit 0 of the same byte is
            ' handled at the end of this method.
            If (valor And &H2) = 0 Then
                Me.LblPresMinCambioN.Text = "Presión mínima [bar]"
            Else
                Me.LblPresMinCambioN.Text = "Presión de trabajo [bar]"
            End If

            '***************************
            '             BYTE 23
            '***************************
            valor = .Configuracion(23)

            Try
                Select Case valor
                    Case 1 To 2
                        Me.CBTipoLambda.SelectedIndex = valor - 1
                End Select
            Catch ex As Exception
                Me.CBTipoLambda.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 24
            '***************************
            valor = .Configuracion(24)

            ' The raw byte is shown in decimal, with no scaling.
            Me.MTBCorrecLambda2.Text = CStr(valor)

            '***************************
            '             BYTE 61 - Opciones para sensores externos
            '               Bit 0: 0 - Sin Sensores de Temperatura de Gas; 1 - Con sensores de Temperatura de Gas
            valor = .Configuracion(61)
            ' Bit 0 of byte 61 drives both the check box and the visibility of the gas-temperature
            ' controls. Bit 1 of the same byte is the pressure-scale bit used above.
            If valor And &H1 Then
                Me.CkBSensoresTempGas.Checked = True
                VerTempGas()
            Else
                Me.CkBSensoresTempGas.Checked = False
                OcultarTempGas()
            End If

            ' The firmware version, not a configuration bit, decides whether the TempRed controls
            ' appear.
            If FrmPrincipal.Version_De_Firmware >= 17 Then
                VerTempRed()
            Else
                OcultarTempRed()
            End If

            '***************************
            '             BYTE 87 a BYTE 102 - Correcciones por temperatura
            '               Temperaturas
            '***************************
            Me.LblCTR20.Text = CStr(.Configuracion(87) - 128)
            ' Bytes 87 to 102 are stored with an offset of 128. Byte minus the Integer literal
            ' gives an Integer, so values below 128 show as negatives. For example, 120 is shown
            ' as −8 and 140 as 12.
            Me.LblCTR25.Text = CStr(.Configuracion(88) - 128)
            Me.LblCTR30.Text = CStr(.Configuracion(89) - 128)
            Me.LblCTR35.Text = CStr(.Configuracion(90) - 128)
            Me.LblCTR40.Text = CStr(.Configuracion(91) - 128)
            Me.LblCTR50.Text = CStr(.Configuracion(92) - 128)
            Me.LblCTR60.Text = CStr(.Configuracion(93) - 128)
            Me.LblCTR70.Text = CStr(.Configuracion(94) - 128)

            Me.LblCTG0.Text = CStr(.Configuracion(95) - 128)
            Me.LblCTG10.Text = CStr(.Configuracion(96) - 128)
            Me.LblCTG20.Text = CStr(.Configuracion(97) - 128)
            Me.LblCTG30.Text = CStr(.Configuracion(98) - 128)
            Me.LblCTG40.Text = CStr(.Configuracion(99) - 128)
            Me.LblCTG50.Text = CStr(.Configuracion(100) - 128)
            Me.LblCTG60.Text = CStr(.Configuracion(101) - 128)
            Me.LblCTG70.Text = CStr(.Configuracion(102) - 128)

            '************************************************************************************************
            '************************************************************************************************
            '                        SALIDA OBD2
            '************************************************************************************************
            '************************************************************************************************


            '***************************
            '             BYTE 26
            '***************************
            valor = .Configuracion(26)

            Try
                ' Byte 26 is used directly as the index. A value of 0 also hides the two OBD
                ' labels, and 1 to 8 shows them. A value above 8 changes nothing.
                Select Case valor
                    Case 0
                        Me.CBTipoOBD.SelectedIndex = valor
                        Me.LblOBD.Visible = False
                        Me.LblOBDNombre.Visible = False
                    Case 1 To 8
                        Me.LblOBD.Visible = True
                        Me.LblOBDNombre.Visible = True
                        Me.CBTipoOBD.SelectedIndex = valor
                End Select
            Catch ex As Exception
                Me.CBTipoOBD.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 27
            '***************************
            valor = .Configuracion(27)

            Try
                ' Values 1 and 2 map to indexes 0 and 1. Other values are ignored.
                Select Case valor
                    Case 1 To 2
                        Me.CBCorrectorOBD.SelectedIndex = valor - 1
                End Select
            Catch ex As Exception
                Me.CBCorrectorOBD.BackColor = Color.Red
            End Try

            '***************************
            '             BYTE 28
            '***************************
            valor = .Configuracion(28)

            '***************************
            '             BYTE 29 - Opciones varias de configuración
            '                Bit 0: 0 - Sin arranque en caliente; 1 - Con arranque en Caliente
            '                Bit 1: 0 - EV2 Sin Salida; 1 - EV2 con Salida para Reductor; 2 - EV2 con Salida para Variador
            '                Bit 2: 0 - EV2 con Pulso sincrónico; 1 - EV2 con Pulso ajustable
            '                Bit 3: 0 - Cambio secuencial por Tubo de aire;1 - Cambio secuencial por Relé (-21)
            '                Bit 4: 0 - Cambio secuencial con Salida asincrónica ; 1 - Cambio secuencial con salida sincrónica (+21)
            '***************************
            valor = .Configuracion(29)
            ' Bit 1 of byte 15 chooses between index 1 and index 2 of CBSalidaEV2, but only when
            ' bit 1 of byte 29 is set.
            valor2 = .Configuracion(15)

            ' Bits 0, 2, 3 and 4 of byte 29 each map directly to one check box. Bit 1 is decoded
            ' separately, together with byte 15.
            If valor And &H1 Then
                Me.CkBArranqueCaliente.Checked = True
            Else
                Me.CkBArranqueCaliente.Checked = False
            End If
            If valor And &H2 Then
                If valor2 And &H2 Then '0x0X2 -> X=1 Variador
                    ' Identificacion(&H80) is compared with 15 to decide whether index 2 is
                    ' allowed. Mensaje must be set before FrmMsg is shown modally. Index 1 is then
                    ' selected as the fallback.
                    If FrmPrincipal.Identificacion(&H80) < 15 Then
                        FrmPrincipal.Mensaje = "No es posible seleccionar la opción -Variador- para versiones de firmware anteriores a la 015"
                        FrmMsg.ShowDialog()
                        Me.CBSalidaEV2.SelectedIndex = 1
                    Else
                        Me.CBSalidaEV2.SelectedIndex = 2
                    End If
                Else
                    Me.CBSalidaEV2.SelectedIndex = 1
                End If
            Else
                Me.CBSalidaEV2.SelectedIndex = 0
            End If
            If valor And &H4 Then
                Me.CkBEVConAntelacion.Checked = True
            Else
                Me.CkBEVConAntelacion.Checked = False
            End If

            If valor And &H8 Then
                Me.CkBOpcionesCambioSecuencial.Checked = True
            Else
                Me.CkBOpcionesCambioSecuencial.Checked = False
            End If

            If valor And &H10 Then
                Me.CkBOpcionesAdelantarSecuencia.Checked = True
            Else
                Me.CkBOpcionesAdelantarSecuencia.Checked = False
            End If

            '***************************
            '             BYTE 60
            '***************************
            valor = .Configuracion(60)
            ' Only the array is repaired here. A value of 0 or above 8 becomes 4, and no control
            ' shows this byte.
            If valor > 8 Or valor = 0 Then
                .Configuracion(60) = 4
            End If

            '***************************
            '             BYTE 62
            '***************************
            valor = .Configuracion(62)
            ' Any value below 6 is replaced by 13.
            If valor < 6 Then
                .Configuracion(62) = 13
            End If
            '***************************
            '             BYTE 63
            '***************************
            valor = .Configuracion(63)
            ' A value of 0 is replaced by 5.
            If valor = 0 Then
                .Configuracion(63) = 5
            End If

            '***************************
            '             BYTE 85,86
            '***************************
            Temp_Grados = .Configuracion(85) * 255 + .Configuracion(86)
            ' Temp_Grados is reused as scratch. The pair is combined as high × 255 + low, and the
            ' same arithmetic applied to the default 3, 44 gives 809. For example, 2, 100 gives
            ' 610 and is kept, while 0, 200 gives 200 and is reset.
            If Temp_Grados > 1000 Or Temp_Grados < 375 Then
                .Configuracion(85) = 3
                .Configuracion(86) = 44
            End If

            '***************************
            '             BYTE 22
            '***************************
            valor = .Configuracion(22)
            ' This runs after all controls are filled. Bit 0 of byte 22 chooses which pressure
            ' display routine finishes the load.
            If (valor And &H1) = 0 Then
                '                Presion minima en bar
                MostrarPresionReductor()
            Else
                '                Presion minima en kilopascales inyectores
                MostrarPresionInyectores()
            End If

        End With
    End Sub
    ''' <summary>
    ''' Enter or Escape appends zeros until the mask is full. Each append raises TextChanged, and
    ''' the final one, with the mask full, makes that handler store the value. Focus then moves to
    ''' BtnTecla.
    ''' </summary>
    Private Sub MTBPresion_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTBPresion.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Do While Me.MTBPresion.MaskFull = False
                    Me.MTBPresion.Text = Me.MTBPresion.Text & "0"
                Loop
                Me.BtnTecla.Select()
        End Select
    End Sub
    ''' <summary>
    ''' Fires on every keystroke, but the value is stored only once the mask is complete.
    ''' </summary>
    Private Sub MTBPresion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MTBPresion.TextChanged
        Dim Presion As Integer = 0   'Valor en que se convierte el ingresado, según la escala de la UDM
        Dim PresionUDM As Double

        If Me.FormInstalacionCargado = False Then Exit Sub  ' Si está cargando sale de la rutina

        If Me.MTBPresion.MaskFull = True Then
            ' The digits without the point: Mono's Text keeps the mask's literal ("1.50").
            Presion = Me.MTBPresion.MaskedTextProvider.ToString(False, False)
            ' Clamps the three digits to 50–300, which is 0.50 to 3.00 with the point. Rewriting
            ' Text raises this handler again with the clamped value, and that nested call stores
            ' it too before this one carries on.
            Select Case Presion
                Case 0 To 49
                    Me.MTBPresion.Text = "050"
                    Presion = 50
                Case 301 To 999
                    Me.MTBPresion.Text = "300"
                    Presion = 300
            End Select

            ' Inverts the load formula. On the clear scale, 150 / 167 × 100 = 89.8, which rounds
            ' to 90 when stored in the Byte, and 90 loads back as "1.50". On the set scale, 150 /
            ' 2 = 75. The maximum, 300, gives 180 and fits in a byte.
            PresionUDM = Presion
            With FrmPrincipal
                Dim Modelo As Byte = .Configuracion(61)
                If (Modelo And &H2) = 0 Then
                    PresionUDM /= 167
                    PresionUDM *= 100
                Else
                    PresionUDM /= 2
                End If
                .Configuracion(12) = PresionUDM

                ActualizoConfig()
                Me.BtnTecla.Select()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same zero-padding as the pressure box: the final append fills the mask and triggers the
    ''' store.
    ''' </summary>
    Private Sub MTBTemperatura_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTBTemperatura.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Do While Me.MTBTemperatura.MaskFull = False
                    Me.MTBTemperatura.Text = Me.MTBTemperatura.Text & "0"
                Loop
                Me.BtnTecla.Select()
        End Select
    End Sub
    Private Sub MTBTemperatura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MTBTemperatura.TextChanged
        '   Verifica los valores que se ingresan y los convierte al codigo que debe cargarse
        '   en Byte_13 de la configuracion para grabar en la motorola

        Dim Temp_Grados As Integer = 0
        Dim Temp_Grabar As Double = 0
        Dim Byte_13 As Byte

        If Me.FormInstalacionCargado = False Then Exit Sub  ' Si está cargando sale de la rutina

        ' Below 20, the text is rewritten to "20", which re-raises this handler. Above 90, only
        ' the variable is clamped, so the box keeps showing the typed number.
        If Me.MTBTemperatura.MaskFull = True Then
            Temp_Grados = MTBTemperatura.Text
            Select Case Temp_Grados
                Case 0 To 19
                    MTBTemperatura.Text = "20"
                    Temp_Grados = 20
                Case 20 To 90
                Case Else
                    Temp_Grados = 90
            End Select
            Temp_Grabar = Temp_Grados
            ' After the clamp the value is 20 to 90. Because Select takes the first match, 86
            ' falls in the middle case, and the last case sees only 87 to 90. For example, 20
            ' gives 56 × 189 / 76 = 139.3, stored as 139, which loads back as 20. 70 gives 108 −
            ' 70 = 38, which loads back as 70.
            Select Case Temp_Grados
                Case 0 To 54
                    'de +20 a -35 °C   Se calculo con el codigo para 49
                    Byte_13 = ((76 - Temp_Grabar) * 189) / 76
                Case 55 To 86
                    'de +20 a +55 °C   Creo que se calculo con el codigo para 68 en CEL-Old
                    Byte_13 = ((108 - Temp_Grabar) * 108) / 108
                Case 86 To 99
                    'de +60 a +90 °C
                    Byte_13 = ((137 - Temp_Grabar) * 59) / 137
            End Select

            '************************************************************************************
            '----------------------------------------------------------------------------------------
            '                          TEMPERATURAS ... TODAS!!!!
            '----------------------------------------------------------------------------------------
            '----------------------------------------------------------------------------------------
            FrmPrincipal.Configuracion(13) = Byte_13
            ActualizoConfig()
            Me.BtnTecla.Select()
        End If
    End Sub


    Private Sub MTBRetraso_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTBRetraso.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Do While Me.MTBRetraso.MaskFull = False
                    Me.MTBRetraso.Text = Me.MTBRetraso.Text & "0"
                Loop
                Me.BtnTecla.Select()
        End Select
    End Sub
    ''' <summary>
    ''' Stores the delay in byte 14 once all three digits are typed.
    ''' </summary>
    Private Sub MTBRetraso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MTBRetraso.TextChanged
        Dim Numero As Integer = 0
        Dim Retraso As Byte


        If Me.FormInstalacionCargado = False Then Exit Sub  ' Si está cargando sale de la rutina

        If Me.MTBRetraso.MaskFull = True Then
            Numero = Me.MTBRetraso.Text
            ' Keeps the delay within 10–255 so it fits the Byte. Rewriting Text re-raises this
            ' handler with the clamped value.
            Select Case Numero
                Case 0 To 9
                    MTBRetraso.Text = "010"
                    Numero = 10
                Case 256 To 999
                    MTBRetraso.Text = "255"
                    Numero = 255
            End Select

            Retraso = Numero
            FrmPrincipal.Configuracion(14) = Retraso

            ActualizoConfig()

            Me.BtnTecla.Select()
        End If
    End Sub
    ''' <summary>
    ''' Pads with zeros like the other boxes, but the value is handled in LostFocus rather than
    ''' TextChanged.
    ''' </summary>
    Private Sub MTBRes_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTBRes.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Do While Me.MTBRes.MaskFull = False
                    Me.MTBRes.Text = Me.MTBRes.Text & "0"
                Loop
                Me.BtnTecla.Select()
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Runs without the FormInstalacionCargado check. The value is limited to 255, then ordered
    ''' against MTB1_4: CBTipoNivel index 1 keeps it below MTB1_4, index 2 keeps it above, and other
    ''' indexes apply no rule. For example, with index 1, a value of 120 next to 100 becomes 99.
    ''' Nothing is written to Configuracion here before ActualizoConfig.
    ''' </summary>
    Private Sub MTBRes_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTBRes.LostFocus
        Dim Temp As Int16
        Dim Temp2 As Int16

        Temp = CShort(Me.MTBRes.Text)
        If Temp > 255 Then Temp = 255
        Temp2 = CShort(Me.MTB1_4.Text)
        If Me.CBTipoNivel.SelectedIndex = 1 Then
            If Temp >= Temp2 Then Temp = Temp2 - 1
        End If
        If Me.CBTipoNivel.SelectedIndex = 2 Then
            If Temp <= Temp2 Then Temp = Temp2 + 1
        End If

        ' The text is set before the mask is narrowed to the digit count, using the same width
        ' rule as the load.
        Me.MTBRes.Text = CInt(Temp)
        Select Case Temp
            Case 0 To 9
                Me.MTBRes.Mask = "0"
            Case 10 To 99
                Me.MTBRes.Mask = "00"
            Case Else
                Me.MTBRes.Mask = "000"
        End Select

        ActualizoConfig()

        Me.BtnTecla.Select()
    End Sub
    ''' <summary>
    ''' Widens the mask to three digits while the user edits, so values up to 255 can be typed.
    ''' LostFocus narrows it again.
    ''' </summary>
    Private Sub MTBRes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTBRes.MouseDown
        Me.MTBRes.Mask = "000"
    End Sub

    ''' <summary>
    ''' Enter or Escape only moves focus. Leaving the box triggers LostFocus, which validates the
    ''' value.
    ''' </summary>
    Private Sub MTB1_4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB1_4.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Me.BtnTecla.Select()
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Same checks as MTBRes, but compared with the next box, MTB2_4. Together the handlers keep
    ''' MTBRes, MTB1_4, MTB2_4 and MTB3_4 ascending for index 1 and descending for index 2.
    ''' </summary>
    Private Sub MTB1_4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTB1_4.LostFocus
        Dim Temp As Int16
        Dim Temp2 As Int16

        Temp = CShort(Me.MTB1_4.Text)
        If Temp > 255 Then Temp = 255
        Temp2 = CShort(Me.MTB2_4.Text)
        If Me.CBTipoNivel.SelectedIndex = 1 Then
            If Temp >= Temp2 Then Temp = Temp2 - 1
        End If
        If Me.CBTipoNivel.SelectedIndex = 2 Then
            If Temp <= Temp2 Then Temp = Temp2 + 1
        End If

        Me.MTB1_4.Text = CInt(Temp)
        Select Case Temp
            Case 0 To 9
                Me.MTB1_4.Mask = "0"
            Case 10 To 99
                Me.MTB1_4.Mask = "00"
            Case Else
                Me.MTB1_4.Mask = "000"
        End Select

        ActualizoConfig()

        Me.BtnTecla.Select()
    End Sub
    Private Sub MTB1_4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB1_4.MouseDown
        Me.MTB1_4.Mask = "000"
    End Sub

    Private Sub MTB2_4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB2_4.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Me.BtnTecla.Select()
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Compared with MTB3_4, the next box in the chain.
    ''' </summary>
    Private Sub MTB2_4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTB2_4.LostFocus
        Dim Temp As Int16
        Dim Temp2 As Int16

        Temp = CShort(Me.MTB2_4.Text)
        If Temp > 255 Then Temp = 255
        Temp2 = CShort(Me.MTB3_4.Text)
        If Me.CBTipoNivel.SelectedIndex = 1 Then
            If Temp >= Temp2 Then Temp = Temp2 - 1
        End If
        If Me.CBTipoNivel.SelectedIndex = 2 Then
            If Temp <= Temp2 Then Temp = Temp2 + 1
        End If

        Me.MTB2_4.Text = CInt(Temp)
        Select Case Temp
            Case 0 To 9
                Me.MTB2_4.Mask = "0"
            Case 10 To 99
                Me.MTB2_4.Mask = "00"
            Case Else
                Me.MTB2_4.Mask = "000"
        End Select

        ActualizoConfig()

        Me.BtnTecla.Select()
    End Sub
    Private Sub MTB2_4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB2_4.MouseDown
        Me.MTB2_4.Mask = "000"
    End Sub

    Private Sub MTB3_4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB3_4.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape, Keys.Enter
                Me.BtnTecla.Select()
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' The last box has no successor, so it is compared with MTB2_4 with the conditions reversed.
    ''' For example, with index 1, a value of 80 next to MTB2_4 = 90 becomes 91, which keeps the
    ''' chain ascending.
    ''' </summary>
    Private Sub MTB3_4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTB3_4.LostFocus
        Dim Temp As Int16
        Dim Temp2 As Int16

        Temp = CShort(Me.MTB3_4.Text)
        If Temp > 255 Then Temp = 255
        Temp2 = CShort(Me.MTB2_4.Text)
        If Me.CBTipoNivel.SelectedIndex = 1 Then
            If Temp <= Temp2 Then Temp = Temp2 + 1
        End If
        If Me.CBTipoNivel.SelectedIndex = 2 Then
            If Temp >= Temp2 Then Temp = Temp2 - 1
        End If

        Me.MTB3_4.Text = CInt(Temp)
        Select Case Temp
            Case 0 To 9
                Me.MTB3_4.Mask = "0"
            Case 10 To 99
                Me.MTB3_4.Mask = "00"
            Case Else
                Me.MTB3_4.Mask = "000"
        End Select

        ActualizoConfig()

        Me.BtnTecla.Select()
    End Sub
    ''' <summary>
    ''' Widens the mask to three digits for editing, as for the other resistance boxes.
    ''' </summary>
    Private Sub MTB3_4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB3_4.MouseDown
        Me.MTB3_4.Mask = "000"
    End Sub

End Class
