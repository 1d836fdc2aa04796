' Drives the real Form1, with the player stand-in, in a temporary working folder that takes
' wrscon.txt. All tests share one class, as each one moves the process's working folder.
Public Class Form1Tests
    Implements IDisposable

    Private Const Station1 As String = "http://wbjc-sc.streamguys.org:80/"
    Private Const Station305 As String = "http://s9.viastreaming.net:7510/"
    Private Const Station609 As String = "http://www.publicbroadcasting.net/weos/ppr/weos.m3u"
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private form As Form1

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
    End Sub

    ' Writes wrscon.txt (11 presets, station, volume) unless no lines are given, then shows the form.
    Private Sub Start(ParamArray lines() As String)
        If lines.Length > 0 Then IO.File.WriteAllLines("wrscon.txt", lines)
        form = New Form1()
        form.Show()
    End Sub

    Private Sub Press(ParamArray names() As String)
        For Each name In names
            CType(form.Controls(name), Button).PerformClick()
        Next
    End Sub

    Private Function Saved() As String()
        Return IO.File.ReadAllLines("wrscon.txt")
    End Function

    Private Function Player() As AxWMPLib.AxWindowsMediaPlayer
        Return form.Controls("AxWindowsMediaPlayer1")
    End Function

    Private Function Shown(name As String) As Control
        Return form.Controls(name)
    End Function

    Private Sub Tick()
        ' Calls the form's private timer handler through reflection, so a test can advance the
        ' title and label scroll one step at a time without waiting for the real timer.
        GetType(Form1).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Builds the 13 lines the form reads and writes: 11 preset stations, then the station, then
    ''' the volume. For example, Settings(305, 80, 0, 609) gives "0", "609", nine more "0", then
    ''' "305" and "80".
    ''' </summary>
    Private Shared Function Settings(station As Integer, volume As Integer, ParamArray presets() As Integer) As String()
        Dim lines As New List(Of String)
        For slot = 0 To 10
            ' Presets beyond those given are written as 0. Each Integer becomes text through
            ' Visual Basic's implicit conversion when it is added to the string list.
            lines.Add(If(slot < presets.Length, presets(slot), 0))
        Next
        lines.Add(station)
        lines.Add(volume)
        Return lines.ToArray()
    End Function

    <Fact>
    Public Sub FirstStartCreatesTheFileAndTunesStationOne()
        Start()
        Assert.Equal(Settings(1, 50), Saved())
        Assert.Equal(" -- WBJC CLASSICAL 91.", Shown("Label1").Text)
        ' The test expects a tuning bar width of 1 for station 1, 85 for station 305 and 170 for
        ' station 609. The volume bar is 60 pixels at volume 100, so volume 50 gives 30 and volume
        ' 80 gives 48.
        Assert.Equal(1, Shown("PictureBox2").Width)
        Assert.Equal(30, Shown("PictureBox1").Width)
        Assert.Equal(Station1, Player().URL)
        Assert.Equal(50, Player().settings.volume)
    End Sub

    <Fact>
    Public Sub LaterStartReadsPresetsStationAndVolume()
        Start(Settings(305, 80, 0, 609))
        Assert.Equal(" -- WEFT - Illinois --", Shown("Label1").Text)
        Assert.Equal(85, Shown("PictureBox2").Width)
        Assert.Equal(48, Shown("PictureBox1").Width)
        Assert.Equal(Station305, Player().URL)
        Assert.Equal(80, Player().settings.volume)
        Press("Button2")
        Assert.Equal(Station609, Player().URL)
    End Sub

    <Fact>
    Public Sub SavedStationOutsideTheListBecomesARandomOne()
        For Each outside In {0, 610}
            Start(Settings(outside, 50))
            form.Close()
            Dim station = CInt(Saved()(11))
            Assert.InRange(station, 1, 609)
        Next
    End Sub

    <Fact>
    Public Sub UnreadableLinesCountAsZero()
        ' All 13 lines, read as 0, give empty presets, a station outside the list and volume 0.
        ' That explains the zero-width volume bar and why preset 1 leaves the tuning unchanged.
        Start(Enumerable.Repeat("abc", 13).ToArray())
        Assert.InRange(Shown("PictureBox2").Width, 1, 170)
        Assert.Equal(0, Shown("PictureBox1").Width)
        Dim tuned = Player().URL
        Press("Button1")
        Assert.Equal(tuned, Player().URL)
    End Sub

    <Fact>
    Public Sub AFileThatCannotBeWrittenLeavesTheDefaults()
        ' A folder named like the settings file makes the write fail. The form must still start on
        ' station 1 at volume 50. The folder is deleted after the asserts.
        IO.Directory.CreateDirectory("wrscon.txt")
        Start()
        Assert.Equal(Station1, Player().URL)
        Assert.Equal(30, Shown("PictureBox1").Width)
        IO.Directory.Delete("wrscon.txt")
    End Sub

    <Fact>
    Public Sub NextStationWrapsFrom609ToOne()
        ' Two forward steps from 608 reach 609 and then wrap to 1. The tuning bar goes from full
        ' width back to 1.
        Start(Settings(608, 50))
        Press("Button16")
        Assert.Equal(Station609, Player().URL)
        Assert.Equal(170, Shown("PictureBox2").Width)
        Press("Button16")
        Assert.Equal(Station1, Player().URL)
        Assert.Equal(" -- WBJC CLASSICAL 91.", Shown("Label1").Text)
        Assert.Equal(1, Shown("PictureBox2").Width)
    End Sub

    <Fact>
    Public Sub PreviousStationWrapsFromOneTo609()
        Start(Settings(2, 50))
        Press("Button15")
        Assert.Equal(Station1, Player().URL)
        Press("Button15")
        Assert.Equal(Station609, Player().URL)
        Assert.Equal(" -- WEOS 89.7 + 90.3 +", Shown("Label1").Text)
        Assert.Equal(170, Shown("PictureBox2").Width)
    End Sub

    <Fact>
    Public Sub VolumeUpStopsAt100()
        Start(Settings(1, 90))
        Press("Button18")
        Assert.Equal(95, Player().settings.volume)
        Assert.Equal(57, Shown("PictureBox1").Width)
        Press("Button18", "Button18")
        Assert.Equal(100, Player().settings.volume)
        Assert.Equal(60, Shown("PictureBox1").Width)
    End Sub

    <Fact>
    Public Sub VolumeDownStopsAtZero()
        Start(Settings(1, 10))
        Press("Button17")
        Assert.Equal(5, Player().settings.volume)
        Assert.Equal(3, Shown("PictureBox1").Width)
        Press("Button17", "Button17")
        Assert.Equal(0, Player().settings.volume)
        Assert.Equal(0, Shown("PictureBox1").Width)
    End Sub

    <Fact>
    Public Sub EveryFifthStepOrVolumePressRewritesTheFile()
        ' The form counts station and volume presses and rewrites the file on every fifth one.
        ' Deleting the file shows that none of the first four presses wrote it. The saved values
        ' show that the fifth press, a volume press, saves the volume before its own change. The
        ' tenth press, a station step, saves the station after stepping, so the file holds 13 and
        ' 55.
        Start(Settings(10, 50))
        IO.File.Delete("wrscon.txt")
        Press("Button16", "Button15", "Button18", "Button17")
        Assert.False(IO.File.Exists("wrscon.txt"))
        Press("Button18")
        Assert.Equal(Settings(10, 50), Saved())
        IO.File.Delete("wrscon.txt")
        Press("Button16", "Button16", "Button16", "Button16")
        Assert.False(IO.File.Exists("wrscon.txt"))
        Press("Button15")
        Assert.Equal(Settings(13, 55), Saved())
    End Sub

    <Fact>
    Public Sub StoreModeTogglesItsIndicator()
        Start(Settings(1, 50))
        Press("Button12")
        Assert.True(Shown("PictureBox3").Visible)
        Press("Button12")
        Assert.False(Shown("PictureBox3").Visible)
    End Sub

    <Fact>
    Public Sub SteppingVolumeAndMinimizeCancelStoreMode()
        Start(Settings(1, 50))
        For Each name In {"Button16", "Button15", "Button18", "Button17", "Button13"}
            ' If store mode were still on, preset 1 would store station 1 in its slot. Because the
            ' first line stays "0", the press only tried to tune the empty preset, and that press
            ' still rewrote the file.
            Press("Button12", name)
            Assert.False(Shown("PictureBox3").Visible, name)
            Press("Button1")
            Assert.Equal("0", Saved()(0))
        Next
    End Sub

    <Fact>
    Public Sub EachPresetStoresInStoreModeAndTunesOtherwise()
        Start(Settings(1, 50))
        For slot = 1 To 11
            ' Each pass steps one station forward before storing, so slot k holds station k + 1.
            ' The indicator must turn off after each store.
            Press("Button16", "Button12", "Button" & slot)
            Assert.False(Shown("PictureBox3").Visible)
            Assert.Equal((slot + 1).ToString(), Saved()(slot - 1))
        Next
        Press("Button15", "Button15", "Button15", "Button15")
        For slot = 1 To 11
            ' With store mode off, each preset tunes its station, and the saved station line
            ' follows it.
            Press("Button" & slot)
            Assert.Equal((slot + 1).ToString(), Saved()(11))
        Next
    End Sub

    <Fact>
    Public Sub EmptyOrOutOfRangePresetDoesNothingButSaves()
        Start(Settings(305, 50, 0, 610))
        ' The file is deleted first, so finding it afterwards shows that the preset presses
        ' rewrote it unchanged: an empty preset 1 and an out-of-range preset 2 of 610 leave
        ' station 305 playing.
        IO.File.Delete("wrscon.txt")
        Press("Button1", "Button2")
        Assert.Equal(Station305, Player().URL)
        Assert.Equal(Settings(305, 50, 0, 610), Saved())
    End Sub

    <Fact>
    Public Sub MinimizedTitleScrollsTheStationName()
        Start(Settings(1, 50))
        Press("Button13")
        Assert.Equal(FormWindowState.Minimized, form.WindowState)
        ' While the window is minimized, each tick puts the scrolling name into the title. The
        ' first tick after restoring brings back the fixed title.
        Tick()
        Assert.Equal(" -- WBJC CLASSICAL 91.", form.Text)
        form.WindowState = FormWindowState.Normal
        Tick()
        Assert.Equal("US Radio Player Home", form.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesPresetsStationAndVolume()
        Start(Settings(1, 50, 7))
        Press("Button16", "Button18")
        IO.File.Delete("wrscon.txt")
        form.Close()
        Assert.Equal(Settings(2, 55, 7), Saved())
    End Sub

    <Fact>
    Public Sub TimerScrollsTheNameAndShowsTheClock()
        Start(Settings(1, 50))
        Dim until = DateTime.Now.AddSeconds(5)
        ' The real timer needs pumped messages to fire. The loop stops at the expected text or
        ' after five seconds. The second label must show a time, two spaces, then the current date
        ' string.
        While Shown("Label1").Text <> "-- WBJC CLASSICAL 91.5" And DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.Equal("-- WBJC CLASSICAL 91.5", Shown("Label1").Text)
        Assert.Matches("^\d{1,2}:\d\d:\d\d.*  " & DateString & "$", Shown("Label2").Text)
    End Sub

    <Fact>
    Public Sub ScrollWrapsWithoutAJump()
        For Each station In {1, 305}
            Start(Settings(station, 50))
            ' One tick first puts the label into its scrolling form. Over 200 further ticks, more
            ' than the name's length, each tick must shift the 22-character text left by one
            ' place, and this must still hold where the text wraps round.
            Tick()
            Dim before = Shown("Label1").Text
            For i = 1 To 200
                Tick()
                Dim now = Shown("Label1").Text
                Assert.Equal(22, now.Length)
                Assert.Equal(before.Substring(1), now.Substring(0, 21))
                before = now
            Next
        Next
    End Sub

    ' Ids of the windows titled as the form, this process's own among them.
    Private Shared Function Windows() As String()
        ' xdotool prints one window id per line, so the result can be compared before and after a
        ' second copy of the program opens.
        Dim search = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", "search --name ""US Radio Player Home""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim found = search.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        search.WaitForExit()
        Return found
    End Function

    <Fact>
    Public Sub ExitButtonSavesAndEndsTheProgram()
        Start(Settings(1, 50))
        Dim button = Shown("Button14")
        ' The button's centre as an offset from the form's outer top-left corner. It is used to
        ' click the same spot in the other process's window, which has the same layout.
        Dim offset = form.PointToScreen(New Drawing.Point(button.Left + button.Width \ 2, button.Top + button.Height \ 2)) - New Drawing.Size(form.Location)
        Dim before = Windows()
        IO.File.WriteAllLines("wrscon.txt", Settings(44, 65, 3))
        ' A separate copy of the program is started in the same folder, so closing it cannot end
        ' the test process. It reads station 44, volume 65 and preset 3 from the file written just
        ' before.
        Dim program = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "USRadioPlayer.exe") & """") With {.WorkingDirectory = folder, .UseShellExecute = False})
        Dim window As String = Nothing
        Dim until = DateTime.Now.AddSeconds(20)
        ' The new window is the id that was missing before launch. The loop gives up after 20
        ' seconds, and the extra second lets the program finish loading its settings.
        While window Is Nothing And DateTime.Now < until
            Threading.Thread.Sleep(500)
            window = Windows().Except(before).FirstOrDefault()
        End While
        Threading.Thread.Sleep(1000)
        ' With the file deleted, finding it after exit proves the exit button wrote the loaded
        ' values back.
        IO.File.Delete("wrscon.txt")
        Diagnostics.Process.Start("xdotool", "mousemove --window " & window & " " & offset.X & " " & offset.Y & " click 1").WaitForExit()
        Dim ended = program.WaitForExit(10000)
        ' A program that does not end within ten seconds is killed so it cannot outlive the test.
        ' The assert that follows still fails.
        If Not ended Then program.Kill()
        Assert.True(ended)
        Assert.Equal(Settings(44, 65, 3), Saved())
    End Sub
End Class
