' Settings window that edits the shared values in Module1 directly, so changes take effect without
' any save step. Load copies SpeedMin, SpeedMax and snowcount into labels and sliders. The scroll
' handlers write the values back, keeping the minimum speed strictly below the maximum. Label1 and
' PictureBox2 act as custom-drawn buttons that change colour or image with the mouse state.
Imports System.Windows.Forms
Imports System.Drawing

Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MinSpd.Text = SpeedMin
        MaxSpd.Text = SpeedMax
        FlakeCnt.Text = snowcount

        ' Assigning a TrackBar value outside its Minimum to Maximum range throws, so the shared
        ' values must lie within each slider's range.
        TrackBar1.Value = SpeedMin
        TrackBar2.Value = SpeedMax
        TrackBar3.Value = snowcount
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Label1.ForeColor = ColorTranslator.FromHtml("#00FF00")
        Label1.Text = "_"
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = ColorTranslator.FromHtml("#FFFFFF")
        Label1.Text = "O"
    End Sub

    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        Label1.ForeColor = ColorTranslator.FromHtml("#FF0000")
    End Sub

    ''' <summary>
    ''' Hide keeps the form and its settings alive so it can be shown again.
    ''' </summary>
    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label1.MouseUp
        Label1.ForeColor = ColorTranslator.FromHtml("#FFFFFF")
        Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim exitbox = MessageBox.Show("Exit application?", "Desktop Snowfall", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If exitbox = DialogResult.Yes Then
            ' Disposing the tray icon before End removes it at once; otherwise it can stay in the
            ' tray after the process ends.
            Form1.NotifyIcon1.Dispose()
            End
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Process.Start("Iexplore.exe", "Http://www.snowfall-author.example")
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BackgroundImage = My.Resources.B2
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackgroundImage = My.Resources.B1
    End Sub
    Private Sub PictureBox2_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.BackgroundImage = My.Resources.B1
    End Sub

    Private Sub PictureBox2_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.BackgroundImage = My.Resources.B3
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The minimum must stay below the maximum slider. For example, with the maximum at 6,
        ' dragging the minimum to 6 snaps the slider back to the stored SpeedMin.
        If TrackBar2.Value > TrackBar1.Value Then 'compare values
            SpeedMin = TrackBar1.Value
            MinSpd.Text = SpeedMin
        Else
            TrackBar1.Value = SpeedMin
            MinSpd.Text = SpeedMin
        End If
    End Sub

    ''' <summary>
    ''' This is the same check from the maximum side. A maximum equal to or below the minimum is
    ''' rejected and restores SpeedMax.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        If TrackBar2.Value > TrackBar1.Value Then 'compare values
            SpeedMax = TrackBar2.Value
            MaxSpd.Text = SpeedMax
        Else
            TrackBar2.Value = SpeedMax
            MaxSpd.Text = SpeedMax
        End If
    End Sub

    Private Sub TrackBar3_Scroll(sender As Object, e As EventArgs) Handles TrackBar3.Scroll
        snowcount = TrackBar3.Value
        FlakeCnt.Text = snowcount
    End Sub
End Class
