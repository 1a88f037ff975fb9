Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    'Me creo la grilla donde la cargo

    ''' <summary>
    ''' Declaration order is not grid order: TextBox21, TextBox31 and TextBox131 are declared out of
    ''' sequence. Only the order of the Add calls in CreoCuadricula decides a cell's position, so
    ''' moving or sorting these declarations changes nothing, and adding a cell here alone does not
    ''' put it in the grid.
    ''' </summary>
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox11 is the first cell, position 1, although TextBox21 is declared above it. Each field
    ''' here is Friend WithEvents, so code anywhere in the same assembly can reach it directly, and
    ''' any method with a Handles clause on the field is wired to whichever TextBox the field holds
    ''' at that moment.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The minus-ten rule works only because each field's number matches the order of its Add line.
    ''' TextBox22 is position 12 because eleven Add calls run before it, not because of its name.
    ''' Renaming the field keeps it at 12 as long as its Add line stays in place, but the name would
    ''' then no longer tell its position.
    ''' </summary>
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox31 is declared between 24 and 25 but still becomes position 21 in the grid, because
    ''' CreoCuadricula adds it in numeric order.
    ''' </summary>
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Replacing the control held by one of these fields after CreoCuadricula has run does not
    ''' update the grid. The collection keeps the reference it was given, so Cuadricula(15) still
    ''' points to the old TextBox25. Any Handles-based event handling, however, moves to the new
    ''' control, and the two no longer agree.
    ''' </summary>
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Deleting a declaration such as this one without deleting its Add line stops the class from
    ''' compiling, because CreoCuadricula names every field. Deleting both compiles, but TextBox41
    ''' then takes position 30 instead of TextBox40, and Count drops to 189.
    ''' </summary>
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox50 is position 40. The grid and the field are two routes to one control, so a handler
    ''' wired to TextBox50 runs the same way whether the user types in the box or code changes its
    ''' Text through Cuadricula(40).
    ''' </summary>
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' To go from a position back to a field, add 10. Position 50 is TextBox60, position 136 is
    ''' TextBox146 and position 190 is TextBox200. This reverse rule holds only while the Add calls
    ''' keep their unbroken numeric order.
    ''' </summary>
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox131 sits between 126 and 127 here but becomes position 121 in the grid, because
    ''' CreoCuadricula adds it in numeric order.
    ''' </summary>
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox146 is position 136, since 146 - 10 = 136. The Add calls carry the same rule on
    ''' through TextBox200. Each name they use must exist as a field of FrmMapa, or CreoCuadricula
    ''' does not compile.
    ''' </summary>
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills Cuadricula with TextBox11 through TextBox200, in numeric order, 190 cells in all. The
    ''' collection is 1-based, so a cell's position is its number minus 10. For example,
    ''' Cuadricula(1) is TextBox11, Cuadricula(47) is TextBox57 and Cuadricula(190) is TextBox200.
    ''' Code that fills or reads the map by position depends on this exact order. Inserting,
    ''' removing or reordering a line shifts every later cell by one. Cuadricula must already hold a
    ''' Collection before this runs, since every line calls Add on it. It must also run after the
    ''' TextBox fields are assigned, because each line reads the field at call time. A field that is
    ''' still Nothing would not add its control. No keys are given, so a second call cannot fail on
    ''' a duplicate key. Instead it appends another 190 entries at positions 191 to 380 that point
    ''' to the same controls, and Count no longer matches the grid.
    ''' </summary>
    Private Sub CreoCuadricula()
        ' The key, Before and After arguments are all Nothing, so each item is appended at the end
        ' with no key. Cells can therefore be found only by numeric index, not by name. This first
        ' Add makes TextBox11 position 1.
        Me.Cuadricula.Add(Me.TextBox11, Nothing, Nothing, Nothing)
        ' Each Add appends after the current last item, so a cell's position is the number of Add
        ' calls that ran before it, plus one. TextBox12 is position 2 only because exactly one
        ' call comes before it.
        Me.Cuadricula.Add(Me.TextBox12, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox13, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox14, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox15, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox16, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox17, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox18, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox19, Nothing, Nothing, Nothing)
        ' TextBox20 completes positions 1 to 10. The cells come in runs of ten names:
        ' TextBox(10k+1) to TextBox(10k+10) land at positions 10(k-1)+1 to 10k. For k = 2, that
        ' puts TextBox21 to TextBox30 at positions 11 to 20.
        Me.Cuadricula.Add(Me.TextBox20, Nothing, Nothing, Nothing)
        ' TextBox21 is position 11 here, even though it is the first TextBox declared in the
        ' class.
        Me.Cuadricula.Add(Me.TextBox21, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox22, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox23, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox24, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox25, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox26, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox27, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox28, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox29, Nothing, Nothing, Nothing)
        ' TextBox30 is position 20, the end of the second run. After this line Count is 20, which
        ' gives a quick check that no line in the first twenty was dropped or doubled.
        Me.Cuadricula.Add(Me.TextBox30, Nothing, Nothing, Nothing)
        ' TextBox31 lands at position 21 because it is added after TextBox30, whatever its place
        ' among the declarations.
        Me.Cuadricula.Add(Me.TextBox31, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox32, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox33, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox34, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox35, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox36, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox37, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox38, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox39, Nothing, Nothing, Nothing)
        ' Passing Nothing for both Before and After is what makes every call an append. If either
        ' one were given an index, the control would be inserted mid-collection and every later
        ' item would be renumbered. For example, adding TextBox40 with Before set to 1 would push
        ' TextBox11 to position 2.
        Me.Cuadricula.Add(Me.TextBox40, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox41, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox42, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox43, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox44, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox45, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox46, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox47, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox48, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox49, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox50, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox51, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox52, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox53, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox54, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox55, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox56, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox57, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox58, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox59, Nothing, Nothing, Nothing)
        ' Items come back from the collection typed as Object, because they are stored without a
        ' type. Reading Cuadricula(50) gives TextBox60 as Object, so code that uses TextBox
        ' members on it must cast it to TextBox when Option Strict is on.
        Me.Cuadricula.Add(Me.TextBox60, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox61, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox62, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox63, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox64, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox65, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox66, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox67, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox68, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox69, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox70, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox71, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox72, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox73, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox74, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox75, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox76, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox77, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox78, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox79, Nothing, Nothing, Nothing)
        ' Nothing here stops the same control from being added twice. Adding TextBox80 twice would
        ' give it positions 70 and 71, push TextBox81 from 71 to 72, and leave Count at 191 after
        ' one call.
        Me.Cuadricula.Add(Me.TextBox80, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox81, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox82, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox83, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox84, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox85, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox86, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox87, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox88, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox89, Nothing, Nothing, Nothing)
        ' TextBox90 is position 80. Loops over the grid should run from 1 to Count, not from 0 to
        ' Count - 1, because the collection is 1-based. In that range, index 1 is TextBox11 and
        ' index Count is the last cell.
        Me.Cuadricula.Add(Me.TextBox90, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox91, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox92, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox93, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox94, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox95, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox96, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox97, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox98, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox99, Nothing, Nothing, Nothing)
        ' TextBox100 is position 90, since 100 - 10 = 90. The offset of 10 holds for every cell
        ' because the numbers run from 11 to 200 with no gaps.
        Me.Cuadricula.Add(Me.TextBox100, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox101, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox102, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox103, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox104, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox105, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox106, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox107, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox108, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox109, Nothing, Nothing, Nothing)
        ' TextBox110 is position 100. It makes a convenient checkpoint, since the hundredth cell
        ' is the one that ends the tenth run of ten.
        Me.Cuadricula.Add(Me.TextBox110, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox111, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox112, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox113, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox114, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox115, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox116, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox117, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox118, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox119, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox120, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox121, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox122, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox123, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox124, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox125, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox126, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox127, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox128, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox129, Nothing, Nothing, Nothing)
        ' Items have no keys, so finding the position of a given TextBox means walking the
        ' collection and comparing references. For TextBox130, that walk stops at index 120.
        Me.Cuadricula.Add(Me.TextBox130, Nothing, Nothing, Nothing)
        ' TextBox131 is position 121 and must stay between TextBox130 and TextBox132, or positions
        ' 121 and 122 swap.
        Me.Cuadricula.Add(Me.TextBox131, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox132, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox133, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox134, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox135, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox136, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox137, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox138, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox139, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox140, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox141, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox142, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox143, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox144, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox145, Nothing, Nothing, Nothing)
        ' TextBox146 is position 136. The lines from here on add TextBox147 to TextBox200 at
        ' positions 137 to 190, under the same minus-ten rule.
        Me.Cuadricula.Add(Me.TextBox146, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox147, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox148, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox149, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox150, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox151, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox152, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox153, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox154, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox155, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox156, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox157, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox158, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox159, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox160, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox161, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox162, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox163, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox164, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox165, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox166, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox167, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox168, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox169, Nothing, Nothing, Nothing)
        ' Cuadricula holds references, not copies. Setting the Text of Cuadricula(160) after a
        ' cast changes what TextBox170 shows, and the new text can be read through either name.
        Me.Cuadricula.Add(Me.TextBox170, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox171, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox172, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox173, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox174, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox175, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox176, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox177, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox178, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox179, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox180, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox181, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox182, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox183, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox184, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox185, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox186, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox187, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox188, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox189, Nothing, Nothing, Nothing)
        ' TextBox190 is position 180, so Count reaches 180 here. Ten more calls finish the grid.
        Me.Cuadricula.Add(Me.TextBox190, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox191, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox192, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox193, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox194, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox195, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox196, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox197, Nothing, Nothing, Nothing)
        Me.Cuadricula.Add(Me.TextBox198, Nothing, Nothing, Nothing)
        ' TextBox199 is position 189. Appending a new cell after the TextBox200 line would give it
        ' position 191. That is the only place where a new line leaves every existing position
        ' unchanged.
        Me.Cuadricula.Add(Me.TextBox199, Nothing, Nothing, Nothing)
        ' The last cell, TextBox200, is position 190, so Count is 190 after one call. An index
        ' below 1 or above Count raises an error rather than returning Nothing.
        Me.Cuadricula.Add(Me.TextBox200, Nothing, Nothing, Nothing)

    End Sub

End Class
