Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports DesktopSnowfall.My
Imports Xunit

''' <summary>
''' One test a job. Events are raised through the controls' own On... methods, so the forms'
''' Handles clauses run as they do in the program. Module1's globals are shared, so the tests
''' stay in this one class, which xunit runs one test at a time.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' A left click with a click count of one at point 0,0. It is reused as event data for the tray
    ''' icon's click and for the label's mouse-up.
    ''' </summary>
    Private Shared ReadOnly LeftClick As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    ''' <summary>
    ''' Finds a non-public instance On... method by name and invokes it with the event data, so the
    ''' control raises its own event and every Handles clause wired to it runs.
    ''' </summary>
    Private Shared Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Private Shared Sub ClickTrayIcon()
        Raise(MyProject.Forms.Form1.NotifyIcon1, "OnMouseClick", LeftClick)
    End Sub

    ''' <summary>Opens the settings from the tray icon on a new Form2, which loads the globals.</summary>
    Private Shared Function OpenSettings(speedMinimum As Integer, speedMaximum As Integer) As Form2
        SpeedMin = speedMinimum
        SpeedMax = speedMaximum
        snowcount = 500
        ' Clearing the default instance makes the click build a new Form2, so it loads from the
        ' globals set just above rather than reusing a form an earlier test left open.
        MyProject.Forms.Form2 = Nothing
        ClickTrayIcon()
        Return MyProject.Forms.Form2
    End Function

    <Fact>
    Public Sub SnowFallsAtSpeedsFromTheSliders()
        SpeedMin = 2
        SpeedMax = 5
        Dim snow = MyProject.Forms.Form1
        Raise(snow, "OnLoad", EventArgs.Empty)
        ' Raising Load fills all flakes and starts the timer. Stopping the timer at once leaves
        ' the explicit tick below as the only movement.
        snow.Timer1.Stop()
        Assert.Equal(SetSnowCount, snowcount)
        Assert.All(v, Sub(speed) Assert.InRange(speed, 2, 5))

        snowcount = 10
        For i = 1 To 9
            y(i) = rectangle.Top
        Next
        ' Flake 0 sits on the bottom edge, so any positive speed carries it past Bottom, and the
        ' tick restarts it at the top with a speed from the new 20 to 30 range.
        y(0) = rectangle.Bottom
        SpeedMin = 20
        SpeedMax = 30
        ' The copy taken before the tick lets each expected position be computed.
        Dim before = CType(y.Clone(), Integer())
        Raise(snow.Timer1, "OnTick", EventArgs.Empty)

        Assert.Equal(rectangle.Top, y(0))
        Assert.InRange(v(0), 20, 30)
        For i = 1 To SetSnowCount - 1
            ' Flakes 1 to 9 gain their unchanged speed: one at Top with speed 4 ends at Top + 4.
            ' Flakes from index 10 keep their y because the tick loop stops at snowcount.
            Assert.Equal(before(i) + If(i < 10, v(i), 0), y(i))
        Next
    End Sub

    <Fact>
    Public Sub TrayIconOpensTheSettingsWithTheCurrentValues()
        Dim settings = OpenSettings(3, 40)
        Assert.True(settings.Visible)
        Assert.Equal({3, 40, 500}, {settings.TrackBar1.Value, settings.TrackBar2.Value, settings.TrackBar3.Value})
        Assert.Equal({"3", "40", "500"}, {settings.MinSpd.Text, settings.MaxSpd.Text, settings.FlakeCnt.Text})
    End Sub

    <Fact>
    Public Sub MinimumSpeedStaysBelowTheMaximum()
        Dim settings = OpenSettings(3, 10)
        settings.TrackBar1.Value = 7
        Raise(settings.TrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(7, SpeedMin)
        Assert.Equal("7", settings.MinSpd.Text)

        ' A minimum equal to the maximum of 10 is refused, and the slider and label go back to 7.
        settings.TrackBar1.Value = 10
        Raise(settings.TrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(7, SpeedMin)
        Assert.Equal(7, settings.TrackBar1.Value)
        Assert.Equal("7", settings.MinSpd.Text)
    End Sub

    <Fact>
    Public Sub MaximumSpeedStaysAboveTheMinimum()
        Dim settings = OpenSettings(3, 10)
        settings.TrackBar2.Value = 20
        Raise(settings.TrackBar2, "OnScroll", EventArgs.Empty)
        Assert.Equal(20, SpeedMax)
        Assert.Equal("20", settings.MaxSpd.Text)

        ' A maximum of 3, equal to the minimum, is refused, so 20 stays.
        settings.TrackBar2.Value = 3
        Raise(settings.TrackBar2, "OnScroll", EventArgs.Empty)
        Assert.Equal(20, SpeedMax)
        Assert.Equal(20, settings.TrackBar2.Value)
        Assert.Equal("20", settings.MaxSpd.Text)
    End Sub

    <Fact>
    Public Sub FlakeCountSliderSetsTheCount()
        Dim settings = OpenSettings(3, 10)
        settings.TrackBar3.Value = 700
        Raise(settings.TrackBar3, "OnScroll", EventArgs.Empty)
        Assert.Equal(700, snowcount)
        Assert.Equal("700", settings.FlakeCnt.Text)
    End Sub

    <Fact>
    Public Sub HiddenSettingsComeBackAsTheyWere()
        Dim settings = OpenSettings(3, 10)
        Raise(settings.Label1, "OnMouseUp", LeftClick)
        Assert.False(settings.Visible)

        ' Form2 is not cleared here, so the click must show the same hidden instance again.
        ClickTrayIcon()
        Assert.Same(settings, MyProject.Forms.Form2)
        Assert.True(settings.Visible)
    End Sub

    <Fact>
    Public Sub AuthorLinkOpensTheAuthorsPage()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim browser = Path.Combine(folder, "Iexplore.exe")
        ' The script records its arguments in a temporary file and then renames it, so the .args
        ' file appears whole and the polling loop below cannot read it half-written.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > ""$0.tmp"" && mv ""$0.tmp"" ""$0.args""" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' With the folder first on the search path, starting the program by that name runs the
        ' script. The ":" separator and chmod need a Unix-like host.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            Raise(OpenSettings(3, 10).PictureBox2, "OnClick", EventArgs.Empty)
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try

        Dim waited = Stopwatch.StartNew()
        ' The started process runs apart from the test, so this waits up to 10 seconds in 50 ms
        ' steps. If the file never appears, ReadAllText throws.
        While Not File.Exists(browser & ".args") AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        End While
        Assert.Equal("Http://www.snowfall-author.example", File.ReadAllText(browser & ".args"))
    End Sub
End Class
