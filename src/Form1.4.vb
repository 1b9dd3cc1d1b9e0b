Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button1 is enabled only when the first and third pickers differ and the fifth and eighth
    ''' pickers also differ. Both sides of And are always evaluated, and this check runs once, when
    ''' the form loads.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Value includes the time of day, so equal dates with different times count as differing.
        If DateTimePicker1.Value <> DateTimePicker3.Value And DateTimePicker5.Value <> DateTimePicker8.Value Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the five points A to E, fills three 10×10 ratio tables, collects ratios near the
    ''' listed levels into foundText for the scrolling status label, and draws the
    ''' price-against-time chart.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A point's moment is the date of its "Дата:" picker plus the time of day of its "Время:" picker.
        Dim moment() As Date = {DateTimePicker1.Value.Date + DateTimePicker6.Value.TimeOfDay, DateTimePicker3.Value.Date + DateTimePicker2.Value.TimeOfDay,
            DateTimePicker5.Value.Date + DateTimePicker4.Value.TimeOfDay, DateTimePicker8.Value.Date + DateTimePicker7.Value.TimeOfDay,
            DateTimePicker10.Value.Date + DateTimePicker9.Value.TimeOfDay}
        ' Val reads the leading number of each box, with a period as the decimal separator; text
        ' that does not start with a number gives 0.
        Dim price() As Double = {Val(TextBox1.Text), Val(TextBox2.Text), Val(TextBox3.Text), Val(TextBox4.Text), Val(TextBox5.Text)}
        ' The segments AB, AC, AD, AE, BC, BD, BE, CD, CE, DE by price (0), by time (1) and by PTV (2).
        Dim segment(9) As String
        Dim value(2, 9) As Double
        Dim i As Integer = 0
        For x As Integer = 0 To 3
            ' Each pair with x less than y is visited once, so i runs 0 to 9 in the order of the
            ' segment list: x=0 gives AB to AE (i 0 to 3), x=1 gives BC to BE (i 4 to 6), and so
            ' on.
            For y As Integer = x + 1 To 4
                segment(i) = Mid("ABCDE", x + 1, 1) & Mid("ABCDE", y + 1, 1)
                value(0, i) = Math.Abs(price(y) - price(x))
                If RadioButton2.Checked Then
                    ' RadioButton2 selects minutes, otherwise hours: points 90 minutes apart give
                    ' 90 or 1.5.
                    value(1, i) = Math.Abs((moment(y) - moment(x)).TotalMinutes)
                Else
                    value(1, i) = Math.Abs((moment(y) - moment(x)).TotalHours)
                End If
                ' The PTV length is the hypotenuse of the price and time differences, scaled by
                ' TextBox12 and TextBox11: differences of 3 and 4 with both scales at 1 give 5.
                value(2, i) = Math.Sqrt((value(0, i) * Val(TextBox12.Text)) ^ 2 + (value(1, i) * Val(TextBox11.Text)) ^ 2)
                i = i + 1
            Next
        Next
        ' The value boxes of the tables by price, by time and by PTV, row by row, the diagonal left out.
        Dim cells()() As System.Windows.Forms.TextBox = {
            New System.Windows.Forms.TextBox() {TextBox179, TextBox178, TextBox177, TextBox175, TextBox173, TextBox171, TextBox165, TextBox161, TextBox163,
                TextBox315, TextBox121, TextBox120, TextBox118, TextBox116, TextBox114, TextBox112, TextBox108, TextBox110,
                TextBox327, TextBox329, TextBox281, TextBox279, TextBox277, TextBox275, TextBox273, TextBox271, TextBox265,
                TextBox333, TextBox331, TextBox335, TextBox295, TextBox293, TextBox291, TextBox289, TextBox287, TextBox283,
                TextBox337, TextBox155, TextBox147, TextBox139, TextBox131, TextBox123, TextBox100, TextBox94, TextBox90,
                TextBox339, TextBox153, TextBox145, TextBox137, TextBox341, TextBox129, TextBox106, TextBox98, TextBox92,
                TextBox343, TextBox311, TextBox309, TextBox307, TextBox345, TextBox347, TextBox303, TextBox301, TextBox297,
                TextBox349, TextBox151, TextBox143, TextBox135, TextBox353, TextBox351, TextBox127, TextBox104, TextBox96,
                TextBox355, TextBox323, TextBox321, TextBox319, TextBox359, TextBox357, TextBox317, TextBox361, TextBox305,
                TextBox363, TextBox149, TextBox141, TextBox133, TextBox367, TextBox365, TextBox125, TextBox369, TextBox102},
            New System.Windows.Forms.TextBox() {TextBox259, TextBox258, TextBox257, TextBox255, TextBox253, TextBox251, TextBox245, TextBox241, TextBox243,
                TextBox423, TextBox419, TextBox417, TextBox415, TextBox413, TextBox411, TextBox409, TextBox407, TextBox405,
                TextBox421, TextBox403, TextBox401, TextBox399, TextBox397, TextBox395, TextBox393, TextBox391, TextBox389,
                TextBox387, TextBox385, TextBox383, TextBox381, TextBox379, TextBox377, TextBox375, TextBox373, TextBox371,
                TextBox451, TextBox235, TextBox227, TextBox219, TextBox211, TextBox203, TextBox195, TextBox189, TextBox185,
                TextBox453, TextBox233, TextBox225, TextBox217, TextBox455, TextBox209, TextBox201, TextBox193, TextBox187,
                TextBox447, TextBox445, TextBox443, TextBox441, TextBox439, TextBox437, TextBox435, TextBox433, TextBox431,
                TextBox457, TextBox231, TextBox223, TextBox215, TextBox461, TextBox459, TextBox207, TextBox199, TextBox191,
                TextBox479, TextBox477, TextBox475, TextBox473, TextBox471, TextBox469, TextBox467, TextBox465, TextBox463,
                TextBox483, TextBox229, TextBox221, TextBox213, TextBox487, TextBox485, TextBox205, TextBox489, TextBox197},
            New System.Windows.Forms.TextBox() {TextBox7, TextBox8, TextBox9, TextBox14, TextBox16, TextBox20, TextBox38, TextBox42, TextBox40,
                TextBox559, TextBox557, TextBox555, TextBox553, TextBox551, TextBox549, TextBox547, TextBox545, TextBox543,
                TextBox539, TextBox537, TextBox535, TextBox533, TextBox531, TextBox529, TextBox527, TextBox525, TextBox523,
                TextBox519, TextBox517, TextBox515, TextBox513, TextBox511, TextBox509, TextBox507, TextBox505, TextBox503,
                TextBox501, TextBox66, TextBox58, TextBox56, TextBox26, TextBox24, TextBox30, TextBox28, TextBox44,
                TextBox499, TextBox68, TextBox60, TextBox64, TextBox563, TextBox54, TextBox48, TextBox62, TextBox50,
                TextBox577, TextBox575, TextBox573, TextBox571, TextBox569, TextBox567, TextBox565, TextBox497, TextBox495,
                TextBox493, TextBox70, TextBox75, TextBox74, TextBox583, TextBox581, TextBox78, TextBox34, TextBox36,
                TextBox601, TextBox599, TextBox597, TextBox595, TextBox593, TextBox591, TextBox589, TextBox587, TextBox585,
                TextBox491, TextBox86, TextBox84, TextBox82, TextBox607, TextBox605, TextBox88, TextBox609, TextBox72}}
        Dim title() As String = {"Цена", "Время", "PTV"}
        ' Cleared before the tables are filled, so each click reports only its own matches.
        foundText = ""
        For t As Integer = 0 To 2
            i = 0
            ' Rows and columns both run over the ten segments, and skipping the diagonal leaves 90
            ' cells per table, the length of each cells row. For example, row 0, col 1 is i=0 and
            ' row 1, col 0 is i=9.
            For row As Integer = 0 To 9
                For col As Integer = 0 To 9
                    If col <> row Then
                        ' Each cell is the column segment's value divided by the row segment's
                        ' value; a zero row value gives Double infinity or NaN rather than an
                        ' exception.
                        cells(t)(i).Text = Format(value(t, col) / value(t, row), "0.000")
                        For Each level As Double In New Double() {0.382, 0.5, 0.618, 1, 1.618, 2.618}
                            ' Only the upper triangle is checked, so each pair of segments is
                            ' reported once. The tolerance is 0.01 absolute, and since the levels
                            ' are more than 0.02 apart, a ratio matches at most one level: 0.615
                            ' matches 0.618.
                            If col > row And Math.Abs(value(t, col) / value(t, row) - level) <= 0.01 Then
                                If Len(foundText) > 0 Then foundText = foundText & " | "
                                ' The entry uses the rounded cell text, giving for example "Цена
                                ' AC/AB=0.618".
                                foundText = foundText & title(t) & " " & segment(col) & "/" & segment(row) & "=" & cells(t)(i).Text
                            End If
                        Next
                        i = i + 1
                    End If
                Next
            Next
        Next
        ' Restarting from 0 makes the first tick show foundText from its first character.
        tickerStart = 0
        Timer1.Start()
        ' The chart: x by moment, the earliest at the left; y by price, the highest at the top.
        Dim chart As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height)
        ' When all moments or all prices are equal, the span or range is 0, and the points are
        ' placed at the middle of that axis instead of dividing by zero.
        Dim span As Double = (moment.Max() - moment.Min()).TotalMinutes
        Dim range As Double = price.Max() - price.Min()
        Dim spot(4) As System.Drawing.PointF
        For x As Integer = 0 To 4
            ' A 20-pixel margin is kept on each side: with a width of 440, a moment halfway
            ' through the span lands at 20 + 0.5 × 400 = 220.
            spot(x).X = 20 + CSng(If(span > 0, (moment(x) - moment.Min()).TotalMinutes / span, 0.5) * (chart.Width - 40))
            ' Y is inverted so the highest price maps to 20 and the lowest to Height − 20.
            spot(x).Y = 20 + CSng(If(range > 0, (price.Max() - price(x)) / range, 0.5) * (chart.Height - 40))
        Next
        Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(chart)
            ' The line joins the points in the order A to E, not by time, so it can turn back to
            ' the left.
            g.DrawLines(System.Drawing.Pens.Blue, spot)
            For x As Integer = 0 To 4
                ' Each letter is drawn 3 pixels to the right of and below its point.
                g.DrawString(Mid("ABCDE", x + 1, 1), Font, System.Drawing.Brushes.Black, spot(x).X + 3, spot(x).Y + 3)
            Next
        End Using
        PictureBox1.Image = chart
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' With an empty foundText the first tick already blanks the label; the timer keeps ticking
        ' afterwards, and every later tick blanks it again.
        tickerStart = tickerStart + 1
        ' Mid is 1-based: each tick starts one character later and shows at most 83, so the text
        ' scrolls left.
        ToolStripStatusLabel2.Text = " Найдено: " & "|" & Mid(foundText, tickerStart, 83)
        ' Blanks the label once the start reaches the end of foundText.
        If tickerStart >= Len(foundText) Then
            ToolStripStatusLabel2.Text = "  "
        End If
    End Sub
End Class
