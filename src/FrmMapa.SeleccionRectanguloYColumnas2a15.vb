' Lets the user select cells of the map grid and shows or hides the values group to match. On
' mouse-up over TLPMapa, a rectangle is built from SelIni and the current cursor position, clamped
' to the matrix extent in AnchoMatriz. Each cell of Cuadricula whose reference point falls
' strictly inside that rectangle is painted SlateGray and added to Seleccion. SeleccionarTodo and
' the SeleccionarColumnaN methods add fixed sets of text boxes the same way and always show the
' values group. SlateGray is the shared marker: mouse-up decides whether anything is selected by
' scanning cell colours, so cells painted by any of these methods count. SelIni must already hold
' the drag start in matrix coordinates when mouse-up runs.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends a drag. The end point is read from the global cursor position rather than from e, and
    ''' the selection only grows, because cells outside the rectangle keep whatever colour they
    ''' already have.
    ''' </summary>
    Private Sub TLPMapa_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TLPMapa.MouseUp
        ' Cleared first so that it ends up True only if the colour scan below finds a gray cell.
        HaySel = False

        ' PointToClient maps the screen cursor into this form's client area, and subtracting
        ' OrigenMatriz makes the point relative to the matrix, the same frame SelIni and SelRect
        ' use.
        SelEnd = PointToClient(MousePosition) - OrigenMatriz 'Relativa a .Location
        ' Fixed offsets of 19 and 21 are taken off before clamping. For example, a cursor at (119,
        ' 121) relative to OrigenMatriz gives SelEnd = (100, 100).
        SelEnd.X -= 19
        SelEnd.Y -= 21
        ' Each axis is clamped to the range 0 to AnchoMatriz, so dragging past the matrix edge
        ' still gives a rectangle on the grid. For example, X = -5 becomes 0.
        If SelEnd.X < 0 Then SelEnd.X = 0
        If SelEnd.Y < 0 Then SelEnd.Y = 0
        If SelEnd.X > AnchoMatriz.X Then SelEnd.X = AnchoMatriz.X
        If SelEnd.Y > AnchoMatriz.Y Then SelEnd.Y = AnchoMatriz.Y

        ' Normalises the rectangle so the drag can go in any direction. For example, SelIni.X = 80
        ' and SelEnd.X = 30 give SelRect.X = 30 and Width = 50. Y is handled the same way below.
        If SelIni.X > SelEnd.X Then
            SelRect.Width = SelIni.X - SelEnd.X
            SelRect.X = SelEnd.X
        Else
            SelRect.Width = SelEnd.X - SelIni.X
            SelRect.X = SelIni.X
        End If
        If SelIni.Y > SelEnd.Y Then
            SelRect.Height = SelIni.Y - SelEnd.Y
            SelRect.Y = SelEnd.Y
        Else
            SelRect.Height = SelEnd.Y - SelIni.Y
            SelRect.Y = SelIni.Y
        End If
        ' SelIni is not clamped in this method, so the size is capped again here to keep the
        ' rectangle within the matrix extent.
        If SelRect.Width > AnchoMatriz.X Then SelRect.Width = AnchoMatriz.X
        If SelRect.Height > AnchoMatriz.Y Then SelRect.Height = AnchoMatriz.Y

        ' Hit test on one reference point per cell. X is Location.X - Btn500.Width + AnchoMatriz.X
        ' / 40, and Y is Location.Y - Btn2.Height + half the cell height. With Location.X = 150,
        ' Btn500.Width = 50 and AnchoMatriz.X = 800, X = 150 - 50 + 20 = 120. With SelRect.X = 100
        ' and Width = 50, 100 < 120 < 150, so the cell is hit. All four comparisons are strict, so
        ' a point exactly on an edge is not selected, and / makes the arithmetic floating point.
        For Each sq In Cuadricula
            Dim sqX As Short = sq.Location.X - Btn500.Width + AnchoMatriz.X / 40
            If sq.Location.X - Btn500.Width + AnchoMatriz.X / 40 > SelRect.X AndAlso sq.Location.Y - Btn2.Height + sq.height / 2 > SelRect.Y AndAlso sq.Location.X - Btn500.Width + AnchoMatriz.X / 40 < SelRect.X + SelRect.Width AndAlso sq.Location.Y - Btn2.Height + sq.height / 2 < SelRect.Y + SelRect.Height Then
                sq.BackColor = Color.SlateGray
                ' No membership check is made, so a cell caught again by a later drag is passed to
                ' Add again.
                Seleccion.Add(sq)
            End If
        Next

        ' Selection is judged by colour, not by Seleccion, so gray cells left from earlier drags
        ' or column selections also count. The loop stops at the first match.
        For Each sq In Cuadricula
            Dim sqColor As Color = sq.backcolor
            If sqColor = Color.SlateGray Then
                HaySel = True
                Exit For
            End If
        Next
        ' The values group is visible exactly when at least one cell is gray.
        If HaySel = True Then
            MostrarGrupoValores()
        Else
            OcultarGrupoValores()
        End If
    End Sub

    ''' <summary>
    ''' Adds every cell of Cuadricula to Seleccion and paints it. The group is shown without any
    ''' check, because a non-empty grid always leaves something selected.
    ''' </summary>
    Private Sub SeleccionarTodo()
        For Each sq In Cuadricula
            Seleccion.Add(sq)
            sq.backcolor = Color.SlateGray
        Next
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column n uses TextBox(10n-9) through TextBox(10n), ten boxes per column: here 11 to 20. Like
    ''' the methods that follow, it adds to any existing selection without clearing it, does not set
    ''' HaySel, and always shows the values group.
    ''' </summary>
    Private Sub SeleccionarColumna2()
        Seleccion.Add(TextBox11)
        TextBox11.BackColor = Color.SlateGray
        Seleccion.Add(TextBox12)
        TextBox12.BackColor = Color.SlateGray
        Seleccion.Add(TextBox13)
        TextBox13.BackColor = Color.SlateGray
        Seleccion.Add(TextBox14)
        TextBox14.BackColor = Color.SlateGray
        Seleccion.Add(TextBox15)
        TextBox15.BackColor = Color.SlateGray
        Seleccion.Add(TextBox16)
        TextBox16.BackColor = Color.SlateGray
        Seleccion.Add(TextBox17)
        TextBox17.BackColor = Color.SlateGray
        Seleccion.Add(TextBox18)
        TextBox18.BackColor = Color.SlateGray
        Seleccion.Add(TextBox19)
        TextBox19.BackColor = Color.SlateGray
        Seleccion.Add(TextBox20)
        TextBox20.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Same pattern for column 3: TextBox21 to TextBox30.
    ''' </summary>
    Private Sub SeleccionarColumna3()
        Seleccion.Add(TextBox21)
        TextBox21.BackColor = Color.SlateGray
        Seleccion.Add(TextBox22)
        TextBox22.BackColor = Color.SlateGray
        Seleccion.Add(TextBox23)
        TextBox23.BackColor = Color.SlateGray
        Seleccion.Add(TextBox24)
        TextBox24.BackColor = Color.SlateGray
        Seleccion.Add(TextBox25)
        TextBox25.BackColor = Color.SlateGray
        Seleccion.Add(TextBox26)
        TextBox26.BackColor = Color.SlateGray
        Seleccion.Add(TextBox27)
        TextBox27.BackColor = Color.SlateGray
        Seleccion.Add(TextBox28)
        TextBox28.BackColor = Color.SlateGray
        Seleccion.Add(TextBox29)
        TextBox29.BackColor = Color.SlateGray
        Seleccion.Add(TextBox30)
        TextBox30.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 4: TextBox31 to TextBox40, added and painted in that order.
    ''' </summary>
    Private Sub SeleccionarColumna4()
        Seleccion.Add(TextBox31)
        TextBox31.BackColor = Color.SlateGray
        Seleccion.Add(TextBox32)
        TextBox32.BackColor = Color.SlateGray
        Seleccion.Add(TextBox33)
        TextBox33.BackColor = Color.SlateGray
        Seleccion.Add(TextBox34)
        TextBox34.BackColor = Color.SlateGray
        Seleccion.Add(TextBox35)
        TextBox35.BackColor = Color.SlateGray
        Seleccion.Add(TextBox36)
        TextBox36.BackColor = Color.SlateGray
        Seleccion.Add(TextBox37)
        TextBox37.BackColor = Color.SlateGray
        Seleccion.Add(TextBox38)
        TextBox38.BackColor = Color.SlateGray
        Seleccion.Add(TextBox39)
        TextBox39.BackColor = Color.SlateGray
        Seleccion.Add(TextBox40)
        TextBox40.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 5: TextBox41 to TextBox50.
    ''' </summary>
    Private Sub SeleccionarColumna5()
        Seleccion.Add(TextBox41)
        TextBox41.BackColor = Color.SlateGray
        Seleccion.Add(TextBox42)
        TextBox42.BackColor = Color.SlateGray
        Seleccion.Add(TextBox43)
        TextBox43.BackColor = Color.SlateGray
        Seleccion.Add(TextBox44)
        TextBox44.BackColor = Color.SlateGray
        Seleccion.Add(TextBox45)
        TextBox45.BackColor = Color.SlateGray
        Seleccion.Add(TextBox46)
        TextBox46.BackColor = Color.SlateGray
        Seleccion.Add(TextBox47)
        TextBox47.BackColor = Color.SlateGray
        Seleccion.Add(TextBox48)
        TextBox48.BackColor = Color.SlateGray
        Seleccion.Add(TextBox49)
        TextBox49.BackColor = Color.SlateGray
        Seleccion.Add(TextBox50)
        TextBox50.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 6: TextBox51 to TextBox60.
    ''' </summary>
    Private Sub SeleccionarColumna6()
        Seleccion.Add(TextBox51)
        TextBox51.BackColor = Color.SlateGray
        Seleccion.Add(TextBox52)
        TextBox52.BackColor = Color.SlateGray
        Seleccion.Add(TextBox53)
        TextBox53.BackColor = Color.SlateGray
        Seleccion.Add(TextBox54)
        TextBox54.BackColor = Color.SlateGray
        Seleccion.Add(TextBox55)
        TextBox55.BackColor = Color.SlateGray
        Seleccion.Add(TextBox56)
        TextBox56.BackColor = Color.SlateGray
        Seleccion.Add(TextBox57)
        TextBox57.BackColor = Color.SlateGray
        Seleccion.Add(TextBox58)
        TextBox58.BackColor = Color.SlateGray
        Seleccion.Add(TextBox59)
        TextBox59.BackColor = Color.SlateGray
        Seleccion.Add(TextBox60)
        TextBox60.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 7: TextBox61 to TextBox70.
    ''' </summary>
    Private Sub SeleccionarColumna7()
        Seleccion.Add(TextBox61)
        TextBox61.BackColor = Color.SlateGray
        Seleccion.Add(TextBox62)
        TextBox62.BackColor = Color.SlateGray
        Seleccion.Add(TextBox63)
        TextBox63.BackColor = Color.SlateGray
        Seleccion.Add(TextBox64)
        TextBox64.BackColor = Color.SlateGray
        Seleccion.Add(TextBox65)
        TextBox65.BackColor = Color.SlateGray
        Seleccion.Add(TextBox66)
        TextBox66.BackColor = Color.SlateGray
        Seleccion.Add(TextBox67)
        TextBox67.BackColor = Color.SlateGray
        Seleccion.Add(TextBox68)
        TextBox68.BackColor = Color.SlateGray
        Seleccion.Add(TextBox69)
        TextBox69.BackColor = Color.SlateGray
        Seleccion.Add(TextBox70)
        TextBox70.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 8: TextBox71 to TextBox80.
    ''' </summary>
    Private Sub SeleccionarColumna8()
        Seleccion.Add(TextBox71)
        TextBox71.BackColor = Color.SlateGray
        Seleccion.Add(TextBox72)
        TextBox72.BackColor = Color.SlateGray
        Seleccion.Add(TextBox73)
        TextBox73.BackColor = Color.SlateGray
        Seleccion.Add(TextBox74)
        TextBox74.BackColor = Color.SlateGray
        Seleccion.Add(TextBox75)
        TextBox75.BackColor = Color.SlateGray
        Seleccion.Add(TextBox76)
        TextBox76.BackColor = Color.SlateGray
        Seleccion.Add(TextBox77)
        TextBox77.BackColor = Color.SlateGray
        Seleccion.Add(TextBox78)
        TextBox78.BackColor = Color.SlateGray
        Seleccion.Add(TextBox79)
        TextBox79.BackColor = Color.SlateGray
        Seleccion.Add(TextBox80)
        TextBox80.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 9: TextBox81 to TextBox90.
    ''' </summary>
    Private Sub SeleccionarColumna9()
        Seleccion.Add(TextBox81)
        TextBox81.BackColor = Color.SlateGray
        Seleccion.Add(TextBox82)
        TextBox82.BackColor = Color.SlateGray
        Seleccion.Add(TextBox83)
        TextBox83.BackColor = Color.SlateGray
        Seleccion.Add(TextBox84)
        TextBox84.BackColor = Color.SlateGray
        Seleccion.Add(TextBox85)
        TextBox85.BackColor = Color.SlateGray
        Seleccion.Add(TextBox86)
        TextBox86.BackColor = Color.SlateGray
        Seleccion.Add(TextBox87)
        TextBox87.BackColor = Color.SlateGray
        Seleccion.Add(TextBox88)
        TextBox88.BackColor = Color.SlateGray
        Seleccion.Add(TextBox89)
        TextBox89.BackColor = Color.SlateGray
        Seleccion.Add(TextBox90)
        TextBox90.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 10: TextBox91 to TextBox100.
    ''' </summary>
    Private Sub SeleccionarColumna10()
        Seleccion.Add(TextBox91)
        TextBox91.BackColor = Color.SlateGray
        Seleccion.Add(TextBox92)
        TextBox92.BackColor = Color.SlateGray
        Seleccion.Add(TextBox93)
        TextBox93.BackColor = Color.SlateGray
        Seleccion.Add(TextBox94)
        TextBox94.BackColor = Color.SlateGray
        Seleccion.Add(TextBox95)
        TextBox95.BackColor = Color.SlateGray
        Seleccion.Add(TextBox96)
        TextBox96.BackColor = Color.SlateGray
        Seleccion.Add(TextBox97)
        TextBox97.BackColor = Color.SlateGray
        Seleccion.Add(TextBox98)
        TextBox98.BackColor = Color.SlateGray
        Seleccion.Add(TextBox99)
        TextBox99.BackColor = Color.SlateGray
        Seleccion.Add(TextBox100)
        TextBox100.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 11: TextBox101 to TextBox110.
    ''' </summary>
    Private Sub SeleccionarColumna11()
        Seleccion.Add(TextBox101)
        TextBox101.BackColor = Color.SlateGray
        Seleccion.Add(TextBox102)
        TextBox102.BackColor = Color.SlateGray
        Seleccion.Add(TextBox103)
        TextBox103.BackColor = Color.SlateGray
        Seleccion.Add(TextBox104)
        TextBox104.BackColor = Color.SlateGray
        Seleccion.Add(TextBox105)
        TextBox105.BackColor = Color.SlateGray
        Seleccion.Add(TextBox106)
        TextBox106.BackColor = Color.SlateGray
        Seleccion.Add(TextBox107)
        TextBox107.BackColor = Color.SlateGray
        Seleccion.Add(TextBox108)
        TextBox108.BackColor = Color.SlateGray
        Seleccion.Add(TextBox109)
        TextBox109.BackColor = Color.SlateGray
        Seleccion.Add(TextBox110)
        TextBox110.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 12: TextBox111 to TextBox120.
    ''' </summary>
    Private Sub SeleccionarColumna12()
        Seleccion.Add(TextBox111)
        TextBox111.BackColor = Color.SlateGray
        Seleccion.Add(TextBox112)
        TextBox112.BackColor = Color.SlateGray
        Seleccion.Add(TextBox113)
        TextBox113.BackColor = Color.SlateGray
        Seleccion.Add(TextBox114)
        TextBox114.BackColor = Color.SlateGray
        Seleccion.Add(TextBox115)
        TextBox115.BackColor = Color.SlateGray
        Seleccion.Add(TextBox116)
        TextBox116.BackColor = Color.SlateGray
        Seleccion.Add(TextBox117)
        TextBox117.BackColor = Color.SlateGray
        Seleccion.Add(TextBox118)
        TextBox118.BackColor = Color.SlateGray
        Seleccion.Add(TextBox119)
        TextBox119.BackColor = Color.SlateGray
        Seleccion.Add(TextBox120)
        TextBox120.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 13: TextBox121 to TextBox130.
    ''' </summary>
    Private Sub SeleccionarColumna13()
        Seleccion.Add(TextBox121)
        TextBox121.BackColor = Color.SlateGray
        Seleccion.Add(TextBox122)
        TextBox122.BackColor = Color.SlateGray
        Seleccion.Add(TextBox123)
        TextBox123.BackColor = Color.SlateGray
        Seleccion.Add(TextBox124)
        TextBox124.BackColor = Color.SlateGray
        Seleccion.Add(TextBox125)
        TextBox125.BackColor = Color.SlateGray
        Seleccion.Add(TextBox126)
        TextBox126.BackColor = Color.SlateGray
        Seleccion.Add(TextBox127)
        TextBox127.BackColor = Color.SlateGray
        Seleccion.Add(TextBox128)
        TextBox128.BackColor = Color.SlateGray
        Seleccion.Add(TextBox129)
        TextBox129.BackColor = Color.SlateGray
        Seleccion.Add(TextBox130)
        TextBox130.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 14: TextBox131 to TextBox140.
    ''' </summary>
    Private Sub SeleccionarColumna14()
        Seleccion.Add(TextBox131)
        TextBox131.BackColor = Color.SlateGray
        Seleccion.Add(TextBox132)
        TextBox132.BackColor = Color.SlateGray
        Seleccion.Add(TextBox133)
        TextBox133.BackColor = Color.SlateGray
        Seleccion.Add(TextBox134)
        TextBox134.BackColor = Color.SlateGray
        Seleccion.Add(TextBox135)
        TextBox135.BackColor = Color.SlateGray
        Seleccion.Add(TextBox136)
        TextBox136.BackColor = Color.SlateGray
        Seleccion.Add(TextBox137)
        TextBox137.BackColor = Color.SlateGray
        Seleccion.Add(TextBox138)
        TextBox138.BackColor = Color.SlateGray
        Seleccion.Add(TextBox139)
        TextBox139.BackColor = Color.SlateGray
        Seleccion.Add(TextBox140)
        TextBox140.BackColor = Color.SlateGray
        MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Column 15, the last here: TextBox141 to TextBox150, which is 10 × 15 - 9 through 10 × 15.
    ''' </summary>
    Private Sub SeleccionarColumna15()
        Seleccion.Add(TextBox141)
        TextBox141.BackColor = Color.SlateGray
        Seleccion.Add(TextBox142)
        TextBox142.BackColor = Color.SlateGray
        Seleccion.Add(TextBox143)
        TextBox143.BackColor = Color.SlateGray
        Seleccion.Add(TextBox144)
        TextBox144.BackColor = Color.SlateGray
        Seleccion.Add(TextBox145)
        TextBox145.BackColor = Color.SlateGray
        Seleccion.Add(TextBox146)
        TextBox146.BackColor = Color.SlateGray
        Seleccion.Add(TextBox147)
        TextBox147.BackColor = Color.SlateGray
        Seleccion.Add(TextBox148)
        TextBox148.BackColor = Color.SlateGray
        Seleccion.Add(TextBox149)
        TextBox149.BackColor = Color.SlateGray
        Seleccion.Add(TextBox150)
        TextBox150.BackColor = Color.SlateGray
        ' Each box is painted SlateGray, so a later mouse-up colour scan will treat this column as
        ' selected even if the drag hits nothing.
        MostrarGrupoValores()
    End Sub

End Class
