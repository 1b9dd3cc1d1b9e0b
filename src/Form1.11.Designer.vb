Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'DateTimePicker26
        '
        Me.DateTimePicker26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker26.Location = New System.Drawing.Point(215, 33)
        Me.DateTimePicker26.Name = "DateTimePicker26"
        Me.DateTimePicker26.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker26.TabIndex = 35
        Me.DateTimePicker26.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'TextBox614
        '
        Me.TextBox614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox614.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox614.ForeColor = System.Drawing.Color.Red
        Me.TextBox614.Location = New System.Drawing.Point(98, 42)
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.Size = New System.Drawing.Size(56, 18)
        Me.TextBox614.TabIndex = 34
        Me.TextBox614.Text = "1.00000"
        Me.TextBox614.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(7, 43)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 12)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "По цене:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(430, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(21, 12)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "до:"
        '
        'TextBox615
        '
        Me.TextBox615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox615.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox615.ForeColor = System.Drawing.Color.Red
        Me.TextBox615.Location = New System.Drawing.Point(452, 13)
        Me.TextBox615.Name = "TextBox615"
        Me.TextBox615.Size = New System.Drawing.Size(46, 18)
        Me.TextBox615.TabIndex = 31
        Me.TextBox615.Text = "1.00000"
        Me.TextBox615.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(359, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 12)
        Me.Label56.TabIndex = 30
        Me.Label56.Text = "от:"
        '
        'TextBox616
        '
        Me.TextBox616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox616.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox616.ForeColor = System.Drawing.Color.Red
        Me.TextBox616.Location = New System.Drawing.Point(379, 13)
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.Size = New System.Drawing.Size(46, 18)
        Me.TextBox616.TabIndex = 29
        Me.TextBox616.Text = "1.00000"
        Me.TextBox616.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker27
        '
        Me.DateTimePicker27.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker27.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker27.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker27.Location = New System.Drawing.Point(250, 12)
        Me.DateTimePicker27.Name = "DateTimePicker27"
        Me.DateTimePicker27.ShowUpDown = True
        Me.DateTimePicker27.Size = New System.Drawing.Size(103, 18)
        Me.DateTimePicker27.TabIndex = 28
        Me.DateTimePicker27.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker28
        '
        Me.DateTimePicker28.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker28.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker28.Location = New System.Drawing.Point(107, 12)
        Me.DateTimePicker28.Name = "DateTimePicker28"
        Me.DateTimePicker28.Size = New System.Drawing.Size(103, 18)
        Me.DateTimePicker28.TabIndex = 27
        Me.DateTimePicker28.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(7, 14)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(69, 12)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "По времени:"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 14)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(499, 55)
        Me.ShapeContainer3.TabIndex = 48
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.SystemColors.Info
        Me.LineShape3.Name = "LineShape2"
        Me.LineShape3.X1 = -1
        Me.LineShape3.X2 = 500
        Me.LineShape3.Y1 = 17
        Me.LineShape3.Y2 = 17
        '
        'GroupBox8
        '
        Me.GroupBox8.BackgroundImage = My.Resources.Resources.back
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker17)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker18)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker19)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker20)
        Me.GroupBox8.Controls.Add(Me.TextBox611)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.TextBox612)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.TextBox613)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker21)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker22)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(8, 78)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(505, 72)
        Me.GroupBox8.TabIndex = 98
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Прогноз точки G"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(64, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 12)
        Me.Label32.TabIndex = 47
        Me.Label32.Text = "Цена:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(322, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 12)
        Me.Label33.TabIndex = 46
        Me.Label33.Text = "до:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(160, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 12)
        Me.Label34.TabIndex = 45
        Me.Label34.Text = "от:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.Location = New System.Drawing.Point(342, 38)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "Дата:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.Location = New System.Drawing.Point(342, 54)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 12)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "Время:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(178, 37)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 12)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "Дата:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(178, 53)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 12)
        Me.Label38.TabIndex = 42
        Me.Label38.Text = "Время:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(73, 14)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 12)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "Дата:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.Location = New System.Drawing.Point(216, 14)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 12)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "Время:"
        '
        'DateTimePicker17
        '
        Me.DateTimePicker17.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker17.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker17.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker17.Location = New System.Drawing.Point(376, 51)
        Me.DateTimePicker17.Name = "DateTimePicker17"
        Me.DateTimePicker17.ShowUpDown = True
        Me.DateTimePicker17.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker17.TabIndex = 38
        Me.DateTimePicker17.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker18
        '
        Me.DateTimePicker18.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker18.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker18.Location = New System.Drawing.Point(376, 34)
        Me.DateTimePicker18.Name = "DateTimePicker18"
        Me.DateTimePicker18.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker18.TabIndex = 37
        Me.DateTimePicker18.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'DateTimePicker19
        '
        Me.DateTimePicker19.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker19.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker19.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker19.Location = New System.Drawing.Point(215, 50)
        Me.DateTimePicker19.Name = "DateTimePicker19"
        Me.DateTimePicker19.ShowUpDown = True
        Me.DateTimePicker19.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker19.TabIndex = 36
        Me.DateTimePicker19.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker20
        '
        Me.DateTimePicker20.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker20.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker20.Location = New System.Drawing.Point(215, 33)
        Me.DateTimePicker20.Name = "DateTimePicker20"
        Me.DateTimePicker20.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker20.TabIndex = 35
        Me.DateTimePicker20.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'TextBox611
        '
        Me.TextBox611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox611.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox611.ForeColor = System.Drawing.Color.Red
        Me.TextBox611.Location = New System.Drawing.Point(98, 42)
        Me.TextBox611.Name = "TextBox611"
        Me.TextBox611.Size = New System.Drawing.Size(56, 18)
        Me.TextBox611.TabIndex = 34
        Me.TextBox611.Text = "1.00000"
        Me.TextBox611.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(7, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 12)
        Me.Label41.TabIndex = 33
        Me.Label41.Text = "По цене:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(430, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 12)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = "до:"
        '
        'TextBox612
        '
        Me.TextBox612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox612.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox612.ForeColor = System.Drawing.Color.Red
        Me.TextBox612.Location = New System.Drawing.Point(452, 13)
        Me.TextBox612.Name = "TextBox612"
        Me.TextBox612.Size = New System.Drawing.Size(46, 18)
        Me.TextBox612.TabIndex = 31
        Me.TextBox612.Text = "1.00000"
        Me.TextBox612.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(359, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(20, 12)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "от:"
        '
        'TextBox613
        '
        Me.TextBox613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox613.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox613.ForeColor = System.Drawing.Color.Red
        Me.TextBox613.Location = New System.Drawing.Point(379, 13)
        Me.TextBox613.Name = "TextBox613"
        Me.TextBox613.Size = New System.Drawing.Size(46, 18)
        Me.TextBox613.TabIndex = 29
        Me.TextBox613.Text = "1.00000"
        Me.TextBox613.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker21
        '
        Me.DateTimePicker21.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker21.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker21.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker21.Location = New System.Drawing.Point(250, 12)
        Me.DateTimePicker21.Name = "DateTimePicker21"
        Me.DateTimePicker21.ShowUpDown = True
        Me.DateTimePicker21.Size = New System.Drawing.Size(103, 18)
        Me.DateTimePicker21.TabIndex = 28
        Me.DateTimePicker21.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker22
        '
        Me.DateTimePicker22.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker22.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker22.Location = New System.Drawing.Point(107, 12)
        Me.DateTimePicker22.Name = "DateTimePicker22"
        Me.DateTimePicker22.Size = New System.Drawing.Size(103, 18)
        Me.DateTimePicker22.TabIndex = 27
        Me.DateTimePicker22.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(7, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(69, 12)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "По времени:"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 14)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(499, 55)
        Me.ShapeContainer2.TabIndex = 48
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.Info
        Me.LineShape1.Name = "LineShape2"
        Me.LineShape1.X1 = -1
        Me.LineShape1.X2 = 500
        Me.LineShape1.Y1 = 17
        Me.LineShape1.Y2 = 17
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(5, 136)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(125, 16)
        Me.CheckBox5.TabIndex = 33
        Me.CheckBox5.Text = "Поиск новых паттернов"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(3, 14)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape5, Me.LineShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(147, 138)
        Me.ShapeContainer4.TabIndex = 34
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 1
        Me.LineShape4.X2 = 150
        Me.LineShape4.Y1 = 100
        Me.LineShape4.Y2 = 100
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = -1
        Me.LineShape5.X2 = 148
        Me.LineShape5.Y1 = 57
        Me.LineShape5.Y2 = 57
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = -1
        Me.LineShape6.X2 = 148
        Me.LineShape6.Y1 = 34
        Me.LineShape6.Y2 = 34
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackgroundImage = My.Resources.Resources.back
        Me.ClientSize = New System.Drawing.Size(696, 614)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Калькулятор Price & Time & Vector. ver_2.05.    Тестовая версия для темы: ""Из" & _
            "учаем Ганна"".     Форум: http://elliottwave.ru/"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
