' Routes keyboard shortcuts on the diagnostic form to its own actions and to FrmInstalacion, then
' handles closing. TeclaRapida first derives a code from FrmPrincipal.Parametros(10), which only
' the T key uses. Salir closes the form, and the closing handler stops Timer1 and shows
' FrmPrincipal again.
Partial Public Class FrmDiagnostico
    Inherits System.Windows.Forms.Form

    Public WithEvents Timer1 As System.Windows.Forms.Timer
    
    Private Sub TeclaRapida(ByVal TeclaPresionada)
        Dim Caracter As Byte
        Dim CanalInyeccion As Byte
        Dim NroSubTarea As Byte
        NroSubTarea = 0
        Caracter = FrmPrincipal.Parametros(10)
        ' Keeps the low five bits (0–31); 0–5 become 1–6, 8 becomes 1, and 6, whether raw or
        ' reached from 5, becomes 8. For example 5→6→8 and 7 stays 7; 9–31 pass through.
        Caracter = Caracter And 31
        If Caracter < 6 Then Caracter = Caracter + 1
        If Caracter = 8 Then Caracter = 1
        If Caracter = 6 Then Caracter = 8
        Select Case TeclaPresionada
            Case Keys.Escape
                Salir()
            Case Keys.I
                InicioCaptura()
            Case Keys.F
                FinCaptura()
            Case Keys.B
                Borrar()
            Case Keys.H
                ' CheckState 1 means Checked, so this toggles the box.
                If CkBHabilitarDiagnostico.CheckState = 1 Then
                    CkBHabilitarDiagnostico.Checked = False
                Else : CkBHabilitarDiagnostico.Checked = True
                End If
            Case Keys.T
                CanalInyeccion = FrmPrincipal.Parametros(30)
                ' NroSubTarea is always 0 here.
                FrmInstalacion.SubTarea(Caracter, CanalInyeccion, NroSubTarea)
            Case Keys.S
                FrmInstalacion.Solicitud()
            Case Keys.N
                FrmInstalacion.Nafta()
            Case Keys.G
                FrmInstalacion.Gas()
            Case Keys.D1, Keys.NumPad1
                ExcluirA()
            Case Keys.D2, Keys.NumPad2
                ExcluirB()
            Case Keys.D3, Keys.NumPad3
                ExcluirC()
            Case Keys.D4, Keys.NumPad4
                ExcluirD()
        End Select
    End Sub
    
    Private Sub Salir()
        ' Close raises FormClosing, which shows FrmPrincipal before the focus moves to BtnSalir.
        Me.Close()
        FrmPrincipal.BtnSalir.Select()
    End Sub
    
    Private Sub FrmDiagnostico_FormClosing(ByVal sender As System.Object, ByVal e As  _
                System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the timer so it does not tick after the form closes.
        Timer1.Stop()
        FrmPrincipal.Show()
    End Sub
End Class
