' Attaches hover help texts to the map form's controls and closes the form in an orderly way.
' ToolTips creates a separate ToolTip object for each control and gives it multi-line text with
' ShowAlways turned on. The controls covered are the grid's row and column selector buttons, the
' extra-pulse and high-rpm correction inputs, the request-mode readouts, the idle settings, the
' action buttons, the option check boxes and the long- and short-term corrector labels. Salir
' clears the form's two loaded flags, closes the window and then moves focus to the exit button on
' FrmPrincipal.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Check box declared WithEvents, so handlers can bind to it through Handles clauses. Its help
    ''' text, about ignoring extra pulses under 1,5 ms, is attached in ToolTips. It is a different
    ''' control from CkbSensibilidadIgnorarPorDebajo, which carries the rpm-threshold text.
    ''' </summary>
    Friend WithEvents CkBSensibilidadIgnorar As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Each control gets its own new ToolTip, created with no container and configured immediately.
    ''' Line breaks inside the texts come from ControlChars.CrLf, which the ToolTip shows as
    ''' separate lines. The ranges and digit counts quoted in the texts are only displayed. Nothing
    ''' in this method reads or checks the values the user enters.
    ''' </summary>
    Private Sub ToolTips()

        '########################################################################
        'ToolTips.

        'Para los Toolhips en los Botones.
        Dim TTBtn7000 As New ToolTip()

        ' The row selector buttons are named by rpm values from 7000 down to 500, ten buttons in
        ' all. They all share this same two-line "select the row" text.
        TTBtn7000.SetToolTip(Me.Btn7000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        ' ShowAlways makes the tip appear even when this form is not the active window. The same
        ' setting is repeated after every SetToolTip below.
        TTBtn7000.ShowAlways = True

        Dim TTBtn6000 As New ToolTip()

        TTBtn6000.SetToolTip(Me.Btn6000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn6000.ShowAlways = True

        Dim TTBtn5000 As New ToolTip()

        TTBtn5000.SetToolTip(Me.Btn5000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn5000.ShowAlways = True

        Dim TTBtn4000 As New ToolTip()

        TTBtn4000.SetToolTip(Me.Btn4000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn4000.ShowAlways = True

        Dim TTBtn3000 As New ToolTip()

        TTBtn3000.SetToolTip(Me.Btn3000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn3000.ShowAlways = True

        Dim TTBtn2500 As New ToolTip()

        TTBtn2500.SetToolTip(Me.Btn2500, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn2500.ShowAlways = True

        Dim TTBtn2000 As New ToolTip()

        TTBtn2000.SetToolTip(Me.Btn2000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn2000.ShowAlways = True

        Dim TTBtn1500 As New ToolTip()

        TTBtn1500.SetToolTip(Me.Btn1500, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn1500.ShowAlways = True

        Dim TTBtn1000 As New ToolTip()

        TTBtn1000.SetToolTip(Me.Btn1000, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn1000.ShowAlways = True

        Dim TTBtn500 As New ToolTip()

        TTBtn500.SetToolTip(Me.Btn500, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la fila.")
        TTBtn500.ShowAlways = True

        Dim TTBtn20 As New ToolTip()

        ' The column selector buttons run from Btn20 down to Btn2, nineteen buttons in all. They
        ' share a "select the column" text, which sets them apart from the row buttons above.
        TTBtn20.SetToolTip(Me.Btn20, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn20.ShowAlways = True

        Dim TTBtn19 As New ToolTip()

        TTBtn19.SetToolTip(Me.Btn19, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn19.ShowAlways = True

        Dim TTBtn18 As New ToolTip()

        TTBtn18.SetToolTip(Me.Btn18, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn18.ShowAlways = True

        Dim TTBtn17 As New ToolTip()

        TTBtn17.SetToolTip(Me.Btn17, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn17.ShowAlways = True

        Dim TTBtn16 As New ToolTip()

        TTBtn16.SetToolTip(Me.Btn16, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn16.ShowAlways = True

        Dim TTBtn15 As New ToolTip()

        TTBtn15.SetToolTip(Me.Btn15, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn15.ShowAlways = True

        Dim TTBtn14 As New ToolTip()

        TTBtn14.SetToolTip(Me.Btn14, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn14.ShowAlways = True

        Dim TTBtn13 As New ToolTip()

        TTBtn13.SetToolTip(Me.Btn13, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn13.ShowAlways = True

        Dim TTBtn12 As New ToolTip()

        TTBtn12.SetToolTip(Me.Btn12, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn12.ShowAlways = True

        Dim TTBtn11 As New ToolTip()

        TTBtn11.SetToolTip(Me.Btn11, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn11.ShowAlways = True

        Dim TTBtn10 As New ToolTip()

        TTBtn10.SetToolTip(Me.Btn10, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn10.ShowAlways = True

        Dim TTBtn9 As New ToolTip()

        TTBtn9.SetToolTip(Me.Btn9, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn9.ShowAlways = True

        Dim TTBtn8 As New ToolTip()

        TTBtn8.SetToolTip(Me.Btn8, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn8.ShowAlways = True

        Dim TTBtn7 As New ToolTip()

        TTBtn7.SetToolTip(Me.Btn7, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn7.ShowAlways = True

        Dim TTBtn6 As New ToolTip()

        TTBtn6.SetToolTip(Me.Btn6, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn6.ShowAlways = True

        Dim TTBtn5 As New ToolTip()

        TTBtn5.SetToolTip(Me.Btn5, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn5.ShowAlways = True

        Dim TTBtn4 As New ToolTip()

        TTBtn4.SetToolTip(Me.Btn4, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn4.ShowAlways = True

        Dim TTBtn3 As New ToolTip()

        TTBtn3.SetToolTip(Me.Btn3, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn3.ShowAlways = True

        Dim TTBtn2 As New ToolTip()

        TTBtn2.SetToolTip(Me.Btn2, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "la columna.")
        TTBtn2.ShowAlways = True

        Dim TTBtnRT As New ToolTip()

        ' BtnRT is the only selector whose text says it selects every cell, not just a row or a
        ' column.
        TTBtnRT.SetToolTip(Me.BtnRT, "Haga clic aquí para seleccionar" & ControlChars.CrLf & "todas las celdas.")
        TTBtnRT.ShowAlways = True

        'Para los Toolhips en la zona de Extra-pulsos de Nafta a iganorar.
        Dim TTMTBSensibilidadIgnorarPorDebajo As New ToolTip()

        ' Gives the rpm threshold text with its quoted range [600-6000]. The masked box and its
        ' check box get identical text, so any change in wording has to be made in both calls.
        TTMTBSensibilidadIgnorarPorDebajo.SetToolTip(Me.MTBSensibilidadIgnorarPorDebajo, "Valor de rpm por debajo del cual" & ControlChars.CrLf & "se ignorarán los Extra-pulsos." & ControlChars.CrLf & "[600-6000].")
        TTMTBSensibilidadIgnorarPorDebajo.ShowAlways = True

        Dim TTCkbSensibilidadIgnorarPorDebajo As New ToolTip()

        ' Targets CkbSensibilidadIgnorarPorDebajo. Despite the similar name, this is not the
        ' CkBSensibilidadIgnorar field declared at the top of the class.
        TTCkbSensibilidadIgnorarPorDebajo.SetToolTip(Me.CkbSensibilidadIgnorarPorDebajo, "Valor de rpm por debajo del cual" & ControlChars.CrLf & "se ignorarán los Extra-pulsos." & ControlChars.CrLf & "[600-6000].")
        TTCkbSensibilidadIgnorarPorDebajo.ShowAlways = True

        'ToolTip para la zona de % de carga que produciran la correción progresiva
        'a partir de determinadas revoluciones.
        Dim TTLblAltaPulso As New ToolTip()

        ' The label and the input box for the pulse width share one text. Hovering either the
        ' caption or the field shows the same [14-20] range and the note to fill both digits.
        TTLblAltaPulso.SetToolTip(Me.LblAltaPulso, "Ancho de pulso de nafta" & ControlChars.CrLf & "a partir del cual se producirá la corrección." & ControlChars.CrLf & "[14-20] (Completar los 2 dígitos).")
        TTLblAltaPulso.ShowAlways = True

        Dim TTMTBAltaPulso As New ToolTip()

        TTMTBAltaPulso.SetToolTip(Me.MTBAltaPulso, "Ancho de pulso de nafta" & ControlChars.CrLf & "a partir del cual se producirá la corrección." & ControlChars.CrLf & "[14-20] (Completar los 2 dígitos).")
        TTMTBAltaPulso.ShowAlways = True

        Dim TTLblAltaRpmFin As New ToolTip()

        ' The end-rpm text quotes [5000-7000], and the start-rpm text further down quotes
        ' [3000-6500]. These ranges overlap, so the texts alone do not tell the user that the
        ' start must be lower than the end.
        TTLblAltaRpmFin.SetToolTip(Me.LblAltaRpmFin, "Cantidad de revoluciones" & ControlChars.CrLf & "por debajo de la cual se producirá la corrección." & ControlChars.CrLf & "[5000-7000] (Completar los 4 dígitos).")
        TTLblAltaRpmFin.ShowAlways = True

        Dim TTMTBAltaRpmFin As New ToolTip()

        TTMTBAltaRpmFin.SetToolTip(Me.MTBAltaRpmFin, "Cantidad de revoluciones" & ControlChars.CrLf & "por debajo de la cual se producirá la corrección." & ControlChars.CrLf & "[5000-7000] (Completar los 4 dígitos).")
        TTMTBAltaRpmFin.ShowAlways = True

        Dim TTLblAltaRpmInicio As New ToolTip()

        ' Start-of-proportional-contribution rpm. As with the other rpm fields, the text asks for
        ' all four digits, for example 3500.
        TTLblAltaRpmInicio.SetToolTip(Me.LblAltaRpmInicio, "Cantidad de revoluciones" & ControlChars.CrLf & "a partir de la cual se producirá el aporte proporcional." & ControlChars.CrLf & "[3000-6500] (Completar los 4 dígitos).")
        TTLblAltaRpmInicio.ShowAlways = True

        Dim TTMTBAltaRpmInicio As New ToolTip()

        TTMTBAltaRpmInicio.SetToolTip(Me.MTBAltaRpmInicio, "Cantidad de revoluciones" & ControlChars.CrLf & "a partir de la cual se producirá el aporte proporcional." & ControlChars.CrLf & "[3000-6500] (Completar los 4 dígitos).")
        TTMTBAltaRpmInicio.ShowAlways = True

        'ToolTips para el Modo Solicitud.
        Dim ToolTipPresGasN As New ToolTip()

        ' The three request-mode readout labels state their units: relative bar for reducer
        ' pressure, and degrees Celsius for both temperatures.
        ToolTipPresGasN.SetToolTip(Me.LblPresGasN, "Presión en el reductor de presión," & ControlChars.CrLf & "expresada en Bar relativos.")
        ToolTipPresGasN.ShowAlways = True

        'ToolTips para el Modo Solicitud.
        Dim ToolTipTempRedN As New ToolTip()

        ToolTipTempRedN.SetToolTip(Me.LblTempRedN, "Temperatura en el reductor de presión," & ControlChars.CrLf & "expresada en grados centígrados.")
        ToolTipTempRedN.ShowAlways = True

        'ToolTips para el Modo Solicitud.
        Dim ToolTipTempGasN As New ToolTip()

        ToolTipTempGasN.SetToolTip(Me.LblTempGasN, "Temperatura del gas," & ControlChars.CrLf & "expresada en grados centígrados")
        ToolTipTempGasN.ShowAlways = True

        'ToolTips para el sector de Corrección de Mezcla.
        Dim TTMTBSensibilidadExtraPulsos As New ToolTip()

        ' The range "[1,0-5,0]" uses a decimal comma written as fixed text. It does not follow the
        ' current culture settings.
        TTMTBSensibilidadExtraPulsos.SetToolTip(Me.MTBSensibilidadExtraPulsos, "Ancho al que se forzarán los extra pulsos de nafta," & ControlChars.CrLf & "expresado en milisegundos. [1,0-5,0] (Completar los 2 dígitos).")
        TTMTBSensibilidadExtraPulsos.ShowAlways = True

        'ToolTips para el sector de Corrección de Mezcla.
        Dim TTCkBSensibilidadForzarExtraPulsos As New ToolTip()

        ' Three CrLf breaks make this a four-line tip. It explains that when the box is unchecked,
        ' the extra-pulse width falls back to a value programmed per injector type.
        TTCkBSensibilidadForzarExtraPulsos.SetToolTip(Me.CkBSensibilidadForzarExtraPulsos, "Tildar para forzar el ancho de los extra pulsos de nafta" & ControlChars.CrLf & "a un valor configurable, caso contrario," & ControlChars.CrLf & "los extra pulsos tomarán un valor" & ControlChars.CrLf & "programado para cada tipo de inyector.")
        TTCkBSensibilidadForzarExtraPulsos.ShowAlways = True

        'ToolTips para el sector de Corrección de Mezcla.
        Dim TTCkBSensibilidadIgnorar As New ToolTip()

        ' Uses the CkBSensibilidadIgnorar field declared at the top of this class.
        TTCkBSensibilidadIgnorar.SetToolTip(Me.CkBSensibilidadIgnorar, "Tildar para ignorar los extra pulsos de nafta" & ControlChars.CrLf & "menores a 1,5ms.")
        TTCkBSensibilidadIgnorar.ShowAlways = True

        'ToolTips para el sector de Altas Revoluciones a Gas.
        Dim TTCBAlta As New ToolTip()

        ' Describes the three high-rpm strategies the combo offers. The text only describes them;
        ' it does not fill the combo's items.
        TTCBAlta.SetToolTip(Me.CBAlta, "Permite establecer estrategias de funcionamiento en Altas Revoluciones:" & ControlChars.CrLf & "Siempre a Gas, Siempre a Nafta o" & ControlChars.CrLf & "Aporte de extra pulsos de Nafta configurables.")
        TTCBAlta.ShowAlways = True

        'ToolTips para el sector de Ralentí.
        Dim TTCBralenti As New ToolTip()

        ' Same three-strategy pattern as the high-rpm combo. Here the third option is a timed
        ' return to gasoline at idle.
        TTCBralenti.SetToolTip(Me.CBRalenti, "Permite establecer estrategias de funcionamiento en Ralentí:" & ControlChars.CrLf & "Siempre a Gas, Siempre a Nafta o" & ControlChars.CrLf & "Retorno a Ralentí a Nafta durante un tiempo configurable.")
        TTCBralenti.ShowAlways = True

        'ToolTips para el sector de Ralentí.
        Dim TTMTBRalentiTiempo As New ToolTip()

        ' The idle gasoline time is quoted as one digit from 1 to 9 seconds. The label below gets
        ' the same text.
        TTMTBRalentiTiempo.SetToolTip(Me.MTBRalentiTiempo, "Tiempo de permanencia en Modo Nafta en Ralentí" & ControlChars.CrLf & "expresado en segundos. [1-9]")
        TTMTBRalentiTiempo.ShowAlways = True

        'ToolTips para el sector de Ralentí.
        Dim TTLblRalentiTiempo As New ToolTip()

        TTLblRalentiTiempo.SetToolTip(Me.LblRalentiTiempo, "Tiempo de permanencia en Modo Nafta en Ralentí" & ControlChars.CrLf & "expresado en segundos. [1-9]")
        TTLblRalentiTiempo.ShowAlways = True

        'ToolTips para el sector de Botones de Acción.
        Dim TTBtnValoresEsc As New ToolTip()

        TTBtnValoresEsc.SetToolTip(Me.BtnValoresEsc, "Limpia la actual selección de celdas" & ControlChars.CrLf & "y permite realizar una nueva selección.")
        TTBtnValoresEsc.ShowAlways = True

        Dim TTTLPMapa As New ToolTip()

        ' This tip is attached to the TLPMapa container itself. A WinForms ToolTip shows only
        ' while the pointer is over the control it belongs to, so it appears over the container's
        ' own surface and not over child controls that have their own tips.
        TTTLPMapa.SetToolTip(Me.TLPMapa, "Si el cursor es una flecha, permite seleccionar varias celdas a la vez;" & ControlChars.CrLf & "si es una mano, permite seleccionar de a una celda.")
        TTTLPMapa.ShowAlways = True

        Dim TTBtnValoresEnter As New ToolTip()

        TTBtnValoresEnter.SetToolTip(Me.BtnValoresEnter, "Acepta los valores del Mapa de Ajuste" & ControlChars.CrLf & "y los envía al equipo.")
        TTBtnValoresEnter.ShowAlways = True

        'ToolTip para el Check Box asignación de colores de perfil.
        Dim TTcheckBox1 As New ToolTip()

        ' Despite the variable name TTcheckBox1, this ToolTip belongs to CkBOpcionesPerfil.
        TTcheckBox1.SetToolTip(Me.CkBOpcionesPerfil, "Asigna colores proporcionales" & ControlChars.CrLf & "a los valores del Mapa de Ajuste.")
        TTcheckBox1.ShowAlways = True

        Dim TTBtnTecla As New ToolTip()

        ' Lists the shortcut keys T, N, S and G for switching modes. This method only shows that
        ' text; it binds none of those keys.
        TTBtnTecla.SetToolTip(Me.BtnTecla, "Pulsar para cambiar de Modo." & ControlChars.CrLf & "Es posible utilizar la tecla rápida [T] para cambiar," & ControlChars.CrLf & "la tecla [N] para Modo Nafta," & ControlChars.CrLf & "la tecla [S] para Modo Solicitud" & ControlChars.CrLf & "y la tecla [G] para Modo Gas.")
        TTBtnTecla.ShowAlways = True

        'ToolTips para el CeckBox de la Presión de Nafta.
        Dim TTCkBOpcionesVerPresion As New ToolTip()

        TTCkBOpcionesVerPresion.SetToolTip(Me.CkBOpcionesVerPresion, "Permite ver la presión sobre el Reductor" & ControlChars.CrLf & "o sobre los Inyectores.")
        TTCkBOpcionesVerPresion.ShowAlways = True

        'ToolTips para el CeckBox del Panel de Lambdas.
        Dim TTCkbOpcionesVerLambdas As New ToolTip()

        TTCkbOpcionesVerLambdas.SetToolTip(Me.CkBOpcionesVerLambdas, "Permite Ver / Ocultar" & ControlChars.CrLf & "el panel indicador de las sondas lambda.")
        TTCkbOpcionesVerLambdas.ShowAlways = True

        'ToolTips para el CeckBoxde los Niveles de correcciones.
        Dim TTCkbSelecNivelCorrecciones As New ToolTip()

        ' The variable name mentions a selection check box, but the target is
        ' CkBOpcionesVerCorrecciones.
        TTCkbSelecNivelCorrecciones.SetToolTip(Me.CkBOpcionesVerCorrecciones, "Permite Ver / Ocultar" & ControlChars.CrLf & "el panel indicador de los niveles de corrección.")
        TTCkbSelecNivelCorrecciones.ShowAlways = True

        'ToolTips para el sector de Ralentí.
        Dim TTLblRalentiRpm As New ToolTip()

        ' The range is written as [0500-1500] so that four digits are always typed. A value of 800
        ' is entered as 0800.
        TTLblRalentiRpm.SetToolTip(Me.LblRalentiRpm, "Cantidad de revoluciones" & ControlChars.CrLf & "debajo de la cual se producirá la corrección." & ControlChars.CrLf & "[0500-1500] (Completar los 4 dígitos).")
        TTLblRalentiRpm.ShowAlways = True

        'ToolTips para el sector de Ralentí.
        Dim TTMTBRalentiRpm As New ToolTip()

        TTMTBRalentiRpm.SetToolTip(Me.MTBRalentiRpm, "Cantidad de revoluciones" & ControlChars.CrLf & "debajo de la cual se producirá la corrección." & ControlChars.CrLf & "[0500-1500] (Completar los 4 dígitos).")
        TTMTBRalentiRpm.ShowAlways = True

        'ToolTips para el Name Label de Corrector a Largo Plazo.
        Dim TTLblCorrectorLentoN As New ToolTip()

        ' Each OBD-II corrector has a name label (suffix N) and a value label, and both get the
        ' same text. The text notes that the value depends on an OBD-II connection being present.
        TTLblCorrectorLentoN.SetToolTip(Me.LblCorrectorLentoN, "Indica el valor del corrector a largo plazo," & ControlChars.CrLf & "siempre que exista la conexión OBD-II," & ControlChars.CrLf & "expresado en %.")
        TTLblCorrectorLentoN.ShowAlways = True

        'ToolTips para el Label de Corrector a Largo Plazo.
        Dim TTLblCorrectorLento As New ToolTip()

        TTLblCorrectorLento.SetToolTip(Me.LblCorrectorLento, "Indica el valor del corrector a largo plazo," & ControlChars.CrLf & "siempre que exista la conexión OBD-II," & ControlChars.CrLf & "expresado en %.")
        TTLblCorrectorLento.ShowAlways = True

        'ToolTips para el Name Label de Corrector a Corto Plazo.
        Dim TTLblCorrectorRapidoN As New ToolTip()

        TTLblCorrectorRapidoN.SetToolTip(Me.LblCorrectorRapidoN, "Indica el valor del corrector a corto plazo," & ControlChars.CrLf & "siempre que exista la conexión OBD-II," & ControlChars.CrLf & "expresado en %.")
        TTLblCorrectorRapidoN.ShowAlways = True

        'ToolTips para el Label de Corrector a Corto Plazo.
        Dim TTLblCorrectorRapido As New ToolTip()

        TTLblCorrectorRapido.SetToolTip(Me.LblCorrectorRapido, "Indica el valor del corrector a corto plazo," & ControlChars.CrLf & "siempre que exista la conexión OBD-II," & ControlChars.CrLf & "expresado en %.")
        TTLblCorrectorRapido.ShowAlways = True

    End Sub

    ''' <summary>
    ''' Closes the map window and hands focus back to the main form's exit button. The steps run in
    ''' a fixed order: clear the flags, close, then select the button.
    ''' </summary>
    Private Sub Salir()

        'Macro para cerrar la actual ventana.
        Me.FormMapaCargadoMapa = False
        ' Both loaded flags are cleared before Close. Any code that runs during closing therefore
        ' already sees them as False.
        Me.FormMapaCargadoConfiguracion = False

        ' Close returns before the main form's exit button is selected, so focus moves there only
        ' after this window has been asked to close.
        Me.Close()
        'Macro para cerrar la actual ventana.

        FrmPrincipal.BtnSalir.Select()

    End Sub

End Class
