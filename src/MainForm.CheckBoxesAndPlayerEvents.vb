' Keeps per-deck state in shared arrays in step with the form's controls for twelve numbered
' decks, and reacts to each deck's player events. Chain and lock checkboxes copy their Checked
' state into g_Chain and g_LockVolume at the slot matching the deck number. Player handlers switch
' TimerUpdateNN and g_Started: open and pause halt the update timer, stop also clears g_Started,
' and play cancels TimerStopNN, restarts updates, colors the deck label, logs the track and
' optionally sends it to RDS. Once _Initialized is set, the splitter handler keeps all twelve
' player splitters at one shared distance. The left volume trackbars push their value to the
' player and mirror it to the right channel while that deck's lock flag is set.
Imports System.Threading

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Buttons Mediaplayers "

#Region " Checkbox Chain Mediaplayers "

    ''' <summary>
    ''' Writes g_Chain(1) and the box color together, so after any CheckedChanged, including one
    ''' raised by setting Checked in code, the background matches the flag. The arrays are indexed
    ''' by deck number starting at 1, so they need at least 13 slots; slot 0 is never written here.
    ''' </summary>
    Private Sub CheckBoxChain01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain01.CheckedChanged
        ' Both branches assign the flag, so the array follows Checked in either direction, and
        ' unchecking restores g_NormalButtonColor instead of leaving the highlight.
        If CheckBoxChain01.Checked Then
            g_Chain(1) = True
            CheckBoxChain01.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(1) = False
            CheckBoxChain01.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for slot 2. The index is written into the code, so a copied checkbox handler
    ''' must have its slot number edited to match its deck.
    ''' </summary>
    Private Sub CheckBoxChain02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain02.CheckedChanged
        If CheckBoxChain02.Checked Then
            g_Chain(2) = True
            CheckBoxChain02.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(2) = False
            CheckBoxChain02.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain03 into g_Chain(3) and swaps its color between the two shared color
    ''' fields.
    ''' </summary>
    Private Sub CheckBoxChain03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain03.CheckedChanged
        If CheckBoxChain03.Checked Then
            g_Chain(3) = True
            CheckBoxChain03.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(3) = False
            CheckBoxChain03.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain04 into g_Chain(4). Because the colors come from g_CheckBoxSetColor and
    ''' g_NormalButtonColor, changing those fields restyles every chain box at once.
    ''' </summary>
    Private Sub CheckBoxChain04_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain04.CheckedChanged
        If CheckBoxChain04.Checked Then
            g_Chain(4) = True
            CheckBoxChain04.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(4) = False
            CheckBoxChain04.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain05 into g_Chain(5). Only this box's color changes, and neighbouring
    ''' decks' chain flags stay untouched.
    ''' </summary>
    Private Sub CheckBoxChain05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain05.CheckedChanged
        If CheckBoxChain05.Checked Then
            g_Chain(5) = True
            CheckBoxChain05.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(5) = False
            CheckBoxChain05.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain06 into g_Chain(6), for example checked gives True plus the set color.
    ''' </summary>
    Private Sub CheckBoxChain06_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain06.CheckedChanged
        If CheckBoxChain06.Checked Then
            g_Chain(6) = True
            CheckBoxChain06.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(6) = False
            CheckBoxChain06.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain07 into g_Chain(7) with the matching background color.
    ''' </summary>
    Private Sub CheckBoxChain07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain07.CheckedChanged
        If CheckBoxChain07.Checked Then
            g_Chain(7) = True
            CheckBoxChain07.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(7) = False
            CheckBoxChain07.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain08 into g_Chain(8) with the matching background color.
    ''' </summary>
    Private Sub CheckBoxChain08_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain08.CheckedChanged
        If CheckBoxChain08.Checked Then
            g_Chain(8) = True
            CheckBoxChain08.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(8) = False
            CheckBoxChain08.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain09 into g_Chain(9) with the matching background color.
    ''' </summary>
    Private Sub CheckBoxChain09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain09.CheckedChanged
        If CheckBoxChain09.Checked Then
            g_Chain(9) = True
            CheckBoxChain09.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(9) = False
            CheckBoxChain09.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain10 into g_Chain(10) with the matching background color.
    ''' </summary>
    Private Sub CheckBoxChain10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain10.CheckedChanged
        If CheckBoxChain10.Checked Then
            g_Chain(10) = True
            CheckBoxChain10.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(10) = False
            CheckBoxChain10.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain11 into g_Chain(11) with the matching background color.
    ''' </summary>
    Private Sub CheckBoxChain11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain11.CheckedChanged
        If CheckBoxChain11.Checked Then
            g_Chain(11) = True
            CheckBoxChain11.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(11) = False
            CheckBoxChain11.BackColor = g_NormalButtonColor
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxChain12 into g_Chain(12), the highest slot written by these handlers.
    ''' </summary>
    Private Sub CheckBoxChain12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxChain12.CheckedChanged
        If CheckBoxChain12.Checked Then
            g_Chain(12) = True
            CheckBoxChain12.BackColor = g_CheckBoxSetColor
        Else
            g_Chain(12) = False
            CheckBoxChain12.BackColor = g_NormalButtonColor
        End If
    End Sub

