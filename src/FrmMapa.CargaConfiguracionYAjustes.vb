' Loads the map form's option controls from the shared configuration bytes in
' FrmPrincipal.Configuracion, and writes user edits back into the same array. CargoConfiguracion
' reads bit flags and big-endian byte pairs, clamps each value to a display range, and sets
' checkboxes, combo indexes, masked boxes and label visibility. Some choices also depend on bytes
' of FrmPrincipal.Identificacion. The event handlers work the other way: each one clamps the
' entry, splits it into high and low bytes or sets or clears one flag bit, then calls
' ActualizoConfiguracion. Handlers write only while FormMapaCargadoConfiguracion is true. The
' KeyDown handlers pad a masked box with zeros so that its TextChanged handler sees a full mask
' and stores the value.
Partial Public Class FrmMapa
    Inherits Form

    ''' <summary>
    ''' Takes no input apart from the shared arrays and raises no prompts. Where a stored byte holds
    ''' none of the expected codes, the matching combo box is painted red and its selection is left
    ''' unchanged.
    ''' </summary>
    Private Sub CargoConfiguracion()

        Dim buffer As Byte
        Dim buffer16 As UInt16
        Dim TempSens As Single
        Dim temp As String
        Dim ColorTemp As Color
        Dim Dato As Short

        ' Inside this block, any member that starts with a dot is read from FrmPrincipal, so
        ' .Configuracion and .Identificacion are that form's arrays.
        With FrmPrincipal
            ' Bit 0 of byte 22 chooses which pressure is shown: injector pressure when set,
            ' reducer pressure when clear.
            buffer = .Configuracion(22)

            '---------- Presion Inyectores ----------

            If (buffer And &H1) = 0 Then ' Opciones
                CkBOpcionesVerPresion.Checked = False
                MostrarPresionReductor()
            Else
                CkBOpcionesVerPresion.Checked = True
                MostrarPresionInyectores()
            End If

            ' ----- OBD ----

            If FrmPrincipal.Identificacion(2) = Asc("P") Then
                LblOBD.Visible = False
                LblOBDNombre.Visible = False
            Else
                buffer = .Configuracion(26)
                Select Case buffer
                    ' Only codes 1 to 8 in byte 26 show the OBD labels; 0 and any higher value
                    ' hide them.
                    Case 1, 2, 3, 4, 5, 6, 7, 8
                        LblOBD.Visible = True
                        LblOBDNombre.Visible = True
                    Case Else
                        LblOBD.Visible = False
                        LblOBDNombre.Visible = False
                End Select
            End If

            Dim LtaPf As Byte

            ' In byte 25, bit 0 (&H1) selects the second lambda sensor and bit 1 (&H2) turns
            ' lambda display on. The meaning of bit 0 depends on identification byte 2, which is
            ' read next.
            buffer = .Configuracion(25)
            LtaPf = .Identificacion(2)
            ' For "N" (78) and for any other code, bit 0 adds the second lambda's labels and
            ' panel. For "P" (80), bit 0 switches between lambda 1 and lambda 2, so only one gauge
            ' is ever shown.
            Select Case LtaPf
                Case 78 ' "N"
                    If (buffer And &H1) = 0 Then
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                        LblLambda2GN.Visible = False
                        LblLambda2GV.Visible = False
                        PnlBaseLambda2.Visible = False
                    Else
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True
                        LblLambda2GN.Visible = True
                        LblLambda2GV.Visible = True
                        PnlBaseLambda2.Visible = True
                    End If
                    If (buffer And &H2) = 0 Then
                        CkBOpcionesVerLambdas.Checked = False
                        OcultarLambdas()
                    Else
                        CkBOpcionesVerLambdas.Checked = True
                        MostrarLambdas()
                    End If
                Case 80 ' "P"
                    ' "P" with bit 0 clear uses lambda 1 only. The gauge labels and panel for
                    ' lambda 1 are then shown only if bit 1 is also set.
                    If (buffer And &H1) = 0 Then
                        LblLambda1N.Visible = True
                        LblOx1.Visible = True
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                        LblLambda1GN.Visible = True
                        PnlBaseLambda1.Visible = True
                        LblLambda2GN.Visible = False
                        PnlBaseLambda2.Visible = False

                        If (buffer And &H2) = 0 Then
                            CkBOpcionesVerLambdas.Checked = False
                            LblLambda1GN.Visible = False
                            LblLambda1GV.Visible = False
                            PnlBaseLambda1.Visible = False
                            LblLambda2GN.Visible = False
                            LblLambda2GV.Visible = False
                            PnlBaseLambda2.Visible = False
                            OcultarLambdas()
                        Else
                            CkBOpcionesVerLambdas.Checked = True
                            LblLambda1GN.Visible = True
                            LblLambda1GV.Visible = True
                            PnlBaseLambda1.Visible = True
                            LblLambda2GN.Visible = False
                            LblLambda2GV.Visible = False
                            PnlBaseLambda2.Visible = False
                            MostrarLambdas()
                        End If
                    Else
                        ' "P" with bit 0 set uses lambda 2 only. The lambda 1 name labels are
                        ' hidden, and the lambda 2 gauge is shown only if bit 1 is set.
                        LblLambda1N.Visible = False
                        LblOx1.Visible = False
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True

                        If (buffer And &H2) = 0 Then
                            CkBOpcionesVerLambdas.Checked = False
                            LblLambda1GN.Visible = False
                            LblLambda1GV.Visible = False
                            PnlBaseLambda1.Visible = False
                            LblLambda2GN.Visible = False
                            LblLambda2GV.Visible = False
                            PnlBaseLambda2.Visible = False
                            OcultarLambdas()
                        Else
                            CkBOpcionesVerLambdas.Checked = True
                            LblLambda1GN.Visible = False
                            LblLambda1GV.Visible = False
                            PnlBaseLambda1.Visible = False
                            LblLambda2GN.Visible = True
                            LblLambda2GV.Visible = True
                            PnlBaseLambda2.Visible = True
                            MostrarLambdas()
                        End If
                    End If
                Case Else
                    If (buffer And &H1) = 0 Then
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                        LblLambda2GN.Visible = False
                        LblLambda2GV.Visible = False
                        PnlBaseLambda2.Visible = False
                    Else
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True
                        LblLambda2GN.Visible = True
                        LblLambda2GV.Visible = True
                        PnlBaseLambda2.Visible = True
                    End If

                    If (buffer And &H2) = 0 Then
                        CkBOpcionesVerLambdas.Checked = False
                        OcultarLambdas()
                    Else
                        CkBOpcionesVerLambdas.Checked = True
                        MostrarLambdas()
                    End If
            End Select

            '---------- Temperatura Gas ----------
            buffer = .Configuracion(61) ' Opciones
            If (buffer And &H1) = 0 Then
                OcultarTempGas()
            Else
                VerTempGas()
            End If

            '---------- Ralenti ----------

            buffer = .Configuracion(30)  ' Modo de Ralenti
            ' Idle modes 1, 2 and 4 map to combo indexes 0, 1 and 2. Each step up reveals one more
            ' input: none, then RPM, then RPM and time.
            Select Case buffer
                Case 1 ' Normalito, solo perfil
                    CBRalenti.SelectedIndex = 0
                    LblRalentiRpm.Visible = False
                    MTBRalentiRpm.Visible = False
                    LblRalentiTiempo.Visible = False
                    MTBRalentiTiempo.Visible = False
                Case 2  ' Perfil + RPM
                    CBRalenti.SelectedIndex = 1
                    LblRalentiRpm.Visible = True
                    MTBRalentiRpm.Visible = True
                    LblRalentiTiempo.Visible = False
                    MTBRalentiTiempo.Visible = False
                Case 4  ' Perfil + RPM + Tiempo
                    CBRalenti.SelectedIndex = 2
                    LblRalentiRpm.Visible = True
                    MTBRalentiRpm.Visible = True
                    LblRalentiTiempo.Visible = True
                    MTBRalentiTiempo.Visible = True
                Case Else
                    CBRalenti.BackColor = Color.Red
            End Select

            ' Bytes 31 and 32 are high and low bytes, e.g. 1 and 244 give 1 * 256 + 244 = 500.
            ' Values up to 499 show as "0500", values from 1500 to 32767 show as "1500", and other
            ' values are zero-padded to four digits to fill the mask.
            buffer16 = .Configuracion(31) * 256 + .Configuracion(32)  ' Ralenti RPM
            Select Case buffer16
                Case Is <= 499
                    MTBRalentiRpm.Text = "0500"
                Case 1500 To 32767
                    MTBRalentiRpm.Text = "1500"
                Case Else
                    MTBRalentiRpm.Text = Format(buffer16, "0000")
            End Select

            buffer = .Configuracion(33)
            buffer16 = .Configuracion(33) * 256 + .Configuracion(34)  ' Ralenti Tiempo
            ' The stored pair holds the idle time times ten. Dividing by ten and assigning to a
            ' Byte rounds the result, e.g. 0 and 50 give 50 / 10 = 5. Anything above 9 is shown as
            ' 9.
            buffer = buffer16 / 10
            Select Case buffer
                Case Is <= 9
                    MTBRalentiTiempo.Text = buffer
                Case Else
                    MTBRalentiTiempo.Text = "9"
            End Select

            '---------- Alta ----------

            buffer = .Configuracion(35)  ' Modo de Alta
            ' High-speed modes follow the same 1/2/4 to index 0/1/2 mapping as idle mode. Here
            ' modes 2 and 4 both reveal the start and end RPM boxes.
            Select Case buffer
                Case 1 ' Normalito, solo perfil
                    CBAlta.SelectedIndex = 0
                    LblAltaRpmInicio.Visible = False
                    MTBAltaRpmInicio.Visible = False
                    LblAltaRpmFin.Visible = False
                    MTBAltaRpmFin.Visible = False
                    LblAltaPulso.Visible = False
                    MTBAltaPulso.Visible = False
                Case 2  ' Perfil + RPM
                    CBAlta.SelectedIndex = 1
                    LblAltaRpmInicio.Visible = True
                    MTBAltaRpmInicio.Visible = True
                    LblAltaRpmFin.Visible = True
                    MTBAltaRpmFin.Visible = True
                    LblAltaPulso.Visible = True
                    MTBAltaPulso.Visible = True
                Case 4  ' Perfil + RPM + Tiempo
                    CBAlta.SelectedIndex = 2
                    LblAltaRpmInicio.Visible = True
                    MTBAltaRpmInicio.Visible = True
                    LblAltaRpmFin.Visible = True
                    MTBAltaRpmFin.Visible = True
                    ' In mode 4 the pulse box is hidden when identification byte 128 is above 13,
                    ' and shown otherwise.
                    If .Identificacion(128) > 13 Then
                        LblAltaPulso.Visible = False
                        MTBAltaPulso.Visible = False
                    Else
                        LblAltaPulso.Visible = True
                        MTBAltaPulso.Visible = True
                    End If

                Case Else
                    CBAlta.BackColor = Color.Red
            End Select

            ' Each byte is read into a Byte and then widened into buffer16, so the high byte is
            ' shifted by 256 before the low byte is added. E.g. 15 and 160 give 4000.
            buffer = .Configuracion(36)
            buffer16 = buffer * 256
            buffer = .Configuracion(37)
            buffer16 = buffer16 + buffer
            Select Case buffer16  ' Alta Rpm Inicio
                Case Is <= 2999
                    MTBAltaRpmInicio.Text = "3000"
                Case Is >= 6500
                    MTBAltaRpmInicio.Text = "6500"
                Case Else
                    MTBAltaRpmInicio.Text = buffer16
            End Select

            buffer = .Configuracion(38)
            buffer16 = buffer * 256
            buffer = .Configuracion(39)
            buffer16 = buffer16 + buffer
            ' End RPM below 2500 is shown as "4500", not as its lower bound. Values of 7000 and
            ' above show as 7000, and values in between show unchanged.
            Select Case buffer16  ' Alta Rpm Fin
                Case Is <= 2499
                    MTBAltaRpmFin.Text = "4500"
                Case Is >= 7000
                    MTBAltaRpmFin.Text = "7000"
                Case Else
                    MTBAltaRpmFin.Text = buffer16
            End Select

            buffer = .Configuracion(40)
            buffer16 = buffer * 256
            buffer = .Configuracion(41)
            buffer16 = buffer16 + buffer
            ' The pulse pair is stored as the value times 125. Dividing by 125 and assigning back
            ' to UInt16 rounds the result, e.g. 9 and 196 give 2500 / 125 = 20. The cases below
            ' then hold the display between 13 and 25.
            buffer16 = buffer16 / 125

            Select Case buffer16  ' Alta Pulso
                Case Is <= 12
                    MTBAltaPulso.Text = "13"
                Case 13 To 25
                    MTBAltaPulso.Text = buffer16
                Case Is >= 26
                    MTBAltaPulso.Text = "25"
            End Select


            '---------- Sensibilidad ----------

            buffer = .Configuracion(49)
            ' Bit 0 of byte 49 selects "ignore" mode. Bit 4 (&H10) adds an RPM floor read from
            ' bytes 47 and 48. Bit 1 (&H2) selects forced extra pulses, and is read only when bit
            ' 0 is clear.
            If (buffer And &H1) = 1 Then
                CkBSensibilidadIgnorar.Checked = True
                ' The "ignore below" option exists only when identification byte 128 is above 12.
                ' Otherwise its checkbox and box are both hidden.
                If .Identificacion(128) > 12 Then
                    CkbSensibilidadIgnorarPorDebajo.Visible = True
                    If (buffer And &H10) = 16 Then

                        CkbSensibilidadIgnorarPorDebajo.Checked = True
                        buffer = .Configuracion(47)
                        buffer16 = buffer * 256
                        buffer = .Configuracion(48)
                        buffer16 = buffer16 + buffer

                        Select Case buffer16
                            Case Is <= 599
                                MTBSensibilidadIgnorarPorDebajo.Text = "0600"
                            Case 600 To 999
                                ' Three-digit values get a leading "0" so the four-digit mask is
                                ' filled, e.g. 750 becomes "0750".
                                MTBSensibilidadIgnorarPorDebajo.Text = "0" & buffer16
                            Case Is >= 6000
                                MTBSensibilidadIgnorarPorDebajo.Text = "7000"
                            Case Else
                                MTBSensibilidadIgnorarPorDebajo.Text = buffer16
                        End Select

                    Else
                        CkbSensibilidadIgnorarPorDebajo.Checked = False
                        MTBSensibilidadIgnorarPorDebajo.Visible = False
                    End If
                Else
                    CkbSensibilidadIgnorarPorDebajo.Visible = False
                    MTBSensibilidadIgnorarPorDebajo.Visible = False
                End If

            Else
                CkBSensibilidadIgnorar.Checked = False
                If (buffer And &H2) = &H2 Then
                    CkBSensibilidadForzarExtraPulsos.Text = "Forzar extra pulsos a: [ms]"
                    CkBSensibilidadForzarExtraPulsos.Checked = True
                Else
                    CkBSensibilidadForzarExtraPulsos.Text = "Forzar extra pulsos a un valor"
                    CkBSensibilidadForzarExtraPulsos.Checked = False
                End If
            End If

            ' Byte 49 is re-read because buffer was overwritten by bytes 47 and 48 in the
            ' sensitivity branch. The correction check further down still reads bit 3 from this
            ' same value, so buffer must not change in between.
            buffer = .Configuracion(49)
            If (buffer And &H4) = &H4 Then
                CkBOpcionesPerfil.Checked = True
                ' With bit 2 set, each grid cell's text is tinted by its value. The cells are read
                ' late-bound as Object, so a cell whose text is not numeric makes CInt throw.
                For Each celda As Object In Cuadricula
                    Dato = CInt(celda.text) ' Prevenir error, solo lo paso a numerico
                    If Dato >= 100 Then 'Me fijo si es rico
                        ' Rich cells (100 and above) keep red at 255 and lose green and blue as
                        ' the value grows. E.g. 200 gives 255 - CInt(164.5) = 91. The components
                        ' stay within 0 to 255 only for values up to 255.
                        ColorTemp = Color.FromArgb(255, 255 - CInt((Dato - 100) * 1.645), 255 - CInt((Dato - 100) * 1.645))
                    Else
                        ' Lean cells keep green at 255 and gain red and blue toward white. E.g. 50
                        ' gives 127.5, which is rounded when passed to FromArgb as an integer.
                        ' Values from 0 to 100 keep the components in range.
                        ColorTemp = Color.FromArgb(Dato * 2.55, 255, Dato * 2.55) ' Pobre

                    End If

                    celda.ForeColor = ColorTemp
                Next
            Else
                CkBOpcionesPerfil.Checked = False
            End If


            '---------- Correcciones ----------

            If (buffer And &H8) = &H8 Then
                CkBOpcionesVerCorrecciones.Checked = True
                MostrarCorrecciones()
            Else
                CkBOpcionesVerCorrecciones.Checked = False
                OcultarCorrecciones()
            End If

            ' The extra-pulse pair holds milliseconds times 125, e.g. 2 and 113 give 625 / 125 =
            ' 5.0.
            buffer = .Configuracion(45)
            TempSens = buffer * 256
            buffer = .Configuracion(46)
            TempSens = TempSens + buffer
            TempSens = TempSens / 125

            ' Passing the value through a "0.0" string and back rounds it to one decimal before
            ' the range cases below are tested.
            TempSens = Format(TempSens, "0.0")

            Select Case TempSens
                Case 0 To 0.7
                    MTBSensibilidadExtraPulsos.Text = "0,8"
                Case 0.8 To 4.9
                    ' Assigning a Single to Text drops trailing zeros, so 2.0 becomes "2" and
                    ' leaves the mask short. The check below then appends a "0" to fill it.
                    temp = TempSens
                    MTBSensibilidadExtraPulsos.Text = TempSens
                    If MTBSensibilidadExtraPulsos.MaskFull = False Then
                        MTBSensibilidadExtraPulsos.Text = MTBSensibilidadExtraPulsos.Text & "0"
                    End If
                Case Else
                    MTBSensibilidadExtraPulsos.Text = "5,0"
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Return or Escape pads the box with zeros until the mask is full. Each padding step raises
    ''' TextChanged, and the step that fills the mask stores the value. Focus then moves to
    ''' BtnTecla.
    ''' </summary>
    Private Sub MTBRalentiRpm_KeyDown(sender As Object, e As KeyEventArgs) Handles MTBRalentiRpm.KeyDown
        Select Case e.KeyCode
            Case Keys.Return, Keys.Escape
                While MTBRalentiRpm.MaskFull = False
                    MTBRalentiRpm.Text = MTBRalentiRpm.Text & "0"
                End While
                BtnTecla.Select()
        End Select
    End Sub

    Private Sub MTBRalentiRpm_LostFocus(sender As Object, e As EventArgs) Handles MTBRalentiRpm.LostFocus
        Dim buffer As UInt16 = 0

        ' Does the same as the TextChanged handler for this box, so leaving the box stores the
        ' clamped RPM once more.
        If FormMapaCargadoConfiguracion Then
            If MTBRalentiRpm.MaskFull Then
                buffer = MTBRalentiRpm.Text
                Dim buffer8 As Byte
                Select Case buffer
                    Case Is <= 499
                        MTBRalentiRpm.Text = "0500"
                        FrmPrincipal.Configuracion(31) = 1
                        FrmPrincipal.Configuracion(32) = 244
                    Case Is >= 1500
                        MTBRalentiRpm.Text = "1500"
                        FrmPrincipal.Configuracion(31) = 5
                        FrmPrincipal.Configuracion(32) = 220
                    Case Else
                        buffer8 = buffer \ 256
                        FrmPrincipal.Configuracion(31) = buffer8
                        buffer8 = buffer Mod 256
                        FrmPrincipal.Configuracion(32) = buffer8
                End Select
                ActualizoConfiguracion()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewriting Text inside this handler raises TextChanged again. E.g. "0300" is rewritten to
    ''' "0500", and the nested call stores 500 / 256 = 1 and 500 mod 256 = 244. The outer call then
    ''' stores 1 and 244 as well, so ActualizoConfiguracion runs twice.
    ''' </summary>
    Private Sub MTBRalentiRpm_TextChanged(sender As Object, e As EventArgs) Handles MTBRalentiRpm.TextChanged
        Dim buffer As UInt16 = 0

        If FormMapaCargadoConfiguracion Then
            If MTBRalentiRpm.MaskFull Then
                buffer = MTBRalentiRpm.Text
                Dim buffer8 As Byte
                Select Case buffer
                    Case Is <= 499
                        MTBRalentiRpm.Text = "0500"
                        FrmPrincipal.Configuracion(31) = 1
                        FrmPrincipal.Configuracion(32) = 244
                    Case Is >= 1500
                        MTBRalentiRpm.Text = "1500"
                        FrmPrincipal.Configuracion(31) = 5
                        FrmPrincipal.Configuracion(32) = 220
                    Case Else
                        buffer8 = buffer \ 256
                        FrmPrincipal.Configuracion(31) = buffer8
                        buffer8 = buffer Mod 256
                        FrmPrincipal.Configuracion(32) = buffer8
                End Select
                ActualizoConfiguracion()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Pads the time box with zeros and moves focus away, the same way as the other masked boxes.
    ''' </summary>
    Private Sub MTBRalentiTiempo_KeyDown(sender As Object, e As KeyEventArgs) Handles MTBRalentiTiempo.KeyDown
        Select Case e.KeyCode
            Case Keys.Return, Keys.Escape
                While MTBRalentiTiempo.MaskFull = False
                    MTBRalentiTiempo.Text = MTBRalentiTiempo.Text & "0"
                End While
                BtnTecla.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Accepts 1 to 9. Any other full entry, including 0, is replaced by 2. The value times ten is
    ''' then stored high byte first in bytes 33 and 34, e.g. 5 gives 50, stored as 0 and 50.
    ''' </summary>
    Private Sub MTBRalentiTiempo_TextChanged(sender As Object, e As EventArgs) Handles MTBRalentiTiempo.TextChanged
        Dim buffer As Byte
        Dim buffer16 As UInt16

        If FormMapaCargadoConfiguracion Then
            If MTBRalentiTiempo.MaskFull Then
                buffer = MTBRalentiTiempo.Text
                Select Case buffer
                    Case 1 To 9
                        MTBRalentiTiempo.Text = buffer
                    Case Else
                        MTBRalentiTiempo.Text = "2"
                        buffer = 2
                End Select
                buffer16 = buffer * 10
                buffer = buffer16 \ 256
                FrmPrincipal.Configuracion(33) = buffer
                FrmPrincipal.Configuracion(34) = buffer16 - (buffer * 256)
                ActualizoConfiguracion()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same padding and focus step as the idle boxes, for the start RPM box.
    ''' </summary>
    Private Sub MTBAltaRpmInicio_KeyDown(sender As Object, e As KeyEventArgs) Handles MTBAltaRpmInicio.KeyDown
        Select Case e.KeyCode
            Case Keys.Return, Keys.Escape
                While MTBAltaRpmInicio.MaskFull = False
                    MTBAltaRpmInicio.Text = MTBAltaRpmInicio.Text & "0"
                End While
                BtnTecla.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Entries up to 2999 and from 6501 to 9999 are replaced by fixed text and fixed byte pairs.
    ''' Any other entry is split as-is, e.g. 4000 gives 4000 \ 256 = 15 and 4000 mod 256 = 160.
    ''' </summary>
    Private Sub MTBAltaRpmInicio_TextChanged(sender As Object, e As EventArgs) Handles MTBAltaRpmInicio.TextChanged
        Dim buffer As UInt16 = 0

        If FormMapaCargadoConfiguracion Then
            If MTBAltaRpmInicio.MaskFull Then
                buffer = MTBAltaRpmInicio.Text
                Dim buffer8 As Byte
                Select Case buffer
                    Case Is <= 2999
                        MTBAltaRpmInicio.Text = "3000"
                        FrmPrincipal.Configuracion(36) = 11
                        FrmPrincipal.Configuracion(37) = 195
                    Case 6501 To 9999
                        MTBAltaRpmInicio.Text = "6500"
                        FrmPrincipal.Configuracion(36) = 25
                        FrmPrincipal.Configuracion(37) = 125
                    Case Else
                        buffer8 = buffer \ 256
                        FrmPrincipal.Configuracion(36) = buffer8
                        buffer8 = buffer Mod 256
                        FrmPrincipal.Configuracion(37) = buffer8
                End Select
                ActualizoConfiguracion()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same padding and focus step, for the end RPM box.
    ''' </summary>
    Private Sub MTBAltaRpmFin_KeyDown(sender As Object, e As KeyEventArgs) Handles MTBAltaRpmFin.KeyDown
        Select Case e.KeyCode
            Case Keys.Return, Keys.Escape
                While MTBAltaRpmFin.MaskFull = False
                    MTBAltaRpmFin.Text = MTBAltaRpmFin.Text & "0"
                End While
                BtnTecla.Select()
        End Select
    End Sub

    Private Sub MTBAltaRpmFin_TextChanged(sender As Object, e As EventArgs) Handles MTBAltaRpmFin.TextChanged
        Dim buffer As UInt16 = 0

        If FormMapaCargadoConfiguracion Then
            If MTBAltaRpmFin.MaskFull Then
                buffer = MTBAltaRpmFin.Text
                Dim buffer8 As Byte
                ' Entries below 4500 are replaced by 4500, stored as 17 and 148 (17 * 256 + 148).
                ' Any other entry is split big-endian into bytes 38 and 39.
                Select Case buffer
                    Case Is <= 4499
                        MTBAltaRpmFin.Text = "4500"
                        FrmPrincipal.Configuracion(38) = 17
                        FrmPrincipal.Configuracion(39) = 148
                    Case Else
                        buffer8 = buffer \ 256
                        FrmPrincipal.Configuracion(38) = buffer8
                        buffer8 = buffer Mod 256
                        FrmPrincipal.Configuracion(39) = buffer8
                End Select
                ActualizoConfiguracion()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same padding and focus step, for the pulse box.
    ''' </summary>
    Private Sub MTBAltaPulso_KeyDown(sender As Object, e As KeyEventArgs) Handles MTBAltaPulso.KeyDown
        Select Case e.KeyCode
            Case Keys.Return, Keys.Escape
                While MTBAltaPulso.MaskFull = False
                    MTBAltaPulso.Text = MTBAltaPulso.Text & "0"
                End While
                BtnTecla.Select()
        End Select
    End Sub

    ''' <summary>
    ''' The pulse is stored as the value times 125. E.g. 20 gives 2500, stored as 9 and 196. An
    ''' entry of 13 or less becomes 14, stored as 6 and 214 (1750 = 14 * 125). An entry above 25
    ''' becomes 25, stored as 12 and 53 (3125 = 25 * 125).
    ''' </summary>
    Private Sub MTBAltaPulso_TextChanged(sender As Object, e As EventArgs) Handles MTBAltaPulso.TextChanged
        Dim buffer As UInt16 = 0

        If FormMapaCargadoConfiguracion Then
            If MTBAltaPulso.MaskFull Then
                buffer = MTBAltaPulso.Text
                Dim buffer8 As Byte
                Select Case buffer
                    Case Is <= 13
                        MTBAltaPulso.Text = "14"
                        FrmPrincipal.Configuracion(40) = 6
                        FrmPrincipal.Configuracion(41) = 214
                    Case 14 To 25
                        buffer = buffer * 125
                        buffer8 = buffer \ 256
                        FrmPrincipal.Configuracion(40) = buffer8
                        buffer8 = buffer Mod 256
                        FrmPrincipal.Configuracion(41) = buffer8

                    Case Else
                        MTBAltaPulso.Text = "25"
                        FrmPrincipal.Configuracion(40) = 12
                        FrmPrincipal.Configuracion(41) = 53
                End Select
                ActualizoConfiguracion()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any attempt to check this box unchecks it at once. The second CheckedChanged this raises
    ''' finds the box unchecked and does nothing, so the box stays off and no configuration byte
    ''' changes.
    ''' </summary>
    Private Sub CkBCorrectorActivar_CheckedChanged(sender As Object, e As EventArgs) Handles CkBCorrectorActivar.CheckedChanged
        If CkBCorrectorActivar.Checked = True Then
            CkBCorrectorActivar.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears bit 0 of byte 49 and switches between the "ignore" controls and the "force
    ''' extra pulses" controls. The RPM floor shown here is read and clamped the same way as in
    ''' CargoConfiguracion, but this handler also makes its box visible.
    ''' </summary>
    Private Sub CkBSensibilidadIgnorar_CheckedChanged(sender As Object, e As EventArgs) Handles CkBSensibilidadIgnorar.CheckedChanged
        Dim buffer As Byte
        Dim buffer16 As UInt16 = 0

        If FormMapaCargadoConfiguracion Then
            If CkBSensibilidadIgnorar.Checked Then
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) Or &H1
                CkBSensibilidadForzarExtraPulsos.Visible = False
                MTBSensibilidadExtraPulsos.Visible = False
                If FrmPrincipal.Identificacion(128) > 12 Then
                    CkbSensibilidadIgnorarPorDebajo.Visible = True
                    buffer = FrmPrincipal.Configuracion(49)
                    If (buffer And &H10) = 16 Then
                        CkbSensibilidadIgnorarPorDebajo.Checked = True
                        buffer = FrmPrincipal.Configuracion(47)
                        buffer16 = buffer * 256
                        buffer = FrmPrincipal.Configuracion(48)
                        buffer16 = buffer16 + buffer

                        Select Case buffer16
                            Case Is <= 599
                                MTBSensibilidadIgnorarPorDebajo.Text = "0600"
                            Case 600 To 999
                                MTBSensibilidadIgnorarPorDebajo.Text = "0" & buffer16
                            Case Is >= 6000
                                MTBSensibilidadIgnorarPorDebajo.Text = "7000"
                            Case Else
                                MTBSensibilidadIgnorarPorDebajo.Text = buffer16
                        End Select
                        MTBSensibilidadIgnorarPorDebajo.Visible = True
                    Else
                        CkbSensibilidadIgnorarPorDebajo.Checked = False
                        MTBSensibilidadIgnorarPorDebajo.Visible = False
                    End If
                Else
                    CkbSensibilidadIgnorarPorDebajo.Visible = False
                    MTBSensibilidadIgnorarPorDebajo.Visible = False
                End If

            Else
                ' &HFE clears only bit 0, so the other option bits of byte 49 are kept.
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) And &HFE
                CkBSensibilidadForzarExtraPulsos.Visible = True
                CkbSensibilidadIgnorarPorDebajo.Visible = False
                MTBSensibilidadIgnorarPorDebajo.Visible = False
                ' The extra-pulse box follows its checkbox, so hiding "ignore" does not reveal an
                ' unchecked value.
                If CkBSensibilidadForzarExtraPulsos.Checked Then
                    MTBSensibilidadExtraPulsos.Visible = True
                Else
                    MTBSensibilidadExtraPulsos.Visible = False
                End If
            End If
            ActualizoConfiguracion()
        End If
    End Sub

    ''' <summary>
    ''' Same padding and focus step, for the extra-pulse box.
    ''' </summary>
    Private Sub MTBSensibilidadExtraPulsos_KeyDown(sender As Object, e As KeyEventArgs) Handles MTBSensibilidadExtraPulsos.KeyDown
        Select Case e.KeyCode
            Case Keys.Return, Keys.Escape
                While MTBSensibilidadExtraPulsos.MaskFull = False
                    MTBSensibilidadExtraPulsos.Text = MTBSensibilidadExtraPulsos.Text & "0"
                End While
                BtnTecla.Select()
        End Select
    End Sub

    Private Sub MTBSensibilidadExtraPulsos_TextChanged(sender As Object, e As EventArgs) Handles MTBSensibilidadExtraPulsos.TextChanged
        Dim buffer As UInt16 = 0

        If FormMapaCargadoConfiguracion Then
            If MTBSensibilidadExtraPulsos.MaskFull Then
                ' Read without the decimal literal, which Mono's Text still includes while TextChanged runs.
                buffer = MTBSensibilidadExtraPulsos.MaskedTextProvider.ToString(False, False)
                Dim buffer8 As Byte
                ' The digits are read without the separator, so "2,5" reads as 25 tenths. The
                ' value is stored as tenths times 125 / 10, e.g. 25 gives 312.5, which is rounded
                ' into the UInt16. Entries below 10 become 1,0 ms (stored as 0 and 125), and
                ' entries above 50 become 5,0 ms (stored as 2 and 113, i.e. 625).
                Select Case buffer
                    Case Is <= 9
                        MTBSensibilidadExtraPulsos.Text = "10"
                        FrmPrincipal.Configuracion(45) = 0
                        FrmPrincipal.Configuracion(46) = 125
                    Case 10 To 50
                        buffer = buffer * 125 / 10
                        buffer8 = buffer \ 256
                        FrmPrincipal.Configuracion(45) = buffer8
                        buffer8 = buffer Mod 256
                        FrmPrincipal.Configuracion(46) = buffer8
                    Case Else
                        MTBSensibilidadExtraPulsos.Text = "50"
                        FrmPrincipal.Configuracion(45) = 2
                        FrmPrincipal.Configuracion(46) = 113
                End Select
                ActualizoConfiguracion()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Bit 1 of byte 49 records this checkbox. The label text changes to show whether a value
    ''' follows, and the value box is shown only while the box is checked.
    ''' </summary>
    Private Sub CkBSensibilidadForzarExtraPulsos_CheckedChanged(sender As Object, e As EventArgs) Handles CkBSensibilidadForzarExtraPulsos.CheckedChanged
        If FormMapaCargadoConfiguracion Then
            If CkBSensibilidadForzarExtraPulsos.Checked Then
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) Or &H2
                CkBSensibilidadForzarExtraPulsos.Text = "Forzar extra pulsos a: [ms]"
                MTBSensibilidadExtraPulsos.Visible = True
            Else
                FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) And &HFD
                CkBSensibilidadForzarExtraPulsos.Text = "Forzar extra pulsos a un valor"
                MTBSensibilidadExtraPulsos.Visible = False
            End If
            ActualizoConfiguracion()
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation through FrmMsg, using the text placed in FrmPrincipal.Mensaje. Update
    ''' repaints this form once the dialog closes. Only OK loads the default map, and it must load
    ''' before CargoMapa and ActualizoMapa so that they work on the new values.
    ''' </summary>
    Private Sub Reset()
        Dim result As DialogResult

        FrmPrincipal.Mensaje = "Se cargará un archivo con valores de mapa por defecto"
        result = FrmMsg.ShowDialog()
        Update()
        If result = Windows.Forms.DialogResult.OK Then
            FrmPrincipal.CargoMapaDefault()
            CargoMapa()
            ActualizoMapa()
        End If
    End Sub

    ''' <summary>
    ''' Focus moves to BtnTecla after the reset, whether or not it was confirmed.
    ''' </summary>
    Private Sub BtnReset_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnReset.MouseDown
        Reset()
        BtnTecla.Select()
    End Sub

    ''' <summary>
    ''' Bit 1 of byte 25 follows this checkbox, and &amp;HFD clears only that bit. Focus moves to
    ''' BtnTecla even while the flag blocks writing.
    ''' </summary>
    Private Sub CkBOpcionesVerLambdas_CheckedChanged(sender As Object, e As EventArgs) Handles CkBOpcionesVerLambdas.CheckedChanged
        If FormMapaCargadoConfiguracion Then
            If CkBOpcionesVerLambdas.Checked Then
                FrmPrincipal.Configuracion(25) = FrmPrincipal.Configuracion(25) Or &H2
                MostrarLambdas()
            Else
                FrmPrincipal.Configuracion(25) = FrmPrincipal.Configuracion(25) And &HFD
                OcultarLambdas()
            End If
            ActualizoConfiguracion()
        End If
        BtnTecla.Select()
    End Sub


    ''' <summary>
    ''' Bit 0 of configuration byte 61, read in CargoConfiguracion, chooses between this method and
    ''' OcultarTempGas.
    ''' </summary>
    Private Sub VerTempGas()
        LblTempGasN.Visible = True
        LblTempGas.Visible = True
    End Sub

    Private Sub OcultarTempGas()
        LblTempGasN.Visible = False
        LblTempGas.Visible = False
    End Sub


End Class
