' Stand-in for Windows Media Player's ActiveX control (AxWMPLib and WMPLib), a COM device and
' renderer on Windows that can't be had here. It makes no sound: a clock runs in real time against
' the file's length, read through TagLibSharp, so that the program sees a track play, end and move on.
Imports System.Diagnostics
Imports System.Windows.Forms

Namespace WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private lastPath As String
        Private opened As Boolean
        Private length As TimeSpan
        Private ReadOnly clock As New Stopwatch()

        Public Property OcxState As AxHost.State
        Public ReadOnly Property settings As New PlayerSettings()
        Public ReadOnly Property Ctlcontrols As New PlayerControls(Me)
        Public ReadOnly Property currentMedia As PlayerMedia

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>A file path loads that file; Nothing or "" closes the media.</summary>
        Public Property URL As String
            Get
                Return If(opened, lastPath, "")
            End Get
            Set(value As String)
                clock.Reset()
                opened = Not String.IsNullOrEmpty(value)
                If Not opened Then Return
                lastPath = value
                Try
                    length = TagLib.File.Create(value).Properties.Duration
                Catch ex As Exception
                    length = TimeSpan.Zero
                End Try
                _currentMedia = New PlayerMedia(length)
                If settings.autoStart Then clock.Start()
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                If Not opened Then Return WMPLib.WMPPlayState.wmppsUndefined
                If clock.Elapsed >= length Then Return WMPLib.WMPPlayState.wmppsStopped
                Return If(clock.IsRunning, WMPLib.WMPPlayState.wmppsPlaying, WMPLib.WMPPlayState.wmppsPaused)
            End Get
        End Property

        ''' <summary>With no file loaded (as after a close) it does nothing; at a file's end it starts from 0:00.</summary>
        Friend Sub Play()
            If Not opened Then Return
            If clock.Elapsed >= length Then clock.Reset()
            clock.Start()
        End Sub

        Friend Sub Pause()
            clock.Stop()
        End Sub

        Friend ReadOnly Property Position As TimeSpan
            Get
                Return clock.Elapsed
            End Get
        End Property

        Friend Shared Function FormatClock(time As TimeSpan) As String
            Return String.Format("{0:00}:{1:00}", Math.Floor(time.TotalMinutes), time.Seconds)
        End Function
    End Class

    Public Class PlayerSettings
        Private volumeValue As Integer = 50

        Public Property autoStart As Boolean = True
        Public Property playCount As Integer = 1
        Public Property mute As Boolean

        ''' <summary>0 to 100, as on the real control; muting leaves it as it was.</summary>
        Public Property volume As Integer
            Get
                Return volumeValue
            End Get
            Set(value As Integer)
                volumeValue = Math.Max(0, Math.Min(100, value))
            End Set
        End Property
    End Class

    Public Class PlayerControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            player.Play()
        End Sub

        Public Sub pause()
            player.Pause()
        End Sub

        ''' <summary>The clock as "mm:ss" while playing or paused, "" otherwise.</summary>
        Public ReadOnly Property currentPositionString As String
            Get
                Select Case player.playState
                    Case WMPLib.WMPPlayState.wmppsPlaying, WMPLib.WMPPlayState.wmppsPaused
                        Return AxWindowsMediaPlayer.FormatClock(player.Position)
                    Case Else
                        Return ""
                End Select
            End Get
        End Property
    End Class

    Public Class PlayerMedia
        Friend Sub New(length As TimeSpan)
            durationString = AxWindowsMediaPlayer.FormatClock(TimeSpan.FromSeconds(Math.Round(length.TotalSeconds)))
        End Sub

        ''' <summary>The loaded file's length as "mm:ss".</summary>
        Public ReadOnly Property durationString As String
    End Class
End Namespace
