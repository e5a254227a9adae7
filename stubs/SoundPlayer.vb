' Stand-in for the sound device player (namespace MediaPlayer). No sound device can be had here,
' so this player makes no sound: it opens the file, takes its real length from TagLibSharp and
' keeps the position with a clock while "playing".
Imports System.Diagnostics

Namespace MediaPlayer

    Public Class OpenFileEventArgs
        Inherits EventArgs
    End Class

    Public Class PlayFileEventArgs
        Inherits EventArgs
    End Class

    Public Class StopFileEventArgs
        Inherits EventArgs
    End Class

    Public Class PauseFileEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' One player. Events are raised on the caller's thread, inside the call that causes them.
    ''' The position is _start plus the time the clock has run since the last Play or Seek,
    ''' held at Duration once the end is reached.
    ''' </summary>
    Public Class SoundPlayer

        Public Event OpenFile As EventHandler(Of OpenFileEventArgs)
        Public Event PlayFile As EventHandler(Of PlayFileEventArgs)
        Public Event StopFile As EventHandler(Of StopFileEventArgs)
        Public Event PauseFile As EventHandler(Of PauseFileEventArgs)

        Private _path As String = Nothing
        Private _duration As Long = 0
        Private _start As Long = 0
        Private ReadOnly _clock As New Stopwatch()

        ' id is 1 to 12 for the decks, 13 for the time player and 14 for the temperature player;
        ' this player has no use for it.
        Public Sub New(ByVal id As Integer)
        End Sub

        Public Property Looping As Boolean = False
        ' Full volume, as the track bars start at their maximum of 1000.
        Public Property VolumeLeft As Integer = 1000
        Public Property VolumeRight As Integer = 1000

        ''' <summary>Length of the open file in milliseconds, 0 when nothing is open.</summary>
        Public ReadOnly Property Duration As Long
            Get
                Return _duration
            End Get
        End Property

        ''' <summary>Position in milliseconds. It stops at Duration.</summary>
        Public ReadOnly Property CurrentPosition As Long
            Get
                Return Math.Min(_start + _clock.ElapsedMilliseconds, _duration)
            End Get
        End Property

        ''' <summary>True while the clock runs and the end has not been reached.</summary>
        Public ReadOnly Property Playing As Boolean
            Get
                Return _clock.IsRunning AndAlso CurrentPosition < _duration
            End Get
        End Property

        ''' <summary>Opens the file and reads its length. The position starts at 0.</summary>
        Public Sub Open(ByVal path As String)
            Close()
            Using f As TagLib.File = TagLib.File.Create(path)
                _duration = CLng(f.Properties.Duration.TotalMilliseconds)
            End Using
            _path = path
            RaiseEvent OpenFile(Me, New OpenFileEventArgs())
        End Sub

        ''' <summary>
        ''' Starts or resumes the clock. A player left at the end starts again from 0. With no
        ''' file open this does nothing.
        ''' </summary>
        Public Sub Play()
            If _path Is Nothing Then Return
            If CurrentPosition >= _duration Then
                _start = 0
                _clock.Reset()
            End If
            _clock.Start()
            RaiseEvent PlayFile(Me, New PlayFileEventArgs())
        End Sub

        ''' <summary>Holds the position. With no file open this does nothing.</summary>
        Public Sub Pause()
            If _path Is Nothing Then Return
            Hold()
            RaiseEvent PauseFile(Me, New PauseFileEventArgs())
        End Sub

        ''' <summary>Halts playing where it is; it does not rewind (the program calls Seek(0)).</summary>
        Public Sub [Stop]()
            Hold()
            RaiseEvent StopFile(Me, New StopFileEventArgs())
        End Sub

        ''' <summary>Moves the position to the given milliseconds.</summary>
        Public Sub Seek(ByVal position As Long)
            _start = Math.Max(0, Math.Min(position, _duration))
            If _clock.IsRunning Then
                _clock.Restart()
            Else
                _clock.Reset()
            End If
        End Sub

        ''' <summary>Lets go of the file. A later Open works as the first one did.</summary>
        Public Sub Close()
            _clock.Reset()
            _path = Nothing
            _duration = 0
            _start = 0
        End Sub

        ' Stops the clock and keeps the position it had reached.
        Private Sub Hold()
            _start = CurrentPosition
            _clock.Reset()
        End Sub

    End Class

End Namespace
