''' <summary>
''' Each test makes its own working folder, with a D: folder of silent tracks (or none, for no
''' disc), starts Form1 there as the program does, and works it through its buttons and menu items,
''' pumping the message loop so that the timers tick.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The directory to restore in Dispose, captured before the constructor moves into the test
    ''' folder.
    ''' </summary>
    Private ReadOnly home As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' A fresh, randomly named folder under the temp path, so no two tests share a D: folder or a
    ''' settings file.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private form As Form1

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts in its own empty working
        ' folder, and relative paths such as "D:" resolve inside it.
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        ' The working directory moves back before the folder is deleted, so the delete never
        ' targets the process's current directory.
        Directory.SetCurrentDirectory(home)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Writes the D: folder: one silent 8 kHz WAV track a length, in seconds.</summary>
    Private Sub MakeDisc(ParamArray seconds() As Integer)
        Directory.CreateDirectory("D:")
        For i = 0 To seconds.Length - 1
            ' At 8000 samples a second, one channel and 8 bits, each second is 8000 bytes: 3
            ' seconds gives 24000 data bytes and a RIFF size of 24036.
            Dim data = 8000 * seconds(i)
            ' The index is formatted twice, so i = 0 gives "01 Track 1.wav" and the names sort in
            ' track order.
            Using w As New BinaryWriter(File.Create(Path.Combine("D:", String.Format("{0:00} Track {0}.wav", i + 1))))
                w.Write("RIFF".ToCharArray()) : w.Write(36 + data) : w.Write("WAVEfmt ".ToCharArray())
                ' PCM format 1, one channel, 8000 Hz, 8000 bytes a second; then block align 1 and
                ' 8 bits per sample.
                w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000)
                w.Write(CShort(1)) : w.Write(CShort(8)) : w.Write("data".ToCharArray()) : w.Write(data)
                ' In 8-bit PCM, 128 is the midpoint, so every sample is silence.
                w.Write(Enumerable.Repeat(CByte(128), data).ToArray())
            End Using
        Next
    End Sub

    ''' <summary>Starts Form1; an exception in Form1_Load reaches Application.ThreadException, and fails here.</summary>
    Private Sub Start()
        Dim failure As Exception = Nothing
        ' Load runs inside the message loop, where an exception goes to this event rather than to
        ' the test, so the handler keeps it for the assertion below.
        Dim handler As ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
        AddHandler Application.ThreadException, handler
        form = New Form1()
        form.Show()
        ' Lets the messages queued by Show, Load among them, run before the checks.
        Application.DoEvents()
        ' ThreadException is shared by the whole application, so the handler comes off before any
        ' later test.
        RemoveHandler Application.ThreadException, handler
        Assert.Null(failure)
    End Sub

    ''' <summary>Pumps the message loop until the condition holds, or fails after the timeout.</summary>
    Private Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 6)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            ' The deadline is checked before each pump, so a condition that never holds fails
            ' within about the timeout plus one 20 ms sleep.
            Assert.True(DateTime.Now < until, "timed out")
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Private Sub Pump(seconds As Double)
        Dim until = DateTime.Now.AddSeconds(seconds)
        ' The timeout is a second longer than the wait, so the wait ends by its condition and not
        ' by the timeout assertion.
        WaitFor(Function() DateTime.Now >= until, seconds + 1)
    End Sub

    Private ReadOnly Property State As WMPLib.WMPPlayState
        Get
            Return form.AxWindowsMediaPlayer1.playState
        End Get
    End Property

    Private ReadOnly Property Position As String
        Get
            Return form.AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString
        End Get
    End Property

    ''' <summary>Track index plays: its number and name shown, its file loaded.</summary>
    Private Sub AssertPlaying(index As Integer)
        Assert.Equal(index, form.ListBox2.SelectedIndex)
        Assert.Equal(CStr(index + 1), form.TextBox1.Text)
        Assert.Equal(form.ListBox2.Items(index), form.TextBox2.Text)
        ' ListBox1 holds the file paths, matched by index to the titles in ListBox2.
        Assert.Equal(form.ListBox1.Items(index), form.AxWindowsMediaPlayer1.URL)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, State)
    End Sub

    <Fact>
    Public Sub StartWithDiscListsTracksAndPlaysTheFirst()
        MakeDisc(3, 4, 5)
        Start()
        ' Sorted before comparing, because the order in which the drive's files are listed is not
        ' fixed.
        Assert.Equal({"01 Track 1", "02 Track 2", "03 Track 3"}, form.ListBox2.Items.Cast(Of String)().OrderBy(Function(n) n))
        AssertPlaying(0)
    End Sub

    <Fact>
    Public Sub StartWithAnEmptyDiscListsNothing()
        MakeDisc()
        Start()
        Assert.Empty(form.ListBox2.Items)
    End Sub

    <Fact>
    Public Sub StartWithNoDiscSaysNoDiscUntilPlayFindsOne()
        ' No MakeDisc here, so the working folder has no D: folder.
        Start()
        Assert.Equal("NO DISC", form.TextBox2.Text)
        ' The timers leave NO DISC alone, and PLAY without a disc keeps it.
        Pump(1.5)
        form.PlayButton.PerformClick()
        Assert.Equal("NO DISC", form.TextBox2.Text)
        Assert.Equal(WMPLib.WMPPlayState.wmppsUndefined, State)
        ' An empty disc keeps NO DISC, so the next PLAY reads the drive again.
        MakeDisc()
        form.PlayButton.PerformClick()
        Assert.Equal("NO DISC", form.TextBox2.Text)

        MakeDisc(3, 4)
        form.PlayButton.PerformClick()
        Assert.Equal(2, form.ListBox2.Items.Count)
        AssertPlaying(0)
    End Sub

    <Fact>
    Public Sub ChoosingATrackPlaysIt()
        MakeDisc(3, 4, 5)
        Start()
        form.ListBox2.SelectedIndex = 2
        AssertPlaying(2)
    End Sub

    <Fact>
    Public Sub InterruptionPausesAndPlayResumes()
        MakeDisc(5)
        Start()
        ' Zero-padded "mm:ss" strings compare in time order, so this waits until the clock has
        ' passed 0:00.
        WaitFor(Function() form.TextBox4.Text > "00:00")
        form.InterruptionButton.PerformClick()
        ' Taken straight after the pause, while the clock is stopped, so it is the value the
        ' display should settle on.
        Dim held = Position
        Assert.Equal("INT.", form.TextBox4.Text)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, State)
        ' Timer2 then shows the held position, and it stays.
        WaitFor(Function() form.TextBox4.Text = held)
        Pump(1.5)
        Assert.Equal(held, form.TextBox4.Text)

        form.PlayButton.PerformClick()
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, State)
        WaitFor(Function() form.TextBox4.Text > held)
    End Sub

    <Fact>
    Public Sub StopShowsStopAndPlayStartsTheTrackAgain()
        MakeDisc(3, 4)
        Start()
        ' 00:02 comes before the end of either track, whichever one is listed first.
        WaitFor(Function() Position = "00:02")
        form.StopButton.PerformClick()
        Assert.Equal("STOP", form.TextBox4.Text)
        ' Stopped by STOP, the player does not move on to the next track.
        Pump(1.5)
        Assert.Equal("1", form.TextBox1.Text)
        ' Undefined means no file is open, so STOP closes the media instead of pausing it.
        Assert.Equal(WMPLib.WMPPlayState.wmppsUndefined, State)

        form.PlayButton.PerformClick()
        AssertPlaying(0)
        ' Reloading the file resets the clock to zero.
        Assert.Equal("00:00", Position)
    End Sub

    <Fact>
    Public Sub ForwardAndBackMoveOneTrackAndStopAtTheEnds()
        MakeDisc(3, 4, 5)
        Start()
        ' From track 0, FORWARD reaches 1 and then 2, and a third press stays on the last track.
        For Each expected In {1, 2, 2}
            form.ForwardButton.PerformClick()
            AssertPlaying(expected)
        Next
        For Each expected In {1, 0, 0}
            form.BACKToolStripMenuItem.PerformClick()
            AssertPlaying(expected)
        Next
    End Sub

    <Fact>
    Public Sub TracksPlayOnByThemselvesAndEndAfterTheLast()
        MakeDisc(3, 4)
        Start()
        ' Either track may be listed first, so the expected length follows the first title: "01"
        ' is the 3-second track.
        Dim length = If(form.ListBox2.Items(0).ToString().StartsWith("01"), "00:03", "00:04")
        WaitFor(Function() form.TextBox3.Text = length)
        WaitFor(Function() form.TextBox4.Text > "00:00")
        WaitFor(Function() form.TextBox1.Text = "2")
        AssertPlaying(1)
        ' A longer timeout, to cover the rest of the second track after the first has run out.
        WaitFor(Function() form.TextBox3.Text = "END", 12)
        Assert.Equal("2", form.TextBox1.Text)

        ' PLAY after the end starts the last track again, and its length comes back.
        form.PlayButton.PerformClick()
        ' The clock had reached the file's length, so Play resets it and the state is Playing at
        ' once.
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, State)
        WaitFor(Function() form.TextBox3.Text <> "END")
    End Sub

    <Fact>
    Public Sub VolumeButtonsStepByOneAndShowTheVolume()
        MakeDisc(5)
        Start()
        form.VolUpButton.PerformClick()
        ' One step up from 25, the starting volume that the mute test also shows.
        Assert.Equal("VOLUME: 26", form.TextBox2.Text)
        form.VolDownButton.PerformClick()
        form.VolDownButton.PerformClick()
        Assert.Equal("VOLUME: 24", form.TextBox2.Text)
        Assert.Equal(24, form.AxWindowsMediaPlayer1.settings.volume)

        Dim title = form.ListBox2.Items(0)
        For Each button In {form.VolUpButton, form.VolDownButton}
            ' OnMouseEnter and OnMouseLeave are protected, so they are called through reflection
            ' to stand for a hover without a real mouse.
            Raise(button, "OnMouseEnter")
            Assert.Equal("VOLUME: 24", form.TextBox2.Text)
            Raise(button, "OnMouseLeave")
            Assert.Equal(title, form.TextBox2.Text)
        Next
    End Sub

    Private Shared Sub Raise(control As Control, method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub MuteShowsZeroAndKeepsTheVolume()
        MakeDisc(5)
        Start()
        form.MuteButton.PerformClick()
        Assert.Equal("VOLUME: 0", form.TextBox2.Text)
        Assert.True(form.AxWindowsMediaPlayer1.settings.mute)
        Assert.Equal(25, form.AxWindowsMediaPlayer1.settings.volume)
        form.MUTEToolStripMenuItem.PerformClick()
        Assert.False(form.AxWindowsMediaPlayer1.settings.mute)
        Assert.Equal(form.ListBox2.Items(0), form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub PanelColourIsKeptInTheSettingAndFollowedByTheForm()
        Start()
        form.REDLightToolStripMenuItem.PerformClick()
        Dim red = Drawing.Color.FromArgb(238, 65, 40).ToArgb()
        ' Compared as ARGB integers, because Color equality also compares names, and a named
        ' colour differs from the same value built by FromArgb.
        Assert.Equal(red, form.Panel1.BackColor.ToArgb())
        Assert.Equal(red, CD_PLAYER.My.MySettings.Default.BgColor.ToArgb())
        Assert.Equal(red, form.BackColor.ToArgb())
        form.DEFAULTToolStripMenuItem.PerformClick()
        Assert.Equal(Drawing.Color.DimGray.ToArgb(), CD_PLAYER.My.MySettings.Default.BgColor.ToArgb())
        Assert.Equal(Drawing.Color.DimGray.ToArgb(), form.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub TheDefaultColourIsSavedForTheNextStart()
        ' Mono keeps user.config under XDG_DATA_HOME: here, this test's own folder, with none saved yet.
        Dim data = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' Pointing the variable at the test folder keeps the save out of the user's real settings
        ' and lets Dispose delete it.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", folder)
        Try
            Dim settings As New CD_PLAYER.My.MySettings()
            Assert.Equal(Drawing.Color.DimGray, settings.BgColor)
            settings.Save()
            ' A new instance reads the file just saved, so this checks that the value survives a
            ' save and a reload.
            Assert.Equal(Drawing.Color.DimGray, New CD_PLAYER.My.MySettings().BgColor)
        Finally
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", data)
        End Try
    End Sub

    <Fact>
    Public Sub GuidanceInJapaneseRelabelsAndBack()
        MakeDisc(5)
        Start()
        ' Muted first, so the volume text reads 0 when the labels switch.
        form.MuteButton.PerformClick()
        form.GuidanceJapaneseToolStripMenuItem.PerformClick()
        Assert.Equal("再生", form.PlayButton.Text)
        Assert.Equal("閉", form.CloseButton.Text)
        Assert.Equal("音量: 0", form.TextBox2.Text)
        ' Unmuting and stepping up checks that the new label holds for volume changes: 25 plus
        ' one.
        form.MuteButton.PerformClick()
        form.VolUpButton.PerformClick()
        Assert.Equal("音量: 26", form.TextBox2.Text)
        form.InterruptionButton.PerformClick()
        Assert.Equal("中断", form.TextBox4.Text)
        form.StopButton.PerformClick()
        Assert.Equal("停止", form.TextBox4.Text)

        ' Muted again, so switching back can be checked against "VOLUME: 0".
        form.MuteButton.PerformClick()
        form.GuidanceJapaneseToolStripMenuItem.PerformClick()
        Assert.Equal("PLAY", form.PlayButton.Text)
        Assert.Equal("CLOSE", form.CloseButton.Text)
        Assert.Equal("VOLUME: 0", form.TextBox2.Text)
        form.InterruptionButton.PerformClick()
        Assert.Equal("INT.", form.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub CloseClosesTheWindow()
        MakeDisc(5)
        Start()
        form.CloseButton.PerformClick()
        ' Lets the close messages run, so the form finishes closing and is disposed.
        Application.DoEvents()
        Assert.True(form.IsDisposed)
    End Sub
End Class
