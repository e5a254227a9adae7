' Drives the per-cart playback displays and chaining for a twelve-cart player, using WinForms
' timers and shared global arrays indexed by cart. The update ticks for carts 10 through 12 each
' read duration and position from g_MediaPlayer, refresh three time labels with warning colors,
' and start the next cart once elapsed time reaches g_ChainTime. Cart 12's next cart is cart 1.
' Before that hand-off, each tick resolves any pending time-check or temperature-check flag on the
' next cart. When a cart ends, its update tick stops itself and starts the matching one-shot stop
' timer, which stops the player unless it loops. A check-chain tick keeps chain checkboxes, deck
' label colors and deck-level buttons in line with g_Loaded, g_Chain, g_SoundFile and the players'
' Playing state.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Update Labels Timers"

    ''' <summary>
    ''' Per-tick refresh for cart 10, with cart 11 as its chain successor. The steps run in a fixed
    ''' order: labels first, then the chain hand-off, then the end-of-cart check. The end-of-cart
    ''' check can fire on the same tick as a successful hand-off, because the hand-off only returns
    ''' early on its eject paths.
    ''' </summary>
    Private Sub TimerUpdate10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate10.Tick
        Try
            Dim TimeTotal As Long = g_MediaPlayer(CartTen).Duration
            Dim TimeElapsed As Long = g_MediaPlayer(CartTen).CurrentPosition
            ' Remaining is Duration minus CurrentPosition, read again from the player. For
            ' example, a total of 180000 and a position of 175000 give 5000. That value is then
            ' passed to FormatTime, with tenths when g_ShowTenths is set.
            Dim TimeRemaining As Long = g_MediaPlayer(CartTen).Duration - _
                                        g_MediaPlayer(CartTen).CurrentPosition
            LabelTimeTotal10.Text = FormatTime(TimeTotal, g_ShowTenths)
            LabelTimeElapsed10.Text = FormatTime(TimeElapsed, g_ShowTenths)
            LabelTimeRemaining10.Text = FormatTime(TimeRemaining, g_ShowTenths)
            ' Three color bands. A remaining value in (g_LastWarning, g_FirstWarning] gets the
            ' first warning color, a value at or below g_LastWarning gets the last, and anything
            ' above g_FirstWarning is normal. With first 10000 and last 5000: 7000 gives first,
            ' 5000 gives last, and 12000 gives normal. If g_FirstWarning is not above
            ' g_LastWarning, the first band is empty.
            If TimeRemaining <= g_FirstWarning And TimeRemaining > g_LastWarning Then
                LabelTimeRemaining10.ForeColor = g_FirstWarningColor
            ElseIf TimeRemaining <= g_LastWarning Then
                LabelTimeRemaining10.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining10.ForeColor = g_NormalTimeColor
            End If
            ' The hand-off needs four things: cart 10 chained, cart 10 started, cart 11 loaded and
            ' cart 11 not started. The non-short-circuit And evaluates every term.
            If g_Chain(CartTen) And g_Started(CartTen) And g_Loaded(CartEleven) And
                Not g_Started(CartEleven) Then
                ' The hand-off point is g_ChainTime(CartTen), not the end of the cart, so the next
                ' cart can start while this one is still sounding.
                If TimeElapsed >= g_ChainTime(CartTen) Then
                    If Not g_Started(CartEleven) Then
                        ' Stopping the update timer keeps further ticks out of this method while
                        ' MessageBox.Show runs its modal loop or cart 11 is being reloaded. Every
                        ' path below restarts it.
                        TimerUpdate10.Stop()
                        ' If both flags are set, the time check wins because of the ElseIf order.
                        ' With announcements on, the time-check audio from ReturnTimeCheckPath
                        ' replaces cart 11's content and the flag is cleared. Control then falls
                        ' through to Play.
                        If g_TimeCheck(CartEleven) And g_AnnounceTime Then
                            LoadCart11(ReturnTimeCheckPath)
                            g_TimeCheck(CartEleven) = False
                        ElseIf g_TimeCheck(CartEleven) And Not g_AnnounceTime Then
                            g_TimeCheck(CartEleven) = False
                            ButtonEject11.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 11 was " & _
                                                "ejected because Time Checks " & _
                                                "are disabled.", CompanyInfo._DisplayProductTitle)
                            End If
                            TimerUpdate10.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(CartEleven) And _
                            g_AnnounceTemperature And g_WeatherGood Then
                            LoadCart11(ReturnTemperatureCheckPath)
                            g_TemperatureCheck(CartEleven) = False
                        ElseIf g_TemperatureCheck(CartEleven) And _
                        (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(CartEleven) = False
                            ButtonEject11.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 11 was " & _
                                                "ejected because Temperature " & _
                                                "Checks are disabled or invalid.", _
                                                CompanyInfo._DisplayProductTitle)
                            End If
                            TimerUpdate10.Start()
                            Exit Sub
                        End If
                        ' Play is called if the player does not yet report Playing. This runs on
                        ' the UI thread, so it does not wait here for playback to begin.
                        If Not g_MediaPlayer(CartEleven).Playing Then
                            g_MediaPlayer(CartEleven).Play()
                        End If
                        ' The update timer resumes after the hand-off. With no check flag set,
                        ' cart 11 plays whatever it already held.
                        TimerUpdate10.Start()
                    End If
                End If
            End If
            ' End of cart means the position has reached or passed the duration. A zero Duration
            ' at position zero meets this on the first tick. Setting Enabled to False halts
            ' further updates until something starts this timer again.
            If TimeElapsed >= TimeTotal Then
                TimerUpdate10.Enabled = False
                LabelTimeRemaining10.Text = ""
                LabelTimeRemaining10.ForeColor = g_NormalTimeColor
                LabelTimeElapsed10.Text = ""
                LabelTimeElapsed10.ForeColor = g_NormalTimeColor
                ' The player is not stopped here. TimerStop10 does that on its first tick, and it
                ' leaves a looping player running.
                TimerStop10.Start()
                LabelDeck10.BackColor = Color.Transparent
                ' Unchecking the box and clearing g_Chain(CartTen) keeps this cart from chaining
                ' again the next time it plays.
                If CheckBoxChain10.Checked = True Then
                    CheckBoxChain10.Checked = False
                    CheckBoxChain10.BackColor = g_NormalButtonColor
                    g_Chain(CartTen) = False
                End If
                ' With g_AutoEject on, the eject button's click handler runs. Otherwise, if
                ' g_DisplayCartEndIndicator is on, the cart end is shown by g_Blink (for flashing,
                ' handled outside this method) or by a fixed back color on the eject button.
                If g_AutoEject Then
                    ButtonEject10.PerformClick()
                Else
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(CartTen) = True
                        Else
                            ButtonEject10.BackColor = g_CartEndColor
                        End If
                    End If
                End If
            End If
        Catch ex As System.OverflowException
            ' An OverflowException raised anywhere in the Try body ends updates for cart 10. The
            ' total label shows ERROR in red, and the elapsed and remaining labels are blanked
            ' with their images cleared.
            TimerUpdate10.Enabled = False
            LabelTimeTotal10.Text = "ERROR"
            LabelTimeTotal10.ForeColor = Color.Red
            LabelTimeTotal10.Image = Nothing
            LabelTimeRemaining10.Text = ""
            LabelTimeRemaining10.ForeColor = g_NormalTimeColor
            LabelTimeElapsed10.Text = ""
            LabelTimeElapsed10.Image = Nothing
            LabelTimeElapsed10.ForeColor = g_NormalTimeColor
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as TimerUpdate10_Tick, for cart 11. Cart 12 is the successor, loaded through
    ''' LoadCart12 and ejected through ButtonEject12.
    ''' </summary>
    Private Sub TimerUpdate11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate11.Tick
        Try
            Dim TimeTotal As Long = g_MediaPlayer(CartEleven).Duration
            Dim TimeElapsed As Long = g_MediaPlayer(CartEleven).CurrentPosition
            Dim TimeRemaining As Long = g_MediaPlayer(CartEleven).Duration - _
                                        g_MediaPlayer(CartEleven).CurrentPosition
            LabelTimeTotal11.Text = FormatTime(TimeTotal, g_ShowTenths)
            LabelTimeElapsed11.Text = FormatTime(TimeElapsed, g_ShowTenths)
            LabelTimeRemaining11.Text = FormatTime(TimeRemaining, g_ShowTenths)
            ' Same three-band coloring as cart 10, using the shared warning thresholds.
            If TimeRemaining <= g_FirstWarning And TimeRemaining > g_LastWarning Then
                LabelTimeRemaining11.ForeColor = g_FirstWarningColor
            ElseIf TimeRemaining <= g_LastWarning Then
                LabelTimeRemaining11.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining11.ForeColor = g_NormalTimeColor
            End If
            If g_Chain(CartEleven) And g_Started(CartEleven) And _
                g_Loaded(CartTwelve) And Not g_Started(CartTwelve) Then
                ' Once cart 11's elapsed time reaches its own g_ChainTime entry, cart 12 is
                ' checked for pending flags and then played.
                If TimeElapsed >= g_ChainTime(CartEleven) Then
                    If Not g_Started(CartTwelve) Then
                        ' Stopped for the same reason as in cart 10's tick: the modal MessageBox
                        ' or a reload must not overlap another tick.
                        TimerUpdate11.Stop()
                        If g_TimeCheck(CartTwelve) And g_AnnounceTime Then
                            LoadCart12(ReturnTimeCheckPath)
                            g_TimeCheck(CartTwelve) = False
                        ElseIf g_TimeCheck(CartTwelve) And Not g_AnnounceTime Then
                            g_TimeCheck(CartTwelve) = False
                            ' A disabled time check ejects cart 12 and returns early, so this tick
                            ' skips cart 11's end-of-cart check.
                            ButtonEject12.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 12 was " & _
                                                "ejected because Time Checks " & _
                                                "are disabled.", CompanyInfo._DisplayProductTitle)
                            End If
                            TimerUpdate11.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(CartTwelve) And _
                            g_AnnounceTemperature And g_WeatherGood Then
                            LoadCart12(ReturnTemperatureCheckPath)
                            g_TemperatureCheck(CartTwelve) = False
                        ElseIf g_TemperatureCheck(CartTwelve) And _
                        (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(CartTwelve) = False
                            ' The same early return applies when temperature checks are off or
                            ' g_WeatherGood is false.
                            ButtonEject12.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 12 was " & _
                                                "ejected because Temperature " & _
                                                "Checks are disabled or invalid.", _
                                                CompanyInfo._DisplayProductTitle)
                            End If
                            TimerUpdate11.Start()
                            Exit Sub
                        End If
                        If Not g_MediaPlayer(CartTwelve).Playing Then
                            g_MediaPlayer(CartTwelve).Play()
                        End If
                        TimerUpdate11.Start()
                    End If
                End If
            End If
            ' At cart 11's end, this tick hands the stop to TimerStop11 and disarms cart 11's
            ' chain.
            If TimeElapsed >= TimeTotal Then
                TimerUpdate11.Enabled = False
                LabelTimeRemaining11.Text = ""
                LabelTimeRemaining11.ForeColor = g_NormalTimeColor
                LabelTimeElapsed11.Text = ""
                LabelTimeElapsed11.ForeColor = g_NormalTimeColor
                TimerStop11.Start()
                LabelDeck11.BackColor = Color.Transparent
                If CheckBoxChain11.Checked = True Then
                    CheckBoxChain11.Checked = False
                    CheckBoxChain11.BackColor = g_NormalButtonColor
                    g_Chain(CartEleven) = False
                End If
                If g_AutoEject Then
                    ButtonEject11.PerformClick()
                Else
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(CartEleven) = True
                        Else
                            ButtonEject11.BackColor = g_CartEndColor
                        End If
                    End If
                End If
            End If
        Catch ex As System.OverflowException
            ' The overflow path matches cart 10's: updates stop and the total label shows ERROR.
            TimerUpdate11.Enabled = False
            LabelTimeTotal11.Text = "ERROR"
            LabelTimeTotal11.ForeColor = Color.Red
            LabelTimeTotal11.Image = Nothing
            LabelTimeRemaining11.Text = ""
            LabelTimeRemaining11.ForeColor = g_NormalTimeColor
            LabelTimeElapsed11.Text = ""
            LabelTimeElapsed11.Image = Nothing
            LabelTimeElapsed11.ForeColor = g_NormalTimeColor
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as TimerUpdate10_Tick, for cart 12. The successor here is always cart 1, so a
    ''' chain on the last cart wraps around to the first.
    ''' </summary>
    Private Sub TimerUpdate12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate12.Tick
        Try
            Dim TimeTotal As Long = g_MediaPlayer(CartTwelve).Duration
            Dim TimeElapsed As Long = g_MediaPlayer(CartTwelve).CurrentPosition
            Dim TimeRemaining As Long = g_MediaPlayer(CartTwelve).Duration - _
                                        g_MediaPlayer(CartTwelve).CurrentPosition
            LabelTimeTotal12.Text = FormatTime(TimeTotal, g_ShowTenths)
            LabelTimeElapsed12.Text = FormatTime(TimeElapsed, g_ShowTenths)
            LabelTimeRemaining12.Text = FormatTime(TimeRemaining, g_ShowTenths)
            If TimeRemaining <= g_FirstWarning And TimeRemaining > g_LastWarning Then
                LabelTimeRemaining12.ForeColor = g_FirstWarningColor
            ElseIf TimeRemaining <= g_LastWarning Then
                LabelTimeRemaining12.ForeColor = g_LastWarningColor
            Else
                LabelTimeRemaining12.ForeColor = g_NormalTimeColor
            End If
            ' The hand-off requires cart 1 loaded and not started, exactly as the other ticks
            ' require for their successors.
            If g_Chain(CartTwelve) And g_Started(CartTwelve) And g_Loaded(CartOne) And _
                Not g_Started(CartOne) Then
                If TimeElapsed >= g_ChainTime(CartTwelve) Then
                    If Not g_Started(CartOne) Then
                        TimerUpdate12.Stop()
                        ' Cart 1's check flags are resolved here, through LoadCart01 or
                        ' ButtonEject01.
                        If g_TimeCheck(CartOne) And g_AnnounceTime Then
                            LoadCart01(ReturnTimeCheckPath)
                            g_TimeCheck(CartOne) = False
                        ElseIf g_TimeCheck(CartOne) And Not g_AnnounceTime Then
                            g_TimeCheck(CartOne) = False
                            ButtonEject01.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 1 was " & _
                                                "ejected because Time Checks " & _
                                                "are disabled.", CompanyInfo._DisplayProductTitle)
                            End If
                            TimerUpdate12.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(CartOne) And _
                            g_AnnounceTemperature And g_WeatherGood Then
                            LoadCart01(ReturnTemperatureCheckPath)
                            g_TemperatureCheck(CartOne) = False
                        ElseIf g_TemperatureCheck(CartOne) And _
                        (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(CartOne) = False
                            ButtonEject01.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 1 was " & _
                                                "ejected because Temperature " & _
                                                "Checks are disabled or invalid.", _
                                                CompanyInfo._DisplayProductTitle)
                            End If
                            ' The timer restarts before the early return so cart 12 keeps updating
                            ' after the eject.
                            TimerUpdate12.Start()
                            Exit Sub
                        End If
                        If Not g_MediaPlayer(CartOne).Playing Then
                            g_MediaPlayer(CartOne).Play()
                        End If
                        TimerUpdate12.Start()
                    End If
                End If
            End If
            ' At cart 12's end, this tick hands the stop to TimerStop12 and clears CheckBoxChain12
            ' and g_Chain(CartTwelve).
            If TimeElapsed >= TimeTotal Then
                TimerUpdate12.Enabled = False
                LabelTimeRemaining12.Text = ""
                LabelTimeRemaining12.ForeColor = g_NormalTimeColor
                LabelTimeElapsed12.Text = ""
                LabelTimeElapsed12.ForeColor = g_NormalTimeColor
                TimerStop12.Start()
                LabelDeck12.BackColor = Color.Transparent
                If CheckBoxChain12.Checked = True Then
                    CheckBoxChain12.Checked = False
                    CheckBoxChain12.BackColor = g_NormalButtonColor
                    g_Chain(CartTwelve) = False
                End If
                If g_AutoEject Then
                    ButtonEject12.PerformClick()
                Else
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(CartTwelve) = True
                        Else
                            ButtonEject12.BackColor = g_CartEndColor
                        End If
                    End If
                End If
            End If
        Catch ex As System.OverflowException
            ' The overflow path is the same as the other two carts'.
            TimerUpdate12.Enabled = False
            LabelTimeTotal12.Text = "ERROR"
            LabelTimeTotal12.ForeColor = Color.Red
            LabelTimeTotal12.Image = Nothing
            LabelTimeRemaining12.Text = ""
            LabelTimeRemaining12.ForeColor = g_NormalTimeColor
            LabelTimeElapsed12.Text = ""
            LabelTimeElapsed12.Image = Nothing
            LabelTimeElapsed12.ForeColor = g_NormalTimeColor
        End Try
    End Sub

