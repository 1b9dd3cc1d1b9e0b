Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Value includes the time of day, so equal dates with different times count as differing.
        If DateTimePicker1.Value <> DateTimePicker3.Value And DateTimePicker5.Value <> DateTimePicker8.Value Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        int11 = int11 + 1
        ' Mid is 1-based: each tick starts one character later and shows at most 83, so the text
        ' scrolls left.
        ToolStripStatusLabel2.Text = " Найдено: " & "|" & Mid(Convert.ToString(schet2), int11, 83)
        ' Blanks the label once the start reaches the end of schet2.
        If int11 >= Len(schet2) Then
            ToolStripStatusLabel2.Text = "  "
        End If
    End Sub
End Class
