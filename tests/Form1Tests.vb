Imports System.Globalization
Imports System.Linq
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit
Imports Матрица_расстояний

''' <summary>
''' Each test builds its own Form1 through Shown and disposes it with Using. Tests that check the
''' ticker pump the message loop, so Timer1 can change ToolStripStatusLabel2 between checks.
''' </summary>
Public Class Form1Tests

    ' Points A to E out of time order, whose ratios lie near none of the levels that the ticker looks for.
    Private Shared ReadOnly OwnMoments() As Date = {#3/9/2011 11:00:00 AM#, #3/4/2011 9:00:00 AM#, #3/26/2011 2:00:00 AM#, #3/20/2011 5:00:00 AM#, #3/6/2011 5:00:00 AM#}
    ''' <summary>
    ''' OwnPrices(i) goes with OwnMoments(i); Segment reads both arrays by a letter's place in
    ''' "ABCDE", so they must keep the same length and order.
    ''' </summary>
    Private Shared ReadOnly OwnPrices() As Double = {1.26, 1.95, 1.66, 1.65, 1.29}

    ' Makes Form1 as the program does and shows it, so that its own Form1_Load runs.
    Private Shared Function Shown(Optional ByVal beforeLoad As Action(Of Form1) = Nothing) As Form1
        ' The culture is set before the form exists, so Form1_Load and Button1 parse and format
        ' with a dot, which matches expected strings such as "0.407".
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New Form1()
        ' beforeLoad runs after construction but before Show, so anything it sets is already in
        ' place when Form1_Load runs.
        If beforeLoad IsNot Nothing Then beforeLoad(form)
        form.Show()
        Return form
    End Function

    ' Enters the points; each "Время:" picker keeps a date of its own, which must not count.
    Private Shared Sub SetPoints(ByVal form As Form1, ByVal moments() As Date, ByVal prices() As Double)
        Dim dates() As DateTimePicker = {form.DateTimePicker1, form.DateTimePicker3, form.DateTimePicker5, form.DateTimePicker8, form.DateTimePicker10}
        Dim times() As DateTimePicker = {form.DateTimePicker6, form.DateTimePicker2, form.DateTimePicker4, form.DateTimePicker7, form.DateTimePicker9}
        Dim texts() As TextBox = {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5}
        For i = 0 To 4
            ' The date picker gets noon rather than the point's own hour, so the Segment
            ' expectations only hold if the form takes just the date part from it.
            dates(i).Value = moments(i).Date.AddHours(12)
            ' The time picker carries a fixed day, so only TimeOfDay is meant to reach the form.
            times(i).Value = #1/1/2000#.Add(moments(i).TimeOfDay)
            texts(i).Text = prices(i).ToString(CultureInfo.InvariantCulture)
        Next
    End Sub

    ' Lets the form's message loop run, so that Timer1 ticks, until the condition holds or 5 s pass.
    Private Shared Sub PumpUntil(ByVal condition As Func(Of Boolean))
        ' PumpUntil returns quietly at the deadline; the assertion after it is what reports a
        ' timeout.
        Dim stopAt = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > stopAt
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub Button1IsEnabledOnlyWhenTheDatesOfAAndBDiffer()
        Using form = Shown()
            ' With the designer's values the dates of A and B differ, so the button starts
            ' enabled.
            Assert.True(form.Button1.Enabled)
        End Using
        Using form = Shown(Sub(f) f.DateTimePicker1.Value = f.DateTimePicker3.Value)
            Assert.False(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Button1FillsTheTablesInHoursOrMinutesAndTheTickerScrollsWhatWasFound()
        Using form = Shown()
            form.Button1.PerformClick()
            ' Row AB: price AC, CE; time AC, DE; PTV AC, DE.
            Assert.Equal({"0.407", "0.498", "3.280", "0.323", "0.759", "0.430"},
                         {form.TextBox179.Text, form.TextBox161.Text, form.TextBox259.Text, form.TextBox243.Text, form.TextBox7.Text, form.TextBox40.Text})
            ' The ticker text is the 11-character prefix " Найдено: |" followed by this message.
            Const found As String = "Цена CE/AB=0.498 | Время CE/AE=0.388 | PTV DE/AD=0.385"
            ' The wait stops once part of the message, but not all of it, is visible, that is, in
            ' the middle of a scroll.
            PumpUntil(Function() form.ToolStripStatusLabel2.Text.Length > 11 AndAlso form.ToolStripStatusLabel2.Text.Length < 11 + found.Length)
            Assert.StartsWith(" Найдено: |", form.ToolStripStatusLabel2.Text)
            Dim shownPart = form.ToolStripStatusLabel2.Text.Substring(11)
            Assert.InRange(shownPart.Length, 1, found.Length - 1)
            ' The visible part must be a tail of found; with five characters shown it would be
            ' "0.385".
            Assert.EndsWith(shownPart, found)

            form.RadioButton2.Checked = True
            form.Button1.PerformClick()
            ' A ratio of two times does not depend on the unit, so time AC stays 3.280. PTV mixes
            ' scaled time with scaled price, so both PTV values change.
            Assert.Equal({"3.280", "3.269", "0.324"}, {form.TextBox259.Text, form.TextBox7.Text, form.TextBox40.Text})
        End Using
    End Sub

    <Fact>
    Public Sub EveryValueBoxShowsItsColumnSegmentOverItsRowSegment()
        Using form = Shown()
            SetPoints(form, OwnMoments, OwnPrices)
            Dim pages() As TabPage = {form.TabPage1, form.TabPage2, form.TabPage3}
            ' This is taken before the click, while only header boxes hold text, so it collects
            ' the segment names and not the values.
            Dim labels = pages.Select(Function(p) p.Controls.OfType(Of TextBox)().Where(Function(b) b.Text.Trim() <> "").ToList()).ToList()
            form.Button1.PerformClick()
            For t = 0 To 2
                Dim boxes = pages(t).Controls.OfType(Of TextBox)().ToList()
                ' Row headers stand at Left < 20; column headers stand further right.
                Dim rows = labels(t).Where(Function(b) b.Left < 20).ToList()
                Dim checkedBoxes = 0
                For Each label In labels(t).Where(Function(b) b.Left >= 20)
                    ' The value box is the first box below its column header in the same column,
                    ' and the row is the header vertically nearest.
                    Dim valueBox = boxes.Where(Function(b) b.Left = label.Left AndAlso b.Top > label.Top).OrderBy(Function(b) b.Top).First()
                    Dim row = rows.OrderBy(Function(b) Math.Abs(b.Top - label.Top)).First()
                    ' For example, Segment(0, "AB") = |1.95 − 1.26| = 0.69.
                    Dim expected = Segment(t, label.Text) / Segment(t, row.Text)
                    Assert.Equal(expected.ToString("0.000", CultureInfo.InvariantCulture), valueBox.Text)
                    checkedBoxes += 1
                Next
                Assert.Equal(90, checkedBoxes)
            Next
        End Using
    End Sub

    ' The rule for OwnMoments and OwnPrices with the designer's balances (time 6.10, price 100000), in hours.
    Private Shared Function Segment(ByVal table As Integer, ByVal name As String) As Double
        ' The boxes write some letters in Cyrillic.
        name = name.Trim().Replace("А", "A").Replace("В", "B").Replace("С", "C").Replace("Е", "E")
        ' Because Segment uses absolute differences, "BA" gives the same value as "AB".
        Dim x = "ABCDE".IndexOf(name(0)), y = "ABCDE".IndexOf(name(1))
        Dim price = Math.Abs(OwnPrices(y) - OwnPrices(x))
        Dim time = Math.Abs((OwnMoments(y) - OwnMoments(x)).TotalHours)
        ' Index 0 is price, 1 is time and 2 is PTV. For AB, time is 5 days 2 h = 122 h, so PTV =
        ' √(69000² + 744.2²).
        Return {price, time, Math.Sqrt((price * 100000) ^ 2 + (time * 6.1) ^ 2)}(table)
    End Function

    <Fact>
    Public Sub EachClickRestartsTheTickerWhichStaysBlankWhenNothingIsFound()
        Using form = Shown()
            form.Button1.PerformClick()
            ' Wait until the first click's ticker shows its first entry.
            PumpUntil(Function() form.ToolStripStatusLabel2.Text.StartsWith(" Найдено: |Цена CE/AB"))
            Assert.StartsWith(" Найдено: |Цена CE/AB", form.ToolStripStatusLabel2.Text)

            SetPoints(form, OwnMoments, OwnPrices)
            form.Button1.PerformClick()
            ' After no level is found, the label becomes two spaces, which proves the second click
            ' replaced the earlier scrolling text.
            PumpUntil(Function() form.ToolStripStatusLabel2.Text = "  ")
            Assert.Equal("  ", form.ToolStripStatusLabel2.Text)
        End Using
    End Sub

    ' The pixels of the chart's lines, which are drawn in blue.
    Private Shared Function BluePixels(ByVal image As Drawing.Image) As List(Of Drawing.Point)
        ' The cast requires PictureBox1.Image to be a Bitmap.
        Dim chart = CType(image, Drawing.Bitmap)
        Dim found As New List(Of Drawing.Point)
        For x = 0 To chart.Width - 1
            For y = 0 To chart.Height - 1
                Dim c = chart.GetPixel(x, y)
                ' A pixel counts when it is not transparent and blue is its strongest channel.
                If c.A > 0 AndAlso c.B > c.R AndAlso c.B > c.G Then found.Add(New Drawing.Point(x, y))
            Next
        Next
        Return found
    End Function

    <Fact>
    Public Sub Button1DrawsTheEarliestPointLeftAndTheHighestOnTopAndRedrawsWhenAPriceChanges()
        Using form = Shown()
            form.Button1.PerformClick()
            Dim lines = BluePixels(form.PictureBox1.Image)
            ' A, the earliest, stands low; B, the highest, stands early.
            Assert.InRange(lines.OrderBy(Function(p) p.X).First().Y, form.PictureBox1.Image.Height \ 2, form.PictureBox1.Image.Height)
            Assert.InRange(lines.OrderBy(Function(p) p.Y).First().X, 0, form.PictureBox1.Image.Width \ 2)

            form.TextBox3.Text = "1.07"
            form.Button1.PerformClick()
            ' Changing C's price must change the set of drawn pixels, which shows the chart is
            ' redrawn on every click.
            Assert.NotEqual(lines, BluePixels(form.PictureBox1.Image))
        End Using
    End Sub

    <Fact>
    Public Sub ChartDrawsPointsThatShareOnePriceOrOneMoment()
        Using form = Shown()
            ' All five prices are equal, so the price range is zero; the line must still appear,
            ' at the vertical middle within one pixel.
            SetPoints(form, OwnMoments, Enumerable.Repeat(1.5, 5).ToArray())
            form.Button1.PerformClick()
            Assert.Contains(BluePixels(form.PictureBox1.Image), Function(p) Math.Abs(p.Y - form.PictureBox1.Image.Height \ 2) <= 1)

            ' All five moments are equal, so the time range is zero; the points must appear at the
            ' horizontal middle.
            SetPoints(form, Enumerable.Repeat(OwnMoments(0), 5).ToArray(), OwnPrices)
            form.Button1.PerformClick()
            Assert.Contains(BluePixels(form.PictureBox1.Image), Function(p) Math.Abs(p.X - form.PictureBox1.Image.Width \ 2) <= 1)
        End Using
    End Sub
End Class
