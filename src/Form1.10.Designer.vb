Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.TextBox531.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox532
        '
        Me.TextBox532.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox532.Enabled = False
        Me.TextBox532.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox532.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox532.Location = New System.Drawing.Point(286, 53)
        Me.TextBox532.Name = "TextBox532"
        Me.TextBox532.Size = New System.Drawing.Size(52, 18)
        Me.TextBox532.TabIndex = 665
        Me.TextBox532.Text = "     BD "
        '
        'TextBox533
        '
        Me.TextBox533.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox533.Enabled = False
        Me.TextBox533.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox533.ForeColor = System.Drawing.Color.Black
        Me.TextBox533.Location = New System.Drawing.Point(240, 66)
        Me.TextBox533.Name = "TextBox533"
        Me.TextBox533.Size = New System.Drawing.Size(52, 19)
        Me.TextBox533.TabIndex = 664
        Me.TextBox533.Text = "        "
        Me.TextBox533.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox534
        '
        Me.TextBox534.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox534.Enabled = False
        Me.TextBox534.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox534.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox534.Location = New System.Drawing.Point(240, 53)
        Me.TextBox534.Name = "TextBox534"
        Me.TextBox534.Size = New System.Drawing.Size(52, 18)
        Me.TextBox534.TabIndex = 663
        Me.TextBox534.Text = "     BC "
        '
        'TextBox535
        '
        Me.TextBox535.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox535.Enabled = False
        Me.TextBox535.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox535.ForeColor = System.Drawing.Color.Black
        Me.TextBox535.Location = New System.Drawing.Point(194, 66)
        Me.TextBox535.Name = "TextBox535"
        Me.TextBox535.Size = New System.Drawing.Size(52, 19)
        Me.TextBox535.TabIndex = 662
        Me.TextBox535.Text = "        "
        Me.TextBox535.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox536
        '
        Me.TextBox536.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox536.Enabled = False
        Me.TextBox536.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox536.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox536.Location = New System.Drawing.Point(194, 53)
        Me.TextBox536.Name = "TextBox536"
        Me.TextBox536.Size = New System.Drawing.Size(52, 18)
        Me.TextBox536.TabIndex = 661
        Me.TextBox536.Text = "     AE "
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.back
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.ForeColor = System.Drawing.Color.Transparent
        Me.Button4.Image = My.Resources.Resources.back
        Me.Button4.Location = New System.Drawing.Point(148, 53)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 32)
        Me.Button4.TabIndex = 696
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TextBox537
        '
        Me.TextBox537.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox537.Enabled = False
        Me.TextBox537.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox537.ForeColor = System.Drawing.Color.Black
        Me.TextBox537.Location = New System.Drawing.Point(102, 66)
        Me.TextBox537.Name = "TextBox537"
        Me.TextBox537.Size = New System.Drawing.Size(52, 19)
        Me.TextBox537.TabIndex = 694
        Me.TextBox537.Text = "        "
        Me.TextBox537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox538
        '
        Me.TextBox538.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox538.Enabled = False
        Me.TextBox538.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox538.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox538.Location = New System.Drawing.Point(102, 53)
        Me.TextBox538.Name = "TextBox538"
        Me.TextBox538.Size = New System.Drawing.Size(52, 18)
        Me.TextBox538.TabIndex = 693
        Me.TextBox538.Text = "     AC "
        '
        'TextBox539
        '
        Me.TextBox539.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox539.Enabled = False
        Me.TextBox539.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox539.ForeColor = System.Drawing.Color.Black
        Me.TextBox539.Location = New System.Drawing.Point(56, 66)
        Me.TextBox539.Name = "TextBox539"
        Me.TextBox539.Size = New System.Drawing.Size(52, 19)
        Me.TextBox539.TabIndex = 692
        Me.TextBox539.Text = "        "
        Me.TextBox539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox540
        '
        Me.TextBox540.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox540.Enabled = False
        Me.TextBox540.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox540.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox540.Location = New System.Drawing.Point(56, 53)
        Me.TextBox540.Name = "TextBox540"
        Me.TextBox540.Size = New System.Drawing.Size(52, 18)
        Me.TextBox540.TabIndex = 691
        Me.TextBox540.Text = "     AВ "
        '
        'TextBox543
        '
        Me.TextBox543.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox543.Enabled = False
        Me.TextBox543.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox543.ForeColor = System.Drawing.Color.Black
        Me.TextBox543.Location = New System.Drawing.Point(470, 40)
        Me.TextBox543.Name = "TextBox543"
        Me.TextBox543.Size = New System.Drawing.Size(52, 19)
        Me.TextBox543.TabIndex = 656
        Me.TextBox543.Text = "        "
        Me.TextBox543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox544
        '
        Me.TextBox544.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox544.Enabled = False
        Me.TextBox544.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox544.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox544.Location = New System.Drawing.Point(470, 27)
        Me.TextBox544.Name = "TextBox544"
        Me.TextBox544.Size = New System.Drawing.Size(52, 18)
        Me.TextBox544.TabIndex = 655
        Me.TextBox544.Text = "     DE "
        '
        'TextBox545
        '
        Me.TextBox545.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox545.Enabled = False
        Me.TextBox545.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox545.ForeColor = System.Drawing.Color.Black
        Me.TextBox545.Location = New System.Drawing.Point(424, 40)
        Me.TextBox545.Name = "TextBox545"
        Me.TextBox545.Size = New System.Drawing.Size(52, 19)
        Me.TextBox545.TabIndex = 658
        Me.TextBox545.Text = "        "
        Me.TextBox545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox546
        '
        Me.TextBox546.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox546.Enabled = False
        Me.TextBox546.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox546.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox546.Location = New System.Drawing.Point(424, 27)
        Me.TextBox546.Name = "TextBox546"
        Me.TextBox546.Size = New System.Drawing.Size(52, 18)
        Me.TextBox546.TabIndex = 657
        Me.TextBox546.Text = "     CE "
        '
        'TextBox547
        '
        Me.TextBox547.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox547.Enabled = False
        Me.TextBox547.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox547.ForeColor = System.Drawing.Color.Black
        Me.TextBox547.Location = New System.Drawing.Point(378, 40)
        Me.TextBox547.Name = "TextBox547"
        Me.TextBox547.Size = New System.Drawing.Size(52, 19)
        Me.TextBox547.TabIndex = 654
        Me.TextBox547.Text = "        "
        Me.TextBox547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox548
        '
        Me.TextBox548.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox548.Enabled = False
        Me.TextBox548.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox548.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox548.Location = New System.Drawing.Point(378, 27)
        Me.TextBox548.Name = "TextBox548"
        Me.TextBox548.Size = New System.Drawing.Size(52, 18)
        Me.TextBox548.TabIndex = 653
        Me.TextBox548.Text = "     CD "
        '
        'TextBox549
        '
        Me.TextBox549.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox549.Enabled = False
        Me.TextBox549.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox549.ForeColor = System.Drawing.Color.Black
        Me.TextBox549.Location = New System.Drawing.Point(332, 40)
        Me.TextBox549.Name = "TextBox549"
        Me.TextBox549.Size = New System.Drawing.Size(52, 19)
        Me.TextBox549.TabIndex = 652
        Me.TextBox549.Text = "        "
        Me.TextBox549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox550
        '
        Me.TextBox550.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox550.Enabled = False
        Me.TextBox550.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox550.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox550.Location = New System.Drawing.Point(332, 27)
        Me.TextBox550.Name = "TextBox550"
        Me.TextBox550.Size = New System.Drawing.Size(52, 18)
        Me.TextBox550.TabIndex = 651
        Me.TextBox550.Text = "     BE "
        '
        'TextBox551
        '
        Me.TextBox551.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox551.Enabled = False
        Me.TextBox551.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox551.ForeColor = System.Drawing.Color.Black
        Me.TextBox551.Location = New System.Drawing.Point(286, 40)
        Me.TextBox551.Name = "TextBox551"
        Me.TextBox551.Size = New System.Drawing.Size(52, 19)
        Me.TextBox551.TabIndex = 650
        Me.TextBox551.Text = "        "
        Me.TextBox551.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox552
        '
        Me.TextBox552.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox552.Enabled = False
        Me.TextBox552.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox552.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox552.Location = New System.Drawing.Point(286, 27)
        Me.TextBox552.Name = "TextBox552"
        Me.TextBox552.Size = New System.Drawing.Size(52, 18)
        Me.TextBox552.TabIndex = 649
        Me.TextBox552.Text = "     BD "
        '
        'TextBox553
        '
        Me.TextBox553.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox553.Enabled = False
        Me.TextBox553.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox553.ForeColor = System.Drawing.Color.Black
        Me.TextBox553.Location = New System.Drawing.Point(240, 40)
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New System.Drawing.Size(52, 19)
        Me.TextBox553.TabIndex = 648
        Me.TextBox553.Text = "        "
        Me.TextBox553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox554
        '
        Me.TextBox554.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox554.Enabled = False
        Me.TextBox554.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox554.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox554.Location = New System.Drawing.Point(240, 27)
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New System.Drawing.Size(52, 18)
        Me.TextBox554.TabIndex = 647
        Me.TextBox554.Text = "     BC "
        '
        'TextBox555
        '
        Me.TextBox555.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox555.Enabled = False
        Me.TextBox555.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox555.ForeColor = System.Drawing.Color.Black
        Me.TextBox555.Location = New System.Drawing.Point(194, 40)
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New System.Drawing.Size(52, 19)
        Me.TextBox555.TabIndex = 646
        Me.TextBox555.Text = "        "
        Me.TextBox555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox556
        '
        Me.TextBox556.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox556.Enabled = False
        Me.TextBox556.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox556.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox556.Location = New System.Drawing.Point(194, 27)
        Me.TextBox556.Name = "TextBox556"
        Me.TextBox556.Size = New System.Drawing.Size(52, 18)
        Me.TextBox556.TabIndex = 644
        Me.TextBox556.Text = "     AE "
        '
        'TextBox557
        '
        Me.TextBox557.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox557.Enabled = False
        Me.TextBox557.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox557.ForeColor = System.Drawing.Color.Black
        Me.TextBox557.Location = New System.Drawing.Point(148, 40)
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.Size = New System.Drawing.Size(52, 19)
        Me.TextBox557.TabIndex = 645
        Me.TextBox557.Text = "        "
        Me.TextBox557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox558
        '
        Me.TextBox558.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox558.Enabled = False
        Me.TextBox558.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox558.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox558.Location = New System.Drawing.Point(148, 27)
        Me.TextBox558.Name = "TextBox558"
        Me.TextBox558.Size = New System.Drawing.Size(52, 18)
        Me.TextBox558.TabIndex = 643
        Me.TextBox558.Text = "     AD "
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.back
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ForeColor = System.Drawing.Color.Transparent
        Me.Button5.Image = My.Resources.Resources.back
        Me.Button5.Location = New System.Drawing.Point(102, 27)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 32)
        Me.Button5.TabIndex = 695
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox559
        '
        Me.TextBox559.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox559.Enabled = False
        Me.TextBox559.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox559.ForeColor = System.Drawing.Color.Black
        Me.TextBox559.Location = New System.Drawing.Point(56, 40)
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.Size = New System.Drawing.Size(52, 19)
        Me.TextBox559.TabIndex = 690
        Me.TextBox559.Text = "        "
        Me.TextBox559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox560
        '
        Me.TextBox560.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox560.Enabled = False
        Me.TextBox560.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox560.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox560.Location = New System.Drawing.Point(56, 27)
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.Size = New System.Drawing.Size(52, 18)
        Me.TextBox560.TabIndex = 689
        Me.TextBox560.Text = "     AВ "
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Enabled = False
        Me.TextBox40.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox40.ForeColor = System.Drawing.Color.Black
        Me.TextBox40.Location = New System.Drawing.Point(470, 14)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(52, 19)
        Me.TextBox40.TabIndex = 135
        Me.TextBox40.Text = "        "
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.Enabled = False
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox41.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox41.Location = New System.Drawing.Point(470, 1)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(52, 18)
        Me.TextBox41.TabIndex = 134
        Me.TextBox41.Text = "     DE "
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Enabled = False
        Me.TextBox42.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox42.ForeColor = System.Drawing.Color.Black
        Me.TextBox42.Location = New System.Drawing.Point(424, 14)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(52, 19)
        Me.TextBox42.TabIndex = 137
        Me.TextBox42.Text = "        "
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.Enabled = False
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox43.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox43.Location = New System.Drawing.Point(424, 1)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(52, 18)
        Me.TextBox43.TabIndex = 136
        Me.TextBox43.Text = "     CE "
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Enabled = False
        Me.TextBox38.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox38.ForeColor = System.Drawing.Color.Black
        Me.TextBox38.Location = New System.Drawing.Point(378, 14)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(52, 19)
        Me.TextBox38.TabIndex = 133
        Me.TextBox38.Text = "        "
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Enabled = False
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox39.Location = New System.Drawing.Point(378, 1)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(52, 18)
        Me.TextBox39.TabIndex = 132
        Me.TextBox39.Text = "     CD "
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.Black
        Me.TextBox20.Location = New System.Drawing.Point(332, 14)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(52, 19)
        Me.TextBox20.TabIndex = 115
        Me.TextBox20.Text = "        "
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox21.Location = New System.Drawing.Point(332, 1)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(52, 18)
        Me.TextBox21.TabIndex = 114
        Me.TextBox21.Text = "     BE "
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Enabled = False
        Me.TextBox16.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.Black
        Me.TextBox16.Location = New System.Drawing.Point(286, 14)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(52, 19)
        Me.TextBox16.TabIndex = 113
        Me.TextBox16.Text = "        "
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox19.Location = New System.Drawing.Point(286, 1)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(52, 18)
        Me.TextBox19.TabIndex = 112
        Me.TextBox19.Text = "     BD "
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Enabled = False
        Me.TextBox14.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.Black
        Me.TextBox14.Location = New System.Drawing.Point(240, 14)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(52, 19)
        Me.TextBox14.TabIndex = 111
        Me.TextBox14.Text = "        "
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Enabled = False
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox15.Location = New System.Drawing.Point(240, 1)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(52, 18)
        Me.TextBox15.TabIndex = 110
        Me.TextBox15.Text = "     BC "
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Enabled = False
        Me.TextBox9.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(194, 14)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(52, 19)
        Me.TextBox9.TabIndex = 109
        Me.TextBox9.Text = "        "
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox18.Location = New System.Drawing.Point(194, 1)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(52, 18)
        Me.TextBox18.TabIndex = 106
        Me.TextBox18.Text = "     AE "
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(148, 14)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(52, 19)
        Me.TextBox8.TabIndex = 108
        Me.TextBox8.Text = "        "
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox17.Location = New System.Drawing.Point(148, 1)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(52, 18)
        Me.TextBox17.TabIndex = 105
        Me.TextBox17.Text = "     AD "
        '
        'TextBox521
        '
        Me.TextBox521.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox521.Enabled = False
        Me.TextBox521.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox521.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox521.Location = New System.Drawing.Point(2, 83)
        Me.TextBox521.Name = "TextBox521"
        Me.TextBox521.Size = New System.Drawing.Size(52, 18)
        Me.TextBox521.TabIndex = 676
        Me.TextBox521.Text = "     AЕ "
        '
        'TextBox522
        '
        Me.TextBox522.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox522.Enabled = False
        Me.TextBox522.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox522.ForeColor = System.Drawing.Color.Black
        Me.TextBox522.Location = New System.Drawing.Point(3, 84)
        Me.TextBox522.Name = "TextBox522"
        Me.TextBox522.Size = New System.Drawing.Size(52, 18)
        Me.TextBox522.TabIndex = 675
        Me.TextBox522.Text = "        "
        '
        'TextBox541
        '
        Me.TextBox541.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox541.Enabled = False
        Me.TextBox541.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox541.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox541.Location = New System.Drawing.Point(2, 57)
        Me.TextBox541.Name = "TextBox541"
        Me.TextBox541.Size = New System.Drawing.Size(52, 18)
        Me.TextBox541.TabIndex = 660
        Me.TextBox541.Text = "     AD "
        '
        'TextBox542
        '
        Me.TextBox542.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox542.Enabled = False
        Me.TextBox542.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox542.ForeColor = System.Drawing.Color.Black
        Me.TextBox542.Location = New System.Drawing.Point(3, 58)
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Size = New System.Drawing.Size(52, 18)
        Me.TextBox542.TabIndex = 659
        Me.TextBox542.Text = "        "
        '
        'TextBox561
        '
        Me.TextBox561.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox561.Enabled = False
        Me.TextBox561.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox561.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox561.Location = New System.Drawing.Point(2, 31)
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.Size = New System.Drawing.Size(52, 18)
        Me.TextBox561.TabIndex = 642
        Me.TextBox561.Text = "     AC "
        '
        'TextBox562
        '
        Me.TextBox562.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox562.Enabled = False
        Me.TextBox562.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox562.ForeColor = System.Drawing.Color.Black
        Me.TextBox562.Location = New System.Drawing.Point(3, 32)
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.Size = New System.Drawing.Size(52, 18)
        Me.TextBox562.TabIndex = 641
        Me.TextBox562.Text = "        "
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(102, 14)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(52, 19)
        Me.TextBox7.TabIndex = 107
        Me.TextBox7.Text = "        "
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.ForestGreen
        Me.TextBox10.Location = New System.Drawing.Point(102, 1)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(52, 18)
        Me.TextBox10.TabIndex = 104
        Me.TextBox10.Text = "     AC "
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = My.Resources.Resources.back
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.Transparent
        Me.Button2.Image = My.Resources.Resources.back
        Me.Button2.Location = New System.Drawing.Point(56, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 27)
        Me.Button2.TabIndex = 486
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox80.Enabled = False
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox80.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox80.Location = New System.Drawing.Point(2, 242)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(52, 18)
        Me.TextBox80.TabIndex = 171
        Me.TextBox80.Text = "     DE "
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox81.Enabled = False
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox81.ForeColor = System.Drawing.Color.Black
        Me.TextBox81.Location = New System.Drawing.Point(3, 243)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(52, 18)
        Me.TextBox81.TabIndex = 170
        Me.TextBox81.Text = "        "
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Enabled = False
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox46.Location = New System.Drawing.Point(2, 136)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(52, 18)
        Me.TextBox46.TabIndex = 141
        Me.TextBox46.Text = "     BD "
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Enabled = False
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox47.ForeColor = System.Drawing.Color.Black
        Me.TextBox47.Location = New System.Drawing.Point(3, 137)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(52, 18)
        Me.TextBox47.TabIndex = 140
        Me.TextBox47.Text = "        "
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox22.Location = New System.Drawing.Point(2, 109)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(52, 18)
        Me.TextBox22.TabIndex = 117
        Me.TextBox22.Text = "     BC "
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Enabled = False
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.Location = New System.Drawing.Point(3, 110)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(52, 18)
        Me.TextBox23.TabIndex = 116
        Me.TextBox23.Text = "        "
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.OliveDrab
        Me.TextBox6.Location = New System.Drawing.Point(2, 6)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(52, 18)
        Me.TextBox6.TabIndex = 103
        Me.TextBox6.Text = "     AB "
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Enabled = False
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox13.ForeColor = System.Drawing.Color.Black
        Me.TextBox13.Location = New System.Drawing.Point(3, 7)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(52, 18)
        Me.TextBox13.TabIndex = 102
        Me.TextBox13.Text = "        "
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.back
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(525, 272)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Прогноз F, G, H"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackgroundImage = My.Resources.Resources.back
        Me.GroupBox12.Controls.Add(Me.Label45)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker23)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker24)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker25)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker26)
        Me.GroupBox12.Controls.Add(Me.TextBox614)
        Me.GroupBox12.Controls.Add(Me.Label54)
        Me.GroupBox12.Controls.Add(Me.Label55)
        Me.GroupBox12.Controls.Add(Me.TextBox615)
        Me.GroupBox12.Controls.Add(Me.Label56)
        Me.GroupBox12.Controls.Add(Me.TextBox616)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker27)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker28)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox12.Enabled = False
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(8, 151)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(505, 72)
        Me.GroupBox12.TabIndex = 99
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Прогноз точки H"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.Location = New System.Drawing.Point(64, 45)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 12)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Цена:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(322, 45)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 12)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "до:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(160, 44)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 12)
        Me.Label47.TabIndex = 45
        Me.Label47.Text = "от:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(342, 38)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 43
        Me.Label48.Text = "Дата:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.Location = New System.Drawing.Point(342, 54)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 12)
        Me.Label49.TabIndex = 44
        Me.Label49.Text = "Время:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.Location = New System.Drawing.Point(178, 37)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 41
        Me.Label50.Text = "Дата:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.Location = New System.Drawing.Point(178, 53)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 12)
        Me.Label51.TabIndex = 42
        Me.Label51.Text = "Время:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.Location = New System.Drawing.Point(73, 14)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 12)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "Дата:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.Location = New System.Drawing.Point(216, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 12)
        Me.Label53.TabIndex = 40
        Me.Label53.Text = "Время:"
        '
        'DateTimePicker23
        '
        Me.DateTimePicker23.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker23.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker23.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker23.Location = New System.Drawing.Point(376, 51)
        Me.DateTimePicker23.Name = "DateTimePicker23"
        Me.DateTimePicker23.ShowUpDown = True
        Me.DateTimePicker23.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker23.TabIndex = 38
        Me.DateTimePicker23.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker24
        '
        Me.DateTimePicker24.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker24.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker24.Location = New System.Drawing.Point(376, 34)
        Me.DateTimePicker24.Name = "DateTimePicker24"
        Me.DateTimePicker24.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker24.TabIndex = 37
        Me.DateTimePicker24.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'DateTimePicker25
        '
        Me.DateTimePicker25.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker25.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker25.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker25.Location = New System.Drawing.Point(215, 50)
        Me.DateTimePicker25.Name = "DateTimePicker25"
        Me.DateTimePicker25.ShowUpDown = True
        Me.DateTimePicker25.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker25.TabIndex = 36
        Me.DateTimePicker25.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker26
        '
        Me.DateTimePicker26.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker26.CalendarTitleForeColor = System.Drawing.Color.Red
    End Sub

End Class
