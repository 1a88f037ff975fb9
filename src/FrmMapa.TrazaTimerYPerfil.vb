' Polls the connected unit on a timer, copies the reply bytes into the shared
' FrmPrincipal.Parametros array and redraws the map view from them. Timer1_Tick sends a request,
' checks that the reply's first byte echoes the request letter, then calls Mostrar to colour and
' place the Traza marker and fill the lambda bars and corrector labels. Mostrar scales the marker
' position from OrigenMatriz and AnchoMatriz, so RecalculoOrigen has to set them first.
' CheckPerfil switches a colour overlay on the Cuadricula cells and a flag bit in
' Configuracion(49).
Option Strict Off
Option Explicit On
Imports System.Drawing

Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Intentos counts consecutive failed polls and is capped at 5; ContadorParametros decides when
    ''' the longer request is sent.
    ''' </summary>
    Private Intentos, ContadorParametros As Byte

    Private Sub Mostrar()
        Dim MicroSize As Size
        Dim Aux As Byte
        Dim AuxPorcentaje As Double
        Dim BlackBrush As Brush = Brushes.Black

        MicroSize.Height = 18 : MicroSize.Width = 120
        Aux = FrmPrincipal.Parametros(10)
        ' Only the low five bits of Parametros(10) pick the trace colour; 0, 12 and 14 to 31 match
        ' no case and keep the previous colour.
        Aux = Aux And &H1F
        Select Case Aux
            Case 1, 2
                'TRACE
                Traza.PenColor = Color.Red
            Case 3, 4, 5
                Traza.PenColor = Color.Yellow
            Case 6
                ' In state 6, bit 1 of Parametros(29) chooses green over turquoise.
                If (FrmPrincipal.Parametros(29) And 2) <> 0 Then
                    Traza.PenColor = Color.LightGreen
                Else
                    Traza.PenColor = Color.DarkTurquoise
                End If
            Case 7, 8
                Traza.PenColor = Color.LightGreen
            Case 9
                Traza.PenColor = Color.Orange
            Case 10
                Traza.PenColor = Color.Goldenrod
            Case 11
                Traza.PenColor = Color.White
            Case 13
                Traza.PenColor = Color.Red
        End Select

        Aux = FrmPrincipal.Configuracion(23)
        ' Raw lambda bytes scale by 0.0196, so 255 shows about 5.00.
        LblLambda1GV.Text = Format(FrmPrincipal.Parametros(7) * 0.0196, "fixed")
        LblLambda2GV.Text = Format(FrmPrincipal.Parametros(8) * 0.0196, "fixed")

        ' Configuracion(23) picks the bar scale; any other value leaves both lambda bars as they
        ' were.
        Select Case Aux
            Case 1
                BigAux = CInt(FrmPrincipal.Parametros(7) * 1.96)
                MicroSize = PnlBaseLambda1.Size
                ' The inner panel narrows as the reading grows; with the divisor 100 the width
                ' reaches zero at BigAux 100, about raw 51.
                MicroSize.Width = PnlBaseLambda1.Size.Width - (BigAux * PnlBaseLambda1.Size.Width / 100)
                PnlLambda1.Size = MicroSize

                BigAux = CInt(FrmPrincipal.Parametros(8) * 1.96)
                MicroSize = PnlBaseLambda2.Size
                MicroSize.Width = PnlBaseLambda2.Size.Width - (BigAux * PnlBaseLambda2.Size.Width / 100)
                PnlLambda2.Size = MicroSize
            Case 2
                BigAux = CInt(FrmPrincipal.Parametros(7) * 1.96)
                MicroSize = PnlBaseLambda1.Size
                ' With the divisor 500, raw 255 gives BigAux 500 and a zero-width panel, and raw 0
                ' keeps the full base width.
                MicroSize.Width = PnlBaseLambda1.Size.Width - (BigAux * PnlBaseLambda1.Size.Width / 500)
                PnlLambda1.Size = MicroSize

                BigAux = CInt(FrmPrincipal.Parametros(8) * 1.96)
                MicroSize = PnlBaseLambda2.Size
                MicroSize.Width = PnlBaseLambda2.Size.Width - (BigAux * PnlBaseLambda2.Size.Width / 500)
                PnlLambda2.Size = MicroSize
        End Select

        ' The high byte is multiplied by 255. Example: bytes 10 and 0 give 2550, /125 is 20.4,
        ' minus 1 is 19.4 of 19 columns, so the clamp below stops X at the right edge. Inputs
        ' under 1.5 are raised so the marker sits half a column in.
        AuxPorcentaje = (FrmPrincipal.Parametros(13) * 255) + FrmPrincipal.Parametros(14)
        AuxPorcentaje = AuxPorcentaje / 125  'Para obtener en porciento
        If AuxPorcentaje < 1.5 Then
            AuxPorcentaje = 1.5
        End If
        AuxPorcentaje = AuxPorcentaje - 1
        CurLoc.X = OrigenMatriz.X + (AuxPorcentaje * (AnchoMatriz.X / 19))
        If CurLoc.X > (OrigenMatriz.X + AnchoMatriz.X) Then
            CurLoc.X = OrigenMatriz.X + AnchoMatriz.X
        End If

        BigAux = (FrmPrincipal.Parametros(1) * 255) + FrmPrincipal.Parametros(2)
        ' Eje Y es Lineal
        If BigAux < 250 Then
            BigAux = 250
        End If
        If BigAux > 7500 Then
            BigAux = 7500
        End If
        ' Below 3000 each 500 is one tenth of the height, so 3000 lands at six tenths; above it
        ' each 1000 adds one tenth, so 7500 reaches 10.5 tenths and is clamped. Example: 1500
        ' gives 3, three tenths down.
        Select Case BigAux
            Case 250 To 2999
                'Son valores hasta 3000
                AuxPorcentaje = (BigAux / 500) '500 = 3000 / 6
                CurLoc.Y = OrigenMatriz.Y + (AuxPorcentaje * (AnchoMatriz.Y / 10))
            Case 3000 To 7500
                AuxPorcentaje = BigAux - 3000
                AuxPorcentaje = AuxPorcentaje / 1000
                CurLoc.Y = (OrigenMatriz.Y + (AnchoMatriz.Y * 6 / 10)) + (AuxPorcentaje * (AnchoMatriz.Y / 10))
        End Select
        If CurLoc.Y > (OrigenMatriz.Y + AnchoMatriz.Y) Then
            CurLoc.Y = OrigenMatriz.Y + AnchoMatriz.Y
        End If

        Traza.Location = New System.Drawing.Point(CurLoc.X, CurLoc.Y)
        ' Invalidate repaints with the new pen colour and BringToFront keeps the marker above the
        ' grid.
        Traza.Invalidate()
        Traza.BringToFront()

        Aux = FrmPrincipal.Parametros(11)
        ' Corrector bytes are centred on 128 in steps of 0.78125, so 0 shows -100.0 and 255 shows
        ' 99.2.
        LblCorrectorLento.Text = Format(0.78125 * (Aux - 128), "#0.0")
        Aux = FrmPrincipal.Parametros(12)
        LblCorrectorRapido.Text = Format(0.78125 * (Aux - 128), "#0.0")
    End Sub

    Private Sub FrmMapa_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' The grid mapping is rebuilt only when a user resize ends.
        RecalculoOrigen()
    End Sub

    Private Sub RecalculoOrigen()
        ' The origin adds the nested layout offsets and the header button sizes, then is moved
        ' back half a column (width/38) and half a row (height/20) so values land on cell centres.
        OrigenMatriz.X = TLPMapa.Left + TLPCentral.Left + TLPPagina.Left + Btn500.Size.Width - 5
        OrigenMatriz.Y = TLPPagina.Top + Btn2.Size.Height - 6
        AnchoMatriz.X = TLPMapa.Size.Width - Btn500.Size.Width - LblReferencia.Size.Width
        AnchoMatriz.Y = TLPMapa.Size.Height - Btn2.Size.Height - LblReferencia.Size.Height
        OrigenMatriz.X = CInt(OrigenMatriz.X - AnchoMatriz.X / 38)
        OrigenMatriz.Y = CInt(OrigenMatriz.Y - AnchoMatriz.Y / 20)
        CurLoc.Y = OrigenMatriz.Y
        BigAux = 2500
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim Cantidad As Byte
        ' Polling and the disconnect display run only in the Normal window state; minimized or
        ' maximized skips the whole tick.
        If Me.WindowState = FormWindowState.Normal Then
            If FrmPrincipal.Conectado Then
                ContadorParametros += 1
                ' Every ninth tick sends "E" and copies 32 bytes; the other ticks send "G" and
                ' copy 16.
                If ContadorParametros > 8 Then
                    FrmPrincipal.Mensaje = "E" : ContadorParametros = 0
                    Cantidad = 32
                Else
                    FrmPrincipal.Mensaje = "G"
                    Cantidad = 16
                End If
                FrmPrincipal.IsOk = FrmPrincipal.ComA.TransmitoMensaje(FrmPrincipal.Mensaje)
                If FrmPrincipal.IsOk Then
                    FrmPrincipal.Buffer = FrmPrincipal.ComA.ReciboMensaje(FrmPrincipal.Mensaje)
                    Try
                        ' A first byte of 0 counts as a failed poll; an exception here, such as a
                        ' reply shorter than Cantidad, is also counted as a failure.
                        Select Case FrmPrincipal.Buffer(0)
                            Case 0 'Error en la llegada de información
                                FrmPrincipal.IsOk = False
                            Case Asc(FrmPrincipal.Mensaje)
                                'Tengo que dejar los valores para que sean leidos por todos los forms.
                                For I As Integer = 1 To Cantidad
                                    FrmPrincipal.Parametros(I) = FrmPrincipal.Buffer(I)
                                Next
                                Mostrar()
                                Muestro()
                                If Not FrmPrincipal.Conectado Then
                                    'Estoy trabajando y estaba desconectado, por las dudas lo aviso.
                                    FrmPrincipal.MostrarConectado() : FrmPrincipal.Conectado = True
                                End If
                            Case Else 'Si llega un mensaje no deseado no cuenta ni como error ni como ok.
                        End Select
                    Catch ex As System.Exception
                        FrmPrincipal.IsOk = False
                    End Try
                Else
                    FrmPrincipal.IsOk = False
                End If
                If Not FrmPrincipal.IsOk Then Intentos += 1 Else Intentos = 0
                ' After six failures in a row the readings are cleared and the disconnected state
                ' shown; holding Intentos at 5 keeps the Byte from overflowing and repeats this on
                ' each further failure.
                If Intentos > 5 Then
                    Intentos = 5
                    LblStatus.Visible = True
                    LblStatus.ForeColor = Color.GreenYellow
                    LblStatus.Text = "Desconectado"
                    LimpioValores() : FrmPrincipal.MostrarDesconectado()
                End If
            Else
                'Estoy desconectado
                LblStatus.Visible = True
                LblStatus.ForeColor = Color.GreenYellow
                LblStatus.Text = "Desconectado"
                FrmPrincipal.MostrarDesconectado()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets every reading label to zero and hides the indicator images.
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

    ''' <summary>
    ''' Toggles the checkbox itself and bit &amp;H4 of Configuracion(49), recolours the grid, and
    ''' then stores the setting through ActualizoConfiguracion.
    ''' </summary>
    Private Sub CheckPerfil()
        Dim Aux As Short
        Dim tmpColor As Color

        Aux = 0
        If CkBOpcionesPerfil.Checked Then
            CkBOpcionesPerfil.Checked = False
            FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) And &HFB
            For Each TB As Object In Cuadricula
                TB.ForeColor = Color.White
            Next
        Else
            CkBOpcionesPerfil.Checked = True
            FrmPrincipal.Configuracion(49) = FrmPrincipal.Configuracion(49) Or &H4
            For Each TB As Object In Cuadricula
                ' Cell text goes through CShort, so a non-numeric cell throws. 100 shows white;
                ' above it green and blue fall by 1.645 per unit, pure red at 255; below it red
                ' and blue fall toward pure green at 0.
                Aux = CShort(TB.text)
                If Aux >= 100 Then
                    tmpColor = Color.FromArgb(255, 255 - CInt((Aux - 100) * 1.645), 255 - CInt((Aux - 100) * 1.645))
                Else
                    tmpColor = Color.FromArgb(CInt(Aux * 2.55), 255, CInt(Aux * 2.55))
                End If
                TB.ForeColor = tmpColor
            Next
        End If
        ActualizoConfiguracion()
    End Sub

End Class
