' Extends the form with methods that select a whole column or a whole row of numbered text boxes
' in a grid. Each selected box is added to the shared Seleccion collection and painted SlateGray,
' and MostrarGrupoValores is called once the group is complete. A column method takes ten
' consecutively numbered boxes: column n covers TextBox(10·(n−1)+1) through TextBox(10·n), so
' column 16 is 151–160 and column 20 is 191–200. A row method takes one box from each block of
' ten, stepping by ten, for example 11, 21, … 191. No method here clears Seleccion or resets
' colors first, so each call adds to any selection already in place.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

#Region " Metodos Privados "

    ''' <summary>
    ''' Selects column 16 as the ten boxes TextBox151 to TextBox160. By the 10·(n−1)+1 rule, 10·15+1
    ''' = 151 is its first box and 10·16 = 160 is its last.
    ''' </summary>
    Private Sub SeleccionarColumna16()
        ' Each box is added to Seleccion and then recolored, one pair at a time, so the collection
        ' and the highlighted boxes stay in step. A box added to or removed from this method needs
        ' both of its lines.
        Seleccion.Add(TextBox151)
        ' SlateGray is the only color these methods set, and nothing in this file restores a box's
        ' previous BackColor.
        TextBox151.BackColor = Color.SlateGray
        Seleccion.Add(TextBox152)
        TextBox152.BackColor = Color.SlateGray
        Seleccion.Add(TextBox153)
        TextBox153.BackColor = Color.SlateGray
        Seleccion.Add(TextBox154)
        TextBox154.BackColor = Color.SlateGray
        Seleccion.Add(TextBox155)
        TextBox155.BackColor = Color.SlateGray
        Seleccion.Add(TextBox156)
        TextBox156.BackColor = Color.SlateGray
        Seleccion.Add(TextBox157)
        TextBox157.BackColor = Color.SlateGray
        Seleccion.Add(TextBox158)
        TextBox158.BackColor = Color.SlateGray
        Seleccion.Add(TextBox159)
        TextBox159.BackColor = Color.SlateGray
        Seleccion.Add(TextBox160)
        TextBox160.BackColor = Color.SlateGray

        ' This call comes only after all ten boxes are in Seleccion, so MostrarGrupoValores sees
        ' the whole column. Moving it above the last Add would run it with a partial group.
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 17 is TextBox161 to TextBox170, that is 10·16+1 through 10·17, built with the same
    ''' add-then-paint pairs as column 16.
    ''' </summary>
    Private Sub SeleccionarColumna17()
        Seleccion.Add(TextBox161)
        TextBox161.BackColor = Color.SlateGray
        Seleccion.Add(TextBox162)
        TextBox162.BackColor = Color.SlateGray
        Seleccion.Add(TextBox163)
        TextBox163.BackColor = Color.SlateGray
        Seleccion.Add(TextBox164)
        TextBox164.BackColor = Color.SlateGray
        Seleccion.Add(TextBox165)
        TextBox165.BackColor = Color.SlateGray
        Seleccion.Add(TextBox166)
        TextBox166.BackColor = Color.SlateGray
        Seleccion.Add(TextBox167)
        TextBox167.BackColor = Color.SlateGray
        Seleccion.Add(TextBox168)
        TextBox168.BackColor = Color.SlateGray
        Seleccion.Add(TextBox169)
        TextBox169.BackColor = Color.SlateGray
        Seleccion.Add(TextBox170)
        TextBox170.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 18 is boxes 171–180 (10·17+1 to 10·18). Box 171 is also picked by SeleccionarFila05
    ''' and box 178 by SeleccionarFila50. Running this method and one of those rows therefore adds
    ''' that box to Seleccion twice, unless the collection itself rejects repeats.
    ''' </summary>
    Private Sub SeleccionarColumna18()
        Seleccion.Add(TextBox171)
        TextBox171.BackColor = Color.SlateGray
        Seleccion.Add(TextBox172)
        TextBox172.BackColor = Color.SlateGray
        Seleccion.Add(TextBox173)
        TextBox173.BackColor = Color.SlateGray
        Seleccion.Add(TextBox174)
        TextBox174.BackColor = Color.SlateGray
        Seleccion.Add(TextBox175)
        TextBox175.BackColor = Color.SlateGray
        Seleccion.Add(TextBox176)
        TextBox176.BackColor = Color.SlateGray
        Seleccion.Add(TextBox177)
        TextBox177.BackColor = Color.SlateGray
        Seleccion.Add(TextBox178)
        TextBox178.BackColor = Color.SlateGray
        Seleccion.Add(TextBox179)
        TextBox179.BackColor = Color.SlateGray
        Seleccion.Add(TextBox180)
        TextBox180.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 19 is boxes 181–190 (10·18+1 to 10·19), with the same hand-off to MostrarGrupoValores
    ''' after the tenth box.
    ''' </summary>
    Private Sub SeleccionarColumna19()
        Seleccion.Add(TextBox181)
        TextBox181.BackColor = Color.SlateGray
        Seleccion.Add(TextBox182)
        TextBox182.BackColor = Color.SlateGray
        Seleccion.Add(TextBox183)
        TextBox183.BackColor = Color.SlateGray
        Seleccion.Add(TextBox184)
        TextBox184.BackColor = Color.SlateGray
        Seleccion.Add(TextBox185)
        TextBox185.BackColor = Color.SlateGray
        Seleccion.Add(TextBox186)
        TextBox186.BackColor = Color.SlateGray
        Seleccion.Add(TextBox187)
        TextBox187.BackColor = Color.SlateGray
        Seleccion.Add(TextBox188)
        TextBox188.BackColor = Color.SlateGray
        Seleccion.Add(TextBox189)
        TextBox189.BackColor = Color.SlateGray
        Seleccion.Add(TextBox190)
        TextBox190.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 20 is boxes 191–200 (10·19+1 to 10·20), the highest-numbered block. The row methods
    ''' in this file reach into it through TextBox191 to TextBox198.
    ''' </summary>
    Private Sub SeleccionarColumna20()
        Seleccion.Add(TextBox191)
        TextBox191.BackColor = Color.SlateGray
        Seleccion.Add(TextBox192)
        TextBox192.BackColor = Color.SlateGray
        Seleccion.Add(TextBox193)
        TextBox193.BackColor = Color.SlateGray
        Seleccion.Add(TextBox194)
        TextBox194.BackColor = Color.SlateGray
        Seleccion.Add(TextBox195)
        TextBox195.BackColor = Color.SlateGray
        Seleccion.Add(TextBox196)
        TextBox196.BackColor = Color.SlateGray
        Seleccion.Add(TextBox197)
        TextBox197.BackColor = Color.SlateGray
        Seleccion.Add(TextBox198)
        TextBox198.BackColor = Color.SlateGray
        Seleccion.Add(TextBox199)
        TextBox199.BackColor = Color.SlateGray
        Seleccion.Add(TextBox200)
        TextBox200.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 05 takes the first box of every block of ten, from block 11–20 up to block 191–200. That
    ''' gives TextBox11, 21, 31, … 191: nineteen boxes, each ten apart. The walk starts at 11, so
    ''' its first box comes from block 11–20.
    ''' </summary>
    Private Sub SeleccionarFila05()
        ' Boxes are added from the lowest block to the highest, so they reach Seleccion in
        ' ascending number: 11 before 21, and 21 before 191.
        Seleccion.Add(TextBox11)
        TextBox11.BackColor = Color.SlateGray
        Seleccion.Add(TextBox21)
        TextBox21.BackColor = Color.SlateGray
        Seleccion.Add(TextBox31)
        TextBox31.BackColor = Color.SlateGray
        Seleccion.Add(TextBox41)
        TextBox41.BackColor = Color.SlateGray
        Seleccion.Add(TextBox51)
        TextBox51.BackColor = Color.SlateGray
        Seleccion.Add(TextBox61)
        TextBox61.BackColor = Color.SlateGray
        Seleccion.Add(TextBox71)
        TextBox71.BackColor = Color.SlateGray
        Seleccion.Add(TextBox81)
        TextBox81.BackColor = Color.SlateGray
        Seleccion.Add(TextBox91)
        TextBox91.BackColor = Color.SlateGray
        Seleccion.Add(TextBox101)
        TextBox101.BackColor = Color.SlateGray
        Seleccion.Add(TextBox111)
        TextBox111.BackColor = Color.SlateGray
        Seleccion.Add(TextBox121)
        TextBox121.BackColor = Color.SlateGray
        Seleccion.Add(TextBox131)
        TextBox131.BackColor = Color.SlateGray
        Seleccion.Add(TextBox141)
        TextBox141.BackColor = Color.SlateGray
        ' TextBox151 is also the first box of column 16, so this pair repeats the first step of
        ' SeleccionarColumna16. Each row method shares exactly one box with each column method.
        Seleccion.Add(TextBox151)
        TextBox151.BackColor = Color.SlateGray
        Seleccion.Add(TextBox161)
        TextBox161.BackColor = Color.SlateGray
        Seleccion.Add(TextBox171)
        TextBox171.BackColor = Color.SlateGray
        Seleccion.Add(TextBox181)
        TextBox181.BackColor = Color.SlateGray
        Seleccion.Add(TextBox191)
        TextBox191.BackColor = Color.SlateGray

        ' Called once, after the nineteenth box (TextBox191), so the whole row is in Seleccion
        ' before MostrarGrupoValores runs.
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 10 is the same walk shifted to the second box of each block: 12, 22, … 192, nineteen
    ''' boxes in all. Its box in column 16, for example, is 152, which SeleccionarColumna16 also
    ''' adds.
    ''' </summary>
    Private Sub SeleccionarFila10()
        Seleccion.Add(TextBox12)
        TextBox12.BackColor = Color.SlateGray
        Seleccion.Add(TextBox22)
        TextBox22.BackColor = Color.SlateGray
        Seleccion.Add(TextBox32)
        TextBox32.BackColor = Color.SlateGray
        Seleccion.Add(TextBox42)
        TextBox42.BackColor = Color.SlateGray
        Seleccion.Add(TextBox52)
        TextBox52.BackColor = Color.SlateGray
        Seleccion.Add(TextBox62)
        TextBox62.BackColor = Color.SlateGray
        Seleccion.Add(TextBox72)
        TextBox72.BackColor = Color.SlateGray
        Seleccion.Add(TextBox82)
        TextBox82.BackColor = Color.SlateGray
        Seleccion.Add(TextBox92)
        TextBox92.BackColor = Color.SlateGray
        Seleccion.Add(TextBox102)
        TextBox102.BackColor = Color.SlateGray
        Seleccion.Add(TextBox112)
        TextBox112.BackColor = Color.SlateGray
        Seleccion.Add(TextBox122)
        TextBox122.BackColor = Color.SlateGray
        Seleccion.Add(TextBox132)
        TextBox132.BackColor = Color.SlateGray
        Seleccion.Add(TextBox142)
        TextBox142.BackColor = Color.SlateGray
        Seleccion.Add(TextBox152)
        TextBox152.BackColor = Color.SlateGray
        Seleccion.Add(TextBox162)
        TextBox162.BackColor = Color.SlateGray
        Seleccion.Add(TextBox172)
        TextBox172.BackColor = Color.SlateGray
        Seleccion.Add(TextBox182)
        TextBox182.BackColor = Color.SlateGray
        Seleccion.Add(TextBox192)
        TextBox192.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 15 takes the third box of each block: 13, 23, … 193. Worked check: the box it takes from
    ''' block 141–150 is 140 + 3 = 143.
    ''' </summary>
    Private Sub SeleccionarFila15()
        Seleccion.Add(TextBox13)
        TextBox13.BackColor = Color.SlateGray
        Seleccion.Add(TextBox23)
        TextBox23.BackColor = Color.SlateGray
        Seleccion.Add(TextBox33)
        TextBox33.BackColor = Color.SlateGray
        Seleccion.Add(TextBox43)
        TextBox43.BackColor = Color.SlateGray
        Seleccion.Add(TextBox53)
        TextBox53.BackColor = Color.SlateGray
        Seleccion.Add(TextBox63)
        TextBox63.BackColor = Color.SlateGray
        Seleccion.Add(TextBox73)
        TextBox73.BackColor = Color.SlateGray
        Seleccion.Add(TextBox83)
        TextBox83.BackColor = Color.SlateGray
        Seleccion.Add(TextBox93)
        TextBox93.BackColor = Color.SlateGray
        Seleccion.Add(TextBox103)
        TextBox103.BackColor = Color.SlateGray
        Seleccion.Add(TextBox113)
        TextBox113.BackColor = Color.SlateGray
        Seleccion.Add(TextBox123)
        TextBox123.BackColor = Color.SlateGray
        Seleccion.Add(TextBox133)
        TextBox133.BackColor = Color.SlateGray
        Seleccion.Add(TextBox143)
        TextBox143.BackColor = Color.SlateGray
        Seleccion.Add(TextBox153)
        TextBox153.BackColor = Color.SlateGray
        Seleccion.Add(TextBox163)
        TextBox163.BackColor = Color.SlateGray
        Seleccion.Add(TextBox173)
        TextBox173.BackColor = Color.SlateGray
        Seleccion.Add(TextBox183)
        TextBox183.BackColor = Color.SlateGray
        Seleccion.Add(TextBox193)
        TextBox193.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 20 takes the fourth box of each block: 14, 24, … 194, again nineteen boxes added in
    ''' ascending order before the single MostrarGrupoValores call.
    ''' </summary>
    Private Sub SeleccionarFila20()
        Seleccion.Add(TextBox14)
        TextBox14.BackColor = Color.SlateGray
        Seleccion.Add(TextBox24)
        TextBox24.BackColor = Color.SlateGray
        Seleccion.Add(TextBox34)
        TextBox34.BackColor = Color.SlateGray
        Seleccion.Add(TextBox44)
        TextBox44.BackColor = Color.SlateGray
        Seleccion.Add(TextBox54)
        TextBox54.BackColor = Color.SlateGray
        Seleccion.Add(TextBox64)
        TextBox64.BackColor = Color.SlateGray
        Seleccion.Add(TextBox74)
        TextBox74.BackColor = Color.SlateGray
        Seleccion.Add(TextBox84)
        TextBox84.BackColor = Color.SlateGray
        Seleccion.Add(TextBox94)
        TextBox94.BackColor = Color.SlateGray
        Seleccion.Add(TextBox104)
        TextBox104.BackColor = Color.SlateGray
        Seleccion.Add(TextBox114)
        TextBox114.BackColor = Color.SlateGray
        Seleccion.Add(TextBox124)
        TextBox124.BackColor = Color.SlateGray
        Seleccion.Add(TextBox134)
        TextBox134.BackColor = Color.SlateGray
        Seleccion.Add(TextBox144)
        TextBox144.BackColor = Color.SlateGray
        Seleccion.Add(TextBox154)
        TextBox154.BackColor = Color.SlateGray
        Seleccion.Add(TextBox164)
        TextBox164.BackColor = Color.SlateGray
        Seleccion.Add(TextBox174)
        TextBox174.BackColor = Color.SlateGray
        Seleccion.Add(TextBox184)
        TextBox184.BackColor = Color.SlateGray
        Seleccion.Add(TextBox194)
        TextBox194.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 25 takes the fifth box of each block: 15, 25, … 195. Its last box, 195, sits in the
    ''' middle of column 20's range 191–200.
    ''' </summary>
    Private Sub SeleccionarFila25()
        Seleccion.Add(TextBox15)
        TextBox15.BackColor = Color.SlateGray
        Seleccion.Add(TextBox25)
        TextBox25.BackColor = Color.SlateGray
        Seleccion.Add(TextBox35)
        TextBox35.BackColor = Color.SlateGray
        Seleccion.Add(TextBox45)
        TextBox45.BackColor = Color.SlateGray
        Seleccion.Add(TextBox55)
        TextBox55.BackColor = Color.SlateGray
        Seleccion.Add(TextBox65)
        TextBox65.BackColor = Color.SlateGray
        Seleccion.Add(TextBox75)
        TextBox75.BackColor = Color.SlateGray
        Seleccion.Add(TextBox85)
        TextBox85.BackColor = Color.SlateGray
        Seleccion.Add(TextBox95)
        TextBox95.BackColor = Color.SlateGray
        Seleccion.Add(TextBox105)
        TextBox105.BackColor = Color.SlateGray
        Seleccion.Add(TextBox115)
        TextBox115.BackColor = Color.SlateGray
        Seleccion.Add(TextBox125)
        TextBox125.BackColor = Color.SlateGray
        Seleccion.Add(TextBox135)
        TextBox135.BackColor = Color.SlateGray
        Seleccion.Add(TextBox145)
        TextBox145.BackColor = Color.SlateGray
        Seleccion.Add(TextBox155)
        TextBox155.BackColor = Color.SlateGray
        Seleccion.Add(TextBox165)
        TextBox165.BackColor = Color.SlateGray
        Seleccion.Add(TextBox175)
        TextBox175.BackColor = Color.SlateGray
        Seleccion.Add(TextBox185)
        TextBox185.BackColor = Color.SlateGray
        Seleccion.Add(TextBox195)
        TextBox195.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 30 takes the sixth box of each block: 16, 26, … 196.
    ''' </summary>
    Private Sub SeleccionarFila30()
        Seleccion.Add(TextBox16)
        TextBox16.BackColor = Color.SlateGray
        Seleccion.Add(TextBox26)
        TextBox26.BackColor = Color.SlateGray
        Seleccion.Add(TextBox36)
        TextBox36.BackColor = Color.SlateGray
        Seleccion.Add(TextBox46)
        TextBox46.BackColor = Color.SlateGray
        Seleccion.Add(TextBox56)
        TextBox56.BackColor = Color.SlateGray
        Seleccion.Add(TextBox66)
        TextBox66.BackColor = Color.SlateGray
        Seleccion.Add(TextBox76)
        TextBox76.BackColor = Color.SlateGray
        Seleccion.Add(TextBox86)
        TextBox86.BackColor = Color.SlateGray
        Seleccion.Add(TextBox96)
        TextBox96.BackColor = Color.SlateGray
        Seleccion.Add(TextBox106)
        TextBox106.BackColor = Color.SlateGray
        Seleccion.Add(TextBox116)
        TextBox116.BackColor = Color.SlateGray
        Seleccion.Add(TextBox126)
        TextBox126.BackColor = Color.SlateGray
        Seleccion.Add(TextBox136)
        TextBox136.BackColor = Color.SlateGray
        Seleccion.Add(TextBox146)
        TextBox146.BackColor = Color.SlateGray
        Seleccion.Add(TextBox156)
        TextBox156.BackColor = Color.SlateGray
        Seleccion.Add(TextBox166)
        TextBox166.BackColor = Color.SlateGray
        Seleccion.Add(TextBox176)
        TextBox176.BackColor = Color.SlateGray
        Seleccion.Add(TextBox186)
        TextBox186.BackColor = Color.SlateGray
        Seleccion.Add(TextBox196)
        TextBox196.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 40 takes the seventh box of each block: 17, 27, … 197. The row methods here are named
    ''' 05, 10, 15, 20, 25, 30, 40, 50, while the box position rises by one each time. The position
    ''' therefore follows the method's place in that sequence, not the number in its name: row 40
    ''' maps to 7, not 8.
    ''' </summary>
    Private Sub SeleccionarFila40()
        Seleccion.Add(TextBox17)
        TextBox17.BackColor = Color.SlateGray
        Seleccion.Add(TextBox27)
        TextBox27.BackColor = Color.SlateGray
        Seleccion.Add(TextBox37)
        TextBox37.BackColor = Color.SlateGray
        Seleccion.Add(TextBox47)
        TextBox47.BackColor = Color.SlateGray
        Seleccion.Add(TextBox57)
        TextBox57.BackColor = Color.SlateGray
        Seleccion.Add(TextBox67)
        TextBox67.BackColor = Color.SlateGray
        Seleccion.Add(TextBox77)
        TextBox77.BackColor = Color.SlateGray
        Seleccion.Add(TextBox87)
        TextBox87.BackColor = Color.SlateGray
        Seleccion.Add(TextBox97)
        TextBox97.BackColor = Color.SlateGray
        Seleccion.Add(TextBox107)
        TextBox107.BackColor = Color.SlateGray
        Seleccion.Add(TextBox117)
        TextBox117.BackColor = Color.SlateGray
        Seleccion.Add(TextBox127)
        TextBox127.BackColor = Color.SlateGray
        Seleccion.Add(TextBox137)
        TextBox137.BackColor = Color.SlateGray
        Seleccion.Add(TextBox147)
        TextBox147.BackColor = Color.SlateGray
        Seleccion.Add(TextBox157)
        TextBox157.BackColor = Color.SlateGray
        Seleccion.Add(TextBox167)
        TextBox167.BackColor = Color.SlateGray
        Seleccion.Add(TextBox177)
        TextBox177.BackColor = Color.SlateGray
        Seleccion.Add(TextBox187)
        TextBox187.BackColor = Color.SlateGray
        Seleccion.Add(TextBox197)
        TextBox197.BackColor = Color.SlateGray

        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Row 50 takes the eighth box of each block: 18, 28, … 198. This is the highest position any
    ''' row method here selects. Boxes ending in 9 or 0, such as 159 and 160, are reached in this
    ''' file only through the column methods.
    ''' </summary>
    Private Sub SeleccionarFila50()
        ' As in every row method, the first box comes from block 11–20 and the last from block
        ' 191–200. Box 18 here and box 198 at the end differ by 18 blocks × 10 = 180.
        Seleccion.Add(TextBox18)
        TextBox18.BackColor = Color.SlateGray
        Seleccion.Add(TextBox28)
        TextBox28.BackColor = Color.SlateGray
        Seleccion.Add(TextBox38)
        TextBox38.BackColor = Color.SlateGray
        Seleccion.Add(TextBox48)
        TextBox48.BackColor = Color.SlateGray
        Seleccion.Add(TextBox58)
        TextBox58.BackColor = Color.SlateGray
        Seleccion.Add(TextBox68)
        TextBox68.BackColor = Color.SlateGray
        Seleccion.Add(TextBox78)
        TextBox78.BackColor = Color.SlateGray
        Seleccion.Add(TextBox88)
        TextBox88.BackColor = Color.SlateGray
        Seleccion.Add(TextBox98)
        TextBox98.BackColor = Color.SlateGray
        Seleccion.Add(TextBox108)
        TextBox108.BackColor = Color.SlateGray
        Seleccion.Add(TextBox118)
        TextBox118.BackColor = Color.SlateGray
        Seleccion.Add(TextBox128)
        TextBox128.BackColor = Color.SlateGray
        Seleccion.Add(TextBox138)
        TextBox138.BackColor = Color.SlateGray
        Seleccion.Add(TextBox148)
        TextBox148.BackColor = Color.SlateGray
        Seleccion.Add(TextBox158)
        TextBox158.BackColor = Color.SlateGray
        Seleccion.Add(TextBox168)
        TextBox168.BackColor = Color.SlateGray
        Seleccion.Add(TextBox178)
        TextBox178.BackColor = Color.SlateGray
        Seleccion.Add(TextBox188)
        TextBox188.BackColor = Color.SlateGray
        Seleccion.Add(TextBox198)
        TextBox198.BackColor = Color.SlateGray

        ' Hand-off after the nineteenth box, TextBox198, as in the other row methods, so
        ' MostrarGrupoValores sees the complete row.
        MostrarGrupoValores()
    End Sub

#End Region

End Class
