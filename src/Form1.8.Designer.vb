Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.TextBox42)
        Me.TabPage3.Controls.Add(Me.TextBox43)
        Me.TabPage3.Controls.Add(Me.TextBox38)
        Me.TabPage3.Controls.Add(Me.TextBox39)
        Me.TabPage3.Controls.Add(Me.TextBox20)
        Me.TabPage3.Controls.Add(Me.TextBox21)
        Me.TabPage3.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Me.TextBox19)
        Me.TabPage3.Controls.Add(Me.TextBox14)
        Me.TabPage3.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Me.TextBox9)
        Me.TabPage3.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.TextBox8)
        Me.TabPage3.Controls.Add(Me.TextBox17)
        Me.TabPage3.Controls.Add(Me.TextBox521)
        Me.TabPage3.Controls.Add(Me.TextBox522)
        Me.TabPage3.Controls.Add(Me.TextBox541)
        Me.TabPage3.Controls.Add(Me.TextBox542)
        Me.TabPage3.Controls.Add(Me.TextBox561)
        Me.TabPage3.Controls.Add(Me.TextBox562)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.TextBox10)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.TextBox80)
        Me.TabPage3.Controls.Add(Me.TextBox81)
        Me.TabPage3.Controls.Add(Me.TextBox46)
        Me.TabPage3.Controls.Add(Me.TextBox47)
        Me.TabPage3.Controls.Add(Me.TextBox22)
        Me.TabPage3.Controls.Add(Me.TextBox23)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.TextBox13)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(525, 272)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Таблица отношений PTV"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = My.Resources.Resources.back
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.ForeColor = System.Drawing.Color.Transparent
        Me.Button31.Image = My.Resources.Resources.back
        Me.Button31.Location = New System.Drawing.Point(470, 237)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(52, 32)
        Me.Button31.TabIndex = 761
        Me.Button31.UseVisualStyleBackColor = False
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox72.Enabled = False
        Me.TextBox72.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Black
        Me.TextBox72.Location = New System.Drawing.Point(424, 250)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(52, 19)
        Me.TextBox72.TabIndex = 181
        Me.TextBox72.Text = "        "
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox73.Enabled = False
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox73.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox73.Location = New System.Drawing.Point(424, 237)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(52, 18)
        Me.TextBox73.TabIndex = 180
        Me.TextBox73.Text = "     CE "
        '
        'TextBox609
        '
        Me.TextBox609.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox609.Enabled = False
        Me.TextBox609.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox609.ForeColor = System.Drawing.Color.Black
        Me.TextBox609.Location = New System.Drawing.Point(378, 250)
        Me.TextBox609.Name = "TextBox609"
        Me.TextBox609.Size = New System.Drawing.Size(52, 19)
        Me.TextBox609.TabIndex = 760
        Me.TextBox609.Text = "        "
        Me.TextBox609.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox610
        '
        Me.TextBox610.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox610.Enabled = False
        Me.TextBox610.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox610.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox610.Location = New System.Drawing.Point(378, 237)
        Me.TextBox610.Name = "TextBox610"
        Me.TextBox610.Size = New System.Drawing.Size(52, 18)
        Me.TextBox610.TabIndex = 759
        Me.TextBox610.Text = "     CD "
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox88.Enabled = False
        Me.TextBox88.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox88.ForeColor = System.Drawing.Color.Black
        Me.TextBox88.Location = New System.Drawing.Point(332, 250)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(52, 19)
        Me.TextBox88.TabIndex = 179
        Me.TextBox88.Text = "        "
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox89.Enabled = False
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox89.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox89.Location = New System.Drawing.Point(332, 237)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(52, 18)
        Me.TextBox89.TabIndex = 178
        Me.TextBox89.Text = "     BE "
        '
        'TextBox605
        '
        Me.TextBox605.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox605.Enabled = False
        Me.TextBox605.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox605.ForeColor = System.Drawing.Color.Black
        Me.TextBox605.Location = New System.Drawing.Point(286, 250)
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New System.Drawing.Size(52, 19)
        Me.TextBox605.TabIndex = 758
        Me.TextBox605.Text = "        "
        Me.TextBox605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox606
        '
        Me.TextBox606.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox606.Enabled = False
        Me.TextBox606.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox606.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox606.Location = New System.Drawing.Point(286, 237)
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Size = New System.Drawing.Size(52, 18)
        Me.TextBox606.TabIndex = 757
        Me.TextBox606.Text = "     BD "
        '
        'TextBox607
        '
        Me.TextBox607.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox607.Enabled = False
        Me.TextBox607.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox607.ForeColor = System.Drawing.Color.Black
        Me.TextBox607.Location = New System.Drawing.Point(240, 250)
        Me.TextBox607.Name = "TextBox607"
        Me.TextBox607.Size = New System.Drawing.Size(52, 19)
        Me.TextBox607.TabIndex = 756
        Me.TextBox607.Text = "        "
        Me.TextBox607.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox608
        '
        Me.TextBox608.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox608.Enabled = False
        Me.TextBox608.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox608.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox608.Location = New System.Drawing.Point(240, 237)
        Me.TextBox608.Name = "TextBox608"
        Me.TextBox608.Size = New System.Drawing.Size(52, 18)
        Me.TextBox608.TabIndex = 755
        Me.TextBox608.Text = "     BC "
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox82.Enabled = False
        Me.TextBox82.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox82.ForeColor = System.Drawing.Color.Black
        Me.TextBox82.Location = New System.Drawing.Point(194, 250)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(52, 19)
        Me.TextBox82.TabIndex = 173
        Me.TextBox82.Text = "        "
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox83.Enabled = False
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox83.Location = New System.Drawing.Point(194, 237)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(52, 18)
        Me.TextBox83.TabIndex = 172
        Me.TextBox83.Text = "     AE "
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox84.Enabled = False
        Me.TextBox84.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox84.ForeColor = System.Drawing.Color.Black
        Me.TextBox84.Location = New System.Drawing.Point(148, 250)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(52, 19)
        Me.TextBox84.TabIndex = 175
        Me.TextBox84.Text = "        "
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox85.Enabled = False
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox85.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox85.Location = New System.Drawing.Point(148, 237)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(52, 18)
        Me.TextBox85.TabIndex = 174
        Me.TextBox85.Text = "     AD "
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox86.Enabled = False
        Me.TextBox86.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox86.ForeColor = System.Drawing.Color.Black
        Me.TextBox86.Location = New System.Drawing.Point(102, 250)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(52, 19)
        Me.TextBox86.TabIndex = 177
        Me.TextBox86.Text = "        "
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox87.Enabled = False
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox87.Location = New System.Drawing.Point(102, 237)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(52, 18)
        Me.TextBox87.TabIndex = 176
        Me.TextBox87.Text = "     AC "
        '
        'TextBox491
        '
        Me.TextBox491.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox491.Enabled = False
        Me.TextBox491.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox491.ForeColor = System.Drawing.Color.Black
        Me.TextBox491.Location = New System.Drawing.Point(56, 250)
        Me.TextBox491.Name = "TextBox491"
        Me.TextBox491.Size = New System.Drawing.Size(52, 19)
        Me.TextBox491.TabIndex = 640
        Me.TextBox491.Text = "        "
        Me.TextBox491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox492
        '
        Me.TextBox492.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox492.Enabled = False
        Me.TextBox492.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox492.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox492.Location = New System.Drawing.Point(56, 237)
        Me.TextBox492.Name = "TextBox492"
        Me.TextBox492.Size = New System.Drawing.Size(52, 18)
        Me.TextBox492.TabIndex = 639
        Me.TextBox492.Text = "     AВ "
        '
        'TextBox585
        '
        Me.TextBox585.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox585.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox585.Enabled = False
        Me.TextBox585.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox585.ForeColor = System.Drawing.Color.Black
        Me.TextBox585.Location = New System.Drawing.Point(470, 224)
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Size = New System.Drawing.Size(52, 19)
        Me.TextBox585.TabIndex = 737
        Me.TextBox585.Text = "        "
        Me.TextBox585.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox586
        '
        Me.TextBox586.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox586.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox586.Enabled = False
        Me.TextBox586.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox586.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox586.Location = New System.Drawing.Point(470, 211)
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.Size = New System.Drawing.Size(52, 18)
        Me.TextBox586.TabIndex = 736
        Me.TextBox586.Text = "     DE "
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.BackgroundImage = My.Resources.Resources.back
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.ForeColor = System.Drawing.Color.Transparent
        Me.Button30.Image = My.Resources.Resources.back
        Me.Button30.Location = New System.Drawing.Point(424, 211)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(52, 32)
        Me.Button30.TabIndex = 754
        Me.Button30.UseVisualStyleBackColor = False
        '
        'TextBox587
        '
        Me.TextBox587.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox587.Enabled = False
        Me.TextBox587.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox587.ForeColor = System.Drawing.Color.Black
        Me.TextBox587.Location = New System.Drawing.Point(378, 224)
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.Size = New System.Drawing.Size(52, 19)
        Me.TextBox587.TabIndex = 753
        Me.TextBox587.Text = "        "
        Me.TextBox587.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox588
        '
        Me.TextBox588.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox588.Enabled = False
        Me.TextBox588.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox588.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox588.Location = New System.Drawing.Point(378, 211)
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.Size = New System.Drawing.Size(52, 18)
        Me.TextBox588.TabIndex = 752
        Me.TextBox588.Text = "     CD "
        '
        'TextBox589
        '
        Me.TextBox589.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox589.Enabled = False
        Me.TextBox589.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox589.ForeColor = System.Drawing.Color.Black
        Me.TextBox589.Location = New System.Drawing.Point(332, 224)
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.Size = New System.Drawing.Size(52, 19)
        Me.TextBox589.TabIndex = 745
        Me.TextBox589.Text = "        "
        Me.TextBox589.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox590
        '
        Me.TextBox590.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox590.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox590.Enabled = False
        Me.TextBox590.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox590.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox590.Location = New System.Drawing.Point(332, 211)
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.Size = New System.Drawing.Size(52, 18)
        Me.TextBox590.TabIndex = 744
        Me.TextBox590.Text = "     BE "
        '
        'TextBox591
        '
        Me.TextBox591.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox591.Enabled = False
        Me.TextBox591.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox591.ForeColor = System.Drawing.Color.Black
        Me.TextBox591.Location = New System.Drawing.Point(286, 224)
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New System.Drawing.Size(52, 19)
        Me.TextBox591.TabIndex = 751
        Me.TextBox591.Text = "        "
        Me.TextBox591.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox592
        '
        Me.TextBox592.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox592.Enabled = False
        Me.TextBox592.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox592.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox592.Location = New System.Drawing.Point(286, 211)
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New System.Drawing.Size(52, 18)
        Me.TextBox592.TabIndex = 750
        Me.TextBox592.Text = "     BD "
        '
        'TextBox593
        '
        Me.TextBox593.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox593.Enabled = False
        Me.TextBox593.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox593.ForeColor = System.Drawing.Color.Black
        Me.TextBox593.Location = New System.Drawing.Point(240, 224)
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.Size = New System.Drawing.Size(52, 19)
        Me.TextBox593.TabIndex = 749
        Me.TextBox593.Text = "        "
        Me.TextBox593.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox594
        '
        Me.TextBox594.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox594.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox594.Enabled = False
        Me.TextBox594.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox594.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox594.Location = New System.Drawing.Point(240, 211)
        Me.TextBox594.Name = "TextBox594"
        Me.TextBox594.Size = New System.Drawing.Size(52, 18)
        Me.TextBox594.TabIndex = 748
        Me.TextBox594.Text = "     BC "
        '
        'TextBox595
        '
        Me.TextBox595.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox595.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox595.Enabled = False
        Me.TextBox595.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox595.ForeColor = System.Drawing.Color.Black
        Me.TextBox595.Location = New System.Drawing.Point(194, 224)
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.Size = New System.Drawing.Size(52, 19)
        Me.TextBox595.TabIndex = 743
        Me.TextBox595.Text = "        "
        Me.TextBox595.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox596
        '
        Me.TextBox596.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox596.Enabled = False
        Me.TextBox596.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox596.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox596.Location = New System.Drawing.Point(194, 211)
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.Size = New System.Drawing.Size(52, 18)
        Me.TextBox596.TabIndex = 741
        Me.TextBox596.Text = "     AE "
        '
        'TextBox597
        '
        Me.TextBox597.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox597.Enabled = False
        Me.TextBox597.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox597.ForeColor = System.Drawing.Color.Black
        Me.TextBox597.Location = New System.Drawing.Point(148, 224)
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.Size = New System.Drawing.Size(52, 19)
        Me.TextBox597.TabIndex = 742
        Me.TextBox597.Text = "        "
        Me.TextBox597.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox598
        '
        Me.TextBox598.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox598.Enabled = False
        Me.TextBox598.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox598.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox598.Location = New System.Drawing.Point(148, 211)
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.Size = New System.Drawing.Size(52, 18)
        Me.TextBox598.TabIndex = 740
        Me.TextBox598.Text = "     AD "
        '
        'TextBox599
        '
        Me.TextBox599.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox599.Enabled = False
        Me.TextBox599.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox599.ForeColor = System.Drawing.Color.Black
        Me.TextBox599.Location = New System.Drawing.Point(102, 224)
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.Size = New System.Drawing.Size(52, 19)
        Me.TextBox599.TabIndex = 739
        Me.TextBox599.Text = "        "
        Me.TextBox599.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox600
        '
        Me.TextBox600.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox600.Enabled = False
        Me.TextBox600.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox600.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox600.Location = New System.Drawing.Point(102, 211)
        Me.TextBox600.Name = "TextBox600"
        Me.TextBox600.Size = New System.Drawing.Size(52, 18)
        Me.TextBox600.TabIndex = 738
        Me.TextBox600.Text = "     AC "
        '
        'TextBox601
        '
        Me.TextBox601.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox601.Enabled = False
        Me.TextBox601.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox601.ForeColor = System.Drawing.Color.Black
        Me.TextBox601.Location = New System.Drawing.Point(56, 224)
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.Size = New System.Drawing.Size(52, 19)
        Me.TextBox601.TabIndex = 747
        Me.TextBox601.Text = "        "
        Me.TextBox601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox602
        '
        Me.TextBox602.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox602.Enabled = False
        Me.TextBox602.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox602.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox602.Location = New System.Drawing.Point(56, 211)
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.Size = New System.Drawing.Size(52, 18)
        Me.TextBox602.TabIndex = 746
        Me.TextBox602.Text = "     AВ "
        '
        'TextBox603
        '
        Me.TextBox603.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox603.Enabled = False
        Me.TextBox603.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox603.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox603.Location = New System.Drawing.Point(2, 214)
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.Size = New System.Drawing.Size(52, 18)
        Me.TextBox603.TabIndex = 735
        Me.TextBox603.Text = "     CЕ "
        '
        'TextBox604
        '
        Me.TextBox604.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox604.Enabled = False
        Me.TextBox604.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox604.ForeColor = System.Drawing.Color.Black
        Me.TextBox604.Location = New System.Drawing.Point(3, 215)
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.Size = New System.Drawing.Size(52, 18)
        Me.TextBox604.TabIndex = 734
        Me.TextBox604.Text = "        "
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Enabled = False
        Me.TextBox36.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.Black
        Me.TextBox36.Location = New System.Drawing.Point(470, 198)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(52, 19)
        Me.TextBox36.TabIndex = 129
        Me.TextBox36.Text = "        "
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Enabled = False
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox37.Location = New System.Drawing.Point(470, 185)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(52, 18)
        Me.TextBox37.TabIndex = 128
        Me.TextBox37.Text = "     DE "
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Enabled = False
        Me.TextBox34.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.Black
        Me.TextBox34.Location = New System.Drawing.Point(424, 198)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(52, 19)
        Me.TextBox34.TabIndex = 131
        Me.TextBox34.Text = "        "
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Enabled = False
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox35.Location = New System.Drawing.Point(424, 185)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(52, 18)
        Me.TextBox35.TabIndex = 130
        Me.TextBox35.Text = "     CE "
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.BackgroundImage = My.Resources.Resources.back
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.ForeColor = System.Drawing.Color.Transparent
        Me.Button29.Image = My.Resources.Resources.back
        Me.Button29.Location = New System.Drawing.Point(378, 185)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(50, 32)
        Me.Button29.TabIndex = 733
        Me.Button29.UseVisualStyleBackColor = False
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox78.Enabled = False
        Me.TextBox78.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox78.ForeColor = System.Drawing.Color.Black
        Me.TextBox78.Location = New System.Drawing.Point(332, 198)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(52, 19)
        Me.TextBox78.TabIndex = 169
        Me.TextBox78.Text = "        "
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox79.Enabled = False
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox79.Location = New System.Drawing.Point(332, 185)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(52, 18)
        Me.TextBox79.TabIndex = 168
        Me.TextBox79.Text = "     BE "
        '
        'TextBox581
        '
        Me.TextBox581.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox581.Enabled = False
        Me.TextBox581.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox581.ForeColor = System.Drawing.Color.Black
        Me.TextBox581.Location = New System.Drawing.Point(286, 198)
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.Size = New System.Drawing.Size(52, 19)
        Me.TextBox581.TabIndex = 732
        Me.TextBox581.Text = "        "
        Me.TextBox581.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox582
        '
        Me.TextBox582.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox582.Enabled = False
        Me.TextBox582.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox582.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox582.Location = New System.Drawing.Point(286, 185)
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.Size = New System.Drawing.Size(52, 18)
        Me.TextBox582.TabIndex = 731
        Me.TextBox582.Text = "     BD "
        '
        'TextBox583
        '
        Me.TextBox583.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox583.Enabled = False
        Me.TextBox583.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox583.ForeColor = System.Drawing.Color.Black
        Me.TextBox583.Location = New System.Drawing.Point(240, 198)
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.Size = New System.Drawing.Size(52, 19)
        Me.TextBox583.TabIndex = 730
        Me.TextBox583.Text = "        "
        Me.TextBox583.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox584
        '
        Me.TextBox584.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox584.Enabled = False
        Me.TextBox584.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox584.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox584.Location = New System.Drawing.Point(240, 185)
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New System.Drawing.Size(52, 18)
        Me.TextBox584.TabIndex = 729
        Me.TextBox584.Text = "     BC "
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox74.Enabled = False
        Me.TextBox74.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox74.ForeColor = System.Drawing.Color.Black
        Me.TextBox74.Location = New System.Drawing.Point(194, 198)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(52, 19)
        Me.TextBox74.TabIndex = 167
        Me.TextBox74.Text = "        "
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox76.Enabled = False
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox76.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox76.Location = New System.Drawing.Point(194, 185)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(52, 18)
        Me.TextBox76.TabIndex = 165
        Me.TextBox76.Text = "     AE "
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox75.Enabled = False
        Me.TextBox75.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox75.ForeColor = System.Drawing.Color.Black
        Me.TextBox75.Location = New System.Drawing.Point(148, 198)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(52, 19)
        Me.TextBox75.TabIndex = 166
        Me.TextBox75.Text = "        "
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox77.Enabled = False
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox77.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox77.Location = New System.Drawing.Point(148, 185)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(52, 18)
        Me.TextBox77.TabIndex = 164
        Me.TextBox77.Text = "     AD "
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox70.Enabled = False
        Me.TextBox70.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.Black
        Me.TextBox70.Location = New System.Drawing.Point(102, 198)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(52, 19)
        Me.TextBox70.TabIndex = 163
        Me.TextBox70.Text = "        "
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox71.Enabled = False
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox71.Location = New System.Drawing.Point(102, 185)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(52, 18)
        Me.TextBox71.TabIndex = 162
        Me.TextBox71.Text = "     AC "
        '
        'TextBox493
        '
        Me.TextBox493.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox493.Enabled = False
        Me.TextBox493.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox493.ForeColor = System.Drawing.Color.Black
        Me.TextBox493.Location = New System.Drawing.Point(56, 198)
        Me.TextBox493.Name = "TextBox493"
        Me.TextBox493.Size = New System.Drawing.Size(52, 19)
        Me.TextBox493.TabIndex = 638
        Me.TextBox493.Text = "        "
        Me.TextBox493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox494
        '
        Me.TextBox494.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox494.Enabled = False
        Me.TextBox494.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox494.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox494.Location = New System.Drawing.Point(56, 185)
        Me.TextBox494.Name = "TextBox494"
        Me.TextBox494.Size = New System.Drawing.Size(52, 18)
        Me.TextBox494.TabIndex = 637
        Me.TextBox494.Text = "     AВ "
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Enabled = False
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox32.Location = New System.Drawing.Point(2, 189)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(52, 18)
        Me.TextBox32.TabIndex = 127
        Me.TextBox32.Text = "     CD "
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Enabled = False
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.Black
        Me.TextBox33.Location = New System.Drawing.Point(3, 190)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(52, 18)
        Me.TextBox33.TabIndex = 126
        Me.TextBox33.Text = "        "
        '
        'TextBox495
        '
        Me.TextBox495.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox495.Enabled = False
        Me.TextBox495.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox495.ForeColor = System.Drawing.Color.Black
        Me.TextBox495.Location = New System.Drawing.Point(470, 171)
        Me.TextBox495.Name = "TextBox495"
        Me.TextBox495.Size = New System.Drawing.Size(52, 19)
        Me.TextBox495.TabIndex = 713
        Me.TextBox495.Text = "        "
        Me.TextBox495.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox496
        '
        Me.TextBox496.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox496.Enabled = False
        Me.TextBox496.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox496.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox496.Location = New System.Drawing.Point(470, 158)
        Me.TextBox496.Name = "TextBox496"
        Me.TextBox496.Size = New System.Drawing.Size(52, 18)
        Me.TextBox496.TabIndex = 712
        Me.TextBox496.Text = "     DE "
        '
        'TextBox497
        '
        Me.TextBox497.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox497.Enabled = False
        Me.TextBox497.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox497.ForeColor = System.Drawing.Color.Black
        Me.TextBox497.Location = New System.Drawing.Point(424, 171)
        Me.TextBox497.Name = "TextBox497"
        Me.TextBox497.Size = New System.Drawing.Size(52, 19)
        Me.TextBox497.TabIndex = 717
        Me.TextBox497.Text = "        "
        Me.TextBox497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox498
        '
        Me.TextBox498.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox498.Enabled = False
        Me.TextBox498.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox498.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox498.Location = New System.Drawing.Point(424, 158)
        Me.TextBox498.Name = "TextBox498"
        Me.TextBox498.Size = New System.Drawing.Size(52, 18)
        Me.TextBox498.TabIndex = 716
        Me.TextBox498.Text = "     CE "
        '
        'TextBox565
        '
        Me.TextBox565.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox565.Enabled = False
        Me.TextBox565.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox565.ForeColor = System.Drawing.Color.Black
        Me.TextBox565.Location = New System.Drawing.Point(378, 171)
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.Size = New System.Drawing.Size(52, 19)
        Me.TextBox565.TabIndex = 711
        Me.TextBox565.Text = "        "
        Me.TextBox565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox566
        '
        Me.TextBox566.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox566.Enabled = False
        Me.TextBox566.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox566.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox566.Location = New System.Drawing.Point(378, 158)
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.Size = New System.Drawing.Size(52, 18)
        Me.TextBox566.TabIndex = 710
        Me.TextBox566.Text = "     CD "
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.BackgroundImage = My.Resources.Resources.back
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.ForeColor = System.Drawing.Color.Transparent
        Me.Button28.Image = My.Resources.Resources.back
        Me.Button28.Location = New System.Drawing.Point(332, 158)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(50, 32)
        Me.Button28.TabIndex = 722
        Me.Button28.UseVisualStyleBackColor = False
        '
        'TextBox567
        '
        Me.TextBox567.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox567.Enabled = False
        Me.TextBox567.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox567.ForeColor = System.Drawing.Color.Black
        Me.TextBox567.Location = New System.Drawing.Point(286, 171)
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.Size = New System.Drawing.Size(52, 19)
        Me.TextBox567.TabIndex = 728
        Me.TextBox567.Text = "        "
        Me.TextBox567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox568
        '
        Me.TextBox568.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox568.Enabled = False
        Me.TextBox568.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox568.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox568.Location = New System.Drawing.Point(286, 158)
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.Size = New System.Drawing.Size(52, 18)
        Me.TextBox568.TabIndex = 727
        Me.TextBox568.Text = "     BD "
        '
        'TextBox569
        '
        Me.TextBox569.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox569.Enabled = False
        Me.TextBox569.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox569.ForeColor = System.Drawing.Color.Black
        Me.TextBox569.Location = New System.Drawing.Point(240, 171)
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.Size = New System.Drawing.Size(52, 19)
        Me.TextBox569.TabIndex = 726
        Me.TextBox569.Text = "        "
        Me.TextBox569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox570
        '
        Me.TextBox570.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox570.Enabled = False
        Me.TextBox570.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox570.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox570.Location = New System.Drawing.Point(240, 158)
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.Size = New System.Drawing.Size(52, 18)
        Me.TextBox570.TabIndex = 725
        Me.TextBox570.Text = "     BC "
        '
        'TextBox571
        '
        Me.TextBox571.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox571.Enabled = False
    End Sub

End Class
