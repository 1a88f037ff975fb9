' Drives a diagnostic form that reads the equipment's configuration block over a serial exchange,
' turns its fault bytes into text and sets which indicators are shown. Load retries that read,
' then starts Timer1. Mostrar repaints live values from FrmPrincipal.Parametros and, while capture
' is on, appends each 30-byte snapshot to ArrayCaptura. FinCaptura writes those snapshots to a
' .cap file. FrmPrincipal.Configuracion, Parametros, Identificacion and Reloj are shared state
' that CargoConfiguracion, Mostrar and Borrar all read, so the configuration must be loaded before
' the first refresh.
Imports System.IO

Partial Public Class FrmDiagnostico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are hidden first so nothing shows stale state while the configuration is read.
    ''' FormDiagnosticoCargado is set last, only after the timer is running and focus is placed.
    ''' </summary>
    Private Sub FrmDiagnostico_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call AnuloControles()

        ' Up to 10 attempts, stopping at the first one that returns True. If all 10 fail, loading
        ' carries on with whatever Configuracion already holds.
        Intentos = 0
        Do While Intentos < 10
            'Cargo la configuracion del equipo
            FrmPrincipal.IsOk = CargoConfiguracion()
            If FrmPrincipal.IsOk Then
                Exit Do
            End If
            Intentos += 1
        Loop

        ' Bit 0x10 of byte 29 hides all four gas-injector exclusion buttons and their label, and
        ' warns the user once through FrmMsg.
        If (FrmPrincipal.Configuracion(29) And &H10) <> 0 Then
            LblExcluir.Visible = False
            BtnExcluirA.Visible = False
            BtnExcluirB.Visible = False
            BtnExcluirC.Visible = False
            BtnExcluirD.Visible = False
            FrmPrincipal.Mensaje = "No será posible excluir los inyectores de gas por estar habilitada la opción Adelantar Secuencia."
            FrmMsg.ShowDialog()
        End If
        ' Bytes 65 to 80 hold fault codes, so any non-zero sum means at least one fault is stored.
        ' For example, bytes 65 to 80 all zero give 0 and the status label stays as it was.
        BigAux = 0
        For Indice As Integer = 65 To 80
            BigAux += FrmPrincipal.Configuracion(Indice)
        Next
        If (BigAux <> 0) Then
            LblStatus.Text = "Averias"
            LblStatus.Visible = True
        End If
        ToolTips()

        'Inicio el timer de refresco de valores
        Timer1.Start()
        'Doy el foco a un elemento sin importancia para que no se visualice el foco sobre un
        'elemento normal
        BtnTecla.Select()

        'Doy permiso para que salga el formulario en el timer
        FormDiagnosticoCargado = True

    End Sub

    ''' <summary>
    ''' Each control gets its own ToolTip. ShowAlways lets the tip appear even when the form is not
    ''' the active window.
    ''' </summary>
    Private Sub ToolTips()
        Dim PresionRed As New ToolTip()
        Dim TempRed As New ToolTip()
        Dim TempGas As New ToolTip()
        Dim BtnModo As New ToolTip()
        Dim BtD As New ToolTip()
        Dim BtC As New ToolTip()
        Dim BtB As New ToolTip()
        Dim BtA As New ToolTip()
        Dim Cutoff As New ToolTip()
        Dim DesHabDiag As New ToolTip()
        Dim InyCerrados As New ToolTip()
        Dim Cond As New ToolTip()

        PresionRed.SetToolTip(LblPresGasN, "Presión en el reductor de presión," & vbNewLine & _
                              "expresada en Bar relativos")
        PresionRed.ShowAlways = True

        TempRed.SetToolTip(LblTempRedN, "Temperatura en el reductor de presión," & vbNewLine & _
                              "expresada en grados centígrados")
        TempRed.ShowAlways = True

        TempGas.SetToolTip(LblTempGasN, "Temperatura del gas," & vbNewLine & _
                              "expresada en grados centígrados")
        TempGas.ShowAlways = True

        BtnModo.SetToolTip(BtnTecla, "Pulsar para cambiar de Modo." & vbNewLine & _
                           "Es posible utilizar la tecla rápida [T] para cambiar," & vbNewLine & _
                           "la tecla [N] para Modo Nafta," & vbNewLine & _
                           "la tecla [S] para Modo Solicitud" & vbNewLine & _
                           "y la tecla [G] para Modo Gas")
        BtnModo.ShowAlways = True

        BtD.SetToolTip(BtnExcluirD, "Pulsar para Excluir /" & vbNewLine & _
                       "Incluir el inyector de gas D.")
        BtD.ShowAlways = True

        BtC.SetToolTip(BtnExcluirC, "Pulsar para Excluir /" & vbNewLine & _
                       "Incluir el inyector de gas C.")
        BtC.ShowAlways = True

        BtB.SetToolTip(BtnExcluirB, "Pulsar para Excluir /" & vbNewLine & _
                       "Incluir el inyector de gas B.")
        BtB.ShowAlways = True

        BtA.SetToolTip(BtnExcluirA, "Pulsar para Excluir /" & vbNewLine & _
                       "Incluir el inyector de gas A.")
        BtA.ShowAlways = True

        Cutoff.SetToolTip(LblCutOff, "Los inyectores de nafta" & vbNewLine & _
                          "se encuentran cerrados.")
        Cutoff.ShowAlways = True


        DesHabDiag.SetToolTip(CkBHabilitarDiagnostico, "Se podrá destildar esta opción" & vbNewLine & _
                              "sólo cuando no se desee" & vbNewLine & _
                              "que el equipo compruebe las averías del sistema.")
        DesHabDiag.ShowAlways = True

        InyCerrados.SetToolTip(LbL12VIny, "Están presentes los 12V" & vbNewLine & _
                                "sobre los inyectores de nafta.")
        InyCerrados.ShowAlways = True

        Cond.SetToolTip(LblCond, "Condiciones adecuadas de presión" & vbNewLine & _
                        "y temperatura para la conmutación.")
        Cond.ShowAlways = True

    End Sub

    ''' <summary>
    ''' Key presses on the exit button go to TeclaRapida, which lets the mode shortcut keys named in
    ''' the BtnTecla tooltip reach it.
    ''' </summary>
    Private Sub BtnSalir_KeyDown(sender As Object, e As KeyEventArgs) Handles BtnSalir.KeyDown
        TeclaRapida(e.KeyCode)
    End Sub

    ''' <summary>
    ''' Exit acts on MouseDown, so it fires when the button is pressed rather than when it is
    ''' released.
    ''' </summary>
    Private Sub BtnSalir_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnSalir.MouseDown
        Salir()
    End Sub

    ''' <summary>
    ''' Sends the "C" request and copies the reply into Configuracion byte by byte. It then rebuilds
    ''' the fault list, the capture buttons, the serial number, the gas and petrol run times and the
    ''' indicator layout from those bytes. The result is FrmPrincipal.IsOk. A failed send still goes
    ''' on to decode whatever Configuracion already holds, but returns False.
    ''' </summary>
    Private Function CargoConfiguracion() As Object
        Dim Indice As Integer

        With FrmPrincipal
            'Cargo la configuracion actual del vehiculo y actualizo en los label
            .Mensaje = "C"
            ' Mensaje holds the command here and is also passed to ReciboMensaje.
            .IsOk = .ComA.TransmitoMensaje(.Mensaje)

            If .IsOk Then
                .Buffer = .ComA.ReciboMensaje(.Mensaje)
                ' A reply shorter than Configuracion throws on each missing index. Each throw is
                ' caught, clears IsOk and lets the copy continue, so the earlier bytes are still
                ' updated.
                For Indice = 0 To .Configuracion.Length - 1
                    Try
                        .Configuracion(Indice) = .Buffer(Indice)
                    Catch ex As Exception
                        .IsOk = False
                    End Try
                Next
            Else
                .IsOk = False
            End If

            ' Reading byte 0 only checks that Configuracion can be indexed. If that throws, the
            ' method returns False before any control is touched.
            Try
                'Solo compruebo el primer byte
                If (.Configuracion(0) = 0) Then .Configuracion(0) = 0
            Catch ex As Exception
                .IsOk = False
                CargoConfiguracion = .IsOk
                Exit Function
            End Try

            Dim Bytes As Byte = .Configuracion(5)

            '-----------------------------AVERIAS ------------------------------
            'BORRO ANTES DE EMPEZAR
            TBAverias.Text = ""

            ' Byte 65 holds one fault code from 1 to 7. Codes 3 and 6 show the same text, and so
            ' do codes 4 and 7. Any other non-zero value adds nothing.
            If (.Configuracion(65) <> 0) Then
                Select Case (.Configuracion(65))
                    Case 1
                        TBAverias.AppendText(AvModo)
                        TBAverias.AppendText(vbNewLine)
                    Case 2
                        TBAverias.AppendText(AvCambioSeq_ArranqueCaliente)
                        TBAverias.AppendText(vbNewLine)
                    Case 3
                        TBAverias.AppendText(AvCambioSeq_RalentiRetornoANafta)
                        TBAverias.AppendText(vbNewLine)
                    Case 4
                        TBAverias.AppendText(AvCambioSeq_AltaAporteNafta)
                        TBAverias.AppendText(vbNewLine)
                    Case 5
                        TBAverias.AppendText(AvCambioSeq_RalentiANafta)
                        TBAverias.AppendText(vbNewLine)
                    Case 6
                        TBAverias.AppendText(AvCambioSeq_RalentiRetornoANafta)
                        TBAverias.AppendText(vbNewLine)
                    Case 7
                        TBAverias.AppendText(AvCambioSeq_AltaAporteNafta)
                        TBAverias.AppendText(vbNewLine)
                End Select
            End If

            ' Byte 66 is shown as a number after the EEPROM fault text.
            If (.Configuracion(66) <> 0) Then
                TBAverias.AppendText(AvEeprom)
                TBAverias.AppendText(.Configuracion(66))
                TBAverias.AppendText(vbNewLine)
            End If


            ' Byte 67 is a bit mask of faulty injectors, with bit 0 for A up to bit 3 for D. For
            ' example, 0x05 appends " A C".
            If (.Configuracion(67) <> 0) Then
                TBAverias.AppendText(AvIny)
                Bytes = .Configuracion(67)
                If (Bytes And &H1) Then TBAverias.AppendText(" A")
                If (Bytes And &H2) Then TBAverias.AppendText(" B")
                If (Bytes And &H4) Then TBAverias.AppendText(" C")
                If (Bytes And &H8) Then TBAverias.AppendText(" D")
                TBAverias.AppendText(vbNewLine)
            End If

            If (.Configuracion(68) <> 0) Then
                TBAverias.AppendText(AvTecla)
                TBAverias.AppendText(vbNewLine)
            End If


            If (.Configuracion(69) <> 0) Then
                TBAverias.AppendText(AvEV)
                TBAverias.AppendText(.Configuracion(69))
                TBAverias.AppendText(vbNewLine)
            End If

            If (.Configuracion(70) <> 0) Then
                TBAverias.AppendText(Av5)
                TBAverias.AppendText(vbNewLine)
            End If

            ' Byte 71 bit 0x01 flags the pressure sensor and bit 0x02 flags the MAP sensor. A
            ' value of 3 lists both.
            If (.Configuracion(71) <> 0) Then
                TBAverias.AppendText(AvSensor)
                Bytes = CByte(.Configuracion(71))
                If (Bytes And &H1) Then TBAverias.AppendText(" de Presión.")
                If (Bytes And &H2) Then TBAverias.AppendText(" MAP.")
                TBAverias.AppendText(vbNewLine)
            End If

            ' Bytes 72 and 73 add only an empty line when they are non-zero.
            If (.Configuracion(72) <> 0) Then
                TBAverias.AppendText(vbNewLine)
            End If


            If (.Configuracion(73) <> 0) Then
                TBAverias.AppendText(vbNewLine)
            End If


            ' The clear button is offered only when at least one fault line was written.
            If (TBAverias.Text = "") Then
                BtnBorrar.Visible = False
            Else
                BtnBorrar.Visible = True
            End If

            ' Bit 0x40 of byte 29 drives the diagnosis checkbox. LevantoConfiguracion writes the
            ' same bit back.
            Bytes = .Configuracion(29)
            If (Bytes And &H40) Then
                CkBHabilitarDiagnostico.Checked = True
            Else
                CkBHabilitarDiagnostico.Checked = False
            End If

            'Oculto el boton de Captura
            BtnInicioCapt.Visible = False
            BtnFinCapt.Visible = False

            '------------Identificacion---------------
            TBNroDeSerie.Text = ""
            ' The serial number is Identificacion bytes 2 to 8, a dash, then bytes 9 to 16,
            ' followed by the firmware version in brackets. Byte 2 is also the letter that the
            ' type checks below switch on.
            For Indice = 2 To 8
                TBNroDeSerie.Text = TBNroDeSerie.Text.ToString & CChar(Chr(.Identificacion(Indice)))
            Next
            TBNroDeSerie.Text = TBNroDeSerie.Text & "-"
            For Indice = 9 To 16
                TBNroDeSerie.Text = TBNroDeSerie.Text & CChar(Chr(.Identificacion(Indice)))
            Next
            TBNroDeSerie.Text = TBNroDeSerie.Text & " (" & FrmPrincipal.Version_De_Firmware & ")"
            '-----------------------------------------
            '------------------Reloj ---------------

            TBTiempoAGas.Text = ""
            TBTiempoANafta.Text = ""
            Dim Bfr(32) As Byte
            Dim Result As ULong
            For Indice = 0 To 32
                Bfr(Indice) = .Reloj(Indice)
            Next

            ' Gas time is built from clock bytes 1 to 16 and petrol time from bytes 17 to 31, low
            ' byte first.
            Result = .Reloj(1)
            ' Each byte is weighted by 256 to the power of its offset, so the value is a
            ' little-endian count of seconds.
            For Indice = 2 To 16
                Result = Result + (.Reloj(Indice) * (256 ^ (Indice - 1)))
            Next
            ' The seconds part is padded to two digits, and the minutes are put in front. For
            ' example, 125 gives "2:05".
            TBTiempoAGas.Text = Result Mod 60
            If (Result Mod 60 < 10) Then
                TBTiempoAGas.Text = "0" & TBTiempoAGas.Text
            End If
            TBTiempoAGas.Text = ":" & TBTiempoAGas.Text
            Result = CLng(Result) \ 60
            TBTiempoAGas.Text = Result & TBTiempoAGas.Text

            ' Petrol time uses bytes 17 to 31 in the same way, with byte 17 as the lowest byte.
            Result = .Reloj(17)
            For Indice = 18 To 31
                Result = Result + (.Reloj(Indice) * (256 ^ (Indice - 17)))
            Next
            TBTiempoANafta.Text = Result Mod 60
            If (Result Mod 60 < 10) Then
                TBTiempoANafta.Text = "0" & TBTiempoANafta.Text
            End If
            TBTiempoANafta.Text = ":" & TBTiempoANafta.Text
            Result = CLng(Result) \ 60
            TBTiempoANafta.Text = Result & TBTiempoANafta.Text

            '-----------------------------------------


            '----------------Datos de salida-----------
            Bytes = .Configuracion(25)

            ' Bit 0 of byte 25 picks the lambda layout. For type "N" and any other type it only
            ' shows or hides the second sensor.
            Select Case .Identificacion(2)
                Case CByte(Asc("N"))
                    If (Bytes And &H1) = 0 Then
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                    Else
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True
                    End If

                ' For type "P" the bit switches between bank 1 and bank 2, so exactly one lambda
                ' label, sensor label and bar is visible.
                Case CByte(Asc("P"))

                    'Banco 1
                    If (Bytes And &H1) = 0 Then
                        LblLambda1N.Visible = True
                        LblOx1.Visible = True
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                        LblSensoresLambda1N.Visible = True
                        PnlBaseLambda1.Visible = True
                        LblSensoresLambda2N.Visible = False
                        PnlBaseLambda2.Visible = False
                    Else
                        LblLambda1N.Visible = False
                        LblOx1.Visible = False
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True
                        LblSensoresLambda1N.Visible = False
                        PnlBaseLambda1.Visible = False
                        LblSensoresLambda2N.Visible = True
                        PnlBaseLambda2.Visible = True
                    End If
                Case Else
                    If (Bytes And &H1) = 0 Then
                        LblLambda2N.Visible = False
                        LblOx2.Visible = False
                    Else
                        LblLambda2N.Visible = True
                        LblOx2.Visible = True
                    End If
            End Select

            ' Bit 0 of byte 61 chooses whether gas temperature is shown.
            Bytes = .Configuracion(61)
            If (Bytes And (&H1)) = 0 Then
                OcultarTempGas()
            Else
                VerTempGas()
            End If
            '--------------------------------------
            Bytes = .Configuracion(26)

            ' Only values 3 and 6 in byte 26 show the OBD fields.
            Select Case Bytes
                Case 3, 6
                    LblOBD.Visible = True
                    LblOBDNombre.Visible = True
                Case Else
                    LblOBD.Visible = False
                    LblOBDNombre.Visible = False
            End Select

            ' Bit 0 of byte 22 chooses between showing reducer pressure and injector pressure.
            Bytes = .Configuracion(22)
            If (Bytes And &H1) = 0 Then
                MostrarPresionReductor()
            Else
                MostrarPresionInyectores()
            End If
            CargoConfiguracion = .IsOk
        End With

    End Function

    ''' <summary>
    ''' Rebuilds byte 29 from the checkbox. Only the in-memory Configuracion changes; nothing is
    ''' sent from here.
    ''' </summary>
    Private Sub LevantoConfiguracion()

        Dim TempByte As Byte
        ' Masking with 0xBF clears bit 0x40 before it is set again from the checkbox.
        TempByte = FrmPrincipal.Configuracion(29) And &HBF

        If (CkBHabilitarDiagnostico.CheckState = CheckState.Checked) Then
            ' The checkbox state is stored in bit 0x40, the bit CargoConfiguracion reads.
            TempByte = TempByte Or &H40
        End If

        ' Only bit 0x40 of byte 29 changes; the other bits held in it stay.
        FrmPrincipal.Configuracion(29) = TempByte

    End Sub

    ''' <summary>
    ''' Checking capture shows both start and stop buttons, and unchecking hides them. Focus then
    ''' returns to BtnTecla.
    ''' </summary>
    Private Sub CkBHabilitarCaptura_CheckedChanged(sender As Object, e As EventArgs) Handles CkBHabilitarCaptura.CheckedChanged


        If (CkBHabilitarCaptura.Checked = True) Then
            BtnInicioCapt.Visible = True
            BtnFinCapt.Visible = True
        Else
            BtnInicioCapt.Visible = False
            BtnFinCapt.Visible = False
        End If

        BtnTecla.Select()

    End Sub

    ''' <summary>
    ''' Arms capture. Mostrar then starts filling ArrayCaptura from index 0, and the start button
    ''' stays hidden until FinCaptura.
    ''' </summary>
    Private Sub InicioCaptura()
        FrmPrincipal.Mensaje = "Guardará en un archivo de su PC la captura de valores."
        FrmMsg.ShowDialog()
        CapturaHabilitada = True
        IndiceArray = 0
        BtnInicioCapt.Visible = False
    End Sub

    ''' <summary>
    ''' Asks for a file name and writes the first IndiceArray captured bytes to it. Capture is
    ''' switched off and the start button shown again whether or not the dialog was accepted.
    ''' </summary>
    Private Sub FinCaptura()
        Dim NombreArchivo As String
        NombreArchivo = ""
        Dim Auxi As String
        Dim CheckSumAux As UInt16


        Dim dlg As New SaveFileDialog()

        dlg.Filter = "Archivo CAP (*.cap)|*.cap"
        dlg.FilterIndex = 1
        dlg.RestoreDirectory = True

        If dlg.ShowDialog() = DialogResult.OK Then
            NombreArchivo = dlg.FileName
            Auxi = Microsoft.VisualBasic.Right(NombreArchivo, 4)

            ' Only an exact ".cap" or ".CAP" ending is kept. Any other ending, such as
            ' "datos.Cap", gets ".cap" added, giving "datos.Cap.cap".
            If (Auxi <> ".cap" And Auxi <> ".CAP") Then
                NombreArchivo = NombreArchivo & ".cap"
            End If
            '------------------Calculo el Checksum-------------------

            'Actualizo el Archivo

            ArchivoCAP = File.Open(NombreArchivo, FileMode.Create)


            ' FileMode.Create replaces any existing file of that name.
            If (ArchivoCAP Is Nothing) = False Then
                'grabo
                CheckSumAux = 0
                ' Sums the first 128 captured bytes into a 16-bit value.
                For Indice As Integer = 0 To 127
                    CheckSumAux = CheckSumAux + ArrayCaptura(Indice)
                    If CheckSumAux > 65536 Then
                        'Hubo desbordamiento
                        CheckSumAux = CheckSumAux - 65536
                    End If

                Next Indice
                ' Splits the sum into a high byte in CheckSum(1) and a low byte in CheckSum(0).
                ' For example, 1000 gives 3 and 232.
                CheckSum(1) = Int(CheckSumAux / 256)
                CheckSum(0) = CheckSumAux - (CheckSum(1) * 256)
                ArchivoCAP.Position = 0
                ' Only the bytes actually captured are written, from the start of the array.
                ArchivoCAP.Write(ArrayCaptura, 0, IndiceArray)
                ArchivoCAP.Close()
            End If
        End If
        CapturaHabilitada = False
        BtnInicioCapt.Visible = True
    End Sub

    ''' <summary>
    ''' Repaints the live values from Parametros on each call. It also records a capture snapshot,
    ''' updates the status lamps, injector times, temperature and lambda bars, and exclusion
    ''' colours, and sometimes reloads the configuration.
    ''' </summary>
    Private Sub Mostrar()

        Dim TestColor As Brush
        Dim Size1 As Size
        Dim Size2 As Size

        Size1 = New Size(120, 18)
        TestColor = Brushes.Black
        Dim Diametro As Int32

        With FrmPrincipal

            Dim Indice As Integer
            Dim InvConfig0 As Byte
            Dim InvConfigD As Byte
            Dim Aux, Aux2 As Integer

            Aux = 0

            InvConfig0 = 0

            ' IndiceArray grows by 30 per call. After three calls it is 90.
            If (CapturaHabilitada) Then
                ' One 30-byte record per tick, until the buffer is full.
                If IndiceArray < 65535 Then
                    For Indice = 0 To 29
                        ArrayCaptura(IndiceArray) = .Parametros(Indice)
                        IndiceArray += 1
                    Next
                End If
            End If

            'Actualizo las averios

            InvConfigD = .Parametros(29)

            ' Bits of Parametros(29) drive the lamps: 1 for 12V on the petrol injectors, 8 for
            ' cut-off, 16 for switching conditions and 0x80 for continuous injection.
            If (InvConfigD And 1) = 0 Then
                LbL12VIny.Visible = False
            Else
                LbL12VIny.Visible = True
            End If
            If (InvConfigD And 8) = 0 Then
                LblCutOff.Visible = False
            Else
                LblCutOff.Visible = True
            End If
            'Las Condiciones
            If (InvConfigD And 16) = 0 Then
                LblCond.Visible = False
            Else
                LblCond.Visible = True
            End If

            If (InvConfigD And &H80) = 0 Then
                LblInyeccionContinua.Visible = False
            Else
                LblInyeccionContinua.Visible = True
            End If


            '-------------------- Inyector 1 -----------------
            BigAux = (.Parametros(13) * 255) + (.Parametros(14))

            ' The injector time is high byte * 255 + low byte, divided by 125 and shown with two
            ' decimals. For example, bytes 2 and 10 give 520, shown as 4.16.
            LblIny1.Text = Format(CDbl(BigAux / 125), "fixed")
            ' Aux is an Integer, so the time is rounded here. The check below passes only when the
            ' rounded value is at least 1. For example, 0.48 rounds to 0 and counts as a low
            ' reading.
            Aux = CDbl(BigAux / 125)

            If (Aux) > 0.05 Then
                CountIny1 = 0
                LblEstadoIny1.ForeColor = Color.White
                LblEstadoIny1.Text = "OK"
            Else
                ' Low readings are counted. "Ausente" appears from the sixth one in a row, and one
                ' good reading resets the count.
                CountIny1 += 1
                If CountIny1 > 5 Then
                    LblEstadoIny1.ForeColor = Color.Red
                    LblEstadoIny1.Text = "Ausente"
                    ' Clamping at 5 keeps the counter from growing, while each further low reading
                    ' still goes past 5 and stays "Ausente".
                    CountIny1 = 5
                Else
                    LblEstadoIny1.ForeColor = Color.White
                    LblEstadoIny1.Text = "OK"
                End If

            End If

            '-------------------- Inyector 2 -----------------
            BigAux = (.Parametros(17) * 255) + (.Parametros(18))

            LblIny2.Text = Format(CDbl(BigAux / 125), "fixed")
            Aux = CDbl(BigAux / 125)

            If (Aux) > 0.05 Then
                CountIny2 = 0
                LblEstadoIny2.ForeColor = Color.White
                LblEstadoIny2.Text = "OK"
            Else
                CountIny2 += 1
                If CountIny2 > 5 Then
                    LblEstadoIny2.ForeColor = Color.Red
                    LblEstadoIny2.Text = "Ausente"
                    CountIny2 = 5
                Else
                    LblEstadoIny2.ForeColor = Color.White
                    LblEstadoIny2.Text = "OK"
                End If

            End If


            '-------------------- Inyector 3 -----------------
            BigAux = (.Parametros(19) * 255) + (.Parametros(20))

            LblIny3.Text = Format(CDbl(BigAux / 125), "fixed")
            Aux = CDbl(BigAux / 125)

            If (Aux) > 0.05 Then
                CountIny3 = 0
                LblEstadoIny3.ForeColor = Color.White
                LblEstadoIny3.Text = "OK"
            Else
                CountIny3 += 1
                If CountIny3 > 5 Then
                    LblEstadoIny3.ForeColor = Color.Red
                    LblEstadoIny3.Text = "Ausente"
                    CountIny3 = 5
                Else
                    LblEstadoIny3.ForeColor = Color.White
                    LblEstadoIny3.Text = "OK"
                End If
            End If


            '-------------------- Inyector 4 -----------------
            BigAux = (.Parametros(21) * 255) + (.Parametros(22))

            LblIny4.Text = Format(CDbl(BigAux / 125), "fixed")
            Aux = CDbl(BigAux / 125)

            If (Aux) > 0.05 Then
                CountIny4 = 0
                LblEstadoIny4.ForeColor = Color.White
                LblEstadoIny4.Text = "OK"
            Else
                CountIny4 += 1
                If CountIny4 > 5 Then
                    LblEstadoIny4.ForeColor = Color.Red
                    LblEstadoIny4.Text = "Ausente"
                    CountIny4 = 5
                Else
                    LblEstadoIny4.ForeColor = Color.White
                    LblEstadoIny4.Text = "OK"
                End If
            End If

            '--------------------Indicacion de inyector activado-----------------
            BigAux = (.Parametros(15) * 255) + (.Parametros(16))


            ' Lines A to D show the gas injector times, scaled the same way as injectors 1 to 4.
            LblInyA.Text = Format(CDbl(BigAux / 125), "fixed")

            BigAux = (.Parametros(23) * 255) + (.Parametros(24))

            LblInyB.Text = Format(CDbl(BigAux / 125), "fixed")

            BigAux = (.Parametros(25) * 255) + (.Parametros(26))

            LblInyC.Text = Format(CDbl(BigAux / 125), "fixed")

            BigAux = (.Parametros(27) * 255) + (.Parametros(28))


            LblInyD.Text = Format(CDbl(BigAux / 125), "fixed")


            '----------------Temperatura del gas -------------------
            Aux = CInt(LblTempGas.Text)

            ' Negative temperatures are treated as 0. The overlay panel is the base width minus
            ' that percentage of it. For example, base 200 and 30 degrees give 200 - 60 = 140.
            If Aux < 0 Then Aux = 0
            Size1 = PnlBaseTempGas.Size
            Size1.Width = CInt(PnlBaseTempGas.Size.Width - (Aux * PnlBaseTempGas.Size.Width) / 100)
            PnlTempGas.Size = Size1

            '-------------------------------------------------------

            '----------------Temperatura de la Reduccion -------------------
            Aux = CInt(LblTempRed.Text)

            If Aux < 0 Then Aux = 0
            Size1 = PnlBaseTempRed.Size
            Size1.Width = CInt(PnlBaseTempRed.Size.Width - (Aux * PnlBaseTempRed.Size.Width) / 100)
            PnlTempRed.Size = Size1
            '----------------------------------------------------------

            'Modo Alimentacion de Gas
            Diametro = .Parametros(7)

            ' The first lambda bar always uses Parametros(7). The second uses byte 8, except for
            ' type "P", where both bars show byte 7.
            Select Case .Identificacion(2)
                Case CByte(Asc("N"))
                    Aux2 = .Parametros(8)
                Case CByte(Asc("P"))
                    Aux2 = CInt(.Parametros(7))
                Case Else
                    Aux2 = .Parametros(8)
            End Select

            '----------------Modo Alimentacion de Gas -------------------
            InvConfig0 = .Configuracion(23)

            ' Byte 23 sets the bar scale. Mode 1 treats value * 1.96 as a percentage, so 50
            ' becomes 98 and a 200-pixel base leaves 4 pixels uncovered. Mode 2 divides by 500
            ' instead of 100. Any other value leaves the bars unchanged.
            Select Case InvConfig0
                Case 1 'Modo tradicional
                    BigAux = CInt(Diametro * (1.96))
                    Size1 = PnlBaseLambda1.Size
                    Size1.Width = CInt(PnlBaseLambda1.Size.Width - (BigAux * PnlBaseLambda1.Size.Width) / 100)
                    PnlLambda1.Size = Size1
                    BigAux = CInt(Aux2 * (1.96))
                    Size2 = PnlBaseLambda2.Size
                    Size2.Width = CInt(PnlBaseLambda2.Size.Width - (BigAux * PnlBaseLambda2.Size.Width) / 100)
                    PnlLambda2.Size = Size2


                Case 2
                    BigAux = CInt(Diametro * (1.96))
                    Size1 = PnlBaseLambda1.Size
                    Size1.Width = CInt(PnlBaseLambda1.Size.Width - (BigAux * PnlBaseLambda1.Size.Width) / 500)
                    PnlLambda1.Size = Size1
                    BigAux = CInt(Aux2 * (1.96))
                    Size2 = PnlBaseLambda2.Size
                    Size2.Width = CInt(PnlBaseLambda2.Size.Width - (BigAux * PnlBaseLambda2.Size.Width) / 500)
                    PnlLambda2.Size = Size2
            End Select

            '-------------------- Indicacion de Inyectores Excluidos --------
            InvConfigD = .Parametros(30)

            ' The high nibble of Parametros(30) marks excluded injectors, 0x10 for A up to 0x80
            ' for D. Red means excluded and green means included.
            If (InvConfigD And &H10) <> 0 Then
                BtnExcluirA.BackColor = Color.Red
            Else
                BtnExcluirA.BackColor = Color.Green
            End If

            If (InvConfigD And &H20) <> 0 Then
                BtnExcluirB.BackColor = Color.Red
            Else
                BtnExcluirB.BackColor = Color.Green
            End If

            If (InvConfigD And &H40) <> 0 Then
                BtnExcluirC.BackColor = Color.Red
            Else
                BtnExcluirC.BackColor = Color.Green
            End If

            If (InvConfigD And &H80) <> 0 Then
                BtnExcluirD.BackColor = Color.Red
            Else
                BtnExcluirD.BackColor = Color.Green
            End If


            '--------------------Averias -----------------------------------
            'Si hay averias actualizo la informacion
            If LblStatus.Text = "Avería" Then
                ' While the status reads "Avería", the configuration is reloaded on the first call
                ' and then every 255 calls, because the counter goes back from 255 to 0. Timer1 is
                ' paused around the reload.
                AveriasRefrescadas += 1
                If AveriasRefrescadas = 1 Then
                    Timer1.Stop()
                    CargoConfiguracion()
                    Timer1.Start()
                End If
                If AveriasRefrescadas = 255 Then AveriasRefrescadas = 0
            Else
                AveriasRefrescadas = 0
            End If
        End With

    End Sub

    ''' <summary>
    ''' Refuses while the engine runs, then sends the clear-faults sub-task through
    ''' FrmInstalacion.SubTarea. It waits, then rereads the configuration so the fault box and clear
    ''' button reflect the equipment.
    ''' </summary>
    Private Sub Borrar()
        '---------------------------------------------------------------------
        'Borra la parte de las averias en la que se guardan los resultados en los parametros y en la configura
        '---------------------------------------------------------------------

        Dim Combustible As Byte
        Dim SubComb As Byte
        Dim SubTarea As Byte


        With FrmPrincipal


            ' Any RPM text other than exactly "0" blocks clearing.
            If LblRPM.Text <> "0" Then
                .Mensaje = "Para borrar las averías el vehículo no puede estar en marcha"
                FrmMsg.ShowDialog()
                Exit Sub
            End If

            Timer1.Stop()

            'Borro el Memo
            TBAverias.Text = ""

            ' The fuel code is the low 5 bits of Parametros(10). The whole of Parametros(30) is
            ' passed as the sub-fuel value.
            Combustible = FrmPrincipal.Parametros(10)
            Combustible = Combustible And &H1F
            SubComb = FrmPrincipal.Parametros(30)

            SubTarea = 1

            'Tarea de Borrar Averias
            FrmInstalacion.SubTarea(Combustible, SubComb, SubTarea)

            BtnBorrar.Visible = False
            ' Blocks the form for 1.5 seconds before rereading, giving the equipment time before
            ' CargoConfiguracion asks for the configuration again.
            Call System.Threading.Thread.Sleep(1500)
            'Recargamos las Averias
            CargoConfiguracion()
            Timer1.Start()

        End With

    End Sub
    ''' <summary>
    ''' Like the other buttons, acts on MouseDown and then moves focus back to BtnTecla.
    ''' </summary>
    Private Sub BtnBorrar_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnBorrar.MouseDown
        Call Borrar()
        BtnTecla.Select()

    End Sub

    Private Sub BtnFinCapt_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnFinCapt.MouseDown
        FinCaptura()
        BtnTecla.Select()

    End Sub

    Private Sub BtnInicioCapt_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnInicioCapt.MouseDown
        InicioCaptura()
        BtnTecla.Select()

    End Sub

    ''' <summary>
    ''' Hides the clear button, the capture controls and the three status lamps. CargoConfiguracion
    ''' and Mostrar later decide which of them to show.
    ''' </summary>
    Private Sub AnuloControles()
        BtnBorrar.Visible = False
        CkBHabilitarCaptura.Visible = False
        BtnInicioCapt.Visible = False
        BtnFinCapt.Visible = False
        LbL12VIny.Visible = False
        LblCutOff.Visible = False
        LblCond.Visible = False
    End Sub

End Class
