Imports System.Threading.Thread
Imports System.Resources


Partial Public Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Papa holds the box most recently pressed with the mouse. It stays set after the handler
    ''' returns and is replaced on each later click. It is declared As Object, so calls through it
    ''' and through sender are late bound and resolved at run time, which needs Option Strict Off.
    ''' </summary>
    Dim Papa As Object

#Region "Eventos Entrada de datos por TEXTBOX "
    ''' <summary>
    ''' MouseDown is raised for any button, left or right, and on press rather than release. The
    ''' bits shown therefore come from the box text as it stands at the moment of the press.
    ''' </summary>
    Private Sub MTB31_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB31.MouseDown
        ' Papa is set before TestBits is called, so both the box passed in and any later use of
        ' Papa refer to this box. Empty or non-numeric text is passed on unchanged, since this
        ' handler makes no check of its own.
        Papa = sender
        ' sender.Text is resolved by late binding, so a sender without a Text member fails only
        ' when the press happens, with a MissingMemberException instead of a compile error. The
        ' text is read once before TestBits starts, so TestBits gets that string while Papa still
        ' refers to the live box.
        TestBits(sender.Text, Papa)
    End Sub
    ''' <summary>
    ''' KeyDown runs before the typed character reaches the box. It runs again on each auto-repeat
    ''' while a key is held down.
    ''' </summary>
    Private Sub MTB32_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB32.KeyDown
        ' Only KeyCode is passed, so modifier keys are dropped and Shift+1 arrives as D1, the same
        ' as a plain 1. Because e itself is not passed, TestInput cannot set e.Handled or
        ' e.SuppressKeyPress for this key.
        TestInput(sender, e.KeyCode)
    End Sub
    ''' <summary>
    ''' Each numbered box follows the same pattern: its MouseDown handler shows the bits and its
    ''' KeyDown handler checks the input. A new box needs both handlers, each with a matching
    ''' Handles clause, to behave like the others.
    ''' </summary>
    Private Sub MTB32_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB32.MouseDown
        ' A double click delivers two MouseDown events, so Papa is assigned and TestBits runs
        ' twice for it; these handlers never look at e.Clicks to tell the two presses apart.
        Papa = sender
        ' Both arguments describe the same box: sender.Text supplies its current text and Papa the
        ' box object itself, so TestBits has both the value and the control that holds it.
        TestBits(sender.Text, Papa)
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, connects this routine to the event. The name plays
    ''' no part in the wiring, but the clause must name an existing WithEvents field of the form.
    ''' </summary>
    Private Sub MTB33_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB33.KeyDown
        ' KeyCode separates the two digit rows: the top-row 5 arrives as Keys.D5 (53) and the
        ' keypad 5 as Keys.NumPad5 (101), so TestInput sees different values for the same digit.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB33_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB33.MouseDown
        ' e.Button is not consulted, so a right-button press updates Papa and calls TestBits
        ' exactly as a left press does.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB34_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB34.KeyDown
        ' KeyCode strips the modifier bits from KeyData: Ctrl+C has KeyData Keys.C Or
        ' Keys.Control, 67 + 131072 = 131139, but KeyCode is 67, the same as a plain C.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB34_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB34.MouseDown
        ' The body reads sender rather than a named box, so it is identical across boxes and can
        ' be copied unchanged; only the Handles clause ties it to one box.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB35_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB35.KeyDown
        ' Keys with no character still raise KeyDown: Backspace arrives as Keys.Back (8) and
        ' Delete as Keys.Delete (46), so TestInput is called for editing keys as well as for
        ' digits.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB35_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB35.MouseDown
        ' Papa is overwritten without being cleared, so between clicks it keeps pointing at the
        ' last box pressed even after focus moves elsewhere by Tab or by typing.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB36_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB36.KeyDown
        ' Holding a key calls TestInput once per auto-repeat, so a held 7 that repeats five times
        ' yields five calls, each made before its character reaches the box.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB36_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB36.MouseDown
        Papa = sender
        ' The handler runs on the form's UI thread, so the box neither repaints nor takes further
        ' input until TestBits returns.
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB37_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB37.KeyDown
        ' Text inserted with the context-menu Paste raises no KeyDown, so it never passes through
        ' this handler; Ctrl+V does, but TestInput then receives Keys.V (86), not the pasted text.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB37.MouseDown
        Papa = sender
        ' With Option Strict Off, the Visual Basic runtime binder looks up sender.Text again on
        ' each press rather than once at compile time.
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB38_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB38.KeyDown
        ' Because sender is passed whole, TestInput receives the box object itself, which is how
        ' one routine serves every box wired in this region.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB38_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB38.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB39_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB39.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB39_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB39.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB40_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB40.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB41_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB41.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB41_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB41.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB42_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB42.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB42.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB43_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB43.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB43_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB43.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    ''' <summary>
    ''' TextChanged is raised on every change to the Lbl00 text, including assignments made by code,
    ''' so every status update reloads the configuration. Setting Lbl00.Text to a different value
    ''' from inside ActualizoConfiguracion would raise this event again and re-enter the handler.
    ''' </summary>
    Private Sub Lbl00_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl00.TextChanged
        ' sender and e are ignored, so the reload does not depend on what the new text is. If the
        ' designer assigns Lbl00 an initial Text, this handler already runs while the form is
        ' being built, before its Load event.
        ActualizoConfiguracion()
    End Sub

    Private Sub MTB44_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB44.KeyDown
        ' Arrow keys that only move the caret also raise KeyDown, for example Keys.Left as 37 and
        ' Keys.Right as 39, so TestInput is called for caret movement too.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB44_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB44.MouseDown
        ' The assignment must stay ahead of TestBits: Papa is the second argument, so if the two
        ' lines were swapped TestBits would receive whatever Papa held before, such as the box
        ' pressed on the previous click.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB45_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB45.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB45_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB45.MouseDown
        Papa = sender
        ' MouseDown fires on press, so a drag that selects text begins with this call, and the
        ' selection the drag makes does not exist yet when TestBits runs.
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB46_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB46.KeyDown
        ' Function keys also arrive here, for example F1 as Keys.F1 (112), and are handed to
        ' TestInput like any other key.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB46_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB46.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB47_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB47.KeyDown
        ' With Num Lock off, keypad keys arrive as navigation codes, for example the keypad 4 as
        ' Keys.Left (37) rather than Keys.NumPad4 (100).
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB47_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB47.MouseDown
        Papa = sender
        ' Windows Forms raises MouseDown with the control itself as sender, so for these
        ' Handles-bound events sender is the box, and reading its Text needs no Nothing check.
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB48_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB48.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB48_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB48.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB49_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB49.KeyDown
        ' KeyDown comes before KeyPress and before the box changes its text: for a box showing 12,
        ' pressing 3 calls TestInput while Text is still 12.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB49_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB49.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB50_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB50.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB50_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB50.MouseDown
        ' Papa holds a reference to the box, not a copy of its text, so later reads through it see
        ' whatever the box holds by then, including characters typed after the click.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB51_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB51.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB51_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB51.MouseDown
        ' If the user clicks one box and then types in another, Papa still names the clicked box
        ' while TestInput is handed the focused one, so the two can refer to different boxes.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB52_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB52.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB52_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB52.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB53_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB53.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB53_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB53.MouseDown
        Papa = sender
        ' A disabled box raises no MouseDown, so a press on it leaves Papa and the bits from the
        ' previous box as they were.
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB54_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB54.KeyDown
        ' Pressing Shift alone raises KeyDown with KeyCode Keys.ShiftKey (16), so TestInput is
        ' also called for a bare modifier key.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB54_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB54.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB55_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB55.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB55_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB55.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB56_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB56.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB56_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB56.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB57_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB57.KeyDown
        ' A letter's KeyCode does not depend on Caps Lock: a and A both arrive as Keys.A (65).
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB57_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB57.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB58_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB58.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB58_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB58.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB59_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB59.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB59_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB59.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB60_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB60.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB60_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB60.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB61_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB61.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB61_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB61.MouseDown
        Papa = sender
        ' Pressing the wheel button also raises MouseDown, with e.Button set to Middle, and it is
        ' handled the same way as a left press.
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB62_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB62.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB62_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB62.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB63_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB63.KeyDown
        ' The minus sign has a separate code for each keyboard area, Keys.OemMinus (189) on the
        ' main block and Keys.Subtract (109) on the keypad, so each reaches TestInput as a
        ' distinct value.
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB63_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB63.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB64_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB64.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB64_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB64.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB65_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB65.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB65_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB65.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB66_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB66.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB66_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB66.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB67_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB67.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB67_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB67.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB68_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB68.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB68_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB68.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB69_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB69.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB69_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB69.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB70_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB70.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB70_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB70.MouseDown
        Papa = sender
        ' Each press passes the whole current text, so a box holding 255 that is pressed three
        ' times produces three TestBits calls with the same string "255".
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB71_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB71.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub
    Private Sub MTB71_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB71.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub
    Private Sub MTB72_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB72.KeyDown
        ' sender is typed Object here, so under Option Strict Off it is converted to TestInput's
        ' parameter type at run time; a parameter type the box does not match fails with an
        ' InvalidCastException on the first key.
        TestInput(sender, e.KeyCode)
    End Sub
#End Region

End Class
