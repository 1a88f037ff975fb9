' Handles part of the map form: the pressure-display checkbox, the low-RPM sensitivity cutoff, the
' auto-calibration button, and the mouse buttons that select map cells, rows or columns or change
' values. The handlers that write settings read and set bytes and bit flags in
' FrmPrincipal.Configuracion, then call ActualizoConfiguracion. They act only while
' FormMapaCargadoConfiguracion is set, so changes made while it is clear leave the configuration
' as it is. Checking the sensitivity box fills the masked box from bytes 47 and 48, which raises
' its TextChanged handler, which clamps the value and stores it again. Messages go through
' FrmPrincipal.Mensaje and the modal FrmMsg.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    Private Sub CkBOpcionesVerPresion_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CkBOpcionesVerPresion.CheckedChanged
        With FrmPrincipal
            If FormMapaCargadoConfiguracion Then
                If CkBOpcionesVerPresion.Checked Then
                    ' A zero in byte 16 is the MAP type the message calls not installed. Injector
                    ' pressure also needs bit value 2 of byte 61 to be set.
                    If .Configuracion(16) > 0 Then
                        If (.Configuracion(61) And 2) = 0 Then
                            .Mensaje = "No es posible seleccionar esta opción sin la indicación directa de presiones (contáctese con Soporte Técnico)"
                            FrmMsg.ShowDialog()
                            ' Unchecking here re-enters this handler through its Else branch. That
                            ' branch clears the flag, restores the reducer label and calls
                            ' ActualizoConfiguracion before the outer call runs it again.
                            CkBOpcionesVerPresion.Checked = False
                        Else
                            ' Bit value 1 of byte 22 records that injector pressure is shown. The
                            ' And 254 below clears only that bit.
                            .Configuracion(22) = .Configuracion(22) Or 1
                            MostrarPresionInyectores()
                        End If
                    Else
                        .Mensaje = "No es posible seleccionar esta opción si el tipo de MAP es NO INSTALADO"
                        FrmMsg.ShowDialog()
                        CkBOpcionesVerPresion.Checked = False
                    End If
                Else
                    .Configuracion(22) = .Configuracion(22) And 254
                    MostrarPresionReductor()
                End If
                ActualizoConfiguracion()
            End If
        End With
    End Sub

    ''' <summary>
    ''' One tooltip is shared by both pressure modes, and SetToolTip replaces its text for
    ''' LblPresGasN on each switch.
    ''' </summary>
    Private TTLblPresGasN As New ToolTip

    Private Sub MostrarPresionInyectores()
        LblPresGasN.Text = "Pres. Iny. [bar]"
        TTLblPresGasN.SetToolTip(LblPresGasN, "Presión en los Inyectores," & ControlChars.NewLine & "expresada en Bar relativos.")
    End Sub

    Private Sub MostrarPresionReductor()
        LblPresGasN.Text = "Pres. Red. [bar]"
        TTLblPresGasN.SetToolTip(LblPresGasN, "Presión en el reductor de presión," & ControlChars.NewLine & "expresada en Bar relativos.")
    End Sub

    Private Sub CkbSensibilidadIgnorarPorDebajo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CkbSensibilidadIgnorarPorDebajo.CheckedChanged
        Dim CambioRPM As Byte
        If FormMapaCargadoConfiguracion Then
            With FrmPrincipal
                CambioRPM = .Configuracion(49)
                If CkbSensibilidadIgnorarPorDebajo.Checked Then
                    ' Bit value 16 of byte 49 enables the cutoff. Bytes 47 and 48 hold its RPM as
                    ' high and low byte; for example, 2 and 88 give 2*256+88 = 600.
                    .Configuracion(49) = .Configuracion(49) Or 16
                    CambioRPM = .Configuracion(47)
                    Dim sCalc As Short = CambioRPM * 256
                    CambioRPM = .Configuracion(48)
                    sCalc = sCalc + CambioRPM
                    ' Values below 600 show as 0600, and three-digit values get a leading zero to
                    ' fill four digits. The range 6000 to 9999 shows 7000, which the TextChanged
                    ' handler raised by this assignment then clamps to 6000 and stores as 23 and
                    ' 112.
                    Select Case sCalc
                        Case 0 To 599
                            MTBSensibilidadIgnorarPorDebajo.Text = "0600"
                        Case 600 To 999
                            MTBSensibilidadIgnorarPorDebajo.Text = "0" & sCalc
                        Case 6000 To 9999
                            MTBSensibilidadIgnorarPorDebajo.Text = "7000"
                        Case Else
                            MTBSensibilidadIgnorarPorDebajo.Text = sCalc
                    End Select
                    MTBSensibilidadIgnorarPorDebajo.Visible = True
                Else
                    ' And 239 clears only bit value 16, so the stored RPM bytes are kept for the
                    ' next time the option is enabled.
                    .Configuracion(49) = .Configuracion(49) And 239
                    MTBSensibilidadIgnorarPorDebajo.Visible = False
                End If
                ActualizoConfiguracion()
            End With
        End If
    End Sub

    Private Sub MTBSensibilidadIgnorarPorDebajo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MTBSensibilidadIgnorarPorDebajo.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter, Keys.Escape
                ' Pads with leading zeros until the mask is full (750 becomes 0750), because
                ' TextChanged commits only a full mask. Moving focus to BtnTecla then leaves the
                ' box.
                Do While Not MTBSensibilidadIgnorarPorDebajo.MaskFull
                    MTBSensibilidadIgnorarPorDebajo.Text = "0" & MTBSensibilidadIgnorarPorDebajo.Text
                Loop
                BtnTecla.Select()
        End Select
    End Sub

    Private Sub MTBSensibilidadIgnorarPorDebajo_TextChanged(sender As Object, e As System.EventArgs) Handles MTBSensibilidadIgnorarPorDebajo.TextChanged
        Dim Sensibilidad As UInt16 = 0
        If FormMapaCargadoConfiguracion Then
            If MTBSensibilidadIgnorarPorDebajo.MaskFull Then
                ' The masked text converts implicitly to a number, and leading zeros drop out, so
                ' 0750 gives 750.
                Sensibilidad = MTBSensibilidadIgnorarPorDebajo.Text
                With FrmPrincipal
                    Select Case Sensibilidad
                        ' Below 600 the cutoff is raised to 600 (2*256+88), and the text is
                        ' corrected to match.
                        Case 0 To 599
                            MTBSensibilidadIgnorarPorDebajo.Text = "0600"
                            .Configuracion(47) = 2
                            .Configuracion(48) = 88
                        Case 600 To 999
                            ' Split into high and low byte; for example, 750 gives 750\256 = 2 and
                            ' 750 Mod 256 = 238.
                            .Configuracion(47) = CByte(Sensibilidad \ 256)
                            .Configuracion(48) = CByte(Sensibilidad Mod 256)
                        ' 6000 and above is clamped to 6000, stored as 23*256+112. Rewriting the
                        ' text raises this handler again with 6000, which lands in the same
                        ' branch.
                        Case 6000 To 65535
                            MTBSensibilidadIgnorarPorDebajo.Text = "6000"
                            .Configuracion(47) = 23
                            .Configuracion(48) = 112
                        Case Else
                            ' Same split as the 600 to 999 range; for example, 2500 gives 9 and
                            ' 196, since 9*256+196 = 2500.
                            .Configuracion(47) = CByte(Sensibilidad \ 256)
                            .Configuracion(48) = CByte(Sensibilidad Mod 256)
                    End Select
                End With
                ActualizoConfiguracion()
            End If
        End If
    End Sub

    Private Sub AutoCal()
        Dim resp As DialogResult
        FrmPrincipal.Mensaje = "Se realizará una Auto Calibración. Para ello es necesario que el vehículo haya alcanzado una temperatura adecuada, que el electroventilador se haya encendido y apagado al menos una vez y que el cilindro de gas tenga Carga Completa. No presione el acelerador."
        resp = FrmMsg.ShowDialog()
        ' Repaints the map form after the dialog closes and before FormAuto starts.
        Me.Update()
        ' Calibration starts only when FrmMsg returns OK. Cancel or Escape skips it.
        If resp = Windows.Forms.DialogResult.OK Then FormAuto()
    End Sub

    Private Sub BtnAuto_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BtnAuto.KeyDown
        ' Keys pressed on the button go to TeclaRapida, while a mouse press opens the calibration
        ' prompt.
        TeclaRapida(e.KeyCode)
    End Sub

    Private Sub BtnAuto_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnAuto.MouseDown
        AutoCal()
    End Sub

    ''' <summary>
    ''' These buttons act on MouseDown rather than Click, so each runs as soon as the button is
    ''' pressed.
    ''' </summary>
    Private Sub BtnValoresPgUp_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnValoresPgUp.MouseDown
        Aumento2PorCiento()
    End Sub

    Private Sub BtnValoresPgDn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnValoresPgDn.MouseDown
        Disminuyo2PorCiento()
    End Sub


    Private Sub BtnRT_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnRT.MouseDown
        SeleccionarTodo()
    End Sub

    ''' <summary>
    ''' Btn2 to Btn20 map one to one onto SeleccionarColumna2 to SeleccionarColumna20.
    ''' </summary>
    Private Sub Btn2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn2.MouseDown
        SeleccionarColumna2()
    End Sub

    Private Sub Btn3_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn3.MouseDown
        SeleccionarColumna3()
    End Sub

    Private Sub Btn4_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn4.MouseDown
        SeleccionarColumna4()
    End Sub

    Private Sub Btn5_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn5.MouseDown
        SeleccionarColumna5()
    End Sub

    Private Sub Btn6_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn6.MouseDown
        SeleccionarColumna6()
    End Sub

    Private Sub Btn7_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn7.MouseDown
        SeleccionarColumna7()
    End Sub

    Private Sub Btn8_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn8.MouseDown
        SeleccionarColumna8()
    End Sub

    Private Sub Btn9_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn9.MouseDown
        SeleccionarColumna9()
    End Sub

    Private Sub Btn10_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn10.MouseDown
        SeleccionarColumna10()
    End Sub

    Private Sub Btn11_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn11.MouseDown
        SeleccionarColumna11()
    End Sub

    Private Sub Btn12MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn12.MouseDown
        SeleccionarColumna12()
    End Sub

    Private Sub Btn13_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn13.MouseDown
        SeleccionarColumna13()
    End Sub

    Private Sub Btn14_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn14.MouseDown
        SeleccionarColumna14()
    End Sub

    Private Sub Btn15_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn15.MouseDown
        SeleccionarColumna15()
    End Sub

    Private Sub Btn16_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn16.MouseDown
        SeleccionarColumna16()
    End Sub

    Private Sub Btn17_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn17.MouseDown
        SeleccionarColumna17()
    End Sub

    Private Sub Btn18_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn18.MouseDown
        SeleccionarColumna18()
    End Sub

    Private Sub Btn19_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn19.MouseDown
        SeleccionarColumna19()
    End Sub

    Private Sub Btn20_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn20.MouseDown
        SeleccionarColumna20()
    End Sub

    ''' <summary>
    ''' Row buttons are named by RPM and call the SeleccionarFila routine with that RPM in hundreds;
    ''' for example, Btn1500 calls SeleccionarFila15. The handlers here cover 500 to 3000 in steps
    ''' of 500, then 4000 to 7000 in steps of 1000.
    ''' </summary>
    Private Sub Btn500_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn500.MouseDown
        SeleccionarFila05()
    End Sub

    Private Sub Btn1000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn1000.MouseDown
        SeleccionarFila10()
    End Sub

    Private Sub Btn1500_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn1500.MouseDown
        SeleccionarFila15()
    End Sub

    Private Sub Btn2000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn2000.MouseDown
        SeleccionarFila20()
    End Sub

    Private Sub Btn2500_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn2500.MouseDown
        SeleccionarFila25()
    End Sub

    Private Sub Btn3000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn3000.MouseDown
        SeleccionarFila30()
    End Sub

    Private Sub Btn4000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn4000.MouseDown
        SeleccionarFila40()
    End Sub

    Private Sub Btn5000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn5000.MouseDown
        SeleccionarFila50()
    End Sub

    Private Sub Btn6000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn6000.MouseDown
        SeleccionarFila60()
    End Sub

    Private Sub Btn7000_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn7000.MouseDown
        SeleccionarFila70()
    End Sub

End Class
