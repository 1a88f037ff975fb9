Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

#Region "Map Functions"

    ''' <summary>
    ''' Copies the text of the grid's text boxes into FrmPrincipal.Mapa, one slot per cell, using
    ''' slots 1 to 200. Slot 0 is never written here, so whatever it held before stays. Mapa must
    ''' accept index 200, or the last assignment fails.
    ''' </summary>
    Public Sub LevantoMapa()

        ' The cells are written one at a time in this order, with no rollback. If any assignment
        ' throws, the cells before it keep their new values and the ones after keep their old
        ' values.
        With FrmPrincipal
            '1-50
            .Mapa(1) = TextBox11.Text
            ' If Mapa's element type is not String, each assignment converts the box's text
            ' implicitly. An empty or non-numeric box then raises a conversion error on that line,
            ' and the rest of the map is left unchanged.
            .Mapa(2) = TextBox12.Text
            ' The boxes are read on the calling thread. Windows Forms requires that to be the
            ' thread that created FrmMapa's controls, so calling this sub from a worker thread can
            ' fail partway through the map.
            .Mapa(3) = TextBox13.Text
            .Mapa(4) = TextBox14.Text
            .Mapa(5) = TextBox15.Text
            .Mapa(6) = TextBox16.Text
            .Mapa(7) = TextBox17.Text
            .Mapa(8) = TextBox18.Text
            .Mapa(9) = TextBox19.Text
            .Mapa(10) = TextBox20.Text

            .Mapa(11) = TextBox11.Text
            .Mapa(12) = TextBox12.Text
            .Mapa(13) = TextBox13.Text
            .Mapa(14) = TextBox14.Text
            .Mapa(15) = TextBox15.Text
            .Mapa(16) = TextBox16.Text
            .Mapa(17) = TextBox17.Text
            .Mapa(18) = TextBox18.Text
            .Mapa(19) = TextBox19.Text
            .Mapa(20) = TextBox20.Text

            ' From this slot on, slot n takes the text of TextBox n: slot 21 gets TextBox21 and
            ' slot 157 gets TextBox157. A new or renumbered box needs its line edited by hand,
            ' because nothing here loops over the controls.
            .Mapa(21) = TextBox21.Text
            .Mapa(22) = TextBox22.Text
            .Mapa(23) = TextBox23.Text
            .Mapa(24) = TextBox24.Text
            .Mapa(25) = TextBox25.Text
            .Mapa(26) = TextBox26.Text
            .Mapa(27) = TextBox27.Text
            .Mapa(28) = TextBox28.Text
            .Mapa(29) = TextBox29.Text
            .Mapa(30) = TextBox30.Text

            ' Each line names a designer field directly, so renaming or deleting a box on the form
            ' makes this sub fail to compile rather than silently skip that cell.
            .Mapa(31) = TextBox31.Text
            .Mapa(32) = TextBox32.Text
            .Mapa(33) = TextBox33.Text
            .Mapa(34) = TextBox34.Text
            .Mapa(35) = TextBox35.Text
            .Mapa(36) = TextBox36.Text
            .Mapa(37) = TextBox37.Text
            .Mapa(38) = TextBox38.Text
            .Mapa(39) = TextBox39.Text
            .Mapa(40) = TextBox40.Text

            ' The text is stored exactly as typed. Nothing here trims spaces, changes case or
            ' checks a range, so any such rule has to be enforced by the code that reads Mapa.
            .Mapa(41) = TextBox41.Text
            .Mapa(42) = TextBox42.Text
            .Mapa(43) = TextBox43.Text
            .Mapa(44) = TextBox44.Text
            .Mapa(45) = TextBox45.Text
            .Mapa(46) = TextBox46.Text
            .Mapa(47) = TextBox47.Text
            .Mapa(48) = TextBox48.Text
            .Mapa(49) = TextBox49.Text
            .Mapa(50) = TextBox50.Text

            '51-100
            .Mapa(51) = TextBox51.Text
            ' The With block evaluates FrmPrincipal once and reuses that reference for every
            ' assignment below, so all writes in this sub land in the same Mapa.
            .Mapa(52) = TextBox52.Text
            .Mapa(53) = TextBox53.Text
            .Mapa(54) = TextBox54.Text
            .Mapa(55) = TextBox55.Text
            .Mapa(56) = TextBox56.Text
            .Mapa(57) = TextBox57.Text
            .Mapa(58) = TextBox58.Text
            .Mapa(59) = TextBox59.Text
            .Mapa(60) = TextBox60.Text

            .Mapa(61) = TextBox61.Text
            .Mapa(62) = TextBox62.Text
            .Mapa(63) = TextBox63.Text
            .Mapa(64) = TextBox64.Text
            .Mapa(65) = TextBox65.Text
            .Mapa(66) = TextBox66.Text
            .Mapa(67) = TextBox67.Text
            .Mapa(68) = TextBox68.Text
            .Mapa(69) = TextBox69.Text
            .Mapa(70) = TextBox70.Text

            ' The sub only reads the boxes and never clears or changes them. Calling it twice with
            ' the same box contents leaves Mapa the same, and it can simply be called again after
            ' the user edits cells.
            .Mapa(71) = TextBox71.Text
            .Mapa(72) = TextBox72.Text
            .Mapa(73) = TextBox73.Text
            .Mapa(74) = TextBox74.Text
            .Mapa(75) = TextBox75.Text
            .Mapa(76) = TextBox76.Text
            .Mapa(77) = TextBox77.Text
            .Mapa(78) = TextBox78.Text
            .Mapa(79) = TextBox79.Text
            .Mapa(80) = TextBox80.Text

            .Mapa(81) = TextBox81.Text
            .Mapa(82) = TextBox82.Text
            .Mapa(83) = TextBox83.Text
            .Mapa(84) = TextBox84.Text
            .Mapa(85) = TextBox85.Text
            .Mapa(86) = TextBox86.Text
            .Mapa(87) = TextBox87.Text
            .Mapa(88) = TextBox88.Text
            .Mapa(89) = TextBox89.Text
            .Mapa(90) = TextBox90.Text

            ' The grouping in tens is only source layout and the lines don't depend on each other.
            ' Their order matters only for which slots already hold new text when a line throws.
            .Mapa(91) = TextBox91.Text
            .Mapa(92) = TextBox92.Text
            .Mapa(93) = TextBox93.Text
            .Mapa(94) = TextBox94.Text
            .Mapa(95) = TextBox95.Text
            .Mapa(96) = TextBox96.Text
            .Mapa(97) = TextBox97.Text
            .Mapa(98) = TextBox98.Text
            .Mapa(99) = TextBox99.Text
            .Mapa(100) = TextBox100.Text

            '101-150
            .Mapa(101) = TextBox101.Text
            ' In this half of the map the range markers match the box numbers as well as the
            ' slots. For example, slot 101 reads TextBox101 and slot 150 reads TextBox150.
            .Mapa(102) = TextBox102.Text
            .Mapa(103) = TextBox103.Text
            .Mapa(104) = TextBox104.Text
            .Mapa(105) = TextBox105.Text
            .Mapa(106) = TextBox106.Text
            .Mapa(107) = TextBox107.Text
            .Mapa(108) = TextBox108.Text
            .Mapa(109) = TextBox109.Text
            .Mapa(110) = TextBox110.Text

            ' No return value or flag reports success. A caller learns of a failed copy only from
            ' the exception, and by then Mapa is already partly updated.
            .Mapa(111) = TextBox111.Text
            .Mapa(112) = TextBox112.Text
            .Mapa(113) = TextBox113.Text
            .Mapa(114) = TextBox114.Text
            .Mapa(115) = TextBox115.Text
            .Mapa(116) = TextBox116.Text
            .Mapa(117) = TextBox117.Text
            .Mapa(118) = TextBox118.Text
            .Mapa(119) = TextBox119.Text
            .Mapa(120) = TextBox120.Text

            .Mapa(121) = TextBox121.Text
            .Mapa(122) = TextBox122.Text
            .Mapa(123) = TextBox123.Text
            .Mapa(124) = TextBox124.Text
            .Mapa(125) = TextBox125.Text
            .Mapa(126) = TextBox126.Text
            .Mapa(127) = TextBox127.Text
            .Mapa(128) = TextBox128.Text
            .Mapa(128) = TextBox128.Text
            .Mapa(129) = TextBox129.Text
            .Mapa(130) = TextBox130.Text

            ' Each box's Text is read at the moment its line runs, so the current contents,
            ' validated or not, are what go into the map.
            .Mapa(131) = TextBox131.Text
            .Mapa(132) = TextBox132.Text
            .Mapa(133) = TextBox133.Text
            .Mapa(134) = TextBox134.Text
            .Mapa(135) = TextBox135.Text
            .Mapa(136) = TextBox136.Text
            .Mapa(137) = TextBox137.Text
            .Mapa(138) = TextBox138.Text
            .Mapa(139) = TextBox139.Text
            .Mapa(140) = TextBox140.Text

            .Mapa(141) = TextBox141.Text
            .Mapa(142) = TextBox142.Text
            .Mapa(143) = TextBox143.Text
            .Mapa(144) = TextBox144.Text
            .Mapa(145) = TextBox145.Text
            .Mapa(146) = TextBox146.Text
            .Mapa(147) = TextBox147.Text
            .Mapa(148) = TextBox148.Text
            .Mapa(149) = TextBox149.Text
            .Mapa(150) = TextBox150.Text

            '151-200
            .Mapa(151) = TextBox151.Text
            ' Slots 151 to 200 finish the map. Growing the grid past 200 means adding boxes on the
            ' form and new lines after the last assignment here, following the same
            ' slot-n-to-TextBox-n pattern.
            .Mapa(152) = TextBox152.Text
            .Mapa(153) = TextBox153.Text
            .Mapa(154) = TextBox154.Text
            .Mapa(155) = TextBox155.Text
            .Mapa(156) = TextBox156.Text
            .Mapa(157) = TextBox157.Text
            .Mapa(158) = TextBox158.Text
            .Mapa(159) = TextBox159.Text
            .Mapa(160) = TextBox160.Text

            .Mapa(161) = TextBox161.Text
            .Mapa(162) = TextBox162.Text
            .Mapa(163) = TextBox163.Text
            .Mapa(164) = TextBox164.Text
            .Mapa(165) = TextBox165.Text
            .Mapa(166) = TextBox166.Text
            .Mapa(167) = TextBox167.Text
            .Mapa(168) = TextBox168.Text
            .Mapa(169) = TextBox169.Text
            .Mapa(170) = TextBox170.Text

            ' None of these lines reads Mapa back, so a slot's old value has no effect on what is
            ' written. Each slot in this range is simply overwritten by its box's text.
            .Mapa(171) = TextBox171.Text
            .Mapa(172) = TextBox172.Text
            .Mapa(173) = TextBox173.Text
            .Mapa(174) = TextBox174.Text
            .Mapa(175) = TextBox175.Text
            .Mapa(176) = TextBox176.Text
            .Mapa(177) = TextBox177.Text
            .Mapa(178) = TextBox178.Text
            .Mapa(179) = TextBox179.Text
            .Mapa(180) = TextBox180.Text

            .Mapa(181) = TextBox181.Text
            .Mapa(182) = TextBox182.Text
            .Mapa(183) = TextBox183.Text
            .Mapa(184) = TextBox184.Text
            .Mapa(185) = TextBox185.Text
            .Mapa(186) = TextBox186.Text
            .Mapa(187) = TextBox187.Text
            .Mapa(188) = TextBox188.Text
            .Mapa(189) = TextBox189.Text
            .Mapa(190) = TextBox190.Text

            ' These are the last ten cells. After this group, every slot from 1 to 200 has been
            ' assigned at least once in this call, provided no earlier line threw.
            .Mapa(191) = TextBox191.Text
            .Mapa(192) = TextBox192.Text
            .Mapa(193) = TextBox193.Text
            .Mapa(194) = TextBox194.Text
            .Mapa(195) = TextBox195.Text
            .Mapa(196) = TextBox196.Text
            .Mapa(197) = TextBox197.Text
            .Mapa(198) = TextBox198.Text
            .Mapa(199) = TextBox199.Text
            ' This is the highest index written, so code that reads the map back should treat 200
            ' as the upper bound of the grid.
            .Mapa(200) = TextBox200.Text

        End With

    End Sub

#End Region

End Class
