Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextBox445.Text = "        "
        Me.TextBox445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox446
        '
        Me.TextBox446.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox446.Enabled = False
        Me.TextBox446.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox446.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox446.Location = New System.Drawing.Point(102, 158)
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New System.Drawing.Size(52, 18)
        Me.TextBox446.TabIndex = 576
        Me.TextBox446.Text = "     AC "
        '
        'TextBox447
        '
        Me.TextBox447.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox447.Enabled = False
        Me.TextBox447.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox447.ForeColor = System.Drawing.Color.Black
        Me.TextBox447.Location = New System.Drawing.Point(56, 171)
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New System.Drawing.Size(52, 19)
        Me.TextBox447.TabIndex = 580
        Me.TextBox447.Text = "        "
        Me.TextBox447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox448
        '
        Me.TextBox448.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox448.Enabled = False
        Me.TextBox448.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox448.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox448.Location = New System.Drawing.Point(56, 158)
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New System.Drawing.Size(52, 18)
        Me.TextBox448.TabIndex = 579
        Me.TextBox448.Text = "     AВ "
        '
        'TextBox449
        '
        Me.TextBox449.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox449.Enabled = False
        Me.TextBox449.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox449.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox449.Location = New System.Drawing.Point(2, 162)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New System.Drawing.Size(52, 18)
        Me.TextBox449.TabIndex = 565
        Me.TextBox449.Text = "     BЕ "
        '
        'TextBox450
        '
        Me.TextBox450.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox450.Enabled = False
        Me.TextBox450.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox450.ForeColor = System.Drawing.Color.Black
        Me.TextBox450.Location = New System.Drawing.Point(3, 163)
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New System.Drawing.Size(52, 18)
        Me.TextBox450.TabIndex = 564
        Me.TextBox450.Text = "        "
        '
        'TextBox187
        '
        Me.TextBox187.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox187.Enabled = False
        Me.TextBox187.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox187.ForeColor = System.Drawing.Color.Black
        Me.TextBox187.Location = New System.Drawing.Point(470, 144)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(52, 19)
        Me.TextBox187.TabIndex = 229
        Me.TextBox187.Text = "        "
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox188
        '
        Me.TextBox188.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox188.Enabled = False
        Me.TextBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox188.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox188.Location = New System.Drawing.Point(470, 131)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(52, 18)
        Me.TextBox188.TabIndex = 228
        Me.TextBox188.Text = "     DE "
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox193.Enabled = False
        Me.TextBox193.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox193.ForeColor = System.Drawing.Color.Black
        Me.TextBox193.Location = New System.Drawing.Point(424, 144)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(52, 19)
        Me.TextBox193.TabIndex = 239
        Me.TextBox193.Text = "        "
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox194.Enabled = False
        Me.TextBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox194.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox194.Location = New System.Drawing.Point(424, 131)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(52, 18)
        Me.TextBox194.TabIndex = 238
        Me.TextBox194.Text = "     CE "
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox201.Enabled = False
        Me.TextBox201.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox201.ForeColor = System.Drawing.Color.Black
        Me.TextBox201.Location = New System.Drawing.Point(378, 144)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(52, 19)
        Me.TextBox201.TabIndex = 227
        Me.TextBox201.Text = "        "
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox202.Enabled = False
        Me.TextBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox202.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox202.Location = New System.Drawing.Point(378, 131)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(52, 18)
        Me.TextBox202.TabIndex = 226
        Me.TextBox202.Text = "     CD "
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox209.Enabled = False
        Me.TextBox209.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox209.ForeColor = System.Drawing.Color.Black
        Me.TextBox209.Location = New System.Drawing.Point(332, 144)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(52, 19)
        Me.TextBox209.TabIndex = 231
        Me.TextBox209.Text = "        "
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox210
        '
        Me.TextBox210.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox210.Enabled = False
        Me.TextBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox210.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox210.Location = New System.Drawing.Point(332, 131)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(52, 18)
        Me.TextBox210.TabIndex = 230
        Me.TextBox210.Text = "     BE "
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.BackgroundImage = My.Resources.Resources.back
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.ForeColor = System.Drawing.Color.Transparent
        Me.Button23.Image = My.Resources.Resources.back
        Me.Button23.Location = New System.Drawing.Point(286, 131)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(50, 32)
        Me.Button23.TabIndex = 592
        Me.Button23.UseVisualStyleBackColor = False
        '
        'TextBox455
        '
        Me.TextBox455.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox455.Enabled = False
        Me.TextBox455.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox455.ForeColor = System.Drawing.Color.Black
        Me.TextBox455.Location = New System.Drawing.Point(240, 144)
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New System.Drawing.Size(52, 19)
        Me.TextBox455.TabIndex = 591
        Me.TextBox455.Text = "        "
        Me.TextBox455.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox456
        '
        Me.TextBox456.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox456.Enabled = False
        Me.TextBox456.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox456.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox456.Location = New System.Drawing.Point(240, 131)
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New System.Drawing.Size(52, 18)
        Me.TextBox456.TabIndex = 590
        Me.TextBox456.Text = "     BC "
        '
        'TextBox217
        '
        Me.TextBox217.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox217.Enabled = False
        Me.TextBox217.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox217.ForeColor = System.Drawing.Color.Black
        Me.TextBox217.Location = New System.Drawing.Point(194, 144)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(52, 19)
        Me.TextBox217.TabIndex = 241
        Me.TextBox217.Text = "        "
        Me.TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox218
        '
        Me.TextBox218.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox218.Enabled = False
        Me.TextBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox218.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox218.Location = New System.Drawing.Point(194, 131)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(52, 18)
        Me.TextBox218.TabIndex = 240
        Me.TextBox218.Text = "     AE "
        '
        'TextBox225
        '
        Me.TextBox225.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox225.Enabled = False
        Me.TextBox225.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox225.ForeColor = System.Drawing.Color.Black
        Me.TextBox225.Location = New System.Drawing.Point(148, 144)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(52, 19)
        Me.TextBox225.TabIndex = 237
        Me.TextBox225.Text = "        "
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox226
        '
        Me.TextBox226.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox226.Enabled = False
        Me.TextBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox226.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox226.Location = New System.Drawing.Point(148, 131)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(52, 18)
        Me.TextBox226.TabIndex = 236
        Me.TextBox226.Text = "     AD "
        '
        'TextBox233
        '
        Me.TextBox233.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox233.Enabled = False
        Me.TextBox233.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox233.ForeColor = System.Drawing.Color.Black
        Me.TextBox233.Location = New System.Drawing.Point(102, 144)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(52, 19)
        Me.TextBox233.TabIndex = 245
        Me.TextBox233.Text = "        "
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox234
        '
        Me.TextBox234.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox234.Enabled = False
        Me.TextBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox234.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox234.Location = New System.Drawing.Point(102, 131)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(52, 18)
        Me.TextBox234.TabIndex = 244
        Me.TextBox234.Text = "     AC "
        '
        'TextBox453
        '
        Me.TextBox453.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox453.Enabled = False
        Me.TextBox453.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox453.ForeColor = System.Drawing.Color.Black
        Me.TextBox453.Location = New System.Drawing.Point(56, 144)
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New System.Drawing.Size(52, 19)
        Me.TextBox453.TabIndex = 589
        Me.TextBox453.Text = "        "
        Me.TextBox453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox454
        '
        Me.TextBox454.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox454.Enabled = False
        Me.TextBox454.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox454.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox454.Location = New System.Drawing.Point(56, 131)
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New System.Drawing.Size(52, 18)
        Me.TextBox454.TabIndex = 588
        Me.TextBox454.Text = "     AВ "
        '
        'TextBox185
        '
        Me.TextBox185.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox185.Enabled = False
        Me.TextBox185.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox185.ForeColor = System.Drawing.Color.Black
        Me.TextBox185.Location = New System.Drawing.Point(470, 118)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(52, 19)
        Me.TextBox185.TabIndex = 223
        Me.TextBox185.Text = "        "
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox186
        '
        Me.TextBox186.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox186.Enabled = False
        Me.TextBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox186.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox186.Location = New System.Drawing.Point(470, 105)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(52, 18)
        Me.TextBox186.TabIndex = 222
        Me.TextBox186.Text = "     DE "
        '
        'TextBox189
        '
        Me.TextBox189.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox189.Enabled = False
        Me.TextBox189.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox189.ForeColor = System.Drawing.Color.Black
        Me.TextBox189.Location = New System.Drawing.Point(424, 118)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(52, 19)
        Me.TextBox189.TabIndex = 209
        Me.TextBox189.Text = "        "
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox190
        '
        Me.TextBox190.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox190.Enabled = False
        Me.TextBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox190.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox190.Location = New System.Drawing.Point(424, 105)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(52, 18)
        Me.TextBox190.TabIndex = 208
        Me.TextBox190.Text = "     CE "
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox195.Enabled = False
        Me.TextBox195.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox195.ForeColor = System.Drawing.Color.Black
        Me.TextBox195.Location = New System.Drawing.Point(378, 118)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(52, 19)
        Me.TextBox195.TabIndex = 207
        Me.TextBox195.Text = "        "
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox196.Enabled = False
        Me.TextBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox196.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox196.Location = New System.Drawing.Point(378, 105)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(52, 18)
        Me.TextBox196.TabIndex = 206
        Me.TextBox196.Text = "     CD "
        '
        'TextBox203
        '
        Me.TextBox203.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox203.Enabled = False
        Me.TextBox203.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox203.ForeColor = System.Drawing.Color.Black
        Me.TextBox203.Location = New System.Drawing.Point(332, 118)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(52, 19)
        Me.TextBox203.TabIndex = 205
        Me.TextBox203.Text = "        "
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox204
        '
        Me.TextBox204.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox204.Enabled = False
        Me.TextBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox204.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox204.Location = New System.Drawing.Point(332, 105)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(52, 18)
        Me.TextBox204.TabIndex = 204
        Me.TextBox204.Text = "     BE "
        '
        'TextBox211
        '
        Me.TextBox211.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox211.Enabled = False
        Me.TextBox211.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox211.ForeColor = System.Drawing.Color.Black
        Me.TextBox211.Location = New System.Drawing.Point(286, 118)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(52, 19)
        Me.TextBox211.TabIndex = 203
        Me.TextBox211.Text = "        "
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox212
        '
        Me.TextBox212.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox212.Enabled = False
        Me.TextBox212.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox212.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox212.Location = New System.Drawing.Point(286, 105)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(52, 18)
        Me.TextBox212.TabIndex = 202
        Me.TextBox212.Text = "     BD "
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.BackgroundImage = My.Resources.Resources.back
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.ForeColor = System.Drawing.Color.Transparent
        Me.Button22.Image = My.Resources.Resources.back
        Me.Button22.Location = New System.Drawing.Point(240, 105)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(50, 32)
        Me.Button22.TabIndex = 587
        Me.Button22.UseVisualStyleBackColor = False
        '
        'TextBox219
        '
        Me.TextBox219.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox219.Enabled = False
        Me.TextBox219.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox219.ForeColor = System.Drawing.Color.Black
        Me.TextBox219.Location = New System.Drawing.Point(194, 118)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(52, 19)
        Me.TextBox219.TabIndex = 233
        Me.TextBox219.Text = "        "
        Me.TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox220
        '
        Me.TextBox220.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox220.Enabled = False
        Me.TextBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox220.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox220.Location = New System.Drawing.Point(194, 105)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(52, 18)
        Me.TextBox220.TabIndex = 232
        Me.TextBox220.Text = "     AE "
        '
        'TextBox227
        '
        Me.TextBox227.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox227.Enabled = False
        Me.TextBox227.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox227.ForeColor = System.Drawing.Color.Black
        Me.TextBox227.Location = New System.Drawing.Point(148, 118)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(52, 19)
        Me.TextBox227.TabIndex = 235
        Me.TextBox227.Text = "        "
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox228
        '
        Me.TextBox228.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox228.Enabled = False
        Me.TextBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox228.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox228.Location = New System.Drawing.Point(148, 105)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(52, 18)
        Me.TextBox228.TabIndex = 234
        Me.TextBox228.Text = "     AD "
        '
        'TextBox235
        '
        Me.TextBox235.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox235.Enabled = False
        Me.TextBox235.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox235.ForeColor = System.Drawing.Color.Black
        Me.TextBox235.Location = New System.Drawing.Point(102, 118)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(52, 19)
        Me.TextBox235.TabIndex = 243
        Me.TextBox235.Text = "        "
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox236
        '
        Me.TextBox236.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox236.Enabled = False
        Me.TextBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox236.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox236.Location = New System.Drawing.Point(102, 105)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(52, 18)
        Me.TextBox236.TabIndex = 242
        Me.TextBox236.Text = "     AC "
        '
        'TextBox451
        '
        Me.TextBox451.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox451.Enabled = False
        Me.TextBox451.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox451.ForeColor = System.Drawing.Color.Black
        Me.TextBox451.Location = New System.Drawing.Point(56, 118)
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New System.Drawing.Size(52, 19)
        Me.TextBox451.TabIndex = 586
        Me.TextBox451.Text = "        "
        Me.TextBox451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox452
        '
        Me.TextBox452.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox452.Enabled = False
        Me.TextBox452.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox452.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox452.Location = New System.Drawing.Point(56, 105)
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New System.Drawing.Size(52, 18)
        Me.TextBox452.TabIndex = 585
        Me.TextBox452.Text = "     AВ "
        '
        'TextBox371
        '
        Me.TextBox371.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox371.Enabled = False
        Me.TextBox371.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox371.ForeColor = System.Drawing.Color.Black
        Me.TextBox371.Location = New System.Drawing.Point(470, 92)
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New System.Drawing.Size(52, 19)
        Me.TextBox371.TabIndex = 546
        Me.TextBox371.Text = "        "
        Me.TextBox371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox372
        '
        Me.TextBox372.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox372.Enabled = False
        Me.TextBox372.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox372.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox372.Location = New System.Drawing.Point(470, 79)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New System.Drawing.Size(52, 18)
        Me.TextBox372.TabIndex = 545
        Me.TextBox372.Text = "     DE "
        '
        'TextBox373
        '
        Me.TextBox373.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox373.Enabled = False
        Me.TextBox373.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox373.ForeColor = System.Drawing.Color.Black
        Me.TextBox373.Location = New System.Drawing.Point(424, 92)
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New System.Drawing.Size(52, 19)
        Me.TextBox373.TabIndex = 548
        Me.TextBox373.Text = "        "
        Me.TextBox373.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox374
        '
        Me.TextBox374.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox374.Enabled = False
        Me.TextBox374.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox374.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox374.Location = New System.Drawing.Point(424, 79)
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New System.Drawing.Size(52, 18)
        Me.TextBox374.TabIndex = 547
        Me.TextBox374.Text = "     CE "
        '
        'TextBox375
        '
        Me.TextBox375.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox375.Enabled = False
        Me.TextBox375.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox375.ForeColor = System.Drawing.Color.Black
        Me.TextBox375.Location = New System.Drawing.Point(378, 92)
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New System.Drawing.Size(52, 19)
        Me.TextBox375.TabIndex = 544
        Me.TextBox375.Text = "        "
        Me.TextBox375.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox376
        '
        Me.TextBox376.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox376.Enabled = False
        Me.TextBox376.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox376.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox376.Location = New System.Drawing.Point(378, 79)
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New System.Drawing.Size(52, 18)
        Me.TextBox376.TabIndex = 543
        Me.TextBox376.Text = "     CD "
        '
        'TextBox377
        '
        Me.TextBox377.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox377.Enabled = False
        Me.TextBox377.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox377.ForeColor = System.Drawing.Color.Black
        Me.TextBox377.Location = New System.Drawing.Point(332, 92)
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New System.Drawing.Size(52, 19)
        Me.TextBox377.TabIndex = 542
        Me.TextBox377.Text = "        "
        Me.TextBox377.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox378
        '
        Me.TextBox378.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox378.Enabled = False
        Me.TextBox378.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox378.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox378.Location = New System.Drawing.Point(332, 79)
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New System.Drawing.Size(52, 18)
        Me.TextBox378.TabIndex = 541
        Me.TextBox378.Text = "     BE "
        '
        'TextBox379
        '
        Me.TextBox379.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox379.Enabled = False
        Me.TextBox379.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox379.ForeColor = System.Drawing.Color.Black
        Me.TextBox379.Location = New System.Drawing.Point(286, 92)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New System.Drawing.Size(52, 19)
        Me.TextBox379.TabIndex = 540
        Me.TextBox379.Text = "        "
        Me.TextBox379.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox380
        '
        Me.TextBox380.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox380.Enabled = False
        Me.TextBox380.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox380.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox380.Location = New System.Drawing.Point(286, 79)
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New System.Drawing.Size(52, 18)
        Me.TextBox380.TabIndex = 539
        Me.TextBox380.Text = "     BD "
        '
        'TextBox381
        '
        Me.TextBox381.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox381.Enabled = False
        Me.TextBox381.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox381.ForeColor = System.Drawing.Color.Black
        Me.TextBox381.Location = New System.Drawing.Point(240, 92)
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New System.Drawing.Size(52, 19)
        Me.TextBox381.TabIndex = 538
        Me.TextBox381.Text = "        "
        Me.TextBox381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox382
        '
        Me.TextBox382.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox382.Enabled = False
        Me.TextBox382.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox382.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox382.Location = New System.Drawing.Point(240, 79)
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New System.Drawing.Size(52, 18)
        Me.TextBox382.TabIndex = 537
        Me.TextBox382.Text = "     BC "
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = My.Resources.Resources.back
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.ForeColor = System.Drawing.Color.Transparent
        Me.Button11.Image = My.Resources.Resources.back
        Me.Button11.Location = New System.Drawing.Point(194, 79)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 32)
        Me.Button11.TabIndex = 561
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TextBox383
        '
        Me.TextBox383.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox383.Enabled = False
        Me.TextBox383.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox383.ForeColor = System.Drawing.Color.Black
        Me.TextBox383.Location = New System.Drawing.Point(148, 92)
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New System.Drawing.Size(52, 19)
        Me.TextBox383.TabIndex = 563
        Me.TextBox383.Text = "        "
        Me.TextBox383.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox384
        '
        Me.TextBox384.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox384.Enabled = False
        Me.TextBox384.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox384.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox384.Location = New System.Drawing.Point(148, 79)
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New System.Drawing.Size(52, 18)
        Me.TextBox384.TabIndex = 562
        Me.TextBox384.Text = "     AD "
        '
        'TextBox385
        '
        Me.TextBox385.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox385.Enabled = False
        Me.TextBox385.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox385.ForeColor = System.Drawing.Color.Black
        Me.TextBox385.Location = New System.Drawing.Point(102, 92)
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New System.Drawing.Size(52, 19)
        Me.TextBox385.TabIndex = 560
        Me.TextBox385.Text = "        "
        Me.TextBox385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox386
        '
        Me.TextBox386.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox386.Enabled = False
        Me.TextBox386.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox386.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox386.Location = New System.Drawing.Point(102, 79)
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New System.Drawing.Size(52, 18)
        Me.TextBox386.TabIndex = 559
        Me.TextBox386.Text = "     AC "
        '
        'TextBox387
        '
        Me.TextBox387.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox387.Enabled = False
        Me.TextBox387.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox387.ForeColor = System.Drawing.Color.Black
        Me.TextBox387.Location = New System.Drawing.Point(56, 92)
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New System.Drawing.Size(52, 19)
        Me.TextBox387.TabIndex = 558
        Me.TextBox387.Text = "        "
        Me.TextBox387.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox388
        '
        Me.TextBox388.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox388.Enabled = False
        Me.TextBox388.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox388.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox388.Location = New System.Drawing.Point(56, 79)
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New System.Drawing.Size(52, 18)
        Me.TextBox388.TabIndex = 557
        Me.TextBox388.Text = "     AВ "
        '
        'TextBox425
        '
        Me.TextBox425.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox425.Enabled = False
        Me.TextBox425.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox425.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox425.Location = New System.Drawing.Point(2, 83)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New System.Drawing.Size(52, 18)
        Me.TextBox425.TabIndex = 536
        Me.TextBox425.Text = "     AЕ "
        '
        'TextBox426
        '
        Me.TextBox426.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox426.Enabled = False
        Me.TextBox426.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox426.ForeColor = System.Drawing.Color.Black
        Me.TextBox426.Location = New System.Drawing.Point(3, 84)
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New System.Drawing.Size(52, 18)
        Me.TextBox426.TabIndex = 535
        Me.TextBox426.Text = "        "
        '
        'TextBox389
        '
        Me.TextBox389.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox389.Enabled = False
        Me.TextBox389.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox389.ForeColor = System.Drawing.Color.Black
        Me.TextBox389.Location = New System.Drawing.Point(470, 66)
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New System.Drawing.Size(52, 19)
        Me.TextBox389.TabIndex = 532
        Me.TextBox389.Text = "        "
        Me.TextBox389.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox390
        '
        Me.TextBox390.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox390.Enabled = False
        Me.TextBox390.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox390.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox390.Location = New System.Drawing.Point(470, 53)
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New System.Drawing.Size(52, 18)
        Me.TextBox390.TabIndex = 531
        Me.TextBox390.Text = "     DE "
        '
        'TextBox391
        '
        Me.TextBox391.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox391.Enabled = False
        Me.TextBox391.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox391.ForeColor = System.Drawing.Color.Black
        Me.TextBox391.Location = New System.Drawing.Point(424, 66)
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New System.Drawing.Size(52, 19)
        Me.TextBox391.TabIndex = 534
        Me.TextBox391.Text = "        "
        Me.TextBox391.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox392
        '
        Me.TextBox392.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox392.Enabled = False
        Me.TextBox392.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox392.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox392.Location = New System.Drawing.Point(424, 53)
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New System.Drawing.Size(52, 18)
        Me.TextBox392.TabIndex = 533
        Me.TextBox392.Text = "     CE "
        '
        'TextBox393
        '
        Me.TextBox393.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox393.Enabled = False
        Me.TextBox393.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox393.ForeColor = System.Drawing.Color.Black
        Me.TextBox393.Location = New System.Drawing.Point(378, 66)
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New System.Drawing.Size(52, 19)
        Me.TextBox393.TabIndex = 530
        Me.TextBox393.Text = "        "
        Me.TextBox393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox394
        '
        Me.TextBox394.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox394.Enabled = False
        Me.TextBox394.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox394.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox394.Location = New System.Drawing.Point(378, 53)
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New System.Drawing.Size(52, 18)
        Me.TextBox394.TabIndex = 529
        Me.TextBox394.Text = "     CD "
        '
        'TextBox395
        '
        Me.TextBox395.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox395.Enabled = False
        Me.TextBox395.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox395.ForeColor = System.Drawing.Color.Black
        Me.TextBox395.Location = New System.Drawing.Point(332, 66)
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New System.Drawing.Size(52, 19)
        Me.TextBox395.TabIndex = 528
        Me.TextBox395.Text = "        "
        Me.TextBox395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox396
        '
        Me.TextBox396.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox396.Enabled = False
        Me.TextBox396.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox396.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox396.Location = New System.Drawing.Point(332, 53)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New System.Drawing.Size(52, 18)
        Me.TextBox396.TabIndex = 527
        Me.TextBox396.Text = "     BE "
        '
        'TextBox397
        '
        Me.TextBox397.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox397.Enabled = False
        Me.TextBox397.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox397.ForeColor = System.Drawing.Color.Black
        Me.TextBox397.Location = New System.Drawing.Point(286, 66)
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New System.Drawing.Size(52, 19)
        Me.TextBox397.TabIndex = 526
        Me.TextBox397.Text = "        "
        Me.TextBox397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox398
        '
        Me.TextBox398.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox398.Enabled = False
        Me.TextBox398.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox398.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox398.Location = New System.Drawing.Point(286, 53)
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New System.Drawing.Size(52, 18)
        Me.TextBox398.TabIndex = 525
        Me.TextBox398.Text = "     BD "
        '
        'TextBox399
        '
        Me.TextBox399.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox399.Enabled = False
        Me.TextBox399.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox399.ForeColor = System.Drawing.Color.Black
        Me.TextBox399.Location = New System.Drawing.Point(240, 66)
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New System.Drawing.Size(52, 19)
        Me.TextBox399.TabIndex = 524
        Me.TextBox399.Text = "        "
        Me.TextBox399.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox400
        '
        Me.TextBox400.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox400.Enabled = False

    End Sub
End Class
