' Form that builds and shows a map on load and returns to the main form on close. Loading runs its
' setup steps in a fixed order, setting FormMapaCargadoMapa right after the map loads and
' FormMapaCargadoConfiguracion once configuration is read and the values group hidden. It then
' adds Traza and Marca to the form, displays and refreshes, and checks configuration entries 65 to
' 80 for a fault status. Closing stops Timer1 and shows FrmPrincipal again.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtnAuto As System.Windows.Forms.Button
    Friend WithEvents BtnValoresPgDn As System.Windows.Forms.Button
    Friend WithEvents BtnValoresPgUp As System.Windows.Forms.Button
    Friend WithEvents BtnRT As System.Windows.Forms.Button
    Friend WithEvents Btn2 As System.Windows.Forms.Button
    Friend WithEvents Btn3 As System.Windows.Forms.Button
    Friend WithEvents Btn4 As System.Windows.Forms.Button
    Friend WithEvents Btn5 As System.Windows.Forms.Button
    Friend WithEvents Btn6 As System.Windows.Forms.Button
    Friend WithEvents Btn7 As System.Windows.Forms.Button
    Friend WithEvents Btn8 As System.Windows.Forms.Button
    Friend WithEvents Btn9 As System.Windows.Forms.Button
    Friend WithEvents Btn10 As System.Windows.Forms.Button
    Friend WithEvents Btn11 As System.Windows.Forms.Button
    Friend WithEvents Btn12 As System.Windows.Forms.Button
    Friend WithEvents Btn13 As System.Windows.Forms.Button
    Friend WithEvents Btn14 As System.Windows.Forms.Button
    Friend WithEvents Btn15 As System.Windows.Forms.Button
    Friend WithEvents Btn16 As System.Windows.Forms.Button
    Friend WithEvents Btn17 As System.Windows.Forms.Button
    Friend WithEvents Btn18 As System.Windows.Forms.Button
    Friend WithEvents Btn19 As System.Windows.Forms.Button
    Friend WithEvents Btn20 As System.Windows.Forms.Button
    Friend WithEvents Btn500 As System.Windows.Forms.Button
    Friend WithEvents Btn1000 As System.Windows.Forms.Button
    Friend WithEvents Btn1500 As System.Windows.Forms.Button
    Friend WithEvents Btn2000 As System.Windows.Forms.Button
    Friend WithEvents Btn2500 As System.Windows.Forms.Button
    Friend WithEvents Btn3000 As System.Windows.Forms.Button
    Friend WithEvents Btn4000 As System.Windows.Forms.Button
    Friend WithEvents Btn5000 As System.Windows.Forms.Button
    Friend WithEvents Btn6000 As System.Windows.Forms.Button
    Friend WithEvents Btn7000 As System.Windows.Forms.Button

    ''' <summary>
    ''' Running sum of configuration entries 65 to 80, used only to decide whether the fault status
    ''' label appears.
    ''' </summary>
    Private BigAux As Double

    Private Sub FrmMapa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargoMapa()
        FormMapaCargadoMapa = True

        UbicoControles()

        CreoCuadricula()

        CargoConfiguracion()

        OcultarGrupoValores()

        FormMapaCargadoConfiguracion = True

        RecalculoOrigen()

        Me.Controls.Add(Traza)
        Me.Controls.Add(Marca)

        Mostrar()

        ActualizoMapa()

        ToolTips()

        Me.Cursor = Cursors.Arrow

        ' Reset so the sum covers only this load.
        BigAux = 0
        ' Inclusive range covering sixteen entries.
        For I As Integer = 65 To 80
            BigAux += FrmPrincipal.Configuracion(I)
        Next

        ' Any nonzero total shows the label. For example, fifteen zeros and one 2 give 2, so
        ' "Averias" appears. The label is only ever made visible here, never hidden.
        If BigAux <> 0 Then
            LblStatus.Text = "Averias"
            LblStatus.Visible = True
        End If

        ' Runs last so BtnTecla holds focus after setup.
        BtnTecla.Select()
    End Sub

    Private Sub FrmMapa_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stopped first so no ticks run while the main form is shown again.
        Timer1.Stop()
        FrmPrincipal.Show()
    End Sub
End Class
