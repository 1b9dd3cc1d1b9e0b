Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox305
        '
        Me.TextBox305.ForeColor = System.Drawing.Color.Black
        Me.TextBox305.Location = New System.Drawing.Point(470, 224)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(52, 19)
        Me.TextBox305.TabIndex = 476
        Me.TextBox305.Text = "        "
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox306
        '
        Me.TextBox306.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox306.Enabled = False
        Me.TextBox306.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox306.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox306.Location = New System.Drawing.Point(470, 211)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(52, 18)
        Me.TextBox306.TabIndex = 475
        Me.TextBox306.Text = "     DE "
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox96.Enabled = False
        Me.TextBox96.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox96.ForeColor = System.Drawing.Color.Black
        Me.TextBox96.Location = New System.Drawing.Point(470, 198)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(52, 19)
        Me.TextBox96.TabIndex = 358
        Me.TextBox96.Text = "        "
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox97.Enabled = False
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox97.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox97.Location = New System.Drawing.Point(470, 185)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(52, 18)
        Me.TextBox97.TabIndex = 357
        Me.TextBox97.Text = "     DE "
        '
        'TextBox297
        '
        Me.TextBox297.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox297.Enabled = False
        Me.TextBox297.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox297.ForeColor = System.Drawing.Color.Black
        Me.TextBox297.Location = New System.Drawing.Point(470, 171)
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New System.Drawing.Size(52, 19)
        Me.TextBox297.TabIndex = 464
        Me.TextBox297.Text = "        "
        Me.TextBox297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox298
        '
        Me.TextBox298.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox298.Enabled = False
        Me.TextBox298.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox298.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox298.Location = New System.Drawing.Point(470, 158)
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New System.Drawing.Size(52, 18)
        Me.TextBox298.TabIndex = 463
        Me.TextBox298.Text = "     DE "
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox92.Enabled = False
        Me.TextBox92.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.Black
        Me.TextBox92.Location = New System.Drawing.Point(470, 144)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(52, 19)
        Me.TextBox92.TabIndex = 374
        Me.TextBox92.Text = "        "
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox93.Enabled = False
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox93.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox93.Location = New System.Drawing.Point(470, 131)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(52, 18)
        Me.TextBox93.TabIndex = 373
        Me.TextBox93.Text = "     DE "
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox90.Enabled = False
        Me.TextBox90.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox90.ForeColor = System.Drawing.Color.Black
        Me.TextBox90.Location = New System.Drawing.Point(470, 118)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(52, 19)
        Me.TextBox90.TabIndex = 368
        Me.TextBox90.Text = "        "
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox91.Enabled = False
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox91.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox91.Location = New System.Drawing.Point(470, 105)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(52, 18)
        Me.TextBox91.TabIndex = 367
        Me.TextBox91.Text = "     DE "
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox102.Enabled = False
        Me.TextBox102.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox102.ForeColor = System.Drawing.Color.Black
        Me.TextBox102.Location = New System.Drawing.Point(424, 250)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(52, 19)
        Me.TextBox102.TabIndex = 410
        Me.TextBox102.Text = "        "
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox103.Enabled = False
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox103.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox103.Location = New System.Drawing.Point(424, 237)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(52, 18)
        Me.TextBox103.TabIndex = 409
        Me.TextBox103.Text = "     CE "
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.BackgroundImage = My.Resources.Resources.back
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.ForeColor = System.Drawing.Color.Transparent
        Me.Button18.Image = My.Resources.Resources.back
        Me.Button18.Location = New System.Drawing.Point(424, 211)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(52, 32)
        Me.Button18.TabIndex = 531
        Me.Button18.UseVisualStyleBackColor = False
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox104.Enabled = False
        Me.TextBox104.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox104.ForeColor = System.Drawing.Color.Black
        Me.TextBox104.Location = New System.Drawing.Point(424, 198)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(52, 19)
        Me.TextBox104.TabIndex = 360
        Me.TextBox104.Text = "        "
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox105.Enabled = False
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox105.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox105.Location = New System.Drawing.Point(424, 185)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(52, 18)
        Me.TextBox105.TabIndex = 359
        Me.TextBox105.Text = "     CE "
        '
        'TextBox301
        '
        Me.TextBox301.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox301.Enabled = False
        Me.TextBox301.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox301.ForeColor = System.Drawing.Color.Black
        Me.TextBox301.Location = New System.Drawing.Point(424, 171)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(52, 19)
        Me.TextBox301.TabIndex = 468
        Me.TextBox301.Text = "        "
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox302
        '
        Me.TextBox302.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox302.Enabled = False
        Me.TextBox302.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox302.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox302.Location = New System.Drawing.Point(424, 158)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(52, 18)
        Me.TextBox302.TabIndex = 467
        Me.TextBox302.Text = "     CE "
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox98.Enabled = False
        Me.TextBox98.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox98.ForeColor = System.Drawing.Color.Black
        Me.TextBox98.Location = New System.Drawing.Point(424, 144)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(52, 19)
        Me.TextBox98.TabIndex = 384
        Me.TextBox98.Text = "        "
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox99.Enabled = False
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox99.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox99.Location = New System.Drawing.Point(424, 131)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(52, 18)
        Me.TextBox99.TabIndex = 383
        Me.TextBox99.Text = "     CE "
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox94.Enabled = False
        Me.TextBox94.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox94.ForeColor = System.Drawing.Color.Black
        Me.TextBox94.Location = New System.Drawing.Point(424, 118)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(52, 19)
        Me.TextBox94.TabIndex = 354
        Me.TextBox94.Text = "        "
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox95.Enabled = False
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox95.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox95.Location = New System.Drawing.Point(424, 105)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(52, 18)
        Me.TextBox95.TabIndex = 353
        Me.TextBox95.Text = "     CE "
        '
        'TextBox369
        '
        Me.TextBox369.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox369.Enabled = False
        Me.TextBox369.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox369.ForeColor = System.Drawing.Color.Black
        Me.TextBox369.Location = New System.Drawing.Point(378, 250)
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New System.Drawing.Size(52, 19)
        Me.TextBox369.TabIndex = 539
        Me.TextBox369.Text = "        "
        Me.TextBox369.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox370
        '
        Me.TextBox370.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox370.Enabled = False
        Me.TextBox370.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox370.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox370.Location = New System.Drawing.Point(378, 237)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New System.Drawing.Size(52, 18)
        Me.TextBox370.TabIndex = 538
        Me.TextBox370.Text = "     CD "
        '
        'TextBox361
        '
        Me.TextBox361.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox361.Enabled = False
        Me.TextBox361.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox361.ForeColor = System.Drawing.Color.Black
        Me.TextBox361.Location = New System.Drawing.Point(378, 224)
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New System.Drawing.Size(52, 19)
        Me.TextBox361.TabIndex = 530
        Me.TextBox361.Text = "        "
        Me.TextBox361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox362
        '
        Me.TextBox362.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox362.Enabled = False
        Me.TextBox362.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox362.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox362.Location = New System.Drawing.Point(378, 211)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New System.Drawing.Size(52, 18)
        Me.TextBox362.TabIndex = 529
        Me.TextBox362.Text = "     CD "
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImage = My.Resources.Resources.back
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.ForeColor = System.Drawing.Color.Transparent
        Me.Button17.Image = My.Resources.Resources.back
        Me.Button17.Location = New System.Drawing.Point(378, 185)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(50, 32)
        Me.Button17.TabIndex = 522
        Me.Button17.UseVisualStyleBackColor = False
        '
        'TextBox303
        '
        Me.TextBox303.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox303.Enabled = False
        Me.TextBox303.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox303.ForeColor = System.Drawing.Color.Black
        Me.TextBox303.Location = New System.Drawing.Point(378, 171)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(52, 19)
        Me.TextBox303.TabIndex = 462
        Me.TextBox303.Text = "        "
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox304
        '
        Me.TextBox304.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox304.Enabled = False
        Me.TextBox304.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox304.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox304.Location = New System.Drawing.Point(378, 158)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(52, 18)
        Me.TextBox304.TabIndex = 461
        Me.TextBox304.Text = "     CD "
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox106.Enabled = False
        Me.TextBox106.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox106.ForeColor = System.Drawing.Color.Black
        Me.TextBox106.Location = New System.Drawing.Point(378, 144)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(52, 19)
        Me.TextBox106.TabIndex = 372
        Me.TextBox106.Text = "        "
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox107.Enabled = False
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox107.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox107.Location = New System.Drawing.Point(378, 131)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(52, 18)
        Me.TextBox107.TabIndex = 371
        Me.TextBox107.Text = "     CD "
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox100.Enabled = False
        Me.TextBox100.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox100.ForeColor = System.Drawing.Color.Black
        Me.TextBox100.Location = New System.Drawing.Point(378, 118)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(52, 19)
        Me.TextBox100.TabIndex = 352
        Me.TextBox100.Text = "        "
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox101.Enabled = False
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox101.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox101.Location = New System.Drawing.Point(378, 105)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(52, 18)
        Me.TextBox101.TabIndex = 351
        Me.TextBox101.Text = "     CD "
        '
        'TextBox125
        '
        Me.TextBox125.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox125.Enabled = False
        Me.TextBox125.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox125.ForeColor = System.Drawing.Color.Black
        Me.TextBox125.Location = New System.Drawing.Point(332, 250)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(52, 19)
        Me.TextBox125.TabIndex = 408
        Me.TextBox125.Text = "        "
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox126.Enabled = False
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox126.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox126.Location = New System.Drawing.Point(332, 237)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(52, 18)
        Me.TextBox126.TabIndex = 407
        Me.TextBox126.Text = "     BE "
        '
        'TextBox317
        '
        Me.TextBox317.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Enabled = False
        Me.TextBox317.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox317.ForeColor = System.Drawing.Color.Black
        Me.TextBox317.Location = New System.Drawing.Point(332, 224)
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(52, 19)
        Me.TextBox317.TabIndex = 484
        Me.TextBox317.Text = "        "
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox318
        '
        Me.TextBox318.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox318.Enabled = False
        Me.TextBox318.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox318.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox318.Location = New System.Drawing.Point(332, 211)
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(52, 18)
        Me.TextBox318.TabIndex = 483
        Me.TextBox318.Text = "     BE "
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox127.Enabled = False
        Me.TextBox127.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox127.ForeColor = System.Drawing.Color.Black
        Me.TextBox127.Location = New System.Drawing.Point(332, 198)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(52, 19)
        Me.TextBox127.TabIndex = 398
        Me.TextBox127.Text = "        "
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox128.Enabled = False
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox128.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox128.Location = New System.Drawing.Point(332, 185)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(52, 18)
        Me.TextBox128.TabIndex = 397
        Me.TextBox128.Text = "     BE "
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImage = My.Resources.Resources.back
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.ForeColor = System.Drawing.Color.Transparent
        Me.Button16.Image = My.Resources.Resources.back
        Me.Button16.Location = New System.Drawing.Point(332, 158)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 32)
        Me.Button16.TabIndex = 509
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox129.Enabled = False
        Me.TextBox129.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox129.ForeColor = System.Drawing.Color.Black
        Me.TextBox129.Location = New System.Drawing.Point(332, 144)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(52, 19)
        Me.TextBox129.TabIndex = 376
        Me.TextBox129.Text = "        "
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox130.Enabled = False
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox130.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox130.Location = New System.Drawing.Point(332, 131)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(52, 18)
        Me.TextBox130.TabIndex = 375
        Me.TextBox130.Text = "     BE "
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox123.Enabled = False
        Me.TextBox123.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox123.ForeColor = System.Drawing.Color.Black
        Me.TextBox123.Location = New System.Drawing.Point(332, 118)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(52, 19)
        Me.TextBox123.TabIndex = 350
        Me.TextBox123.Text = "        "
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox124.Enabled = False
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox124.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox124.Location = New System.Drawing.Point(332, 105)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(52, 18)
        Me.TextBox124.TabIndex = 349
        Me.TextBox124.Text = "     BE "
        '
        'TextBox365
        '
        Me.TextBox365.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox365.Enabled = False
        Me.TextBox365.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox365.ForeColor = System.Drawing.Color.Black
        Me.TextBox365.Location = New System.Drawing.Point(286, 250)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New System.Drawing.Size(52, 19)
        Me.TextBox365.TabIndex = 537
        Me.TextBox365.Text = "        "
        Me.TextBox365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox366
        '
        Me.TextBox366.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox366.Enabled = False
        Me.TextBox366.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox366.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox366.Location = New System.Drawing.Point(286, 237)
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New System.Drawing.Size(52, 18)
        Me.TextBox366.TabIndex = 536
        Me.TextBox366.Text = "     BD "
        '
        'TextBox357
        '
        Me.TextBox357.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox357.Enabled = False
        Me.TextBox357.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox357.ForeColor = System.Drawing.Color.Black
        Me.TextBox357.Location = New System.Drawing.Point(286, 224)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New System.Drawing.Size(52, 19)
        Me.TextBox357.TabIndex = 528
        Me.TextBox357.Text = "        "
        Me.TextBox357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox358
        '
        Me.TextBox358.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox358.Enabled = False
        Me.TextBox358.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox358.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox358.Location = New System.Drawing.Point(286, 211)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New System.Drawing.Size(52, 18)
        Me.TextBox358.TabIndex = 527
        Me.TextBox358.Text = "     BD "
        '
        'TextBox351
        '
        Me.TextBox351.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox351.Enabled = False
        Me.TextBox351.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox351.ForeColor = System.Drawing.Color.Black
        Me.TextBox351.Location = New System.Drawing.Point(286, 198)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New System.Drawing.Size(52, 19)
        Me.TextBox351.TabIndex = 521
        Me.TextBox351.Text = "        "
        Me.TextBox351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox352
        '
        Me.TextBox352.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox352.Enabled = False
        Me.TextBox352.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox352.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox352.Location = New System.Drawing.Point(286, 185)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New System.Drawing.Size(52, 18)
        Me.TextBox352.TabIndex = 520
        Me.TextBox352.Text = "     BD "
        '
        'TextBox347
        '
        Me.TextBox347.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox347.Enabled = False
        Me.TextBox347.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox347.ForeColor = System.Drawing.Color.Black
        Me.TextBox347.Location = New System.Drawing.Point(286, 171)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New System.Drawing.Size(52, 19)
        Me.TextBox347.TabIndex = 515
        Me.TextBox347.Text = "        "
        Me.TextBox347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox348
        '
        Me.TextBox348.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox348.Enabled = False
        Me.TextBox348.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox348.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox348.Location = New System.Drawing.Point(286, 158)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New System.Drawing.Size(52, 18)
        Me.TextBox348.TabIndex = 514
        Me.TextBox348.Text = "     BD "
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.BackgroundImage = My.Resources.Resources.back
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.ForeColor = System.Drawing.Color.Transparent
        Me.Button15.Image = My.Resources.Resources.back
        Me.Button15.Location = New System.Drawing.Point(286, 131)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(50, 32)
        Me.Button15.TabIndex = 508
        Me.Button15.UseVisualStyleBackColor = False
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox131.Enabled = False
        Me.TextBox131.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox131.ForeColor = System.Drawing.Color.Black
        Me.TextBox131.Location = New System.Drawing.Point(286, 118)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(52, 19)
        Me.TextBox131.TabIndex = 348
        Me.TextBox131.Text = "        "
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox132.Enabled = False
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox132.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox132.Location = New System.Drawing.Point(286, 105)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(52, 18)
        Me.TextBox132.TabIndex = 347
        Me.TextBox132.Text = "     BD "
        '
        'TextBox367
        '
        Me.TextBox367.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox367.Enabled = False
        Me.TextBox367.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox367.ForeColor = System.Drawing.Color.Black
        Me.TextBox367.Location = New System.Drawing.Point(240, 250)
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New System.Drawing.Size(52, 19)
        Me.TextBox367.TabIndex = 535
        Me.TextBox367.Text = "        "
        Me.TextBox367.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox368
        '
        Me.TextBox368.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox368.Enabled = False
        Me.TextBox368.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox368.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox368.Location = New System.Drawing.Point(240, 237)
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New System.Drawing.Size(52, 18)
        Me.TextBox368.TabIndex = 534
        Me.TextBox368.Text = "     BC "
        '
        'TextBox359
        '
        Me.TextBox359.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox359.Enabled = False
        Me.TextBox359.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox359.ForeColor = System.Drawing.Color.Black
        Me.TextBox359.Location = New System.Drawing.Point(240, 224)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New System.Drawing.Size(52, 19)
        Me.TextBox359.TabIndex = 526
        Me.TextBox359.Text = "        "
        Me.TextBox359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox360
        '
        Me.TextBox360.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox360.Enabled = False
        Me.TextBox360.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox360.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox360.Location = New System.Drawing.Point(240, 211)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New System.Drawing.Size(52, 18)
        Me.TextBox360.TabIndex = 525
        Me.TextBox360.Text = "     BC "
        '
        'TextBox353
        '
        Me.TextBox353.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox353.Enabled = False
        Me.TextBox353.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox353.ForeColor = System.Drawing.Color.Black
        Me.TextBox353.Location = New System.Drawing.Point(240, 198)
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(52, 19)
        Me.TextBox353.TabIndex = 519
        Me.TextBox353.Text = "        "
        Me.TextBox353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox354
        '
        Me.TextBox354.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox354.Enabled = False
        Me.TextBox354.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox354.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox354.Location = New System.Drawing.Point(240, 185)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New System.Drawing.Size(52, 18)
        Me.TextBox354.TabIndex = 518
        Me.TextBox354.Text = "     BC "
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox345.Enabled = False
        Me.TextBox345.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox345.ForeColor = System.Drawing.Color.Black
        Me.TextBox345.Location = New System.Drawing.Point(240, 171)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(52, 19)
        Me.TextBox345.TabIndex = 513
        Me.TextBox345.Text = "        "
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox346
        '
        Me.TextBox346.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox346.Enabled = False
        Me.TextBox346.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox346.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox346.Location = New System.Drawing.Point(240, 158)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New System.Drawing.Size(52, 18)
        Me.TextBox346.TabIndex = 512
        Me.TextBox346.Text = "     BC "
        '
        'TextBox341
        '
        Me.TextBox341.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox341.Enabled = False
        Me.TextBox341.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox341.ForeColor = System.Drawing.Color.Black
        Me.TextBox341.Location = New System.Drawing.Point(240, 144)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(52, 19)
        Me.TextBox341.TabIndex = 507
        Me.TextBox341.Text = "        "
        Me.TextBox341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox342
        '
        Me.TextBox342.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox342.Enabled = False
        Me.TextBox342.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox342.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox342.Location = New System.Drawing.Point(240, 131)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(52, 18)
        Me.TextBox342.TabIndex = 506
        Me.TextBox342.Text = "     BC "
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox133.Enabled = False
        Me.TextBox133.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox133.ForeColor = System.Drawing.Color.Black
        Me.TextBox133.Location = New System.Drawing.Point(194, 250)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(52, 19)
        Me.TextBox133.TabIndex = 402
        Me.TextBox133.Text = "        "
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox134.Enabled = False
        Me.TextBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox134.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox134.Location = New System.Drawing.Point(194, 237)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(52, 18)
        Me.TextBox134.TabIndex = 401
        Me.TextBox134.Text = "     AE "
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox141.Enabled = False
        Me.TextBox141.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox141.ForeColor = System.Drawing.Color.Black
        Me.TextBox141.Location = New System.Drawing.Point(148, 250)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(52, 19)
        Me.TextBox141.TabIndex = 404
        Me.TextBox141.Text = "        "
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox142.Enabled = False
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox142.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox142.Location = New System.Drawing.Point(148, 237)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(52, 18)
        Me.TextBox142.TabIndex = 403
        Me.TextBox142.Text = "     AD "
        '
        'TextBox149
        '
        Me.TextBox149.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox149.Enabled = False
        Me.TextBox149.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox149.ForeColor = System.Drawing.Color.Black
        Me.TextBox149.Location = New System.Drawing.Point(102, 250)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(52, 19)
        Me.TextBox149.TabIndex = 406
        Me.TextBox149.Text = "        "
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox150.Enabled = False
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox150.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox150.Location = New System.Drawing.Point(102, 237)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(52, 18)
        Me.TextBox150.TabIndex = 405
        Me.TextBox150.Text = "     AC "
        '
        'TextBox363
        '
        Me.TextBox363.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox363.Enabled = False
        Me.TextBox363.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox363.ForeColor = System.Drawing.Color.Black
        Me.TextBox363.Location = New System.Drawing.Point(56, 250)
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New System.Drawing.Size(52, 19)
        Me.TextBox363.TabIndex = 533
        Me.TextBox363.Text = "        "
        Me.TextBox363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox364
        '
        Me.TextBox364.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox364.Enabled = False
        Me.TextBox364.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox364.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox364.Location = New System.Drawing.Point(56, 237)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New System.Drawing.Size(52, 18)
        Me.TextBox364.TabIndex = 532
        Me.TextBox364.Text = "     AВ "
        '
        'TextBox319
        '
        Me.TextBox319.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Enabled = False
        Me.TextBox319.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox319.ForeColor = System.Drawing.Color.Black
        Me.TextBox319.Location = New System.Drawing.Point(194, 224)
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(52, 19)
        Me.TextBox319.TabIndex = 482
        Me.TextBox319.Text = "        "
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox320
        '
        Me.TextBox320.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Enabled = False
        Me.TextBox320.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox320.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox320.Location = New System.Drawing.Point(194, 211)
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(52, 18)
        Me.TextBox320.TabIndex = 480
        Me.TextBox320.Text = "     AE "
        '
        'TextBox321
        '
        Me.TextBox321.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Enabled = False
        Me.TextBox321.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox321.ForeColor = System.Drawing.Color.Black
        Me.TextBox321.Location = New System.Drawing.Point(148, 224)
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(52, 19)
        Me.TextBox321.TabIndex = 481
        Me.TextBox321.Text = "        "
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox322
        '
        Me.TextBox322.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Enabled = False
        Me.TextBox322.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox322.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox322.Location = New System.Drawing.Point(148, 211)
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(52, 18)
        Me.TextBox322.TabIndex = 479
        Me.TextBox322.Text = "     AD "
        '
        'TextBox323
        '
        Me.TextBox323.BackColor = System.Drawing.Color.LightSkyBlue
    End Sub

End Class
