Imports System.Windows.Forms
Imports System.Drawing

Public Class Form1
    ''' <summary>
    ''' The arrays hold SetSnowCount flakes, the slider's largest count; only the first snowcount
    ''' of them fall and are drawn.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        snowcount = SetSnowCount
        rectangle = Screen.PrimaryScreen.Bounds
        Bounds = rectangle
        ReDim x(SetSnowCount - 1), y(SetSnowCount - 1), v(SetSnowCount - 1), s(SetSnowCount - 1)
        For i = 0 To SetSnowCount - 1
            x(i) = random.Next(rectangle.Left, rectangle.Right)
            y(i) = random.Next(rectangle.Top, rectangle.Bottom)
            v(i) = random.Next(SpeedMin, SpeedMax + 1)
            s(i) = random.Next(2, 6)
        Next
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        For i = 0 To snowcount - 1
            y(i) += v(i)
            If y(i) > rectangle.Bottom Then
                ' A flake that left the screen starts again at the top with the current speeds.
                x(i) = random.Next(rectangle.Left, rectangle.Right)
                y(i) = rectangle.Top
                v(i) = random.Next(SpeedMin, SpeedMax + 1)
            End If
        Next
        Invalidate()
    End Sub

    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        graphics = e.Graphics
        For i = 0 To snowcount - 1
            graphics.FillEllipse(Brushes.White, x(i), y(i), s(i), s(i))
        Next
    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        Form2.Show()
    End Sub
End Class
