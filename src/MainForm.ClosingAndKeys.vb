' Handles two events of the main window: shutdown and function-key shortcuts for twelve numbered
' audio slots. When the window closes, the code may ask the user to confirm, then saves settings,
' finishes the log, stops and releases every shared media player, and closes the other open forms.
' All player and flag state lives in the Support module, so this code only reads and tears down
' what other code created. The key handler turns F1 to F12, with or without Alt or Shift, into
' clicks on that slot's Play, Pause or Stop button.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports AudioGenie
Imports MediaPlayer

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Shutdown runs in a fixed order: optional confirmation, then hide, persist, log, release
    ''' players, and close the other forms last.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim blnAnyLoaded As Boolean = False
        ' Slots are numbered 1 to 12, so index 0 of g_Loaded is never checked.
        For intIndex As Integer = 1 To 12
            If Support.g_Loaded(intIndex) Then
                blnAnyLoaded = True
            End If
        Next

        Dim result As DialogResult
        ' Only a user close or an Application.Exit call can prompt, so a system shutdown closes
        ' without asking. The prompt is also skipped when g_NoExitPrompt is set or no slot is
        ' loaded. For example, with only slot 3 loaded, the user is asked before closing.
        If (e.CloseReason = CloseReason.UserClosing Or e.CloseReason = CloseReason.ApplicationExitCall) AndAlso (Not Support.g_NoExitPrompt And blnAnyLoaded) Then
            ' Button2 (No) is the default, so pressing Enter keeps the application running.
            result = MessageBox.Show("All audio will end immediately." & vbCrLf & "Are you sure you want to close?", CompanyInfo._DisplayProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.No Then
                ' Exit Sub happens before any teardown, so a cancelled close leaves settings, the
                ' log and every player untouched.
                e.Cancel = True
                Exit Sub
            End If
            If result = DialogResult.Yes Then
                e.Cancel = False
            End If
        End If

        ' Setting Opacity to 0 hides the window at once while the slower cleanup below runs.
        Opacity = 0
        Support.SaveSettings()
        ' The closing entry must be written before CloseLog, or it would have nowhere to go.
        Support.AppendLog("Application Closed")
        Support.CloseLog()

        ' Each slot's player is checked for Nothing because a slot that never played has no
        ' player. Stop runs before Close.
        If Support.g_MediaPlayer(1) IsNot Nothing Then
            Support.g_MediaPlayer(1).Stop()
            Support.g_MediaPlayer(1).Close()
        End If
        If Support.g_MediaPlayer(2) IsNot Nothing Then
            Support.g_MediaPlayer(2).Stop()
            Support.g_MediaPlayer(2).Close()
        End If
        If Support.g_MediaPlayer(3) IsNot Nothing Then
            Support.g_MediaPlayer(3).Stop()
            Support.g_MediaPlayer(3).Close()
        End If
        If Support.g_MediaPlayer(4) IsNot Nothing Then
            Support.g_MediaPlayer(4).Stop()
            Support.g_MediaPlayer(4).Close()
        End If
        If Support.g_MediaPlayer(5) IsNot Nothing Then
            Support.g_MediaPlayer(5).Stop()
            Support.g_MediaPlayer(5).Close()
        End If
        If Support.g_MediaPlayer(6) IsNot Nothing Then
            Support.g_MediaPlayer(6).Stop()
            Support.g_MediaPlayer(6).Close()
        End If
        If Support.g_MediaPlayer(7) IsNot Nothing Then
            Support.g_MediaPlayer(7).Stop()
            Support.g_MediaPlayer(7).Close()
        End If
        If Support.g_MediaPlayer(8) IsNot Nothing Then
            Support.g_MediaPlayer(8).Stop()
            Support.g_MediaPlayer(8).Close()
        End If
        If Support.g_MediaPlayer(9) IsNot Nothing Then
            Support.g_MediaPlayer(9).Stop()
            Support.g_MediaPlayer(9).Close()
        End If
        If Support.g_MediaPlayer(10) IsNot Nothing Then
            Support.g_MediaPlayer(10).Stop()
            Support.g_MediaPlayer(10).Close()
        End If
        If Support.g_MediaPlayer(11) IsNot Nothing Then
            Support.g_MediaPlayer(11).Stop()
            Support.g_MediaPlayer(11).Close()
        End If
        If Support.g_MediaPlayer(12) IsNot Nothing Then
            Support.g_MediaPlayer(12).Stop()
            Support.g_MediaPlayer(12).Close()
        End If
        ' The time and temperature announcement players are released the same way as the slot
        ' players.
        If Support.g_MediaPlayerTime IsNot Nothing Then
            Support.g_MediaPlayerTime.Stop()
            Support.g_MediaPlayerTime.Close()
        End If
        If Support.g_MediaPlayerTemperature IsNot Nothing Then
            Support.g_MediaPlayerTemperature.Stop()
            Support.g_MediaPlayerTemperature.Close()
        End If
        If Support.g_Chunk IsNot Nothing Then
            Support.g_Chunk.Dispose()
        End If
        Support.CloseWeather()

        Dim frm As Form
        ' ToArray takes a snapshot because closing a form changes Application.OpenForms during the
        ' loop. This form is skipped by name because it is already closing.
        For Each frm In Application.OpenForms.Cast(Of Form)().ToArray()
            If frm.Name <> Me.Name Then
                frm.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shortcuts go through PerformClick, so keys and mouse clicks share the same Click handlers.
    ''' PerformClick does nothing on a disabled or hidden button.
    ''' </summary>
    Private Sub MainForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Modifiers is compared exactly, so Alt+Shift or Ctrl combinations match neither of the
        ' first two branches and fall through to Play. For example, Ctrl+F2 plays slot 2.
        If e.Modifiers = Keys.Alt Then
            Select Case e.KeyCode
                Case Keys.T
                    ButtonTimeAnnounce.PerformClick()
                Case Keys.C
                    ButtonTemperatureAnnounce.PerformClick()
                ' Alt+F triggers the same temperature button as Alt+C.
                Case Keys.F
                    ButtonTemperatureAnnounce.PerformClick()
                Case Keys.F1
                    ButtonPause01.PerformClick()
                Case Keys.F2
                    ButtonPause02.PerformClick()
                Case Keys.F3
                    ButtonPause03.PerformClick()
                Case Keys.F4
                    ButtonPause04.PerformClick()
                Case Keys.F5
                    ButtonPause05.PerformClick()
                Case Keys.F6
                    ButtonPause06.PerformClick()
                Case Keys.F7
                    ButtonPause07.PerformClick()
                Case Keys.F8
                    ButtonPause08.PerformClick()
                Case Keys.F9
                    ButtonPause09.PerformClick()
                Case Keys.F10
                    ButtonPause10.PerformClick()
                Case Keys.F11
                    ButtonPause11.PerformClick()
                Case Keys.F12
                    ButtonPause12.PerformClick()
            End Select
        ElseIf e.Modifiers = Keys.Shift Then
            ' Shift plus F1 to F12 stops the slot with the same number.
            Select Case e.KeyCode
                Case Keys.F1
                    ButtonStop01.PerformClick()
                Case Keys.F2
                    ButtonStop02.PerformClick()
                Case Keys.F3
                    ButtonStop03.PerformClick()
                Case Keys.F4
                    ButtonStop04.PerformClick()
                Case Keys.F5
                    ButtonStop05.PerformClick()
                Case Keys.F6
                    ButtonStop06.PerformClick()
                Case Keys.F7
                    ButtonStop07.PerformClick()
                Case Keys.F8
                    ButtonStop08.PerformClick()
                Case Keys.F9
                    ButtonStop09.PerformClick()
                Case Keys.F10
                    ButtonStop10.PerformClick()
                Case Keys.F11
                    ButtonStop11.PerformClick()
                Case Keys.F12
                    ButtonStop12.PerformClick()
            End Select
        Else
            ' Any other key with no matching case, such as a plain letter, is ignored.
            Select Case e.KeyCode
                Case Keys.F1
                    ButtonPlay01.PerformClick()
                Case Keys.F2
                    ButtonPlay02.PerformClick()
                Case Keys.F3
                    ButtonPlay03.PerformClick()
                Case Keys.F4
                    ButtonPlay04.PerformClick()
                Case Keys.F5
                    ButtonPlay05.PerformClick()
                Case Keys.F6
                    ButtonPlay06.PerformClick()
                Case Keys.F7
                    ButtonPlay07.PerformClick()
                Case Keys.F8
                    ButtonPlay08.PerformClick()
                Case Keys.F9
                    ButtonPlay09.PerformClick()
                Case Keys.F10
                    ButtonPlay10.PerformClick()
                Case Keys.F11
                    ButtonPlay11.PerformClick()
                Case Keys.F12
                    ButtonPlay12.PerformClick()
            End Select
        End If
    End Sub

End Class
