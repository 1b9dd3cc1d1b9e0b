Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Для ее изменения в редакторе исправлений кода не используйте.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TextBox108.Size = New System.Drawing.Size(52, 19)
        Me.TextBox108.TabIndex = 428
        Me.TextBox108.Text = "        "
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox109.Enabled = False
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox109.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox109.Location = New System.Drawing.Point(424, 27)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(52, 18)
        Me.TextBox109.TabIndex = 427
        Me.TextBox109.Text = "     CE "
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox112.Enabled = False
        Me.TextBox112.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox112.ForeColor = System.Drawing.Color.Black
        Me.TextBox112.Location = New System.Drawing.Point(378, 40)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(52, 19)
        Me.TextBox112.TabIndex = 424
        Me.TextBox112.Text = "        "
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox113.Enabled = False
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox113.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox113.Location = New System.Drawing.Point(378, 27)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(52, 18)
        Me.TextBox113.TabIndex = 423
        Me.TextBox113.Text = "     CD "
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox114.Enabled = False
        Me.TextBox114.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox114.ForeColor = System.Drawing.Color.Black
        Me.TextBox114.Location = New System.Drawing.Point(332, 40)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(52, 19)
        Me.TextBox114.TabIndex = 422
        Me.TextBox114.Text = "        "
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox115.Enabled = False
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox115.Location = New System.Drawing.Point(332, 27)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(52, 18)
        Me.TextBox115.TabIndex = 421
        Me.TextBox115.Text = "     BE "
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox116.Enabled = False
        Me.TextBox116.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox116.ForeColor = System.Drawing.Color.Black
        Me.TextBox116.Location = New System.Drawing.Point(286, 40)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(52, 19)
        Me.TextBox116.TabIndex = 420
        Me.TextBox116.Text = "        "
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox117.Enabled = False
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox117.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox117.Location = New System.Drawing.Point(286, 27)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(52, 18)
        Me.TextBox117.TabIndex = 419
        Me.TextBox117.Text = "     BD "
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox118.Enabled = False
        Me.TextBox118.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox118.ForeColor = System.Drawing.Color.Black
        Me.TextBox118.Location = New System.Drawing.Point(240, 40)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(52, 19)
        Me.TextBox118.TabIndex = 418
        Me.TextBox118.Text = "        "
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox119.Enabled = False
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox119.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox119.Location = New System.Drawing.Point(240, 27)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(52, 18)
        Me.TextBox119.TabIndex = 417
        Me.TextBox119.Text = "     BC "
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox120.Enabled = False
        Me.TextBox120.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox120.ForeColor = System.Drawing.Color.Black
        Me.TextBox120.Location = New System.Drawing.Point(194, 40)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(52, 19)
        Me.TextBox120.TabIndex = 416
        Me.TextBox120.Text = "        "
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox266
        '
        Me.TextBox266.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox266.Enabled = False
        Me.TextBox266.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox266.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox266.Location = New System.Drawing.Point(194, 27)
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New System.Drawing.Size(52, 18)
        Me.TextBox266.TabIndex = 414
        Me.TextBox266.Text = "     AE "
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox121.Enabled = False
        Me.TextBox121.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox121.ForeColor = System.Drawing.Color.Black
        Me.TextBox121.Location = New System.Drawing.Point(148, 40)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(52, 19)
        Me.TextBox121.TabIndex = 415
        Me.TextBox121.Text = "        "
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox267
        '
        Me.TextBox267.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox267.Enabled = False
        Me.TextBox267.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox267.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox267.Location = New System.Drawing.Point(148, 27)
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New System.Drawing.Size(52, 18)
        Me.TextBox267.TabIndex = 413
        Me.TextBox267.Text = "     AD "
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.back
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.ForeColor = System.Drawing.Color.Transparent
        Me.Button6.Image = My.Resources.Resources.back
        Me.Button6.Location = New System.Drawing.Point(102, 27)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 32)
        Me.Button6.TabIndex = 492
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox163.Enabled = False
        Me.TextBox163.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox163.ForeColor = System.Drawing.Color.Black
        Me.TextBox163.Location = New System.Drawing.Point(470, 14)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(52, 19)
        Me.TextBox163.TabIndex = 364
        Me.TextBox163.Text = "        "
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox161.Enabled = False
        Me.TextBox161.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox161.ForeColor = System.Drawing.Color.Black
        Me.TextBox161.Location = New System.Drawing.Point(424, 14)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(52, 19)
        Me.TextBox161.TabIndex = 366
        Me.TextBox161.Text = "        "
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox165.Enabled = False
        Me.TextBox165.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox165.ForeColor = System.Drawing.Color.Black
        Me.TextBox165.Location = New System.Drawing.Point(378, 14)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(52, 19)
        Me.TextBox165.TabIndex = 362
        Me.TextBox165.Text = "        "
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox171.Enabled = False
        Me.TextBox171.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox171.ForeColor = System.Drawing.Color.Black
        Me.TextBox171.Location = New System.Drawing.Point(332, 14)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(52, 19)
        Me.TextBox171.TabIndex = 344
        Me.TextBox171.Text = "        "
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox173.Enabled = False
        Me.TextBox173.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox173.ForeColor = System.Drawing.Color.Black
        Me.TextBox173.Location = New System.Drawing.Point(286, 14)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(52, 19)
        Me.TextBox173.TabIndex = 342
        Me.TextBox173.Text = "        "
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox175.Enabled = False
        Me.TextBox175.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox175.ForeColor = System.Drawing.Color.Black
        Me.TextBox175.Location = New System.Drawing.Point(240, 14)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(52, 19)
        Me.TextBox175.TabIndex = 340
        Me.TextBox175.Text = "        "
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox177.Enabled = False
        Me.TextBox177.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox177.ForeColor = System.Drawing.Color.Black
        Me.TextBox177.Location = New System.Drawing.Point(194, 14)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(52, 19)
        Me.TextBox177.TabIndex = 338
        Me.TextBox177.Text = "        "
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox178
        '
        Me.TextBox178.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox178.Enabled = False
        Me.TextBox178.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox178.ForeColor = System.Drawing.Color.Black
        Me.TextBox178.Location = New System.Drawing.Point(148, 14)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(52, 19)
        Me.TextBox178.TabIndex = 337
        Me.TextBox178.Text = "        "
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox179
        '
        Me.TextBox179.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox179.Enabled = False
        Me.TextBox179.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox179.ForeColor = System.Drawing.Color.Black
        Me.TextBox179.Location = New System.Drawing.Point(102, 14)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(52, 19)
        Me.TextBox179.TabIndex = 336
        Me.TextBox179.Text = "        "
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164
        '
        Me.TextBox164.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox164.Enabled = False
        Me.TextBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox164.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox164.Location = New System.Drawing.Point(470, 1)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(52, 18)
        Me.TextBox164.TabIndex = 363
        Me.TextBox164.Text = "     DE "
        '
        'TextBox327
        '
        Me.TextBox327.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox327.Enabled = False
        Me.TextBox327.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox327.ForeColor = System.Drawing.Color.Black
        Me.TextBox327.Location = New System.Drawing.Point(56, 66)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(52, 19)
        Me.TextBox327.TabIndex = 489
        Me.TextBox327.Text = "        "
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox328
        '
        Me.TextBox328.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox328.Enabled = False
        Me.TextBox328.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox328.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox328.Location = New System.Drawing.Point(56, 53)
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New System.Drawing.Size(52, 18)
        Me.TextBox328.TabIndex = 488
        Me.TextBox328.Text = "     AВ "
        '
        'TextBox315
        '
        Me.TextBox315.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox315.Enabled = False
        Me.TextBox315.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox315.ForeColor = System.Drawing.Color.Black
        Me.TextBox315.Location = New System.Drawing.Point(56, 40)
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(52, 19)
        Me.TextBox315.TabIndex = 487
        Me.TextBox315.Text = "        "
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox316
        '
        Me.TextBox316.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox316.Enabled = False
        Me.TextBox316.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox316.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox316.Location = New System.Drawing.Point(56, 27)
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(52, 18)
        Me.TextBox316.TabIndex = 486
        Me.TextBox316.Text = "     AВ "
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = My.Resources.Resources.back
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.Color.Transparent
        Me.Button8.Image = My.Resources.Resources.back
        Me.Button8.Location = New System.Drawing.Point(56, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(47, 27)
        Me.Button8.TabIndex = 485
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox157.Enabled = False
        Me.TextBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox157.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox157.Location = New System.Drawing.Point(2, 242)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(52, 18)
        Me.TextBox157.TabIndex = 400
        Me.TextBox157.Text = "     DE "
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox158.Enabled = False
        Me.TextBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox158.ForeColor = System.Drawing.Color.Black
        Me.TextBox158.Location = New System.Drawing.Point(3, 243)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(52, 18)
        Me.TextBox158.TabIndex = 399
        Me.TextBox158.Text = "        "
        '
        'TextBox325
        '
        Me.TextBox325.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox325.Enabled = False
        Me.TextBox325.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox325.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox325.Location = New System.Drawing.Point(2, 214)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(52, 18)
        Me.TextBox325.TabIndex = 474
        Me.TextBox325.Text = "     CЕ "
        '
        'TextBox326
        '
        Me.TextBox326.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox326.Enabled = False
        Me.TextBox326.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox326.ForeColor = System.Drawing.Color.Black
        Me.TextBox326.Location = New System.Drawing.Point(3, 215)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(52, 18)
        Me.TextBox326.TabIndex = 473
        Me.TextBox326.Text = "        "
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox167.Enabled = False
        Me.TextBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox167.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox167.Location = New System.Drawing.Point(2, 189)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(52, 18)
        Me.TextBox167.TabIndex = 356
        Me.TextBox167.Text = "     CD "
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox168.Enabled = False
        Me.TextBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox168.ForeColor = System.Drawing.Color.Black
        Me.TextBox168.Location = New System.Drawing.Point(3, 190)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(52, 18)
        Me.TextBox168.TabIndex = 355
        Me.TextBox168.Text = "        "
        '
        'TextBox313
        '
        Me.TextBox313.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox313.Enabled = False
        Me.TextBox313.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox313.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox313.Location = New System.Drawing.Point(2, 162)
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(52, 18)
        Me.TextBox313.TabIndex = 460
        Me.TextBox313.Text = "     BЕ "
        '
        'TextBox314
        '
        Me.TextBox314.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox314.Enabled = False
        Me.TextBox314.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox314.ForeColor = System.Drawing.Color.Black
        Me.TextBox314.Location = New System.Drawing.Point(3, 163)
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(52, 18)
        Me.TextBox314.TabIndex = 459
        Me.TextBox314.Text = "        "
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox159.Enabled = False
        Me.TextBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox159.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox159.Location = New System.Drawing.Point(2, 136)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(52, 18)
        Me.TextBox159.TabIndex = 370
        Me.TextBox159.Text = "     BD "
        '
        'TextBox160
        '
        Me.TextBox160.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox160.Enabled = False
        Me.TextBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox160.ForeColor = System.Drawing.Color.Black
        Me.TextBox160.Location = New System.Drawing.Point(3, 137)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(52, 18)
        Me.TextBox160.TabIndex = 369
        Me.TextBox160.Text = "        "
        '
        'TextBox299
        '
        Me.TextBox299.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox299.Enabled = False
        Me.TextBox299.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox299.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox299.Location = New System.Drawing.Point(2, 83)
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New System.Drawing.Size(52, 18)
        Me.TextBox299.TabIndex = 446
        Me.TextBox299.Text = "     AЕ "
        '
        'TextBox300
        '
        Me.TextBox300.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox300.Enabled = False
        Me.TextBox300.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox300.ForeColor = System.Drawing.Color.Black
        Me.TextBox300.Location = New System.Drawing.Point(3, 84)
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New System.Drawing.Size(52, 18)
        Me.TextBox300.TabIndex = 445
        Me.TextBox300.Text = "        "
        '
        'TextBox285
        '
        Me.TextBox285.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox285.Enabled = False
        Me.TextBox285.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox285.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox285.Location = New System.Drawing.Point(2, 57)
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New System.Drawing.Size(52, 18)
        Me.TextBox285.TabIndex = 430
        Me.TextBox285.Text = "     AD "
        '
        'TextBox286
        '
        Me.TextBox286.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox286.Enabled = False
        Me.TextBox286.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox286.ForeColor = System.Drawing.Color.Black
        Me.TextBox286.Location = New System.Drawing.Point(3, 58)
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New System.Drawing.Size(52, 18)
        Me.TextBox286.TabIndex = 429
        Me.TextBox286.Text = "        "
        '
        'TextBox269
        '
        Me.TextBox269.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox269.Enabled = False
        Me.TextBox269.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox269.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox269.Location = New System.Drawing.Point(2, 31)
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New System.Drawing.Size(52, 18)
        Me.TextBox269.TabIndex = 412
        Me.TextBox269.Text = "     AC "
        '
        'TextBox270
        '
        Me.TextBox270.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox270.Enabled = False
        Me.TextBox270.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox270.ForeColor = System.Drawing.Color.Black
        Me.TextBox270.Location = New System.Drawing.Point(3, 32)
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New System.Drawing.Size(52, 18)
        Me.TextBox270.TabIndex = 411
        Me.TextBox270.Text = "        "
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox162.Enabled = False
        Me.TextBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox162.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox162.Location = New System.Drawing.Point(424, 1)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(52, 18)
        Me.TextBox162.TabIndex = 365
        Me.TextBox162.Text = "     CE "
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox166.Enabled = False
        Me.TextBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox166.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox166.Location = New System.Drawing.Point(378, 1)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(52, 18)
        Me.TextBox166.TabIndex = 361
        Me.TextBox166.Text = "     CD "
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox169.Enabled = False
        Me.TextBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox169.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox169.Location = New System.Drawing.Point(2, 109)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(52, 18)
        Me.TextBox169.TabIndex = 346
        Me.TextBox169.Text = "     BC "
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox170.Enabled = False
        Me.TextBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox170.ForeColor = System.Drawing.Color.Black
        Me.TextBox170.Location = New System.Drawing.Point(3, 110)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(52, 18)
        Me.TextBox170.TabIndex = 345
        Me.TextBox170.Text = "        "
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox172.Enabled = False
        Me.TextBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox172.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox172.Location = New System.Drawing.Point(332, 1)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(52, 18)
        Me.TextBox172.TabIndex = 343
        Me.TextBox172.Text = "     BE "
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox174.Enabled = False
        Me.TextBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox174.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox174.Location = New System.Drawing.Point(286, 1)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(52, 18)
        Me.TextBox174.TabIndex = 341
        Me.TextBox174.Text = "     BD "
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox176.Enabled = False
        Me.TextBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox176.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox176.Location = New System.Drawing.Point(240, 1)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(52, 18)
        Me.TextBox176.TabIndex = 339
        Me.TextBox176.Text = "     BC "
        '
        'TextBox180
        '
        Me.TextBox180.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox180.Enabled = False
        Me.TextBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox180.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox180.Location = New System.Drawing.Point(194, 1)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(52, 18)
        Me.TextBox180.TabIndex = 335
        Me.TextBox180.Text = "     AE "
        '
        'TextBox181
        '
        Me.TextBox181.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox181.Enabled = False
        Me.TextBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox181.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox181.Location = New System.Drawing.Point(148, 1)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(52, 18)
        Me.TextBox181.TabIndex = 334
        Me.TextBox181.Text = "     AD "
        '
        'TextBox182
        '
        Me.TextBox182.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox182.Enabled = False
        Me.TextBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox182.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox182.Location = New System.Drawing.Point(102, 1)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(52, 18)
        Me.TextBox182.TabIndex = 333
        Me.TextBox182.Text = "     AC "
        '
        'TextBox183
        '
        Me.TextBox183.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox183.Enabled = False
        Me.TextBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox183.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox183.Location = New System.Drawing.Point(2, 6)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(52, 18)
        Me.TextBox183.TabIndex = 332
        Me.TextBox183.Text = "     AB "
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox184.Enabled = False
        Me.TextBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox184.ForeColor = System.Drawing.Color.Black
        Me.TextBox184.Location = New System.Drawing.Point(3, 7)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(52, 18)
        Me.TextBox184.TabIndex = 331
        Me.TextBox184.Text = "        "
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = My.Resources.Resources.back
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.TextBox197)
        Me.TabPage2.Controls.Add(Me.TextBox198)
        Me.TabPage2.Controls.Add(Me.TextBox489)
        Me.TabPage2.Controls.Add(Me.TextBox490)
        Me.TabPage2.Controls.Add(Me.TextBox205)
        Me.TabPage2.Controls.Add(Me.TextBox206)
        Me.TabPage2.Controls.Add(Me.TextBox485)
        Me.TabPage2.Controls.Add(Me.TextBox486)
        Me.TabPage2.Controls.Add(Me.TextBox487)
        Me.TabPage2.Controls.Add(Me.TextBox488)
        Me.TabPage2.Controls.Add(Me.TextBox213)
        Me.TabPage2.Controls.Add(Me.TextBox214)
        Me.TabPage2.Controls.Add(Me.TextBox221)
        Me.TabPage2.Controls.Add(Me.TextBox222)
        Me.TabPage2.Controls.Add(Me.TextBox229)
        Me.TabPage2.Controls.Add(Me.TextBox230)
        Me.TabPage2.Controls.Add(Me.TextBox483)
        Me.TabPage2.Controls.Add(Me.TextBox484)
        Me.TabPage2.Controls.Add(Me.TextBox463)
        Me.TabPage2.Controls.Add(Me.TextBox464)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.TextBox465)
        Me.TabPage2.Controls.Add(Me.TextBox466)
        Me.TabPage2.Controls.Add(Me.TextBox467)
        Me.TabPage2.Controls.Add(Me.TextBox468)
        Me.TabPage2.Controls.Add(Me.TextBox469)
        Me.TabPage2.Controls.Add(Me.TextBox470)
        Me.TabPage2.Controls.Add(Me.TextBox471)
        Me.TabPage2.Controls.Add(Me.TextBox472)
        Me.TabPage2.Controls.Add(Me.TextBox473)
        Me.TabPage2.Controls.Add(Me.TextBox474)
        Me.TabPage2.Controls.Add(Me.TextBox475)
        Me.TabPage2.Controls.Add(Me.TextBox476)
        Me.TabPage2.Controls.Add(Me.TextBox477)
        Me.TabPage2.Controls.Add(Me.TextBox478)
        Me.TabPage2.Controls.Add(Me.TextBox479)
        Me.TabPage2.Controls.Add(Me.TextBox480)
        Me.TabPage2.Controls.Add(Me.TextBox481)
        Me.TabPage2.Controls.Add(Me.TextBox482)
        Me.TabPage2.Controls.Add(Me.TextBox191)
        Me.TabPage2.Controls.Add(Me.TextBox192)
        Me.TabPage2.Controls.Add(Me.TextBox199)
        Me.TabPage2.Controls.Add(Me.TextBox200)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.TextBox207)
        Me.TabPage2.Controls.Add(Me.TextBox208)
        Me.TabPage2.Controls.Add(Me.TextBox459)
        Me.TabPage2.Controls.Add(Me.TextBox460)
        Me.TabPage2.Controls.Add(Me.TextBox461)
        Me.TabPage2.Controls.Add(Me.TextBox462)
        Me.TabPage2.Controls.Add(Me.TextBox215)
        Me.TabPage2.Controls.Add(Me.TextBox216)
        Me.TabPage2.Controls.Add(Me.TextBox223)
        Me.TabPage2.Controls.Add(Me.TextBox224)
        Me.TabPage2.Controls.Add(Me.TextBox231)
        Me.TabPage2.Controls.Add(Me.TextBox232)
        Me.TabPage2.Controls.Add(Me.TextBox457)
        Me.TabPage2.Controls.Add(Me.TextBox458)
        Me.TabPage2.Controls.Add(Me.TextBox431)
        Me.TabPage2.Controls.Add(Me.TextBox432)
        Me.TabPage2.Controls.Add(Me.TextBox433)
        Me.TabPage2.Controls.Add(Me.TextBox434)
        Me.TabPage2.Controls.Add(Me.TextBox435)
        Me.TabPage2.Controls.Add(Me.TextBox436)
        Me.TabPage2.Controls.Add(Me.Button21)
        Me.TabPage2.Controls.Add(Me.TextBox437)
        Me.TabPage2.Controls.Add(Me.TextBox438)
        Me.TabPage2.Controls.Add(Me.TextBox439)
        Me.TabPage2.Controls.Add(Me.TextBox440)
        Me.TabPage2.Controls.Add(Me.TextBox441)
        Me.TabPage2.Controls.Add(Me.TextBox442)
        Me.TabPage2.Controls.Add(Me.TextBox443)
        Me.TabPage2.Controls.Add(Me.TextBox444)
        Me.TabPage2.Controls.Add(Me.TextBox445)
        Me.TabPage2.Controls.Add(Me.TextBox446)
        Me.TabPage2.Controls.Add(Me.TextBox447)
        Me.TabPage2.Controls.Add(Me.TextBox448)
        Me.TabPage2.Controls.Add(Me.TextBox449)
        Me.TabPage2.Controls.Add(Me.TextBox450)
        Me.TabPage2.Controls.Add(Me.TextBox187)
        Me.TabPage2.Controls.Add(Me.TextBox188)
        Me.TabPage2.Controls.Add(Me.TextBox193)
        Me.TabPage2.Controls.Add(Me.TextBox194)
        Me.TabPage2.Controls.Add(Me.TextBox201)
        Me.TabPage2.Controls.Add(Me.TextBox202)
        Me.TabPage2.Controls.Add(Me.TextBox209)
        Me.TabPage2.Controls.Add(Me.TextBox210)
        Me.TabPage2.Controls.Add(Me.Button23)
        Me.TabPage2.Controls.Add(Me.TextBox455)
        Me.TabPage2.Controls.Add(Me.TextBox456)
        Me.TabPage2.Controls.Add(Me.TextBox217)
        Me.TabPage2.Controls.Add(Me.TextBox218)
        Me.TabPage2.Controls.Add(Me.TextBox225)
        Me.TabPage2.Controls.Add(Me.TextBox226)
        Me.TabPage2.Controls.Add(Me.TextBox233)
        Me.TabPage2.Controls.Add(Me.TextBox234)
        Me.TabPage2.Controls.Add(Me.TextBox453)
        Me.TabPage2.Controls.Add(Me.TextBox454)
        Me.TabPage2.Controls.Add(Me.TextBox185)
        Me.TabPage2.Controls.Add(Me.TextBox186)
        Me.TabPage2.Controls.Add(Me.TextBox189)
        Me.TabPage2.Controls.Add(Me.TextBox190)
        Me.TabPage2.Controls.Add(Me.TextBox195)
        Me.TabPage2.Controls.Add(Me.TextBox196)
        Me.TabPage2.Controls.Add(Me.TextBox203)
        Me.TabPage2.Controls.Add(Me.TextBox204)
        Me.TabPage2.Controls.Add(Me.TextBox211)
        Me.TabPage2.Controls.Add(Me.TextBox212)
        Me.TabPage2.Controls.Add(Me.Button22)
        Me.TabPage2.Controls.Add(Me.TextBox219)
        Me.TabPage2.Controls.Add(Me.TextBox220)
        Me.TabPage2.Controls.Add(Me.TextBox227)
        Me.TabPage2.Controls.Add(Me.TextBox228)
        Me.TabPage2.Controls.Add(Me.TextBox235)
        Me.TabPage2.Controls.Add(Me.TextBox236)
        Me.TabPage2.Controls.Add(Me.TextBox451)
        Me.TabPage2.Controls.Add(Me.TextBox452)
        Me.TabPage2.Controls.Add(Me.TextBox371)
        Me.TabPage2.Controls.Add(Me.TextBox372)
        Me.TabPage2.Controls.Add(Me.TextBox373)
        Me.TabPage2.Controls.Add(Me.TextBox374)
        Me.TabPage2.Controls.Add(Me.TextBox375)
        Me.TabPage2.Controls.Add(Me.TextBox376)
        Me.TabPage2.Controls.Add(Me.TextBox377)
        Me.TabPage2.Controls.Add(Me.TextBox378)
        Me.TabPage2.Controls.Add(Me.TextBox379)
        Me.TabPage2.Controls.Add(Me.TextBox380)
        Me.TabPage2.Controls.Add(Me.TextBox381)
        Me.TabPage2.Controls.Add(Me.TextBox382)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.TextBox383)
        Me.TabPage2.Controls.Add(Me.TextBox384)
        Me.TabPage2.Controls.Add(Me.TextBox385)
        Me.TabPage2.Controls.Add(Me.TextBox386)
        Me.TabPage2.Controls.Add(Me.TextBox387)
        Me.TabPage2.Controls.Add(Me.TextBox388)
        Me.TabPage2.Controls.Add(Me.TextBox425)
        Me.TabPage2.Controls.Add(Me.TextBox426)
        Me.TabPage2.Controls.Add(Me.TextBox389)
        Me.TabPage2.Controls.Add(Me.TextBox390)
        Me.TabPage2.Controls.Add(Me.TextBox391)
        Me.TabPage2.Controls.Add(Me.TextBox392)
        Me.TabPage2.Controls.Add(Me.TextBox393)
        Me.TabPage2.Controls.Add(Me.TextBox394)
        Me.TabPage2.Controls.Add(Me.TextBox395)
        Me.TabPage2.Controls.Add(Me.TextBox396)
        Me.TabPage2.Controls.Add(Me.TextBox397)
        Me.TabPage2.Controls.Add(Me.TextBox398)
        Me.TabPage2.Controls.Add(Me.TextBox399)
        Me.TabPage2.Controls.Add(Me.TextBox400)
        Me.TabPage2.Controls.Add(Me.TextBox401)
        Me.TabPage2.Controls.Add(Me.TextBox402)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.TextBox403)
        Me.TabPage2.Controls.Add(Me.TextBox404)
        Me.TabPage2.Controls.Add(Me.TextBox421)
        Me.TabPage2.Controls.Add(Me.TextBox422)
        Me.TabPage2.Controls.Add(Me.TextBox427)
        Me.TabPage2.Controls.Add(Me.TextBox428)
        Me.TabPage2.Controls.Add(Me.TextBox405)
        Me.TabPage2.Controls.Add(Me.TextBox406)
        Me.TabPage2.Controls.Add(Me.TextBox407)
        Me.TabPage2.Controls.Add(Me.TextBox408)
        Me.TabPage2.Controls.Add(Me.TextBox409)
        Me.TabPage2.Controls.Add(Me.TextBox410)
        Me.TabPage2.Controls.Add(Me.TextBox411)
        Me.TabPage2.Controls.Add(Me.TextBox412)
        Me.TabPage2.Controls.Add(Me.TextBox413)
        Me.TabPage2.Controls.Add(Me.TextBox414)
        Me.TabPage2.Controls.Add(Me.TextBox415)
        Me.TabPage2.Controls.Add(Me.TextBox416)
        Me.TabPage2.Controls.Add(Me.TextBox417)
        Me.TabPage2.Controls.Add(Me.TextBox418)
        Me.TabPage2.Controls.Add(Me.TextBox419)
        Me.TabPage2.Controls.Add(Me.TextBox420)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.TextBox423)
        Me.TabPage2.Controls.Add(Me.TextBox424)
        Me.TabPage2.Controls.Add(Me.TextBox243)
        Me.TabPage2.Controls.Add(Me.TextBox244)
        Me.TabPage2.Controls.Add(Me.TextBox241)
        Me.TabPage2.Controls.Add(Me.TextBox242)
        Me.TabPage2.Controls.Add(Me.TextBox245)
        Me.TabPage2.Controls.Add(Me.TextBox246)
        Me.TabPage2.Controls.Add(Me.TextBox251)
        Me.TabPage2.Controls.Add(Me.TextBox252)
        Me.TabPage2.Controls.Add(Me.TextBox253)
        Me.TabPage2.Controls.Add(Me.TextBox254)
        Me.TabPage2.Controls.Add(Me.TextBox255)
        Me.TabPage2.Controls.Add(Me.TextBox256)
        Me.TabPage2.Controls.Add(Me.TextBox257)
        Me.TabPage2.Controls.Add(Me.TextBox260)
        Me.TabPage2.Controls.Add(Me.TextBox258)
        Me.TabPage2.Controls.Add(Me.TextBox261)
        Me.TabPage2.Controls.Add(Me.TextBox259)
        Me.TabPage2.Controls.Add(Me.TextBox262)
        Me.TabPage2.Controls.Add(Me.TextBox429)
        Me.TabPage2.Controls.Add(Me.TextBox430)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.TextBox237)
        Me.TabPage2.Controls.Add(Me.TextBox238)
        Me.TabPage2.Controls.Add(Me.TextBox239)
        Me.TabPage2.Controls.Add(Me.TextBox240)
        Me.TabPage2.Controls.Add(Me.TextBox247)
        Me.TabPage2.Controls.Add(Me.TextBox248)
        Me.TabPage2.Controls.Add(Me.TextBox249)
        Me.TabPage2.Controls.Add(Me.TextBox250)
        Me.TabPage2.Controls.Add(Me.TextBox263)
        Me.TabPage2.Controls.Add(Me.TextBox264)
    End Sub


End Class
