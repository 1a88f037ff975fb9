' Attaches hover help texts to the form's controls and turns key presses on its exit and map
' buttons into form actions. ToolTips builds one ToolTip component per SetToolTip call, marks each
' to show even when the form is inactive, and picks the rear oxygen sensor wording from a byte of
' FrmPrincipal.Identificacion. Key presses on BtnSalir and BtnMapa pass their key code to
' TeclaRapida, which dispatches to leaving, opening the map form, the N/S/G mode actions, or a
' SubTarea call that receives the next mode computed from FrmPrincipal.Parametros. Salir and
' FormMapa are the two ways out: the first returns focus to the main form's exit button, the
' second hands control to FrmMapa and hides the main form.
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every ToolTip object here lives only in a local variable and is tied to its control through
    ''' SetToolTip. All texts are Spanish and shown directly to the user, so editing a string
    ''' changes the on-screen help. Most labels and their matching input control get identical text
    ''' from two separate instances.
    ''' </summary>
    Private Sub ToolTips()
        ' Sixty-six instances, toolTip1 to toolTip66, are all used below. Their numbers do not
        ' follow the order of the calls: toolTip59 to toolTip66 are assigned first, to the CTG
        ' labels.
        Dim toolTip1 As New ToolTip
        Dim toolTip2 As New ToolTip
        Dim toolTip3 As New ToolTip
        Dim toolTip4 As New ToolTip
        Dim toolTip5 As New ToolTip
        Dim toolTip6 As New ToolTip
        Dim toolTip7 As New ToolTip
        Dim toolTip8 As New ToolTip
        Dim toolTip9 As New ToolTip
        Dim toolTip10 As New ToolTip
        Dim toolTip11 As New ToolTip
        Dim toolTip12 As New ToolTip
        Dim toolTip13 As New ToolTip
        Dim toolTip14 As New ToolTip
        Dim toolTip15 As New ToolTip
        Dim toolTip16 As New ToolTip
        Dim toolTip17 As New ToolTip
        Dim toolTip18 As New ToolTip
        Dim toolTip19 As New ToolTip
        Dim toolTip20 As New ToolTip
        Dim toolTip21 As New ToolTip
        Dim toolTip22 As New ToolTip
        Dim toolTip23 As New ToolTip
        Dim toolTip24 As New ToolTip
        Dim toolTip25 As New ToolTip
        Dim toolTip26 As New ToolTip
        Dim toolTip27 As New ToolTip
        Dim toolTip28 As New ToolTip
        Dim toolTip29 As New ToolTip
        Dim toolTip30 As New ToolTip
        Dim toolTip31 As New ToolTip
        Dim toolTip32 As New ToolTip
        Dim toolTip33 As New ToolTip
        Dim toolTip34 As New ToolTip
        Dim toolTip35 As New ToolTip
        Dim toolTip36 As New ToolTip
        Dim toolTip37 As New ToolTip
        Dim toolTip38 As New ToolTip
        Dim toolTip39 As New ToolTip
        Dim toolTip40 As New ToolTip
        Dim toolTip41 As New ToolTip
        Dim toolTip42 As New ToolTip
        Dim toolTip43 As New ToolTip
        Dim toolTip44 As New ToolTip
        Dim toolTip45 As New ToolTip
        Dim toolTip46 As New ToolTip
        Dim toolTip47 As New ToolTip
        Dim toolTip48 As New ToolTip
        Dim toolTip49 As New ToolTip
        Dim toolTip50 As New ToolTip
        Dim toolTip51 As New ToolTip
        Dim toolTip52 As New ToolTip
        Dim toolTip53 As New ToolTip
        Dim toolTip54 As New ToolTip
        Dim toolTip55 As New ToolTip
        Dim toolTip56 As New ToolTip
        Dim toolTip57 As New ToolTip
        Dim toolTip58 As New ToolTip
        Dim toolTip59 As New ToolTip
        Dim toolTip60 As New ToolTip
        Dim toolTip61 As New ToolTip
        Dim toolTip62 As New ToolTip
        Dim toolTip63 As New ToolTip
        Dim toolTip64 As New ToolTip
        Dim toolTip65 As New ToolTip
        Dim toolTip66 As New ToolTip

        ' The CTG group has eight steps whose name suffixes run 0 to 70 in tens. Each step's label
        ' uses toolTip59 to toolTip66 and its button uses toolTip51 to toolTip58, and both carry
        ' the same select-then-press-plus-or-minus instruction.
        toolTip59.SetToolTip(LblCTG0, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        ' ShowAlways lets the tip appear even while this form is not the active window; every
        ' instance in this method sets it to True.
        toolTip59.ShowAlways = True
        toolTip60.SetToolTip(LblCTG10, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip60.ShowAlways = True
        toolTip61.SetToolTip(LblCTG20, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip61.ShowAlways = True
        toolTip62.SetToolTip(LblCTG30, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip62.ShowAlways = True
        toolTip63.SetToolTip(LblCTG40, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip63.ShowAlways = True
        toolTip64.SetToolTip(LblCTG50, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip64.ShowAlways = True
        toolTip65.SetToolTip(LblCTG60, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip65.ShowAlways = True
        toolTip66.SetToolTip(LblCTG70, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip66.ShowAlways = True

        ' The buttons repeat their labels' text, so hovering either the caption or the button
        ' gives the same help.
        toolTip51.SetToolTip(BtnCTG0, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip51.ShowAlways = True
        toolTip52.SetToolTip(BtnCTG10, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip52.ShowAlways = True
        toolTip53.SetToolTip(BtnCTG20, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip53.ShowAlways = True
        toolTip54.SetToolTip(BtnCTG30, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip54.ShowAlways = True
        toolTip55.SetToolTip(BtnCTG40, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip55.ShowAlways = True
        toolTip56.SetToolTip(BtnCTG50, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip56.ShowAlways = True
        toolTip57.SetToolTip(BtnCTG60, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip57.ShowAlways = True
        toolTip58.SetToolTip(BtnCTG70, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip58.ShowAlways = True

        ' The CTR group also has eight steps, but its suffixes run 20, 25, 30, 35, 40, 50, 60, 70,
        ' spaced by five at the low end. It reuses the CTG instruction text word for word.
        toolTip43.SetToolTip(LblCTR20, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip43.ShowAlways = True
        toolTip44.SetToolTip(LblCTR25, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip44.ShowAlways = True
        toolTip45.SetToolTip(LblCTR30, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip45.ShowAlways = True
        toolTip46.SetToolTip(LblCTR35, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip46.ShowAlways = True
        toolTip47.SetToolTip(LblCTR40, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip47.ShowAlways = True
        toolTip48.SetToolTip(LblCTR50, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip48.ShowAlways = True
        toolTip49.SetToolTip(LblCTR60, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip49.ShowAlways = True
        toolTip50.SetToolTip(LblCTR70, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip50.ShowAlways = True

        ' The CTR buttons take toolTip35 to toolTip42 in the same step order as their labels took
        ' toolTip43 to toolTip50.
        toolTip35.SetToolTip(BtnCTR20, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip35.ShowAlways = True
        toolTip36.SetToolTip(BtnCTR25, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip36.ShowAlways = True
        toolTip37.SetToolTip(BtnCTR30, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip37.ShowAlways = True
        toolTip38.SetToolTip(BtnCTR35, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip38.ShowAlways = True
        toolTip39.SetToolTip(BtnCTR40, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip39.ShowAlways = True
        toolTip40.SetToolTip(BtnCTR50, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip40.ShowAlways = True
        toolTip41.SetToolTip(BtnCTR60, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip41.ShowAlways = True
        toolTip42.SetToolTip(BtnCTR70, "Haga clic sobre el botón correspondiente a" & vbNewLine & _
                                    "la temperatura sobre la que se desea corregir" & vbNewLine & _
                                    "y luego pulse los botones + o -" & vbNewLine & _
                                    "Si no desea corregir, coloque los valores en 0")
        toolTip42.ShowAlways = True

        ' The OBD label and combo share a text that names three offered options (Ninguno, KWP2000
        ' Fast, CAN 500). If the combo's choices change, this text has to be updated by hand.
        toolTip33.SetToolTip(LblTipoOBDN, "Seleccione el tipo de protocolo OBD del vehículo." & vbNewLine & _
                                        "En esta versión sólo están disponibles" & vbNewLine & _
                                        "las opciones: Ninguno, KWP2000 Fast y CAN 500.")
        toolTip33.ShowAlways = True
        toolTip34.SetToolTip(CBTipoOBD, "Seleccione el tipo de protocolo OBD del vehículo." & vbNewLine & _
                                        "En esta versión sólo están disponibles" & vbNewLine & _
                                        "las opciones: Ninguno, KWP2000 Fast y CAN 500.")
        toolTip34.ShowAlways = True
        ' The MAP sensor label and combo get one-line texts from toolTip31 and toolTip32.
        toolTip31.SetToolTip(LblTipoMAP, "Modelo de sensor de vacío instalado.")
        toolTip31.ShowAlways = True
        toolTip32.SetToolTip(CBTipoMAP, "Modelo de sensor de vacío instalado.")
        toolTip32.ShowAlways = True
        ' These three read-out labels use their tips to state units: gauge pressure in bar and
        ' temperatures in degrees Celsius.
        toolTip1.SetToolTip(LblPresGasN, "Presión en el reductor de presión" & vbNewLine & _
                                        "expresada en Bar relativos.")
        toolTip1.ShowAlways = True
        toolTip2.SetToolTip(LblTempRedN, "Temperatura en el reductor de presión" & vbNewLine & _
                                        "expresada en grados centígrados.")
        toolTip2.ShowAlways = True
        toolTip3.SetToolTip(LblTempGasN, "Temperatura del gas" & vbNewLine & _
                                        "expresada en grados centígrados.")
        toolTip3.ShowAlways = True
        ' The shortcut letters listed here (T, N, S, G) are the ones TeclaRapida handles. Changing
        ' one side without the other leaves the tip describing keys that do nothing.
        toolTip4.SetToolTip(BtnTecla, "Pulsar para cambiar de Modo." & vbNewLine & _
                                        "Es posible utilizar la tecla rápida [T] para cambiar," & vbNewLine & _
                                        "la tecla [N] para Modo Nafta," & vbNewLine & _
                                        "la tecla [S] para Modo Solicitud" & vbNewLine & _
                                        "y la tecla [G] para Modo Gas.")
        toolTip4.ShowAlways = True
        toolTip5.SetToolTip(CkBEVConAntelacion, "Esta opción sólo debe estar tildada" & vbNewLine & _
                                        "cuando no se haya conectado un variador de avance" & vbNewLine & _
                                        "al cableado de la electroválvula delantera.")
        toolTip5.ShowAlways = True
        ' Here toolTip7 goes to the combo and toolTip6 to its label, the reverse of the usual
        ' numbering; the three lines describe the combo's three choices.
        toolTip7.SetToolTip(CBSalidaEV2, "No conectada = la salida no se activará." & vbNewLine & _
                                        "EV Posterior = la salida activará una electroválvula posterior." & vbNewLine & _
                                        "Variador = la salida se activará sólo el Modo Gas.")
        toolTip7.ShowAlways = True
        toolTip6.SetToolTip(LblSalidaEV2, "No conectada = la salida no se activará." & vbNewLine & _
                                        "EV Posterior = la salida activará una electroválvula posterior." & vbNewLine & _
                                        "Variador = la salida se activará sólo el Modo Gas.")
        toolTip6.ShowAlways = True
        ' The injector mapping 1->C, 2->A, 3->D, 4->B appears only as displayed text; nothing in
        ' this method applies it.
        toolTip8.SetToolTip(CkBOpcionesAdelantarSecuencia, "Estrategia que intercambia la entrada y salida de los inyectores:" & vbNewLine & _
                                                            "1->C, 2->A, 3->D y 4->B.")
        toolTip8.ShowAlways = True
        toolTip9.SetToolTip(CkBOpcionesCambioSecuencial, "La conmutación al Modo Gas" & vbNewLine & _
                                                        "se hará inyector por inyector.")
        toolTip9.ShowAlways = True
        ' This text describes switching to gas on engine temperature alone, without waiting for
        ' the minimum revolutions; the tip itself only informs.
        toolTip10.SetToolTip(CkBArranqueCaliente, "Si la temperatura del motor es la adecuada," & vbNewLine & _
                                                        "se hará la conmutación la Modo Gas" & vbNewLine & _
                                                        "sin esperar superar las mínimas revoluciones.")
        toolTip10.ShowAlways = True
        ' The rear oxygen sensor wording depends on element 2 of FrmPrincipal.Identificacion,
        ' compared with character codes from Asc.
        Select Case FrmPrincipal.Identificacion(2)
            ' Asc("N") is 78. Case Else gives the same text, so only a value equal to Asc("P"),
            ' 80, changes the wording.
            Case Is = Asc("N")
                toolTip11.SetToolTip(CBLambda2, "Indica si el sensor de oxígeno trasero" & vbNewLine & _
                                                    "se encuentra instalado.")
                toolTip12.SetToolTip(LblLambda2, "Indica si el sensor de oxígeno trasero" & vbNewLine & _
                                                    "se encuentra instalado.")
            ' With P, the controls describe choosing whether the single installed sensor is the
            ' rear one, which is then emulated.
            Case Is = Asc("P")
                toolTip11.SetToolTip(CBLambda2, "Indica si el sensor de oxígeno instalado" & vbNewLine & _
                                                    "es el trasero." & vbNewLine & _
                                                    "En ese caso, será emulado.")
                toolTip12.SetToolTip(LblLambda2, "Indica si el sensor de oxígeno instalado" & vbNewLine & _
                                                    "es el trasero." & vbNewLine & _
                                                    "En ese caso, será emulado.")
            Case Else
                toolTip11.SetToolTip(CBLambda2, "Indica si el sensor de oxígeno trasero" & vbNewLine & _
                                                    "se encuentra instalado.")
                toolTip12.SetToolTip(LblLambda2, "Indica si el sensor de oxígeno trasero" & vbNewLine & _
                                                    "se encuentra instalado.")
        End Select

        ' ShowAlways for these two is set after the Select, so it applies whichever branch ran.
        toolTip11.ShowAlways = True
        toolTip12.ShowAlways = True
        ' The oxygen sensor range combo and its label share a text that gives the unit as volts.
        toolTip13.SetToolTip(CBTipoLambda, "Rango de variación del sensor de oxígeno" & vbNewLine & _
                                                        "expresado en Volts.")
        toolTip13.ShowAlways = True
        toolTip14.SetToolTip(LblTipoLambdaN, "Rango de variación del sensor de oxígeno" & vbNewLine & _
                                                        "expresado en Volts.")
        toolTip14.ShowAlways = True
        toolTip15.SetToolTip(LblTipoNivel, "Tecnología que utiliza el manómetro de medición de nivel de tanque." & vbNewLine & _
                                                        "Esta versión sólo acepta Estándar.")
        toolTip15.ShowAlways = True
        toolTip16.SetToolTip(LblTipoNivel, "Tecnología que utiliza el manómetro de medición de nivel de tanque." & vbNewLine & _
                                                        "Esta versión sólo acepta Estándar.")
        toolTip16.ShowAlways = True
        ' The masked box's tip gives the range 0,50 to 3,00 bar, with a comma decimal, and asks
        ' for all three digits. The tooltip enforces nothing; it is only shown text.
        toolTip17.SetToolTip(MTBPresion, "Nivel de presión en el reductor" & vbNewLine & _
                                        "con el motor en ralentí," & vbNewLine & _
                                        "expresado en Bar Relativo.[0,50-3,00]." & vbNewLine & _
                                        "(Completar los 3 dígitos).")

        toolTip17.ShowAlways = True
        ' The minimum-pressure label states the same 0,50 to 3,00 range, here as the level below
        ' which the equipment returns to NAFTA.
        toolTip18.SetToolTip(LblPresMinCambioN, "Nivel de presión mínima" & vbNewLine & _
                                        "por debajo de la cual" & vbNewLine & _
                                        "el equipo retornará al modo NAFTA" & vbNewLine & _
                                        "expresado en Bar Relativo.[0,50-3,00]." & vbNewLine & _
                                        "(Completar los 3 dígitos).")

        toolTip18.ShowAlways = True
        ' The combo and its label share the text for the engine speed that must be exceeded before
        ' switching to gas.
        toolTip19.SetToolTip(CBRpmCambio, "Cantidad de revoluciones de motor" & vbNewLine & _
                                        "que se deberá superar para conmutar al Modo Gas.")
        toolTip19.ShowAlways = True
        toolTip20.SetToolTip(LblRpmCambioN, "Cantidad de revoluciones de motor" & vbNewLine & _
                                        "que se deberá superar para conmutar al Modo Gas.")
        toolTip20.ShowAlways = True
        ' Strong signal means taken straight from the coil; weak means from an ignition module,
        ' below 5 V.
        toolTip21.SetToolTip(CBTipoRPM, "Señal Fuerte => Directo de bobina /" & vbNewLine & _
                                        "Señal Débil => De módulo de encendido." & vbNewLine & _
                                        "[menor a 5V].")
        toolTip21.ShowAlways = True
        toolTip22.SetToolTip(LblTipoSenalRpmN, "Señal Fuerte => Directo de bobina /" & vbNewLine & _
                                        "Señal Débil => De módulo de encendido." & vbNewLine & _
                                        "[menor a 5V].")
        toolTip22.ShowAlways = True
        ' CBPulsos and the CkBPulsosBobina checkbox share the coil-pulses-per-revolution text.
        toolTip23.SetToolTip(CBPulsos, "Cantidad de pulsos de bobina" & vbNewLine & _
                                        "por cada vuelta de motor.")
        toolTip23.ShowAlways = True
        toolTip24.SetToolTip(CkBPulsosBobina, "Cantidad de pulsos de bobina" & vbNewLine & _
                                        "por cada vuelta de motor.")
        toolTip24.ShowAlways = True
        ' The injector label and combo name VALTEK and I-PLUS as the accepted models; keep the
        ' text in step with the combo's choices.
        toolTip25.SetToolTip(LblInyectores, "Modelo de inyector de gas instalado." & vbNewLine & _
                                        "Esta versión sólo acepta VALTEK e I-PLUS.")
        toolTip25.ShowAlways = True
        toolTip26.SetToolTip(CBInyectores, "Modelo de inyector de gas instalado." & vbNewLine & _
                                        "Esta versión sólo acepta VALTEK e I-PLUS.")
        toolTip26.ShowAlways = True
        ' The minimum temperature is given as 20 to 90 degrees with two digits.
        toolTip27.SetToolTip(MTBTemperatura, "Temperatura mínima para el paso a gas," & vbNewLine & _
                                       "expresada en grados centígrados." & vbNewLine & _
                                       "[20-90] (Completar los 2 dígitos).")

        toolTip27.ShowAlways = True
        toolTip28.SetToolTip(LblTempMinCambioN, "Temperatura mínima para el paso a gas," & vbNewLine & _
                                       "expresada en grados centígrados." & vbNewLine & _
                                       "[20-90] (Completar los 2 dígitos).")

        toolTip28.ShowAlways = True
        ' toolTip30 serves the masked box and toolTip29 its label, again reversed from the
        ' numbering. The stated upper bound, 255, is the largest Byte value.
        toolTip30.SetToolTip(MTBRetraso, "Tiempo de espera obligatorio para el paso a gas," & vbNewLine & _
                                       "expresado en segundos," & vbNewLine & _
                                       "[010-255] (Completar los 3 dígitos).")

        toolTip30.ShowAlways = True
        toolTip29.SetToolTip(LblRetrasoN, "Tiempo de espera obligatorio para el paso a gas," & vbNewLine & _
                                       "expresado en segundos," & vbNewLine & _
                                       "[010-255] (Completar los 3 dígitos).")
        toolTip29.ShowAlways = True

    End Sub

    ''' <summary>
    ''' Forwards each key press on BtnSalir to the shared shortcut handler, so the shortcuts work
    ''' while this button has focus.
    ''' </summary>
    Private Sub BtnSalir_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnSalir.KeyDown
        Dim TeclaPresionada As Keys
        ' KeyCode holds the key without Shift, Ctrl or Alt, so Shift+T is handled the same as T.
        TeclaPresionada = e.KeyCode
        TeclaRapida(TeclaPresionada)
    End Sub

    ''' <summary>
    ''' Leaves on MouseDown, so pressing the button closes the form before the mouse is released and
    ''' before any Click would fire.
    ''' </summary>
    Private Sub BtnSalir_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnSalir.MouseDown
        Salir()
    End Sub

    ''' <summary>
    ''' Maps a key code to a form action. The parameter is Object, so Select Case compares the boxed
    ''' Keys value with each constant at run time, and a key with no case does nothing. Every
    ''' handled case ends the sub after its action except Space, whose two focus tests run in turn.
    ''' </summary>
    Private Sub TeclaRapida(ByVal TeclaPresionada As Object)
        ' Modo is the next mode passed for T. ModoConforme and Retornar go along with it to
        ' SubTarea, and Retornar is always passed as 0.
        Dim Modo, ModoConforme As Byte
        Dim Retornar As Byte = 0
        ' The next mode is computed on every call, even for keys other than T, from
        ' FrmPrincipal.Parametros(10).
        Modo = FrmPrincipal.Parametros(10)
        ' And 31 keeps bits 0 to 4, so a stored 37 (32 + 5) is treated as 5.
        Modo = Modo And 31 'parte baja
        ' Together the next three tests give the cycle 0->1, 1->2->3->4->5->8->1, and 6->8.
        ' Tracing 5: it is below 6, so it becomes 6; it is not 8; the last test turns it into 8.
        ' Tracing 8: it is not below 6, and the second test makes it 1. The tests must keep this
        ' order, because checking 6 before 8 would carry 5 through 8 on to 1. Values 7 and 9 to 31
        ' pass through unchanged.
        If Modo < 6 Then Modo = Modo + 1
        If Modo = 8 Then Modo = 1
        If Modo = 6 Then Modo = 8
        Select Case TeclaPresionada
            Case Keys.Escape
                Salir()
                Exit Sub
            Case Keys.M
                FormMapa()
                Exit Sub
            Case Keys.Z
                Reset()
                Exit Sub
            Case Keys.T
                ' Parametros(30) is read only when T is pressed, and it is handed to SubTarea
                ' unchanged.
                ModoConforme = FrmPrincipal.Parametros(30)
                SubTarea(Modo, ModoConforme, Retornar)
                Exit Sub
            ' Space acts only through a focused button. After Salir there is no Exit Sub, so the
            ' BtnMapa focus test still runs; with any other control focused, Space does nothing.
            Case Keys.Space
                If BtnSalir.Focused = True Then
                    Salir()
                End If
                If BtnMapa.Focused = True Then
                    FormMapa()
                    Exit Sub
                End If
            ' N, S and G call the Nafta, Solicitud and Gas actions named in BtnTecla's tooltip.
            Case Keys.N
                Nafta()
                Exit Sub
            Case Keys.S
                Solicitud()
                Exit Sub
            Case Keys.G
                Gas()
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Clears FormInstalacionCargado before closing, so the flag already reads False while the form
    ''' shuts down. Focus then moves to the main form's exit button.
    ''' </summary>
    Private Sub Salir()
        FormInstalacionCargado = False
        Me.Close()
        ' FrmPrincipal is reached through its default instance; selecting its BtnSalir gives
        ' keyboard focus a defined target once this form is gone.
        FrmPrincipal.BtnSalir.Select()
    End Sub

    ''' <summary>
    ''' Switches from this form to FrmMapa. Unlike Salir, it leaves FormInstalacionCargado as it is.
    ''' </summary>
    Private Sub FormMapa()
        Me.Cursor = Cursors.WaitCursor
        ' This form's timer is stopped before anything else, so no tick runs while the forms
        ' change over.
        Timer1.Stop()
        ' FrmMapa is shown before this form closes and the main form hides, so at no moment are
        ' neither of them visible.
        FrmMapa.Show()
        Me.Close()
        FrmPrincipal.Hide()
        ' FrmMapa's timer starts only after the other two forms are closed or hidden.
        FrmMapa.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Same forwarding as BtnSalir_KeyDown, so the shortcut table is the same whichever of the two
    ''' buttons has focus.
    ''' </summary>
    Private Sub BtnMapa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnMapa.KeyDown
        Dim TeclaPresionada As Keys
        TeclaPresionada = e.KeyCode
        TeclaRapida(TeclaPresionada)
    End Sub

    ''' <summary>
    ''' Like BtnSalir, this acts on MouseDown rather than on Click.
    ''' </summary>
    Private Sub BtnMapa_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnMapa.MouseDown
        FormMapa()
    End Sub

End Class
