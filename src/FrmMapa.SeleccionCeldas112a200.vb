Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

#Region "Menu Contextual"


#End Region

    ''' <summary>
    ''' Every handler from TextBox112 to TextBox200 has this same three-step body, so a change to
    ''' one needs the same change in all 89. The click does not depend on value-entry mode: it
    ''' always highlights the cell, adds it and calls MostrarGrupoValores.
    ''' </summary>
    Private Sub TextBox112_Click(sender As Object, e As EventArgs) Handles TextBox112.Click
        ' SlateGray here and Black in TLPMapa_MouseDown work as a pair. The reset writes Black
        ' instead of reading back a saved color, so a new highlight color needs no change there,
        ' but a different "cleared" color has to be set in that loop, not here.
        TextBox112.BackColor = Color.SlateGray
        ' Collection.Add with no key accepts repeats. Clicking the same cell twice stores it
        ' twice, so Seleccion.Count counts clicks rather than distinct cells. Nothing in these
        ' click handlers removes a cell, so the selection keeps growing until a press on the panel
        ' clears it.
        Seleccion.Add(TextBox112)
        ' The call comes after Add, so any read of Seleccion inside MostrarGrupoValores already
        ' includes this cell. For example, on the first click after a panel press has cleared the
        ' list, Count goes from 0 to 1 before MostrarGrupoValores runs.
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to the TextBox113 field's Click event. The body names
    ''' TextBox113 directly rather than using sender, so copying a handler for another cell means
    ''' changing the control name in the Handles clause and in both statements.
    ''' </summary>
    Private Sub TextBox113_Click(sender As Object, e As EventArgs) Handles TextBox113.Click
        TextBox113.BackColor = Color.SlateGray
        Seleccion.Add(TextBox113)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox114_Click(sender As Object, e As EventArgs) Handles TextBox114.Click
        ' Click is raised when the button is released over the TextBox, after MouseDown and
        ' MouseUp, so a cell lights up on release. BtnValoresEsc and BtnValoresEnter below act on
        ' press instead.
        TextBox114.BackColor = Color.SlateGray
        Seleccion.Add(TextBox114)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox115_Click(sender As Object, e As EventArgs) Handles TextBox115.Click
        TextBox115.BackColor = Color.SlateGray
        Seleccion.Add(TextBox115)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox116_Click(sender As Object, e As EventArgs) Handles TextBox116.Click
        TextBox116.BackColor = Color.SlateGray
        ' Only a pointer click reaches this code. Moving into the cell with Tab gives it focus but
        ' raises no Click, so keyboard navigation alone never highlights or adds a cell.
        Seleccion.Add(TextBox116)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox117_Click(sender As Object, e As EventArgs) Handles TextBox117.Click
        TextBox117.BackColor = Color.SlateGray
        Seleccion.Add(TextBox117)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox118_Click(sender As Object, e As EventArgs) Handles TextBox118.Click
        TextBox118.BackColor = Color.SlateGray
        Seleccion.Add(TextBox118)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox119_Click(sender As Object, e As EventArgs) Handles TextBox119.Click
        TextBox119.BackColor = Color.SlateGray
        Seleccion.Add(TextBox119)
        ' Seleccion receives the TextBox object itself, a reference type, so the recolor loop in
        ' TLPMapa_MouseDown changes these same on-screen controls through the stored entries.
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox120_Click(sender As Object, e As EventArgs) Handles TextBox120.Click
        TextBox120.BackColor = Color.SlateGray
        Seleccion.Add(TextBox120)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox121_Click(sender As Object, e As EventArgs) Handles TextBox121.Click
        TextBox121.BackColor = Color.SlateGray
        Seleccion.Add(TextBox121)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox122_Click(sender As Object, e As EventArgs) Handles TextBox122.Click
        TextBox122.BackColor = Color.SlateGray
        Seleccion.Add(TextBox122)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox123_Click(sender As Object, e As EventArgs) Handles TextBox123.Click
        TextBox123.BackColor = Color.SlateGray
        Seleccion.Add(TextBox123)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox124_Click(sender As Object, e As EventArgs) Handles TextBox124.Click
        TextBox124.BackColor = Color.SlateGray
        Seleccion.Add(TextBox124)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox125_Click(sender As Object, e As EventArgs) Handles TextBox125.Click
        TextBox125.BackColor = Color.SlateGray
        Seleccion.Add(TextBox125)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox126_Click(sender As Object, e As EventArgs) Handles TextBox126.Click
        TextBox126.BackColor = Color.SlateGray
        Seleccion.Add(TextBox126)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox127_Click(sender As Object, e As EventArgs) Handles TextBox127.Click
        TextBox127.BackColor = Color.SlateGray
        Seleccion.Add(TextBox127)
        ' A click also gives this TextBox keyboard focus, and nothing here moves focus away. Keys
        ' typed next go to the cell's own key events, not to GrpOpciones_KeyDown, until focus
        ' reaches GrpOpciones.
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox128_Click(sender As Object, e As EventArgs) Handles TextBox128.Click
        TextBox128.BackColor = Color.SlateGray
        Seleccion.Add(TextBox128)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox129_Click(sender As Object, e As EventArgs) Handles TextBox129.Click
        TextBox129.BackColor = Color.SlateGray
        Seleccion.Add(TextBox129)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox130_Click(sender As Object, e As EventArgs) Handles TextBox130.Click
        TextBox130.BackColor = Color.SlateGray
        Seleccion.Add(TextBox130)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox131_Click(sender As Object, e As EventArgs) Handles TextBox131.Click
        TextBox131.BackColor = Color.SlateGray
        Seleccion.Add(TextBox131)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox132_Click(sender As Object, e As EventArgs) Handles TextBox132.Click
        TextBox132.BackColor = Color.SlateGray
        Seleccion.Add(TextBox132)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox133_Click(sender As Object, e As EventArgs) Handles TextBox133.Click
        TextBox133.BackColor = Color.SlateGray
        Seleccion.Add(TextBox133)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox134_Click(sender As Object, e As EventArgs) Handles TextBox134.Click
        TextBox134.BackColor = Color.SlateGray
        Seleccion.Add(TextBox134)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox135_Click(sender As Object, e As EventArgs) Handles TextBox135.Click
        TextBox135.BackColor = Color.SlateGray
        Seleccion.Add(TextBox135)
        ' MostrarGrupoValores runs once per click, repeats included, and there is no batching.
        ' Clicking five cells in a row calls it five times, and each call sees one more entry than
        ' the last.
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox136_Click(sender As Object, e As EventArgs) Handles TextBox136.Click
        TextBox136.BackColor = Color.SlateGray
        Seleccion.Add(TextBox136)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox137_Click(sender As Object, e As EventArgs) Handles TextBox137.Click
        TextBox137.BackColor = Color.SlateGray
        Seleccion.Add(TextBox137)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox138_Click(sender As Object, e As EventArgs) Handles TextBox138.Click
        TextBox138.BackColor = Color.SlateGray
        Seleccion.Add(TextBox138)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox139_Click(sender As Object, e As EventArgs) Handles TextBox139.Click
        TextBox139.BackColor = Color.SlateGray
        Seleccion.Add(TextBox139)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox140_Click(sender As Object, e As EventArgs) Handles TextBox140.Click
        TextBox140.BackColor = Color.SlateGray
        Seleccion.Add(TextBox140)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox141_Click(sender As Object, e As EventArgs) Handles TextBox141.Click
        TextBox141.BackColor = Color.SlateGray
        Seleccion.Add(TextBox141)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox142_Click(sender As Object, e As EventArgs) Handles TextBox142.Click
        ' Entries sit in Seleccion in click order, not cell-number order. Clicking TextBox200 and
        ' then TextBox112 puts TextBox200 first, and the recolor loop later visits them in that
        ' same order.
        TextBox142.BackColor = Color.SlateGray
        Seleccion.Add(TextBox142)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox143_Click(sender As Object, e As EventArgs) Handles TextBox143.Click
        TextBox143.BackColor = Color.SlateGray
        Seleccion.Add(TextBox143)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox144_Click(sender As Object, e As EventArgs) Handles TextBox144.Click
        TextBox144.BackColor = Color.SlateGray
        Seleccion.Add(TextBox144)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox145_Click(sender As Object, e As EventArgs) Handles TextBox145.Click
        TextBox145.BackColor = Color.SlateGray
        Seleccion.Add(TextBox145)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox146_Click(sender As Object, e As EventArgs) Handles TextBox146.Click
        TextBox146.BackColor = Color.SlateGray
        Seleccion.Add(TextBox146)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox147_Click(sender As Object, e As EventArgs) Handles TextBox147.Click
        TextBox147.BackColor = Color.SlateGray
        Seleccion.Add(TextBox147)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox148_Click(sender As Object, e As EventArgs) Handles TextBox148.Click
        TextBox148.BackColor = Color.SlateGray
        Seleccion.Add(TextBox148)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox149_Click(sender As Object, e As EventArgs) Handles TextBox149.Click
        TextBox149.BackColor = Color.SlateGray
        Seleccion.Add(TextBox149)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox150_Click(sender As Object, e As EventArgs) Handles TextBox150.Click
        TextBox150.BackColor = Color.SlateGray
        ' Worked example: clicks on TextBox150, TextBox151 and TextBox150 leave three entries
        ' covering two distinct cells, with TextBox150 first and third. Seleccion.Count is then 3,
        ' and a later panel press sets TextBox150 to Black twice.
        Seleccion.Add(TextBox150)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox151_Click(sender As Object, e As EventArgs) Handles TextBox151.Click
        TextBox151.BackColor = Color.SlateGray
        Seleccion.Add(TextBox151)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox152_Click(sender As Object, e As EventArgs) Handles TextBox152.Click
        TextBox152.BackColor = Color.SlateGray
        Seleccion.Add(TextBox152)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox153_Click(sender As Object, e As EventArgs) Handles TextBox153.Click
        TextBox153.BackColor = Color.SlateGray
        Seleccion.Add(TextBox153)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox154_Click(sender As Object, e As EventArgs) Handles TextBox154.Click
        TextBox154.BackColor = Color.SlateGray
        Seleccion.Add(TextBox154)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox155_Click(sender As Object, e As EventArgs) Handles TextBox155.Click
        TextBox155.BackColor = Color.SlateGray
        Seleccion.Add(TextBox155)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox156_Click(sender As Object, e As EventArgs) Handles TextBox156.Click
        TextBox156.BackColor = Color.SlateGray
        Seleccion.Add(TextBox156)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox157_Click(sender As Object, e As EventArgs) Handles TextBox157.Click
        TextBox157.BackColor = Color.SlateGray
        Seleccion.Add(TextBox157)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox158_Click(sender As Object, e As EventArgs) Handles TextBox158.Click
        TextBox158.BackColor = Color.SlateGray
        Seleccion.Add(TextBox158)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox159_Click(sender As Object, e As EventArgs) Handles TextBox159.Click
        TextBox159.BackColor = Color.SlateGray
        Seleccion.Add(TextBox159)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox160_Click(sender As Object, e As EventArgs) Handles TextBox160.Click
        TextBox160.BackColor = Color.SlateGray
        Seleccion.Add(TextBox160)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox161_Click(sender As Object, e As EventArgs) Handles TextBox161.Click
        TextBox161.BackColor = Color.SlateGray
        Seleccion.Add(TextBox161)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox162_Click(sender As Object, e As EventArgs) Handles TextBox162.Click
        TextBox162.BackColor = Color.SlateGray
        Seleccion.Add(TextBox162)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox163_Click(sender As Object, e As EventArgs) Handles TextBox163.Click
        TextBox163.BackColor = Color.SlateGray
        Seleccion.Add(TextBox163)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox164_Click(sender As Object, e As EventArgs) Handles TextBox164.Click
        TextBox164.BackColor = Color.SlateGray
        Seleccion.Add(TextBox164)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox165_Click(sender As Object, e As EventArgs) Handles TextBox165.Click
        TextBox165.BackColor = Color.SlateGray
        Seleccion.Add(TextBox165)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox166_Click(sender As Object, e As EventArgs) Handles TextBox166.Click
        TextBox166.BackColor = Color.SlateGray
        Seleccion.Add(TextBox166)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox167_Click(sender As Object, e As EventArgs) Handles TextBox167.Click
        TextBox167.BackColor = Color.SlateGray
        Seleccion.Add(TextBox167)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox168_Click(sender As Object, e As EventArgs) Handles TextBox168.Click
        TextBox168.BackColor = Color.SlateGray
        Seleccion.Add(TextBox168)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox169_Click(sender As Object, e As EventArgs) Handles TextBox169.Click
        TextBox169.BackColor = Color.SlateGray
        Seleccion.Add(TextBox169)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox170_Click(sender As Object, e As EventArgs) Handles TextBox170.Click
        TextBox170.BackColor = Color.SlateGray
        Seleccion.Add(TextBox170)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox171_Click(sender As Object, e As EventArgs) Handles TextBox171.Click
        TextBox171.BackColor = Color.SlateGray
        Seleccion.Add(TextBox171)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox172_Click(sender As Object, e As EventArgs) Handles TextBox172.Click
        TextBox172.BackColor = Color.SlateGray
        Seleccion.Add(TextBox172)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox173_Click(sender As Object, e As EventArgs) Handles TextBox173.Click
        TextBox173.BackColor = Color.SlateGray
        Seleccion.Add(TextBox173)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox174_Click(sender As Object, e As EventArgs) Handles TextBox174.Click
        TextBox174.BackColor = Color.SlateGray
        Seleccion.Add(TextBox174)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox175_Click(sender As Object, e As EventArgs) Handles TextBox175.Click
        TextBox175.BackColor = Color.SlateGray
        Seleccion.Add(TextBox175)
        ' While LblValoresTecla is visible, a press on the panel also leaves Seleccion untouched.
        ' In that state, clicks across many cells all accumulate, and nothing in this code empties
        ' the list until the label is hidden and the panel is pressed again.
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox176_Click(sender As Object, e As EventArgs) Handles TextBox176.Click
        TextBox176.BackColor = Color.SlateGray
        Seleccion.Add(TextBox176)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox177_Click(sender As Object, e As EventArgs) Handles TextBox177.Click
        TextBox177.BackColor = Color.SlateGray
        Seleccion.Add(TextBox177)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox178_Click(sender As Object, e As EventArgs) Handles TextBox178.Click
        TextBox178.BackColor = Color.SlateGray
        Seleccion.Add(TextBox178)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox179_Click(sender As Object, e As EventArgs) Handles TextBox179.Click
        TextBox179.BackColor = Color.SlateGray
        Seleccion.Add(TextBox179)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox180_Click(sender As Object, e As EventArgs) Handles TextBox180.Click
        TextBox180.BackColor = Color.SlateGray
        Seleccion.Add(TextBox180)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox181_Click(sender As Object, e As EventArgs) Handles TextBox181.Click
        TextBox181.BackColor = Color.SlateGray
        Seleccion.Add(TextBox181)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox182_Click(sender As Object, e As EventArgs) Handles TextBox182.Click
        TextBox182.BackColor = Color.SlateGray
        Seleccion.Add(TextBox182)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox183_Click(sender As Object, e As EventArgs) Handles TextBox183.Click
        TextBox183.BackColor = Color.SlateGray
        Seleccion.Add(TextBox183)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox184_Click(sender As Object, e As EventArgs) Handles TextBox184.Click
        TextBox184.BackColor = Color.SlateGray
        Seleccion.Add(TextBox184)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox185_Click(sender As Object, e As EventArgs) Handles TextBox185.Click
        TextBox185.BackColor = Color.SlateGray
        Seleccion.Add(TextBox185)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox186_Click(sender As Object, e As EventArgs) Handles TextBox186.Click
        TextBox186.BackColor = Color.SlateGray
        Seleccion.Add(TextBox186)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox187_Click(sender As Object, e As EventArgs) Handles TextBox187.Click
        TextBox187.BackColor = Color.SlateGray
        Seleccion.Add(TextBox187)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox188_Click(sender As Object, e As EventArgs) Handles TextBox188.Click
        TextBox188.BackColor = Color.SlateGray
        Seleccion.Add(TextBox188)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox189_Click(sender As Object, e As EventArgs) Handles TextBox189.Click
        TextBox189.BackColor = Color.SlateGray
        Seleccion.Add(TextBox189)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox190_Click(sender As Object, e As EventArgs) Handles TextBox190.Click
        TextBox190.BackColor = Color.SlateGray
        Seleccion.Add(TextBox190)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox191_Click(sender As Object, e As EventArgs) Handles TextBox191.Click
        TextBox191.BackColor = Color.SlateGray
        Seleccion.Add(TextBox191)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox192_Click(sender As Object, e As EventArgs) Handles TextBox192.Click
        ' Clicking a cell that is already SlateGray makes no visible change, yet it still adds
        ' another entry and calls MostrarGrupoValores. The screen alone cannot show how many times
        ' a cell was counted.
        TextBox192.BackColor = Color.SlateGray
        Seleccion.Add(TextBox192)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox193_Click(sender As Object, e As EventArgs) Handles TextBox193.Click
        TextBox193.BackColor = Color.SlateGray
        Seleccion.Add(TextBox193)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox194_Click(sender As Object, e As EventArgs) Handles TextBox194.Click
        TextBox194.BackColor = Color.SlateGray
        Seleccion.Add(TextBox194)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox195_Click(sender As Object, e As EventArgs) Handles TextBox195.Click
        TextBox195.BackColor = Color.SlateGray
        Seleccion.Add(TextBox195)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox196_Click(sender As Object, e As EventArgs) Handles TextBox196.Click
        TextBox196.BackColor = Color.SlateGray
        Seleccion.Add(TextBox196)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox197_Click(sender As Object, e As EventArgs) Handles TextBox197.Click
        TextBox197.BackColor = Color.SlateGray
        Seleccion.Add(TextBox197)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox198_Click(sender As Object, e As EventArgs) Handles TextBox198.Click
        TextBox198.BackColor = Color.SlateGray
        Seleccion.Add(TextBox198)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox199_Click(sender As Object, e As EventArgs) Handles TextBox199.Click
        TextBox199.BackColor = Color.SlateGray
        Seleccion.Add(TextBox199)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox200_Click(sender As Object, e As EventArgs) Handles TextBox200.Click
        TextBox200.BackColor = Color.SlateGray
        Seleccion.Add(TextBox200)
        ' All three steps run on the UI thread inside the Click event. Until MostrarGrupoValores
        ' returns, the form handles no further clicks or repaints, so slow work placed there
        ' delays every cell selection.
        MostrarGrupoValores()
    End Sub

