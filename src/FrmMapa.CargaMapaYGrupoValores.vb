' Loads numbered map values from FrmPrincipal into a grid of text boxes and manages a side group
' box that switches between an options view of check boxes and a value-editing view of keys and
' labels. After each switch, focus returns to BtnTecla. UbicoControles sets the positions of both
' views and of several other groups in code. Edits to selected values go through
' Aumento2PorCiento, which clamps every cell in Cuadricula to 255 after each change and advances
' the shared ValPos counter.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies values one-to-one into the grid. Each TextBoxN receives entry N of Mapa, so
    ''' renumbering boxes or entries breaks the pairing.
    ''' </summary>
    Private Sub CargoMapa()
        ' Reads through the default instance of FrmPrincipal, so the values come from whichever
        ' copy of that form the application holds as its default.
        With FrmPrincipal

            ' Only entries 11 through 200 are copied, 190 in all. Any entry below 11 is never
            ' shown here, and each box's old text is overwritten.
            TextBox11.Text = .Mapa(11)
            TextBox12.Text = .Mapa(12)
            TextBox13.Text = .Mapa(13)
            TextBox14.Text = .Mapa(14)
            TextBox15.Text = .Mapa(15)
            TextBox16.Text = .Mapa(16)
            TextBox17.Text = .Mapa(17)
            TextBox18.Text = .Mapa(18)
            TextBox19.Text = .Mapa(19)
            TextBox20.Text = .Mapa(20)
            TextBox21.Text = .Mapa(21)
            TextBox22.Text = .Mapa(22)
            TextBox23.Text = .Mapa(23)
            TextBox24.Text = .Mapa(24)
            TextBox25.Text = .Mapa(25)
            TextBox26.Text = .Mapa(26)
            TextBox27.Text = .Mapa(27)
            TextBox28.Text = .Mapa(28)
            TextBox29.Text = .Mapa(29)
            TextBox30.Text = .Mapa(30)
            TextBox31.Text = .Mapa(31)
            TextBox32.Text = .Mapa(32)
            TextBox33.Text = .Mapa(33)
            TextBox34.Text = .Mapa(34)
            TextBox35.Text = .Mapa(35)
            TextBox36.Text = .Mapa(36)
            TextBox37.Text = .Mapa(37)
            TextBox38.Text = .Mapa(38)
            TextBox39.Text = .Mapa(39)
            TextBox40.Text = .Mapa(40)
            TextBox41.Text = .Mapa(41)
            TextBox42.Text = .Mapa(42)
            TextBox43.Text = .Mapa(43)
            TextBox44.Text = .Mapa(44)
            TextBox45.Text = .Mapa(45)
            TextBox46.Text = .Mapa(46)
            TextBox47.Text = .Mapa(47)
            TextBox48.Text = .Mapa(48)
            TextBox49.Text = .Mapa(49)
            TextBox50.Text = .Mapa(50)
            TextBox51.Text = .Mapa(51)
            TextBox52.Text = .Mapa(52)
            TextBox53.Text = .Mapa(53)
            TextBox54.Text = .Mapa(54)
            TextBox55.Text = .Mapa(55)
            TextBox56.Text = .Mapa(56)
            TextBox57.Text = .Mapa(57)
            TextBox58.Text = .Mapa(58)
            TextBox59.Text = .Mapa(59)
            TextBox60.Text = .Mapa(60)
            TextBox61.Text = .Mapa(61)
            TextBox62.Text = .Mapa(62)
            TextBox63.Text = .Mapa(63)
            TextBox64.Text = .Mapa(64)
            TextBox65.Text = .Mapa(65)
            TextBox66.Text = .Mapa(66)
            TextBox67.Text = .Mapa(67)
            TextBox68.Text = .Mapa(68)
            TextBox69.Text = .Mapa(69)
            TextBox70.Text = .Mapa(70)
            TextBox71.Text = .Mapa(71)
            TextBox72.Text = .Mapa(72)
            TextBox73.Text = .Mapa(73)
            TextBox74.Text = .Mapa(74)
            TextBox75.Text = .Mapa(75)
            TextBox76.Text = .Mapa(76)
            TextBox77.Text = .Mapa(77)
            TextBox78.Text = .Mapa(78)
            TextBox79.Text = .Mapa(79)
            TextBox80.Text = .Mapa(80)
            TextBox81.Text = .Mapa(81)
            TextBox82.Text = .Mapa(82)
            TextBox83.Text = .Mapa(83)
            TextBox84.Text = .Mapa(84)
            TextBox85.Text = .Mapa(85)
            TextBox86.Text = .Mapa(86)
            TextBox87.Text = .Mapa(87)
            TextBox88.Text = .Mapa(88)
            TextBox89.Text = .Mapa(89)
            TextBox90.Text = .Mapa(90)
            TextBox91.Text = .Mapa(91)
            TextBox92.Text = .Mapa(92)
            TextBox93.Text = .Mapa(93)
            TextBox94.Text = .Mapa(94)
            TextBox95.Text = .Mapa(95)
            TextBox96.Text = .Mapa(96)
            TextBox97.Text = .Mapa(97)
            TextBox98.Text = .Mapa(98)
            TextBox99.Text = .Mapa(99)
            TextBox100.Text = .Mapa(100)
            TextBox101.Text = .Mapa(101)
            TextBox102.Text = .Mapa(102)
            TextBox103.Text = .Mapa(103)
            TextBox104.Text = .Mapa(104)
            TextBox105.Text = .Mapa(105)
            TextBox106.Text = .Mapa(106)
            TextBox107.Text = .Mapa(107)
            TextBox108.Text = .Mapa(108)
            TextBox109.Text = .Mapa(109)
            TextBox110.Text = .Mapa(110)
            TextBox111.Text = .Mapa(111)
            TextBox112.Text = .Mapa(112)
            TextBox113.Text = .Mapa(113)
            TextBox114.Text = .Mapa(114)
            TextBox115.Text = .Mapa(115)
            TextBox116.Text = .Mapa(116)
            TextBox117.Text = .Mapa(117)
            TextBox118.Text = .Mapa(118)
            TextBox119.Text = .Mapa(119)
            TextBox120.Text = .Mapa(120)
            TextBox121.Text = .Mapa(121)
            TextBox122.Text = .Mapa(122)
            TextBox123.Text = .Mapa(123)
            TextBox124.Text = .Mapa(124)
            TextBox125.Text = .Mapa(125)
            TextBox126.Text = .Mapa(126)
            TextBox127.Text = .Mapa(127)
            TextBox128.Text = .Mapa(128)
            TextBox129.Text = .Mapa(129)
            TextBox130.Text = .Mapa(130)
            TextBox131.Text = .Mapa(131)
            TextBox132.Text = .Mapa(132)
            TextBox133.Text = .Mapa(133)
            TextBox134.Text = .Mapa(134)
            TextBox135.Text = .Mapa(135)
            TextBox136.Text = .Mapa(136)
            TextBox137.Text = .Mapa(137)
            TextBox138.Text = .Mapa(138)
            TextBox139.Text = .Mapa(139)
            TextBox140.Text = .Mapa(140)
            TextBox141.Text = .Mapa(141)
            TextBox142.Text = .Mapa(142)
            TextBox143.Text = .Mapa(143)
            TextBox144.Text = .Mapa(144)
            TextBox145.Text = .Mapa(145)
            TextBox146.Text = .Mapa(146)
            TextBox147.Text = .Mapa(147)
            TextBox148.Text = .Mapa(148)
            TextBox149.Text = .Mapa(149)
            TextBox150.Text = .Mapa(150)
            TextBox151.Text = .Mapa(151)
            TextBox152.Text = .Mapa(152)
            TextBox153.Text = .Mapa(153)
            TextBox154.Text = .Mapa(154)
            TextBox155.Text = .Mapa(155)
            TextBox156.Text = .Mapa(156)
            TextBox157.Text = .Mapa(157)
            TextBox158.Text = .Mapa(158)
            TextBox159.Text = .Mapa(159)
            TextBox160.Text = .Mapa(160)
            TextBox161.Text = .Mapa(161)
            TextBox162.Text = .Mapa(162)
            TextBox163.Text = .Mapa(163)
            TextBox164.Text = .Mapa(164)
            TextBox165.Text = .Mapa(165)
            TextBox166.Text = .Mapa(166)
            TextBox167.Text = .Mapa(167)
            TextBox168.Text = .Mapa(168)
            TextBox169.Text = .Mapa(169)
            TextBox170.Text = .Mapa(170)
            TextBox171.Text = .Mapa(171)
            TextBox172.Text = .Mapa(172)
            TextBox173.Text = .Mapa(173)
            TextBox174.Text = .Mapa(174)
            TextBox175.Text = .Mapa(175)
            TextBox176.Text = .Mapa(176)
            TextBox177.Text = .Mapa(177)
            TextBox178.Text = .Mapa(178)
            TextBox179.Text = .Mapa(179)
            TextBox180.Text = .Mapa(180)
            TextBox181.Text = .Mapa(181)
            TextBox182.Text = .Mapa(182)
            TextBox183.Text = .Mapa(183)
            TextBox184.Text = .Mapa(184)
            TextBox185.Text = .Mapa(185)
            TextBox186.Text = .Mapa(186)
            TextBox187.Text = .Mapa(187)
            TextBox188.Text = .Mapa(188)
            TextBox189.Text = .Mapa(189)
            TextBox190.Text = .Mapa(190)
            TextBox191.Text = .Mapa(191)
            TextBox192.Text = .Mapa(192)
            TextBox193.Text = .Mapa(193)
            TextBox194.Text = .Mapa(194)
            TextBox195.Text = .Mapa(195)
            TextBox196.Text = .Mapa(196)
            TextBox197.Text = .Mapa(197)
            TextBox198.Text = .Mapa(198)
            TextBox199.Text = .Mapa(199)
            TextBox200.Text = .Mapa(200)


        End With
    End Sub
    ''' <summary>
    ''' Switches the side group to the options view by retitling it, showing the option check boxes
    ''' and hiding every value-editing control. It leaves HaySel unchanged, so a selection flag set
    ''' by MostrarGrupoValores stays True after hiding.
    ''' </summary>
    Private Sub OcultarGrupoValores() 'GrpValores
        LblGrpInyectoresDeNafta.Text = "Opciones"
        CkBOpcionesPerfil.Visible = True
        CkBOpcionesVerCorrecciones.Visible = True
        CkBOpcionesVerLambdas.Visible = True
        CkBOpcionesVerPresion.Visible = True

        ' These are exactly the controls MostrarGrupoValores turns on, so the two methods stay
        ' mirror images. A control added to one list needs adding to the other.
        LblValores0255.Visible = False
        LblValores09.Visible = False
        LblValores11.Visible = False
        LblValoresAceptar.Visible = False
        LblValoresBarra.Visible = False
        LblValoresFuncion.Visible = False
        LblValoresLimpiar.Visible = False
        BtnValoresPgUp.Visible = False
        LblValoresPgUpPgDn.Visible = False
        BtnValoresPgDn.Visible = False
        LblValoresPorciento.Visible = False
        LblValoresTecla.Visible = False
        BtnValoresEnter.Visible = False
        BtnValoresEsc.Visible = False
        BtnValoresMas.Visible = False
        BtnValoresMenos.Visible = False
        ' Focus moves to BtnTecla last, after the hidden controls can no longer hold it.
        BtnTecla.Select()

    End Sub
    ''' <summary>
    ''' Mirror of OcultarGrupoValores. It swaps the option check boxes out for the value-editing
    ''' labels and buttons and retitles the group "Modificar Valores".
    ''' </summary>
    Private Sub MostrarGrupoValores() 'GrpValores
        LblGrpInyectoresDeNafta.Text = "Modificar Valores"
        CkBOpcionesPerfil.Visible = False
        CkBOpcionesVerCorrecciones.Visible = False
        CkBOpcionesVerLambdas.Visible = False
        CkBOpcionesVerPresion.Visible = False


        LblValores0255.Visible = True
        LblValores09.Visible = True
        LblValores11.Visible = True
        LblValoresAceptar.Visible = True
        LblValoresBarra.Visible = True
        LblValoresFuncion.Visible = True
        LblValoresLimpiar.Visible = True
        BtnValoresPgUp.Visible = True
        LblValoresPgUpPgDn.Visible = True
        BtnValoresPgDn.Visible = True
        LblValoresPorciento.Visible = True
        LblValoresTecla.Visible = True
        BtnValoresEnter.Visible = True
        BtnValoresEsc.Visible = True
        BtnValoresMas.Visible = True
        BtnValoresMenos.Visible = True
        ' Marks that a selection is active. Only this method sets HaySel, and nothing here clears
        ' it.
        HaySel = True
        BtnTecla.Select()
    End Sub
    ''' <summary>
    ''' Places controls at fixed pixel points in their containers. The value-editing controls share
    ''' space with the option check boxes, e.g. BtnValoresMas at (15, 37) beside CkBOpcionesPerfil
    ''' at (15, 25). This works because the show and hide methods never display both sets together.
    ''' </summary>
    Private Sub UbicoControles()
        CkBOpcionesPerfil.Location = New System.Drawing.Point(15, 25)
        CkBOpcionesVerCorrecciones.Location = New System.Drawing.Point(15, 50)
        CkBOpcionesVerLambdas.Location = New System.Drawing.Point(15, 75)
        CkBOpcionesVerPresion.Location = New System.Drawing.Point(15, 100)

        LblValores0255.Location = New System.Drawing.Point(90, 70)
        LblValores09.Location = New System.Drawing.Point(8, 70)
        LblValores11.Location = New System.Drawing.Point(90, 37)
        LblValoresAceptar.Location = New System.Drawing.Point(90, 109)
        LblValoresBarra.Location = New System.Drawing.Point(33, 37)
        LblValoresFuncion.Location = New System.Drawing.Point(90, 18)
        LblValoresLimpiar.Location = New System.Drawing.Point(90, 89)
        BtnValoresPgUp.Location = New System.Drawing.Point(9, 55)
        LblValoresPgUpPgDn.Location = New System.Drawing.Point(36, 54)
        BtnValoresPgDn.Location = New System.Drawing.Point(50, 55)
        LblValoresPorciento.Location = New System.Drawing.Point(90, 54)
        LblValoresTecla.Location = New System.Drawing.Point(20, 18)
        BtnValoresEnter.Location = New System.Drawing.Point(33, 109)
        BtnValoresEsc.Location = New System.Drawing.Point(33, 89)
        BtnValoresMas.Location = New System.Drawing.Point(15, 37)
        BtnValoresMenos.Location = New System.Drawing.Point(50, 37)

        ' CBRalenti is also made visible here, so calling this method has a visibility side effect
        ' besides moving controls.
        CBRalenti.Location = New System.Drawing.Point(8, 20)
        CBRalenti.Show()
        LblRalentiRpm.Location = New System.Drawing.Point(8, 60)
        MTBRalentiRpm.Location = New System.Drawing.Point(64, 60)
        LblRalentiTiempo.Location = New System.Drawing.Point(8, 85)
        MTBRalentiTiempo.Location = New System.Drawing.Point(84, 85)

        CkBCorrectorActivar.Location = New System.Drawing.Point(5, 30)
        LblCorrectorLentoN.Location = New System.Drawing.Point(5, 40)
        LblCorrectorLento.Location = New System.Drawing.Point(79, 40)
        LblCorrectorRapidoN.Location = New System.Drawing.Point(5, 65)
        LblCorrectorRapido.Location = New System.Drawing.Point(79, 65)

        ' Besides positions, this sets the group caption, replacing any text the group had before.
        GrpAlta_Sensibilidad.Text = "Alta"
        CBAlta.Location = New System.Drawing.Point(75, 20)
        LblAltaRpmInicio.Location = New System.Drawing.Point(6, 50)
        MTBAltaRpmInicio.Location = New System.Drawing.Point(85, 50)
        LblAltaRpmFin.Location = New System.Drawing.Point(140, 50)
        MTBAltaRpmFin.Location = New System.Drawing.Point(200, 50)
        LblAltaPulso.Location = New System.Drawing.Point(6, 75)
        MTBAltaPulso.Location = New System.Drawing.Point(155, 75)
        ' CkBSensibilidadIgnorar takes the same point, (6, 45), that
        ' CkbSensibilidadForzarExtraPulsos and CkbSensibilidadIgnorarPorDebajo are near. The
        ' latter two both sit at (6, 70), with their boxes at x 210 and 200, so they overlap if
        ' both are visible in one container.
        CkBSensibilidadIgnorar.Location = New System.Drawing.Point(6, 45)
        CkBSensibilidadForzarExtraPulsos.Location = New System.Drawing.Point(6, 70)
        MTBSensibilidadExtraPulsos.Location = New System.Drawing.Point(210, 70)
        CkbSensibilidadIgnorarPorDebajo.Location = New System.Drawing.Point(6, 70)
        MTBSensibilidadIgnorarPorDebajo.Location = New System.Drawing.Point(200, 70)

    End Sub
    ''' <summary>
    ''' Clamps every cell in Cuadricula to at most 255 and then advances ValPos by one. Both happen
    ''' on every call, even when no cell needed clamping.
    ''' </summary>
    Private Sub MatrixLimit()
        For Each Elem As Object In Cuadricula
            ' Elem is late bound, so its text is converted to a number for the comparison. Text
            ' such as "300" becomes "255", while non-numeric text raises a conversion error here.
            If Elem.text > 255 Then
                Elem.text = 255
            End If
        Next
        ' ValPos cycles through 0, 1 and 2, e.g. 2 becomes 3 and wraps to 0. Three calls bring it
        ' back to where it started.
        ValPos += 1
        If ValPos > 2 Then
            ValPos = 0
        End If
    End Sub


    ''' <summary>
    ''' Acts on mouse press rather than on a full click, so the change happens as soon as the button
    ''' goes down.
    ''' </summary>
    Private Sub BtnValoresMas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnValoresMas.MouseDown
        Aumento1()
    End Sub
    ''' <summary>
    ''' Raises each selected value by 2 percent, rounded to a whole number and capped at 255. Maximo
    ''' is a Byte, which matches that cap.
    ''' </summary>
    Private Sub Aumento2PorCiento()
        Dim Temp As Short = 0

        Dim Maximo As Byte = 255

        For Each Elem As Object In Seleccion
            ' The text is converted to Double, multiplied, and rounded by CInt, which sends halves
            ' to the even neighbour. 100 gives 102, 49 gives 49.98 and rounds to 50, and 24 gives
            ' 24.48, which rounds back to 24. So values from 0 to 24 never change.
            Temp = CInt(Elem.Text * 1.02)

            ' Caps the result, e.g. 251 gives 256.02, which rounds to 256 and is cut to 255. 250
            ' gives exactly 255 after rounding.
            If Temp > Maximo Then Temp = Maximo

            Elem.Text = Temp

            ' This runs inside the loop, so the whole grid is re-clamped once per selected cell.
            ' ValPos also advances once per selected cell, and three selected cells return it to
            ' its start value.
            MatrixLimit()

        Next
        ' Focus goes back to BtnTecla after the edit, as in the show and hide methods.
        BtnTecla.Select()
    End Sub

End Class
