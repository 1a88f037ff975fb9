' Lets the user tune per-step correction values for pulse duration and for gain, each a set of
' eight entries shown in labels. The four MouseDown handlers work on the entry whose selector
' button is painted DarkBlue. Each one steps that entry's label by one and clamps it to -50..50.
' It then writes an offset byte into the shared FrmPrincipal.Configuracion array: indices 87–94
' for pulse duration and 95–102 for gain. Every press also arms Timer2, whose tick calls
' ActualizoConfig once and stops the timer, so presses made before the tick are covered by a
' single call.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

#Region "Configuracion de Duracion del pulso"
    ''' <summary>
    ''' Runs on mouse press rather than click, so the value changes as soon as the button goes down.
    ''' The label text is the working value: it is read, changed and written back, and no separate
    ''' field holds it.
    ''' </summary>
    Private Sub BtnCTRMas_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTRMas.MouseDown
        Dim Temp As Short
        ' The selected entry is found by back colour, and only the first DarkBlue button in this
        ' chain is changed. If none is DarkBlue, no value changes, but Timer2 is still armed
        ' below.
        If BtnCTR20.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR20.Text)
            Temp += 1
            ' Upper clamp only; repeated presses at 50 leave the label and the stored byte
            ' unchanged. CShort on label text that is not a whole number throws before anything is
            ' stored.
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR20.Text = CStr(Temp)
            ' Stores the signed value with a +128 offset so it fits an unsigned byte. For example,
            ' 7 becomes 135, 0 becomes 128 and 50 becomes 178. The sum is done in Short, so it
            ' cannot overflow before CByte.
            FrmPrincipal.Configuracion(87) = CByte(Temp + 128)
        ElseIf BtnCTR25.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR25.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR25.Text = CStr(Temp)
            FrmPrincipal.Configuracion(88) = CByte(Temp + 128)
        ElseIf BtnCTR30.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR30.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR30.Text = CStr(Temp)
            FrmPrincipal.Configuracion(89) = CByte(Temp + 128)
        ElseIf BtnCTR35.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR35.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR35.Text = CStr(Temp)
            FrmPrincipal.Configuracion(90) = CByte(Temp + 128)
        ElseIf BtnCTR40.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR40.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR40.Text = CStr(Temp)
            FrmPrincipal.Configuracion(91) = CByte(Temp + 128)
        ElseIf BtnCTR50.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR50.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR50.Text = CStr(Temp)
            FrmPrincipal.Configuracion(92) = CByte(Temp + 128)
        ElseIf BtnCTR60.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR60.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR60.Text = CStr(Temp)
            FrmPrincipal.Configuracion(93) = CByte(Temp + 128)
        ElseIf BtnCTR70.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR70.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTR70.Text = CStr(Temp)
            FrmPrincipal.Configuracion(94) = CByte(Temp + 128)
        End If
        ' Each press sets a 3000 ms interval and starts the timer. Configuracion is already
        ' updated at this point, but ActualizoConfig only runs when Timer2 ticks.
        Timer2.Interval = 3000
        Timer2.Start()
        ' Moves focus off the pressed +/- button onto BtnSalir after every press.
        BtnSalir.Select()
    End Sub
    ''' <summary>
    ''' Mirror of BtnCTRMas_MouseDown that decrements instead. It uses the same selection order and
    ''' the same indices 87–94 for the eight pulse-duration entries.
    ''' </summary>
    Private Sub BtnCTRMenos_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTRMenos.MouseDown
        Dim Temp As Short
        If BtnCTR20.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR20.Text)
            Temp -= 1
            ' Lower clamp only. With values kept in -50..50 by both handlers, the stored byte
            ' stays within 78..178.
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR20.Text = CStr(Temp)
            ' Same +128 offset as the increment path. For example, -3 is stored as 125 and -50 as
            ' 78, so values below 128 mean negative corrections.
            FrmPrincipal.Configuracion(87) = CByte(Temp + 128)
        ElseIf BtnCTR25.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR25.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR25.Text = CStr(Temp)
            FrmPrincipal.Configuracion(88) = CByte(Temp + 128)
        ElseIf BtnCTR30.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR30.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR30.Text = CStr(Temp)
            FrmPrincipal.Configuracion(89) = CByte(Temp + 128)
        ElseIf BtnCTR35.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR35.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR35.Text = CStr(Temp)
            FrmPrincipal.Configuracion(90) = CByte(Temp + 128)
        ElseIf BtnCTR40.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR40.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR40.Text = CStr(Temp)
            FrmPrincipal.Configuracion(91) = CByte(Temp + 128)
        ElseIf BtnCTR50.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR50.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR50.Text = CStr(Temp)
            FrmPrincipal.Configuracion(92) = CByte(Temp + 128)
        ElseIf BtnCTR60.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR60.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR60.Text = CStr(Temp)
            FrmPrincipal.Configuracion(93) = CByte(Temp + 128)
        ElseIf BtnCTR70.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTR70.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTR70.Text = CStr(Temp)
            FrmPrincipal.Configuracion(94) = CByte(Temp + 128)
        End If
        Timer2.Interval = 3000
        Timer2.Start()
        BtnSalir.Select()
    End Sub
#End Region
#Region "Configuracion de Ganancia"
    ''' <summary>
    ''' Gain counterpart of the pulse-duration increment handler. It uses the same DarkBlue
    ''' selection rule, step of one and 50 ceiling, but works on the eight gain entries at indices
    ''' 95–102.
    ''' </summary>
    Private Sub BtnCTGMas_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTGMas.MouseDown
        Dim Temp As Short
        If BtnCTG0.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG0.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG0.Text = CStr(Temp)
            ' Gain values use the same +128 encoding as pulse duration. For example, a label
            ' showing 12 is stored as 140 at index 95.
            FrmPrincipal.Configuracion(95) = CByte(Temp + 128)
        ElseIf BtnCTG10.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG10.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG10.Text = CStr(Temp)
            FrmPrincipal.Configuracion(96) = CByte(Temp + 128)
        ElseIf BtnCTG20.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG20.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG20.Text = CStr(Temp)
            FrmPrincipal.Configuracion(97) = CByte(Temp + 128)
        ElseIf BtnCTG30.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG30.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG30.Text = CStr(Temp)
            FrmPrincipal.Configuracion(98) = CByte(Temp + 128)
        ElseIf BtnCTG40.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG40.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG40.Text = CStr(Temp)
            FrmPrincipal.Configuracion(99) = CByte(Temp + 128)
        ElseIf BtnCTG50.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG50.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG50.Text = CStr(Temp)
            FrmPrincipal.Configuracion(100) = CByte(Temp + 128)
        ElseIf BtnCTG60.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG60.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG60.Text = CStr(Temp)
            FrmPrincipal.Configuracion(101) = CByte(Temp + 128)
        ElseIf BtnCTG70.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG70.Text)
            Temp += 1
            If Temp > 50 Then : Temp = 50 : End If
            LblCTG70.Text = CStr(Temp)
            FrmPrincipal.Configuracion(102) = CByte(Temp + 128)
        End If
        Timer2.Interval = 3000
        Timer2.Start()
        BtnSalir.Select()
    End Sub
    ''' <summary>
    ''' Decrements the selected gain entry with a floor of -50. It writes to the same indices 95–102
    ''' as BtnCTGMas_MouseDown, so the increment and decrement handlers must stay in step on
    ''' label-to-index pairing.
    ''' </summary>
    Private Sub BtnCTGMenos_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTGMenos.MouseDown
        Dim Temp As Short
        If BtnCTG0.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG0.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG0.Text = CStr(Temp)
            ' A floor of -50 gives a stored minimum of 78; for example, -1 is stored as 127.
            FrmPrincipal.Configuracion(95) = CByte(Temp + 128)
        ElseIf BtnCTG10.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG10.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG10.Text = CStr(Temp)
            FrmPrincipal.Configuracion(96) = CByte(Temp + 128)
        ElseIf BtnCTG20.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG20.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG20.Text = CStr(Temp)
            FrmPrincipal.Configuracion(97) = CByte(Temp + 128)
        ElseIf BtnCTG30.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG30.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG30.Text = CStr(Temp)
            FrmPrincipal.Configuracion(98) = CByte(Temp + 128)
        ElseIf BtnCTG40.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG40.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG40.Text = CStr(Temp)
            FrmPrincipal.Configuracion(99) = CByte(Temp + 128)
        ElseIf BtnCTG50.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG50.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG50.Text = CStr(Temp)
            FrmPrincipal.Configuracion(100) = CByte(Temp + 128)
        ElseIf BtnCTG60.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG60.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG60.Text = CStr(Temp)
            FrmPrincipal.Configuracion(101) = CByte(Temp + 128)
        ElseIf BtnCTG70.BackColor = Color.DarkBlue Then
            Temp = CShort(LblCTG70.Text)
            Temp -= 1
            If Temp < -50 Then : Temp = -50 : End If
            LblCTG70.Text = CStr(Temp)
            FrmPrincipal.Configuracion(102) = CByte(Temp + 128)
        End If
        Timer2.Interval = 3000
        Timer2.Start()
        BtnSalir.Select()
    End Sub
#End Region
#Region "Manejo de Interfaz"
    ''' <summary>
    ''' Shared by all four handlers, so pulse and gain edits made before the tick are pushed
    ''' together by one ActualizoConfig call.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ActualizoConfig()
        ' Stopping after the call makes the timer one-shot. ActualizoConfig runs again only after
        ' another +/- press restarts it.
        Timer2.Stop()
    End Sub
#End Region
End Class