#Region "Botones del Mapa"

    ''' <summary>
    ''' MouseDown fires on press, before release, and for any mouse button. Keyboard activation of
    ''' the button (Space or Enter while it has focus) raises Click, not MouseDown, so it does not
    ''' reach LimpiarMapa through this handler.
    ''' </summary>
    Private Sub BtnValoresEsc_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnValoresEsc.MouseDown
        ' The call happens as soon as any button is pressed over BtnValoresEsc. Dragging off
        ' before release does not cancel it, and two quick presses run LimpiarMapa twice, because
        ' each press raises its own MouseDown.
        Call LimpiarMapa()
    End Sub

    ''' <summary>
    ''' This has the same press-time behavior as BtnValoresEsc. Any mouse button accepts, and
    ''' keyboard activation of the button does not call AceptarValores here.
    ''' </summary>
    Private Sub BtnValoresEnter_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnValoresEnter.MouseDown
        ' Each press runs AceptarValores immediately, so a double-click accepts twice. Releasing
        ' the mouse away from the button does not undo the call, because the work is already done
        ' at press time.
        Call AceptarValores()
    End Sub

    ''' <summary>
    ''' e.KeyCode carries the key without its modifier flags. Shift, Ctrl or Alt combinations
    ''' therefore reach TeclaRapida as the bare key.
    ''' </summary>
    Private Sub GrpOpciones_KeyDown(sender As Object, e As KeyEventArgs) Handles GrpOpciones.KeyDown
        ' Holding a key down repeats KeyDown, so TeclaRapida runs once per auto-repeat. e.Handled
        ' is never set, so the key still reaches the control's normal processing after TeclaRapida
        ' returns.
        Dim ElteclaEs As Keys = e.KeyCode
        ' TeclaRapida gets only the Keys value, not the event arguments. It therefore cannot mark
        ' the key handled or suppress it, and any such choice would have to be made here, after
        ' the call.
        Call TeclaRapida(ElteclaEs)
    End Sub

#End Region

    ''' <summary>
    ''' A click on a cell TextBox raises only that TextBox's events, because WinForms mouse events
    ''' do not bubble to the parent. This handler therefore runs only for presses on the panel's own
    ''' surface, such as the gaps between cells. It fires for every mouse button, so a right or
    ''' middle press also moves SelIni and may clear the selection.
    ''' </summary>
    Private Sub TLPMapa_MouseDown(sender As Object, e As MouseEventArgs) Handles TLPMapa.MouseDown
        'Determinamos la fila y Columna de inicio de la selección
        SelIni = Me.PointToClient(MousePosition) - OrigenMatriz

        ' Worked example: a cursor at form client (140, 90) with OrigenMatriz at (100, 50) gives
        ' (40, 40) above and (21, 19) after these two lines. A press at (110, 60) gives (-9, -11),
        ' which the next lines raise to (0, 0).
        SelIni.X -= 19
        ' MousePosition is read when the handler runs and is in screen coordinates, which
        ' PointToClient converts to the form's client area, not TLPMapa's. SelIni has to stay a
        ' field for these member assignments to compile, because as a property its Point value
        ' could not be changed member by member.
        SelIni.Y -= 21

        ' X is only held at 0 or more. Y is held in the range 0 to AnchoMatriz.Y.
        If SelIni.X < 0 Then SelIni.X = 0
        ' Worked example: with AnchoMatriz.Y at 8, a press that works out to (300, 12) becomes
        ' (300, 8). Y is pulled down to the limit on the next line, while X stays at 300 because
        ' no upper check applies to it.
        If SelIni.Y < 0 Then SelIni.Y = 0
        ' The low check runs before this high check, so the high check has the last word. If
        ' AnchoMatriz.Y were negative, any press would leave SelIni.Y at that negative value, not
        ' at 0.
        If SelIni.Y > AnchoMatriz.Y Then SelIni.Y = AnchoMatriz.Y
        'Si no estamos en modo selccion las selecciones se limpiaran conforme se den click en distintas areas
        If LblValoresTecla.Visible = False Then
            ' Cells are recolored before Clear because after Clear, Seleccion no longer says which
            ' cells to reset. Each entry is read late-bound, so Seleccion must hold only objects
            ' that have a BackColor. A cell stored twice is simply recolored twice.
            For Each Celda In Seleccion
                ' A cleared cell becomes Black whatever color it had before it was highlighted, so
                ' cells that start in another color do not get it back.
                Celda.BackColor = Color.Black
            Next
            ' After Clear, Count is 0 and the next cell click starts a new list. SelIni has
            ' already been updated above, whether or not this branch runs, so a press in selection
            ' mode still moves the start point without clearing anything.
            Seleccion.Clear()
        End If
    End Sub

End Class