#End Region

#Region " Checkbox Lock Volume Mediaplayers "

    ''' <summary>
    ''' Lock handlers only set g_LockVolume and leave BackColor alone, unlike the chain boxes.
    ''' TrackBarVolumeLeft01_MouseMove reads g_LockVolume(1) to decide whether the right channel
    ''' follows the left one.
    ''' </summary>
    Private Sub CheckBoxLock01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock01.CheckedChanged
        ' Checking the box does not equalize the channels by itself. The right side catches up on
        ' the next mouse move over the left volume bar.
        If CheckBoxLock01.Checked Then
            g_LockVolume(1) = True
        Else
            g_LockVolume(1) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock02 into g_LockVolume(2), which TrackBarVolumeLeft02_MouseMove reads.
    ''' </summary>
    Private Sub CheckBoxLock02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock02.CheckedChanged
        If CheckBoxLock02.Checked Then
            g_LockVolume(2) = True
        Else
            g_LockVolume(2) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock03 into g_LockVolume(3), which TrackBarVolumeLeft03_MouseMove reads.
    ''' </summary>
    Private Sub CheckBoxLock03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock03.CheckedChanged
        If CheckBoxLock03.Checked Then
            g_LockVolume(3) = True
        Else
            g_LockVolume(3) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock04 into g_LockVolume(4), which TrackBarVolumeLeft04_MouseMove reads.
    ''' </summary>
    Private Sub CheckBoxLock04_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock04.CheckedChanged
        If CheckBoxLock04.Checked Then
            g_LockVolume(4) = True
        Else
            g_LockVolume(4) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock05 into g_LockVolume(5), which TrackBarVolumeLeft05_MouseMove reads.
    ''' </summary>
    Private Sub CheckBoxLock05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock05.CheckedChanged
        If CheckBoxLock05.Checked Then
            g_LockVolume(5) = True
        Else
            g_LockVolume(5) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock06 into g_LockVolume(6), which TrackBarVolumeLeft06_MouseMove reads.
    ''' </summary>
    Private Sub CheckBoxLock06_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock06.CheckedChanged
        If CheckBoxLock06.Checked Then
            g_LockVolume(6) = True
        Else
            g_LockVolume(6) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock07 into g_LockVolume(7), which TrackBarVolumeLeft07_MouseMove reads.
    ''' </summary>
    Private Sub CheckBoxLock07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock07.CheckedChanged
        If CheckBoxLock07.Checked Then
            g_LockVolume(7) = True
        Else
            g_LockVolume(7) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock08 into g_LockVolume(8).
    ''' </summary>
    Private Sub CheckBoxLock08_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock08.CheckedChanged
        If CheckBoxLock08.Checked Then
            g_LockVolume(8) = True
        Else
            g_LockVolume(8) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock09 into g_LockVolume(9).
    ''' </summary>
    Private Sub CheckBoxLock09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock09.CheckedChanged
        If CheckBoxLock09.Checked Then
            g_LockVolume(9) = True
        Else
            g_LockVolume(9) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock10 into g_LockVolume(10).
    ''' </summary>
    Private Sub CheckBoxLock10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock10.CheckedChanged
        If CheckBoxLock10.Checked Then
            g_LockVolume(10) = True
        Else
            g_LockVolume(10) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock11 into g_LockVolume(11).
    ''' </summary>
    Private Sub CheckBoxLock11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock11.CheckedChanged
        If CheckBoxLock11.Checked Then
            g_LockVolume(11) = True
        Else
            g_LockVolume(11) = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxLock12 into g_LockVolume(12).
    ''' </summary>
    Private Sub CheckBoxLock12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLock12.CheckedChanged
        If CheckBoxLock12.Checked Then
            g_LockVolume(12) = True
        Else
            g_LockVolume(12) = False
        End If
    End Sub

