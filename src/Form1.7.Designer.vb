Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Me.TextBox400.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox400.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox400.Location = New System.Drawing.Point(240, 53)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New System.Drawing.Size(52, 18)
        Me.TextBox400.TabIndex = 523
        Me.TextBox400.Text = "     BC "
        '
        'TextBox401
        '
        Me.TextBox401.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox401.Enabled = False
        Me.TextBox401.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox401.ForeColor = System.Drawing.Color.Black
        Me.TextBox401.Location = New System.Drawing.Point(194, 66)
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New System.Drawing.Size(52, 19)
        Me.TextBox401.TabIndex = 522
        Me.TextBox401.Text = "        "
        Me.TextBox401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox402
        '
        Me.TextBox402.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox402.Enabled = False
        Me.TextBox402.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox402.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox402.Location = New System.Drawing.Point(194, 53)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New System.Drawing.Size(52, 18)
        Me.TextBox402.TabIndex = 521
        Me.TextBox402.Text = "     AE "
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.BackgroundImage = My.Resources.Resources.back
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.ForeColor = System.Drawing.Color.Transparent
        Me.Button13.Image = My.Resources.Resources.back
        Me.Button13.Location = New System.Drawing.Point(148, 53)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(50, 32)
        Me.Button13.TabIndex = 556
        Me.Button13.UseVisualStyleBackColor = False
        '
        'TextBox403
        '
        Me.TextBox403.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox403.Enabled = False
        Me.TextBox403.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox403.ForeColor = System.Drawing.Color.Black
        Me.TextBox403.Location = New System.Drawing.Point(102, 66)
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New System.Drawing.Size(52, 19)
        Me.TextBox403.TabIndex = 554
        Me.TextBox403.Text = "        "
        Me.TextBox403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox404
        '
        Me.TextBox404.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox404.Enabled = False
        Me.TextBox404.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox404.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox404.Location = New System.Drawing.Point(102, 53)
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New System.Drawing.Size(52, 18)
        Me.TextBox404.TabIndex = 553
        Me.TextBox404.Text = "     AC "
        '
        'TextBox421
        '
        Me.TextBox421.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox421.Enabled = False
        Me.TextBox421.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox421.ForeColor = System.Drawing.Color.Black
        Me.TextBox421.Location = New System.Drawing.Point(56, 66)
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New System.Drawing.Size(52, 19)
        Me.TextBox421.TabIndex = 552
        Me.TextBox421.Text = "        "
        Me.TextBox421.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox422
        '
        Me.TextBox422.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox422.Enabled = False
        Me.TextBox422.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox422.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox422.Location = New System.Drawing.Point(56, 53)
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New System.Drawing.Size(52, 18)
        Me.TextBox422.TabIndex = 551
        Me.TextBox422.Text = "     AВ "
        '
        'TextBox427
        '
        Me.TextBox427.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox427.Enabled = False
        Me.TextBox427.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox427.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox427.Location = New System.Drawing.Point(2, 57)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New System.Drawing.Size(52, 18)
        Me.TextBox427.TabIndex = 520
        Me.TextBox427.Text = "     AD "
        '
        'TextBox428
        '
        Me.TextBox428.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox428.Enabled = False
        Me.TextBox428.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox428.ForeColor = System.Drawing.Color.Black
        Me.TextBox428.Location = New System.Drawing.Point(3, 58)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New System.Drawing.Size(52, 18)
        Me.TextBox428.TabIndex = 519
        Me.TextBox428.Text = "        "
        '
        'TextBox405
        '
        Me.TextBox405.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox405.Enabled = False
        Me.TextBox405.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox405.ForeColor = System.Drawing.Color.Black
        Me.TextBox405.Location = New System.Drawing.Point(470, 40)
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New System.Drawing.Size(52, 19)
        Me.TextBox405.TabIndex = 516
        Me.TextBox405.Text = "        "
        Me.TextBox405.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox406
        '
        Me.TextBox406.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox406.Enabled = False
        Me.TextBox406.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox406.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox406.Location = New System.Drawing.Point(470, 27)
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(52, 18)
        Me.TextBox406.TabIndex = 515
        Me.TextBox406.Text = "     DE "
        '
        'TextBox407
        '
        Me.TextBox407.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox407.Enabled = False
        Me.TextBox407.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox407.ForeColor = System.Drawing.Color.Black
        Me.TextBox407.Location = New System.Drawing.Point(424, 40)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(52, 19)
        Me.TextBox407.TabIndex = 518
        Me.TextBox407.Text = "        "
        Me.TextBox407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox408
        '
        Me.TextBox408.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox408.Enabled = False
        Me.TextBox408.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox408.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox408.Location = New System.Drawing.Point(424, 27)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(52, 18)
        Me.TextBox408.TabIndex = 517
        Me.TextBox408.Text = "     CE "
        '
        'TextBox409
        '
        Me.TextBox409.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox409.Enabled = False
        Me.TextBox409.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox409.ForeColor = System.Drawing.Color.Black
        Me.TextBox409.Location = New System.Drawing.Point(378, 40)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New System.Drawing.Size(52, 19)
        Me.TextBox409.TabIndex = 514
        Me.TextBox409.Text = "        "
        Me.TextBox409.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox410
        '
        Me.TextBox410.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox410.Enabled = False
        Me.TextBox410.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox410.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox410.Location = New System.Drawing.Point(378, 27)
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New System.Drawing.Size(52, 18)
        Me.TextBox410.TabIndex = 513
        Me.TextBox410.Text = "     CD "
        '
        'TextBox411
        '
        Me.TextBox411.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox411.Enabled = False
        Me.TextBox411.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox411.ForeColor = System.Drawing.Color.Black
        Me.TextBox411.Location = New System.Drawing.Point(332, 40)
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(52, 19)
        Me.TextBox411.TabIndex = 512
        Me.TextBox411.Text = "        "
        Me.TextBox411.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox412
        '
        Me.TextBox412.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox412.Enabled = False
        Me.TextBox412.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox412.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox412.Location = New System.Drawing.Point(332, 27)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(52, 18)
        Me.TextBox412.TabIndex = 511
        Me.TextBox412.Text = "     BE "
        '
        'TextBox413
        '
        Me.TextBox413.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox413.Enabled = False
        Me.TextBox413.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox413.ForeColor = System.Drawing.Color.Black
        Me.TextBox413.Location = New System.Drawing.Point(286, 40)
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New System.Drawing.Size(52, 19)
        Me.TextBox413.TabIndex = 510
        Me.TextBox413.Text = "        "
        Me.TextBox413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox414
        '
        Me.TextBox414.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox414.Enabled = False
        Me.TextBox414.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox414.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox414.Location = New System.Drawing.Point(286, 27)
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New System.Drawing.Size(52, 18)
        Me.TextBox414.TabIndex = 509
        Me.TextBox414.Text = "     BD "
        '
        'TextBox415
        '
        Me.TextBox415.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox415.Enabled = False
        Me.TextBox415.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox415.ForeColor = System.Drawing.Color.Black
        Me.TextBox415.Location = New System.Drawing.Point(240, 40)
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New System.Drawing.Size(52, 19)
        Me.TextBox415.TabIndex = 508
        Me.TextBox415.Text = "        "
        Me.TextBox415.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox416
        '
        Me.TextBox416.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox416.Enabled = False
        Me.TextBox416.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox416.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox416.Location = New System.Drawing.Point(240, 27)
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New System.Drawing.Size(52, 18)
        Me.TextBox416.TabIndex = 507
        Me.TextBox416.Text = "     BC "
        '
        'TextBox417
        '
        Me.TextBox417.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox417.Enabled = False
        Me.TextBox417.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox417.ForeColor = System.Drawing.Color.Black
        Me.TextBox417.Location = New System.Drawing.Point(194, 40)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(52, 19)
        Me.TextBox417.TabIndex = 506
        Me.TextBox417.Text = "        "
        Me.TextBox417.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox418
        '
        Me.TextBox418.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox418.Enabled = False
        Me.TextBox418.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox418.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox418.Location = New System.Drawing.Point(194, 27)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New System.Drawing.Size(52, 18)
        Me.TextBox418.TabIndex = 504
        Me.TextBox418.Text = "     AE "
        '
        'TextBox419
        '
        Me.TextBox419.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox419.Enabled = False
        Me.TextBox419.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox419.ForeColor = System.Drawing.Color.Black
        Me.TextBox419.Location = New System.Drawing.Point(148, 40)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New System.Drawing.Size(52, 19)
        Me.TextBox419.TabIndex = 505
        Me.TextBox419.Text = "        "
        Me.TextBox419.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox420
        '
        Me.TextBox420.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox420.Enabled = False
        Me.TextBox420.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox420.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox420.Location = New System.Drawing.Point(148, 27)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New System.Drawing.Size(52, 18)
        Me.TextBox420.TabIndex = 503
        Me.TextBox420.Text = "     AD "
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.BackgroundImage = My.Resources.Resources.back
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.ForeColor = System.Drawing.Color.Transparent
        Me.Button20.Image = My.Resources.Resources.back
        Me.Button20.Location = New System.Drawing.Point(102, 27)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 32)
        Me.Button20.TabIndex = 555
        Me.Button20.UseVisualStyleBackColor = False
        '
        'TextBox423
        '
        Me.TextBox423.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox423.Enabled = False
        Me.TextBox423.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox423.ForeColor = System.Drawing.Color.Black
        Me.TextBox423.Location = New System.Drawing.Point(56, 40)
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New System.Drawing.Size(52, 19)
        Me.TextBox423.TabIndex = 550
        Me.TextBox423.Text = "        "
        Me.TextBox423.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox424
        '
        Me.TextBox424.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox424.Enabled = False
        Me.TextBox424.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox424.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox424.Location = New System.Drawing.Point(56, 27)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New System.Drawing.Size(52, 18)
        Me.TextBox424.TabIndex = 549
        Me.TextBox424.Text = "     AВ "
        '
        'TextBox243
        '
        Me.TextBox243.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox243.Enabled = False
        Me.TextBox243.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox243.ForeColor = System.Drawing.Color.Black
        Me.TextBox243.Location = New System.Drawing.Point(470, 14)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(52, 19)
        Me.TextBox243.TabIndex = 219
        Me.TextBox243.Text = "        "
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox244
        '
        Me.TextBox244.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox244.Enabled = False
        Me.TextBox244.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox244.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox244.Location = New System.Drawing.Point(470, 1)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(52, 18)
        Me.TextBox244.TabIndex = 218
        Me.TextBox244.Text = "     DE "
        '
        'TextBox241
        '
        Me.TextBox241.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox241.Enabled = False
        Me.TextBox241.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox241.ForeColor = System.Drawing.Color.Black
        Me.TextBox241.Location = New System.Drawing.Point(424, 14)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(52, 19)
        Me.TextBox241.TabIndex = 221
        Me.TextBox241.Text = "        "
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox242
        '
        Me.TextBox242.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox242.Enabled = False
        Me.TextBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox242.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox242.Location = New System.Drawing.Point(424, 1)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(52, 18)
        Me.TextBox242.TabIndex = 220
        Me.TextBox242.Text = "     CE "
        '
        'TextBox245
        '
        Me.TextBox245.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox245.Enabled = False
        Me.TextBox245.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox245.ForeColor = System.Drawing.Color.Black
        Me.TextBox245.Location = New System.Drawing.Point(378, 14)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(52, 19)
        Me.TextBox245.TabIndex = 217
        Me.TextBox245.Text = "        "
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox246
        '
        Me.TextBox246.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox246.Enabled = False
        Me.TextBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox246.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox246.Location = New System.Drawing.Point(378, 1)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(52, 18)
        Me.TextBox246.TabIndex = 216
        Me.TextBox246.Text = "     CD "
        '
        'TextBox251
        '
        Me.TextBox251.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox251.Enabled = False
        Me.TextBox251.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox251.ForeColor = System.Drawing.Color.Black
        Me.TextBox251.Location = New System.Drawing.Point(332, 14)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(52, 19)
        Me.TextBox251.TabIndex = 199
        Me.TextBox251.Text = "        "
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox252
        '
        Me.TextBox252.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox252.Enabled = False
        Me.TextBox252.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox252.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox252.Location = New System.Drawing.Point(332, 1)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(52, 18)
        Me.TextBox252.TabIndex = 198
        Me.TextBox252.Text = "     BE "
        '
        'TextBox253
        '
        Me.TextBox253.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox253.Enabled = False
        Me.TextBox253.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox253.ForeColor = System.Drawing.Color.Black
        Me.TextBox253.Location = New System.Drawing.Point(286, 14)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(52, 19)
        Me.TextBox253.TabIndex = 197
        Me.TextBox253.Text = "        "
        Me.TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox254
        '
        Me.TextBox254.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox254.Enabled = False
        Me.TextBox254.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox254.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox254.Location = New System.Drawing.Point(286, 1)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(52, 18)
        Me.TextBox254.TabIndex = 196
        Me.TextBox254.Text = "     BD "
        '
        'TextBox255
        '
        Me.TextBox255.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox255.Enabled = False
        Me.TextBox255.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox255.ForeColor = System.Drawing.Color.Black
        Me.TextBox255.Location = New System.Drawing.Point(240, 14)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(52, 19)
        Me.TextBox255.TabIndex = 195
        Me.TextBox255.Text = "        "
        Me.TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox256.Enabled = False
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox256.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox256.Location = New System.Drawing.Point(240, 1)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(52, 18)
        Me.TextBox256.TabIndex = 194
        Me.TextBox256.Text = "     BC "
        '
        'TextBox257
        '
        Me.TextBox257.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox257.Enabled = False
        Me.TextBox257.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox257.ForeColor = System.Drawing.Color.Black
        Me.TextBox257.Location = New System.Drawing.Point(194, 14)
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New System.Drawing.Size(52, 19)
        Me.TextBox257.TabIndex = 193
        Me.TextBox257.Text = "        "
        Me.TextBox257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox260
        '
        Me.TextBox260.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox260.Enabled = False
        Me.TextBox260.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox260.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox260.Location = New System.Drawing.Point(194, 1)
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New System.Drawing.Size(52, 18)
        Me.TextBox260.TabIndex = 190
        Me.TextBox260.Text = "     AE "
        '
        'TextBox258
        '
        Me.TextBox258.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox258.Enabled = False
        Me.TextBox258.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox258.ForeColor = System.Drawing.Color.Black
        Me.TextBox258.Location = New System.Drawing.Point(148, 14)
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New System.Drawing.Size(52, 19)
        Me.TextBox258.TabIndex = 192
        Me.TextBox258.Text = "        "
        Me.TextBox258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox261
        '
        Me.TextBox261.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox261.Enabled = False
        Me.TextBox261.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox261.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox261.Location = New System.Drawing.Point(148, 1)
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New System.Drawing.Size(52, 18)
        Me.TextBox261.TabIndex = 189
        Me.TextBox261.Text = "     AD "
        '
        'TextBox259
        '
        Me.TextBox259.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox259.Enabled = False
        Me.TextBox259.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox259.ForeColor = System.Drawing.Color.Black
        Me.TextBox259.Location = New System.Drawing.Point(102, 14)
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New System.Drawing.Size(52, 19)
        Me.TextBox259.TabIndex = 191
        Me.TextBox259.Text = "        "
        Me.TextBox259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox262
        '
        Me.TextBox262.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox262.Enabled = False
        Me.TextBox262.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox262.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox262.Location = New System.Drawing.Point(102, 1)
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New System.Drawing.Size(52, 18)
        Me.TextBox262.TabIndex = 188
        Me.TextBox262.Text = "     AC "
        '
        'TextBox429
        '
        Me.TextBox429.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox429.Enabled = False
        Me.TextBox429.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox429.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox429.Location = New System.Drawing.Point(2, 31)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New System.Drawing.Size(52, 18)
        Me.TextBox429.TabIndex = 502
        Me.TextBox429.Text = "     AC "
        '
        'TextBox430
        '
        Me.TextBox430.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox430.Enabled = False
        Me.TextBox430.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox430.ForeColor = System.Drawing.Color.Black
        Me.TextBox430.Location = New System.Drawing.Point(3, 32)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(52, 18)
        Me.TextBox430.TabIndex = 501
        Me.TextBox430.Text = "        "
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = My.Resources.Resources.back
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.ForeColor = System.Drawing.Color.Transparent
        Me.Button10.Image = My.Resources.Resources.back
        Me.Button10.Location = New System.Drawing.Point(56, 1)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(52, 32)
        Me.Button10.TabIndex = 270
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TextBox237
        '
        Me.TextBox237.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox237.Enabled = False
        Me.TextBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox237.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox237.Location = New System.Drawing.Point(2, 242)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(52, 18)
        Me.TextBox237.TabIndex = 255
        Me.TextBox237.Text = "     DE "
        '
        'TextBox238
        '
        Me.TextBox238.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox238.Enabled = False
        Me.TextBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox238.ForeColor = System.Drawing.Color.Black
        Me.TextBox238.Location = New System.Drawing.Point(3, 243)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(52, 18)
        Me.TextBox238.TabIndex = 254
        Me.TextBox238.Text = "        "
        '
        'TextBox239
        '
        Me.TextBox239.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox239.Enabled = False
        Me.TextBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox239.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox239.Location = New System.Drawing.Point(2, 136)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(52, 18)
        Me.TextBox239.TabIndex = 225
        Me.TextBox239.Text = "     BD "
        '
        'TextBox240
        '
        Me.TextBox240.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox240.Enabled = False
        Me.TextBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox240.ForeColor = System.Drawing.Color.Black
        Me.TextBox240.Location = New System.Drawing.Point(3, 137)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(52, 18)
        Me.TextBox240.TabIndex = 224
        Me.TextBox240.Text = "        "
        '
        'TextBox247
        '
        Me.TextBox247.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox247.Enabled = False
        Me.TextBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox247.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox247.Location = New System.Drawing.Point(2, 189)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(52, 18)
        Me.TextBox247.TabIndex = 211
        Me.TextBox247.Text = "     CD "
        '
        'TextBox248
        '
        Me.TextBox248.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox248.Enabled = False
        Me.TextBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox248.ForeColor = System.Drawing.Color.Black
        Me.TextBox248.Location = New System.Drawing.Point(3, 190)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(52, 18)
        Me.TextBox248.TabIndex = 210
        Me.TextBox248.Text = "        "
        '
        'TextBox249
        '
        Me.TextBox249.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox249.Enabled = False
        Me.TextBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox249.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox249.Location = New System.Drawing.Point(2, 109)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(52, 18)
        Me.TextBox249.TabIndex = 201
        Me.TextBox249.Text = "     BC "
        '
        'TextBox250
        '
        Me.TextBox250.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox250.Enabled = False
        Me.TextBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox250.ForeColor = System.Drawing.Color.Black
        Me.TextBox250.Location = New System.Drawing.Point(3, 110)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(52, 18)
        Me.TextBox250.TabIndex = 200
        Me.TextBox250.Text = "        "
        '
        'TextBox263
        '
        Me.TextBox263.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox263.Enabled = False
        Me.TextBox263.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox263.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox263.Location = New System.Drawing.Point(2, 6)
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New System.Drawing.Size(52, 18)
        Me.TextBox263.TabIndex = 187
        Me.TextBox263.Text = "     AB "
        '
        'TextBox264
        '
        Me.TextBox264.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox264.Enabled = False
        Me.TextBox264.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox264.ForeColor = System.Drawing.Color.Black
        Me.TextBox264.Location = New System.Drawing.Point(3, 7)
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New System.Drawing.Size(52, 18)
        Me.TextBox264.TabIndex = 186
        Me.TextBox264.Text = "        "
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = My.Resources.Resources.back
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Button31)
        Me.TabPage3.Controls.Add(Me.TextBox72)
        Me.TabPage3.Controls.Add(Me.TextBox73)
        Me.TabPage3.Controls.Add(Me.TextBox609)
        Me.TabPage3.Controls.Add(Me.TextBox610)
        Me.TabPage3.Controls.Add(Me.TextBox88)
        Me.TabPage3.Controls.Add(Me.TextBox89)
        Me.TabPage3.Controls.Add(Me.TextBox605)
        Me.TabPage3.Controls.Add(Me.TextBox606)
        Me.TabPage3.Controls.Add(Me.TextBox607)
        Me.TabPage3.Controls.Add(Me.TextBox608)
        Me.TabPage3.Controls.Add(Me.TextBox82)
        Me.TabPage3.Controls.Add(Me.TextBox83)
        Me.TabPage3.Controls.Add(Me.TextBox84)
        Me.TabPage3.Controls.Add(Me.TextBox85)
        Me.TabPage3.Controls.Add(Me.TextBox86)
        Me.TabPage3.Controls.Add(Me.TextBox87)
        Me.TabPage3.Controls.Add(Me.TextBox491)
        Me.TabPage3.Controls.Add(Me.TextBox492)
        Me.TabPage3.Controls.Add(Me.TextBox585)
        Me.TabPage3.Controls.Add(Me.TextBox586)
        Me.TabPage3.Controls.Add(Me.Button30)
        Me.TabPage3.Controls.Add(Me.TextBox587)
        Me.TabPage3.Controls.Add(Me.TextBox588)
        Me.TabPage3.Controls.Add(Me.TextBox589)
        Me.TabPage3.Controls.Add(Me.TextBox590)
        Me.TabPage3.Controls.Add(Me.TextBox591)
        Me.TabPage3.Controls.Add(Me.TextBox592)
        Me.TabPage3.Controls.Add(Me.TextBox593)
        Me.TabPage3.Controls.Add(Me.TextBox594)
        Me.TabPage3.Controls.Add(Me.TextBox595)
        Me.TabPage3.Controls.Add(Me.TextBox596)
        Me.TabPage3.Controls.Add(Me.TextBox597)
        Me.TabPage3.Controls.Add(Me.TextBox598)
        Me.TabPage3.Controls.Add(Me.TextBox599)
        Me.TabPage3.Controls.Add(Me.TextBox600)
        Me.TabPage3.Controls.Add(Me.TextBox601)
        Me.TabPage3.Controls.Add(Me.TextBox602)
        Me.TabPage3.Controls.Add(Me.TextBox603)
        Me.TabPage3.Controls.Add(Me.TextBox604)
        Me.TabPage3.Controls.Add(Me.TextBox36)
        Me.TabPage3.Controls.Add(Me.TextBox37)
        Me.TabPage3.Controls.Add(Me.TextBox34)
        Me.TabPage3.Controls.Add(Me.TextBox35)
        Me.TabPage3.Controls.Add(Me.Button29)
        Me.TabPage3.Controls.Add(Me.TextBox78)
        Me.TabPage3.Controls.Add(Me.TextBox79)
        Me.TabPage3.Controls.Add(Me.TextBox581)
        Me.TabPage3.Controls.Add(Me.TextBox582)
        Me.TabPage3.Controls.Add(Me.TextBox583)
        Me.TabPage3.Controls.Add(Me.TextBox584)
        Me.TabPage3.Controls.Add(Me.TextBox74)
        Me.TabPage3.Controls.Add(Me.TextBox76)
        Me.TabPage3.Controls.Add(Me.TextBox75)
        Me.TabPage3.Controls.Add(Me.TextBox77)
        Me.TabPage3.Controls.Add(Me.TextBox70)
        Me.TabPage3.Controls.Add(Me.TextBox71)
        Me.TabPage3.Controls.Add(Me.TextBox493)
        Me.TabPage3.Controls.Add(Me.TextBox494)
        Me.TabPage3.Controls.Add(Me.TextBox32)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Controls.Add(Me.TextBox495)
        Me.TabPage3.Controls.Add(Me.TextBox496)
        Me.TabPage3.Controls.Add(Me.TextBox497)
        Me.TabPage3.Controls.Add(Me.TextBox498)
        Me.TabPage3.Controls.Add(Me.TextBox565)
        Me.TabPage3.Controls.Add(Me.TextBox566)
        Me.TabPage3.Controls.Add(Me.Button28)
        Me.TabPage3.Controls.Add(Me.TextBox567)
        Me.TabPage3.Controls.Add(Me.TextBox568)
        Me.TabPage3.Controls.Add(Me.TextBox569)
        Me.TabPage3.Controls.Add(Me.TextBox570)
        Me.TabPage3.Controls.Add(Me.TextBox571)
        Me.TabPage3.Controls.Add(Me.TextBox572)
        Me.TabPage3.Controls.Add(Me.TextBox573)
        Me.TabPage3.Controls.Add(Me.TextBox574)
        Me.TabPage3.Controls.Add(Me.TextBox575)
        Me.TabPage3.Controls.Add(Me.TextBox576)
        Me.TabPage3.Controls.Add(Me.TextBox577)
        Me.TabPage3.Controls.Add(Me.TextBox578)
        Me.TabPage3.Controls.Add(Me.TextBox579)
        Me.TabPage3.Controls.Add(Me.TextBox580)
        Me.TabPage3.Controls.Add(Me.TextBox50)
        Me.TabPage3.Controls.Add(Me.TextBox51)
        Me.TabPage3.Controls.Add(Me.TextBox62)
        Me.TabPage3.Controls.Add(Me.TextBox63)
        Me.TabPage3.Controls.Add(Me.TextBox48)
        Me.TabPage3.Controls.Add(Me.TextBox49)
        Me.TabPage3.Controls.Add(Me.TextBox54)
        Me.TabPage3.Controls.Add(Me.TextBox55)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.TextBox563)
        Me.TabPage3.Controls.Add(Me.TextBox564)
        Me.TabPage3.Controls.Add(Me.TextBox64)
        Me.TabPage3.Controls.Add(Me.TextBox65)
        Me.TabPage3.Controls.Add(Me.TextBox60)
        Me.TabPage3.Controls.Add(Me.TextBox61)
        Me.TabPage3.Controls.Add(Me.TextBox68)
        Me.TabPage3.Controls.Add(Me.TextBox69)
        Me.TabPage3.Controls.Add(Me.TextBox499)
        Me.TabPage3.Controls.Add(Me.TextBox500)
        Me.TabPage3.Controls.Add(Me.TextBox44)
        Me.TabPage3.Controls.Add(Me.TextBox45)
        Me.TabPage3.Controls.Add(Me.TextBox28)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.TextBox31)
        Me.TabPage3.Controls.Add(Me.TextBox24)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.TextBox56)
        Me.TabPage3.Controls.Add(Me.TextBox57)
        Me.TabPage3.Controls.Add(Me.TextBox58)
        Me.TabPage3.Controls.Add(Me.TextBox59)
        Me.TabPage3.Controls.Add(Me.TextBox66)
        Me.TabPage3.Controls.Add(Me.TextBox67)
        Me.TabPage3.Controls.Add(Me.TextBox501)
        Me.TabPage3.Controls.Add(Me.TextBox502)
        Me.TabPage3.Controls.Add(Me.TextBox503)
        Me.TabPage3.Controls.Add(Me.TextBox504)
        Me.TabPage3.Controls.Add(Me.TextBox505)
        Me.TabPage3.Controls.Add(Me.TextBox506)
        Me.TabPage3.Controls.Add(Me.TextBox507)
        Me.TabPage3.Controls.Add(Me.TextBox508)
        Me.TabPage3.Controls.Add(Me.TextBox509)
        Me.TabPage3.Controls.Add(Me.TextBox510)
        Me.TabPage3.Controls.Add(Me.TextBox511)
        Me.TabPage3.Controls.Add(Me.TextBox512)
        Me.TabPage3.Controls.Add(Me.TextBox513)
        Me.TabPage3.Controls.Add(Me.TextBox514)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.TextBox515)
        Me.TabPage3.Controls.Add(Me.TextBox516)
        Me.TabPage3.Controls.Add(Me.TextBox517)
        Me.TabPage3.Controls.Add(Me.TextBox518)
        Me.TabPage3.Controls.Add(Me.TextBox519)
        Me.TabPage3.Controls.Add(Me.TextBox520)
        Me.TabPage3.Controls.Add(Me.TextBox523)
        Me.TabPage3.Controls.Add(Me.TextBox524)
        Me.TabPage3.Controls.Add(Me.TextBox525)
        Me.TabPage3.Controls.Add(Me.TextBox526)
        Me.TabPage3.Controls.Add(Me.TextBox527)
        Me.TabPage3.Controls.Add(Me.TextBox528)
        Me.TabPage3.Controls.Add(Me.TextBox529)
        Me.TabPage3.Controls.Add(Me.TextBox530)
        Me.TabPage3.Controls.Add(Me.TextBox531)
        Me.TabPage3.Controls.Add(Me.TextBox532)
        Me.TabPage3.Controls.Add(Me.TextBox533)
        Me.TabPage3.Controls.Add(Me.TextBox534)
        Me.TabPage3.Controls.Add(Me.TextBox535)
        Me.TabPage3.Controls.Add(Me.TextBox536)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.TextBox537)
        Me.TabPage3.Controls.Add(Me.TextBox538)
        Me.TabPage3.Controls.Add(Me.TextBox539)
        Me.TabPage3.Controls.Add(Me.TextBox540)
        Me.TabPage3.Controls.Add(Me.TextBox543)
        Me.TabPage3.Controls.Add(Me.TextBox544)
        Me.TabPage3.Controls.Add(Me.TextBox545)
        Me.TabPage3.Controls.Add(Me.TextBox546)
        Me.TabPage3.Controls.Add(Me.TextBox547)
        Me.TabPage3.Controls.Add(Me.TextBox548)
        Me.TabPage3.Controls.Add(Me.TextBox549)
        Me.TabPage3.Controls.Add(Me.TextBox550)
        Me.TabPage3.Controls.Add(Me.TextBox551)
        Me.TabPage3.Controls.Add(Me.TextBox552)
        Me.TabPage3.Controls.Add(Me.TextBox553)
        Me.TabPage3.Controls.Add(Me.TextBox554)
        Me.TabPage3.Controls.Add(Me.TextBox555)
        Me.TabPage3.Controls.Add(Me.TextBox556)
        Me.TabPage3.Controls.Add(Me.TextBox557)
        Me.TabPage3.Controls.Add(Me.TextBox558)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.TextBox559)
        Me.TabPage3.Controls.Add(Me.TextBox560)
        Me.TabPage3.Controls.Add(Me.TextBox40)

    End Sub

End Class
