' Keeps twelve cart players and their on-screen controls in step. The trackbar mouse-move handlers
' copy a slider's value into the matching g_MediaPlayer channel. When g_LockVolume is set for that
' cart, they also copy it to the other channel and the other slider. Each TimerUpdate tick for
' carts 1 to 4 reads the player's duration and position, refreshes the total, elapsed and
' remaining labels, and colours the remaining time against the warning thresholds. With chaining
' on, a tick can load a time or temperature check into the next cart and start it. When a cart
' runs out, the tick resets its controls and may set the g_Blink flag that TimerFlash reads to
' flash the eject button.
Option Strict On
Option Explicit On 

Imports System
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every mouse move over the slider, whether or not it is being dragged, so the player
    ''' volume is rewritten even when the value has not changed. With the lock on, the right channel
    ''' takes the value read back from the player's VolumeLeft, while the right slider is set
    ''' straight from the left slider. Setting Value in code does not raise MouseMove, so the left
    ''' and right handlers never call each other.
    ''' </summary>
    Private Sub TrackBarVolumeLeft08_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeLeft08.MouseMove
        g_MediaPlayer(8).VolumeLeft = TrackBarVolumeLeft08.Value
        If g_LockVolume(8) Then
            g_MediaPlayer(8).VolumeRight = g_MediaPlayer(8).VolumeLeft
            TrackBarVolumeRight08.Value = TrackBarVolumeLeft08.Value
        End If
    End Sub

    ''' <summary>
    ''' Carts 9 to 12 repeat the cart 8 handler with their own index. The player index, the lock
    ''' flag and the right slider must all belong to the same cart, or moving one slider would
    ''' change another cart.
    ''' </summary>
    Private Sub TrackBarVolumeLeft09_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeLeft09.MouseMove
        g_MediaPlayer(9).VolumeLeft = TrackBarVolumeLeft09.Value
        If g_LockVolume(9) Then
            g_MediaPlayer(9).VolumeRight = g_MediaPlayer(9).VolumeLeft
            TrackBarVolumeRight09.Value = TrackBarVolumeLeft09.Value
        End If
    End Sub

    Private Sub TrackBarVolumeLeft10_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeLeft10.MouseMove
        g_MediaPlayer(10).VolumeLeft = TrackBarVolumeLeft10.Value
        If g_LockVolume(10) Then
            g_MediaPlayer(10).VolumeRight = g_MediaPlayer(10).VolumeLeft
            TrackBarVolumeRight10.Value = TrackBarVolumeLeft10.Value
        End If
    End Sub

    Private Sub TrackBarVolumeLeft11_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeLeft11.MouseMove
        g_MediaPlayer(11).VolumeLeft = TrackBarVolumeLeft11.Value
        If g_LockVolume(11) Then
            g_MediaPlayer(11).VolumeRight = g_MediaPlayer(11).VolumeLeft
            TrackBarVolumeRight11.Value = TrackBarVolumeLeft11.Value
        End If
    End Sub

    Private Sub TrackBarVolumeLeft12_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeLeft12.MouseMove
        g_MediaPlayer(12).VolumeLeft = TrackBarVolumeLeft12.Value
        If g_LockVolume(12) Then
            g_MediaPlayer(12).VolumeRight = g_MediaPlayer(12).VolumeLeft
            TrackBarVolumeRight12.Value = TrackBarVolumeLeft12.Value
        End If
    End Sub

    ''' <summary>
    ''' Right-channel counterpart for cart 1: the right slider drives VolumeRight, and with the lock
    ''' on the left channel and left slider follow. Whichever slider was moved last therefore sets
    ''' both channels.
    ''' </summary>
    Private Sub TrackBarVolumeRight01_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight01.MouseMove
        g_MediaPlayer(1).VolumeRight = TrackBarVolumeRight01.Value
        If g_LockVolume(1) Then
            g_MediaPlayer(1).VolumeLeft = g_MediaPlayer(1).VolumeRight
            TrackBarVolumeLeft01.Value = TrackBarVolumeRight01.Value
        End If
    End Sub
    ''' <summary>
    ''' Carts 2 to 12 repeat this handler; the index into g_MediaPlayer and g_LockVolume and the
    ''' left slider it mirrors must match the handler's own cart.
    ''' </summary>
    Private Sub TrackBarVolumeRight02_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight02.MouseMove
        g_MediaPlayer(2).VolumeRight = TrackBarVolumeRight02.Value
        If g_LockVolume(2) Then
            g_MediaPlayer(2).VolumeLeft = g_MediaPlayer(2).VolumeRight
            TrackBarVolumeLeft02.Value = TrackBarVolumeRight02.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight03_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight03.MouseMove
        g_MediaPlayer(3).VolumeRight = TrackBarVolumeRight03.Value
        If g_LockVolume(3) Then
            g_MediaPlayer(3).VolumeLeft = g_MediaPlayer(3).VolumeRight
            TrackBarVolumeLeft03.Value = TrackBarVolumeRight03.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight04_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight04.MouseMove
        g_MediaPlayer(4).VolumeRight = TrackBarVolumeRight04.Value
        If g_LockVolume(4) Then
            g_MediaPlayer(4).VolumeLeft = g_MediaPlayer(4).VolumeRight
            TrackBarVolumeLeft04.Value = TrackBarVolumeRight04.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight05_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight05.MouseMove
        g_MediaPlayer(5).VolumeRight = TrackBarVolumeRight05.Value
        If g_LockVolume(5) Then
            g_MediaPlayer(5).VolumeLeft = g_MediaPlayer(5).VolumeRight
            TrackBarVolumeLeft05.Value = TrackBarVolumeRight05.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight06_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight06.MouseMove
        g_MediaPlayer(6).VolumeRight = TrackBarVolumeRight06.Value
        If g_LockVolume(6) Then
            g_MediaPlayer(6).VolumeLeft = g_MediaPlayer(6).VolumeRight
            TrackBarVolumeLeft06.Value = TrackBarVolumeRight06.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight07_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight07.MouseMove
        g_MediaPlayer(7).VolumeRight = TrackBarVolumeRight07.Value
        If g_LockVolume(7) Then
            g_MediaPlayer(7).VolumeLeft = g_MediaPlayer(7).VolumeRight
            TrackBarVolumeLeft07.Value = TrackBarVolumeRight07.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight08_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight08.MouseMove
        g_MediaPlayer(8).VolumeRight = TrackBarVolumeRight08.Value
        If g_LockVolume(8) Then
            g_MediaPlayer(8).VolumeLeft = g_MediaPlayer(8).VolumeRight
            TrackBarVolumeLeft08.Value = TrackBarVolumeRight08.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight09_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight09.MouseMove
        g_MediaPlayer(9).VolumeRight = TrackBarVolumeRight09.Value
        If g_LockVolume(9) Then
            g_MediaPlayer(9).VolumeLeft = g_MediaPlayer(9).VolumeRight
            TrackBarVolumeLeft09.Value = TrackBarVolumeRight09.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight10_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight10.MouseMove
        g_MediaPlayer(10).VolumeRight = TrackBarVolumeRight10.Value
        If g_LockVolume(10) Then
            g_MediaPlayer(10).VolumeLeft = g_MediaPlayer(10).VolumeRight
            TrackBarVolumeLeft10.Value = TrackBarVolumeRight10.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight11_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight11.MouseMove
        g_MediaPlayer(11).VolumeRight = TrackBarVolumeRight11.Value
        If g_LockVolume(11) Then
            g_MediaPlayer(11).VolumeLeft = g_MediaPlayer(11).VolumeRight
            TrackBarVolumeLeft11.Value = TrackBarVolumeRight11.Value
        End If
    End Sub
    Private Sub TrackBarVolumeRight12_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TrackBarVolumeRight12.MouseMove
        g_MediaPlayer(12).VolumeRight = TrackBarVolumeRight12.Value
        If g_LockVolume(12) Then
            g_MediaPlayer(12).VolumeLeft = g_MediaPlayer(12).VolumeRight
            TrackBarVolumeLeft12.Value = TrackBarVolumeRight12.Value
        End If
    End Sub

    ''' <summary>
    ''' One-shot timer: on its first tick it makes the form fully opaque, since WinForms clamps any
    ''' Opacity above 1.0 to 1.0. It then disables itself, so it does not fire again unless
    ''' something re-enables it.
    ''' </summary>
    Private Sub TimerChangeUi_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerChangeUi.Tick
        Me.Opacity = 1.01
        TimerChangeUi.Enabled = False
    End Sub

    ''' <summary>
    ''' Flips the eject button of each cart whose g_Blink flag is set, so one full flash (end
    ''' colour, then normal colour) takes two ticks of this timer. The TimerUpdate handlers set
    ''' these flags when a cart finishes with the flashing end indicator chosen; buttons whose flag
    ''' is clear keep whatever colour they have.
    ''' </summary>
    Private Sub TimerFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFlash.Tick
        If g_Blink(1) Then ToggleButtonBackground(ButtonEject01)
        If g_Blink(2) Then ToggleButtonBackground(ButtonEject02)
        If g_Blink(3) Then ToggleButtonBackground(ButtonEject03)
        If g_Blink(4) Then ToggleButtonBackground(ButtonEject04)
        If g_Blink(5) Then ToggleButtonBackground(ButtonEject05)
        If g_Blink(6) Then ToggleButtonBackground(ButtonEject06)
        If g_Blink(7) Then ToggleButtonBackground(ButtonEject07)
        If g_Blink(8) Then ToggleButtonBackground(ButtonEject08)
        If g_Blink(9) Then ToggleButtonBackground(ButtonEject09)
        If g_Blink(10) Then ToggleButtonBackground(ButtonEject10)
        If g_Blink(11) Then ToggleButtonBackground(ButtonEject11)
        If g_Blink(12) Then ToggleButtonBackground(ButtonEject12)
    End Sub
    ''' <summary>
    ''' Two-state toggle keyed on the normal colour: a button showing g_NormalButtonColor turns
    ''' g_CartEndColor, and a button in any other colour goes back to normal. System.Drawing.Color
    ''' equality also compares how a colour was made, not just its ARGB value. A button given the
    ''' same shade by another route therefore counts as not normal and is set back to normal on the
    ''' first tick.
    ''' </summary>
    Private Shared Sub ToggleButtonBackground(ByVal btn As Button)
        If btn.BackColor = g_NormalButtonColor Then
            btn.BackColor = g_CartEndColor
        Else
            btn.BackColor = g_NormalButtonColor
        End If
    End Sub
    'Cart 01
    Private Sub TimerUpdate01_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate01.Tick
        ' Only OverflowException is caught here; any other exception from the player or from
        ' FormatTime leaves this handler unhandled.
        Try
            ' Total, Countup and Countdn share the units of Duration and CurrentPosition. The
            ' warning thresholds and g_ChainTime are compared against them in those same units.
            Dim Total, Countup, Countdn As Long

            Total = g_MediaPlayer(1).Duration
            Countup = g_MediaPlayer(1).CurrentPosition
            ' Duration and CurrentPosition are read again instead of reusing Total and Countup, so
            ' Countdn reflects the player at that moment. For example, a duration of 60000 and a
            ' position of 45000 give 15000 remaining.
            Countdn = g_MediaPlayer(1).Duration - g_MediaPlayer(1).CurrentPosition

            LabelTimeTotal01.Text = FormatTime(Total, g_ShowTenths)
            LabelTimeElapsed01.Text = FormatTime(Countup, g_ShowTenths)
            LabelTimeRemaining01.Text = FormatTime(Countdn, g_ShowTenths)
            'Color code the remaining time when it reaches certain points
            'First warning first.
            If Countdn <= g_FirstWarning And Countdn > g_LastWarning Then
                ' Picks a colour band by remaining time. With g_FirstWarning 10000 and
                ' g_LastWarning 5000, a Countdn of 7000 picks the first warning colour, 3000 or
                ' any negative value picks the last warning colour, and 12000 gets the normal
                ' colour. If g_LastWarning is not below g_FirstWarning, the first band can never
                ' match.
                LabelTimeRemaining01.ForeColor = g_FirstWarningColor
            ElseIf Countdn <= g_LastWarning Then
                LabelTimeRemaining01.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining01.ForeColor = g_NormalTimeColor
            End If
            ' Chaining is considered only while this cart is chained and started and the next cart
            ' is loaded but not yet started. VB's And evaluates every operand; that does no harm
            ' here because each operand is a plain Boolean read.
            If g_Chain(1) And g_Started(1) And g_Loaded(2) And Not g_Started(2) Then
                ' Cart 1 also hands over once its position reaches the end, so a g_ChainTime(1)
                ' longer than the cart still chains. For example, a Total of 30000 with a chain
                ' time of 40000 starts cart 2 at 30000. Carts 2 to 4 wait only for their own chain
                ' time.
                If (Countup >= g_ChainTime(1) Or Countup >= Total) And Not g_Started(2) Then
                    'Stop the cart ending timer.
                    TimerUpdate01.Stop()
                    ' The timer was stopped just above because a modal MessageBox keeps pumping
                    ' messages, and further ticks could otherwise rerun this handler; every path
                    ' out of this block starts the timer again. A pending time check on cart 2 is
                    ' tried before a temperature check. When announcing is on, it loads
                    ' ReturnTimeCheckPath into cart 2, clears the flag, then falls through to
                    ' play.
                    If g_TimeCheck(2) And g_AnnounceTime Then
                        LoadCart02(ReturnTimeCheckPath)
                        g_TimeCheck(2) = False
                    ElseIf g_TimeCheck(2) And Not g_AnnounceTime Then
                        ' Time checks are turned off: the flag is cleared so later ticks do not
                        ' retry, and cart 2 is ejected. The handler leaves early after restarting
                        ' its timer, so this tick skips the end-of-cart check; the next tick runs
                        ' it.
                        g_TimeCheck(2) = False
                        ButtonEject02.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 2 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate01.Start()
                        Exit Sub
                    ElseIf g_TemperatureCheck(2) And g_AnnounceTemperature And g_WeatherGood Then
                        ' A temperature check is loaded only when announcing is on and
                        ' g_WeatherGood is set; otherwise the next branch ejects the cart. A cart
                        ' with neither check flag set skips all four branches and plays whatever
                        ' it already holds.
                        LoadCart02(ReturnTemperatureCheckPath)
                        g_TemperatureCheck(2) = False
                    ElseIf g_TemperatureCheck(2) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                        ' Takes the same early exit as a disabled time check, used when
                        ' temperature announcing is off or g_WeatherGood is not set.
                        g_TemperatureCheck(2) = False
                        ButtonEject02.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 2 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate01.Start()
                        Exit Sub
                    End If
                    ' Play is called once if the player does not yet report Playing, so the
                    ' form keeps repainting and taking input.
                    If g_MediaPlayer(2).Playing = False Then
                        g_MediaPlayer(2).Play()
                    End If
                    ' Restarted after Play so ticks resume; the end-of-cart check below still runs
                    ' in this same tick.
                    TimerUpdate01.Start()
                End If
            End If
            'Now check if the cart is totally elapsed.
            If Countup >= Total Then
                ' Covers a Total of 0 as well: with no duration, a Countup of 0 is already at
                ' least 0, so the first tick lands here. Disabling the timer stops further ticks.
                ' The total label keeps its text while the elapsed and remaining labels are
                ' blanked.
                TimerUpdate01.Enabled = False
                LabelTimeRemaining01.Text = ""
                LabelTimeRemaining01.ForeColor = g_NormalTimeColor
                LabelTimeElapsed01.Text = ""
                LabelTimeElapsed01.ForeColor = g_NormalTimeColor
                ' Both the checkbox and g_Chain(1) are cleared, so a later play of this cart
                ' starts without chaining. The checkbox back colour is reset explicitly along with
                ' them.
                If CheckBoxChain01.Checked Then
                    CheckBoxChain01.Checked = False
                    CheckBoxChain01.BackColor = g_NormalButtonColor
                    g_Chain(1) = False
                End If
                TimerStop01.Start()
                LabelDeck01.BackColor = Transparent
                ' Auto-eject takes precedence over the end indicator. Without it, a flashing
                ' indicator hands the button to TimerFlash through g_Blink(1), while a steady one
                ' paints the end colour once.
                If g_AutoEject Then
                    ButtonEject01.PerformClick()
                ElseIf g_DisplayCartEndIndicator Then
                    If g_FlashCartEndIndicator Then
                        g_Blink(1) = True
                    Else
                        ButtonEject01.BackColor = g_CartEndColor
                    End If
                End If
            End If
        Catch ex As OverflowException
            ' Recovery for an overflow from any step above: ticking stops for this cart, and the
            ' total label shows ERROR in red with its image removed. The elapsed and remaining
            ' labels are blanked and their colours reset. Nothing in this handler restarts the
            ' timer.
            TimerUpdate01.Enabled = False
            LabelTimeTotal01.Text = "ERROR"
            LabelTimeTotal01.ForeColor = Red
            LabelTimeTotal01.Image = Nothing
            LabelTimeRemaining01.Text = ""
            LabelTimeRemaining01.ForeColor = g_NormalTimeColor
            LabelTimeElapsed01.Text = ""
            LabelTimeElapsed01.Image = Nothing
            LabelTimeElapsed01.ForeColor = g_NormalTimeColor
        End Try
    End Sub
    'Cart 02
    Private Sub TimerUpdate02_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate02.Tick
        ' Same tick logic as cart 1, handing over to cart 3. Here the chain waits only for
        ' g_ChainTime(2), so a chain time past the end never fires and the end-of-cart block
        ' clears the chain instead.
        Try
            Dim Total, Countup, Countdn As Long

            Total = g_MediaPlayer(2).Duration
            Countup = g_MediaPlayer(2).CurrentPosition
            Countdn = g_MediaPlayer(2).Duration - g_MediaPlayer(2).CurrentPosition

            LabelTimeTotal02.Text = FormatTime(Total, g_ShowTenths)
            LabelTimeElapsed02.Text = FormatTime(Countup, g_ShowTenths)
            LabelTimeRemaining02.Text = FormatTime(Countdn, g_ShowTenths)
            'Color code the remaining time when it reaches certain points
            'First warning first.
            If Countdn <= g_FirstWarning And Countdn > g_LastWarning Then
                LabelTimeRemaining02.ForeColor = g_FirstWarningColor
            ElseIf Countdn <= g_LastWarning Then
                LabelTimeRemaining02.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining02.ForeColor = g_NormalTimeColor
            End If
            If g_Chain(2) And g_Started(2) And g_Loaded(3) And Not g_Started(3) Then
                ' Only the chain time triggers the hand-over; reaching Total without it falls
                ' through to the end-of-cart block.
                If Countup >= g_ChainTime(2) And Not g_Started(3) Then
                    'Stop the cart ending timer.
                    TimerUpdate02.Stop()
                    ' Cart 3's checks follow the cart 1 order: time check before temperature
                    ' check, with each disabled case ejecting cart 3 and leaving early.
                    If g_TimeCheck(3) And g_AnnounceTime Then
                        LoadCart03(ReturnTimeCheckPath)
                        g_TimeCheck(3) = False
                    ElseIf g_TimeCheck(3) And Not g_AnnounceTime Then
                        g_TimeCheck(3) = False
                        ButtonEject03.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 3 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate02.Start()
                        Exit Sub
                    ElseIf g_TemperatureCheck(3) And g_AnnounceTemperature And g_WeatherGood Then
                        LoadCart03(ReturnTemperatureCheckPath)
                        g_TemperatureCheck(3) = False
                    ElseIf g_TemperatureCheck(3) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                        g_TemperatureCheck(3) = False
                        ButtonEject03.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 3 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate02.Start()
                        Exit Sub
                    End If
                    ' Play is called once if player 3 does not yet report Playing.
                    If g_MediaPlayer(3).Playing = False Then
                        ' Play runs here only after any check file has been loaded into cart 3 by
                        ' the branch above.
                        g_MediaPlayer(3).Play()
                    End If
                    TimerUpdate02.Start()
                End If
            End If
            'Now check if the cart is totally elapsed.
            If Countup >= Total Then
                ' In this cart, TimerStop02 is started and the deck label reset before the chain
                ' is cleared, the reverse of cart 1's order. All of it happens within this one
                ' tick.
                TimerUpdate02.Enabled = False
                LabelTimeRemaining02.Text = ""
                LabelTimeRemaining02.ForeColor = g_NormalTimeColor
                LabelTimeElapsed02.Text = ""
                LabelTimeElapsed02.ForeColor = g_NormalTimeColor
                TimerStop02.Start()
                LabelDeck02.BackColor = Transparent
                If CheckBoxChain02.Checked Then
                    CheckBoxChain02.Checked = False
                    CheckBoxChain02.BackColor = g_NormalButtonColor
                    g_Chain(2) = False
                End If
                If g_AutoEject Then
                    ButtonEject02.PerformClick()
                ElseIf g_DisplayCartEndIndicator Then
                    If g_FlashCartEndIndicator Then
                        ' The flag set here is what TimerFlash polls, so the eject button keeps
                        ' flashing until some other code clears g_Blink(2).
                        g_Blink(2) = True
                    Else
                        ButtonEject02.BackColor = g_CartEndColor
                    End If
                End If
            End If
        Catch ex As OverflowException
            ' Overflow recovery as for cart 1: ticks for cart 2 stop, and the total label shows
            ' ERROR.
            TimerUpdate02.Enabled = False
            LabelTimeTotal02.Text = "ERROR"
            LabelTimeTotal02.ForeColor = Red
            LabelTimeTotal02.Image = Nothing
            LabelTimeRemaining02.Text = ""
            LabelTimeRemaining02.ForeColor = g_NormalTimeColor
            LabelTimeElapsed02.Text = ""
            LabelTimeElapsed02.Image = Nothing
            LabelTimeElapsed02.ForeColor = g_NormalTimeColor
        End Try
    End Sub
    'Cart 03
    Private Sub TimerUpdate03_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate03.Tick
        ' Cart 3 runs the same tick logic and hands over to cart 4 through LoadCart04,
        ' ButtonEject04 and g_MediaPlayer(4).
        Try
            Dim Total, Countup, Countdn As Long

            Total = g_MediaPlayer(3).Duration
            Countup = g_MediaPlayer(3).CurrentPosition
            Countdn = g_MediaPlayer(3).Duration - g_MediaPlayer(3).CurrentPosition

            LabelTimeTotal03.Text = FormatTime(Total, g_ShowTenths)
            LabelTimeElapsed03.Text = FormatTime(Countup, g_ShowTenths)
            LabelTimeRemaining03.Text = FormatTime(Countdn, g_ShowTenths)
            'Color code the remaining time when it reaches certain points
            'First warning first.
            If Countdn <= g_FirstWarning And Countdn > g_LastWarning Then
                LabelTimeRemaining03.ForeColor = g_FirstWarningColor
            ElseIf Countdn <= g_LastWarning Then
                LabelTimeRemaining03.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining03.ForeColor = g_NormalTimeColor
            End If
            ' Cart 3 chains into cart 4 under the same four flags, again without the
            ' end-of-position fallback that cart 1 has.
            If g_Chain(3) And g_Started(3) And g_Loaded(4) And Not g_Started(4) Then
                If Countup >= g_ChainTime(3) And Not g_Started(4) Then
                    'Stop the cart ending timer.
                    TimerUpdate03.Stop()
                    ' A time check on cart 4 wins over a temperature check; the flag is cleared
                    ' after loading so the same check is not loaded twice.
                    If g_TimeCheck(4) And g_AnnounceTime Then
                        LoadCart04(ReturnTimeCheckPath)
                        g_TimeCheck(4) = False
                    ElseIf g_TimeCheck(4) And Not g_AnnounceTime Then
                        g_TimeCheck(4) = False
                        ButtonEject04.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 4 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate03.Start()
                        Exit Sub
                    ElseIf g_TemperatureCheck(4) And g_AnnounceTemperature And g_WeatherGood Then
                        LoadCart04(ReturnTemperatureCheckPath)
                        g_TemperatureCheck(4) = False
                    ElseIf g_TemperatureCheck(4) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                        g_TemperatureCheck(4) = False
                        ButtonEject04.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 4 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate03.Start()
                        Exit Sub
                    End If
                    ' Play is called once if player 4 does not yet report Playing.
                    If g_MediaPlayer(4).Playing = False Then
                        g_MediaPlayer(4).Play()
                    End If
                    ' Restarting here lets the end-of-cart check below run in the same tick that
                    ' started cart 4.
                    TimerUpdate03.Start()
                End If
            End If
            'Now check if the cart is totally elapsed.
            If Countup >= Total Then
                ' End-of-cart handling for cart 3 matches cart 2, including starting TimerStop03
                ' before the chain is cleared.
                TimerUpdate03.Enabled = False
                LabelTimeRemaining03.Text = ""
                LabelTimeRemaining03.ForeColor = g_NormalTimeColor
                LabelTimeElapsed03.Text = ""
                LabelTimeElapsed03.ForeColor = g_NormalTimeColor
                TimerStop03.Start()
                LabelDeck03.BackColor = Transparent
                If CheckBoxChain03.Checked Then
                    CheckBoxChain03.Checked = False
                    CheckBoxChain03.BackColor = g_NormalButtonColor
                    g_Chain(3) = False
                End If
                If g_AutoEject Then
                    ButtonEject03.PerformClick()
                ElseIf g_DisplayCartEndIndicator Then
                    If g_FlashCartEndIndicator Then
                        g_Blink(3) = True
                    Else
                        ButtonEject03.BackColor = g_CartEndColor
                    End If
                End If
            End If
        Catch ex As OverflowException
            ' Overflow recovery for cart 3; its timer stays off and only the total label keeps
            ' text.
            TimerUpdate03.Enabled = False
            LabelTimeTotal03.Text = "ERROR"
            LabelTimeTotal03.ForeColor = Red
            LabelTimeTotal03.Image = Nothing
            LabelTimeRemaining03.Text = ""
            LabelTimeRemaining03.ForeColor = g_NormalTimeColor
            LabelTimeElapsed03.Text = ""
            LabelTimeElapsed03.Image = Nothing
            LabelTimeElapsed03.ForeColor = g_NormalTimeColor
        End Try
    End Sub
    'Cart 04
    Private Sub TimerUpdate04_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate04.Tick
        ' Cart 4 hands over to cart 5 through LoadCart05, ButtonEject05 and g_MediaPlayer(5).
        ' Every one of these indices must change together when this handler is edited.
        Try
            Dim Total, Countup, Countdn As Long

            Total = g_MediaPlayer(4).Duration
            Countup = g_MediaPlayer(4).CurrentPosition
            Countdn = g_MediaPlayer(4).Duration - g_MediaPlayer(4).CurrentPosition

            LabelTimeTotal04.Text = FormatTime(Total, g_ShowTenths)
            LabelTimeElapsed04.Text = FormatTime(Countup, g_ShowTenths)
            LabelTimeRemaining04.Text = FormatTime(Countdn, g_ShowTenths)
            'Color code the remaining time when it reaches certain points
            'First warning first.
            If Countdn <= g_FirstWarning And Countdn > g_LastWarning Then
                LabelTimeRemaining04.ForeColor = g_FirstWarningColor
            ElseIf Countdn <= g_LastWarning Then
                LabelTimeRemaining04.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining04.ForeColor = g_NormalTimeColor
            End If
            If g_Chain(4) And g_Started(4) And g_Loaded(5) And Not g_Started(5) Then
                ' As with carts 2 and 3, only reaching g_ChainTime(4) starts cart 5.
                If Countup >= g_ChainTime(4) And Not g_Started(5) Then
                    'Stop the cart ending timer.
                    TimerUpdate04.Stop()
                    If g_TimeCheck(5) And g_AnnounceTime Then
                        LoadCart05(ReturnTimeCheckPath)
                        g_TimeCheck(5) = False
                    ElseIf g_TimeCheck(5) And Not g_AnnounceTime Then
                        g_TimeCheck(5) = False
                        ButtonEject05.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 5 was ejected because Time Checks are disabled.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate04.Start()
                        Exit Sub
                    ElseIf g_TemperatureCheck(5) And g_AnnounceTemperature And g_WeatherGood Then
                        LoadCart05(ReturnTemperatureCheckPath)
                        g_TemperatureCheck(5) = False
                    ElseIf g_TemperatureCheck(5) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                        g_TemperatureCheck(5) = False
                        ButtonEject05.PerformClick()
                        If g_WarnOnLoadDisabledChecks Then MessageBox.Show("Cart 5 was ejected because Temperature Checks are disabled or invalid.", CompanyInfo._DisplayProductTitle, MessageBoxButtons.OK)
                        TimerUpdate04.Start()
                        Exit Sub
                    End If
                    ' Play is called once if player 5 does not yet report Playing.
                    If g_MediaPlayer(5).Playing = False Then
                        g_MediaPlayer(5).Play()
                    End If
                    TimerUpdate04.Start()
                End If
            End If
            'Now check if the cart is totally elapsed.
            If Countup >= Total Then
                TimerUpdate04.Enabled = False
                LabelTimeRemaining04.Text = ""
                LabelTimeRemaining04.ForeColor = g_NormalTimeColor
                LabelTimeElapsed04.Text = ""
                LabelTimeElapsed04.ForeColor = g_NormalTimeColor
                TimerStop04.Start()
                LabelDeck04.BackColor = Transparent
                If CheckBoxChain04.Checked Then
                    CheckBoxChain04.Checked = False
                    CheckBoxChain04.BackColor = g_NormalButtonColor
                    g_Chain(4) = False
                End If
                ' With auto-eject off and no end indicator chosen, the eject button keeps its
                ' current colour and only the labels show that the cart has finished.
                If g_AutoEject Then
                    ButtonEject04.PerformClick()
                ElseIf g_DisplayCartEndIndicator Then
                    If g_FlashCartEndIndicator Then
                        g_Blink(4) = True
                    Else
                        ButtonEject04.BackColor = g_CartEndColor
                    End If
                End If
            End If
        Catch ex As OverflowException
            ' Overflow recovery for cart 4, matching the other carts: ticking stops, and the total
            ' label shows ERROR in red with no image.
            TimerUpdate04.Enabled = False
            LabelTimeTotal04.Text = "ERROR"
            LabelTimeTotal04.ForeColor = Red
            LabelTimeTotal04.Image = Nothing
            LabelTimeRemaining04.Text = ""
            LabelTimeRemaining04.ForeColor = g_NormalTimeColor
            LabelTimeElapsed04.Text = ""
            LabelTimeElapsed04.Image = Nothing
            LabelTimeElapsed04.ForeColor = g_NormalTimeColor
        End Try
    End Sub


End Class
