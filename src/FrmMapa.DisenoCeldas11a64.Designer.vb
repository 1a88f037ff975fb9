Partial Class FrmMapa
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TLPMapa.Controls.Add(Me.TextBox177, 17, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox178, 17, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox179, 17, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox180, 17, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox181, 18, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox182, 18, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox183, 18, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox184, 18, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox185, 18, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox186, 18, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox187, 18, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox188, 18, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox189, 18, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox190, 18, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox191, 19, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox192, 19, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox193, 19, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox194, 19, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox195, 19, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox196, 19, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox197, 19, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox198, 19, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox199, 19, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox200, 19, 10)
        Me.TLPMapa.Controls.Add(Me.LblReferencia, 20, 11)
        Me.TLPMapa.Controls.Add(Me.BtnRT, 0, 0)
        Me.TLPMapa.Controls.Add(Me.Btn2, 1, 0)
        Me.TLPMapa.Controls.Add(Me.Btn3, 2, 0)
        Me.TLPMapa.Controls.Add(Me.Btn4, 3, 0)
        Me.TLPMapa.Controls.Add(Me.TextBox22, 2, 2)
        Me.TLPMapa.Controls.Add(Me.Btn5, 4, 0)
        Me.TLPMapa.Controls.Add(Me.Btn6, 5, 0)
        Me.TLPMapa.Controls.Add(Me.Btn7, 6, 0)
        Me.TLPMapa.Controls.Add(Me.Btn8, 7, 0)
        Me.TLPMapa.Controls.Add(Me.Btn9, 8, 0)
        Me.TLPMapa.Controls.Add(Me.Btn10, 9, 0)
        Me.TLPMapa.Controls.Add(Me.Btn11, 10, 0)
        Me.TLPMapa.Controls.Add(Me.Btn12, 11, 0)
        Me.TLPMapa.Controls.Add(Me.Btn13, 12, 0)
        Me.TLPMapa.Controls.Add(Me.Btn14, 13, 0)
        Me.TLPMapa.Controls.Add(Me.Btn15, 14, 0)
        Me.TLPMapa.Controls.Add(Me.Btn16, 15, 0)
        Me.TLPMapa.Controls.Add(Me.Btn17, 16, 0)
        Me.TLPMapa.Controls.Add(Me.Btn18, 17, 0)
        Me.TLPMapa.Controls.Add(Me.Btn19, 18, 0)
        Me.TLPMapa.Controls.Add(Me.Btn20, 19, 0)
        Me.TLPMapa.Controls.Add(Me.Btn500, 0, 1)
        Me.TLPMapa.Controls.Add(Me.Btn1000, 0, 2)
        Me.TLPMapa.Controls.Add(Me.Btn1500, 0, 3)
        Me.TLPMapa.Controls.Add(Me.Btn2000, 0, 4)
        Me.TLPMapa.Controls.Add(Me.Btn2500, 0, 5)
        Me.TLPMapa.Controls.Add(Me.Btn3000, 0, 6)
        Me.TLPMapa.Controls.Add(Me.Btn4000, 0, 7)
        Me.TLPMapa.Controls.Add(Me.Btn5000, 0, 8)
        Me.TLPMapa.Controls.Add(Me.Btn6000, 0, 9)
        Me.TLPMapa.Controls.Add(Me.Btn7000, 0, 10)
        Me.TLPMapa.Location = New System.Drawing.Point(5, 0)
        Me.TLPMapa.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TLPMapa.Name = "TLPMapa"
        Me.TLPMapa.RowCount = 12
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.0009!))
        Me.TLPMapa.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.9900988!))
        Me.TLPMapa.Size = New System.Drawing.Size(605, 316)
        Me.TLPMapa.TabIndex = 0
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox11.BackColor = System.Drawing.Color.Black
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox11.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(38, 36)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox11.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(22, 12)
        Me.TextBox11.TabIndex = 253
        Me.TextBox11.Text = "255"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox11.WordWrap = False
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox12.BackColor = System.Drawing.Color.Black
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox12.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(38, 64)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox12.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(22, 12)
        Me.TextBox12.TabIndex = 254
        Me.TextBox12.Text = "255"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox12.WordWrap = False
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox13.BackColor = System.Drawing.Color.Black
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox13.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(38, 92)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox13.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(22, 12)
        Me.TextBox13.TabIndex = 255
        Me.TextBox13.Text = "255"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox13.WordWrap = False
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox14.BackColor = System.Drawing.Color.Black
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox14.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(38, 120)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox14.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(22, 12)
        Me.TextBox14.TabIndex = 256
        Me.TextBox14.Text = "255"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox14.WordWrap = False
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox15.BackColor = System.Drawing.Color.Black
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox15.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.White
        Me.TextBox15.Location = New System.Drawing.Point(38, 148)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox15.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(22, 12)
        Me.TextBox15.TabIndex = 257
        Me.TextBox15.Text = "255"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox15.WordWrap = False
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox16.BackColor = System.Drawing.Color.Black
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox16.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.White
        Me.TextBox16.Location = New System.Drawing.Point(38, 176)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox16.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(22, 12)
        Me.TextBox16.TabIndex = 258
        Me.TextBox16.Text = "255"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox16.WordWrap = False
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox17.BackColor = System.Drawing.Color.Black
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox17.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.White
        Me.TextBox17.Location = New System.Drawing.Point(38, 204)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox17.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(22, 12)
        Me.TextBox17.TabIndex = 259
        Me.TextBox17.Text = "255"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox17.WordWrap = False
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox18.BackColor = System.Drawing.Color.Black
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox18.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.White
        Me.TextBox18.Location = New System.Drawing.Point(38, 232)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox18.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(22, 12)
        Me.TextBox18.TabIndex = 260
        Me.TextBox18.Text = "255"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox18.WordWrap = False
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox19.BackColor = System.Drawing.Color.Black
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox19.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.White
        Me.TextBox19.Location = New System.Drawing.Point(38, 260)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox19.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(22, 12)
        Me.TextBox19.TabIndex = 261
        Me.TextBox19.Text = "255"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox19.WordWrap = False
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox20.BackColor = System.Drawing.Color.Black
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox20.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.White
        Me.TextBox20.Location = New System.Drawing.Point(38, 288)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox20.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(22, 12)
        Me.TextBox20.TabIndex = 262
        Me.TextBox20.Text = "255"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox20.WordWrap = False
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox21.BackColor = System.Drawing.Color.Black
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox21.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.White
        Me.TextBox21.Location = New System.Drawing.Point(68, 36)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox21.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(22, 12)
        Me.TextBox21.TabIndex = 263
        Me.TextBox21.Text = "255"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox21.WordWrap = False
        '
        'TextBox23
        '
        Me.TextBox23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox23.BackColor = System.Drawing.Color.Black
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox23.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.White
        Me.TextBox23.Location = New System.Drawing.Point(68, 92)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox23.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(22, 12)
        Me.TextBox23.TabIndex = 265
        Me.TextBox23.Text = "255"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox23.WordWrap = False
        '
        'TextBox24
        '
        Me.TextBox24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox24.BackColor = System.Drawing.Color.Black
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox24.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.White
        Me.TextBox24.Location = New System.Drawing.Point(68, 120)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox24.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(22, 12)
        Me.TextBox24.TabIndex = 266
        Me.TextBox24.Text = "255"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox24.WordWrap = False
        '
        'TextBox25
        '
        Me.TextBox25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox25.BackColor = System.Drawing.Color.Black
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox25.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.White
        Me.TextBox25.Location = New System.Drawing.Point(68, 148)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox25.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(22, 12)
        Me.TextBox25.TabIndex = 267
        Me.TextBox25.Text = "255"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox25.WordWrap = False
        '
        'TextBox26
        '
        Me.TextBox26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox26.BackColor = System.Drawing.Color.Black
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox26.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.White
        Me.TextBox26.Location = New System.Drawing.Point(68, 176)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox26.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(22, 12)
        Me.TextBox26.TabIndex = 268
        Me.TextBox26.Text = "255"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox26.WordWrap = False
        '
        'TextBox27
        '
        Me.TextBox27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox27.BackColor = System.Drawing.Color.Black
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox27.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.White
        Me.TextBox27.Location = New System.Drawing.Point(68, 204)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox27.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(22, 12)
        Me.TextBox27.TabIndex = 269
        Me.TextBox27.Text = "255"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox27.WordWrap = False
        '
        'TextBox28
        '
        Me.TextBox28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox28.BackColor = System.Drawing.Color.Black
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox28.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.White
        Me.TextBox28.Location = New System.Drawing.Point(68, 232)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox28.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(22, 12)
        Me.TextBox28.TabIndex = 270
        Me.TextBox28.Text = "255"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox28.WordWrap = False
        '
        'TextBox29
        '
        Me.TextBox29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox29.BackColor = System.Drawing.Color.Black
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox29.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.White
        Me.TextBox29.Location = New System.Drawing.Point(68, 260)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox29.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(22, 12)
        Me.TextBox29.TabIndex = 271
        Me.TextBox29.Text = "255"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox29.WordWrap = False
        '
        'TextBox30
        '
        Me.TextBox30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox30.BackColor = System.Drawing.Color.Black
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox30.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.White
        Me.TextBox30.Location = New System.Drawing.Point(68, 288)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox30.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(22, 12)
        Me.TextBox30.TabIndex = 272
        Me.TextBox30.Text = "255"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox30.WordWrap = False
        '
        'TextBox31
        '
        Me.TextBox31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox31.BackColor = System.Drawing.Color.Black
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox31.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.White
        Me.TextBox31.Location = New System.Drawing.Point(98, 36)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox31.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(22, 12)
        Me.TextBox31.TabIndex = 273
        Me.TextBox31.Text = "255"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox31.WordWrap = False
        '
        'TextBox32
        '
        Me.TextBox32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox32.BackColor = System.Drawing.Color.Black
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox32.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.White
        Me.TextBox32.Location = New System.Drawing.Point(98, 64)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox32.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(22, 12)
        Me.TextBox32.TabIndex = 274
        Me.TextBox32.Text = "255"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox32.WordWrap = False
        '
        'TextBox33
        '
        Me.TextBox33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox33.BackColor = System.Drawing.Color.Black
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox33.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.White
        Me.TextBox33.Location = New System.Drawing.Point(98, 92)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox33.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox33.Multiline = True
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(22, 12)
        Me.TextBox33.TabIndex = 275
        Me.TextBox33.Text = "255"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox33.WordWrap = False
        '
        'TextBox34
        '
        Me.TextBox34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox34.BackColor = System.Drawing.Color.Black
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox34.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.White
        Me.TextBox34.Location = New System.Drawing.Point(98, 120)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox34.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(22, 12)
        Me.TextBox34.TabIndex = 276
        Me.TextBox34.Text = "255"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox34.WordWrap = False
        '
        'TextBox35
        '
        Me.TextBox35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox35.BackColor = System.Drawing.Color.Black
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox35.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.White
        Me.TextBox35.Location = New System.Drawing.Point(98, 148)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox35.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox35.Multiline = True
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(22, 12)
        Me.TextBox35.TabIndex = 277
        Me.TextBox35.Text = "255"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox35.WordWrap = False
        '
        'TextBox36
        '
        Me.TextBox36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox36.BackColor = System.Drawing.Color.Black
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox36.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.White
        Me.TextBox36.Location = New System.Drawing.Point(98, 176)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox36.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(22, 12)
        Me.TextBox36.TabIndex = 278
        Me.TextBox36.Text = "255"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox36.WordWrap = False
        '
        'TextBox37
        '
        Me.TextBox37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox37.BackColor = System.Drawing.Color.Black
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox37.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.White
        Me.TextBox37.Location = New System.Drawing.Point(98, 204)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox37.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(22, 12)
        Me.TextBox37.TabIndex = 279
        Me.TextBox37.Text = "255"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox37.WordWrap = False
        '
        'TextBox38
        '
        Me.TextBox38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox38.BackColor = System.Drawing.Color.Black
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox38.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.ForeColor = System.Drawing.Color.White
        Me.TextBox38.Location = New System.Drawing.Point(98, 232)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox38.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(22, 12)
        Me.TextBox38.TabIndex = 280
        Me.TextBox38.Text = "255"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox38.WordWrap = False
        '
        'TextBox39
        '
        Me.TextBox39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox39.BackColor = System.Drawing.Color.Black
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox39.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.White
        Me.TextBox39.Location = New System.Drawing.Point(98, 260)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox39.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(22, 12)
        Me.TextBox39.TabIndex = 281
        Me.TextBox39.Text = "255"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox39.WordWrap = False
        '
        'TextBox40
        '
        Me.TextBox40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox40.BackColor = System.Drawing.Color.Black
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox40.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.ForeColor = System.Drawing.Color.White
        Me.TextBox40.Location = New System.Drawing.Point(98, 288)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox40.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox40.Multiline = True
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(22, 12)
        Me.TextBox40.TabIndex = 282
        Me.TextBox40.Text = "255"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox40.WordWrap = False
        '
        'TextBox41
        '
        Me.TextBox41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox41.BackColor = System.Drawing.Color.Black
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox41.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.ForeColor = System.Drawing.Color.White
        Me.TextBox41.Location = New System.Drawing.Point(128, 36)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox41.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox41.Multiline = True
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(22, 12)
        Me.TextBox41.TabIndex = 283
        Me.TextBox41.Text = "255"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox41.WordWrap = False
        '
        'TextBox42
        '
        Me.TextBox42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox42.BackColor = System.Drawing.Color.Black
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox42.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.ForeColor = System.Drawing.Color.White
        Me.TextBox42.Location = New System.Drawing.Point(128, 64)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox42.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(22, 12)
        Me.TextBox42.TabIndex = 284
        Me.TextBox42.Text = "255"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox42.WordWrap = False
        '
        'TextBox43
        '
        Me.TextBox43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox43.BackColor = System.Drawing.Color.Black
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox43.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.ForeColor = System.Drawing.Color.White
        Me.TextBox43.Location = New System.Drawing.Point(128, 92)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox43.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox43.Multiline = True
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(22, 12)
        Me.TextBox43.TabIndex = 285
        Me.TextBox43.Text = "255"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox43.WordWrap = False
        '
        'TextBox44
        '
        Me.TextBox44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox44.BackColor = System.Drawing.Color.Black
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox44.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.ForeColor = System.Drawing.Color.White
        Me.TextBox44.Location = New System.Drawing.Point(128, 120)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox44.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox44.Multiline = True
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(22, 12)
        Me.TextBox44.TabIndex = 286
        Me.TextBox44.Text = "255"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox44.WordWrap = False
        '
        'TextBox45
        '
        Me.TextBox45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox45.BackColor = System.Drawing.Color.Black
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox45.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.ForeColor = System.Drawing.Color.White
        Me.TextBox45.Location = New System.Drawing.Point(128, 148)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox45.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox45.Multiline = True
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(22, 12)
        Me.TextBox45.TabIndex = 287
        Me.TextBox45.Text = "255"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox45.WordWrap = False
        '
        'TextBox46
        '
        Me.TextBox46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox46.BackColor = System.Drawing.Color.Black
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox46.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.White
        Me.TextBox46.Location = New System.Drawing.Point(128, 176)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox46.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox46.Multiline = True
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(22, 12)
        Me.TextBox46.TabIndex = 288
        Me.TextBox46.Text = "255"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox46.WordWrap = False
        '
        'TextBox47
        '
        Me.TextBox47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox47.BackColor = System.Drawing.Color.Black
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox47.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.ForeColor = System.Drawing.Color.White
        Me.TextBox47.Location = New System.Drawing.Point(128, 204)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox47.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox47.Multiline = True
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(22, 12)
        Me.TextBox47.TabIndex = 289
        Me.TextBox47.Text = "255"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox47.WordWrap = False
        '
        'TextBox48
        '
        Me.TextBox48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox48.BackColor = System.Drawing.Color.Black
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox48.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.White
        Me.TextBox48.Location = New System.Drawing.Point(128, 232)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox48.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox48.Multiline = True
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(22, 12)
        Me.TextBox48.TabIndex = 290
        Me.TextBox48.Text = "255"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox48.WordWrap = False
        '
        'TextBox49
        '
        Me.TextBox49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox49.BackColor = System.Drawing.Color.Black
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox49.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.White
        Me.TextBox49.Location = New System.Drawing.Point(128, 260)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox49.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(22, 12)
        Me.TextBox49.TabIndex = 291
        Me.TextBox49.Text = "255"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox49.WordWrap = False
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox50.BackColor = System.Drawing.Color.Black
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox50.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.White
        Me.TextBox50.Location = New System.Drawing.Point(128, 288)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox50.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox50.Multiline = True
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(22, 12)
        Me.TextBox50.TabIndex = 292
        Me.TextBox50.Text = "255"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox50.WordWrap = False
        '
        'TextBox51
        '
        Me.TextBox51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox51.BackColor = System.Drawing.Color.Black
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox51.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.White
        Me.TextBox51.Location = New System.Drawing.Point(158, 36)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox51.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(22, 12)
        Me.TextBox51.TabIndex = 293
        Me.TextBox51.Text = "255"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox51.WordWrap = False
        '
        'TextBox52
        '
        Me.TextBox52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox52.BackColor = System.Drawing.Color.Black
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox52.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.Color.White
        Me.TextBox52.Location = New System.Drawing.Point(158, 64)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox52.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox52.Multiline = True
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(22, 12)
        Me.TextBox52.TabIndex = 294
        Me.TextBox52.Text = "255"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox52.WordWrap = False
        '
        'TextBox53
        '
        Me.TextBox53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox53.BackColor = System.Drawing.Color.Black
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox53.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.White
        Me.TextBox53.Location = New System.Drawing.Point(158, 92)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox53.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox53.Multiline = True
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(22, 12)
        Me.TextBox53.TabIndex = 295
        Me.TextBox53.Text = "255"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox53.WordWrap = False
        '
        'TextBox54
        '
        Me.TextBox54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox54.BackColor = System.Drawing.Color.Black
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox54.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.White
        Me.TextBox54.Location = New System.Drawing.Point(158, 120)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox54.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox54.Multiline = True
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(22, 12)
        Me.TextBox54.TabIndex = 296
        Me.TextBox54.Text = "255"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox54.WordWrap = False
        '
        'TextBox55
        '
        Me.TextBox55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox55.BackColor = System.Drawing.Color.Black
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox55.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.ForeColor = System.Drawing.Color.White
        Me.TextBox55.Location = New System.Drawing.Point(158, 148)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox55.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox55.Multiline = True
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(22, 12)
        Me.TextBox55.TabIndex = 297
        Me.TextBox55.Text = "255"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox55.WordWrap = False
        '
        'TextBox56
        '
        Me.TextBox56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox56.BackColor = System.Drawing.Color.Black
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox56.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.ForeColor = System.Drawing.Color.White
        Me.TextBox56.Location = New System.Drawing.Point(158, 176)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox56.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox56.Multiline = True
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(22, 12)
        Me.TextBox56.TabIndex = 298
        Me.TextBox56.Text = "255"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox56.WordWrap = False
        '
        'TextBox57
        '
        Me.TextBox57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox57.BackColor = System.Drawing.Color.Black
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox57.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.ForeColor = System.Drawing.Color.White
        Me.TextBox57.Location = New System.Drawing.Point(158, 204)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox57.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox57.Multiline = True
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(22, 12)
        Me.TextBox57.TabIndex = 299
        Me.TextBox57.Text = "255"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox57.WordWrap = False
        '
        'TextBox58
        '
        Me.TextBox58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox58.BackColor = System.Drawing.Color.Black
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox58.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.ForeColor = System.Drawing.Color.White
        Me.TextBox58.Location = New System.Drawing.Point(158, 232)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox58.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox58.Multiline = True
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(22, 12)
        Me.TextBox58.TabIndex = 300
        Me.TextBox58.Text = "255"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox58.WordWrap = False
        '
        'TextBox59
        '
        Me.TextBox59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox59.BackColor = System.Drawing.Color.Black
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox59.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.ForeColor = System.Drawing.Color.White
        Me.TextBox59.Location = New System.Drawing.Point(158, 260)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox59.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox59.Multiline = True
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(22, 12)
        Me.TextBox59.TabIndex = 301
        Me.TextBox59.Text = "255"
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox59.WordWrap = False
        '
        'TextBox60
        '
        Me.TextBox60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox60.BackColor = System.Drawing.Color.Black
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox60.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.ForeColor = System.Drawing.Color.White
        Me.TextBox60.Location = New System.Drawing.Point(158, 288)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox60.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox60.Multiline = True
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(22, 12)
        Me.TextBox60.TabIndex = 302
        Me.TextBox60.Text = "255"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox60.WordWrap = False
        '
        'TextBox61
        '
        Me.TextBox61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox61.BackColor = System.Drawing.Color.Black
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox61.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.ForeColor = System.Drawing.Color.White
        Me.TextBox61.Location = New System.Drawing.Point(188, 36)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox61.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox61.Multiline = True
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(22, 12)
        Me.TextBox61.TabIndex = 303
        Me.TextBox61.Text = "255"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox61.WordWrap = False
        '
        'TextBox62
        '
        Me.TextBox62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox62.BackColor = System.Drawing.Color.Black
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox62.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.ForeColor = System.Drawing.Color.White
        Me.TextBox62.Location = New System.Drawing.Point(188, 64)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox62.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox62.Multiline = True
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(22, 12)
        Me.TextBox62.TabIndex = 304
        Me.TextBox62.Text = "255"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox62.WordWrap = False
        '
        'TextBox63
        '
        Me.TextBox63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox63.BackColor = System.Drawing.Color.Black
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox63.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.ForeColor = System.Drawing.Color.White
        Me.TextBox63.Location = New System.Drawing.Point(188, 92)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox63.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox63.Multiline = True
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(22, 12)
        Me.TextBox63.TabIndex = 305
        Me.TextBox63.Text = "255"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox63.WordWrap = False
        '
        'TextBox64
        '
        Me.TextBox64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox64.BackColor = System.Drawing.Color.Black
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox64.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.White
        Me.TextBox64.Location = New System.Drawing.Point(188, 120)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox64.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox64.Multiline = True
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(22, 12)
        Me.TextBox64.TabIndex = 306
        Me.TextBox64.Text = "255"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox64.WordWrap = False
        '
        'TextBox65
        '
        Me.TextBox65.Anchor = System.Windows.Forms.AnchorStyles.None
    End Sub

End Class
