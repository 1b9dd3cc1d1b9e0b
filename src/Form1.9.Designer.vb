Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'TextBox571
        '
        Me.TextBox571.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox571.ForeColor = System.Drawing.Color.Black
        Me.TextBox571.Location = New System.Drawing.Point(194, 171)
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.Size = New System.Drawing.Size(52, 19)
        Me.TextBox571.TabIndex = 719
        Me.TextBox571.Text = "        "
        Me.TextBox571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox572
        '
        Me.TextBox572.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox572.Enabled = False
        Me.TextBox572.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox572.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox572.Location = New System.Drawing.Point(194, 158)
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.Size = New System.Drawing.Size(52, 18)
        Me.TextBox572.TabIndex = 718
        Me.TextBox572.Text = "     AE "
        '
        'TextBox573
        '
        Me.TextBox573.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox573.Enabled = False
        Me.TextBox573.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox573.ForeColor = System.Drawing.Color.Black
        Me.TextBox573.Location = New System.Drawing.Point(148, 171)
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.Size = New System.Drawing.Size(52, 19)
        Me.TextBox573.TabIndex = 715
        Me.TextBox573.Text = "        "
        Me.TextBox573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox574
        '
        Me.TextBox574.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox574.Enabled = False
        Me.TextBox574.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox574.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox574.Location = New System.Drawing.Point(148, 158)
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.Size = New System.Drawing.Size(52, 18)
        Me.TextBox574.TabIndex = 714
        Me.TextBox574.Text = "     AD "
        '
        'TextBox575
        '
        Me.TextBox575.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox575.Enabled = False
        Me.TextBox575.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox575.ForeColor = System.Drawing.Color.Black
        Me.TextBox575.Location = New System.Drawing.Point(102, 171)
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.Size = New System.Drawing.Size(52, 19)
        Me.TextBox575.TabIndex = 721
        Me.TextBox575.Text = "        "
        Me.TextBox575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox576
        '
        Me.TextBox576.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox576.Enabled = False
        Me.TextBox576.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox576.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox576.Location = New System.Drawing.Point(102, 158)
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.Size = New System.Drawing.Size(52, 18)
        Me.TextBox576.TabIndex = 720
        Me.TextBox576.Text = "     AC "
        '
        'TextBox577
        '
        Me.TextBox577.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox577.Enabled = False
        Me.TextBox577.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox577.ForeColor = System.Drawing.Color.Black
        Me.TextBox577.Location = New System.Drawing.Point(56, 171)
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.Size = New System.Drawing.Size(52, 19)
        Me.TextBox577.TabIndex = 724
        Me.TextBox577.Text = "        "
        Me.TextBox577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox578
        '
        Me.TextBox578.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox578.Enabled = False
        Me.TextBox578.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox578.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox578.Location = New System.Drawing.Point(56, 158)
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.Size = New System.Drawing.Size(52, 18)
        Me.TextBox578.TabIndex = 723
        Me.TextBox578.Text = "     AВ "
        '
        'TextBox579
        '
        Me.TextBox579.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox579.Enabled = False
        Me.TextBox579.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox579.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox579.Location = New System.Drawing.Point(2, 162)
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.Size = New System.Drawing.Size(52, 18)
        Me.TextBox579.TabIndex = 709
        Me.TextBox579.Text = "     BЕ "
        '
        'TextBox580
        '
        Me.TextBox580.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox580.Enabled = False
        Me.TextBox580.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox580.ForeColor = System.Drawing.Color.Black
        Me.TextBox580.Location = New System.Drawing.Point(3, 163)
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.Size = New System.Drawing.Size(52, 18)
        Me.TextBox580.TabIndex = 708
        Me.TextBox580.Text = "        "
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Enabled = False
        Me.TextBox50.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.Black
        Me.TextBox50.Location = New System.Drawing.Point(470, 144)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(52, 19)
        Me.TextBox50.TabIndex = 145
        Me.TextBox50.Text = "        "
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Enabled = False
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox51.Location = New System.Drawing.Point(470, 131)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(52, 18)
        Me.TextBox51.TabIndex = 144
        Me.TextBox51.Text = "     DE "
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.Enabled = False
        Me.TextBox62.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox62.ForeColor = System.Drawing.Color.Black
        Me.TextBox62.Location = New System.Drawing.Point(424, 144)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(52, 19)
        Me.TextBox62.TabIndex = 155
        Me.TextBox62.Text = "        "
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Enabled = False
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox63.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox63.Location = New System.Drawing.Point(424, 131)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(52, 18)
        Me.TextBox63.TabIndex = 154
        Me.TextBox63.Text = "     CE "
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Enabled = False
        Me.TextBox48.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.Black
        Me.TextBox48.Location = New System.Drawing.Point(378, 144)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(52, 19)
        Me.TextBox48.TabIndex = 143
        Me.TextBox48.Text = "        "
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Enabled = False
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox49.Location = New System.Drawing.Point(378, 131)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(52, 18)
        Me.TextBox49.TabIndex = 142
        Me.TextBox49.Text = "     CD "
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Enabled = False
        Me.TextBox54.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.Black
        Me.TextBox54.Location = New System.Drawing.Point(332, 144)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(52, 19)
        Me.TextBox54.TabIndex = 147
        Me.TextBox54.Text = "        "
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Enabled = False
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox55.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox55.Location = New System.Drawing.Point(332, 131)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(52, 18)
        Me.TextBox55.TabIndex = 146
        Me.TextBox55.Text = "     BE "
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.BackgroundImage = Global.Матрица_расстояний.My.Resources.Resources.back
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.ForeColor = System.Drawing.Color.Transparent
        Me.Button27.Image = Global.Матрица_расстояний.My.Resources.Resources.back
        Me.Button27.Location = New System.Drawing.Point(286, 131)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(50, 32)
        Me.Button27.TabIndex = 707
        Me.Button27.UseVisualStyleBackColor = False
        '
        'TextBox563
        '
        Me.TextBox563.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox563.Enabled = False
        Me.TextBox563.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox563.ForeColor = System.Drawing.Color.Black
        Me.TextBox563.Location = New System.Drawing.Point(240, 144)
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.Size = New System.Drawing.Size(52, 19)
        Me.TextBox563.TabIndex = 706
        Me.TextBox563.Text = "        "
        Me.TextBox563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox564
        '
        Me.TextBox564.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox564.Enabled = False
        Me.TextBox564.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox564.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox564.Location = New System.Drawing.Point(240, 131)
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.Size = New System.Drawing.Size(52, 18)
        Me.TextBox564.TabIndex = 705
        Me.TextBox564.Text = "     BC "
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.Enabled = False
        Me.TextBox64.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.Black
        Me.TextBox64.Location = New System.Drawing.Point(194, 144)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(52, 19)
        Me.TextBox64.TabIndex = 157
        Me.TextBox64.Text = "        "
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox65.Enabled = False
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox65.Location = New System.Drawing.Point(194, 131)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(52, 18)
        Me.TextBox65.TabIndex = 156
        Me.TextBox65.Text = "     AE "
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Enabled = False
        Me.TextBox60.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox60.ForeColor = System.Drawing.Color.Black
        Me.TextBox60.Location = New System.Drawing.Point(148, 144)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(52, 19)
        Me.TextBox60.TabIndex = 153
        Me.TextBox60.Text = "        "
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Enabled = False
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox61.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox61.Location = New System.Drawing.Point(148, 131)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(52, 18)
        Me.TextBox61.TabIndex = 152
        Me.TextBox61.Text = "     AD "
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox68.Enabled = False
        Me.TextBox68.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.Black
        Me.TextBox68.Location = New System.Drawing.Point(102, 144)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(52, 19)
        Me.TextBox68.TabIndex = 161
        Me.TextBox68.Text = "        "
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox69.Enabled = False
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox69.Location = New System.Drawing.Point(102, 131)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(52, 18)
        Me.TextBox69.TabIndex = 160
        Me.TextBox69.Text = "     AC "
        '
        'TextBox499
        '
        Me.TextBox499.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox499.Enabled = False
        Me.TextBox499.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox499.ForeColor = System.Drawing.Color.Black
        Me.TextBox499.Location = New System.Drawing.Point(56, 144)
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Size = New System.Drawing.Size(52, 19)
        Me.TextBox499.TabIndex = 634
        Me.TextBox499.Text = "        "
        Me.TextBox499.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox500
        '
        Me.TextBox500.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox500.Enabled = False
        Me.TextBox500.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox500.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox500.Location = New System.Drawing.Point(56, 131)
        Me.TextBox500.Name = "TextBox500"
        Me.TextBox500.Size = New System.Drawing.Size(52, 18)
        Me.TextBox500.TabIndex = 633
        Me.TextBox500.Text = "     AВ "
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.Enabled = False
        Me.TextBox44.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox44.ForeColor = System.Drawing.Color.Black
        Me.TextBox44.Location = New System.Drawing.Point(470, 118)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(52, 19)
        Me.TextBox44.TabIndex = 139
        Me.TextBox44.Text = "        "
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.Enabled = False
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox45.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox45.Location = New System.Drawing.Point(470, 105)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(52, 18)
        Me.TextBox45.TabIndex = 138
        Me.TextBox45.Text = "     DE "
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.Black
        Me.TextBox28.Location = New System.Drawing.Point(424, 118)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(52, 19)
        Me.TextBox28.TabIndex = 125
        Me.TextBox28.Text = "        "
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Enabled = False
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox29.Location = New System.Drawing.Point(424, 105)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(52, 18)
        Me.TextBox29.TabIndex = 124
        Me.TextBox29.Text = "     CE "
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Enabled = False
        Me.TextBox30.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Black
        Me.TextBox30.Location = New System.Drawing.Point(378, 118)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(52, 19)
        Me.TextBox30.TabIndex = 123
        Me.TextBox30.Text = "        "
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.Enabled = False
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox31.Location = New System.Drawing.Point(378, 105)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(52, 18)
        Me.TextBox31.TabIndex = 122
        Me.TextBox31.Text = "     CD "
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Enabled = False
        Me.TextBox24.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.Black
        Me.TextBox24.Location = New System.Drawing.Point(332, 118)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(52, 19)
        Me.TextBox24.TabIndex = 121
        Me.TextBox24.Text = "        "
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Enabled = False
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox25.Location = New System.Drawing.Point(332, 105)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(52, 18)
        Me.TextBox25.TabIndex = 120
        Me.TextBox25.Text = "     BE "
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Enabled = False
        Me.TextBox26.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.Black
        Me.TextBox26.Location = New System.Drawing.Point(286, 118)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(52, 19)
        Me.TextBox26.TabIndex = 119
        Me.TextBox26.Text = "        "
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Enabled = False
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox27.Location = New System.Drawing.Point(286, 105)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(52, 18)
        Me.TextBox27.TabIndex = 118
        Me.TextBox27.Text = "     BD "
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.BackgroundImage = Global.Матрица_расстояний.My.Resources.Resources.back
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.ForeColor = System.Drawing.Color.Transparent
        Me.Button26.Image = Global.Матрица_расстояний.My.Resources.Resources.back
        Me.Button26.Location = New System.Drawing.Point(240, 105)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(50, 32)
        Me.Button26.TabIndex = 704
        Me.Button26.UseVisualStyleBackColor = False
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox56.Enabled = False
        Me.TextBox56.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox56.ForeColor = System.Drawing.Color.Black
        Me.TextBox56.Location = New System.Drawing.Point(194, 118)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(52, 19)
        Me.TextBox56.TabIndex = 149
        Me.TextBox56.Text = "        "
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.Enabled = False
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox57.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox57.Location = New System.Drawing.Point(194, 105)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(52, 18)
        Me.TextBox57.TabIndex = 148
        Me.TextBox57.Text = "     AE "
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox58.Enabled = False
        Me.TextBox58.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox58.ForeColor = System.Drawing.Color.Black
        Me.TextBox58.Location = New System.Drawing.Point(148, 118)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(52, 19)
        Me.TextBox58.TabIndex = 151
        Me.TextBox58.Text = "        "
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox59.Enabled = False
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox59.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox59.Location = New System.Drawing.Point(148, 105)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(52, 18)
        Me.TextBox59.TabIndex = 150
        Me.TextBox59.Text = "     AD "
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox66.Enabled = False
        Me.TextBox66.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.Black
        Me.TextBox66.Location = New System.Drawing.Point(102, 118)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(52, 19)
        Me.TextBox66.TabIndex = 159
        Me.TextBox66.Text = "        "
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox67.Enabled = False
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox67.Location = New System.Drawing.Point(102, 105)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(52, 18)
        Me.TextBox67.TabIndex = 158
        Me.TextBox67.Text = "     AC "
        '
        'TextBox501
        '
        Me.TextBox501.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox501.Enabled = False
        Me.TextBox501.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox501.ForeColor = System.Drawing.Color.Black
        Me.TextBox501.Location = New System.Drawing.Point(56, 118)
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New System.Drawing.Size(52, 19)
        Me.TextBox501.TabIndex = 632
        Me.TextBox501.Text = "        "
        Me.TextBox501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox502
        '
        Me.TextBox502.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox502.Enabled = False
        Me.TextBox502.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox502.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox502.Location = New System.Drawing.Point(56, 105)
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.Size = New System.Drawing.Size(52, 18)
        Me.TextBox502.TabIndex = 631
        Me.TextBox502.Text = "     AВ "
        '
        'TextBox503
        '
        Me.TextBox503.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox503.Enabled = False
        Me.TextBox503.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox503.ForeColor = System.Drawing.Color.Black
        Me.TextBox503.Location = New System.Drawing.Point(470, 92)
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New System.Drawing.Size(52, 19)
        Me.TextBox503.TabIndex = 686
        Me.TextBox503.Text = "        "
        Me.TextBox503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox504
        '
        Me.TextBox504.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox504.Enabled = False
        Me.TextBox504.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox504.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox504.Location = New System.Drawing.Point(470, 79)
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New System.Drawing.Size(52, 18)
        Me.TextBox504.TabIndex = 685
        Me.TextBox504.Text = "     DE "
        '
        'TextBox505
        '
        Me.TextBox505.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox505.Enabled = False
        Me.TextBox505.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox505.ForeColor = System.Drawing.Color.Black
        Me.TextBox505.Location = New System.Drawing.Point(424, 92)
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New System.Drawing.Size(52, 19)
        Me.TextBox505.TabIndex = 688
        Me.TextBox505.Text = "        "
        Me.TextBox505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox506
        '
        Me.TextBox506.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox506.Enabled = False
        Me.TextBox506.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox506.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox506.Location = New System.Drawing.Point(424, 79)
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New System.Drawing.Size(52, 18)
        Me.TextBox506.TabIndex = 687
        Me.TextBox506.Text = "     CE "
        '
        'TextBox507
        '
        Me.TextBox507.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox507.Enabled = False
        Me.TextBox507.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox507.ForeColor = System.Drawing.Color.Black
        Me.TextBox507.Location = New System.Drawing.Point(378, 92)
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New System.Drawing.Size(52, 19)
        Me.TextBox507.TabIndex = 684
        Me.TextBox507.Text = "        "
        Me.TextBox507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox508
        '
        Me.TextBox508.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox508.Enabled = False
        Me.TextBox508.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox508.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox508.Location = New System.Drawing.Point(378, 79)
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.Size = New System.Drawing.Size(52, 18)
        Me.TextBox508.TabIndex = 683
        Me.TextBox508.Text = "     CD "
        '
        'TextBox509
        '
        Me.TextBox509.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox509.Enabled = False
        Me.TextBox509.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox509.ForeColor = System.Drawing.Color.Black
        Me.TextBox509.Location = New System.Drawing.Point(332, 92)
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New System.Drawing.Size(52, 19)
        Me.TextBox509.TabIndex = 682
        Me.TextBox509.Text = "        "
        Me.TextBox509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox510
        '
        Me.TextBox510.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox510.Enabled = False
        Me.TextBox510.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox510.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox510.Location = New System.Drawing.Point(332, 79)
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New System.Drawing.Size(52, 18)
        Me.TextBox510.TabIndex = 681
        Me.TextBox510.Text = "     BE "
        '
        'TextBox511
        '
        Me.TextBox511.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox511.Enabled = False
        Me.TextBox511.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox511.ForeColor = System.Drawing.Color.Black
        Me.TextBox511.Location = New System.Drawing.Point(286, 92)
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New System.Drawing.Size(52, 19)
        Me.TextBox511.TabIndex = 680
        Me.TextBox511.Text = "        "
        Me.TextBox511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox512
        '
        Me.TextBox512.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox512.Enabled = False
        Me.TextBox512.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox512.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox512.Location = New System.Drawing.Point(286, 79)
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New System.Drawing.Size(52, 18)
        Me.TextBox512.TabIndex = 679
        Me.TextBox512.Text = "     BD "
        '
        'TextBox513
        '
        Me.TextBox513.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox513.Enabled = False
        Me.TextBox513.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox513.ForeColor = System.Drawing.Color.Black
        Me.TextBox513.Location = New System.Drawing.Point(240, 92)
        Me.TextBox513.Name = "TextBox513"
        Me.TextBox513.Size = New System.Drawing.Size(52, 19)
        Me.TextBox513.TabIndex = 678
        Me.TextBox513.Text = "        "
        Me.TextBox513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox514
        '
        Me.TextBox514.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox514.Enabled = False
        Me.TextBox514.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox514.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox514.Location = New System.Drawing.Point(240, 79)
        Me.TextBox514.Name = "TextBox514"
        Me.TextBox514.Size = New System.Drawing.Size(52, 18)
        Me.TextBox514.TabIndex = 677
        Me.TextBox514.Text = "     BC "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = Global.Матрица_расстояний.My.Resources.Resources.back
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.Transparent
        Me.Button3.Image = Global.Матрица_расстояний.My.Resources.Resources.back
        Me.Button3.Location = New System.Drawing.Point(194, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 32)
        Me.Button3.TabIndex = 701
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox515
        '
        Me.TextBox515.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox515.Enabled = False
        Me.TextBox515.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox515.ForeColor = System.Drawing.Color.Black
        Me.TextBox515.Location = New System.Drawing.Point(148, 92)
        Me.TextBox515.Name = "TextBox515"
        Me.TextBox515.Size = New System.Drawing.Size(52, 19)
        Me.TextBox515.TabIndex = 703
        Me.TextBox515.Text = "        "
        Me.TextBox515.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox516
        '
        Me.TextBox516.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox516.Enabled = False
        Me.TextBox516.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox516.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox516.Location = New System.Drawing.Point(148, 79)
        Me.TextBox516.Name = "TextBox516"
        Me.TextBox516.Size = New System.Drawing.Size(52, 18)
        Me.TextBox516.TabIndex = 702
        Me.TextBox516.Text = "     AD "
        '
        'TextBox517
        '
        Me.TextBox517.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox517.Enabled = False
        Me.TextBox517.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox517.ForeColor = System.Drawing.Color.Black
        Me.TextBox517.Location = New System.Drawing.Point(102, 92)
        Me.TextBox517.Name = "TextBox517"
        Me.TextBox517.Size = New System.Drawing.Size(52, 19)
        Me.TextBox517.TabIndex = 700
        Me.TextBox517.Text = "        "
        Me.TextBox517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox518
        '
        Me.TextBox518.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox518.Enabled = False
        Me.TextBox518.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox518.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox518.Location = New System.Drawing.Point(102, 79)
        Me.TextBox518.Name = "TextBox518"
        Me.TextBox518.Size = New System.Drawing.Size(52, 18)
        Me.TextBox518.TabIndex = 699
        Me.TextBox518.Text = "     AC "
        '
        'TextBox519
        '
        Me.TextBox519.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox519.Enabled = False
        Me.TextBox519.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox519.ForeColor = System.Drawing.Color.Black
        Me.TextBox519.Location = New System.Drawing.Point(56, 92)
        Me.TextBox519.Name = "TextBox519"
        Me.TextBox519.Size = New System.Drawing.Size(52, 19)
        Me.TextBox519.TabIndex = 698
        Me.TextBox519.Text = "        "
        Me.TextBox519.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox520
        '
        Me.TextBox520.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox520.Enabled = False
        Me.TextBox520.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox520.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox520.Location = New System.Drawing.Point(56, 79)
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Size = New System.Drawing.Size(52, 18)
        Me.TextBox520.TabIndex = 697
        Me.TextBox520.Text = "     AВ "
        '
        'TextBox523
        '
        Me.TextBox523.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox523.Enabled = False
        Me.TextBox523.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox523.ForeColor = System.Drawing.Color.Black
        Me.TextBox523.Location = New System.Drawing.Point(470, 66)
        Me.TextBox523.Name = "TextBox523"
        Me.TextBox523.Size = New System.Drawing.Size(52, 19)
        Me.TextBox523.TabIndex = 672
        Me.TextBox523.Text = "        "
        Me.TextBox523.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox524
        '
        Me.TextBox524.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox524.Enabled = False
        Me.TextBox524.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox524.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox524.Location = New System.Drawing.Point(470, 53)
        Me.TextBox524.Name = "TextBox524"
        Me.TextBox524.Size = New System.Drawing.Size(52, 18)
        Me.TextBox524.TabIndex = 671
        Me.TextBox524.Text = "     DE "
        '
        'TextBox525
        '
        Me.TextBox525.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox525.Enabled = False
        Me.TextBox525.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox525.ForeColor = System.Drawing.Color.Black
        Me.TextBox525.Location = New System.Drawing.Point(424, 66)
        Me.TextBox525.Name = "TextBox525"
        Me.TextBox525.Size = New System.Drawing.Size(52, 19)
        Me.TextBox525.TabIndex = 674
        Me.TextBox525.Text = "        "
        Me.TextBox525.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox526
        '
        Me.TextBox526.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox526.Enabled = False
        Me.TextBox526.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox526.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox526.Location = New System.Drawing.Point(424, 53)
        Me.TextBox526.Name = "TextBox526"
        Me.TextBox526.Size = New System.Drawing.Size(52, 18)
        Me.TextBox526.TabIndex = 673
        Me.TextBox526.Text = "     CE "
        '
        'TextBox527
        '
        Me.TextBox527.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox527.Enabled = False
        Me.TextBox527.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox527.ForeColor = System.Drawing.Color.Black
        Me.TextBox527.Location = New System.Drawing.Point(378, 66)
        Me.TextBox527.Name = "TextBox527"
        Me.TextBox527.Size = New System.Drawing.Size(52, 19)
        Me.TextBox527.TabIndex = 670
        Me.TextBox527.Text = "        "
        Me.TextBox527.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox528
        '
        Me.TextBox528.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox528.Enabled = False
        Me.TextBox528.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox528.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox528.Location = New System.Drawing.Point(378, 53)
        Me.TextBox528.Name = "TextBox528"
        Me.TextBox528.Size = New System.Drawing.Size(52, 18)
        Me.TextBox528.TabIndex = 669
        Me.TextBox528.Text = "     CD "
        '
        'TextBox529
        '
        Me.TextBox529.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox529.Enabled = False
        Me.TextBox529.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox529.ForeColor = System.Drawing.Color.Black
        Me.TextBox529.Location = New System.Drawing.Point(332, 66)
        Me.TextBox529.Name = "TextBox529"
        Me.TextBox529.Size = New System.Drawing.Size(52, 19)
        Me.TextBox529.TabIndex = 668
        Me.TextBox529.Text = "        "
        Me.TextBox529.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox530
        '
        Me.TextBox530.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox530.Enabled = False
        Me.TextBox530.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox530.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox530.Location = New System.Drawing.Point(332, 53)
        Me.TextBox530.Name = "TextBox530"
        Me.TextBox530.Size = New System.Drawing.Size(52, 18)
        Me.TextBox530.TabIndex = 667
        Me.TextBox530.Text = "     BE "
        '
        'TextBox531
        '
        Me.TextBox531.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox531.Enabled = False
        Me.TextBox531.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox531.ForeColor = System.Drawing.Color.Black
        Me.TextBox531.Location = New System.Drawing.Point(286, 66)
        Me.TextBox531.Name = "TextBox531"
        Me.TextBox531.Size = New System.Drawing.Size(52, 19)
        Me.TextBox531.TabIndex = 666
        Me.TextBox531.Text = "        "
    End Sub

End Class
