' Toggles the visibility of two groups of temperature-correction controls, one for gas and one for
' the reducer, swaps the pressure label and its tooltip between injector and reducer wording, and
' gives each group's eight step buttons single-choice highlighting. The gas group is shown only
' when element 128 of FrmPrincipal.Identificacion exceeds 16, and otherwise both groups are hidden
' together. The show and hide routines overlap on GrpCorreccionTemp and LblCorreccionTemp, so the
' order they are called in decides what stays visible. The selected step is held only as button
' and label back colors, and every MouseDown handler resets all eight pairs in its group.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Always shows the gas temperature readout (LblTempGasN, LblTempGas), whatever the threshold
    ''' test gives; only the correction controls depend on that test.
    ''' </summary>
    Private Sub VerTempGas()
        Me.LblTempGasN.Visible = True
        Me.LblTempGas.Visible = True
        ' Strict comparison: a value of 17 shows the gas correction controls, while 16 or less
        ' takes the Else branch and hides them.
        If FrmPrincipal.Identificacion(128) > 16 Then
            ' This branch leaves the reducer controls alone, so they keep whatever visibility
            ' VerTempRed or OcultarTempRed last gave them.
            Me.GrpCorreccionTemp.Visible = True
            Me.LblCorreccionTemp.Visible = True
            Me.LblCorreccionTempGas.Visible = True
            Me.BtnCTG0.Visible = True
            Me.BtnCTG10.Visible = True
            Me.BtnCTG20.Visible = True
            Me.BtnCTG30.Visible = True
            Me.BtnCTG40.Visible = True
            Me.BtnCTG50.Visible = True
            Me.BtnCTG60.Visible = True
            Me.BtnCTG70.Visible = True
            Me.LblCTG0.Visible = True
            Me.LblCTG10.Visible = True
            Me.LblCTG20.Visible = True
            Me.LblCTG30.Visible = True
            Me.LblCTG40.Visible = True
            Me.LblCTG50.Visible = True
            Me.LblCTG60.Visible = True
            Me.LblCTG70.Visible = True
            Me.BtnCTGMas.Visible = True
            Me.BtnCTGMenos.Visible = True
        Else
            ' Hiding the shared group box and caption here undoes VerTempRed's lines that made
            ' them visible.
            Me.GrpCorreccionTemp.Visible = False
            Me.LblCorreccionTemp.Visible = False
            Me.LblCorreccionTempRed.Visible = False
            Me.BtnCTR20.Visible = False
            Me.BtnCTR25.Visible = False
            Me.BtnCTR30.Visible = False
            Me.BtnCTR35.Visible = False
            Me.BtnCTR40.Visible = False
            Me.BtnCTR50.Visible = False
            Me.BtnCTR60.Visible = False
            Me.BtnCTR70.Visible = False
            Me.LblCTR20.Visible = False
            Me.LblCTR25.Visible = False
            Me.LblCTR30.Visible = False
            Me.LblCTR35.Visible = False
            Me.LblCTR40.Visible = False
            Me.LblCTR50.Visible = False
            Me.LblCTR60.Visible = False
            Me.LblCTR70.Visible = False
            Me.BtnCTRMas.Visible = False
            Me.BtnCTRMenos.Visible = False
            Me.LblCorreccionTempGas.Visible = False
            Me.BtnCTG0.Visible = False
            Me.BtnCTG10.Visible = False
            Me.BtnCTG20.Visible = False
            Me.BtnCTG30.Visible = False
            Me.BtnCTG40.Visible = False
            Me.BtnCTG50.Visible = False
            Me.BtnCTG60.Visible = False
            Me.BtnCTG70.Visible = False
            Me.LblCTG0.Visible = False
            Me.LblCTG10.Visible = False
            Me.LblCTG20.Visible = False
            Me.LblCTG30.Visible = False
            Me.LblCTG40.Visible = False
            Me.LblCTG50.Visible = False
            Me.LblCTG60.Visible = False
            Me.LblCTG70.Visible = False
            Me.BtnCTGMas.Visible = False
            Me.BtnCTGMenos.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the reducer readout and its eight step buttons, label and +/- buttons with no
    ''' threshold check. It also turns on the shared GrpCorreccionTemp and LblCorreccionTemp, so
    ''' calling it after VerTempGas's Else branch brings the group back.
    ''' </summary>
    Private Sub VerTempRed()
        ' GrpCorreccionTemp and LblCorreccionTemp are shared with the gas controls; setting them
        ' here also matters when the gas path has hidden them.
        Me.GrpCorreccionTemp.Visible = True
        Me.LblCorreccionTemp.Visible = True
        Me.LblTempRedN.Visible = True
        Me.LblTempRed.Visible = True
        Me.LblCorreccionTempRed.Visible = True
        Me.BtnCTR20.Visible = True
        Me.BtnCTR25.Visible = True
        Me.BtnCTR30.Visible = True
        Me.BtnCTR35.Visible = True
        Me.BtnCTR40.Visible = True
        Me.BtnCTR50.Visible = True
        Me.BtnCTR60.Visible = True
        Me.BtnCTR70.Visible = True
        Me.LblCTR20.Visible = True
        Me.LblCTR25.Visible = True
        Me.LblCTR30.Visible = True
        Me.LblCTR35.Visible = True
        Me.LblCTR40.Visible = True
        Me.LblCTR50.Visible = True
        Me.LblCTR60.Visible = True
        Me.LblCTR70.Visible = True
        Me.BtnCTRMas.Visible = True
        Me.BtnCTRMenos.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the gas readout and gas correction controls but leaves GrpCorreccionTemp and
    ''' LblCorreccionTemp as they are, so the shared group stays on screen when the reducer controls
    ''' are still in use.
    ''' </summary>
    Private Sub OcultarTempGas()
        Me.LblTempGasN.Visible = False
        Me.LblTempGas.Visible = False
        ' The same controls the Else branch of VerTempGas hides, apart from the readout labels
        ' hidden just above; a new gas step must be added to both places and to VerTempGas's True
        ' branch.
        Me.LblCorreccionTempGas.Visible = False
        Me.BtnCTG0.Visible = False
        Me.BtnCTG10.Visible = False
        Me.BtnCTG20.Visible = False
        Me.BtnCTG30.Visible = False
        Me.BtnCTG40.Visible = False
        Me.BtnCTG50.Visible = False
        Me.BtnCTG60.Visible = False
        Me.BtnCTG70.Visible = False
        Me.LblCTG0.Visible = False
        Me.LblCTG10.Visible = False
        Me.LblCTG20.Visible = False
        Me.LblCTG30.Visible = False
        Me.LblCTG40.Visible = False
        Me.LblCTG50.Visible = False
        Me.LblCTG60.Visible = False
        Me.LblCTG70.Visible = False
        Me.BtnCTGMas.Visible = False
        Me.BtnCTGMenos.Visible = False
    End Sub
    ''' <summary>
    ''' Hides the reducer controls and also the shared GrpCorreccionTemp and LblCorreccionTemp. If
    ''' the gas controls are meant to stay visible, call VerTempGas after this, not before.
    ''' </summary>
    Private Sub OcultarTempRed()
        ' Hiding the shared group here affects the gas controls too: after VerTempGas shows them,
        ' this line hides the box they share.
        Me.GrpCorreccionTemp.Visible = False
        Me.LblCorreccionTemp.Visible = False
        Me.LblTempRedN.Visible = False
        Me.LblTempRed.Visible = False
        Me.LblCorreccionTempRed.Visible = False
        Me.BtnCTR20.Visible = False
        Me.BtnCTR25.Visible = False
        Me.BtnCTR30.Visible = False
        Me.BtnCTR35.Visible = False
        Me.BtnCTR40.Visible = False
        Me.BtnCTR50.Visible = False
        Me.BtnCTR60.Visible = False
        Me.BtnCTR70.Visible = False
        Me.LblCTR20.Visible = False
        Me.LblCTR25.Visible = False
        Me.LblCTR30.Visible = False
        Me.LblCTR35.Visible = False
        Me.LblCTR40.Visible = False
        Me.LblCTR50.Visible = False
        Me.LblCTR60.Visible = False
        Me.LblCTR70.Visible = False
        Me.BtnCTRMas.Visible = False
        Me.BtnCTRMenos.Visible = False
    End Sub

    ''' <summary>
    ''' One ToolTip instance serves LblPresGasN. Each SetToolTip call replaces that control's
    ''' previous text, so switching between injector and reducer wording never stacks two tips.
    ''' </summary>
    Private TTLblPresGasN As New ToolTip

    ''' <summary>
    ''' Sets LblPresGasN and its tooltip to the injector reading. It shares the label and tooltip
    ''' with MostrarPresionReductor, so whichever of the two ran last decides what the user sees.
    ''' </summary>
    Private Sub MostrarPresionInyectores()
        Me.LblPresGasN.Text = "Pres. Iny. [bar]"
        ' ControlChars.CrLf splits the tooltip text over two lines.
        Me.TTLblPresGasN.SetToolTip(Me.LblPresGasN, "Presión en los Inyectores," & ControlChars.CrLf & "expresada en Bar relativos.")
    End Sub

    ''' <summary>
    ''' Counterpart of MostrarPresionInyectores, writing the same label and the same tooltip with
    ''' reducer wording.
    ''' </summary>
    Private Sub MostrarPresionReductor()
        Me.LblPresGasN.Text = "Pres. Red. [bar]"
        Me.TTLblPresGasN.SetToolTip(Me.LblPresGasN, "Presión en el reductor de presión," & ControlChars.CrLf & "expresada en Bar relativos.")
    End Sub

    ''' <summary>
    ''' Changing the EV2 output selection reapplies the form's options and configuration as soon as
    ''' the user picks a new entry.
    ''' </summary>
    Private Sub CBSalidaEV2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSalidaEV2.SelectedIndexChanged
        ' SelectedIndexChanged can also fire while the combo box is being filled or set during
        ' form loading. The FormInstalacionCargado flag skips the updates until loading has
        ' finished.
        If Me.FormInstalacionCargado = True Then
            ' The general options are updated first and the configuration second, in that fixed
            ' order, on each real change of selection.
            Me.ActualizoOpcionesGrales()
            Me.ActualizoConfig()
            ' Moves focus to BtnTecla, so the combo box no longer holds keyboard focus after the
            ' change has been applied.
            Me.BtnTecla.Select()
        End If
    End Sub

    ''' <summary>
    ''' Makes BtnCTR20 the selected reducer step. The pressed button turns DarkBlue and the other
    ''' seven turn RGB(44,44,44). Its label turns that same gray and the other labels turn black.
    ''' The eight reducer handlers differ only in which pair gets the selected colors.
    ''' </summary>
    Private Sub BtnCTR20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR20.MouseDown
        ' MouseDown fires when any mouse button is pressed, before release, so the highlight
        ' changes even if the click is never completed.
        Me.BtnCTR20.BackColor = Color.DarkBlue
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        ' The selected pair inverts the colors: the label under the chosen button takes the
        ' unselected button gray, while every other label goes back to black.
        Me.LblCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern for 25. For example, pressing BtnCTR25 after BtnCTR20 turns BtnCTR20 back to
    ''' gray and LblCTR20 back to black, because every handler resets all eight pairs and not just
    ''' the previous choice.
    ''' </summary>
    Private Sub BtnCTR25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR25.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.DarkBlue
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTR30 and LblCTR30 as the selected pair.
    ''' </summary>
    Private Sub BtnCTR30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR30.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.DarkBlue
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTR35 and LblCTR35 as the selected pair. Steps go 20, 25, 30, 35, then
    ''' 40, 50, 60, 70, following the control names.
    ''' </summary>
    Private Sub BtnCTR35_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR35.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.DarkBlue
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTR40 and LblCTR40 as the selected pair.
    ''' </summary>
    Private Sub BtnCTR40_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR40.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.DarkBlue
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTR50 and LblCTR50 as the selected pair.
    ''' </summary>
    Private Sub BtnCTR50_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR50.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.DarkBlue
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTR60 and LblCTR60 as the selected pair.
    ''' </summary>
    Private Sub BtnCTR60_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR60.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.DarkBlue
        Me.BtnCTR70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTR70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTR70 as the last step. If a step is added to the reducer group, every
    ''' one of these handlers must reset its new button and label too, or an old highlight will
    ''' linger.
    ''' </summary>
    Private Sub BtnCTR70_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTR70.MouseDown
        Me.BtnCTR20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR25.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR35.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTR70.BackColor = Color.DarkBlue
        Me.LblCTR20.BackColor = Color.Black
        Me.LblCTR25.BackColor = Color.Black
        Me.LblCTR30.BackColor = Color.Black
        Me.LblCTR35.BackColor = Color.Black
        Me.LblCTR40.BackColor = Color.Black
        Me.LblCTR50.BackColor = Color.Black
        Me.LblCTR60.BackColor = Color.Black
        Me.LblCTR70.BackColor = Color.FromArgb(44, 44, 44)
    End Sub

    ''' <summary>
    ''' Gas-group version of the single-choice highlight. BtnCTG0 turns DarkBlue and its label turns
    ''' RGB(44,44,44), while the other seven buttons turn gray and their labels black. The gas
    ''' handlers work apart from the reducer ones, so each group keeps its own highlighted step.
    ''' </summary>
    Private Sub BtnCTG0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG0.MouseDown
        ' Only colors change here; no correction value is stored, so anything reading the chosen
        ' gas step has to get it from these back colors or from another place.
        Me.BtnCTG0.BackColor = Color.DarkBlue
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        ' The gas labels use the same inverted coloring as the reducer ones: the selected label
        ' takes the unselected button gray.
        Me.LblCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG10 and LblCTG10 as the selected pair.
    ''' </summary>
    Private Sub BtnCTG10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG10.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.DarkBlue
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG20 and LblCTG20 as the selected pair. Gas steps go from 0 to 70 in
    ''' tens, eight in all.
    ''' </summary>
    Private Sub BtnCTG20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG20.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.DarkBlue
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG30 and LblCTG30 as the selected pair.
    ''' </summary>
    Private Sub BtnCTG30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG30.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.DarkBlue
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG40 and LblCTG40 as the selected pair.
    ''' </summary>
    Private Sub BtnCTG40_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG40.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.DarkBlue
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG50 and LblCTG50 as the selected pair.
    ''' </summary>
    Private Sub BtnCTG50_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG50.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.DarkBlue
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG60 and LblCTG60 as the selected pair.
    ''' </summary>
    Private Sub BtnCTG60_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG60.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.DarkBlue
        Me.BtnCTG70.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.LblCTG70.BackColor = Color.Black
    End Sub
    ''' <summary>
    ''' Same pattern with BtnCTG70 as the last gas step. A new gas step must be reset in all eight
    ''' gas handlers and added to VerTempGas and OcultarTempGas.
    ''' </summary>
    Private Sub BtnCTG70_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCTG70.MouseDown
        Me.BtnCTG0.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG10.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG20.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG30.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG40.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG50.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG60.BackColor = Color.FromArgb(44, 44, 44)
        Me.BtnCTG70.BackColor = Color.DarkBlue
        Me.LblCTG0.BackColor = Color.Black
        Me.LblCTG10.BackColor = Color.Black
        Me.LblCTG20.BackColor = Color.Black
        Me.LblCTG30.BackColor = Color.Black
        Me.LblCTG40.BackColor = Color.Black
        Me.LblCTG50.BackColor = Color.Black
        Me.LblCTG60.BackColor = Color.Black
        Me.LblCTG70.BackColor = Color.FromArgb(44, 44, 44)
    End Sub

End Class