#End Region

#End Region

#Region " Media Events "

#Region " Media Player 1 "

    ''' <summary>
    ''' Has no Handles clause, so this handler and the other MediaPlayer handlers run only when
    ''' attached with AddHandler. Opening a file halts TimerUpdate01 and leaves g_Started(1) as it
    ''' was.
    ''' </summary>
    Private Sub MediaPlayer1_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate01.Enabled = False
    End Sub

    ''' <summary>
    ''' Stop halts refresh and also clears g_Started(1). Pause below only halts refresh, so
    ''' g_Started is what tells a stopped deck from a paused one.
    ''' </summary>
    Private Sub MediaPlayer1_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate01.Enabled = False
        g_Started(1) = False
    End Sub

    ''' <summary>
    ''' Pause keeps g_Started(1) True, so code that reads it still treats the deck as started.
    ''' </summary>
    Private Sub MediaPlayer1_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate01.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every play event for deck 1. It cancels any pending stop, restarts the update timer,
    ''' marks the deck started and colored, then logs the track and optionally sends it to RDS, in
    ''' that order.
    ''' </summary>
    Private Sub MediaPlayer1_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        ' Stopping TimerStop01 means its Tick cannot fire after playback has begun again.
        If TimerStop01.Enabled Then
            TimerStop01.Stop()
        End If

        ' The update timer and g_Started are set before logging, so the deck is already marked
        ' started when AppendLog and WriteRds run.
        TimerUpdate01.Enabled = True
        g_Started(1) = True

        ' The green label is set here but is not reset by the stop or pause handlers in this file.
        LabelDeck01.BackColor = Color.LightGreen

        ' The log line is built from the deck's labels, so they must already hold the new track's
        ' metadata when the play event fires.
        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist01.Text) Then
            ' With an empty artist and title "T", the line is just "T", so no leading " - "
            ' appears.
            LogLine = LabelTitle01.Text
        Else
            ' With artist "A" and title "T", this gives "A - T". An empty title still leaves the
            ' trailing separator, as in "A - ".
            LogLine = LabelArtist01.Text & " - " & LabelTitle01.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum01.Text) Then
            ' Continuing the example, album "X" turns "A - T" into "A - T - Album: X". An empty
            ' album adds nothing.
            LogLine = LogLine & " - Album: " & LabelAlbum01.Text
        End If

        ' One line is appended for each play event, so every play event for this deck writes
        ' another entry.
        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            ' Passes the raw label texts, empty ones included, with an empty string in the third
            ' position. Nothing is sent when g_RdsSupported is False.
            WriteRds(LabelArtist01.Text, LabelTitle01.Text, "", LabelAlbum01.Text, LabelTimeTotal01.Text, LabelTrack01.Text, LabelGenre01.Text, LabelYear01.Text)
        End If

    End Sub

#End Region

#Region " Media Player 2 "

    ''' <summary>
    ''' Deck 2 open event: halts TimerUpdate02 and leaves g_Started(2) unchanged.
    ''' </summary>
    Private Sub MediaPlayer2_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate02.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 2 stop event: halts updates and clears g_Started(2).
    ''' </summary>
    Private Sub MediaPlayer2_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate02.Enabled = False
        g_Started(2) = False
    End Sub

    ''' <summary>
    ''' Deck 2 pause event: halts updates but keeps g_Started(2).
    ''' </summary>
    Private Sub MediaPlayer2_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate02.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 2 play event, following the same order as deck 1 but reading only the deck 2 labels and
    ''' timers.
    ''' </summary>
    Private Sub MediaPlayer2_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        ' Cancels a running TimerStop02 so it cannot tick during the new playback.
        If TimerStop02.Enabled Then
            TimerStop02.Stop()
        End If

        TimerUpdate02.Enabled = True
        g_Started(2) = True

        LabelDeck02.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist02.Text) Then
            LogLine = LabelTitle02.Text
        Else
            ' For example, artist "A" and title "T" give "A - T".
            LogLine = LabelArtist02.Text & " - " & LabelTitle02.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum02.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum02.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            ' Sends deck 2's metadata, in the same argument order as deck 1.
            WriteRds(LabelArtist02.Text, LabelTitle02.Text, "", LabelAlbum02.Text, LabelTimeTotal02.Text, LabelTrack02.Text, LabelGenre02.Text, LabelYear02.Text)
        End If

    End Sub

