Partial Class FrmMapa
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextBox123.Multiline = True
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(22, 12)
        Me.TextBox123.TabIndex = 365
        Me.TextBox123.Text = "255"
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox123.WordWrap = False
        '
        'TextBox124
        '
        Me.TextBox124.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox124.BackColor = System.Drawing.Color.Black
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox124.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.ForeColor = System.Drawing.Color.White
        Me.TextBox124.Location = New System.Drawing.Point(368, 120)
        Me.TextBox124.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox124.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox124.Multiline = True
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(22, 12)
        Me.TextBox124.TabIndex = 366
        Me.TextBox124.Text = "255"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox124.WordWrap = False
        '
        'TextBox125
        '
        Me.TextBox125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox125.BackColor = System.Drawing.Color.Black
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox125.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.ForeColor = System.Drawing.Color.White
        Me.TextBox125.Location = New System.Drawing.Point(368, 148)
        Me.TextBox125.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox125.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox125.Multiline = True
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(22, 12)
        Me.TextBox125.TabIndex = 367
        Me.TextBox125.Text = "255"
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox125.WordWrap = False
        '
        'TextBox126
        '
        Me.TextBox126.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox126.BackColor = System.Drawing.Color.Black
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox126.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.ForeColor = System.Drawing.Color.White
        Me.TextBox126.Location = New System.Drawing.Point(368, 176)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox126.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox126.Multiline = True
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(22, 12)
        Me.TextBox126.TabIndex = 368
        Me.TextBox126.Text = "255"
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox126.WordWrap = False
        '
        'TextBox127
        '
        Me.TextBox127.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox127.BackColor = System.Drawing.Color.Black
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox127.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.White
        Me.TextBox127.Location = New System.Drawing.Point(368, 204)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox127.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox127.Multiline = True
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(22, 12)
        Me.TextBox127.TabIndex = 369
        Me.TextBox127.Text = "255"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox127.WordWrap = False
        '
        'TextBox128
        '
        Me.TextBox128.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox128.BackColor = System.Drawing.Color.Black
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox128.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.ForeColor = System.Drawing.Color.White
        Me.TextBox128.Location = New System.Drawing.Point(368, 232)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox128.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox128.Multiline = True
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(22, 12)
        Me.TextBox128.TabIndex = 370
        Me.TextBox128.Text = "255"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox128.WordWrap = False
        '
        'TextBox129
        '
        Me.TextBox129.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox129.BackColor = System.Drawing.Color.Black
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox129.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.ForeColor = System.Drawing.Color.White
        Me.TextBox129.Location = New System.Drawing.Point(368, 260)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox129.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox129.Multiline = True
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(22, 12)
        Me.TextBox129.TabIndex = 371
        Me.TextBox129.Text = "255"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox129.WordWrap = False
        '
        'TextBox130
        '
        Me.TextBox130.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox130.BackColor = System.Drawing.Color.Black
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox130.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.White
        Me.TextBox130.Location = New System.Drawing.Point(368, 288)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox130.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox130.Multiline = True
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(22, 12)
        Me.TextBox130.TabIndex = 372
        Me.TextBox130.Text = "255"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox130.WordWrap = False
        '
        'TextBox131
        '
        Me.TextBox131.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox131.BackColor = System.Drawing.Color.Black
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox131.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.ForeColor = System.Drawing.Color.White
        Me.TextBox131.Location = New System.Drawing.Point(398, 36)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox131.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox131.Multiline = True
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(22, 12)
        Me.TextBox131.TabIndex = 373
        Me.TextBox131.Text = "255"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox131.WordWrap = False
        '
        'TextBox132
        '
        Me.TextBox132.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox132.BackColor = System.Drawing.Color.Black
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox132.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.ForeColor = System.Drawing.Color.White
        Me.TextBox132.Location = New System.Drawing.Point(398, 64)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox132.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox132.Multiline = True
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(22, 12)
        Me.TextBox132.TabIndex = 374
        Me.TextBox132.Text = "255"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox132.WordWrap = False
        '
        'TextBox133
        '
        Me.TextBox133.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox133.BackColor = System.Drawing.Color.Black
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox133.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.ForeColor = System.Drawing.Color.White
        Me.TextBox133.Location = New System.Drawing.Point(398, 92)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox133.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox133.Multiline = True
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(22, 12)
        Me.TextBox133.TabIndex = 375
        Me.TextBox133.Text = "255"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox133.WordWrap = False
        '
        'TextBox134
        '
        Me.TextBox134.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox134.BackColor = System.Drawing.Color.Black
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox134.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.ForeColor = System.Drawing.Color.White
        Me.TextBox134.Location = New System.Drawing.Point(398, 120)
        Me.TextBox134.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox134.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox134.Multiline = True
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(22, 12)
        Me.TextBox134.TabIndex = 376
        Me.TextBox134.Text = "255"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox134.WordWrap = False
        '
        'TextBox135
        '
        Me.TextBox135.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox135.BackColor = System.Drawing.Color.Black
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox135.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.ForeColor = System.Drawing.Color.White
        Me.TextBox135.Location = New System.Drawing.Point(398, 148)
        Me.TextBox135.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox135.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox135.Multiline = True
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(22, 12)
        Me.TextBox135.TabIndex = 377
        Me.TextBox135.Text = "255"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox135.WordWrap = False
        '
        'TextBox136
        '
        Me.TextBox136.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox136.BackColor = System.Drawing.Color.Black
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox136.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.ForeColor = System.Drawing.Color.White
        Me.TextBox136.Location = New System.Drawing.Point(398, 176)
        Me.TextBox136.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox136.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox136.Multiline = True
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(22, 12)
        Me.TextBox136.TabIndex = 378
        Me.TextBox136.Text = "255"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox136.WordWrap = False
        '
        'TextBox137
        '
        Me.TextBox137.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox137.BackColor = System.Drawing.Color.Black
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox137.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.ForeColor = System.Drawing.Color.White
        Me.TextBox137.Location = New System.Drawing.Point(398, 204)
        Me.TextBox137.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox137.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox137.Multiline = True
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(22, 12)
        Me.TextBox137.TabIndex = 379
        Me.TextBox137.Text = "255"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox137.WordWrap = False
        '
        'TextBox138
        '
        Me.TextBox138.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox138.BackColor = System.Drawing.Color.Black
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox138.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.ForeColor = System.Drawing.Color.White
        Me.TextBox138.Location = New System.Drawing.Point(398, 232)
        Me.TextBox138.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox138.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox138.Multiline = True
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(22, 12)
        Me.TextBox138.TabIndex = 380
        Me.TextBox138.Text = "255"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox138.WordWrap = False
        '
        'TextBox139
        '
        Me.TextBox139.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox139.BackColor = System.Drawing.Color.Black
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox139.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.ForeColor = System.Drawing.Color.White
        Me.TextBox139.Location = New System.Drawing.Point(398, 260)
        Me.TextBox139.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox139.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox139.Multiline = True
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(22, 12)
        Me.TextBox139.TabIndex = 381
        Me.TextBox139.Text = "255"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox139.WordWrap = False
        '
        'TextBox140
        '
        Me.TextBox140.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox140.BackColor = System.Drawing.Color.Black
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox140.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.ForeColor = System.Drawing.Color.White
        Me.TextBox140.Location = New System.Drawing.Point(398, 288)
        Me.TextBox140.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox140.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox140.Multiline = True
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(22, 12)
        Me.TextBox140.TabIndex = 382
        Me.TextBox140.Text = "255"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox140.WordWrap = False
        '
        'TextBox141
        '
        Me.TextBox141.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox141.BackColor = System.Drawing.Color.Black
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox141.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.ForeColor = System.Drawing.Color.White
        Me.TextBox141.Location = New System.Drawing.Point(428, 36)
        Me.TextBox141.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox141.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox141.Multiline = True
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(22, 12)
        Me.TextBox141.TabIndex = 383
        Me.TextBox141.Text = "255"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox141.WordWrap = False
        '
        'TextBox142
        '
        Me.TextBox142.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox142.BackColor = System.Drawing.Color.Black
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox142.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.ForeColor = System.Drawing.Color.White
        Me.TextBox142.Location = New System.Drawing.Point(428, 64)
        Me.TextBox142.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox142.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox142.Multiline = True
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(22, 12)
        Me.TextBox142.TabIndex = 384
        Me.TextBox142.Text = "255"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox142.WordWrap = False
        '
        'TextBox143
        '
        Me.TextBox143.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox143.BackColor = System.Drawing.Color.Black
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox143.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.ForeColor = System.Drawing.Color.White
        Me.TextBox143.Location = New System.Drawing.Point(428, 92)
        Me.TextBox143.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox143.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox143.Multiline = True
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(22, 12)
        Me.TextBox143.TabIndex = 385
        Me.TextBox143.Text = "255"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox143.WordWrap = False
        '
        'TextBox144
        '
        Me.TextBox144.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox144.BackColor = System.Drawing.Color.Black
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox144.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.ForeColor = System.Drawing.Color.White
        Me.TextBox144.Location = New System.Drawing.Point(428, 120)
        Me.TextBox144.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox144.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox144.Multiline = True
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(22, 12)
        Me.TextBox144.TabIndex = 386
        Me.TextBox144.Text = "255"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox144.WordWrap = False
        '
        'TextBox145
        '
        Me.TextBox145.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox145.BackColor = System.Drawing.Color.Black
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox145.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.ForeColor = System.Drawing.Color.White
        Me.TextBox145.Location = New System.Drawing.Point(428, 148)
        Me.TextBox145.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox145.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox145.Multiline = True
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(22, 12)
        Me.TextBox145.TabIndex = 387
        Me.TextBox145.Text = "255"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox145.WordWrap = False
        '
        'TextBox146
        '
        Me.TextBox146.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox146.BackColor = System.Drawing.Color.Black
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox146.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.ForeColor = System.Drawing.Color.White
        Me.TextBox146.Location = New System.Drawing.Point(428, 176)
        Me.TextBox146.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox146.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox146.Multiline = True
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(22, 12)
        Me.TextBox146.TabIndex = 388
        Me.TextBox146.Text = "255"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox146.WordWrap = False
        '
        'TextBox147
        '
        Me.TextBox147.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox147.BackColor = System.Drawing.Color.Black
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox147.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.ForeColor = System.Drawing.Color.White
        Me.TextBox147.Location = New System.Drawing.Point(428, 204)
        Me.TextBox147.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox147.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox147.Multiline = True
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(22, 12)
        Me.TextBox147.TabIndex = 389
        Me.TextBox147.Text = "255"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox147.WordWrap = False
        '
        'TextBox148
        '
        Me.TextBox148.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox148.BackColor = System.Drawing.Color.Black
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox148.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.ForeColor = System.Drawing.Color.White
        Me.TextBox148.Location = New System.Drawing.Point(428, 232)
        Me.TextBox148.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox148.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox148.Multiline = True
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(22, 12)
        Me.TextBox148.TabIndex = 390
        Me.TextBox148.Text = "255"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox148.WordWrap = False
        '
        'TextBox149
        '
        Me.TextBox149.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox149.BackColor = System.Drawing.Color.Black
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox149.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.ForeColor = System.Drawing.Color.White
        Me.TextBox149.Location = New System.Drawing.Point(428, 260)
        Me.TextBox149.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox149.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox149.Multiline = True
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(22, 12)
        Me.TextBox149.TabIndex = 391
        Me.TextBox149.Text = "255"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox149.WordWrap = False
        '
        'TextBox150
        '
        Me.TextBox150.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox150.BackColor = System.Drawing.Color.Black
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox150.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150.ForeColor = System.Drawing.Color.White
        Me.TextBox150.Location = New System.Drawing.Point(428, 288)
        Me.TextBox150.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox150.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox150.Multiline = True
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(22, 12)
        Me.TextBox150.TabIndex = 392
        Me.TextBox150.Text = "255"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox150.WordWrap = False
        '
        'TextBox151
        '
        Me.TextBox151.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox151.BackColor = System.Drawing.Color.Black
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox151.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox151.ForeColor = System.Drawing.Color.White
        Me.TextBox151.Location = New System.Drawing.Point(458, 36)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox151.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox151.Multiline = True
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(22, 12)
        Me.TextBox151.TabIndex = 393
        Me.TextBox151.Text = "255"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox151.WordWrap = False
        '
        'TextBox152
        '
        Me.TextBox152.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox152.BackColor = System.Drawing.Color.Black
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox152.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.ForeColor = System.Drawing.Color.White
        Me.TextBox152.Location = New System.Drawing.Point(458, 64)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox152.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox152.Multiline = True
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(22, 12)
        Me.TextBox152.TabIndex = 394
        Me.TextBox152.Text = "255"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox152.WordWrap = False
        '
        'TextBox153
        '
        Me.TextBox153.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox153.BackColor = System.Drawing.Color.Black
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox153.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox153.ForeColor = System.Drawing.Color.White
        Me.TextBox153.Location = New System.Drawing.Point(458, 92)
        Me.TextBox153.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox153.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox153.Multiline = True
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(22, 12)
        Me.TextBox153.TabIndex = 395
        Me.TextBox153.Text = "255"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox153.WordWrap = False
        '
        'TextBox154
        '
        Me.TextBox154.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox154.BackColor = System.Drawing.Color.Black
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox154.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox154.ForeColor = System.Drawing.Color.White
        Me.TextBox154.Location = New System.Drawing.Point(458, 120)
        Me.TextBox154.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox154.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox154.Multiline = True
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(22, 12)
        Me.TextBox154.TabIndex = 396
        Me.TextBox154.Text = "255"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox154.WordWrap = False
        '
        'TextBox155
        '
        Me.TextBox155.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox155.BackColor = System.Drawing.Color.Black
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox155.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox155.ForeColor = System.Drawing.Color.White
        Me.TextBox155.Location = New System.Drawing.Point(458, 148)
        Me.TextBox155.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox155.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox155.Multiline = True
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(22, 12)
        Me.TextBox155.TabIndex = 397
        Me.TextBox155.Text = "255"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox155.WordWrap = False
        '
        'TextBox156
        '
        Me.TextBox156.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox156.BackColor = System.Drawing.Color.Black
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox156.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox156.ForeColor = System.Drawing.Color.White
        Me.TextBox156.Location = New System.Drawing.Point(458, 176)
        Me.TextBox156.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox156.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox156.Multiline = True
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(22, 12)
        Me.TextBox156.TabIndex = 398
        Me.TextBox156.Text = "255"
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox156.WordWrap = False
        '
        'TextBox157
        '
        Me.TextBox157.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox157.BackColor = System.Drawing.Color.Black
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox157.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox157.ForeColor = System.Drawing.Color.White
        Me.TextBox157.Location = New System.Drawing.Point(458, 204)
        Me.TextBox157.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox157.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox157.Multiline = True
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(22, 12)
        Me.TextBox157.TabIndex = 399
        Me.TextBox157.Text = "255"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox157.WordWrap = False
        '
        'TextBox158
        '
        Me.TextBox158.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox158.BackColor = System.Drawing.Color.Black
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox158.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox158.ForeColor = System.Drawing.Color.White
        Me.TextBox158.Location = New System.Drawing.Point(458, 232)
        Me.TextBox158.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox158.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox158.Multiline = True
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(22, 12)
        Me.TextBox158.TabIndex = 400
        Me.TextBox158.Text = "255"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox158.WordWrap = False
        '
        'TextBox159
        '
        Me.TextBox159.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox159.BackColor = System.Drawing.Color.Black
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox159.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox159.ForeColor = System.Drawing.Color.White
        Me.TextBox159.Location = New System.Drawing.Point(458, 260)
        Me.TextBox159.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox159.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox159.Multiline = True
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(22, 12)
        Me.TextBox159.TabIndex = 401
        Me.TextBox159.Text = "255"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox159.WordWrap = False
        '
        'TextBox160
        '
        Me.TextBox160.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox160.BackColor = System.Drawing.Color.Black
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox160.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160.ForeColor = System.Drawing.Color.White
        Me.TextBox160.Location = New System.Drawing.Point(458, 288)
        Me.TextBox160.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox160.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox160.Multiline = True
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(22, 12)
        Me.TextBox160.TabIndex = 402
        Me.TextBox160.Text = "255"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox160.WordWrap = False
        '
        'TextBox161
        '
        Me.TextBox161.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox161.BackColor = System.Drawing.Color.Black
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox161.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox161.ForeColor = System.Drawing.Color.White
        Me.TextBox161.Location = New System.Drawing.Point(488, 36)
        Me.TextBox161.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox161.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox161.Multiline = True
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(22, 12)
        Me.TextBox161.TabIndex = 403
        Me.TextBox161.Text = "255"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox161.WordWrap = False
        '
        'TextBox162
        '
        Me.TextBox162.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox162.BackColor = System.Drawing.Color.Black
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox162.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.ForeColor = System.Drawing.Color.White
        Me.TextBox162.Location = New System.Drawing.Point(488, 64)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox162.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox162.Multiline = True
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(22, 12)
        Me.TextBox162.TabIndex = 404
        Me.TextBox162.Text = "255"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox162.WordWrap = False
        '
        'TextBox163
        '
        Me.TextBox163.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox163.BackColor = System.Drawing.Color.Black
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox163.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox163.ForeColor = System.Drawing.Color.White
        Me.TextBox163.Location = New System.Drawing.Point(488, 92)
        Me.TextBox163.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox163.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox163.Multiline = True
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(22, 12)
        Me.TextBox163.TabIndex = 405
        Me.TextBox163.Text = "255"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox163.WordWrap = False
        '
        'TextBox164
        '
        Me.TextBox164.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox164.BackColor = System.Drawing.Color.Black
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox164.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox164.ForeColor = System.Drawing.Color.White
        Me.TextBox164.Location = New System.Drawing.Point(488, 120)
        Me.TextBox164.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox164.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox164.Multiline = True
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(22, 12)
        Me.TextBox164.TabIndex = 406
        Me.TextBox164.Text = "255"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox164.WordWrap = False
        '
        'TextBox165
        '
        Me.TextBox165.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox165.BackColor = System.Drawing.Color.Black
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox165.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox165.ForeColor = System.Drawing.Color.White
        Me.TextBox165.Location = New System.Drawing.Point(488, 148)
        Me.TextBox165.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox165.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox165.Multiline = True
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(22, 12)
        Me.TextBox165.TabIndex = 407
        Me.TextBox165.Text = "255"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox165.WordWrap = False
        '
        'TextBox166
        '
        Me.TextBox166.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox166.BackColor = System.Drawing.Color.Black
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox166.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox166.ForeColor = System.Drawing.Color.White
        Me.TextBox166.Location = New System.Drawing.Point(488, 176)
        Me.TextBox166.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox166.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox166.Multiline = True
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(22, 12)
        Me.TextBox166.TabIndex = 408
        Me.TextBox166.Text = "255"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox166.WordWrap = False
        '
        'TextBox167
        '
        Me.TextBox167.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox167.BackColor = System.Drawing.Color.Black
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox167.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox167.ForeColor = System.Drawing.Color.White
        Me.TextBox167.Location = New System.Drawing.Point(488, 204)
        Me.TextBox167.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox167.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox167.Multiline = True
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(22, 12)
        Me.TextBox167.TabIndex = 409
        Me.TextBox167.Text = "255"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox167.WordWrap = False
        '
        'TextBox168
        '
        Me.TextBox168.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox168.BackColor = System.Drawing.Color.Black
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox168.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox168.ForeColor = System.Drawing.Color.White
        Me.TextBox168.Location = New System.Drawing.Point(488, 232)
        Me.TextBox168.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox168.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox168.Multiline = True
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(22, 12)
        Me.TextBox168.TabIndex = 410
        Me.TextBox168.Text = "255"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox168.WordWrap = False
        '
        'TextBox169
        '
        Me.TextBox169.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox169.BackColor = System.Drawing.Color.Black
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox169.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox169.ForeColor = System.Drawing.Color.White
        Me.TextBox169.Location = New System.Drawing.Point(488, 260)
        Me.TextBox169.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox169.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox169.Multiline = True
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(22, 12)
        Me.TextBox169.TabIndex = 411
        Me.TextBox169.Text = "255"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox169.WordWrap = False
        '
        'TextBox170
        '
        Me.TextBox170.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox170.BackColor = System.Drawing.Color.Black
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox170.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170.ForeColor = System.Drawing.Color.White
        Me.TextBox170.Location = New System.Drawing.Point(488, 288)
        Me.TextBox170.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox170.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox170.Multiline = True
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(22, 12)
        Me.TextBox170.TabIndex = 412
        Me.TextBox170.Text = "255"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox170.WordWrap = False
        '
        'TextBox171
        '
        Me.TextBox171.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox171.BackColor = System.Drawing.Color.Black
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox171.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox171.ForeColor = System.Drawing.Color.White
        Me.TextBox171.Location = New System.Drawing.Point(518, 36)
        Me.TextBox171.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox171.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox171.Multiline = True
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(22, 12)
        Me.TextBox171.TabIndex = 413
        Me.TextBox171.Text = "255"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox171.WordWrap = False
        '
        'TextBox172
        '
        Me.TextBox172.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox172.BackColor = System.Drawing.Color.Black
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox172.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.ForeColor = System.Drawing.Color.White
        Me.TextBox172.Location = New System.Drawing.Point(518, 64)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox172.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox172.Multiline = True
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(22, 12)
        Me.TextBox172.TabIndex = 414
        Me.TextBox172.Text = "255"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox172.WordWrap = False
        '
        'TextBox173
        '
        Me.TextBox173.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox173.BackColor = System.Drawing.Color.Black
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox173.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox173.ForeColor = System.Drawing.Color.White
        Me.TextBox173.Location = New System.Drawing.Point(518, 92)
        Me.TextBox173.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox173.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox173.Multiline = True
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(22, 12)
        Me.TextBox173.TabIndex = 415
        Me.TextBox173.Text = "255"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox173.WordWrap = False
        '
        'TextBox174
        '
        Me.TextBox174.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox174.BackColor = System.Drawing.Color.Black
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox174.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox174.ForeColor = System.Drawing.Color.White
        Me.TextBox174.Location = New System.Drawing.Point(518, 120)
        Me.TextBox174.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox174.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox174.Multiline = True
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(22, 12)
        Me.TextBox174.TabIndex = 416
        Me.TextBox174.Text = "255"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox174.WordWrap = False
        '
        'TextBox175
        '
        Me.TextBox175.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox175.BackColor = System.Drawing.Color.Black
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox175.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox175.ForeColor = System.Drawing.Color.White
        Me.TextBox175.Location = New System.Drawing.Point(518, 148)
        Me.TextBox175.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox175.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox175.Multiline = True
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(22, 12)
        Me.TextBox175.TabIndex = 417
        Me.TextBox175.Text = "255"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox175.WordWrap = False
        '
        'TextBox176
        '
        Me.TextBox176.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox176.BackColor = System.Drawing.Color.Black
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox176.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox176.ForeColor = System.Drawing.Color.White
        Me.TextBox176.Location = New System.Drawing.Point(518, 176)
        Me.TextBox176.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox176.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox176.Multiline = True
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(22, 12)
        Me.TextBox176.TabIndex = 418
        Me.TextBox176.Text = "255"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox176.WordWrap = False
        '
        'TextBox177
        '
        Me.TextBox177.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox177.BackColor = System.Drawing.Color.Black
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox177.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox177.ForeColor = System.Drawing.Color.White
        Me.TextBox177.Location = New System.Drawing.Point(518, 204)
        Me.TextBox177.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox177.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox177.Multiline = True
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(22, 12)
        Me.TextBox177.TabIndex = 419
        Me.TextBox177.Text = "255"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox177.WordWrap = False
        '
        'TextBox178
        '
        Me.TextBox178.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox178.BackColor = System.Drawing.Color.Black
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox178.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox178.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox178.ForeColor = System.Drawing.Color.White
        Me.TextBox178.Location = New System.Drawing.Point(518, 232)
        Me.TextBox178.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox178.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox178.Multiline = True
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(22, 12)
        Me.TextBox178.TabIndex = 420
        Me.TextBox178.Text = "255"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox178.WordWrap = False
        '
        'TextBox179
        '
        Me.TextBox179.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox179.BackColor = System.Drawing.Color.Black
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox179.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox179.ForeColor = System.Drawing.Color.White
        Me.TextBox179.Location = New System.Drawing.Point(518, 260)
        Me.TextBox179.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox179.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox179.Multiline = True
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(22, 12)
        Me.TextBox179.TabIndex = 421
        Me.TextBox179.Text = "255"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox179.WordWrap = False
        '
        'TextBox180
        '
        Me.TextBox180.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox180.BackColor = System.Drawing.Color.Black
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox180.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180.ForeColor = System.Drawing.Color.White
        Me.TextBox180.Location = New System.Drawing.Point(518, 288)
        Me.TextBox180.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox180.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox180.Multiline = True
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(22, 12)
        Me.TextBox180.TabIndex = 422
        Me.TextBox180.Text = "255"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox180.WordWrap = False
        '
        'TextBox181
        '
        Me.TextBox181.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox181.BackColor = System.Drawing.Color.Black
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox181.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox181.ForeColor = System.Drawing.Color.White
        Me.TextBox181.Location = New System.Drawing.Point(548, 36)
        Me.TextBox181.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox181.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox181.Multiline = True
    End Sub
End Class
