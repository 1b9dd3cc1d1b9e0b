Imports System.Globalization
Imports System.Threading
Imports Xunit
Imports Матрица_расстояний

Public Class Form1Tests

    ' Makes Form1 as the program does and shows it, so that its own Form1_Load runs.
    Private Shared Function Shown(Optional ByVal beforeLoad As Action(Of Form1) = Nothing) As Form1
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New Form1()
        If beforeLoad IsNot Nothing Then beforeLoad(form)
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Button1IsEnabledOnlyWhenTheDatesOfAAndBDiffer()
        Using form = Shown()
            Assert.True(form.Button1.Enabled)
        End Using
        Using form = Shown(Sub(f) f.DateTimePicker1.Value = f.DateTimePicker3.Value)
            Assert.False(form.Button1.Enabled)
        End Using
    End Sub
End Class
