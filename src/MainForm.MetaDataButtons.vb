' Twelve click handlers, one per metadata button, each take the sound file from the matching slot
' of g_SoundFile, store it in g_MetadataFileName, ask CheckFile what kind of file it is, and open
' the info dialog for that kind. Button N always reads slot N, so these handlers read slots 1 to
' 12 and never slot 0. Every handler assigns g_MetadataFileName before CheckFile runs and before
' any dialog opens. All three dialogs are opened with ShowDialog, so a click finishes only after
' its dialog is closed.
Imports System.IO
Imports AudioGenieWrapper

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' g_MetadataFileName is set before the type is known. If CheckFile then gives a type outside
    ''' the three below, no dialog appears, but g_MetadataFileName still holds this slot's file.
    ''' </summary>
    Private Sub ButtonWaveInfo01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMetaData01.Click
        g_MetadataFileName = g_SoundFile(1)
        ' soundType has no As clause here, so it takes the type that CheckFile returns.
        Dim soundType = CheckFile(g_SoundFile(1))
        ' The type is tested against WAV, WMA and MP3 in turn. Any other result, an empty one
        ' included, falls through every branch and opens nothing.
        If soundType = "WAV" Then
            ' ShowDialog is modal, so this handler waits here until the dialog is closed.
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            ' One result can match only one of the three strings, so the order of the tests does
            ' not change which dialog opens.
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' This handler and the ten after it differ from the first only in the button they handle and
    ''' the slot they read, 2 to 12. A change to how one slot picks its dialog has to be repeated in
    ''' all twelve for the buttons to keep acting alike.
    ''' </summary>
    Private Sub ButtonWaveInfo02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData02.Click

        g_MetadataFileName = g_SoundFile(2)
        ' soundType is declared As String from here on, while the first handler leaves its type to
        ' be inferred. The three tests below are the same in both.
        Dim soundType As String = CheckFile(g_SoundFile(2))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData03.Click

        g_MetadataFileName = g_SoundFile(3)
        Dim soundType As String = CheckFile(g_SoundFile(3))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData04.Click

        g_MetadataFileName = g_SoundFile(4)
        Dim soundType As String = CheckFile(g_SoundFile(4))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData05.Click

        g_MetadataFileName = g_SoundFile(5)
        Dim soundType As String = CheckFile(g_SoundFile(5))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData06.Click

        ' A slot that holds no file still goes to CheckFile. Whatever CheckFile returns then
        ' decides whether a dialog opens, and only WAV, WMA or MP3 opens one.
        g_MetadataFileName = g_SoundFile(6)
        Dim soundType As String = CheckFile(g_SoundFile(6))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData07.Click

        g_MetadataFileName = g_SoundFile(7)
        Dim soundType As String = CheckFile(g_SoundFile(7))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData08.Click

        g_MetadataFileName = g_SoundFile(8)
        Dim soundType As String = CheckFile(g_SoundFile(8))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData09.Click

        g_MetadataFileName = g_SoundFile(9)
        Dim soundType As String = CheckFile(g_SoundFile(9))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData10.Click

        ' The slot is read twice, once for g_MetadataFileName and once for CheckFile. Both reads
        ' see the same file as long as nothing changes the slot between them.
        g_MetadataFileName = g_SoundFile(10)
        Dim soundType As String = CheckFile(g_SoundFile(10))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    Private Sub ButtonWaveInfo11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData11.Click

        g_MetadataFileName = g_SoundFile(11)
        Dim soundType As String = CheckFile(g_SoundFile(11))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Button 12 reads slot 12, the highest slot that any handler in this file reads.
    ''' </summary>
    Private Sub ButtonWaveInfo12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMetaData12.Click

        g_MetadataFileName = g_SoundFile(12)
        Dim soundType As String = CheckFile(g_SoundFile(12))
        If soundType = "WAV" Then
            'Windows dialog to access the Chunk Info System
            ChunkInfoDialog.ShowDialog()
        ElseIf soundType = "WMA" Then
            WmaInfoDialog.ShowDialog()
        ElseIf soundType = "MP3" Then
            Mp3InfoDialog.ShowDialog()
        End If

    End Sub

End Class
