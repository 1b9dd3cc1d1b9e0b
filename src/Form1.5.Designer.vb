Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Forms Designer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponentPart6()
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(525, 272)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Таблица отношений по Времени"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.BackgroundImage = My.Resources.Resources.back
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.ForeColor = System.Drawing.Color.Transparent
        Me.Button12.Image = My.Resources.Resources.back
        Me.Button12.Location = New System.Drawing.Point(470, 237)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(52, 32)
        Me.Button12.TabIndex = 629
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox197.Enabled = False
        Me.TextBox197.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox197.ForeColor = System.Drawing.Color.Black
        Me.TextBox197.Location = New System.Drawing.Point(424, 250)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(52, 19)
        Me.TextBox197.TabIndex = 265
        Me.TextBox197.Text = "        "
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox198.Enabled = False
        Me.TextBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox198.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox198.Location = New System.Drawing.Point(424, 237)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(52, 18)
        Me.TextBox198.TabIndex = 264
        Me.TextBox198.Text = "     CE "
        '
        'TextBox489
        '
        Me.TextBox489.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox489.Enabled = False
        Me.TextBox489.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox489.ForeColor = System.Drawing.Color.Black
        Me.TextBox489.Location = New System.Drawing.Point(378, 250)
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New System.Drawing.Size(52, 19)
        Me.TextBox489.TabIndex = 628
        Me.TextBox489.Text = "        "
        Me.TextBox489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox490
        '
        Me.TextBox490.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox490.Enabled = False
        Me.TextBox490.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox490.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox490.Location = New System.Drawing.Point(378, 237)
        Me.TextBox490.Name = "TextBox490"
        Me.TextBox490.Size = New System.Drawing.Size(52, 18)
        Me.TextBox490.TabIndex = 627
        Me.TextBox490.Text = "     CD "
        '
        'TextBox205
        '
        Me.TextBox205.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox205.Enabled = False
        Me.TextBox205.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox205.ForeColor = System.Drawing.Color.Black
        Me.TextBox205.Location = New System.Drawing.Point(332, 250)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(52, 19)
        Me.TextBox205.TabIndex = 263
        Me.TextBox205.Text = "        "
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox206
        '
        Me.TextBox206.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox206.Enabled = False
        Me.TextBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox206.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox206.Location = New System.Drawing.Point(332, 237)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(52, 18)
        Me.TextBox206.TabIndex = 262
        Me.TextBox206.Text = "     BE "
        '
        'TextBox485
        '
        Me.TextBox485.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox485.Enabled = False
        Me.TextBox485.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox485.ForeColor = System.Drawing.Color.Black
        Me.TextBox485.Location = New System.Drawing.Point(286, 250)
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New System.Drawing.Size(52, 19)
        Me.TextBox485.TabIndex = 626
        Me.TextBox485.Text = "        "
        Me.TextBox485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox486
        '
        Me.TextBox486.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox486.Enabled = False
        Me.TextBox486.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox486.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox486.Location = New System.Drawing.Point(286, 237)
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New System.Drawing.Size(52, 18)
        Me.TextBox486.TabIndex = 625
        Me.TextBox486.Text = "     BD "
        '
        'TextBox487
        '
        Me.TextBox487.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox487.Enabled = False
        Me.TextBox487.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox487.ForeColor = System.Drawing.Color.Black
        Me.TextBox487.Location = New System.Drawing.Point(240, 250)
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New System.Drawing.Size(52, 19)
        Me.TextBox487.TabIndex = 624
        Me.TextBox487.Text = "        "
        Me.TextBox487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox488
        '
        Me.TextBox488.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox488.Enabled = False
        Me.TextBox488.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox488.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox488.Location = New System.Drawing.Point(240, 237)
        Me.TextBox488.Name = "TextBox488"
        Me.TextBox488.Size = New System.Drawing.Size(52, 18)
        Me.TextBox488.TabIndex = 623
        Me.TextBox488.Text = "     BC "
        '
        'TextBox213
        '
        Me.TextBox213.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox213.Enabled = False
        Me.TextBox213.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox213.ForeColor = System.Drawing.Color.Black
        Me.TextBox213.Location = New System.Drawing.Point(194, 250)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(52, 19)
        Me.TextBox213.TabIndex = 257
        Me.TextBox213.Text = "        "
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox214
        '
        Me.TextBox214.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox214.Enabled = False
        Me.TextBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox214.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox214.Location = New System.Drawing.Point(194, 237)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(52, 18)
        Me.TextBox214.TabIndex = 256
        Me.TextBox214.Text = "     AE "
        '
        'TextBox221
        '
        Me.TextBox221.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox221.Enabled = False
        Me.TextBox221.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox221.ForeColor = System.Drawing.Color.Black
        Me.TextBox221.Location = New System.Drawing.Point(148, 250)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(52, 19)
        Me.TextBox221.TabIndex = 259
        Me.TextBox221.Text = "        "
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox222
        '
        Me.TextBox222.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox222.Enabled = False
        Me.TextBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox222.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox222.Location = New System.Drawing.Point(148, 237)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(52, 18)
        Me.TextBox222.TabIndex = 258
        Me.TextBox222.Text = "     AD "
        '
        'TextBox229
        '
        Me.TextBox229.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox229.Enabled = False
        Me.TextBox229.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox229.ForeColor = System.Drawing.Color.Black
        Me.TextBox229.Location = New System.Drawing.Point(102, 250)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(52, 19)
        Me.TextBox229.TabIndex = 261
        Me.TextBox229.Text = "        "
        Me.TextBox229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox230
        '
        Me.TextBox230.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox230.Enabled = False
        Me.TextBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox230.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox230.Location = New System.Drawing.Point(102, 237)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(52, 18)
        Me.TextBox230.TabIndex = 260
        Me.TextBox230.Text = "     AC "
        '
        'TextBox483
        '
        Me.TextBox483.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox483.Enabled = False
        Me.TextBox483.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox483.ForeColor = System.Drawing.Color.Black
        Me.TextBox483.Location = New System.Drawing.Point(56, 250)
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New System.Drawing.Size(52, 19)
        Me.TextBox483.TabIndex = 622
        Me.TextBox483.Text = "        "
        Me.TextBox483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox484
        '
        Me.TextBox484.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox484.Enabled = False
        Me.TextBox484.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox484.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox484.Location = New System.Drawing.Point(56, 237)
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New System.Drawing.Size(52, 18)
        Me.TextBox484.TabIndex = 621
        Me.TextBox484.Text = "     AВ "
        '
        'TextBox463
        '
        Me.TextBox463.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox463.Enabled = False
        Me.TextBox463.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox463.ForeColor = System.Drawing.Color.Black
        Me.TextBox463.Location = New System.Drawing.Point(470, 224)
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New System.Drawing.Size(52, 19)
        Me.TextBox463.TabIndex = 603
        Me.TextBox463.Text = "        "
        Me.TextBox463.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox464
        '
        Me.TextBox464.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox464.Enabled = False
        Me.TextBox464.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox464.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox464.Location = New System.Drawing.Point(470, 211)
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New System.Drawing.Size(52, 18)
        Me.TextBox464.TabIndex = 602
        Me.TextBox464.Text = "     DE "
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = My.Resources.Resources.back
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.ForeColor = System.Drawing.Color.Transparent
        Me.Button25.Image = My.Resources.Resources.back
        Me.Button25.Location = New System.Drawing.Point(424, 211)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(52, 32)
        Me.Button25.TabIndex = 620
        Me.Button25.UseVisualStyleBackColor = False
        '
        'TextBox465
        '
        Me.TextBox465.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox465.Enabled = False
        Me.TextBox465.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox465.ForeColor = System.Drawing.Color.Black
        Me.TextBox465.Location = New System.Drawing.Point(378, 224)
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New System.Drawing.Size(52, 19)
        Me.TextBox465.TabIndex = 619
        Me.TextBox465.Text = "        "
        Me.TextBox465.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox466
        '
        Me.TextBox466.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox466.Enabled = False
        Me.TextBox466.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox466.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox466.Location = New System.Drawing.Point(378, 211)
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New System.Drawing.Size(52, 18)
        Me.TextBox466.TabIndex = 618
        Me.TextBox466.Text = "     CD "
        '
        'TextBox467
        '
        Me.TextBox467.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox467.Enabled = False
        Me.TextBox467.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox467.ForeColor = System.Drawing.Color.Black
        Me.TextBox467.Location = New System.Drawing.Point(332, 224)
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New System.Drawing.Size(52, 19)
        Me.TextBox467.TabIndex = 611
        Me.TextBox467.Text = "        "
        Me.TextBox467.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox468
        '
        Me.TextBox468.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox468.Enabled = False
        Me.TextBox468.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox468.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox468.Location = New System.Drawing.Point(332, 211)
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New System.Drawing.Size(52, 18)
        Me.TextBox468.TabIndex = 610
        Me.TextBox468.Text = "     BE "
        '
        'TextBox469
        '
        Me.TextBox469.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox469.Enabled = False
        Me.TextBox469.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox469.ForeColor = System.Drawing.Color.Black
        Me.TextBox469.Location = New System.Drawing.Point(286, 224)
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New System.Drawing.Size(52, 19)
        Me.TextBox469.TabIndex = 617
        Me.TextBox469.Text = "        "
        Me.TextBox469.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox470
        '
        Me.TextBox470.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox470.Enabled = False
        Me.TextBox470.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox470.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox470.Location = New System.Drawing.Point(286, 211)
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New System.Drawing.Size(52, 18)
        Me.TextBox470.TabIndex = 616
        Me.TextBox470.Text = "     BD "
        '
        'TextBox471
        '
        Me.TextBox471.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox471.Enabled = False
        Me.TextBox471.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox471.ForeColor = System.Drawing.Color.Black
        Me.TextBox471.Location = New System.Drawing.Point(240, 224)
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New System.Drawing.Size(52, 19)
        Me.TextBox471.TabIndex = 615
        Me.TextBox471.Text = "        "
        Me.TextBox471.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox472
        '
        Me.TextBox472.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox472.Enabled = False
        Me.TextBox472.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox472.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox472.Location = New System.Drawing.Point(240, 211)
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New System.Drawing.Size(52, 18)
        Me.TextBox472.TabIndex = 614
        Me.TextBox472.Text = "     BC "
        '
        'TextBox473
        '
        Me.TextBox473.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox473.Enabled = False
        Me.TextBox473.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox473.ForeColor = System.Drawing.Color.Black
        Me.TextBox473.Location = New System.Drawing.Point(194, 224)
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New System.Drawing.Size(52, 19)
        Me.TextBox473.TabIndex = 609
        Me.TextBox473.Text = "        "
        Me.TextBox473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox474
        '
        Me.TextBox474.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox474.Enabled = False
        Me.TextBox474.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox474.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox474.Location = New System.Drawing.Point(194, 211)
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New System.Drawing.Size(52, 18)
        Me.TextBox474.TabIndex = 607
        Me.TextBox474.Text = "     AE "
        '
        'TextBox475
        '
        Me.TextBox475.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox475.Enabled = False
        Me.TextBox475.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox475.ForeColor = System.Drawing.Color.Black
        Me.TextBox475.Location = New System.Drawing.Point(148, 224)
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New System.Drawing.Size(52, 19)
        Me.TextBox475.TabIndex = 608
        Me.TextBox475.Text = "        "
        Me.TextBox475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox476
        '
        Me.TextBox476.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox476.Enabled = False
        Me.TextBox476.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox476.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox476.Location = New System.Drawing.Point(148, 211)
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New System.Drawing.Size(52, 18)
        Me.TextBox476.TabIndex = 606
        Me.TextBox476.Text = "     AD "
        '
        'TextBox477
        '
        Me.TextBox477.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox477.Enabled = False
        Me.TextBox477.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox477.ForeColor = System.Drawing.Color.Black
        Me.TextBox477.Location = New System.Drawing.Point(102, 224)
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New System.Drawing.Size(52, 19)
        Me.TextBox477.TabIndex = 605
        Me.TextBox477.Text = "        "
        Me.TextBox477.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox478
        '
        Me.TextBox478.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox478.Enabled = False
        Me.TextBox478.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox478.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox478.Location = New System.Drawing.Point(102, 211)
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New System.Drawing.Size(52, 18)
        Me.TextBox478.TabIndex = 604
        Me.TextBox478.Text = "     AC "
        '
        'TextBox479
        '
        Me.TextBox479.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox479.Enabled = False
        Me.TextBox479.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox479.ForeColor = System.Drawing.Color.Black
        Me.TextBox479.Location = New System.Drawing.Point(56, 224)
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New System.Drawing.Size(52, 19)
        Me.TextBox479.TabIndex = 613
        Me.TextBox479.Text = "        "
        Me.TextBox479.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox480
        '
        Me.TextBox480.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox480.Enabled = False
        Me.TextBox480.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox480.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox480.Location = New System.Drawing.Point(56, 211)
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New System.Drawing.Size(52, 18)
        Me.TextBox480.TabIndex = 612
        Me.TextBox480.Text = "     AВ "
        '
        'TextBox481
        '
        Me.TextBox481.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox481.Enabled = False
        Me.TextBox481.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox481.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox481.Location = New System.Drawing.Point(2, 214)
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New System.Drawing.Size(52, 18)
        Me.TextBox481.TabIndex = 601
        Me.TextBox481.Text = "     CЕ "
        '
        'TextBox482
        '
        Me.TextBox482.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox482.Enabled = False
        Me.TextBox482.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox482.ForeColor = System.Drawing.Color.Black
        Me.TextBox482.Location = New System.Drawing.Point(3, 215)
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New System.Drawing.Size(52, 18)
        Me.TextBox482.TabIndex = 600
        Me.TextBox482.Text = "        "
        '
        'TextBox191
        '
        Me.TextBox191.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox191.Enabled = False
        Me.TextBox191.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox191.ForeColor = System.Drawing.Color.Black
        Me.TextBox191.Location = New System.Drawing.Point(470, 198)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(52, 19)
        Me.TextBox191.TabIndex = 213
        Me.TextBox191.Text = "        "
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox192
        '
        Me.TextBox192.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox192.Enabled = False
        Me.TextBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox192.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox192.Location = New System.Drawing.Point(470, 185)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(52, 18)
        Me.TextBox192.TabIndex = 212
        Me.TextBox192.Text = "     DE "
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox199.Enabled = False
        Me.TextBox199.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox199.ForeColor = System.Drawing.Color.Black
        Me.TextBox199.Location = New System.Drawing.Point(424, 198)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(52, 19)
        Me.TextBox199.TabIndex = 215
        Me.TextBox199.Text = "        "
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox200.Enabled = False
        Me.TextBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox200.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox200.Location = New System.Drawing.Point(424, 185)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(52, 18)
        Me.TextBox200.TabIndex = 214
        Me.TextBox200.Text = "     CE "
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.BackgroundImage = My.Resources.Resources.back
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.ForeColor = System.Drawing.Color.Transparent
        Me.Button24.Image = My.Resources.Resources.back
        Me.Button24.Location = New System.Drawing.Point(378, 185)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(50, 32)
        Me.Button24.TabIndex = 599
        Me.Button24.UseVisualStyleBackColor = False
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox207.Enabled = False
        Me.TextBox207.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox207.ForeColor = System.Drawing.Color.Black
        Me.TextBox207.Location = New System.Drawing.Point(332, 198)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(52, 19)
        Me.TextBox207.TabIndex = 253
        Me.TextBox207.Text = "        "
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox208
        '
        Me.TextBox208.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox208.Enabled = False
        Me.TextBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox208.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox208.Location = New System.Drawing.Point(332, 185)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(52, 18)
        Me.TextBox208.TabIndex = 252
        Me.TextBox208.Text = "     BE "
        '
        'TextBox459
        '
        Me.TextBox459.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox459.Enabled = False
        Me.TextBox459.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox459.ForeColor = System.Drawing.Color.Black
        Me.TextBox459.Location = New System.Drawing.Point(286, 198)
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New System.Drawing.Size(52, 19)
        Me.TextBox459.TabIndex = 598
        Me.TextBox459.Text = "        "
        Me.TextBox459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox460
        '
        Me.TextBox460.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox460.Enabled = False
        Me.TextBox460.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox460.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox460.Location = New System.Drawing.Point(286, 185)
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New System.Drawing.Size(52, 18)
        Me.TextBox460.TabIndex = 597
        Me.TextBox460.Text = "     BD "
        '
        'TextBox461
        '
        Me.TextBox461.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox461.Enabled = False
        Me.TextBox461.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox461.ForeColor = System.Drawing.Color.Black
        Me.TextBox461.Location = New System.Drawing.Point(240, 198)
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New System.Drawing.Size(52, 19)
        Me.TextBox461.TabIndex = 596
        Me.TextBox461.Text = "        "
        Me.TextBox461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox462
        '
        Me.TextBox462.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox462.Enabled = False
        Me.TextBox462.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox462.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox462.Location = New System.Drawing.Point(240, 185)
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New System.Drawing.Size(52, 18)
        Me.TextBox462.TabIndex = 595
        Me.TextBox462.Text = "     BC "
        '
        'TextBox215
        '
        Me.TextBox215.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox215.Enabled = False
        Me.TextBox215.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox215.ForeColor = System.Drawing.Color.Black
        Me.TextBox215.Location = New System.Drawing.Point(194, 198)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(52, 19)
        Me.TextBox215.TabIndex = 251
        Me.TextBox215.Text = "        "
        Me.TextBox215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox216
        '
        Me.TextBox216.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox216.Enabled = False
        Me.TextBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox216.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox216.Location = New System.Drawing.Point(194, 185)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(52, 18)
        Me.TextBox216.TabIndex = 249
        Me.TextBox216.Text = "     AE "
        '
        'TextBox223
        '
        Me.TextBox223.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox223.Enabled = False
        Me.TextBox223.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox223.ForeColor = System.Drawing.Color.Black
        Me.TextBox223.Location = New System.Drawing.Point(148, 198)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(52, 19)
        Me.TextBox223.TabIndex = 250
        Me.TextBox223.Text = "        "
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox224
        '
        Me.TextBox224.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox224.Enabled = False
        Me.TextBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox224.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox224.Location = New System.Drawing.Point(148, 185)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(52, 18)
        Me.TextBox224.TabIndex = 248
        Me.TextBox224.Text = "     AD "
        '
        'TextBox231
        '
        Me.TextBox231.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox231.Enabled = False
        Me.TextBox231.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox231.ForeColor = System.Drawing.Color.Black
        Me.TextBox231.Location = New System.Drawing.Point(102, 198)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(52, 19)
        Me.TextBox231.TabIndex = 247
        Me.TextBox231.Text = "        "
        Me.TextBox231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox232
        '
        Me.TextBox232.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox232.Enabled = False
        Me.TextBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox232.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox232.Location = New System.Drawing.Point(102, 185)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(52, 18)
        Me.TextBox232.TabIndex = 246
        Me.TextBox232.Text = "     AC "
        '
        'TextBox457
        '
        Me.TextBox457.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox457.Enabled = False
        Me.TextBox457.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox457.ForeColor = System.Drawing.Color.Black
        Me.TextBox457.Location = New System.Drawing.Point(56, 198)
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New System.Drawing.Size(52, 19)
        Me.TextBox457.TabIndex = 594
        Me.TextBox457.Text = "        "
        Me.TextBox457.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox458
        '
        Me.TextBox458.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox458.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox458.Enabled = False
        Me.TextBox458.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox458.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox458.Location = New System.Drawing.Point(56, 185)
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New System.Drawing.Size(52, 18)
        Me.TextBox458.TabIndex = 593
        Me.TextBox458.Text = "     AВ "
        '
        'TextBox431
        '
        Me.TextBox431.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox431.Enabled = False
        Me.TextBox431.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox431.ForeColor = System.Drawing.Color.Black
        Me.TextBox431.Location = New System.Drawing.Point(470, 171)
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New System.Drawing.Size(52, 19)
        Me.TextBox431.TabIndex = 569
        Me.TextBox431.Text = "        "
        Me.TextBox431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox432
        '
        Me.TextBox432.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox432.Enabled = False
        Me.TextBox432.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox432.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox432.Location = New System.Drawing.Point(470, 158)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(52, 18)
        Me.TextBox432.TabIndex = 568
        Me.TextBox432.Text = "     DE "
        '
        'TextBox433
        '
        Me.TextBox433.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox433.Enabled = False
        Me.TextBox433.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox433.ForeColor = System.Drawing.Color.Black
        Me.TextBox433.Location = New System.Drawing.Point(424, 171)
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New System.Drawing.Size(52, 19)
        Me.TextBox433.TabIndex = 573
        Me.TextBox433.Text = "        "
        Me.TextBox433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox434
        '
        Me.TextBox434.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox434.Enabled = False
        Me.TextBox434.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox434.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox434.Location = New System.Drawing.Point(424, 158)
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New System.Drawing.Size(52, 18)
        Me.TextBox434.TabIndex = 572
        Me.TextBox434.Text = "     CE "
        '
        'TextBox435
        '
        Me.TextBox435.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox435.Enabled = False
        Me.TextBox435.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox435.ForeColor = System.Drawing.Color.Black
        Me.TextBox435.Location = New System.Drawing.Point(378, 171)
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New System.Drawing.Size(52, 19)
        Me.TextBox435.TabIndex = 567
        Me.TextBox435.Text = "        "
        Me.TextBox435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox436
        '
        Me.TextBox436.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox436.Enabled = False
        Me.TextBox436.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox436.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox436.Location = New System.Drawing.Point(378, 158)
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New System.Drawing.Size(52, 18)
        Me.TextBox436.TabIndex = 566
        Me.TextBox436.Text = "     CD "
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = My.Resources.Resources.back
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.ForeColor = System.Drawing.Color.Transparent
        Me.Button21.Image = My.Resources.Resources.back
        Me.Button21.Location = New System.Drawing.Point(332, 158)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(50, 32)
        Me.Button21.TabIndex = 578
        Me.Button21.UseVisualStyleBackColor = False
        '
        'TextBox437
        '
        Me.TextBox437.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox437.Enabled = False
        Me.TextBox437.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox437.ForeColor = System.Drawing.Color.Black
        Me.TextBox437.Location = New System.Drawing.Point(286, 171)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New System.Drawing.Size(52, 19)
        Me.TextBox437.TabIndex = 584
        Me.TextBox437.Text = "        "
        Me.TextBox437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox438
        '
        Me.TextBox438.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox438.Enabled = False
        Me.TextBox438.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox438.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox438.Location = New System.Drawing.Point(286, 158)
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New System.Drawing.Size(52, 18)
        Me.TextBox438.TabIndex = 583
        Me.TextBox438.Text = "     BD "
        '
        'TextBox439
        '
        Me.TextBox439.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox439.Enabled = False
        Me.TextBox439.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox439.ForeColor = System.Drawing.Color.Black
        Me.TextBox439.Location = New System.Drawing.Point(240, 171)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New System.Drawing.Size(52, 19)
        Me.TextBox439.TabIndex = 582
        Me.TextBox439.Text = "        "
        Me.TextBox439.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox440
        '
        Me.TextBox440.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox440.Enabled = False
        Me.TextBox440.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox440.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox440.Location = New System.Drawing.Point(240, 158)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New System.Drawing.Size(52, 18)
        Me.TextBox440.TabIndex = 581
        Me.TextBox440.Text = "     BC "
        '
        'TextBox441
        '
        Me.TextBox441.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox441.Enabled = False
        Me.TextBox441.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox441.ForeColor = System.Drawing.Color.Black
        Me.TextBox441.Location = New System.Drawing.Point(194, 171)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New System.Drawing.Size(52, 19)
        Me.TextBox441.TabIndex = 575
        Me.TextBox441.Text = "        "
        Me.TextBox441.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox442
        '
        Me.TextBox442.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox442.Enabled = False
        Me.TextBox442.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox442.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox442.Location = New System.Drawing.Point(194, 158)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New System.Drawing.Size(52, 18)
        Me.TextBox442.TabIndex = 574
        Me.TextBox442.Text = "     AE "
        '
        'TextBox443
        '
        Me.TextBox443.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox443.Enabled = False
        Me.TextBox443.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox443.ForeColor = System.Drawing.Color.Black
        Me.TextBox443.Location = New System.Drawing.Point(148, 171)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(52, 19)
        Me.TextBox443.TabIndex = 571
        Me.TextBox443.Text = "        "
        Me.TextBox443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox444
        '
        Me.TextBox444.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox444.Enabled = False
        Me.TextBox444.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox444.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox444.Location = New System.Drawing.Point(148, 158)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New System.Drawing.Size(52, 18)
        Me.TextBox444.TabIndex = 570
        Me.TextBox444.Text = "     AD "
        '
        'TextBox445
        '
        Me.TextBox445.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox445.Enabled = False
        Me.TextBox445.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox445.ForeColor = System.Drawing.Color.Black
        Me.TextBox445.Location = New System.Drawing.Point(102, 171)
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New System.Drawing.Size(52, 19)
        Me.TextBox445.TabIndex = 577
    End Sub

End Class
