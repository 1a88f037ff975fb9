Partial Class FrmMapa
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(22, 12)
        Me.TextBox181.TabIndex = 423
        Me.TextBox181.Text = "255"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox181.WordWrap = False
        '
        'TextBox182
        '
        Me.TextBox182.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox182.BackColor = System.Drawing.Color.Black
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox182.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox182.ForeColor = System.Drawing.Color.White
        Me.TextBox182.Location = New System.Drawing.Point(548, 64)
        Me.TextBox182.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox182.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox182.Multiline = True
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(22, 12)
        Me.TextBox182.TabIndex = 424
        Me.TextBox182.Text = "255"
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox182.WordWrap = False
        '
        'TextBox183
        '
        Me.TextBox183.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox183.BackColor = System.Drawing.Color.Black
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox183.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox183.ForeColor = System.Drawing.Color.White
        Me.TextBox183.Location = New System.Drawing.Point(548, 92)
        Me.TextBox183.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox183.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox183.Multiline = True
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(22, 12)
        Me.TextBox183.TabIndex = 425
        Me.TextBox183.Text = "255"
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox183.WordWrap = False
        '
        'TextBox184
        '
        Me.TextBox184.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox184.BackColor = System.Drawing.Color.Black
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox184.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox184.ForeColor = System.Drawing.Color.White
        Me.TextBox184.Location = New System.Drawing.Point(548, 120)
        Me.TextBox184.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox184.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox184.Multiline = True
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(22, 12)
        Me.TextBox184.TabIndex = 426
        Me.TextBox184.Text = "255"
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox184.WordWrap = False
        '
        'TextBox185
        '
        Me.TextBox185.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox185.BackColor = System.Drawing.Color.Black
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox185.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox185.ForeColor = System.Drawing.Color.White
        Me.TextBox185.Location = New System.Drawing.Point(548, 148)
        Me.TextBox185.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox185.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox185.Multiline = True
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(22, 12)
        Me.TextBox185.TabIndex = 427
        Me.TextBox185.Text = "255"
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox185.WordWrap = False
        '
        'TextBox186
        '
        Me.TextBox186.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox186.BackColor = System.Drawing.Color.Black
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox186.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox186.ForeColor = System.Drawing.Color.White
        Me.TextBox186.Location = New System.Drawing.Point(548, 176)
        Me.TextBox186.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox186.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox186.Multiline = True
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(22, 12)
        Me.TextBox186.TabIndex = 428
        Me.TextBox186.Text = "255"
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox186.WordWrap = False
        '
        'TextBox187
        '
        Me.TextBox187.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox187.BackColor = System.Drawing.Color.Black
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox187.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox187.ForeColor = System.Drawing.Color.White
        Me.TextBox187.Location = New System.Drawing.Point(548, 204)
        Me.TextBox187.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox187.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox187.Multiline = True
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(22, 12)
        Me.TextBox187.TabIndex = 429
        Me.TextBox187.Text = "255"
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox187.WordWrap = False
        '
        'TextBox188
        '
        Me.TextBox188.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox188.BackColor = System.Drawing.Color.Black
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox188.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox188.ForeColor = System.Drawing.Color.White
        Me.TextBox188.Location = New System.Drawing.Point(548, 232)
        Me.TextBox188.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox188.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox188.Multiline = True
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(22, 12)
        Me.TextBox188.TabIndex = 430
        Me.TextBox188.Text = "255"
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox188.WordWrap = False
        '
        'TextBox189
        '
        Me.TextBox189.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox189.BackColor = System.Drawing.Color.Black
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox189.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox189.ForeColor = System.Drawing.Color.White
        Me.TextBox189.Location = New System.Drawing.Point(548, 260)
        Me.TextBox189.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox189.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox189.Multiline = True
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(22, 12)
        Me.TextBox189.TabIndex = 431
        Me.TextBox189.Text = "255"
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox189.WordWrap = False
        '
        'TextBox190
        '
        Me.TextBox190.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox190.BackColor = System.Drawing.Color.Black
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox190.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190.ForeColor = System.Drawing.Color.White
        Me.TextBox190.Location = New System.Drawing.Point(548, 288)
        Me.TextBox190.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox190.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox190.Multiline = True
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(22, 12)
        Me.TextBox190.TabIndex = 432
        Me.TextBox190.Text = "255"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox190.WordWrap = False
        '
        'TextBox191
        '
        Me.TextBox191.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox191.BackColor = System.Drawing.Color.Black
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox191.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox191.ForeColor = System.Drawing.Color.White
        Me.TextBox191.Location = New System.Drawing.Point(578, 36)
        Me.TextBox191.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox191.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox191.Multiline = True
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(22, 12)
        Me.TextBox191.TabIndex = 433
        Me.TextBox191.Text = "255"
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox191.WordWrap = False
        '
        'TextBox192
        '
        Me.TextBox192.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox192.BackColor = System.Drawing.Color.Black
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox192.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox192.ForeColor = System.Drawing.Color.White
        Me.TextBox192.Location = New System.Drawing.Point(578, 64)
        Me.TextBox192.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox192.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox192.Multiline = True
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(22, 12)
        Me.TextBox192.TabIndex = 434
        Me.TextBox192.Text = "255"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox192.WordWrap = False
        '
        'TextBox193
        '
        Me.TextBox193.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox193.BackColor = System.Drawing.Color.Black
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox193.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox193.ForeColor = System.Drawing.Color.White
        Me.TextBox193.Location = New System.Drawing.Point(578, 92)
        Me.TextBox193.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox193.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox193.Multiline = True
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(22, 12)
        Me.TextBox193.TabIndex = 435
        Me.TextBox193.Text = "255"
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox193.WordWrap = False
        '
        'TextBox194
        '
        Me.TextBox194.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox194.BackColor = System.Drawing.Color.Black
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox194.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox194.ForeColor = System.Drawing.Color.White
        Me.TextBox194.Location = New System.Drawing.Point(578, 120)
        Me.TextBox194.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox194.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox194.Multiline = True
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(22, 12)
        Me.TextBox194.TabIndex = 436
        Me.TextBox194.Text = "255"
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox194.WordWrap = False
        '
        'TextBox195
        '
        Me.TextBox195.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox195.BackColor = System.Drawing.Color.Black
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox195.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox195.ForeColor = System.Drawing.Color.White
        Me.TextBox195.Location = New System.Drawing.Point(578, 148)
        Me.TextBox195.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox195.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox195.Multiline = True
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(22, 12)
        Me.TextBox195.TabIndex = 437
        Me.TextBox195.Text = "255"
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox195.WordWrap = False
        '
        'TextBox196
        '
        Me.TextBox196.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox196.BackColor = System.Drawing.Color.Black
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox196.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox196.ForeColor = System.Drawing.Color.White
        Me.TextBox196.Location = New System.Drawing.Point(578, 176)
        Me.TextBox196.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox196.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox196.Multiline = True
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(22, 12)
        Me.TextBox196.TabIndex = 438
        Me.TextBox196.Text = "255"
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox196.WordWrap = False
        '
        'TextBox197
        '
        Me.TextBox197.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox197.BackColor = System.Drawing.Color.Black
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox197.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox197.ForeColor = System.Drawing.Color.White
        Me.TextBox197.Location = New System.Drawing.Point(578, 204)
        Me.TextBox197.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox197.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox197.Multiline = True
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(22, 12)
        Me.TextBox197.TabIndex = 439
        Me.TextBox197.Text = "255"
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox197.WordWrap = False
        '
        'TextBox198
        '
        Me.TextBox198.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox198.BackColor = System.Drawing.Color.Black
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox198.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox198.ForeColor = System.Drawing.Color.White
        Me.TextBox198.Location = New System.Drawing.Point(578, 232)
        Me.TextBox198.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox198.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox198.Multiline = True
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(22, 12)
        Me.TextBox198.TabIndex = 440
        Me.TextBox198.Text = "255"
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox198.WordWrap = False
        '
        'TextBox199
        '
        Me.TextBox199.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox199.BackColor = System.Drawing.Color.Black
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox199.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox199.ForeColor = System.Drawing.Color.White
        Me.TextBox199.Location = New System.Drawing.Point(578, 260)
        Me.TextBox199.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox199.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox199.Multiline = True
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(22, 12)
        Me.TextBox199.TabIndex = 441
        Me.TextBox199.Text = "255"
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox199.WordWrap = False
        '
        'TextBox200
        '
        Me.TextBox200.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox200.BackColor = System.Drawing.Color.Black
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox200.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200.ForeColor = System.Drawing.Color.White
        Me.TextBox200.Location = New System.Drawing.Point(578, 288)
        Me.TextBox200.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox200.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox200.Multiline = True
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(22, 12)
        Me.TextBox200.TabIndex = 442
        Me.TextBox200.Text = "255"
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox200.WordWrap = False
        '
        'LblReferencia
        '
        Me.LblReferencia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblReferencia.AutoSize = True
        Me.LblReferencia.Location = New System.Drawing.Point(607, 308)
        Me.LblReferencia.Name = "LblReferencia"
        Me.LblReferencia.Size = New System.Drawing.Size(1, 8)
        Me.LblReferencia.TabIndex = 443
        Me.LblReferencia.Text = "Celda de Referencia"
        '
        'BtnRT
        '
        Me.BtnRT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRT.AutoSize = True
        Me.BtnRT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRT.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BtnRT.FlatAppearance.BorderSize = 0
        Me.BtnRT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.BtnRT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.BtnRT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRT.Font = New System.Drawing.Font("DicotMedium", 6.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRT.ForeColor = System.Drawing.Color.DarkGray
        Me.BtnRT.Location = New System.Drawing.Point(0, 0)
        Me.BtnRT.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRT.Name = "BtnRT"
        Me.BtnRT.Size = New System.Drawing.Size(34, 28)
        Me.BtnRT.TabIndex = 444
        Me.BtnRT.Text = "rpm/t"
        Me.BtnRT.UseVisualStyleBackColor = True
        '
        'Btn2
        '
        Me.Btn2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn2.AutoSize = True
        Me.Btn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn2.FlatAppearance.BorderSize = 0
        Me.Btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn2.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn2.Location = New System.Drawing.Point(34, 0)
        Me.Btn2.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(30, 28)
        Me.Btn2.TabIndex = 445
        Me.Btn2.Text = "2"
        Me.Btn2.UseVisualStyleBackColor = True
        '
        'Btn3
        '
        Me.Btn3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn3.AutoSize = True
        Me.Btn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn3.FlatAppearance.BorderSize = 0
        Me.Btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn3.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn3.Location = New System.Drawing.Point(64, 0)
        Me.Btn3.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(30, 28)
        Me.Btn3.TabIndex = 446
        Me.Btn3.Text = "3"
        Me.Btn3.UseVisualStyleBackColor = True
        '
        'Btn4
        '
        Me.Btn4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn4.AutoSize = True
        Me.Btn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn4.FlatAppearance.BorderSize = 0
        Me.Btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn4.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn4.Location = New System.Drawing.Point(94, 0)
        Me.Btn4.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(30, 28)
        Me.Btn4.TabIndex = 447
        Me.Btn4.Text = "4"
        Me.Btn4.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox22.BackColor = System.Drawing.Color.Black
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox22.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.White
        Me.TextBox22.Location = New System.Drawing.Point(68, 65)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox22.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(22, 10)
        Me.TextBox22.TabIndex = 264
        Me.TextBox22.Text = "255"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox22.WordWrap = False
        '
        'Btn5
        '
        Me.Btn5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn5.AutoSize = True
        Me.Btn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn5.FlatAppearance.BorderSize = 0
        Me.Btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn5.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn5.Location = New System.Drawing.Point(124, 0)
        Me.Btn5.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(30, 28)
        Me.Btn5.TabIndex = 448
        Me.Btn5.Text = "5"
        Me.Btn5.UseVisualStyleBackColor = True
        '
        'Btn6
        '
        Me.Btn6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn6.AutoSize = True
        Me.Btn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn6.FlatAppearance.BorderSize = 0
        Me.Btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn6.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn6.Location = New System.Drawing.Point(154, 0)
        Me.Btn6.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(30, 28)
        Me.Btn6.TabIndex = 449
        Me.Btn6.Text = "6"
        Me.Btn6.UseVisualStyleBackColor = True
        '
        'Btn7
        '
        Me.Btn7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn7.AutoSize = True
        Me.Btn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn7.FlatAppearance.BorderSize = 0
        Me.Btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn7.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn7.Location = New System.Drawing.Point(184, 0)
        Me.Btn7.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(30, 28)
        Me.Btn7.TabIndex = 450
        Me.Btn7.Text = "7"
        Me.Btn7.UseVisualStyleBackColor = True
        '
        'Btn8
        '
        Me.Btn8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn8.AutoSize = True
        Me.Btn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn8.FlatAppearance.BorderSize = 0
        Me.Btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn8.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn8.Location = New System.Drawing.Point(214, 0)
        Me.Btn8.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(30, 28)
        Me.Btn8.TabIndex = 451
        Me.Btn8.Text = "8"
        Me.Btn8.UseVisualStyleBackColor = True
        '
        'Btn9
        '
        Me.Btn9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn9.AutoSize = True
        Me.Btn9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn9.FlatAppearance.BorderSize = 0
        Me.Btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn9.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn9.Location = New System.Drawing.Point(244, 0)
        Me.Btn9.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(30, 28)
        Me.Btn9.TabIndex = 452
        Me.Btn9.Text = "9"
        Me.Btn9.UseVisualStyleBackColor = True
        '
        'Btn10
        '
        Me.Btn10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn10.AutoSize = True
        Me.Btn10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn10.FlatAppearance.BorderSize = 0
        Me.Btn10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn10.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn10.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn10.Location = New System.Drawing.Point(274, 0)
        Me.Btn10.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn10.Name = "Btn10"
        Me.Btn10.Size = New System.Drawing.Size(30, 28)
        Me.Btn10.TabIndex = 453
        Me.Btn10.Text = "10"
        Me.Btn10.UseVisualStyleBackColor = True
        '
        'Btn11
        '
        Me.Btn11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn11.AutoSize = True
        Me.Btn11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn11.FlatAppearance.BorderSize = 0
        Me.Btn11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn11.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn11.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn11.Location = New System.Drawing.Point(304, 0)
        Me.Btn11.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn11.Name = "Btn11"
        Me.Btn11.Size = New System.Drawing.Size(30, 28)
        Me.Btn11.TabIndex = 454
        Me.Btn11.Text = "11"
        Me.Btn11.UseVisualStyleBackColor = True
        '
        'Btn12
        '
        Me.Btn12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn12.AutoSize = True
        Me.Btn12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn12.FlatAppearance.BorderSize = 0
        Me.Btn12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn12.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn12.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn12.Location = New System.Drawing.Point(334, 0)
        Me.Btn12.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn12.Name = "Btn12"
        Me.Btn12.Size = New System.Drawing.Size(30, 28)
        Me.Btn12.TabIndex = 455
        Me.Btn12.Text = "12"
        Me.Btn12.UseVisualStyleBackColor = True
        '
        'Btn13
        '
        Me.Btn13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn13.AutoSize = True
        Me.Btn13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn13.FlatAppearance.BorderSize = 0
        Me.Btn13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn13.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn13.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn13.Location = New System.Drawing.Point(364, 0)
        Me.Btn13.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn13.Name = "Btn13"
        Me.Btn13.Size = New System.Drawing.Size(30, 28)
        Me.Btn13.TabIndex = 456
        Me.Btn13.Text = "13"
        Me.Btn13.UseVisualStyleBackColor = True
        '
        'Btn14
        '
        Me.Btn14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn14.AutoSize = True
        Me.Btn14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn14.FlatAppearance.BorderSize = 0
        Me.Btn14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn14.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn14.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn14.Location = New System.Drawing.Point(394, 0)
        Me.Btn14.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn14.Name = "Btn14"
        Me.Btn14.Size = New System.Drawing.Size(30, 28)
        Me.Btn14.TabIndex = 457
        Me.Btn14.Text = "14"
        Me.Btn14.UseVisualStyleBackColor = True
        '
        'Btn15
        '
        Me.Btn15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn15.AutoSize = True
        Me.Btn15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn15.FlatAppearance.BorderSize = 0
        Me.Btn15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn15.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn15.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn15.Location = New System.Drawing.Point(424, 0)
        Me.Btn15.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn15.Name = "Btn15"
        Me.Btn15.Size = New System.Drawing.Size(30, 28)
        Me.Btn15.TabIndex = 458
        Me.Btn15.Text = "15"
        Me.Btn15.UseVisualStyleBackColor = True
        '
        'Btn16
        '
        Me.Btn16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn16.AutoSize = True
        Me.Btn16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn16.FlatAppearance.BorderSize = 0
        Me.Btn16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn16.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn16.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn16.Location = New System.Drawing.Point(454, 0)
        Me.Btn16.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn16.Name = "Btn16"
        Me.Btn16.Size = New System.Drawing.Size(30, 28)
        Me.Btn16.TabIndex = 459
        Me.Btn16.Text = "16"
        Me.Btn16.UseVisualStyleBackColor = True
        '
        'Btn17
        '
        Me.Btn17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn17.AutoSize = True
        Me.Btn17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn17.FlatAppearance.BorderSize = 0
        Me.Btn17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn17.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn17.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn17.Location = New System.Drawing.Point(484, 0)
        Me.Btn17.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn17.Name = "Btn17"
        Me.Btn17.Size = New System.Drawing.Size(30, 28)
        Me.Btn17.TabIndex = 460
        Me.Btn17.Text = "17"
        Me.Btn17.UseVisualStyleBackColor = True
        '
        'Btn18
        '
        Me.Btn18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn18.AutoSize = True
        Me.Btn18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn18.FlatAppearance.BorderSize = 0
        Me.Btn18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn18.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn18.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn18.Location = New System.Drawing.Point(514, 0)
        Me.Btn18.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn18.Name = "Btn18"
        Me.Btn18.Size = New System.Drawing.Size(30, 28)
        Me.Btn18.TabIndex = 461
        Me.Btn18.Text = "18"
        Me.Btn18.UseVisualStyleBackColor = True
        '
        'Btn19
        '
        Me.Btn19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn19.AutoSize = True
        Me.Btn19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn19.FlatAppearance.BorderSize = 0
        Me.Btn19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn19.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn19.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn19.Location = New System.Drawing.Point(544, 0)
        Me.Btn19.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn19.Name = "Btn19"
        Me.Btn19.Size = New System.Drawing.Size(30, 28)
        Me.Btn19.TabIndex = 462
        Me.Btn19.Text = "19"
        Me.Btn19.UseVisualStyleBackColor = True
        '
        'Btn20
        '
        Me.Btn20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn20.AutoSize = True
        Me.Btn20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn20.FlatAppearance.BorderSize = 0
        Me.Btn20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn20.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn20.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn20.Location = New System.Drawing.Point(574, 0)
        Me.Btn20.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn20.Name = "Btn20"
        Me.Btn20.Size = New System.Drawing.Size(30, 28)
        Me.Btn20.TabIndex = 463
        Me.Btn20.Text = "20"
        Me.Btn20.UseVisualStyleBackColor = True
        '
        'Btn500
        '
        Me.Btn500.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn500.AutoSize = True
        Me.Btn500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn500.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn500.FlatAppearance.BorderSize = 0
        Me.Btn500.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn500.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn500.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn500.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn500.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn500.Location = New System.Drawing.Point(0, 28)
        Me.Btn500.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn500.Name = "Btn500"
        Me.Btn500.Size = New System.Drawing.Size(34, 28)
        Me.Btn500.TabIndex = 464
        Me.Btn500.Text = "500"
        Me.Btn500.UseVisualStyleBackColor = True
        '
        'Btn1000
        '
        Me.Btn1000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn1000.AutoSize = True
        Me.Btn1000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn1000.FlatAppearance.BorderSize = 0
        Me.Btn1000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn1000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn1000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn1000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn1000.Location = New System.Drawing.Point(0, 56)
        Me.Btn1000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn1000.Name = "Btn1000"
        Me.Btn1000.Size = New System.Drawing.Size(34, 28)
        Me.Btn1000.TabIndex = 465
        Me.Btn1000.Text = "1000"
        Me.Btn1000.UseVisualStyleBackColor = True
        '
        'Btn1500
        '
        Me.Btn1500.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn1500.AutoSize = True
        Me.Btn1500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1500.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn1500.FlatAppearance.BorderSize = 0
        Me.Btn1500.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn1500.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn1500.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1500.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn1500.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn1500.Location = New System.Drawing.Point(0, 84)
        Me.Btn1500.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn1500.Name = "Btn1500"
        Me.Btn1500.Size = New System.Drawing.Size(34, 28)
        Me.Btn1500.TabIndex = 466
        Me.Btn1500.Text = "1500"
        Me.Btn1500.UseVisualStyleBackColor = True
        '
        'Btn2000
        '
        Me.Btn2000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn2000.AutoSize = True
        Me.Btn2000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn2000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn2000.FlatAppearance.BorderSize = 0
        Me.Btn2000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn2000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn2000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn2000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn2000.Location = New System.Drawing.Point(0, 112)
        Me.Btn2000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn2000.Name = "Btn2000"
        Me.Btn2000.Size = New System.Drawing.Size(34, 28)
        Me.Btn2000.TabIndex = 467
        Me.Btn2000.Text = "2000"
        Me.Btn2000.UseVisualStyleBackColor = True
        '
        'Btn2500
        '
        Me.Btn2500.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn2500.AutoSize = True
        Me.Btn2500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn2500.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn2500.FlatAppearance.BorderSize = 0
        Me.Btn2500.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn2500.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn2500.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2500.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn2500.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn2500.Location = New System.Drawing.Point(0, 140)
        Me.Btn2500.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn2500.Name = "Btn2500"
        Me.Btn2500.Size = New System.Drawing.Size(34, 28)
        Me.Btn2500.TabIndex = 468
        Me.Btn2500.Text = "2500"
        Me.Btn2500.UseVisualStyleBackColor = True
        '
        'Btn3000
        '
        Me.Btn3000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn3000.AutoSize = True
        Me.Btn3000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn3000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn3000.FlatAppearance.BorderSize = 0
        Me.Btn3000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn3000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn3000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn3000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn3000.Location = New System.Drawing.Point(0, 168)
        Me.Btn3000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn3000.Name = "Btn3000"
        Me.Btn3000.Size = New System.Drawing.Size(34, 28)
        Me.Btn3000.TabIndex = 469
        Me.Btn3000.Text = "3000"
        Me.Btn3000.UseVisualStyleBackColor = True
        '
        'Btn4000
        '
        Me.Btn4000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn4000.AutoSize = True
        Me.Btn4000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn4000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn4000.FlatAppearance.BorderSize = 0
        Me.Btn4000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn4000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn4000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn4000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn4000.Location = New System.Drawing.Point(0, 196)
        Me.Btn4000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn4000.Name = "Btn4000"
        Me.Btn4000.Size = New System.Drawing.Size(34, 28)
        Me.Btn4000.TabIndex = 470
        Me.Btn4000.Text = "4000"
        Me.Btn4000.UseVisualStyleBackColor = True
        '
        'Btn5000
        '
        Me.Btn5000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn5000.AutoSize = True
        Me.Btn5000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn5000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn5000.FlatAppearance.BorderSize = 0
        Me.Btn5000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn5000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn5000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn5000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn5000.Location = New System.Drawing.Point(0, 224)
        Me.Btn5000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn5000.Name = "Btn5000"
        Me.Btn5000.Size = New System.Drawing.Size(34, 28)
        Me.Btn5000.TabIndex = 471
        Me.Btn5000.Text = "5000"
        Me.Btn5000.UseVisualStyleBackColor = True
        '
        'Btn6000
        '
        Me.Btn6000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn6000.AutoSize = True
        Me.Btn6000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn6000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn6000.FlatAppearance.BorderSize = 0
        Me.Btn6000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn6000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn6000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn6000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn6000.Location = New System.Drawing.Point(0, 252)
        Me.Btn6000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn6000.Name = "Btn6000"
        Me.Btn6000.Size = New System.Drawing.Size(34, 28)
        Me.Btn6000.TabIndex = 472
        Me.Btn6000.Text = "6000"
        Me.Btn6000.UseVisualStyleBackColor = True
        '
        'Btn7000
        '
        Me.Btn7000.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn7000.AutoSize = True
        Me.Btn7000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn7000.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Btn7000.FlatAppearance.BorderSize = 0
        Me.Btn7000.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Btn7000.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.Btn7000.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7000.Font = New System.Drawing.Font("DicotMedium", 5.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn7000.ForeColor = System.Drawing.Color.DarkGray
        Me.Btn7000.Location = New System.Drawing.Point(0, 280)
        Me.Btn7000.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn7000.Name = "Btn7000"
        Me.Btn7000.Size = New System.Drawing.Size(34, 28)
        Me.Btn7000.TabIndex = 473
        Me.Btn7000.Text = "7000"
        Me.Btn7000.UseVisualStyleBackColor = True
        '
        'TLPAjustes
        '
        Me.TLPAjustes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPAjustes.ColumnCount = 3
        Me.TLPAjustes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.81802!))
        Me.TLPAjustes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.08478!))
        Me.TLPAjustes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0972!))
        Me.TLPAjustes.Controls.Add(Me.GrpAlta_Sensibilidad, 2, 0)
        Me.TLPAjustes.Controls.Add(Me.GrpOpciones, 0, 0)
        Me.TLPAjustes.Controls.Add(Me.GrpRalenti_Corrector, 1, 0)
        Me.TLPAjustes.Location = New System.Drawing.Point(0, 316)
        Me.TLPAjustes.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPAjustes.Name = "TLPAjustes"
        Me.TLPAjustes.RowCount = 1
        Me.TLPAjustes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPAjustes.Size = New System.Drawing.Size(610, 134)
        Me.TLPAjustes.TabIndex = 1
        '
        'GrpAlta_Sensibilidad
        '
        Me.GrpAlta_Sensibilidad.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.MTBSensibilidadIgnorarPorDebajo)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.CkbSensibilidadIgnorarPorDebajo)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.CkBSensibilidadForzarExtraPulsos)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.LblAlta_Sensibilidad)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.CBAlta)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.MTBSensibilidadExtraPulsos)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.MTBAltaRpmFin)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.CkBSensibilidadIgnorar)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.MTBAltaPulso)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.LblAltaPulso)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.MTBAltaRpmInicio)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.LblAltaRpmFin)
        Me.GrpAlta_Sensibilidad.Controls.Add(Me.LblAltaRpmInicio)
        Me.GrpAlta_Sensibilidad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpAlta_Sensibilidad.Location = New System.Drawing.Point(322, 0)
        Me.GrpAlta_Sensibilidad.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.GrpAlta_Sensibilidad.Name = "GrpAlta_Sensibilidad"
        Me.GrpAlta_Sensibilidad.Size = New System.Drawing.Size(288, 134)
        Me.GrpAlta_Sensibilidad.TabIndex = 14
        Me.GrpAlta_Sensibilidad.TabStop = False
        Me.GrpAlta_Sensibilidad.Text = "Alta"
        '
    End Sub


End Class