#End Region

#Region " Media Player 3 "

    ''' <summary>
    ''' Deck 3 open event: halts TimerUpdate03.
    ''' </summary>
    Private Sub MediaPlayer3_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate03.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 3 stop event: halts updates and clears g_Started(3).
    ''' </summary>
    Private Sub MediaPlayer3_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate03.Enabled = False
        g_Started(3) = False
    End Sub

    ''' <summary>
    ''' Deck 3 pause event: halts updates while leaving g_Started(3) True.
    ''' </summary>
    Private Sub MediaPlayer3_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate03.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 3 play event, using TimerStop03, TimerUpdate03, slot 3 and the deck 3 labels.
    ''' </summary>
    Private Sub MediaPlayer3_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop03.Enabled Then
            TimerStop03.Stop()
        End If

        TimerUpdate03.Enabled = True
        g_Started(3) = True

        LabelDeck03.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist03.Text) Then
            LogLine = LabelTitle03.Text
        Else
            LogLine = LabelArtist03.Text & " - " & LabelTitle03.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum03.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum03.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            ' Each deck's RDS write replaces what was last sent, so the most recent play event
            ' across all decks decides what RDS carries.
            WriteRds(LabelArtist03.Text, LabelTitle03.Text, "", LabelAlbum03.Text, LabelTimeTotal03.Text, LabelTrack03.Text, LabelGenre03.Text, LabelYear03.Text)
        End If

    End Sub



#End Region

#Region " Media Player 4 "

    ''' <summary>
    ''' Deck 4 open event: halts TimerUpdate04.
    ''' </summary>
    Private Sub MediaPlayer4_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate04.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 4 stop event: halts updates and clears g_Started(4).
    ''' </summary>
    Private Sub MediaPlayer4_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate04.Enabled = False
        g_Started(4) = False
    End Sub

    ''' <summary>
    ''' Deck 4 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer4_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate04.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 4 play event, wired to slot 4 and the deck 4 controls.
    ''' </summary>
    Private Sub MediaPlayer4_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop04.Enabled Then
            TimerStop04.Stop()
        End If

        TimerUpdate04.Enabled = True
        g_Started(4) = True

        LabelDeck04.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist04.Text) Then
            LogLine = LabelTitle04.Text
        Else
            LogLine = LabelArtist04.Text & " - " & LabelTitle04.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum04.Text) Then
            ' With no artist, title "T" and album "X", the line becomes "T - Album: X".
            LogLine = LogLine & " - Album: " & LabelAlbum04.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist04.Text, LabelTitle04.Text, "", LabelAlbum04.Text, LabelTimeTotal04.Text, LabelTrack04.Text, LabelGenre04.Text, LabelYear04.Text)
        End If

    End Sub


#End Region

#Region " Media Player 5 "

    ''' <summary>
    ''' Deck 5 open event: halts TimerUpdate05.
    ''' </summary>
    Private Sub MediaPlayer5_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate05.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 5 stop event: halts updates and clears g_Started(5).
    ''' </summary>
    Private Sub MediaPlayer5_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate05.Enabled = False
        g_Started(5) = False
    End Sub

    ''' <summary>
    ''' Deck 5 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer5_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate05.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 5 play event, wired to slot 5 and the deck 5 controls.
    ''' </summary>
    Private Sub MediaPlayer5_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop05.Enabled Then
            TimerStop05.Stop()
        End If

        TimerUpdate05.Enabled = True
        g_Started(5) = True

        LabelDeck05.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist05.Text) Then
            LogLine = LabelTitle05.Text
        Else
            LogLine = LabelArtist05.Text & " - " & LabelTitle05.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum05.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum05.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist05.Text, LabelTitle05.Text, "", LabelAlbum05.Text, LabelTimeTotal05.Text, LabelTrack05.Text, LabelGenre05.Text, LabelYear05.Text)
        End If

    End Sub

#End Region

