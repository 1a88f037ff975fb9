' Loading prepares the controls and settings, flags the form as loaded and moves the pointer near
' the map button; closing stops the timer and shows the main form again.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    Private Sub FrmInstalacion_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
        FrmPrincipal.Show()
    End Sub
    Private Sub FrmInstalacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Seleccionado = FrmPrincipal.Configuracion(5)
        AnuloControles()
        CargoConfiguracion()
        BtnMapa.Select()
        Blinking = 0
        FormInstalacionCargado = True
        ActualizoConfig()
        BigAux = 0
        ' The status label appears only when settings 65 to 80 sum to nonzero; for example, a
        ' single 1 among zeros gives 1.
        For aux As Integer = 65 To 80
            BigAux += FrmPrincipal.Configuracion(aux)
        Next
        If BigAux <> 0 Then
            Me.LblStatus.Text = "Averias"
            Me.LblStatus.Visible = True
        End If
        ToolTips()
        Me.Cursor = Cursors.Arrow
        Me.BtnTecla.Select()
        ' The pointer lands 140 right and 50 down from the map button's corner, adding form, panel
        ' and button offsets.
        MyLoc.X = Me.Location.X + Me.TLPPagina.Left + Me.BtnMapa.Left + 140
        MyLoc.Y = Me.Location.Y + Me.TLPPagina.Top + Me.BtnMapa.Top + 50
        Cursor.Position = MyLoc
    End Sub
End Class
