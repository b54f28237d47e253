' Plays the files in the root of drive D: in a Windows Media Player control as a numbered track
' list, with play, pause, stop, skip, volume, mute, panel colour and English/Japanese label
' controls. Two list boxes are kept index-for-index: ListBox1 holds the full paths given to the
' player and ListBox2 the names shown to the user. Any change of ListBox2's selection moves
' ListBox1 and loads its file, which starts playing because autoStart is on. Timer1 waits until
' the player reports playing, copies the track length into TextBox3 and hands over to Timer2.
' Timer2 shows the position in TextBox4 and, when a track stops, either selects the next one and
' restarts Timer1 or shows END after the last. TextBox1 carries the 1-based track number and
' TextBox2 the title, which volume and mute messages borrow for a while; the NO DISC text in
' TextBox2 is also what PLAY checks to decide whether to read the drive again.
Imports WMPLib
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Runs on the form's Load event: reads drive D: into both lists, sets the player's defaults
    ''' and selects the first track, so playback and the timers start without a click.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim allDiskPointer() As String
        Dim allDiskFilePath As String
        If Directory.Exists("D:") Then ' if disk file IS A WAY do next lines
            ' GetFiles lists only the files directly in the root, not those in subfolders, in
            ' whatever order the file system returns them.
            allDiskPointer = Directory.GetFiles("D:")
            ListBox1.Items.Clear() 'initialize listbox every time event occurs
            For Each allDiskFilePath In allDiskPointer
                ListBox1.Items.Add(allDiskFilePath)
            Next

            Dim allDiskFileName As String
            ' The folder is read a second time for the display names; pairing ListBox2 with
            ' ListBox1 by index relies on both reads returning the same files in the same order.
            allDiskPointer = Directory.GetFiles("D:")
            ListBox2.Items.Clear()
            For Each allDiskFileName In allDiskPointer
                allDiskFileName = Path.GetFileNameWithoutExtension(allDiskFileName) 'to get only name, not extension
                ListBox2.Items.Add(allDiskFileName)
            Next

            ' autoStart makes every later URL assignment begin playing at once, which is how
            ' selecting a track starts it; playCount 1 plays each file once, so the player stops
            ' at the end and Timer2 can move on.
            AxWindowsMediaPlayer1.settings.autoStart = True
            AxWindowsMediaPlayer1.settings.playCount = 1
            AxWindowsMediaPlayer1.settings.mute = False
            AxWindowsMediaPlayer1.settings.volume = 25
            ' Right after the Clear above nothing is selected yet, so the file is actually loaded
            ' through the selection change below.
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
            ' A disc with no files leaves no item 0, so nothing is selected and nothing plays.
            If ListBox1.Items.Count > 0 Then
                ListBox1.SelectedItem = ListBox1.Items.Item(0)
                ' Selecting item 0 of ListBox2 raises ListBox2_SelectedIndexChanged, which hands
                ' the first file's path to the player and so starts it; TextBox1 then reads 1.
                ListBox2.SelectedItem = ListBox2.Items.Item(0)
                TextBox1.Text = ListBox1.SelectedIndex + 1
                TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem) ' name, not extension
                ' Timer1 starts polling for the playing state so it can fetch the duration.
                Timer1.Enabled = True
            End If

        ElseIf Directory.Exists("D:") = False Then
            ' NO DISC in TextBox2 is the marker PlayButton_Click tests to decide whether to read
            ' the drive again.
            TextBox2.Text = "NO DISC"
        End If
    End Sub

    Public durationString As String

    ''' <summary>
    ''' Keeps ListBox1 on the same index as ListBox2, shows the number and name, and loads the
    ''' paired path into the player; every track change in this form, from a list click, Forward,
    ''' Back, Timer2 or loading, passes through here.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
        TextBox1.Text = ListBox1.SelectedIndex + 1
        TextBox2.Text = ListBox2.SelectedItem
        ' With autoStart on, assigning the URL starts the new file straight away.
        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Any change of the number or title text, including volume and mute messages, restarts the
    ''' duration lookup; once Timer1 sees the playing state it refreshes TextBox3 and turns Timer2
    ''' on again.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Timer1.Enabled = True
    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Handles both the button and the menu item. With NO DISC showing it first reads drive D: the
    ''' same way Form1_Load does; then it reloads the selected file if STOP cleared the URL and
    ''' calls play.
    ''' </summary>
    Private Sub PlayButton_Click(sender As System.Object, e As System.EventArgs) Handles PLAYToolStripMenuItem.Click, PlayButton.Click

        ' The message is compared exactly, so any other title text skips the rescan.
        If TextBox2.Text = "NO DISC" Then
            Dim allDiskPointer() As String
            Dim allDiskFilePath As String
            If Directory.Exists("D:") Then ' if disk file IS A WAY do next lines
                allDiskPointer = Directory.GetFiles("D:")
                ListBox1.Items.Clear() 'initialize listbox every time event occurs
                For Each allDiskFilePath In allDiskPointer
                    ListBox1.Items.Add(allDiskFilePath)
                Next

                Dim allDiskFileName As String
                allDiskPointer = Directory.GetFiles("D:")
                ListBox2.Items.Clear()
                For Each allDiskFileName In allDiskPointer
                    allDiskFileName = Path.GetFileNameWithoutExtension(allDiskFileName) 'to get only name, not extension
                    ListBox2.Items.Add(allDiskFileName)
                Next

                AxWindowsMediaPlayer1.settings.autoStart = True
                AxWindowsMediaPlayer1.settings.playCount = 1
                AxWindowsMediaPlayer1.settings.mute = False
                AxWindowsMediaPlayer1.settings.volume = 25
                AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                ' An empty disc leaves NO DISC shown, so PLAY reads the drive again next time.
                If ListBox1.Items.Count > 0 Then
                    ListBox1.SelectedItem = ListBox1.Items.Item(0)
                    ListBox2.SelectedItem = ListBox2.Items.Item(0)
                    TextBox1.Text = ListBox1.SelectedIndex + 1
                    TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem) ' name, not extension
                    Timer1.Enabled = True
                End If

            ElseIf Directory.Exists("D:") = False Then
                TextBox2.Text = "NO DISC"
            End If
            ' Still inside the NO DISC branch, this is reached only when the scan above left
            ' TextBox2 empty; it reads D: again the same way.
            If TextBox2.Text = "" Then
                Dim allDiskPointer2() As String
                Dim allDiskFilePath2 As String
                If Directory.Exists("D:") Then ' if disk file IS A WAY do next lines
                    allDiskPointer2 = Directory.GetFiles("D:")
                    ListBox1.Items.Clear() 'initialize listbox every time event occurs
                    For Each allDiskFilePath2 In allDiskPointer2
                        ListBox1.Items.Add(allDiskFilePath2)
                    Next

                    Dim allDiskFileName As String
                    allDiskPointer2 = Directory.GetFiles("D:")
                    ListBox2.Items.Clear()
                    For Each allDiskFileName In allDiskPointer2
                        allDiskFileName = Path.GetFileNameWithoutExtension(allDiskFileName) 'to get only name, not extension
                        ListBox2.Items.Add(allDiskFileName)
                    Next

                    AxWindowsMediaPlayer1.settings.autoStart = True
                    AxWindowsMediaPlayer1.settings.playCount = 1
                    AxWindowsMediaPlayer1.settings.mute = False
                    AxWindowsMediaPlayer1.settings.volume = 25
                    AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                    ListBox1.SelectedItem = ListBox1.Items.Item(0)
                    ListBox2.SelectedItem = ListBox2.Items.Item(0)
                    TextBox1.Text = ListBox1.SelectedIndex + 1
                    TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem) ' name, not extension
                    Timer1.Enabled = True
                End If
                ' Runs whenever the block above set a title and repeats the same scan; if D: is
                ' gone by then, the title is blanked instead of reading NO DISC.
                If TextBox2.Text <> "" Then
                    Dim allDiskPointer3() As String
                    Dim allDiskFilePath3 As String
                    If Directory.Exists("D:") Then
                        allDiskPointer3 = Directory.GetFiles("D:")
                        ListBox1.Items.Clear() 'initialize listbox every time event occurs
                        For Each allDiskFilePath3 In allDiskPointer3
                            ListBox1.Items.Add(allDiskFilePath3)
                        Next

                        Dim allDiskFileName As String
                        allDiskPointer3 = Directory.GetFiles("D:")
                        ListBox2.Items.Clear()
                        For Each allDiskFileName In allDiskPointer3
                            allDiskFileName = Path.GetFileNameWithoutExtension(allDiskFileName) 'to get only name, not extension
                            ListBox2.Items.Add(allDiskFileName)
                        Next

                        AxWindowsMediaPlayer1.settings.autoStart = True
                        AxWindowsMediaPlayer1.settings.playCount = 1
                        AxWindowsMediaPlayer1.settings.mute = False
                        AxWindowsMediaPlayer1.settings.volume = 25
                        AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
                        ListBox1.SelectedItem = ListBox1.Items.Item(0)
                        ListBox2.SelectedItem = ListBox2.Items.Item(0)
                        TextBox1.Text = ListBox1.SelectedIndex + 1
                        TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem) ' name, not extension
                        Timer1.Enabled = True
                    End If
                    If Directory.Exists("D:") = False Then
                        TextBox2.Text = ""
                    End If
                End If
            End If
        End If
        ' STOP clears the URL, so the selected file is loaded again here and starts from its beginning.
        If AxWindowsMediaPlayer1.URL = "" Then
            AxWindowsMediaPlayer1.URL = ListBox1.SelectedItem
        End If
        ' A stopped player, as after a track has ended, is started here.
        If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then 'wmpstop = 1
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            Timer1.Enabled = True
        End If
        ' play also resumes a track paused by INT., because pause keeps the position; Timer1 is
        ' turned on so the duration lookup runs for whatever is now playing.
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        Timer1.Enabled = True
    End Sub

    Public currentPositionString As String

    ''' <summary>
    ''' Pauses without clearing the URL, so PLAY continues from the same point. Timer2 is left
    ''' running and, while it is on, writes the position over this label at its next tick.
    ''' </summary>
    Private Sub InterruptionButton_Click(sender As System.Object, e As System.EventArgs) Handles INTERRUPTIONToolStripMenuItem.Click, InterruptionButton.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            TextBox4.Text = "中断"
        Else
            TextBox4.Text = "INT."
        End If
    End Sub

    ''' <summary>
    ''' Shows the stop label in the chosen language, then empties the player's URL; the list
    ''' selection is kept, and PlayButton_Click uses it to reload the same file.
    ''' </summary>
    Private Sub StopButton_Click(sender As System.Object, e As System.EventArgs) Handles STOPToolStripMenuItem.Click, StopButton.Click
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            TextBox4.Text = "停止"
        Else
            TextBox4.Text = "STOP"
        End If
        AxWindowsMediaPlayer1.URL = Nothing
        'above: this "URL = Nothing" line resets the player so that playing starts again from the selected item
    End Sub

    Private Sub ForwardButton_Click(sender As System.Object, e As System.EventArgs) Handles FORWARDToolStripMenuItem.Click, ForwardButton.Click
        ' TextBox1 holds the 1-based track number as text, and Val compares it with the integer
        ' count, e.g. "12" = 12 on the last of 12 files; with no disc, "" reads as 0 = 0.
        If Val(TextBox1.Text) = ListBox2.Items.Count Then
            ' Assigning the index it already has raises no SelectedIndexChanged, so nothing is
            ' reloaded.
            ListBox2.SelectedIndex = ListBox2.SelectedIndex 'do nothing at last state of listing, touch element index of ListBox2
        Else
            ' The change raises ListBox2_SelectedIndexChanged, which moves ListBox1 and loads the
            ' new file before the next lines run; e.g. on track 3 of 12, index 2 becomes 3 and
            ' TextBox1 shows 4.
            ListBox2.SelectedIndex = ListBox2.SelectedIndex + 1 'not last state, when click this button, selected index is arrowed by 1 regularly
            TextBox1.Text = ListBox1.SelectedIndex + 1 'to display # of index, at the moment listbox2 is a triger, 1 plus is a must(very)
            TextBox2.Text = ListBox2.SelectedItem
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Forward and goes through the same selection-change handler, e.g. index 4 (track 5)
    ''' becomes index 3 (track 4).
    ''' </summary>
    Private Sub BackButton_Click(sender As System.Object, e As System.EventArgs) Handles BACKToolStripMenuItem.Click, BackButton.Click
        ' Index 0 is the first track, and -1 is no disc, so Back does not move from there.
        If ListBox2.SelectedIndex <= 0 Then
            ListBox2.SelectedIndex = ListBox2.SelectedIndex 'do nothing at the beginning of listing(0, zero), touch element index of ListBox2
        Else
            ListBox2.SelectedIndex = ListBox2.SelectedIndex - 1
            TextBox1.Text = ListBox1.SelectedIndex + 1
            TextBox2.Text = ListBox2.SelectedItem
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the duration only once the new media is playing, copies it once, switches itself off
    ''' and passes polling to Timer2, so each track's length is fetched once per start.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        'run at once, after this event(timer1), timer2 occurs
        If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsPlaying Then 'playing is #3
            TextBox3.Text = AxWindowsMediaPlayer1.currentMedia.durationString
            Timer1.Enabled = False
            Timer2.Enabled = True
        End If
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        'run always right after Timer1, occurs many times
        'moving current position counter is here
        TextBox4.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentPositionString 'moving current position
        ' True on the last track: with 12 files, index 11 gives 11 + 1 = 12. With no disc, -1 + 1
        ' = 0 equals the empty count, so that case also takes this branch.
        If ListBox2.SelectedIndex + 1 = ListBox2.Items.Count Then 'countitems is connected by 1
            If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then 'wmpstop = 1
                ' Both timers stop and END replaces the duration; the self-assignments below keep
                ' the last track selected without reloading it.
                Timer2.Enabled = False
                ListBox1.SelectedIndex = ListBox1.SelectedIndex
                ListBox2.SelectedIndex = ListBox2.SelectedIndex
                TextBox1.Text = ListBox1.SelectedIndex + 1
                TextBox2.Text = ListBox2.SelectedItem
                Timer1.Enabled = False
                TextBox3.Text = "END"
            End If
        Else
            If AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then 'wmpstop = 1
                Timer2.Enabled = False
                ' TextBox4 was just set from currentPositionString in this same tick, so this
                ' tests the player's reported position text, not the STOP or INT. labels.
                If TextBox4.Text = "" Then
                    ' ListBox1 moves first; ListBox2's change then runs its handler, which puts
                    ' ListBox1 on the same index and loads the next path, e.g. from index 2 both
                    ' become 3 and TextBox1 shows 4.
                    ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
                    ListBox2.SelectedIndex = ListBox2.SelectedIndex + 1 'when playing 3rd or larger index, index selectedindex of ListBox2
                    TextBox1.Text = ListBox1.SelectedIndex + 1
                    TextBox2.Text = ListBox2.SelectedItem
                    ' Timer1 restarts to fetch the new track's duration and turn Timer2 back on.
                    Timer1.Enabled = True
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Raises the player volume one step from its current value (25 after loading) and shows the
    ''' level in the title box; that text change also re-arms Timer1.
    ''' </summary>
    Private Sub VolUpButton_Click(sender As System.Object, e As System.EventArgs) Handles VOLUMEUPToolStripMenuItem.Click, VolUpButton.Click
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume + 1
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            TextBox2.Text = "音量: " & AxWindowsMediaPlayer1.settings.volume
        Else
            TextBox2.Text = "VOLUME: " & AxWindowsMediaPlayer1.settings.volume
        End If
    End Sub

    ''' <summary>
    ''' Same as volume up, but one step down.
    ''' </summary>
    Private Sub VolDownButton_Click(sender As System.Object, e As System.EventArgs) Handles VOLUMEDOWNToolStripMenuItem.Click, VolDownButton.Click
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume - 1
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            TextBox2.Text = "音量: " & AxWindowsMediaPlayer1.settings.volume
        Else
            TextBox2.Text = "VOLUME: " & AxWindowsMediaPlayer1.settings.volume
        End If
    End Sub

    ''' <summary>
    ''' Toggles mute without touching the volume setting, so unmuting returns to the earlier level;
    ''' while muted the title box shows 0, and unmuting rebuilds the file name from ListBox1's
    ''' selected path.
    ''' </summary>
    Private Sub MuteButton_Click(sender As System.Object, e As System.EventArgs) Handles MUTEToolStripMenuItem.Click, MuteButton.Click
        If AxWindowsMediaPlayer1.settings.mute = False Then
            AxWindowsMediaPlayer1.settings.mute = True
            If GuidanceJapaneseToolStripMenuItem.Checked = True Then
                TextBox2.Text = "音量: " & 0
            Else
                TextBox2.Text = "VOLUME: " & 0
            End If
        ElseIf AxWindowsMediaPlayer1.settings.mute = True Then
            AxWindowsMediaPlayer1.settings.mute = False
            TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Hovering over volume up previews the current level in the title box, and leaving puts the
    ''' name back.
    ''' </summary>
    Private Sub VolUpButton_MouseEnter(sender As System.Object, e As System.EventArgs) Handles VolUpButton.MouseEnter
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            TextBox2.Text = "音量: " & AxWindowsMediaPlayer1.settings.volume
        Else
            TextBox2.Text = "VOLUME: " & AxWindowsMediaPlayer1.settings.volume
        End If
    End Sub

    Private Sub VolUpButton_MouseLeave(sender As System.Object, e As System.EventArgs) Handles VolUpButton.MouseLeave
        ' The title is rebuilt from ListBox1's selected path rather than restored from saved text,
        ' so any message shown before the hover is replaced by the file name.
        TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem)
    End Sub

    Private Sub VolDownButton_MouseEnter(sender As System.Object, e As System.EventArgs) Handles VolDownButton.MouseEnter
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            TextBox2.Text = "音量: " & AxWindowsMediaPlayer1.settings.volume
        Else
            TextBox2.Text = "VOLUME: " & AxWindowsMediaPlayer1.settings.volume
        End If
    End Sub

    Private Sub VolDownButton_MouseLeave(sender As System.Object, e As System.EventArgs) Handles VolDownButton.MouseLeave
        ' Same restore as when leaving the volume up button.
        TextBox2.Text = Path.GetFileNameWithoutExtension(ListBox1.SelectedItem)
    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CLOSEToolStripMenuItem.Click, CloseButton.Click
        Close()
    End Sub


    ''' <summary>
    ''' Each colour item sets only Panel1's background and the choice is not stored by this code, so
    ''' it lasts until another item is picked or the form closes.
    ''' </summary>
    Private Sub DEFAULTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DEFAULTToolStripMenuItem.Click
        Panel1.BackColor = System.Drawing.Color.DimGray
    End Sub

    ''' <summary>
    ''' Light and dark variants differ only in the red, green and blue values passed to FromArgb,
    ''' which leaves the colour fully opaque.
    ''' </summary>
    Private Sub WHITELightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WHITELightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(254, 254, 245)
    End Sub

    Private Sub WHITEDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WHITEDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(247, 247, 255)
    End Sub

    Private Sub BLACKLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BLACKLightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(0, 0, 0)
    End Sub

    Private Sub BLACKDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BLACKDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(48, 52, 52)
    End Sub

    Private Sub GREYLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GREYLightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(216, 218, 218)
    End Sub

    Private Sub GREYDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GREYDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(85, 79, 77)
    End Sub

    Private Sub REDLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles REDLightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(238, 65, 40)
    End Sub

    Private Sub REDDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles REDDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(183, 36, 15)
    End Sub

    Private Sub GREENLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GREENLightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(237, 254, 240)
    End Sub

    Private Sub GREENDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GREENDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(4, 77, 17)
    End Sub

    Private Sub GREENMediumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GREENMediumToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(94, 187, 0)
    End Sub

    Private Sub PINKLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PINKLightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(255, 230, 232)
    End Sub

    Private Sub PINKDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PINKDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(255, 119, 130)
    End Sub

    Private Sub BLUELightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BLUELightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(168, 213, 253)
    End Sub

    Private Sub BLUEDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BLUEDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(5, 28, 103)
    End Sub

    Private Sub BLUEMediumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BLUEMediumToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(21, 99, 185)
    End Sub

    Private Sub BLUEGreyishToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BLUEGreyishToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(145, 166, 221)
    End Sub

    Private Sub YELLOWLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YELLOWLightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(254, 255, 223)
    End Sub

    Private Sub YELLOWMediumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YELLOWMediumToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(242, 247, 85)
    End Sub

    Private Sub PURPLELightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PURPLELightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(248, 209, 254)
    End Sub

    Private Sub PURPLEDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PURPLEDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(82, 2, 94)
    End Sub

    Private Sub ORANGELightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ORANGELightToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(252, 219, 120)
    End Sub

    Private Sub ORANGEDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ORANGEDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(243, 184, 5)
    End Sub

    Private Sub BROWNDarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BROWNDarkToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(101, 69, 52)
    End Sub

    ''' <summary>
    ''' Like the other colour items, this overwrites whatever colour was picked before.
    ''' </summary>
    Private Sub BEIGEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BEIGEToolStripMenuItem.Click
        Panel1.BackColor = Color.FromArgb(221, 214, 189)
    End Sub

    ''' <summary>
    ''' Relabels all nine buttons from the item's Checked state; the INT., STOP, volume and mute
    ''' messages read the same state each time they are written, so they follow the switch from then
    ''' on.
    ''' </summary>
    Private Sub GuidanceJapaneseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GuidanceJapaneseToolStripMenuItem.Click
        If GuidanceJapaneseToolStripMenuItem.Checked = True Then
            PlayButton.Text = "再生"
            InterruptionButton.Text = "中断"
            StopButton.Text = "停止"
            BackButton.Text = "戻る"
            ForwardButton.Text = "前へ"
            VolUpButton.Text = "音量▲"
            VolDownButton.Text = "▼音量"
            MuteButton.Text = "音消"
            CloseButton.Text = "閉"
            ' Only the exact mute text is translated, e.g. VOLUME: 0 becomes its Japanese form;
            ' other volume levels, and labels already shown in TextBox4, keep their language until
            ' they are rewritten.
            If TextBox2.Text = "VOLUME: " & 0 Then
                TextBox2.Text = "音量: " & 0
            End If
        Else
            PlayButton.Text = "PLAY"
            InterruptionButton.Text = "INT."
            StopButton.Text = "STOP"
            BackButton.Text = "BACK"
            ForwardButton.Text = "FWD."
            VolUpButton.Text = "VOL.▲"
            VolDownButton.Text = "▼VOL."
            MuteButton.Text = "MUTE"
            CloseButton.Text = "CLOSE"
            ' The reverse of the check above, for switching back to English.
            If TextBox2.Text = "音量: " & 0 Then
                TextBox2.Text = "VOLUME: " & 0
            End If
        End If
    End Sub
End Class