#Region " Media Player 6 "

    ''' <summary>
    ''' Deck 6 open event: halts TimerUpdate06.
    ''' </summary>
    Private Sub MediaPlayer6_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate06.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 6 stop event: halts updates and clears g_Started(6).
    ''' </summary>
    Private Sub MediaPlayer6_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate06.Enabled = False
        g_Started(6) = False
    End Sub

    ''' <summary>
    ''' Deck 6 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer6_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate06.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 6 play event, wired to slot 6 and the deck 6 controls.
    ''' </summary>
    Private Sub MediaPlayer6_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop06.Enabled Then
            TimerStop06.Stop()
        End If

        TimerUpdate06.Enabled = True
        g_Started(6) = True

        LabelDeck06.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist06.Text) Then
            LogLine = LabelTitle06.Text
        Else
            LogLine = LabelArtist06.Text & " - " & LabelTitle06.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum06.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum06.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist06.Text, LabelTitle06.Text, "", LabelAlbum06.Text, LabelTimeTotal06.Text, LabelTrack06.Text, LabelGenre06.Text, LabelYear06.Text)
        End If

    End Sub

#End Region

#Region " Media Player 7 "

    ''' <summary>
    ''' Deck 7 open event: halts TimerUpdate07.
    ''' </summary>
    Private Sub MediaPlayer7_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate07.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 7 stop event: halts updates and clears g_Started(7).
    ''' </summary>
    Private Sub MediaPlayer7_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate07.Enabled = False
        g_Started(7) = False
    End Sub

    ''' <summary>
    ''' Deck 7 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer7_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate07.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 7 play event, wired to slot 7 and the deck 7 controls.
    ''' </summary>
    Private Sub MediaPlayer7_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop07.Enabled Then
            TimerStop07.Stop()
        End If

        TimerUpdate07.Enabled = True
        g_Started(7) = True

        LabelDeck07.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist07.Text) Then
            LogLine = LabelTitle07.Text
        Else
            LogLine = LabelArtist07.Text & " - " & LabelTitle07.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum07.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum07.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist07.Text, LabelTitle07.Text, "", LabelAlbum07.Text, LabelTimeTotal07.Text, LabelTrack07.Text, LabelGenre07.Text, LabelYear07.Text)
        End If

    End Sub



#End Region

#Region " Media Player 8 "

    ''' <summary>
    ''' Deck 8 open event: halts TimerUpdate08.
    ''' </summary>
    Private Sub MediaPlayer8_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate08.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 8 stop event: halts updates and clears g_Started(8).
    ''' </summary>
    Private Sub MediaPlayer8_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate08.Enabled = False
        g_Started(8) = False
    End Sub

    ''' <summary>
    ''' Deck 8 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer8_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate08.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 8 play event, wired to slot 8 and the deck 8 controls.
    ''' </summary>
    Private Sub MediaPlayer8_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop08.Enabled Then
            TimerStop08.Stop()
        End If

        TimerUpdate08.Enabled = True
        g_Started(8) = True

        LabelDeck08.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist08.Text) Then
            LogLine = LabelTitle08.Text
        Else
            LogLine = LabelArtist08.Text & " - " & LabelTitle08.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum08.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum08.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist08.Text, LabelTitle08.Text, "", LabelAlbum08.Text, LabelTimeTotal08.Text, LabelTrack08.Text, LabelGenre08.Text, LabelYear08.Text)
        End If

    End Sub



#End Region

#Region " Media Player 9 "

    ''' <summary>
    ''' Deck 9 open event: halts TimerUpdate09.
    ''' </summary>
    Private Sub MediaPlayer9_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate09.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 9 stop event: halts updates and clears g_Started(9).
    ''' </summary>
    Private Sub MediaPlayer9_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate09.Enabled = False
        g_Started(9) = False
    End Sub

    ''' <summary>
    ''' Deck 9 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer9_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate09.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 9 play event, wired to slot 9 and the deck 9 controls.
    ''' </summary>
    Private Sub MediaPlayer9_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop09.Enabled Then
            TimerStop09.Stop()
        End If

        TimerUpdate09.Enabled = True
        g_Started(9) = True

        LabelDeck09.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist09.Text) Then
            LogLine = LabelTitle09.Text
        Else
            LogLine = LabelArtist09.Text & " - " & LabelTitle09.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum09.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum09.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist09.Text, LabelTitle09.Text, "", LabelAlbum09.Text, LabelTimeTotal09.Text, LabelTrack09.Text, LabelGenre09.Text, LabelYear09.Text)
        End If

    End Sub