#End Region

#Region "Stop Timers"

    ''' <summary>
    ''' One-shot stop for cart 1. It stops the player unless Looping is set, then stops its own
    ''' timer so it runs once per Start. A looping player keeps playing after this tick.
    ''' </summary>
    Private Sub TimerStop01_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop01.Tick
        If Not g_MediaPlayer(CartOne).Looping Then
            g_MediaPlayer(CartOne).Stop()
        End If
        TimerStop01.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 2.
    ''' </summary>
    Private Sub TimerStop02_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop02.Tick
        If Not g_MediaPlayer(CartTwo).Looping Then
            g_MediaPlayer(CartTwo).Stop()
        End If
        TimerStop02.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 3.
    ''' </summary>
    Private Sub TimerStop03_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop03.Tick
        If Not g_MediaPlayer(CartThree).Looping Then
            g_MediaPlayer(CartThree).Stop()
        End If
        TimerStop03.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 4.
    ''' </summary>
    Private Sub TimerStop04_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop04.Tick
        If Not g_MediaPlayer(CartFour).Looping Then
            g_MediaPlayer(CartFour).Stop()
        End If
        TimerStop04.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 5.
    ''' </summary>
    Private Sub TimerStop05_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop05.Tick
        If Not g_MediaPlayer(CartFive).Looping Then
            g_MediaPlayer(CartFive).Stop()
        End If
        TimerStop05.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 6.
    ''' </summary>
    Private Sub TimerStop06_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop06.Tick
        If Not g_MediaPlayer(CartSix).Looping Then
            g_MediaPlayer(CartSix).Stop()
        End If
        TimerStop06.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 7.
    ''' </summary>
    Private Sub TimerStop07_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop07.Tick
        If Not g_MediaPlayer(CartSeven).Looping Then
            g_MediaPlayer(CartSeven).Stop()
        End If
        TimerStop07.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 8.
    ''' </summary>
    Private Sub TimerStop08_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop08.Tick
        If Not g_MediaPlayer(CartEight).Looping Then
            g_MediaPlayer(CartEight).Stop()
        End If
        TimerStop08.Stop()
    End Sub

    ''' <summary>
    ''' Same one-shot stop for cart 9.
    ''' </summary>
    Private Sub TimerStop09_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop09.Tick
        If Not g_MediaPlayer(CartNine).Looping Then
            g_MediaPlayer(CartNine).Stop()
        End If
        TimerStop09.Stop()
    End Sub

    ''' <summary>
    ''' One-shot stop for cart 10, started by TimerUpdate10_Tick when the cart reaches its end.
    ''' </summary>
    Private Sub TimerStop10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop10.Tick
        If Not g_MediaPlayer(CartTen).Looping Then
            g_MediaPlayer(CartTen).Stop()
        End If
        TimerStop10.Stop()
    End Sub

    ''' <summary>
    ''' One-shot stop for cart 11, started by TimerUpdate11_Tick at the cart's end.
    ''' </summary>
    Private Sub TimerStop11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop11.Tick
        If Not g_MediaPlayer(CartEleven).Looping Then
            g_MediaPlayer(CartEleven).Stop()
        End If
        TimerStop11.Stop()
    End Sub

    ''' <summary>
    ''' One-shot stop for cart 12, started by TimerUpdate12_Tick at the cart's end.
    ''' </summary>
    Private Sub TimerStop12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStop12.Tick
        If Not g_MediaPlayer(CartTwelve).Looping Then
            g_MediaPlayer(CartTwelve).Stop()
        End If
        TimerStop12.Stop()
    End Sub

#End Region

#Region "Check Chain Timer"

    ''' <summary>
    ''' Reconciles the UI with the shared cart state on every tick, in three passes: chain checkbox
    ''' availability, then the next-cart label colors, then per-cart playing state and deck-level
    ''' buttons.
    ''' </summary>
    Private Sub TimerCheckChain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCheckChain.Tick
        ' A NullReferenceException anywhere in the body silently abandons the rest of this tick.
        ' Changes made earlier in the tick stay applied, and the next tick starts again from the
        ' top.
        Try
            ' Chain N is enabled only when cart N and its successor are both loaded. Otherwise it
            ' is disabled, unchecked and recolored, so a chain cannot stay armed once either end
            ' is empty. Whether unchecking also clears g_Chain depends on the checkbox's own
            ' handler.
            If g_Loaded(CartOne) And g_Loaded(CartTwo) Then
                CheckBoxChain01.Enabled = True
            Else
                CheckBoxChain01.Enabled = False
                CheckBoxChain01.Checked = False
                CheckBoxChain01.BackColor = g_NormalButtonColor
            End If
            If g_Loaded(CartTwo) And g_Loaded(CartThree) Then
                CheckBoxChain02.Enabled = True
            Else
                CheckBoxChain02.Enabled = False
                CheckBoxChain02.Checked = False
                CheckBoxChain02.BackColor = g_NormalButtonColor
            End If
            If g_Loaded(CartThree) And g_Loaded(CartFour) Then
                CheckBoxChain03.Enabled = True
            Else
                CheckBoxChain03.Enabled = False
                CheckBoxChain03.Checked = False
                CheckBoxChain03.BackColor = g_NormalButtonColor
            End If
            If g_Loaded(CartFour) And g_Loaded(CartFive) Then
                CheckBoxChain04.Enabled = True
            Else
                CheckBoxChain04.Enabled = False
                CheckBoxChain04.Checked = False
                CheckBoxChain04.BackColor = g_NormalButtonColor
            End If
            If g_Loaded(CartFive) And g_Loaded(CartSix) Then
                CheckBoxChain05.Enabled = True
            Else
                CheckBoxChain05.Enabled = False
                CheckBoxChain05.Checked = False
                CheckBoxChain05.BackColor = g_NormalButtonColor
            End If
            ' The deck size decides what follows cart 6. Without g_DeckSize12, cart 6 wraps to
            ' cart 1 and chains 7 to 12 are left untouched. With it, cart 6 leads to cart 7 and
            ' cart 12 wraps to cart 1.
            If Not g_DeckSize12 Then
                If g_Loaded(CartSix) And g_Loaded(CartOne) Then
                    CheckBoxChain06.Enabled = True
                Else
                    CheckBoxChain06.Enabled = False
                    CheckBoxChain06.Checked = False
                    CheckBoxChain06.BackColor = g_NormalButtonColor
                End If
            Else
                If g_Loaded(CartSix) And g_Loaded(CartSeven) Then
                    CheckBoxChain06.Enabled = True
                Else
                    CheckBoxChain06.Enabled = False
                    CheckBoxChain06.Checked = False
                    CheckBoxChain06.BackColor = g_NormalButtonColor
                End If
                If g_Loaded(CartSeven) And g_Loaded(CartEight) Then
                    CheckBoxChain07.Enabled = True
                Else
                    CheckBoxChain07.Enabled = False
                    CheckBoxChain07.Checked = False
                    CheckBoxChain07.BackColor = g_NormalButtonColor
                End If
                If g_Loaded(CartEight) And g_Loaded(CartNine) Then
                    CheckBoxChain08.Enabled = True
                Else
                    CheckBoxChain08.Enabled = False
                    CheckBoxChain08.Checked = False
                    CheckBoxChain08.BackColor = g_NormalButtonColor
                End If
                If g_Loaded(CartNine) And g_Loaded(CartTen) Then
                    CheckBoxChain09.Enabled = True
                Else
                    CheckBoxChain09.Enabled = False
                    CheckBoxChain09.Checked = False
                    CheckBoxChain09.BackColor = g_NormalButtonColor
                End If
                If g_Loaded(CartTen) And g_Loaded(CartEleven) Then
                    CheckBoxChain10.Enabled = True
                Else
                    CheckBoxChain10.Enabled = False
                    CheckBoxChain10.Checked = False
                    CheckBoxChain10.BackColor = g_NormalButtonColor
                End If
                If g_Loaded(CartEleven) And g_Loaded(CartTwelve) Then
                    CheckBoxChain11.Enabled = True
                Else
                    CheckBoxChain11.Enabled = False
                    CheckBoxChain11.Checked = False
                    CheckBoxChain11.BackColor = g_NormalButtonColor
                End If
                If g_Loaded(CartTwelve) And g_Loaded(CartOne) Then
                    CheckBoxChain12.Enabled = True
                Else
                    CheckBoxChain12.Enabled = False
                    CheckBoxChain12.Checked = False
                    CheckBoxChain12.BackColor = g_NormalButtonColor
                End If
            End If
            ' Each successor's label color: LightYellow when its predecessor is chained and it is
            ' loaded but not playing, WhiteSmoke when merely loaded, and Transparent when empty.
            ' For example, g_Chain(CartOne) true with cart 2 loaded and stopped gives LightYellow.
            If g_Chain(CartOne) And g_Loaded(CartTwo) And Not g_MediaPlayer(CartTwo).Playing Then
                SetDeckLabelBackcolor(CartTwo, Color.LightYellow)
            Else
                If g_Loaded(CartTwo) Then
                    SetDeckLabelBackcolor(CartTwo, Color.WhiteSmoke)
                Else
                    SetDeckLabelBackcolor(CartTwo, Color.Transparent)
                End If
            End If
            If g_Chain(CartTwo) And g_Loaded(CartThree) And Not g_MediaPlayer(CartThree).Playing Then
                SetDeckLabelBackcolor(CartThree, Color.LightYellow)
            Else
                If g_Loaded(CartThree) Then
                    SetDeckLabelBackcolor(CartThree, Color.WhiteSmoke)
                Else
                    SetDeckLabelBackcolor(CartThree, Color.Transparent)
                End If
            End If
            If g_Chain(CartThree) And g_Loaded(CartFour) And Not g_MediaPlayer(CartFour).Playing Then
                SetDeckLabelBackcolor(CartFour, Color.LightYellow)
            Else
                If g_Loaded(CartFour) Then
                    SetDeckLabelBackcolor(CartFour, Color.WhiteSmoke)
                Else
                    SetDeckLabelBackcolor(CartFour, Color.Transparent)
                End If
            End If
            If g_Chain(CartFour) And g_Loaded(CartFive) And Not g_MediaPlayer(CartFive).Playing Then
                SetDeckLabelBackcolor(CartFive, Color.LightYellow)
            Else
                If g_Loaded(CartFive) Then
                    SetDeckLabelBackcolor(CartFive, Color.WhiteSmoke)
                Else
                    SetDeckLabelBackcolor(CartFive, Color.Transparent)
                End If
            End If
            If g_Chain(CartFive) And g_Loaded(CartSix) And Not g_MediaPlayer(CartSix).Playing Then
                SetDeckLabelBackcolor(CartSix, Color.LightYellow)
            Else
                If g_Loaded(CartSix) Then
                    SetDeckLabelBackcolor(CartSix, Color.WhiteSmoke)
                Else
                    SetDeckLabelBackcolor(CartSix, Color.Transparent)
                End If
            End If
            ' Cart 1's color follows cart 6's chain in six-cart mode and cart 12's chain in
            ' twelve-cart mode. Either way, it is set once per tick.
            If Not g_DeckSize12 Then
                If g_Chain(CartSix) And g_Loaded(CartOne) And Not g_MediaPlayer(CartOne).Playing Then
                    SetDeckLabelBackcolor(CartOne, Color.LightYellow)
                Else
                    If g_Loaded(CartOne) Then
                        SetDeckLabelBackcolor(CartOne, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartOne, Color.Transparent)
                    End If
                End If
            Else
                If g_Chain(CartSix) And g_Loaded(CartSeven) And Not g_MediaPlayer(CartSeven).Playing Then
                    SetDeckLabelBackcolor(CartSeven, Color.LightYellow)
                Else
                    If g_Loaded(CartSeven) Then
                        SetDeckLabelBackcolor(CartSeven, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartSeven, Color.Transparent)
                    End If
                End If
                If g_Chain(CartSeven) And g_Loaded(CartEight) And Not g_MediaPlayer(CartEight).Playing Then
                    SetDeckLabelBackcolor(CartEight, Color.LightYellow)
                Else
                    If g_Loaded(CartEight) Then
                        SetDeckLabelBackcolor(CartEight, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartEight, Color.Transparent)
                    End If
                End If
                If g_Chain(CartEight) And g_Loaded(CartNine) And Not g_MediaPlayer(CartNine).Playing Then
                    SetDeckLabelBackcolor(CartNine, Color.LightYellow)
                Else
                    If g_Loaded(CartNine) Then
                        SetDeckLabelBackcolor(CartNine, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartNine, Color.Transparent)
                    End If
                End If
                If g_Chain(CartNine) And g_Loaded(CartTen) And Not g_MediaPlayer(CartTen).Playing Then
                    SetDeckLabelBackcolor(CartTen, Color.LightYellow)
                Else
                    If g_Loaded(CartTen) Then
                        SetDeckLabelBackcolor(CartTen, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartTen, Color.Transparent)
                    End If
                End If
                If g_Chain(CartTen) And g_Loaded(CartEleven) And Not g_MediaPlayer(CartEleven).Playing Then
                    SetDeckLabelBackcolor(CartEleven, Color.LightYellow)
                Else
                    If g_Loaded(CartEleven) Then
                        SetDeckLabelBackcolor(CartEleven, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartEleven, Color.Transparent)
                    End If
                End If
                If g_Chain(CartEleven) And g_Loaded(CartTwelve) And Not g_MediaPlayer(CartTwelve).Playing Then
                    SetDeckLabelBackcolor(CartTwelve, Color.LightYellow)
                Else
                    If g_Loaded(CartTwelve) Then
                        SetDeckLabelBackcolor(CartTwelve, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartTwelve, Color.Transparent)
                    End If
                End If
                ' This branch wraps from cart 12 back to cart 1, matching the successor used by
                ' TimerUpdate12_Tick.
                If g_Chain(CartTwelve) And g_Loaded(CartOne) And Not g_MediaPlayer(CartOne).Playing Then
                    SetDeckLabelBackcolor(CartOne, Color.LightYellow)
                Else
                    If g_Loaded(CartOne) Then
                        SetDeckLabelBackcolor(CartOne, Color.WhiteSmoke)
                    Else
                        SetDeckLabelBackcolor(CartOne, Color.Transparent)
                    End If
                End If

            End If

            ' This pass runs after the colors above, so a playing cart ends the tick LightGreen
            ' whatever its chain color was.
            Dim anyLoaded As Boolean = False
            For n As Integer = 1 To 12
                ' It loops over every cart from 1 to 12 regardless of g_DeckSize12, reading each
                ' player's Playing state.
                If g_MediaPlayer(n).Playing Then
                    SetDeckLabelBackcolor(n, Color.LightGreen)
                    ' With g_IdiotProof on, a playing cart's deck buttons are disabled and
                    ' re-enabled once it stops. Without the setting, the buttons are left as they
                    ' are.
                    If g_IdiotProof Then EnableDeckButtons(n, False)
                Else
                    If g_IdiotProof Then EnableDeckButtons(n, True)
                End If
                ' Whether anything is loaded is judged here by a non-empty g_SoundFile entry, not
                ' by g_Loaded.
                If Not String.IsNullOrEmpty(g_SoundFile(n)) Then anyLoaded = True
                ' ButtonDecks is disabled while any of carts 7 to 12 is loaded, which prevents a
                ' deck size change while those carts hold content. The result does not depend on
                ' n, so every pass of the loop sets the same value.
                If g_Loaded(CartSeven) Or _
                g_Loaded(CartEight) Or _
                g_Loaded(CartNine) Or _
                g_Loaded(CartTen) Or _
                g_Loaded(CartEleven) Or _
                g_Loaded(CartTwelve) Then
                    ButtonDecks.Enabled = False
                Else : ButtonDecks.Enabled = True
                End If
            Next
            ' Saving the set and ejecting all carts are allowed only when at least one cart has a
            ' sound file name. With none, both buttons are disabled.
            ButtonSaveSet.Enabled = anyLoaded
            ButtonEjectAll.Enabled = anyLoaded
        Catch ex As NullReferenceException
            'Ignore
        End Try
    End Sub

#End Region

#Region "Registration"

    ''' <summary>
    ''' Each tick calls RegistrationHandler; this method adds no conditions of its own.
    ''' </summary>
    Private Sub TimerRegistration_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRegistration.Tick
        RegistrationHandler()
    End Sub

#End Region

End Class
