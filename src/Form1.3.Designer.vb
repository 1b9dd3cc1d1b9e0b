Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox323
        '
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Enabled = False
        Me.TextBox323.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox323.ForeColor = System.Drawing.Color.Black
        Me.TextBox323.Location = New System.Drawing.Point(102, 224)
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(52, 19)
        Me.TextBox323.TabIndex = 478
        Me.TextBox323.Text = "        "
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox324
        '
        Me.TextBox324.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Enabled = False
        Me.TextBox324.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox324.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox324.Location = New System.Drawing.Point(102, 211)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(52, 18)
        Me.TextBox324.TabIndex = 477
        Me.TextBox324.Text = "     AC "
        '
        'TextBox355
        '
        Me.TextBox355.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox355.Enabled = False
        Me.TextBox355.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox355.ForeColor = System.Drawing.Color.Black
        Me.TextBox355.Location = New System.Drawing.Point(56, 224)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New System.Drawing.Size(52, 19)
        Me.TextBox355.TabIndex = 524
        Me.TextBox355.Text = "        "
        Me.TextBox355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox356
        '
        Me.TextBox356.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox356.Enabled = False
        Me.TextBox356.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox356.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox356.Location = New System.Drawing.Point(56, 211)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New System.Drawing.Size(52, 18)
        Me.TextBox356.TabIndex = 523
        Me.TextBox356.Text = "     AВ "
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox135.Enabled = False
        Me.TextBox135.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox135.ForeColor = System.Drawing.Color.Black
        Me.TextBox135.Location = New System.Drawing.Point(194, 198)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(52, 19)
        Me.TextBox135.TabIndex = 396
        Me.TextBox135.Text = "        "
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox136.Enabled = False
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox136.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox136.Location = New System.Drawing.Point(194, 185)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(52, 18)
        Me.TextBox136.TabIndex = 394
        Me.TextBox136.Text = "     AE "
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox143.Enabled = False
        Me.TextBox143.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox143.ForeColor = System.Drawing.Color.Black
        Me.TextBox143.Location = New System.Drawing.Point(148, 198)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(52, 19)
        Me.TextBox143.TabIndex = 395
        Me.TextBox143.Text = "        "
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox144.Enabled = False
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox144.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox144.Location = New System.Drawing.Point(148, 185)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(52, 18)
        Me.TextBox144.TabIndex = 393
        Me.TextBox144.Text = "     AD "
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox151.Enabled = False
        Me.TextBox151.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox151.ForeColor = System.Drawing.Color.Black
        Me.TextBox151.Location = New System.Drawing.Point(102, 198)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(52, 19)
        Me.TextBox151.TabIndex = 392
        Me.TextBox151.Text = "        "
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox152.Enabled = False
        Me.TextBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox152.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox152.Location = New System.Drawing.Point(102, 185)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(52, 18)
        Me.TextBox152.TabIndex = 391
        Me.TextBox152.Text = "     AC "
        '
        'TextBox307
        '
        Me.TextBox307.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox307.Enabled = False
        Me.TextBox307.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox307.ForeColor = System.Drawing.Color.Black
        Me.TextBox307.Location = New System.Drawing.Point(194, 171)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(52, 19)
        Me.TextBox307.TabIndex = 470
        Me.TextBox307.Text = "        "
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox308
        '
        Me.TextBox308.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox308.Enabled = False
        Me.TextBox308.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox308.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox308.Location = New System.Drawing.Point(194, 158)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(52, 18)
        Me.TextBox308.TabIndex = 469
        Me.TextBox308.Text = "     AE "
        '
        'TextBox309
        '
        Me.TextBox309.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox309.Enabled = False
        Me.TextBox309.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox309.ForeColor = System.Drawing.Color.Black
        Me.TextBox309.Location = New System.Drawing.Point(148, 171)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(52, 19)
        Me.TextBox309.TabIndex = 466
        Me.TextBox309.Text = "        "
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox310
        '
        Me.TextBox310.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox310.Enabled = False
        Me.TextBox310.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox310.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox310.Location = New System.Drawing.Point(148, 158)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(52, 18)
        Me.TextBox310.TabIndex = 465
        Me.TextBox310.Text = "     AD "
        '
        'TextBox349
        '
        Me.TextBox349.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox349.Enabled = False
        Me.TextBox349.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox349.ForeColor = System.Drawing.Color.Black
        Me.TextBox349.Location = New System.Drawing.Point(56, 198)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(52, 19)
        Me.TextBox349.TabIndex = 517
        Me.TextBox349.Text = "        "
        Me.TextBox349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox350
        '
        Me.TextBox350.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox350.Enabled = False
        Me.TextBox350.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox350.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox350.Location = New System.Drawing.Point(56, 185)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New System.Drawing.Size(52, 18)
        Me.TextBox350.TabIndex = 516
        Me.TextBox350.Text = "     AВ "
        '
        'TextBox311
        '
        Me.TextBox311.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox311.Enabled = False
        Me.TextBox311.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox311.ForeColor = System.Drawing.Color.Black
        Me.TextBox311.Location = New System.Drawing.Point(102, 171)
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(52, 19)
        Me.TextBox311.TabIndex = 472
        Me.TextBox311.Text = "        "
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox312.Enabled = False
        Me.TextBox312.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox312.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox312.Location = New System.Drawing.Point(102, 158)
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(52, 18)
        Me.TextBox312.TabIndex = 471
        Me.TextBox312.Text = "     AC "
        '
        'TextBox343
        '
        Me.TextBox343.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox343.Enabled = False
        Me.TextBox343.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox343.ForeColor = System.Drawing.Color.Black
        Me.TextBox343.Location = New System.Drawing.Point(56, 171)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New System.Drawing.Size(52, 19)
        Me.TextBox343.TabIndex = 511
        Me.TextBox343.Text = "        "
        Me.TextBox343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox344
        '
        Me.TextBox344.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox344.Enabled = False
        Me.TextBox344.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox344.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox344.Location = New System.Drawing.Point(56, 158)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New System.Drawing.Size(52, 18)
        Me.TextBox344.TabIndex = 510
        Me.TextBox344.Text = "     AВ "
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox137.Enabled = False
        Me.TextBox137.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox137.ForeColor = System.Drawing.Color.Black
        Me.TextBox137.Location = New System.Drawing.Point(194, 144)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(52, 19)
        Me.TextBox137.TabIndex = 386
        Me.TextBox137.Text = "        "
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox138.Enabled = False
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox138.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox138.Location = New System.Drawing.Point(194, 131)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(52, 18)
        Me.TextBox138.TabIndex = 385
        Me.TextBox138.Text = "     AE "
        '
        'TextBox145
        '
        Me.TextBox145.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox145.Enabled = False
        Me.TextBox145.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox145.ForeColor = System.Drawing.Color.Black
        Me.TextBox145.Location = New System.Drawing.Point(148, 144)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(52, 19)
        Me.TextBox145.TabIndex = 382
        Me.TextBox145.Text = "        "
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox146
        '
        Me.TextBox146.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox146.Enabled = False
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox146.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox146.Location = New System.Drawing.Point(148, 131)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(52, 18)
        Me.TextBox146.TabIndex = 381
        Me.TextBox146.Text = "     AD "
        '
        'TextBox153
        '
        Me.TextBox153.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox153.Enabled = False
        Me.TextBox153.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox153.ForeColor = System.Drawing.Color.Black
        Me.TextBox153.Location = New System.Drawing.Point(102, 144)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(52, 19)
        Me.TextBox153.TabIndex = 390
        Me.TextBox153.Text = "        "
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox154.Enabled = False
        Me.TextBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox154.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox154.Location = New System.Drawing.Point(102, 131)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(52, 18)
        Me.TextBox154.TabIndex = 389
        Me.TextBox154.Text = "     AC "
        '
        'TextBox339
        '
        Me.TextBox339.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox339.Enabled = False
        Me.TextBox339.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox339.ForeColor = System.Drawing.Color.Black
        Me.TextBox339.Location = New System.Drawing.Point(56, 144)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New System.Drawing.Size(52, 19)
        Me.TextBox339.TabIndex = 505
        Me.TextBox339.Text = "        "
        Me.TextBox339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox340
        '
        Me.TextBox340.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox340.Enabled = False
        Me.TextBox340.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox340.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox340.Location = New System.Drawing.Point(56, 131)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(52, 18)
        Me.TextBox340.TabIndex = 504
        Me.TextBox340.Text = "     AВ "
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.BackgroundImage = My.Resources.Resources.back
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.ForeColor = System.Drawing.Color.Transparent
        Me.Button14.Image = My.Resources.Resources.back
        Me.Button14.Location = New System.Drawing.Point(240, 105)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(50, 32)
        Me.Button14.TabIndex = 503
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox139.Enabled = False
        Me.TextBox139.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox139.ForeColor = System.Drawing.Color.Black
        Me.TextBox139.Location = New System.Drawing.Point(194, 118)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(52, 19)
        Me.TextBox139.TabIndex = 378
        Me.TextBox139.Text = "        "
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox140.Enabled = False
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox140.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox140.Location = New System.Drawing.Point(194, 105)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(52, 18)
        Me.TextBox140.TabIndex = 377
        Me.TextBox140.Text = "     AE "
        '
        'TextBox147
        '
        Me.TextBox147.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox147.Enabled = False
        Me.TextBox147.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox147.ForeColor = System.Drawing.Color.Black
        Me.TextBox147.Location = New System.Drawing.Point(148, 118)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(52, 19)
        Me.TextBox147.TabIndex = 380
        Me.TextBox147.Text = "        "
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox155.Enabled = False
        Me.TextBox155.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox155.ForeColor = System.Drawing.Color.Black
        Me.TextBox155.Location = New System.Drawing.Point(102, 118)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(52, 19)
        Me.TextBox155.TabIndex = 388
        Me.TextBox155.Text = "        "
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox148.Enabled = False
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox148.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox148.Location = New System.Drawing.Point(148, 105)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(52, 18)
        Me.TextBox148.TabIndex = 379
        Me.TextBox148.Text = "     AD "
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox156.Enabled = False
        Me.TextBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox156.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox156.Location = New System.Drawing.Point(102, 105)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(52, 18)
        Me.TextBox156.TabIndex = 387
        Me.TextBox156.Text = "     AC "
        '
        'TextBox337
        '
        Me.TextBox337.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox337.Enabled = False
        Me.TextBox337.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox337.ForeColor = System.Drawing.Color.Black
        Me.TextBox337.Location = New System.Drawing.Point(56, 118)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(52, 19)
        Me.TextBox337.TabIndex = 502
        Me.TextBox337.Text = "        "
        Me.TextBox337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox338
        '
        Me.TextBox338.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox338.Enabled = False
        Me.TextBox338.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox338.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox338.Location = New System.Drawing.Point(56, 105)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New System.Drawing.Size(52, 18)
        Me.TextBox338.TabIndex = 501
        Me.TextBox338.Text = "     AВ "
        '
        'TextBox283
        '
        Me.TextBox283.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox283.Enabled = False
        Me.TextBox283.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox283.ForeColor = System.Drawing.Color.Black
        Me.TextBox283.Location = New System.Drawing.Point(470, 92)
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New System.Drawing.Size(52, 19)
        Me.TextBox283.TabIndex = 456
        Me.TextBox283.Text = "        "
        Me.TextBox283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox284
        '
        Me.TextBox284.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox284.Enabled = False
        Me.TextBox284.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox284.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox284.Location = New System.Drawing.Point(470, 79)
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New System.Drawing.Size(52, 18)
        Me.TextBox284.TabIndex = 455
        Me.TextBox284.Text = "     DE "
        '
        'TextBox287
        '
        Me.TextBox287.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox287.Enabled = False
        Me.TextBox287.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox287.ForeColor = System.Drawing.Color.Black
        Me.TextBox287.Location = New System.Drawing.Point(424, 92)
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New System.Drawing.Size(52, 19)
        Me.TextBox287.TabIndex = 458
        Me.TextBox287.Text = "        "
        Me.TextBox287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox288
        '
        Me.TextBox288.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox288.Enabled = False
        Me.TextBox288.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox288.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox288.Location = New System.Drawing.Point(424, 79)
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New System.Drawing.Size(52, 18)
        Me.TextBox288.TabIndex = 457
        Me.TextBox288.Text = "     CE "
        '
        'TextBox289
        '
        Me.TextBox289.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox289.Enabled = False
        Me.TextBox289.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox289.ForeColor = System.Drawing.Color.Black
        Me.TextBox289.Location = New System.Drawing.Point(378, 92)
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New System.Drawing.Size(52, 19)
        Me.TextBox289.TabIndex = 454
        Me.TextBox289.Text = "        "
        Me.TextBox289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox290
        '
        Me.TextBox290.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox290.Enabled = False
        Me.TextBox290.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox290.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox290.Location = New System.Drawing.Point(378, 79)
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New System.Drawing.Size(52, 18)
        Me.TextBox290.TabIndex = 453
        Me.TextBox290.Text = "     CD "
        '
        'TextBox291
        '
        Me.TextBox291.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox291.Enabled = False
        Me.TextBox291.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox291.ForeColor = System.Drawing.Color.Black
        Me.TextBox291.Location = New System.Drawing.Point(332, 92)
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New System.Drawing.Size(52, 19)
        Me.TextBox291.TabIndex = 452
        Me.TextBox291.Text = "        "
        Me.TextBox291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox292
        '
        Me.TextBox292.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox292.Enabled = False
        Me.TextBox292.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox292.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox292.Location = New System.Drawing.Point(332, 79)
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New System.Drawing.Size(52, 18)
        Me.TextBox292.TabIndex = 451
        Me.TextBox292.Text = "     BE "
        '
        'TextBox293
        '
        Me.TextBox293.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox293.Enabled = False
        Me.TextBox293.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox293.ForeColor = System.Drawing.Color.Black
        Me.TextBox293.Location = New System.Drawing.Point(286, 92)
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New System.Drawing.Size(52, 19)
        Me.TextBox293.TabIndex = 450
        Me.TextBox293.Text = "        "
        Me.TextBox293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox294
        '
        Me.TextBox294.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox294.Enabled = False
        Me.TextBox294.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox294.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox294.Location = New System.Drawing.Point(286, 79)
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New System.Drawing.Size(52, 18)
        Me.TextBox294.TabIndex = 449
        Me.TextBox294.Text = "     BD "
        '
        'TextBox295
        '
        Me.TextBox295.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox295.Enabled = False
        Me.TextBox295.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox295.ForeColor = System.Drawing.Color.Black
        Me.TextBox295.Location = New System.Drawing.Point(240, 92)
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New System.Drawing.Size(52, 19)
        Me.TextBox295.TabIndex = 448
        Me.TextBox295.Text = "        "
        Me.TextBox295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox296
        '
        Me.TextBox296.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox296.Enabled = False
        Me.TextBox296.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox296.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox296.Location = New System.Drawing.Point(240, 79)
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New System.Drawing.Size(52, 18)
        Me.TextBox296.TabIndex = 447
        Me.TextBox296.Text = "     BC "
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = My.Resources.Resources.back
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.ForeColor = System.Drawing.Color.Transparent
        Me.Button9.Image = My.Resources.Resources.back
        Me.Button9.Location = New System.Drawing.Point(194, 79)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(50, 32)
        Me.Button9.TabIndex = 498
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TextBox335
        '
        Me.TextBox335.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox335.Enabled = False
        Me.TextBox335.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox335.ForeColor = System.Drawing.Color.Black
        Me.TextBox335.Location = New System.Drawing.Point(148, 92)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(52, 19)
        Me.TextBox335.TabIndex = 500
        Me.TextBox335.Text = "        "
        Me.TextBox335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox336
        '
        Me.TextBox336.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox336.Enabled = False
        Me.TextBox336.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox336.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox336.Location = New System.Drawing.Point(148, 79)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(52, 18)
        Me.TextBox336.TabIndex = 499
        Me.TextBox336.Text = "     AD "
        '
        'TextBox331
        '
        Me.TextBox331.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox331.Enabled = False
        Me.TextBox331.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox331.ForeColor = System.Drawing.Color.Black
        Me.TextBox331.Location = New System.Drawing.Point(102, 92)
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New System.Drawing.Size(52, 19)
        Me.TextBox331.TabIndex = 497
        Me.TextBox331.Text = "        "
        Me.TextBox331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox332
        '
        Me.TextBox332.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox332.Enabled = False
        Me.TextBox332.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox332.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox332.Location = New System.Drawing.Point(102, 79)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New System.Drawing.Size(52, 18)
        Me.TextBox332.TabIndex = 496
        Me.TextBox332.Text = "     AC "
        '
        'TextBox333
        '
        Me.TextBox333.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox333.Enabled = False
        Me.TextBox333.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox333.ForeColor = System.Drawing.Color.Black
        Me.TextBox333.Location = New System.Drawing.Point(56, 92)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New System.Drawing.Size(52, 19)
        Me.TextBox333.TabIndex = 495
        Me.TextBox333.Text = "        "
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox334
        '
        Me.TextBox334.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox334.Enabled = False
        Me.TextBox334.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox334.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox334.Location = New System.Drawing.Point(56, 79)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(52, 18)
        Me.TextBox334.TabIndex = 494
        Me.TextBox334.Text = "     AВ "
        '
        'TextBox265
        '
        Me.TextBox265.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox265.Enabled = False
        Me.TextBox265.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox265.ForeColor = System.Drawing.Color.Black
        Me.TextBox265.Location = New System.Drawing.Point(470, 66)
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New System.Drawing.Size(52, 19)
        Me.TextBox265.TabIndex = 442
        Me.TextBox265.Text = "        "
        Me.TextBox265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox268
        '
        Me.TextBox268.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox268.Enabled = False
        Me.TextBox268.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox268.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox268.Location = New System.Drawing.Point(470, 53)
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New System.Drawing.Size(52, 18)
        Me.TextBox268.TabIndex = 441
        Me.TextBox268.Text = "     DE "
        '
        'TextBox271
        '
        Me.TextBox271.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox271.Enabled = False
        Me.TextBox271.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox271.ForeColor = System.Drawing.Color.Black
        Me.TextBox271.Location = New System.Drawing.Point(424, 66)
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New System.Drawing.Size(52, 19)
        Me.TextBox271.TabIndex = 444
        Me.TextBox271.Text = "        "
        Me.TextBox271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox272
        '
        Me.TextBox272.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox272.Enabled = False
        Me.TextBox272.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox272.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox272.Location = New System.Drawing.Point(424, 53)
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New System.Drawing.Size(52, 18)
        Me.TextBox272.TabIndex = 443
        Me.TextBox272.Text = "     CE "
        '
        'TextBox273
        '
        Me.TextBox273.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox273.Enabled = False
        Me.TextBox273.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox273.ForeColor = System.Drawing.Color.Black
        Me.TextBox273.Location = New System.Drawing.Point(378, 66)
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New System.Drawing.Size(52, 19)
        Me.TextBox273.TabIndex = 440
        Me.TextBox273.Text = "        "
        Me.TextBox273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox274
        '
        Me.TextBox274.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox274.Enabled = False
        Me.TextBox274.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox274.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox274.Location = New System.Drawing.Point(378, 53)
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New System.Drawing.Size(52, 18)
        Me.TextBox274.TabIndex = 439
        Me.TextBox274.Text = "     CD "
        '
        'TextBox275
        '
        Me.TextBox275.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox275.Enabled = False
        Me.TextBox275.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox275.ForeColor = System.Drawing.Color.Black
        Me.TextBox275.Location = New System.Drawing.Point(332, 66)
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New System.Drawing.Size(52, 19)
        Me.TextBox275.TabIndex = 438
        Me.TextBox275.Text = "        "
        Me.TextBox275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox276
        '
        Me.TextBox276.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox276.Enabled = False
        Me.TextBox276.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox276.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox276.Location = New System.Drawing.Point(332, 53)
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New System.Drawing.Size(52, 18)
        Me.TextBox276.TabIndex = 437
        Me.TextBox276.Text = "     BE "
        '
        'TextBox277
        '
        Me.TextBox277.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox277.Enabled = False
        Me.TextBox277.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox277.ForeColor = System.Drawing.Color.Black
        Me.TextBox277.Location = New System.Drawing.Point(286, 66)
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New System.Drawing.Size(52, 19)
        Me.TextBox277.TabIndex = 436
        Me.TextBox277.Text = "        "
        Me.TextBox277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox278
        '
        Me.TextBox278.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox278.Enabled = False
        Me.TextBox278.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox278.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox278.Location = New System.Drawing.Point(286, 53)
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New System.Drawing.Size(52, 18)
        Me.TextBox278.TabIndex = 435
        Me.TextBox278.Text = "     BD "
        '
        'TextBox279
        '
        Me.TextBox279.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox279.Enabled = False
        Me.TextBox279.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox279.ForeColor = System.Drawing.Color.Black
        Me.TextBox279.Location = New System.Drawing.Point(240, 66)
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New System.Drawing.Size(52, 19)
        Me.TextBox279.TabIndex = 434
        Me.TextBox279.Text = "        "
        Me.TextBox279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox280
        '
        Me.TextBox280.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox280.Enabled = False
        Me.TextBox280.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox280.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox280.Location = New System.Drawing.Point(240, 53)
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New System.Drawing.Size(52, 18)
        Me.TextBox280.TabIndex = 433
        Me.TextBox280.Text = "     BC "
        '
        'TextBox281
        '
        Me.TextBox281.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox281.Enabled = False
        Me.TextBox281.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox281.ForeColor = System.Drawing.Color.Black
        Me.TextBox281.Location = New System.Drawing.Point(194, 66)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(52, 19)
        Me.TextBox281.TabIndex = 432
        Me.TextBox281.Text = "        "
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox282
        '
        Me.TextBox282.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox282.Enabled = False
        Me.TextBox282.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox282.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox282.Location = New System.Drawing.Point(194, 53)
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New System.Drawing.Size(52, 18)
        Me.TextBox282.TabIndex = 431
        Me.TextBox282.Text = "     AE "
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = My.Resources.Resources.back
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.ForeColor = System.Drawing.Color.Transparent
        Me.Button7.Image = My.Resources.Resources.back
        Me.Button7.Location = New System.Drawing.Point(148, 53)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(50, 32)
        Me.Button7.TabIndex = 493
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TextBox329
        '
        Me.TextBox329.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox329.Enabled = False
        Me.TextBox329.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox329.ForeColor = System.Drawing.Color.Black
        Me.TextBox329.Location = New System.Drawing.Point(102, 66)
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New System.Drawing.Size(52, 19)
        Me.TextBox329.TabIndex = 491
        Me.TextBox329.Text = "        "
        Me.TextBox329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox330
        '
        Me.TextBox330.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox330.Enabled = False
        Me.TextBox330.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox330.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox330.Location = New System.Drawing.Point(102, 53)
        Me.TextBox330.Name = "TextBox330"
        Me.TextBox330.Size = New System.Drawing.Size(52, 18)
        Me.TextBox330.TabIndex = 490
        Me.TextBox330.Text = "     AC "
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox110.Enabled = False
        Me.TextBox110.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox110.ForeColor = System.Drawing.Color.Black
        Me.TextBox110.Location = New System.Drawing.Point(470, 40)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(52, 19)
        Me.TextBox110.TabIndex = 426
        Me.TextBox110.Text = "        "
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox111.Enabled = False
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox111.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox111.Location = New System.Drawing.Point(470, 27)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(52, 18)
        Me.TextBox111.TabIndex = 425
        Me.TextBox111.Text = "     DE "
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox108.Enabled = False
        Me.TextBox108.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox108.ForeColor = System.Drawing.Color.Black
        Me.TextBox108.Location = New System.Drawing.Point(424, 40)
        Me.TextBox108.Name = "TextBox108"
    End Sub

End Class