#End Region

#Region " Media Player 10 "

    ''' <summary>
    ''' Deck 10 open event: halts TimerUpdate10.
    ''' </summary>
    Private Sub MediaPlayer10_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate10.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 10 stop event: halts updates and clears g_Started(10).
    ''' </summary>
    Private Sub MediaPlayer10_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate10.Enabled = False
        g_Started(10) = False
    End Sub

    ''' <summary>
    ''' Deck 10 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer10_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate10.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 10 play event, wired to slot 10 and the deck 10 controls.
    ''' </summary>
    Private Sub MediaPlayer10_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop10.Enabled Then
            TimerStop10.Stop()
        End If

        TimerUpdate10.Enabled = True
        g_Started(10) = True

        LabelDeck10.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist10.Text) Then
            LogLine = LabelTitle10.Text
        Else
            LogLine = LabelArtist10.Text & " - " & LabelTitle10.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum10.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum10.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist10.Text, LabelTitle10.Text, "", LabelAlbum10.Text, LabelTimeTotal10.Text, LabelTrack10.Text, LabelGenre10.Text, LabelYear10.Text)
        End If

    End Sub


#End Region

#Region " Media Player 11 "

    ''' <summary>
    ''' Deck 11 open event: halts TimerUpdate11.
    ''' </summary>
    Private Sub MediaPlayer11_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate11.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 11 stop event: halts updates and clears g_Started(11).
    ''' </summary>
    Private Sub MediaPlayer11_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate11.Enabled = False
        g_Started(11) = False
    End Sub

    ''' <summary>
    ''' Deck 11 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer11_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate11.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 11 play event, wired to slot 11 and the deck 11 controls.
    ''' </summary>
    Private Sub MediaPlayer11_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop11.Enabled Then
            TimerStop11.Stop()
        End If

        TimerUpdate11.Enabled = True
        g_Started(11) = True

        LabelDeck11.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist11.Text) Then
            LogLine = LabelTitle11.Text
        Else
            LogLine = LabelArtist11.Text & " - " & LabelTitle11.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum11.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum11.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist11.Text, LabelTitle11.Text, "", LabelAlbum11.Text, LabelTimeTotal11.Text, LabelTrack11.Text, LabelGenre11.Text, LabelYear11.Text)
        End If

    End Sub

#End Region

