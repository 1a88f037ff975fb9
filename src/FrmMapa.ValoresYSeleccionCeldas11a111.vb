' Edits the numbers shown in a grid of text boxes on FrmMapa as a group. Clicking any box from
' TextBox11 to TextBox111 shades it slate gray, appends it to the shared Seleccion collection and
' calls MostrarGrupoValores. The step methods then walk Seleccion and rewrite each box's Text by
' adding or subtracting one, or by multiplying or dividing by 1.01 or 1.02, and clamp the results
' to fixed bounds. The increase methods call MatrixLimit after each rewrite, and every step method
' ends by moving focus to BtnTecla. Seleccion connects the click handlers to the step methods, so
' a step touches only boxes that were clicked beforehand.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports VB = Microsoft.VisualBasic


Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form


#Region "ValoresGrupo"

    ''' <summary>
    ''' Raises every selected box by one percent, rounded to a whole number and capped at 255. A box
    ''' at 200 becomes 202, and a box at 254 gives 256.54, rounds to 257 and is cut to 255. Small
    ''' values may not move at all, because 40 times 1.01 is 40.4, which rounds back to 40.
    ''' </summary>
    Private Sub Aumento1PorCiento()

        ' NuevoNumero is Int16, so a converted result above 32767 raises an overflow exception
        ' before the 255 cap is reached. Text that is not numeric fails in the conversion below.
        Dim NuevoNumero As Int16 = 0
        ' The ceiling of 255 is the largest value a Byte holds, so each box ends inside the Byte
        ' range after the clamp.
        Dim Maximo As Byte = 255

        Dim Item As Object

        ' Item is declared Object, so every member access on it is late bound and resolved at run
        ' time against whatever control Seleccion holds.
        For Each Item In Seleccion

            ' Multiplying the late-bound text by 1.01 yields a Double, which CInt rounds to the
            ' nearest integer, so a box at 120 gives 121.2 and then 121.
            NuevoNumero = CInt(Item.text * 1.01)

            If NuevoNumero > Maximo Then NuevoNumero = Maximo

            ' Assigning the Int16 back through late binding stores its decimal string, for example
            ' "202".
            Item.text = NuevoNumero

            ' MatrixLimit is called once per box inside the loop rather than once after it. With n
            ' selected boxes it runs n times, each time after only some boxes have been updated,
            ' and it does not run at all when Seleccion is empty.
            MatrixLimit()
        Next

        ' Moves keyboard focus to BtnTecla after the group edit, and this happens even when
        ' Seleccion is empty.
        BtnTecla.Select()

    End Sub

    ''' <summary>
    ''' Adds one to every selected box, capped at 255, so "254" becomes 255 and "255" stays 255.
    ''' CInt converts the text before the add, so the sum is integer arithmetic rather than string
    ''' concatenation.
    ''' </summary>
    Private Sub Aumento1()

        Dim NuevoNumero As Int16 = 0
        Dim Maximo As Byte = 255

        Dim Item As Object

        For Each Item In Seleccion

            ' CInt rounds a value with a fraction before the add, so "12.5" is rounded to 12 and
            ' then becomes 13.
            NuevoNumero = CInt(Item.text) + 1

            If NuevoNumero > Maximo Then NuevoNumero = Maximo

            Item.text = NuevoNumero

            ' As in the one-percent step, MatrixLimit follows each individual write.
            MatrixLimit()
        Next

        BtnTecla.Select()

    End Sub

    ''' <summary>
    ''' Runs on the press of any mouse button, not on a completed click, so the decrement happens
    ''' even if the pointer leaves the button before release.
    ''' </summary>
    Private Sub BtnValoresMenos_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BtnValoresMenos.MouseDown
        Disminuyo1()
    End Sub

    ''' <summary>
    ''' Subtracts one from every selected box with a floor of 0, so "0" stays 0 and "1" becomes 0.
    ''' Unlike the increase methods it does not call MatrixLimit. Unlike the percentage decreases,
    ''' its lower bound is 0 rather than 100.
    ''' </summary>
    Private Sub Disminuyo1()

        Dim NuevoNumero As Int16 = 0

        Dim Item As Object

        For Each Item In Seleccion

            ' Subtracting an Integer from the late-bound text converts the text to a number first,
            ' so "37" gives 36. The result is narrowed into Int16 on assignment.
            NuevoNumero = Item.text - 1

            If NuevoNumero < 0 Then NuevoNumero = 0

            Item.text = NuevoNumero

        Next

        BtnTecla.Select()

    End Sub

    ''' <summary>
    ''' Divides every positive selected box by 1.02, rounds the result, and raises anything below
    ''' 100 to 100. Dividing instead of multiplying by 0.98 makes this the inverse of a two percent
    ''' increase, so 204 becomes 200. A box at 150 gives 147.06 and ends at 147, while a box at 101
    ''' gives 99.02 and ends at 100. A positive box under 100, such as 50, is set to 100.
    ''' </summary>
    Private Sub Disminuyo2PorCiento()

        Dim NuevoNumero As Int16 = 0
        ' Minimo is applied only to boxes that pass the positive check below, so a box holding 0
        ' stays at 0 and is never lifted to 100.
        Dim Minimo As Byte = 100

        Dim Item As Object

        For Each Item In Seleccion

            ' The late-bound comparison converts the text to a number. Boxes at zero or below are
            ' skipped and not rewritten, so their text keeps its original form.
            If Item.text > 0 Then
                NuevoNumero = CInt(Item.text / 1.02)

                ' The floor is checked after rounding, so the comparison uses the whole number: 99
                ' is lifted to 100 and 100 is kept.
                If NuevoNumero < Minimo Then NuevoNumero = Minimo

                Item.text = NuevoNumero
            End If

        Next

        BtnTecla.Select()

    End Sub

    ''' <summary>
    ''' Works like the two percent decrease but divides by 1.01, so 202 becomes 200. A box at 100
    ''' gives 99.01, rounds to 99 and is raised back to 100, so boxes already at 100 do not change.
    ''' </summary>
    Private Sub Disminuyo1PorCiento()

        Dim NuevoNumero As Int16 = 0
        Dim Minimo As Byte = 100

        Dim Item As Object

        For Each Item In Seleccion

            If Item.text > 0 Then
                ' With the divisor 1.01, a box at 256 gives 253.47, which CInt rounds to 253.
                NuevoNumero = CInt(Item.text / 1.01)

                If NuevoNumero < Minimo Then NuevoNumero = Minimo

                Item.text = NuevoNumero
            End If

        Next

        BtnTecla.Select()

    End Sub

#End Region

#Region "Color Teclas"

    ''' <summary>
    ''' Marks TextBox11 as selected: the fill turns slate gray and the box is appended to Seleccion
    ''' so the step methods above will rewrite it. MostrarGrupoValores runs after the add, so it
    ''' sees the box already included. No membership check precedes Add, so whether a second click
    ''' stores the box twice depends on Seleccion's own type.
    ''' </summary>
    Private Sub TextBox11_Click(sender As Object, e As EventArgs) Handles TextBox11.Click
        TextBox11.BackColor = Color.SlateGray
        Seleccion.Add(TextBox11)
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' The handlers from TextBox12 to TextBox111 repeat this body, each with its own box. None of
    ''' them delegates to a shared routine, so a change to how selection works has to be made in
    ''' each one.
    ''' </summary>
    Private Sub TextBox12_Click(sender As Object, e As EventArgs) Handles TextBox12.Click
        TextBox12.BackColor = Color.SlateGray
        Seleccion.Add(TextBox12)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox13_Click(sender As Object, e As EventArgs) Handles TextBox13.Click
        TextBox13.BackColor = Color.SlateGray
        Seleccion.Add(TextBox13)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox14_Click(sender As Object, e As EventArgs) Handles TextBox14.Click
        TextBox14.BackColor = Color.SlateGray
        Seleccion.Add(TextBox14)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox15_Click(sender As Object, e As EventArgs) Handles TextBox15.Click
        TextBox15.BackColor = Color.SlateGray
        Seleccion.Add(TextBox15)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox16_Click(sender As Object, e As EventArgs) Handles TextBox16.Click
        TextBox16.BackColor = Color.SlateGray
        Seleccion.Add(TextBox16)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox17_Click(sender As Object, e As EventArgs) Handles TextBox17.Click
        TextBox17.BackColor = Color.SlateGray
        Seleccion.Add(TextBox17)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox18_Click(sender As Object, e As EventArgs) Handles TextBox18.Click
        TextBox18.BackColor = Color.SlateGray
        Seleccion.Add(TextBox18)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox19_Click(sender As Object, e As EventArgs) Handles TextBox19.Click
        TextBox19.BackColor = Color.SlateGray
        Seleccion.Add(TextBox19)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox20_Click(sender As Object, e As EventArgs) Handles TextBox20.Click
        TextBox20.BackColor = Color.SlateGray
        Seleccion.Add(TextBox20)
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' The color is set before Add, so if Add throws, the box stays shaded without being in
    ''' Seleccion and MostrarGrupoValores is not reached.
    ''' </summary>
    Private Sub TextBox21_Click(sender As Object, e As EventArgs) Handles TextBox21.Click
        TextBox21.BackColor = Color.SlateGray
        Seleccion.Add(TextBox21)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox22_Click(sender As Object, e As EventArgs) Handles TextBox22.Click
        TextBox22.BackColor = Color.SlateGray
        Seleccion.Add(TextBox22)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox23_Click(sender As Object, e As EventArgs) Handles TextBox23.Click
        TextBox23.BackColor = Color.SlateGray
        Seleccion.Add(TextBox23)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox24_Click(sender As Object, e As EventArgs) Handles TextBox24.Click
        TextBox24.BackColor = Color.SlateGray
        Seleccion.Add(TextBox24)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox25_Click(sender As Object, e As EventArgs) Handles TextBox25.Click
        TextBox25.BackColor = Color.SlateGray
        Seleccion.Add(TextBox25)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox26_Click(sender As Object, e As EventArgs) Handles TextBox26.Click
        TextBox26.BackColor = Color.SlateGray
        Seleccion.Add(TextBox26)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox27_Click(sender As Object, e As EventArgs) Handles TextBox27.Click
        TextBox27.BackColor = Color.SlateGray
        Seleccion.Add(TextBox27)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox28_Click(sender As Object, e As EventArgs) Handles TextBox28.Click
        TextBox28.BackColor = Color.SlateGray
        Seleccion.Add(TextBox28)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox29_Click(sender As Object, e As EventArgs) Handles TextBox29.Click
        TextBox29.BackColor = Color.SlateGray
        Seleccion.Add(TextBox29)
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Nothing in these handlers removes a box from Seleccion or restores its BackColor, so a click
    ''' only ever adds to the selection.
    ''' </summary>
    Private Sub TextBox30_Click(sender As Object, e As EventArgs) Handles TextBox30.Click
        TextBox30.BackColor = Color.SlateGray
        Seleccion.Add(TextBox30)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox31_Click(sender As Object, e As EventArgs) Handles TextBox31.Click
        TextBox31.BackColor = Color.SlateGray
        Seleccion.Add(TextBox31)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox32_Click(sender As Object, e As EventArgs) Handles TextBox32.Click
        TextBox32.BackColor = Color.SlateGray
        Seleccion.Add(TextBox32)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox33_Click(sender As Object, e As EventArgs) Handles TextBox33.Click
        TextBox33.BackColor = Color.SlateGray
        Seleccion.Add(TextBox33)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox34_Click(sender As Object, e As EventArgs) Handles TextBox34.Click
        TextBox34.BackColor = Color.SlateGray
        Seleccion.Add(TextBox34)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox35_Click(sender As Object, e As EventArgs) Handles TextBox35.Click
        TextBox35.BackColor = Color.SlateGray
        Seleccion.Add(TextBox35)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox36_Click(sender As Object, e As EventArgs) Handles TextBox36.Click
        TextBox36.BackColor = Color.SlateGray
        Seleccion.Add(TextBox36)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox37_Click(sender As Object, e As EventArgs) Handles TextBox37.Click
        TextBox37.BackColor = Color.SlateGray
        Seleccion.Add(TextBox37)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox38_Click(sender As Object, e As EventArgs) Handles TextBox38.Click
        TextBox38.BackColor = Color.SlateGray
        Seleccion.Add(TextBox38)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox39_Click(sender As Object, e As EventArgs) Handles TextBox39.Click
        TextBox39.BackColor = Color.SlateGray
        Seleccion.Add(TextBox39)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox40_Click(sender As Object, e As EventArgs) Handles TextBox40.Click
        TextBox40.BackColor = Color.SlateGray
        Seleccion.Add(TextBox40)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox41_Click(sender As Object, e As EventArgs) Handles TextBox41.Click
        TextBox41.BackColor = Color.SlateGray
        Seleccion.Add(TextBox41)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox42_Click(sender As Object, e As EventArgs) Handles TextBox42.Click
        TextBox42.BackColor = Color.SlateGray
        Seleccion.Add(TextBox42)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox43_Click(sender As Object, e As EventArgs) Handles TextBox43.Click
        TextBox43.BackColor = Color.SlateGray
        Seleccion.Add(TextBox43)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox44_Click(sender As Object, e As EventArgs) Handles TextBox44.Click
        TextBox44.BackColor = Color.SlateGray
        Seleccion.Add(TextBox44)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox45_Click(sender As Object, e As EventArgs) Handles TextBox45.Click
        TextBox45.BackColor = Color.SlateGray
        Seleccion.Add(TextBox45)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox46_Click(sender As Object, e As EventArgs) Handles TextBox46.Click
        TextBox46.BackColor = Color.SlateGray
        Seleccion.Add(TextBox46)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox47_Click(sender As Object, e As EventArgs) Handles TextBox47.Click
        TextBox47.BackColor = Color.SlateGray
        Seleccion.Add(TextBox47)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox48_Click(sender As Object, e As EventArgs) Handles TextBox48.Click
        TextBox48.BackColor = Color.SlateGray
        Seleccion.Add(TextBox48)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox49_Click(sender As Object, e As EventArgs) Handles TextBox49.Click
        TextBox49.BackColor = Color.SlateGray
        Seleccion.Add(TextBox49)
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Each handler is tied to its own box through a Handles clause. Renaming or removing a box in
    ''' the designer therefore breaks the matching clause at compile time.
    ''' </summary>
    Private Sub TextBox50_Click(sender As Object, e As EventArgs) Handles TextBox50.Click
        TextBox50.BackColor = Color.SlateGray
        Seleccion.Add(TextBox50)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox51_Click(sender As Object, e As EventArgs) Handles TextBox51.Click
        TextBox51.BackColor = Color.SlateGray
        Seleccion.Add(TextBox51)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox52_Click(sender As Object, e As EventArgs) Handles TextBox52.Click
        TextBox52.BackColor = Color.SlateGray
        Seleccion.Add(TextBox52)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox53_Click(sender As Object, e As EventArgs) Handles TextBox53.Click
        TextBox53.BackColor = Color.SlateGray
        Seleccion.Add(TextBox53)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox54_Click(sender As Object, e As EventArgs) Handles TextBox54.Click
        TextBox54.BackColor = Color.SlateGray
        Seleccion.Add(TextBox54)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox55_Click(sender As Object, e As EventArgs) Handles TextBox55.Click
        TextBox55.BackColor = Color.SlateGray
        Seleccion.Add(TextBox55)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox56_Click(sender As Object, e As EventArgs) Handles TextBox56.Click
        TextBox56.BackColor = Color.SlateGray
        Seleccion.Add(TextBox56)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox57_Click(sender As Object, e As EventArgs) Handles TextBox57.Click
        TextBox57.BackColor = Color.SlateGray
        Seleccion.Add(TextBox57)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox58_Click(sender As Object, e As EventArgs) Handles TextBox58.Click
        TextBox58.BackColor = Color.SlateGray
        Seleccion.Add(TextBox58)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox59_Click(sender As Object, e As EventArgs) Handles TextBox59.Click
        TextBox59.BackColor = Color.SlateGray
        Seleccion.Add(TextBox59)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox60_Click(sender As Object, e As EventArgs) Handles TextBox60.Click
        TextBox60.BackColor = Color.SlateGray
        Seleccion.Add(TextBox60)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox61_Click(sender As Object, e As EventArgs) Handles TextBox61.Click
        TextBox61.BackColor = Color.SlateGray
        Seleccion.Add(TextBox61)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox62_Click(sender As Object, e As EventArgs) Handles TextBox62.Click
        TextBox62.BackColor = Color.SlateGray
        Seleccion.Add(TextBox62)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox63_Click(sender As Object, e As EventArgs) Handles TextBox63.Click
        TextBox63.BackColor = Color.SlateGray
        Seleccion.Add(TextBox63)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox64_Click(sender As Object, e As EventArgs) Handles TextBox64.Click
        TextBox64.BackColor = Color.SlateGray
        Seleccion.Add(TextBox64)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox65_Click(sender As Object, e As EventArgs) Handles TextBox65.Click
        TextBox65.BackColor = Color.SlateGray
        Seleccion.Add(TextBox65)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox66_Click(sender As Object, e As EventArgs) Handles TextBox66.Click
        TextBox66.BackColor = Color.SlateGray
        Seleccion.Add(TextBox66)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox67_Click(sender As Object, e As EventArgs) Handles TextBox67.Click
        TextBox67.BackColor = Color.SlateGray
        Seleccion.Add(TextBox67)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox68_Click(sender As Object, e As EventArgs) Handles TextBox68.Click
        TextBox68.BackColor = Color.SlateGray
        Seleccion.Add(TextBox68)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox69_Click(sender As Object, e As EventArgs) Handles TextBox69.Click
        TextBox69.BackColor = Color.SlateGray
        Seleccion.Add(TextBox69)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox70_Click(sender As Object, e As EventArgs) Handles TextBox70.Click
        TextBox70.BackColor = Color.SlateGray
        Seleccion.Add(TextBox70)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox71_Click(sender As Object, e As EventArgs) Handles TextBox71.Click
        TextBox71.BackColor = Color.SlateGray
        Seleccion.Add(TextBox71)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox72_Click(sender As Object, e As EventArgs) Handles TextBox72.Click
        TextBox72.BackColor = Color.SlateGray
        Seleccion.Add(TextBox72)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox73_Click(sender As Object, e As EventArgs) Handles TextBox73.Click
        TextBox73.BackColor = Color.SlateGray
        Seleccion.Add(TextBox73)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox74_Click(sender As Object, e As EventArgs) Handles TextBox74.Click
        TextBox74.BackColor = Color.SlateGray
        Seleccion.Add(TextBox74)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox75_Click(sender As Object, e As EventArgs) Handles TextBox75.Click
        TextBox75.BackColor = Color.SlateGray
        Seleccion.Add(TextBox75)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox76_Click(sender As Object, e As EventArgs) Handles TextBox76.Click
        TextBox76.BackColor = Color.SlateGray
        Seleccion.Add(TextBox76)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox77_Click(sender As Object, e As EventArgs) Handles TextBox77.Click
        TextBox77.BackColor = Color.SlateGray
        Seleccion.Add(TextBox77)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox78_Click(sender As Object, e As EventArgs) Handles TextBox78.Click
        TextBox78.BackColor = Color.SlateGray
        Seleccion.Add(TextBox78)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox79_Click(sender As Object, e As EventArgs) Handles TextBox79.Click
        TextBox79.BackColor = Color.SlateGray
        Seleccion.Add(TextBox79)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox80_Click(sender As Object, e As EventArgs) Handles TextBox80.Click
        TextBox80.BackColor = Color.SlateGray
        Seleccion.Add(TextBox80)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox81_Click(sender As Object, e As EventArgs) Handles TextBox81.Click
        TextBox81.BackColor = Color.SlateGray
        Seleccion.Add(TextBox81)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox82_Click(sender As Object, e As EventArgs) Handles TextBox82.Click
        TextBox82.BackColor = Color.SlateGray
        Seleccion.Add(TextBox82)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox83_Click(sender As Object, e As EventArgs) Handles TextBox83.Click
        TextBox83.BackColor = Color.SlateGray
        Seleccion.Add(TextBox83)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox84_Click(sender As Object, e As EventArgs) Handles TextBox84.Click
        TextBox84.BackColor = Color.SlateGray
        Seleccion.Add(TextBox84)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox85_Click(sender As Object, e As EventArgs) Handles TextBox85.Click
        TextBox85.BackColor = Color.SlateGray
        Seleccion.Add(TextBox85)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox86_Click(sender As Object, e As EventArgs) Handles TextBox86.Click
        TextBox86.BackColor = Color.SlateGray
        Seleccion.Add(TextBox86)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox87_Click(sender As Object, e As EventArgs) Handles TextBox87.Click
        TextBox87.BackColor = Color.SlateGray
        Seleccion.Add(TextBox87)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox88_Click(sender As Object, e As EventArgs) Handles TextBox88.Click
        TextBox88.BackColor = Color.SlateGray
        Seleccion.Add(TextBox88)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox89_Click(sender As Object, e As EventArgs) Handles TextBox89.Click
        TextBox89.BackColor = Color.SlateGray
        Seleccion.Add(TextBox89)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox90_Click(sender As Object, e As EventArgs) Handles TextBox90.Click
        TextBox90.BackColor = Color.SlateGray
        Seleccion.Add(TextBox90)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox91_Click(sender As Object, e As EventArgs) Handles TextBox91.Click
        TextBox91.BackColor = Color.SlateGray
        Seleccion.Add(TextBox91)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox92_Click(sender As Object, e As EventArgs) Handles TextBox92.Click
        TextBox92.BackColor = Color.SlateGray
        Seleccion.Add(TextBox92)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox93_Click(sender As Object, e As EventArgs) Handles TextBox93.Click
        TextBox93.BackColor = Color.SlateGray
        Seleccion.Add(TextBox93)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox94_Click(sender As Object, e As EventArgs) Handles TextBox94.Click
        TextBox94.BackColor = Color.SlateGray
        Seleccion.Add(TextBox94)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox95_Click(sender As Object, e As EventArgs) Handles TextBox95.Click
        TextBox95.BackColor = Color.SlateGray
        Seleccion.Add(TextBox95)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox96_Click(sender As Object, e As EventArgs) Handles TextBox96.Click
        TextBox96.BackColor = Color.SlateGray
        Seleccion.Add(TextBox96)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox97_Click(sender As Object, e As EventArgs) Handles TextBox97.Click
        TextBox97.BackColor = Color.SlateGray
        Seleccion.Add(TextBox97)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox98_Click(sender As Object, e As EventArgs) Handles TextBox98.Click
        TextBox98.BackColor = Color.SlateGray
        Seleccion.Add(TextBox98)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox99_Click(sender As Object, e As EventArgs) Handles TextBox99.Click
        TextBox99.BackColor = Color.SlateGray
        Seleccion.Add(TextBox99)
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' The handler ignores sender and e and names its box directly, so the same code cannot serve
    ''' another box without editing every reference.
    ''' </summary>
    Private Sub TextBox100_Click(sender As Object, e As EventArgs) Handles TextBox100.Click
        TextBox100.BackColor = Color.SlateGray
        Seleccion.Add(TextBox100)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox101_Click(sender As Object, e As EventArgs) Handles TextBox101.Click
        TextBox101.BackColor = Color.SlateGray
        Seleccion.Add(TextBox101)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox102_Click(sender As Object, e As EventArgs) Handles TextBox102.Click
        TextBox102.BackColor = Color.SlateGray
        Seleccion.Add(TextBox102)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox103_Click(sender As Object, e As EventArgs) Handles TextBox103.Click
        TextBox103.BackColor = Color.SlateGray
        Seleccion.Add(TextBox103)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox104_Click(sender As Object, e As EventArgs) Handles TextBox104.Click
        TextBox104.BackColor = Color.SlateGray
        Seleccion.Add(TextBox104)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox105_Click(sender As Object, e As EventArgs) Handles TextBox105.Click
        TextBox105.BackColor = Color.SlateGray
        Seleccion.Add(TextBox105)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox106_Click(sender As Object, e As EventArgs) Handles TextBox106.Click
        TextBox106.BackColor = Color.SlateGray
        Seleccion.Add(TextBox106)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox107_Click(sender As Object, e As EventArgs) Handles TextBox107.Click
        TextBox107.BackColor = Color.SlateGray
        Seleccion.Add(TextBox107)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox108_Click(sender As Object, e As EventArgs) Handles TextBox108.Click
        TextBox108.BackColor = Color.SlateGray
        Seleccion.Add(TextBox108)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox109_Click(sender As Object, e As EventArgs) Handles TextBox109.Click
        TextBox109.BackColor = Color.SlateGray
        Seleccion.Add(TextBox109)
        MostrarGrupoValores()
    End Sub

    Private Sub TextBox110_Click(sender As Object, e As EventArgs) Handles TextBox110.Click
        TextBox110.BackColor = Color.SlateGray
        Seleccion.Add(TextBox110)
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' TextBox111 is the last box in this range. A new box added to the grid becomes selectable
    ''' only if it gets its own handler of this same form.
    ''' </summary>
    Private Sub TextBox111_Click(sender As Object, e As EventArgs) Handles TextBox111.Click
        TextBox111.BackColor = Color.SlateGray
        Seleccion.Add(TextBox111)
        MostrarGrupoValores()
    End Sub

#End Region

End Class
