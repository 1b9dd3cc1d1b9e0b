Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox5.Size = New System.Drawing.Size(112, 18)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Text = "1.06019"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(2, 566)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(154, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Рассчитать значения..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DateTimePicker7)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.DateTimePicker8)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBox4)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(4, 215)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(153, 67)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Точка D"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker7.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker7.Location = New System.Drawing.Point(36, 28)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.ShowUpDown = True
        Me.DateTimePicker7.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker7.TabIndex = 26
        Me.DateTimePicker7.Value = New Date(2010, 5, 20, 14, 4, 0, 0)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Дата:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 12)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Цена:"
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker8.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker8.Location = New System.Drawing.Point(36, 10)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker8.TabIndex = 0
        Me.DateTimePicker8.Value = New Date(2010, 4, 19, 15, 30, 0, 0)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Время:"
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Red
        Me.TextBox4.Location = New System.Drawing.Point(36, 46)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(112, 18)
        Me.TextBox4.TabIndex = 5
        Me.TextBox4.Text = "1.06892"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker5)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.TextBox3)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(4, 147)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(153, 67)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Точка С"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker4.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker4.Location = New System.Drawing.Point(36, 28)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.ShowUpDown = True
        Me.DateTimePicker4.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker4.TabIndex = 26
        Me.DateTimePicker4.Value = New Date(2010, 5, 20, 17, 30, 0, 0)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Дата:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 12)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Цена:"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker5.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker5.Location = New System.Drawing.Point(36, 10)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker5.TabIndex = 0
        Me.DateTimePicker5.Value = New Date(2010, 4, 14, 15, 30, 0, 0)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Время:"
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Red
        Me.TextBox3.Location = New System.Drawing.Point(36, 46)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(112, 18)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Text = "1.05016"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(4, 79)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(153, 67)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Точка В"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker2.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(36, 28)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker2.TabIndex = 26
        Me.DateTimePicker2.Value = New Date(2010, 5, 20, 10, 17, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Дата:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 12)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Цена:"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker3.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker3.Location = New System.Drawing.Point(36, 10)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker3.TabIndex = 0
        Me.DateTimePicker3.Value = New Date(2010, 4, 8, 15, 30, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 12)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Время:"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(35, 46)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(112, 18)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "1.07851"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DateTimePicker6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(153, 67)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Точка А"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker6.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker6.Location = New System.Drawing.Point(36, 28)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.ShowUpDown = True
        Me.DateTimePicker6.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker6.TabIndex = 26
        Me.DateTimePicker6.Value = New Date(2010, 5, 20, 15, 58, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Дата:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 12)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Цена:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(36, 10)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(112, 18)
        Me.DateTimePicker1.TabIndex = 0
        Me.DateTimePicker1.Value = New Date(2010, 4, 5, 15, 30, 0, 0)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Время:"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(36, 46)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(112, 18)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = "1.05836"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = My.Resources.Resources.back
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(160, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 296)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "График зависимостей"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(4, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(529, 280)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackgroundImage = My.Resources.Resources.back
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.DateTimePicker15)
        Me.GroupBox11.Controls.Add(Me.DateTimePicker16)
        Me.GroupBox11.Controls.Add(Me.DateTimePicker13)
        Me.GroupBox11.Controls.Add(Me.DateTimePicker14)
        Me.GroupBox11.Controls.Add(Me.TextBox122)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.TextBox53)
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.TextBox52)
        Me.GroupBox11.Controls.Add(Me.DateTimePicker11)
        Me.GroupBox11.Controls.Add(Me.DateTimePicker12)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox11.Enabled = False
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(505, 72)
        Me.GroupBox11.TabIndex = 97
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Прогноз точки F"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(64, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 12)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "Цена:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(322, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 12)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "до:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(160, 44)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 12)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "от:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(342, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "Дата:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(342, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 12)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "Время:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.Location = New System.Drawing.Point(178, 37)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 12)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "Дата:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(178, 53)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 12)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Время:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(73, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "Дата:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(216, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 12)
        Me.Label24.TabIndex = 40
        Me.Label24.Text = "Время:"
        '
        'DateTimePicker15
        '
        Me.DateTimePicker15.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker15.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker15.Location = New System.Drawing.Point(376, 51)
        Me.DateTimePicker15.Name = "DateTimePicker15"
        Me.DateTimePicker15.ShowUpDown = True
        Me.DateTimePicker15.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker15.TabIndex = 38
        Me.DateTimePicker15.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker16
        '
        Me.DateTimePicker16.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker16.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker16.Location = New System.Drawing.Point(376, 34)
        Me.DateTimePicker16.Name = "DateTimePicker16"
        Me.DateTimePicker16.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker16.TabIndex = 37
        Me.DateTimePicker16.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'DateTimePicker13
        '
        Me.DateTimePicker13.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker13.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker13.Location = New System.Drawing.Point(215, 50)
        Me.DateTimePicker13.Name = "DateTimePicker13"
        Me.DateTimePicker13.ShowUpDown = True
        Me.DateTimePicker13.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker13.TabIndex = 36
        Me.DateTimePicker13.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker14
        '
        Me.DateTimePicker14.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker14.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker14.Location = New System.Drawing.Point(215, 33)
        Me.DateTimePicker14.Name = "DateTimePicker14"
        Me.DateTimePicker14.Size = New System.Drawing.Size(106, 18)
        Me.DateTimePicker14.TabIndex = 35
        Me.DateTimePicker14.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'TextBox122
        '
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox122.ForeColor = System.Drawing.Color.Red
        Me.TextBox122.Location = New System.Drawing.Point(98, 42)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(56, 18)
        Me.TextBox122.TabIndex = 34
        Me.TextBox122.Text = "1.00000"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(7, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 12)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "По цене:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(430, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 12)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "до:"
        '
        'TextBox53
        '
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.Red
        Me.TextBox53.Location = New System.Drawing.Point(452, 13)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(46, 18)
        Me.TextBox53.TabIndex = 31
        Me.TextBox53.Text = "1.00000"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(359, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 12)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "от:"
        '
        'TextBox52
        '
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox52.ForeColor = System.Drawing.Color.Red
        Me.TextBox52.Location = New System.Drawing.Point(379, 13)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(46, 18)
        Me.TextBox52.TabIndex = 29
        Me.TextBox52.Text = "1.00000"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker11.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker11.Location = New System.Drawing.Point(250, 12)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.DateTimePicker11.ShowUpDown = True
        Me.DateTimePicker11.Size = New System.Drawing.Size(103, 18)
        Me.DateTimePicker11.TabIndex = 28
        Me.DateTimePicker11.Value = New Date(2010, 5, 20, 0, 0, 0, 0)
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.CalendarForeColor = System.Drawing.Color.Red
        Me.DateTimePicker12.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.DateTimePicker12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DateTimePicker12.Location = New System.Drawing.Point(107, 12)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.DateTimePicker12.Size = New System.Drawing.Size(103, 18)
        Me.DateTimePicker12.TabIndex = 27
        Me.DateTimePicker12.Value = New Date(2010, 1, 1, 15, 30, 0, 0)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(7, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "По времени:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 14)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(499, 55)
        Me.ShapeContainer1.TabIndex = 48
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.Info
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -1
        Me.LineShape2.X2 = 500
        Me.LineShape2.Y1 = 17
        Me.LineShape2.Y2 = 17
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.back
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 592)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(696, 22)
        Me.StatusStrip1.TabIndex = 17
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackgroundImage = My.Resources.Resources.back
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources.back
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "- © telvidex - 2010 -"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackgroundImage = My.Resources.Resources.back
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Firebrick
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel2.Text = "  "
        '
        'Timer1
        '
        Me.Timer1.Interval = 150
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(163, 296)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(533, 298)
        Me.TabControl1.TabIndex = 100
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = My.Resources.Resources.back
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.TextBox305)
        Me.TabPage1.Controls.Add(Me.TextBox306)
        Me.TabPage1.Controls.Add(Me.TextBox96)
        Me.TabPage1.Controls.Add(Me.TextBox97)
        Me.TabPage1.Controls.Add(Me.TextBox297)
        Me.TabPage1.Controls.Add(Me.TextBox298)
        Me.TabPage1.Controls.Add(Me.TextBox92)
        Me.TabPage1.Controls.Add(Me.TextBox93)
        Me.TabPage1.Controls.Add(Me.TextBox90)
        Me.TabPage1.Controls.Add(Me.TextBox91)
        Me.TabPage1.Controls.Add(Me.TextBox102)
        Me.TabPage1.Controls.Add(Me.TextBox103)
        Me.TabPage1.Controls.Add(Me.Button18)
        Me.TabPage1.Controls.Add(Me.TextBox104)
        Me.TabPage1.Controls.Add(Me.TextBox105)
        Me.TabPage1.Controls.Add(Me.TextBox301)
        Me.TabPage1.Controls.Add(Me.TextBox302)
        Me.TabPage1.Controls.Add(Me.TextBox98)
        Me.TabPage1.Controls.Add(Me.TextBox99)
        Me.TabPage1.Controls.Add(Me.TextBox94)
        Me.TabPage1.Controls.Add(Me.TextBox95)
        Me.TabPage1.Controls.Add(Me.TextBox369)
        Me.TabPage1.Controls.Add(Me.TextBox370)
        Me.TabPage1.Controls.Add(Me.TextBox361)
        Me.TabPage1.Controls.Add(Me.TextBox362)
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.TextBox303)
        Me.TabPage1.Controls.Add(Me.TextBox304)
        Me.TabPage1.Controls.Add(Me.TextBox106)
        Me.TabPage1.Controls.Add(Me.TextBox107)
        Me.TabPage1.Controls.Add(Me.TextBox100)
        Me.TabPage1.Controls.Add(Me.TextBox101)
        Me.TabPage1.Controls.Add(Me.TextBox125)
        Me.TabPage1.Controls.Add(Me.TextBox126)
        Me.TabPage1.Controls.Add(Me.TextBox317)
        Me.TabPage1.Controls.Add(Me.TextBox318)
        Me.TabPage1.Controls.Add(Me.TextBox127)
        Me.TabPage1.Controls.Add(Me.TextBox128)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(Me.TextBox129)
        Me.TabPage1.Controls.Add(Me.TextBox130)
        Me.TabPage1.Controls.Add(Me.TextBox123)
        Me.TabPage1.Controls.Add(Me.TextBox124)
        Me.TabPage1.Controls.Add(Me.TextBox365)
        Me.TabPage1.Controls.Add(Me.TextBox366)
        Me.TabPage1.Controls.Add(Me.TextBox357)
        Me.TabPage1.Controls.Add(Me.TextBox358)
        Me.TabPage1.Controls.Add(Me.TextBox351)
        Me.TabPage1.Controls.Add(Me.TextBox352)
        Me.TabPage1.Controls.Add(Me.TextBox347)
        Me.TabPage1.Controls.Add(Me.TextBox348)
        Me.TabPage1.Controls.Add(Me.Button15)
        Me.TabPage1.Controls.Add(Me.TextBox131)
        Me.TabPage1.Controls.Add(Me.TextBox132)
        Me.TabPage1.Controls.Add(Me.TextBox367)
        Me.TabPage1.Controls.Add(Me.TextBox368)
        Me.TabPage1.Controls.Add(Me.TextBox359)
        Me.TabPage1.Controls.Add(Me.TextBox360)
        Me.TabPage1.Controls.Add(Me.TextBox353)
        Me.TabPage1.Controls.Add(Me.TextBox354)
        Me.TabPage1.Controls.Add(Me.TextBox345)
        Me.TabPage1.Controls.Add(Me.TextBox346)
        Me.TabPage1.Controls.Add(Me.TextBox341)
        Me.TabPage1.Controls.Add(Me.TextBox342)
        Me.TabPage1.Controls.Add(Me.TextBox133)
        Me.TabPage1.Controls.Add(Me.TextBox134)
        Me.TabPage1.Controls.Add(Me.TextBox141)
        Me.TabPage1.Controls.Add(Me.TextBox142)
        Me.TabPage1.Controls.Add(Me.TextBox149)
        Me.TabPage1.Controls.Add(Me.TextBox150)
        Me.TabPage1.Controls.Add(Me.TextBox363)
        Me.TabPage1.Controls.Add(Me.TextBox364)
        Me.TabPage1.Controls.Add(Me.TextBox319)
        Me.TabPage1.Controls.Add(Me.TextBox320)
        Me.TabPage1.Controls.Add(Me.TextBox321)
        Me.TabPage1.Controls.Add(Me.TextBox322)
        Me.TabPage1.Controls.Add(Me.TextBox323)
        Me.TabPage1.Controls.Add(Me.TextBox324)
        Me.TabPage1.Controls.Add(Me.TextBox355)
        Me.TabPage1.Controls.Add(Me.TextBox356)
        Me.TabPage1.Controls.Add(Me.TextBox135)
        Me.TabPage1.Controls.Add(Me.TextBox136)
        Me.TabPage1.Controls.Add(Me.TextBox143)
        Me.TabPage1.Controls.Add(Me.TextBox144)
        Me.TabPage1.Controls.Add(Me.TextBox151)
        Me.TabPage1.Controls.Add(Me.TextBox152)
        Me.TabPage1.Controls.Add(Me.TextBox307)
        Me.TabPage1.Controls.Add(Me.TextBox308)
        Me.TabPage1.Controls.Add(Me.TextBox309)
        Me.TabPage1.Controls.Add(Me.TextBox310)
        Me.TabPage1.Controls.Add(Me.TextBox349)
        Me.TabPage1.Controls.Add(Me.TextBox350)
        Me.TabPage1.Controls.Add(Me.TextBox311)
        Me.TabPage1.Controls.Add(Me.TextBox312)
        Me.TabPage1.Controls.Add(Me.TextBox343)
        Me.TabPage1.Controls.Add(Me.TextBox344)
        Me.TabPage1.Controls.Add(Me.TextBox137)
        Me.TabPage1.Controls.Add(Me.TextBox138)
        Me.TabPage1.Controls.Add(Me.TextBox145)
        Me.TabPage1.Controls.Add(Me.TextBox146)
        Me.TabPage1.Controls.Add(Me.TextBox153)
        Me.TabPage1.Controls.Add(Me.TextBox154)
        Me.TabPage1.Controls.Add(Me.TextBox339)
        Me.TabPage1.Controls.Add(Me.TextBox340)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.TextBox139)
        Me.TabPage1.Controls.Add(Me.TextBox140)
        Me.TabPage1.Controls.Add(Me.TextBox147)
        Me.TabPage1.Controls.Add(Me.TextBox155)
        Me.TabPage1.Controls.Add(Me.TextBox148)
        Me.TabPage1.Controls.Add(Me.TextBox156)
        Me.TabPage1.Controls.Add(Me.TextBox337)
        Me.TabPage1.Controls.Add(Me.TextBox338)
        Me.TabPage1.Controls.Add(Me.TextBox283)
        Me.TabPage1.Controls.Add(Me.TextBox284)
        Me.TabPage1.Controls.Add(Me.TextBox287)
        Me.TabPage1.Controls.Add(Me.TextBox288)
        Me.TabPage1.Controls.Add(Me.TextBox289)
        Me.TabPage1.Controls.Add(Me.TextBox290)
        Me.TabPage1.Controls.Add(Me.TextBox291)
        Me.TabPage1.Controls.Add(Me.TextBox292)
        Me.TabPage1.Controls.Add(Me.TextBox293)
        Me.TabPage1.Controls.Add(Me.TextBox294)
        Me.TabPage1.Controls.Add(Me.TextBox295)
        Me.TabPage1.Controls.Add(Me.TextBox296)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.TextBox335)
        Me.TabPage1.Controls.Add(Me.TextBox336)
        Me.TabPage1.Controls.Add(Me.TextBox331)
        Me.TabPage1.Controls.Add(Me.TextBox332)
        Me.TabPage1.Controls.Add(Me.TextBox333)
        Me.TabPage1.Controls.Add(Me.TextBox334)
        Me.TabPage1.Controls.Add(Me.TextBox265)
        Me.TabPage1.Controls.Add(Me.TextBox268)
        Me.TabPage1.Controls.Add(Me.TextBox271)
        Me.TabPage1.Controls.Add(Me.TextBox272)
        Me.TabPage1.Controls.Add(Me.TextBox273)
        Me.TabPage1.Controls.Add(Me.TextBox274)
        Me.TabPage1.Controls.Add(Me.TextBox275)
        Me.TabPage1.Controls.Add(Me.TextBox276)
        Me.TabPage1.Controls.Add(Me.TextBox277)
        Me.TabPage1.Controls.Add(Me.TextBox278)
        Me.TabPage1.Controls.Add(Me.TextBox279)
        Me.TabPage1.Controls.Add(Me.TextBox280)
        Me.TabPage1.Controls.Add(Me.TextBox281)
        Me.TabPage1.Controls.Add(Me.TextBox282)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.TextBox329)
        Me.TabPage1.Controls.Add(Me.TextBox330)
        Me.TabPage1.Controls.Add(Me.TextBox110)
        Me.TabPage1.Controls.Add(Me.TextBox111)
        Me.TabPage1.Controls.Add(Me.TextBox108)
        Me.TabPage1.Controls.Add(Me.TextBox109)
        Me.TabPage1.Controls.Add(Me.TextBox112)
        Me.TabPage1.Controls.Add(Me.TextBox113)
        Me.TabPage1.Controls.Add(Me.TextBox114)
        Me.TabPage1.Controls.Add(Me.TextBox115)
        Me.TabPage1.Controls.Add(Me.TextBox116)
        Me.TabPage1.Controls.Add(Me.TextBox117)
        Me.TabPage1.Controls.Add(Me.TextBox118)
        Me.TabPage1.Controls.Add(Me.TextBox119)
        Me.TabPage1.Controls.Add(Me.TextBox120)
        Me.TabPage1.Controls.Add(Me.TextBox266)
        Me.TabPage1.Controls.Add(Me.TextBox121)
        Me.TabPage1.Controls.Add(Me.TextBox267)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.TextBox163)
        Me.TabPage1.Controls.Add(Me.TextBox161)
        Me.TabPage1.Controls.Add(Me.TextBox165)
        Me.TabPage1.Controls.Add(Me.TextBox171)
        Me.TabPage1.Controls.Add(Me.TextBox173)
        Me.TabPage1.Controls.Add(Me.TextBox175)
        Me.TabPage1.Controls.Add(Me.TextBox177)
        Me.TabPage1.Controls.Add(Me.TextBox178)
        Me.TabPage1.Controls.Add(Me.TextBox179)
        Me.TabPage1.Controls.Add(Me.TextBox164)
        Me.TabPage1.Controls.Add(Me.TextBox327)
        Me.TabPage1.Controls.Add(Me.TextBox328)
        Me.TabPage1.Controls.Add(Me.TextBox315)
        Me.TabPage1.Controls.Add(Me.TextBox316)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.TextBox157)
        Me.TabPage1.Controls.Add(Me.TextBox158)
        Me.TabPage1.Controls.Add(Me.TextBox325)
        Me.TabPage1.Controls.Add(Me.TextBox326)
        Me.TabPage1.Controls.Add(Me.TextBox167)
        Me.TabPage1.Controls.Add(Me.TextBox168)
        Me.TabPage1.Controls.Add(Me.TextBox313)
        Me.TabPage1.Controls.Add(Me.TextBox314)
        Me.TabPage1.Controls.Add(Me.TextBox159)
        Me.TabPage1.Controls.Add(Me.TextBox160)
        Me.TabPage1.Controls.Add(Me.TextBox299)
        Me.TabPage1.Controls.Add(Me.TextBox300)
        Me.TabPage1.Controls.Add(Me.TextBox285)
        Me.TabPage1.Controls.Add(Me.TextBox286)
        Me.TabPage1.Controls.Add(Me.TextBox269)
        Me.TabPage1.Controls.Add(Me.TextBox270)
        Me.TabPage1.Controls.Add(Me.TextBox162)
        Me.TabPage1.Controls.Add(Me.TextBox166)
        Me.TabPage1.Controls.Add(Me.TextBox169)
        Me.TabPage1.Controls.Add(Me.TextBox170)
        Me.TabPage1.Controls.Add(Me.TextBox172)
        Me.TabPage1.Controls.Add(Me.TextBox174)
        Me.TabPage1.Controls.Add(Me.TextBox176)
        Me.TabPage1.Controls.Add(Me.TextBox180)
        Me.TabPage1.Controls.Add(Me.TextBox181)
        Me.TabPage1.Controls.Add(Me.TextBox182)
        Me.TabPage1.Controls.Add(Me.TextBox183)
        Me.TabPage1.Controls.Add(Me.TextBox184)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(525, 272)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Таблица отношений по Цене"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.BackgroundImage = My.Resources.Resources.back
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.ForeColor = System.Drawing.Color.Transparent
        Me.Button19.Image = My.Resources.Resources.back
        Me.Button19.Location = New System.Drawing.Point(470, 237)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(52, 32)
        Me.Button19.TabIndex = 540
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TextBox305
        '
        Me.TextBox305.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox305.Enabled = False
        Me.TextBox305.Font = New System.Drawing.Font("Symbol", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
    End Sub

End Class