#Region " Media Player 12 "

    ''' <summary>
    ''' Deck 12 open event: halts TimerUpdate12.
    ''' </summary>
    Private Sub MediaPlayer12_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
        TimerUpdate12.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 12 stop event: halts updates and clears g_Started(12).
    ''' </summary>
    Private Sub MediaPlayer12_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
        TimerUpdate12.Enabled = False
        g_Started(12) = False
    End Sub

    ''' <summary>
    ''' Deck 12 pause event: halts updates only.
    ''' </summary>
    Private Sub MediaPlayer12_PauseFile(ByVal sender As Object, ByVal e As MediaPlayer.PauseFileEventArgs)
        TimerUpdate12.Enabled = False
    End Sub

    ''' <summary>
    ''' Deck 12 play event, wired to slot 12 and the deck 12 controls, the last of the numbered
    ''' decks.
    ''' </summary>
    Private Sub MediaPlayer12_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)

        If TimerStop12.Enabled Then
            TimerStop12.Stop()
        End If

        TimerUpdate12.Enabled = True
        g_Started(12) = True

        LabelDeck12.BackColor = Color.LightGreen

        Dim LogLine As String = ""

        ' Changed for show artist to display even if nothing was returned from the database.
        ' This is useful when using non-meta data containing files like WAV

        If String.IsNullOrEmpty(LabelArtist12.Text) Then
            LogLine = LabelTitle12.Text
        Else
            LogLine = LabelArtist12.Text & " - " & LabelTitle12.Text
        End If

        ' Add album info to log line if available
        If Not String.IsNullOrEmpty(LabelAlbum12.Text) Then
            LogLine = LogLine & " - Album: " & LabelAlbum12.Text
        End If

        AppendLog(LogLine)

        ' Update RDS if necessary
        If g_RdsSupported Then
            WriteRds(LabelArtist12.Text, LabelTitle12.Text, "", LabelAlbum12.Text, LabelTimeTotal12.Text, LabelTrack12.Text, LabelGenre12.Text, LabelYear12.Text)
        End If

    End Sub

#End Region

#Region " Media Player Time Events "

    ''' <summary>
    ''' Open and stop for the time player are deliberately empty. Unlike the numbered decks, they
    ''' touch no timer or g_Started slot.
    ''' </summary>
    Private Sub MediaPlayerTime_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
    End Sub

    Private Sub MediaPlayerTime_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
    End Sub

    ''' <summary>
    ''' Logs the current local time as formatted by ToLongTimeString, which follows the current
    ''' culture, for example "Manual Time Check: " followed by that time text.
    ''' </summary>
    Private Sub MediaPlayerTime_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)
        AppendLog("Manual Time Check: " + DateTime.Now.ToLongTimeString)
    End Sub

#End Region

#Region " Media Player Temperature Events "

    ''' <summary>
    ''' Open and stop for the temperature player do nothing.
    ''' </summary>
    Private Sub MediaPlayerTemperature_OpenFile(ByVal sender As Object, ByVal e As MediaPlayer.OpenFileEventArgs)
    End Sub

    Private Sub MediaPlayerTemperature_StopFile(ByVal sender As Object, ByVal e As MediaPlayer.StopFileEventArgs)
    End Sub

    ''' <summary>
    ''' Logs a fixed line on play. The temperature value itself is not included here.
    ''' </summary>
    Private Sub MediaPlayerTemperature_PlayFile(ByVal sender As Object, ByVal e As MediaPlayer.PlayFileEventArgs)
        AppendLog("Manual Temperature Check")
    End Sub

#End Region

#End Region

#Region " SplitContainers Events "

    ''' <summary>
    ''' One handler serves all twelve player SplitContainers. Whichever one the user drags becomes
    ''' the source, and every container, the sender included, is set to its distance.
    ''' </summary>
    Private Sub SplitContainerPlayer_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainerPlayer12.SplitterMoved, SplitContainerPlayer11.SplitterMoved, SplitContainerPlayer10.SplitterMoved, SplitContainerPlayer09.SplitterMoved, SplitContainerPlayer08.SplitterMoved, SplitContainerPlayer07.SplitterMoved, SplitContainerPlayer06.SplitterMoved, SplitContainerPlayer05.SplitterMoved, SplitContainerPlayer04.SplitterMoved, SplitContainerPlayer03.SplitterMoved, SplitContainerPlayer02.SplitterMoved, SplitContainerPlayer01.SplitterMoved

        ' Before _Initialized is set, splitter moves caused by form setup and layout are ignored,
        ' so they neither overwrite g_VerticalSplitterDistance nor resize the other players.
        If _Initialized Then

            Dim AdjustedSplitContainer As SplitContainer

            ' Changes the SplitterDistance for all players to ensure all splitters stay visually aligned

            AdjustedSplitContainer = CType(sender, SplitContainer)
            ' The shared distance is stored in g_VerticalSplitterDistance, so it can be read
            ' outside this handler. The CType cast would throw if a non-SplitContainer were ever
            ' wired to this handler.
            g_VerticalSplitterDistance = AdjustedSplitContainer.SplitterDistance

            ' Assigning SplitterDistance can throw if the value breaks a container's panel minimum
            ' sizes, so all twelve containers need compatible sizes and limits.
            SplitContainerPlayer01.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer02.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer03.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer04.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer05.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer06.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer07.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer08.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer09.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer10.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer11.SplitterDistance = g_VerticalSplitterDistance
            SplitContainerPlayer12.SplitterDistance = g_VerticalSplitterDistance

        End If
    End Sub

#End Region

#Region " TrackBars Events "

#Region " Adjust Player Volume Tracker "

    ' MOUSEMOVE ON TRACKBAR - set volume left signal and right signal depending of movement of TrackBar

    Private Sub TrackBarVolumeLeft01_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft01.MouseMove

        ' Runs on every mouse move over the bar, not only while dragging, so the current Value is
        ' re-applied to player 1 whenever the pointer passes over it.
        g_MediaPlayer(1).VolumeLeft = TrackBarVolumeLeft01.Value
        ' When deck 1 is locked, the right channel and the right bar follow the left one. For
        ' example, a left value of 40 makes VolumeRight and TrackBarVolumeRight01.Value both 40.
        If g_LockVolume(1) Then
            ' The right channel copies the player's VolumeLeft as read back, not the trackbar
            ' value directly.
            g_MediaPlayer(1).VolumeRight = g_MediaPlayer(1).VolumeLeft
            ' Setting Value throws ArgumentOutOfRangeException unless the right bar's Minimum to
            ' Maximum range contains the left bar's value.
            TrackBarVolumeRight01.Value = TrackBarVolumeLeft01.Value
        End If

    End Sub

    ''' <summary>
    ''' Deck 2 version: sends the left value to g_MediaPlayer(2) and mirrors it to the right side
    ''' while g_LockVolume(2) is True.
    ''' </summary>
    Private Sub TrackBarVolumeLeft02_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft02.MouseMove

        g_MediaPlayer(2).VolumeLeft = TrackBarVolumeLeft02.Value
        If g_LockVolume(2) Then
            g_MediaPlayer(2).VolumeRight = g_MediaPlayer(2).VolumeLeft
            TrackBarVolumeRight02.Value = TrackBarVolumeLeft02.Value
        End If

    End Sub

    ''' <summary>
    ''' Deck 3 version: sends the left value to g_MediaPlayer(3) and mirrors it to the right side
    ''' while g_LockVolume(3) is True.
    ''' </summary>
    Private Sub TrackBarVolumeLeft03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft03.MouseMove

        g_MediaPlayer(3).VolumeLeft = TrackBarVolumeLeft03.Value
        If g_LockVolume(3) Then
            g_MediaPlayer(3).VolumeRight = g_MediaPlayer(3).VolumeLeft
            TrackBarVolumeRight03.Value = TrackBarVolumeLeft03.Value
        End If

    End Sub

    ''' <summary>
    ''' Deck 4 version: sends the left value to g_MediaPlayer(4) and mirrors it to the right side
    ''' while g_LockVolume(4) is True.
    ''' </summary>
    Private Sub TrackBarVolumeLeft04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft04.MouseMove

        g_MediaPlayer(4).VolumeLeft = TrackBarVolumeLeft04.Value
        If g_LockVolume(4) Then
            g_MediaPlayer(4).VolumeRight = g_MediaPlayer(4).VolumeLeft
            TrackBarVolumeRight04.Value = TrackBarVolumeLeft04.Value
        End If

    End Sub

    ''' <summary>
    ''' Deck 5 version: sends the left value to g_MediaPlayer(5) and mirrors it to the right side
    ''' while g_LockVolume(5) is True.
    ''' </summary>
    Private Sub TrackBarVolumeLeft05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft05.MouseMove

        g_MediaPlayer(5).VolumeLeft = TrackBarVolumeLeft05.Value
        If g_LockVolume(5) Then
            g_MediaPlayer(5).VolumeRight = g_MediaPlayer(5).VolumeLeft
            TrackBarVolumeRight05.Value = TrackBarVolumeLeft05.Value
        End If

    End Sub

    ''' <summary>
    ''' Deck 6 version: sends the left value to g_MediaPlayer(6) and mirrors it to the right side
    ''' while g_LockVolume(6) is True.
    ''' </summary>
    Private Sub TrackBarVolumeLeft06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft06.MouseMove

        g_MediaPlayer(6).VolumeLeft = TrackBarVolumeLeft06.Value
        If g_LockVolume(6) Then
            g_MediaPlayer(6).VolumeRight = g_MediaPlayer(6).VolumeLeft
            TrackBarVolumeRight06.Value = TrackBarVolumeLeft06.Value
        End If

    End Sub

    ''' <summary>
    ''' Deck 7 version: g_MediaPlayer(7) must already exist when the pointer moves over this bar, or
    ''' the property access fails.
    ''' </summary>
    Private Sub TrackBarVolumeLeft07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarVolumeLeft07.MouseMove

        g_MediaPlayer(7).VolumeLeft = TrackBarVolumeLeft07.Value
        If g_LockVolume(7) Then
            g_MediaPlayer(7).VolumeRight = g_MediaPlayer(7).VolumeLeft
            ' Keeps the right bar's position in step with the player so the UI shows the mirrored
            ' level.
            TrackBarVolumeRight07.Value = TrackBarVolumeLeft07.Value
        End If

    End Sub

#End Region

#End Region

End Class
