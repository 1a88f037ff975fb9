' Event handlers on the installation form turn each control change into a byte of
' FrmPrincipal.Configuracion, then call ActualizoConfig, which sends the command "B" over
' FrmPrincipal.ComA and checks the first reply byte. Timer1 polls with "G", copies 16 reply bytes
' into Parametros and counts failed polls in Intentos. ActualizoConfig stops Timer1 for the length
' of its exchange. Most handlers only write and send once FormInstalacionCargado is set. Each
' handler then hands focus to BtnTecla.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    Private Sub CBTipoNivel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoNivel.SelectedIndexChanged
        Dim Res As Byte
        Dim N1_4 As Byte
        Dim N2_4 As Byte
        Dim N3_4 As Byte
        Dim Aux As Byte

        ' Only the first item is accepted. Any other choice is set back to index 0, which raises
        ' this event again before the rest of this call runs.
        If (CBTipoNivel.SelectedIndex <> 0) Then
            CBTipoNivel.SelectedIndex = 0
        End If

        With FrmPrincipal

            ' The four bytes are read before anything is written, so the swaps below always use
            ' the original values.
            Res = .Configuracion(18)
            N1_4 = .Configuracion(19)
            N2_4 = .Configuracion(20)
            N3_4 = .Configuracion(21)


            ' Masks are reset to three digits before any text is assigned, so a value of up to 255
            ' fits. They are narrowed again further down.
            MTBRes.Mask = "000"
            MTB1_4.Mask = "000"
            MTB2_4.Mask = "000"
            MTB3_4.Mask = "000"


            ' Index 0 hides the four value boxes, their labels and LblValorNivel. Any other index
            ' shows them all.
            If (CBTipoNivel.SelectedIndex = 0) Then ' nivel
                MTBRes.Visible = False
                MTB1_4.Visible = False
                MTB2_4.Visible = False
                MTB3_4.Visible = False
                LblRes.Visible = False
                Lbl1_4.Visible = False
                Lbl2_4.Visible = False
                Lbl3_4.Visible = False

                LblValorNivel.Visible = False
            Else
                MTBRes.Visible = True
                MTB1_4.Visible = True
                MTB2_4.Visible = True
                MTB3_4.Visible = True
                LblRes.Visible = True
                Lbl1_4.Visible = True
                Lbl2_4.Visible = True
                Lbl3_4.Visible = True
                LblValorNivel.Visible = True

            End If

            ' With index 1, the four values are reversed when the first one is greater than the
            ' second, both in Configuracion and in the boxes. For example, 200,150,100,50 becomes
            ' 50,100,150,200.
            If (CBTipoNivel.SelectedIndex = 1) Then
                If (Res > N1_4) Then
                    .Configuracion(18) = N3_4
                    MTBRes.Text = CByte(N3_4)
                    .Configuracion(19) = N2_4
                    MTB1_4.Text = CByte(N2_4)
                    .Configuracion(20) = N1_4
                    MTB2_4.Text = CByte(N1_4)
                    .Configuracion(21) = Res
                    MTB3_4.Text = CByte(Res)
                End If
            End If
            ' With index 2, the opposite test applies: the values are reversed when the first one
            ' is smaller. For example, 50,100,150,200 becomes 200,150,100,50.
            If (CBTipoNivel.SelectedIndex = 2) Then
                If (Res < N1_4) Then
                    .Configuracion(18) = N3_4
                    MTBRes.Text = CByte(N3_4)
                    .Configuracion(19) = N2_4
                    MTB1_4.Text = CByte(N2_4)
                    .Configuracion(20) = N1_4
                    MTB2_4.Text = CByte(N1_4)
                    .Configuracion(21) = Res
                    MTB3_4.Text = CByte(Res)
                End If
            End If

            CBTipoNivel.BackColor = Color.Black
        End With
        ' Each mask is narrowed to the digit count of its value, so 7 gives "0", 45 gives "00" and
        ' 120 gives "000". The text must convert to a byte, or CByte throws.
        Aux = CByte(MTBRes.Text)
        Select Case Aux

            Case 0 To 9
                MTBRes.Mask = "0"
            Case 10 To 99
                MTBRes.Mask = "00"
            Case Else
                MTBRes.Mask = "000"
        End Select
        Aux = CByte(MTB1_4.Text)
        Select Case Aux

            Case 0 To 9
                MTB1_4.Mask = "0"
            Case 10 To 99
                MTB1_4.Mask = "00"
            Case Else
                MTB1_4.Mask = "000"
        End Select
        Aux = CByte(MTB2_4.Text)
        Select Case Aux

            Case 0 To 9
                MTB2_4.Mask = "0"
            Case 10 To 99
                MTB2_4.Mask = "00"
            Case Else
                MTB2_4.Mask = "000"
        End Select
        Aux = CByte(MTB3_4.Text)
        Select Case Aux

            Case 0 To 9
                MTB3_4.Mask = "0"
            Case 10 To 99
                MTB3_4.Mask = "00"
            Case Else
                MTB3_4.Mask = "000"
        End Select

        ' Nothing is sent before the form is marked loaded, even though the masks and visibility
        ' above were already changed.
        If (FormInstalacionCargado) Then


            ActualizoConfig()
            BtnTecla.Select()



        End If

    End Sub
    ''' <summary>
    ''' Timer1 is stopped so its "G" poll cannot run during this exchange. Both the success return
    ''' and the normal end restart it.
    ''' </summary>
    Private Sub ActualizoConfig()
        If (FormInstalacionCargado) Then
            Timer1.Stop()
            With FrmPrincipal
                If .Conectado Then

                    .Mensaje = "B"
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    ' A 100 ms wait follows the transmit, before the reply is read.
                    Threading.Thread.Sleep(100)
                    If (.IsOk) Then
                        .Buffer = .ComA.ReciboMensaje(.Mensaje)
                        Try
                            ' The first reply byte decides the result. 0 shows error 21. An echo
                            ' of the character code of "B" shows error 22. 6 means accepted. Any
                            ' other value falls through without a message.
                            Select Case .Buffer(0)
                                Case 0
                                    .Mensaje = "Error en la comunicación 21"
                                    FrmMsg.ShowDialog()
                                Case Asc(.Mensaje)
                                    .Mensaje = "Error en la comunicación 22"
                                    FrmMsg.ShowDialog()

                                Case 6
                                    'OK
                                    Timer1.Start()
                                    Exit Sub

                            End Select

                        Catch ex As Exception
                            ' Any exception while reading the reply, such as an empty Buffer, only
                            ' clears IsOk and shows nothing.
                            .IsOk = False
                        End Try
                    Else
                        .IsOk = False

                    End If
                End If
            End With
            Timer1.Start()
        End If


    End Sub

    Private Sub CkBArranqueCaliente_CheckedChanged(sender As Object, e As EventArgs) Handles CkBArranqueCaliente.CheckedChanged
        ' This box and CkBEVConAntelacion both go through ActualizoOpcionesGrales rather than
        ' writing Configuracion themselves.
        ActualizoOpcionesGrales()
        BtnTecla.Select()
    End Sub

    Private Sub CkBEVConAntelacion_CheckedChanged(sender As Object, e As EventArgs) Handles CkBEVConAntelacion.CheckedChanged
        ActualizoOpcionesGrales()
        BtnTecla.Select()
    End Sub

    ''' <summary>
    ''' Bit 7 of byte 5 holds the inverse of the box. Checked clears it and unchecked sets it, and
    ''' the low 7 bits are kept. For example, &amp;H83 becomes &amp;H03 when checked. The write
    ''' happens even before the form is loaded; only the sending waits for the flag.
    ''' </summary>
    Private Sub CkBPulsosBobina_CheckedChanged(sender As Object, e As EventArgs) Handles CkBPulsosBobina.CheckedChanged
        Dim Aux As Byte
        Aux = FrmPrincipal.Configuracion(5)
        If (CkBPulsosBobina.CheckState = CheckState.Checked) Then
            Aux = Aux And &H7F
        Else
            Aux = Aux Or &H80
        End If
        FrmPrincipal.Configuracion(5) = Aux
        ActualizoConfig()
        BtnTecla.Select()
    End Sub

    Private Sub CBCombustible_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBCombustible.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                ' The stored value is the index plus one, so the first item is stored as 1.
                Valor = CBCombustible.SelectedIndex + 1
                .Configuracion(1) = Valor

                CBCombustible.BackColor = Color.Black
                ActualizoConfig()
                BtnTecla.Select()

            End With


        End If
    End Sub

    Private Sub CBInyeccion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBInyeccion.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                ' As with fuel type, the value is the index plus one.
                Valor = CBInyeccion.SelectedIndex + 1
                .Configuracion(2) = Valor

                CBInyeccion.BackColor = Color.Black

                ActualizoConfig()
                BtnTecla.Select()

            End With


        End If
    End Sub

    Private Sub CBInyectores_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBInyectores.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                Valor = CBInyectores.SelectedIndex + 1
                ' Only the first two items are accepted. A later choice is stored as 1 and the
                ' selection is set back to index 0, which raises this event again.
                If (Valor >= 3) Then
                    Valor = 1
                    CBInyectores.SelectedIndex = 0
                End If
                .Configuracion(3) = Valor
                ' Every case writes the same set of bytes, so changing the injector type fully
                ' overwrites the previous set. The first two cases differ only in bytes 53, 55,
                ' 62, 63, 85 and 86.
                Select Case Valor
                    Case 1 ' inyector baja impendancia
                        .Configuracion(50) = 0
                        .Configuracion(51) = 188
                        .Configuracion(52) = 2
                        .Configuracion(53) = 63
                        .Configuracion(54) = 0
                        .Configuracion(55) = 75
                        .Configuracion(57) = 1
                        .Configuracion(58) = 145
                        .Configuracion(56) = 63
                        .Configuracion(59) = 186
                        .Configuracion(62) = 13
                        .Configuracion(63) = 5
                        .Configuracion(85) = 3
                        .Configuracion(86) = 44
                    Case 2 ' inyector alta impendancia
                        .Configuracion(50) = 0
                        .Configuracion(51) = 188
                        .Configuracion(52) = 2
                        .Configuracion(53) = 88
                        .Configuracion(54) = 0
                        .Configuracion(55) = 11
                        .Configuracion(57) = 1
                        .Configuracion(58) = 145
                        .Configuracion(56) = 63
                        .Configuracion(59) = 186
                        .Configuracion(62) = 26
                        .Configuracion(63) = 13

                        .Configuracion(85) = 2
                        .Configuracion(86) = 138
                    Case Else ' inyector normal

                        .Configuracion(50) = 0 'TiempoDescargaBajaImp
                        .Configuracion(51) = 188
                        .Configuracion(52) = 1 'Tiempo_Inyeccion_Arran_CauchoEEPromBaja
                        .Configuracion(53) = 244
                        .Configuracion(54) = 0 'InyeccionFijaCauchoEEPromBaja
                        .Configuracion(55) = 75

                        .Configuracion(57) = 1 'Cebado
                        .Configuracion(58) = 145
                        .Configuracion(56) = 63
                        .Configuracion(59) = 186

                        .Configuracion(62) = 13 'Inyección con antelación
                        .Configuracion(63) = 5

                        .Configuracion(85) = 3    'VoltajeAdicionalMaxito
                        .Configuracion(86) = 44

                End Select
                CBInyectores.BackColor = Color.Black

                ActualizoConfig()
                BtnTecla.Select()

            End With

        End If
    End Sub

    Private Sub CBPulsos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBPulsos.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal

                ' Unlike the other lists, the index is stored as it is, so the first item is
                ' stored as 0.
                Valor = CBPulsos.SelectedIndex
                .Configuracion(4) = Valor
                CBPulsos.BackColor = Color.Black

                ActualizoConfig()
                BtnTecla.Select()

            End With


        End If
    End Sub

    Private Sub CBTipoRPM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoRPM.SelectedIndexChanged
        Dim Valor As Byte = 0
        Dim Alto As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                Valor = CBTipoRPM.SelectedIndex + 1
                Alto = .Configuracion(5)
                ' The high nibble of byte 5 is kept, including bit 7 from CkBPulsosBobina, and the
                ' index plus one goes into the low nibble. For example, &H85 with the third item
                ' selected becomes &H83.
                Alto = (.Configuracion(5) And &HF0)

                .Configuracion(5) = Alto Or Valor
                CBTipoRPM.BackColor = Color.Black

                ActualizoConfig()
                BtnTecla.Select()
            End With

        End If
    End Sub

    Private Sub CBTipoCambio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoCambio.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            ' Only the first item is accepted, so byte 10 always ends up as 1. Any other choice
            ' re-raises this event with index 0.
            If (CBTipoCambio.SelectedIndex <> 0) Then
                CBTipoCambio.SelectedIndex = 0
            End If

            With FrmPrincipal
                Valor = CBTipoCambio.SelectedIndex + 1
                .Configuracion(10) = Valor
                CBTipoCambio.BackColor = Color.Black

                ActualizoConfig()
                BtnTecla.Select()
            End With
        End If
    End Sub

    Private Sub CBRpmCambio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBRpmCambio.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then

            With FrmPrincipal
                Valor = CBRpmCambio.SelectedIndex
                ' Indices 0 to 10 are stored as twice the index, so index 4 gives 8. Any other
                ' index gives 6.
                Select Case Valor
                    Case 0

                        .Configuracion(11) = 0
                    Case 1

                        .Configuracion(11) = 2
                    Case 2

                        .Configuracion(11) = 4
                    Case 3

                        .Configuracion(11) = 6
                    Case 4

                        .Configuracion(11) = 8
                    Case 5

                        .Configuracion(11) = 10
                    Case 6

                        .Configuracion(11) = 12
                    Case 7

                        .Configuracion(11) = 14
                    Case 8

                        .Configuracion(11) = 16
                    Case 9

                        .Configuracion(11) = 18
                    Case 10

                        .Configuracion(11) = 20
                    Case Else

                        .Configuracion(11) = 6
                End Select
                CBRpmCambio.BackColor = Color.Black

            End With
            ActualizoConfig()
            BtnTecla.Select()
        End If
    End Sub

    Private Sub CBTipoMAP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoMAP.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                Valor = CBTipoMAP.SelectedIndex
                .Configuracion(16) = Valor
                ' Index 0 clears bit 0 of byte 22, refreshes the display through
                ' MostrarPresionReductor and sets byte 84 to 0. Index 1 sets byte 84 to 100. Any
                ' other index leaves both bytes unchanged.
                If (Valor = 0) Then

                    .Configuracion(22) = .Configuracion(22) And &HFE
                    MostrarPresionReductor()
                    .Configuracion(84) = 0 ' activado corte 8
                ElseIf (Valor = 1) Then
                    .Configuracion(84) = 100
                End If
                CBTipoMAP.BackColor = Color.Black


                ActualizoConfig()
                BtnTecla.Select()
            End With
        End If
    End Sub

    Private Sub CBTipoLambda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoLambda.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                Valor = CBTipoLambda.SelectedIndex + 1
                .Configuracion(23) = Valor
                CBTipoLambda.BackColor = Color.Black


                ActualizoConfig()
                BtnTecla.Select()
            End With
        End If
    End Sub

    Private Sub CBTipoOBD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoOBD.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                Valor = CBTipoOBD.SelectedIndex
                ' Indices 1, 2, 4, 5, 7 and 8 are turned into 0. Index 6 is kept only when
                ' Identificacion(128) is at least 6, so index 6 with a value of 4 there becomes 0.
                ' Indices 3 and 9 or above pass through.
                Select Case Valor
                    Case 1 To 2 ' LZR
                        Valor = 0
                    Case 4 To 5 ' nocarb
                        Valor = 0
                    Case 6
                        If (.Identificacion(128) < 6) Then
                            Valor = 0
                        End If
                    Case 7 To 8
                        Valor = 0
                End Select


                ' Writing the filtered index back to the list re-raises this event whenever it
                ' changed, and the repeated call then stores the same value.
                CBTipoOBD.SelectedIndex = Valor
                .Configuracion(26) = Valor
                ' The OBD labels are shown only for a stored value from 1 to 8, so a value forced
                ' to 0 hides them.
                Select Case Valor
                    Case 1 To 8

                        LblOBD.Visible = True
                        LblOBDNombre.Visible = True
                    Case Else

                        LblOBD.Visible = False
                        LblOBDNombre.Visible = False
                End Select
                CBTipoOBD.BackColor = Color.Black

            End With
            ActualizoConfig()
            BtnTecla.Select()
        End If
    End Sub

    Private Sub CBCorrectorOBD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBCorrectorOBD.SelectedIndexChanged
        Dim Valor As Byte = 0
        If (FormInstalacionCargado) Then
            With FrmPrincipal
                ' As with most lists, the value is the index plus one.
                Valor = CBCorrectorOBD.SelectedIndex + 1
                .Configuracion(27) = Valor
                CBCorrectorOBD.BackColor = Color.Black
                ActualizoConfig()
                BtnTecla.Select()
            End With
        End If
    End Sub

    ''' <summary>
    ''' The reset runs on mouse-down, not on a full click.
    ''' </summary>
    Private Sub BtnReset_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles BtnReset.MouseDown
        Reset()
        BtnTecla.Select()
    End Sub
    ''' <summary>
    ''' The user must confirm the reset. Only OK loads the default file and refreshes the
    ''' identification. CargoConfiguracion then reloads the controls from the new values, and
    ''' ActualizoConfig sends them, in that order.
    ''' </summary>
    Private Sub Reset()
        Dim Respuesta As DialogResult
        FrmPrincipal.Mensaje = "Se cargará un archivo con valores de configuración por defecto"
        Respuesta = FrmMsg.ShowDialog()


        ' The form is repainted after the dialog closes, before the slower load starts.
        Me.Update()
        If (Respuesta = Windows.Forms.DialogResult.OK) Then
            FrmPrincipal.CargoIdConfigRelojDefault()

            FrmPrincipal.ActualizoIdentificacion()
            CargoConfiguracion()
            ActualizoConfig()
        End If

    End Sub


    ''' <summary>
    ''' These controls are hidden and the OBD group caption is blanked. The Configuracion bytes
    ''' behind them are left as they are.
    ''' </summary>
    Private Sub AnuloControles()
        LblCombustible.Visible = False
        CBCombustible.Visible = False
        LblInyeccion.Visible = False
        CBInyeccion.Visible = False
        LblTipoCambioN.Visible = False
        CBTipoCambio.Visible = False
        LblCorrectorLambda2.Visible = False
        MTBCorrecLambda2.Visible = False
        GrpOBD.Text = ""
        LblCorrectorOBDN.Visible = False
        CBCorrectorOBD.Visible = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        With FrmPrincipal
            ' Polling happens only while the window is in the normal state. A minimized or
            ' maximized window skips the tick entirely, including the failure count.
            If Me.WindowState = System.Windows.Forms.FormWindowState.Normal Then
                If .Conectado Then

                    .Mensaje = "G"
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    If (.IsOk) Then
                        .Buffer = .ComA.ReciboMensaje(.Mensaje)
                        Try
                            ' A first byte of 0 is a failure. An echo of the "G" character code
                            ' copies reply bytes 1 to 16 into Parametros and refreshes the display
                            ' through Muestro, which needs at least 17 bytes or the Catch clears
                            ' IsOk. Any other first byte leaves IsOk true from the transmit, so it
                            ' counts as a success.
                            Select Case .Buffer(0)
                                Case 0
                                    .IsOk = False
                                Case Asc(.Mensaje)
                                    For i = 1 To 16
                                        .Parametros(i) = .Buffer(i)
                                    Next
                                    Muestro()
                                    If Not (.Conectado) Then
                                        .MostrarConectado()
                                        .Conectado = True
                                    End If
                            End Select
                        Catch ex As Exception
                            .IsOk = False
                        End Try
                    Else
                        .IsOk = False

                    End If
                    ' Intentos counts failed polls in a row and goes back to 0 after any success.
                    If Not (.IsOk) Then
                        Intentos += 1
                    Else
                        Intentos = 0

                    End If
                    ' Starting from 0, the sixth failure in a row takes Intentos to 6. That shows
                    ' "Desconectado", clears the values and clamps Intentos to 5, so each further
                    ' failure repeats the disconnected display.
                    If (Intentos > 5) Then
                        Intentos = 5
                        LblStatus.Visible = True
                        LblStatus.ForeColor = System.Drawing.Color.GreenYellow
                        LblStatus.Text = "Desconectado"
                        LimpioValores()
                        .MostrarDesconectado()

                    End If
                Else
                    ' While not connected, no poll is sent. The disconnected state is shown again
                    ' on every tick, but LimpioValores is not called here.
                    LblStatus.Visible = True
                    LblStatus.ForeColor = System.Drawing.Color.GreenYellow
                    LblStatus.Text = "Desconectado"
                    .MostrarDesconectado()
                End If
            End If
        End With
    End Sub
End Class
