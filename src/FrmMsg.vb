''' <summary>
''' Modal message box used across the program. The caller stores the text in FrmPrincipal.Mensaje,
''' opens the form with ShowDialog and reads the returned DialogResult. The accept and cancel
''' buttons, or Enter and Escape on either button, set OK or Cancel and close the form.
''' </summary>
Public Class FrmMsg

    Private Sub FrmMsg_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Text = "MPI Nova"
        Icon = My.Resources.MPI
        Label1.Text = FrmPrincipal.Mensaje
        BtnAceptar.Select()
        BtnAceptar.Focus()
        ' Moves the mouse pointer to a fixed offset of 185, 285 pixels from the form's top-left
        ' corner.
        Cursor.Position = New Point(Location.X + 185, Location.Y + 285)
    End Sub

    Private Sub BtnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles BtnAceptar.Click
        Aceptar()
    End Sub

    Private Sub BtnAceptar_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BtnAceptar.KeyDown
        TeclaRapida(e.KeyCode)
    End Sub

    Private Sub TeclaRapida(ByVal TeclaPresionada As Object)
        Select Case TeclaPresionada
            Case Keys.Enter
                Aceptar()
            Case Keys.Escape
                Salir()
        End Select
    End Sub

    Private Sub Salir()
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub Aceptar()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub BtnCancelar_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles BtnCancelar.KeyDown
        TeclaRapida(e.KeyCode)
    End Sub

    Private Sub BtnCancelar_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnCancelar.MouseDown
        Salir()
    End Sub
End Class
