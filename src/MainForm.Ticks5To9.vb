Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Cart Tick Event Timers "

    ''' <summary>
    ''' Runs on every tick of TimerUpdate05. It refreshes deck 5's total, elapsed and remaining time
    ''' and sets the warning colours. Once elapsed reaches g_ChainTime(5), it starts cart 6 if the
    ''' chain is on. When the cart reaches its end, it resets the display and either ejects the cart
    ''' or marks it as finished.
    ''' </summary>
    Private Sub TimerUpdate05_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerUpdate05.Tick

        'UPDATE CART 5 VARIABLES, COUNTERS AND PERFORM CART 6 CHECKS---------------
        Try

            Dim _TotalTime As Long
            Dim _TimeElapsed As Long
            Dim _TimeRemaining As Long

            _TotalTime = g_MediaPlayer(5).Duration
            ' The chain point g_ChainTime(5) and the end test are both compared against this
            ' position. That means they are measured from the start of cart 5, in the units the
            ' player reports, not counted back from the end.
            _TimeElapsed = g_MediaPlayer(5).CurrentPosition
            ' Example: Duration 180000 and position 175500 give remaining 4500. Duration and
            ' position are read again here rather than reusing the two values above, so remaining
            ' may differ slightly from the displayed total minus elapsed.
            _TimeRemaining = g_MediaPlayer(5).Duration - g_MediaPlayer(5).CurrentPosition

            'SHOW COUNTERS-----------------------------------------------------------~
            LabelTimeTotal05.Text = FormatTime(_TotalTime, g_ShowTenths)				  '
            LabelTimeElapsed05.Text = FormatTime(_TimeElapsed, g_ShowTenths)			  '
            LabelTimeRemaining05.Text = FormatTime(_TimeRemaining, g_ShowTenths)		  '
            '------------------------------------------------------------------------~

            'WARN OF END OF CLOCK that is about to run out--------------------------~
            ' IF NO WARNING TIME IS 0, AND IF NO WARNING COLOR IS BLACK              '
            ' THIS KEEPS WARNING COLORS FROM CHANGING IF NO WARNINGS ARE GIVEN       '
            If _TimeRemaining <= g_FirstWarning And _TimeRemaining > g_LastWarning Then
                ' The first-warning colour applies while remaining is above g_LastWarning and at
                ' most g_FirstWarning. Example with g_FirstWarning 10000 and g_LastWarning 5000:
                ' remaining 8000 shows the first colour, 5000 or less shows the last colour, and
                ' 12000 shows normal. If g_FirstWarning is not above g_LastWarning, the first
                ' colour never shows. With both at 0, only remaining of 0 or less takes the last
                ' colour.
                LabelTimeRemaining05.ForeColor = g_FirstWarningColor                      '
            ElseIf _TimeRemaining <= g_LastWarning Then                                   '
                LabelTimeRemaining05.ForeColor = g_LastWarningColor                       '
            Else																		  '
                LabelTimeRemaining05.ForeColor = g_NormalTimeColor                        '
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, TIMER 5 conditions met for starting Cart 6----~
            If g_Chain(5) And g_Started(5) And g_Loaded(6) And Not g_Started(6) Then  '
                ' POSITION OF CART 5 IS GREATER OR EQUAL TO THE TIME BEFORE END OF    '
                ' CART AT WHICH CART 6 IS TO BE STARTED                               '
                If _TimeElapsed >= g_ChainTime(5) Then                                '
                    '   PREVENT THIS EVENT FROM STARTING CART 6 OR FIRING THIS AGAIN  '
                    ' IF THE PLAY BUTTON IS PRESSED AND CART HAS BEEN STOPPED, BUT    '
                    ' STARTED ALREADY
                    If Not g_Started(6) Then
                        'STOP CART 5 TIMER
                        TimerUpdate05.Stop()
                        ' TimerUpdate05 was stopped just above so that no further tick of deck 5
                        ' runs while cart 6 is loaded or a message box is open. MessageBox.Show
                        ' runs a modal message loop, and a Windows Forms timer would otherwise
                        ' tick inside it and run this block again.
                        If g_TimeCheck(6) And g_AnnounceTime Then
                            LoadCart06(ReturnTimeCheckPath())
                            ' The flag is cleared once the time announcement is loaded, so it
                            ' replaces cart 6 only once. Whatever is in cart 6 then plays below.
                            g_TimeCheck(6) = False
                        ElseIf g_TimeCheck(6) And Not g_AnnounceTime Then
                            ' The flag is cleared before ejecting so that, once the timer
                            ' restarts, later ticks do not take this branch again.
                            g_TimeCheck(6) = False
                            Call ButtonEject06.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 6 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            ' The timer restarts and the tick ends without playing anything, so
                            ' cart 5 keeps counting down with no chained start.
                            TimerUpdate05.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(6) And g_AnnounceTemperature And g_WeatherGood Then
                            LoadCart06(ReturnTemperatureCheckPath())
                            g_TemperatureCheck(6) = False
                        ElseIf g_TemperatureCheck(6) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(6) = False
                            Call ButtonEject06.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 6 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate05.Start()
                            Exit Sub
                        End If

                        ' Play is called once unless the player already reports Playing. This is
                        ' reached after an announcement load or when no check
                        ' flag is set; in the latter case cart 6 plays what it already holds.
                        If Not g_MediaPlayer(6).Playing Then
                            g_MediaPlayer(6).Play()
                        End If
                        'START CART 5 TIMER
                        TimerUpdate05.Start()
                    End If
                End If
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, CHAIN STOPPED---------------------------------
            If _TimeElapsed >= _TotalTime Then
                ' This end test runs after the chain block in the same tick. A chain point equal
                ' to the total therefore still starts cart 6 in this last tick, before the chain
                ' is cleared below. A Duration of 0 with position 0 meets this test on the first
                ' tick.
                TimerUpdate05.Enabled = False

                ' Only elapsed and remaining are blanked; the finished cart's total stays on
                ' screen.
                LabelTimeRemaining05.Text = ""
                LabelTimeRemaining05.ForeColor = g_NormalTimeColor

                LabelTimeElapsed05.Text = ""
                LabelTimeElapsed05.ForeColor = g_NormalTimeColor

                ' After the update timer is disabled just above, no further tick reaches this
                ' block, so TimerStop05 is started once per finished play.
                TimerStop05.Start()

                ' SET DECK NAME BACKGROUND BACK TO NORMAL
                LabelDeck05.BackColor = Color.Transparent

                ' IF THERE IS A CHAIN ACTIVE DISENGAGE IT--------------------------~
                ' 1. TURN OFF THE BUTTON BACKCOLOR                                  '
                ' 2. TURN OFF THE CHECKBOX TICK                                    '
                If CheckBoxChain05.Checked Then
                    ' Clearing both the checkbox and g_Chain(5) makes a chain last for a single
                    ' play. It has to be ticked again before the next cart can be chained.
                    CheckBoxChain05.Checked = False
                    CheckBoxChain05.BackColor = g_NormalButtonColor
                    g_Chain(5) = False
                End If
                '----------------------------------------------------------------------

                ' IF CALLVALUE EOM IS ENABLED EJECT CART----------------------------~
                If g_AutoEject Then
                    ' With auto-eject on, the end indicator is skipped. Otherwise the cart stays
                    ' loaded and is only marked as finished.
                    ButtonEject05.PerformClick()
                Else
                    ' SIGNAL END OF CART BEING PLAYED-------------------------------~
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            ' When flashing is chosen, only g_Blink(5) is set; the eject button's
                            ' colour is left unchanged here.
                            g_Blink(5) = True
                        Else
                            ButtonEject05.BackColor = g_CartEndColor
                        End If
                    End If
                    '-----------------------------------------------------------------~
                End If
                '---------------------------------------------------------------------~
            End If
            '------------------------------------------------------------------------~

            'IF ERROR OCCURED INFORM AND CONTINUE-------------------------------------
        Catch ex As OverflowException
            ' Only OverflowException is caught in this handler. On overflow the timer is disabled,
            ' so the deck keeps showing ERROR until the timer is enabled again.
            TimerUpdate05.Enabled = False
            LabelTimeTotal05.Text = "ERROR"
            LabelTimeTotal05.ForeColor = Color.Red
            ' Images are cleared on the total and elapsed labels only; the remaining label keeps
            ' its image.
            LabelTimeTotal05.Image = Nothing
            LabelTimeRemaining05.Text = ""
            LabelTimeRemaining05.ForeColor = g_NormalTimeColor
            LabelTimeElapsed05.Text = ""
            LabelTimeElapsed05.Image = Nothing
            LabelTimeElapsed05.ForeColor = g_NormalTimeColor
        End Try
        '-------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Deck 6 follows the same tick rules as deck 5. The difference is the chain target: cart 7
    ''' with the 12-deck layout, otherwise cart 1.
    ''' </summary>
    Private Sub TimerUpdate06_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerUpdate06.Tick

        'UPDATE CART 6 VARIABLES AND COUNTERS AND PERFORM CART 1 or CART 7 CHECKS-----
        Try

            Dim _TotalTime As Long
            Dim _TimeElapsed As Long
            Dim _TimeRemaining As Long
            Dim _CheckLoad As Boolean
            Dim _CheckStarted As Boolean

            _TotalTime = g_MediaPlayer(6).Duration
            _TimeElapsed = g_MediaPlayer(6).CurrentPosition
            ' Remaining is total minus position from a fresh read, as for deck 5.
            _TimeRemaining = g_MediaPlayer(6).Duration - g_MediaPlayer(6).CurrentPosition

            'SHOW COUNTERS-----------------------------------------------------------~
            LabelTimeTotal06.Text = FormatTime(_TotalTime, g_ShowTenths)				  '
            LabelTimeElapsed06.Text = FormatTime(_TimeElapsed, g_ShowTenths)			  '
            LabelTimeRemaining06.Text = FormatTime(_TimeRemaining, g_ShowTenths)		  '
            '------------------------------------------------------------------------~

            'WARN OF END OF CLOCK that is about to run out-----------------------------------~
            ' IF NO WARNING TIME IS 0, AND IF NO WARNING COLOR IS BLACK						'
            ' THIS KEEPS WARNING COLORS FROM CHANGING IF NO WARNINGS ARE GIVEN					'
            If _TimeRemaining <= g_FirstWarning And _TimeRemaining > g_LastWarning Then			'
                ' Same warning bands as deck 5: first colour above g_LastWarning up to
                ' g_FirstWarning, last colour at or below g_LastWarning.
                LabelTimeRemaining06.ForeColor = g_FirstWarningColor							'
            ElseIf _TimeRemaining <= g_LastWarning Then											'
                LabelTimeRemaining06.ForeColor = g_LastWarningColor								'
            Else																				'
                LabelTimeRemaining06.ForeColor = g_NormalTimeColor							    '
            End If																				'
            '--------------------------------------------------------------------------------~

            'THIS CONFIGURES THE CHECKLOAD AND CHECKSTARTED BOOLEAN VARIABLES BASED ON THE--~
            ' PROPER CART SIZE (STEREO OR AD1+COMM IF THE CART WAS 12 OR 8 CART RESPECTIVELY)'
            If g_DeckSize12 Then																'
                ' With g_DeckSize12, cart 6 chains to cart 7. Otherwise it wraps back to cart 1.
                ' The load and started flags both come from that same target, so the chain
                ' condition below tests the cart that will actually be started.
                _CheckLoad = g_Loaded(7)														'
                _CheckStarted = g_Started(7)													'
            Else																				'
                _CheckLoad = g_Loaded(1)														'
                _CheckStarted = g_Started(1)													'
            End If																				'
            '--------------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, TIMER 6 conditions met for starting Cart 7 (or 1)---~
            If g_Chain(6) And g_Started(6) And _CheckLoad And Not _CheckStarted Then			'
                ' POSITION OF CART 6 IS GREATER OR EQUAL TO THE TIME BEFORE END OF CART			'
                ' AT WHICH CART 7 IS TO BE STARTED																'
                If _TimeElapsed >= g_ChainTime(6) Then											'
                    '   PREVENT THIS EVENT FROM STARTING CART 7 OR FIRING THIS AGAIN			'
                    ' IF THE PLAY BUTTON IS PRESSED AND CART HAS BEEN STOPPED, BUT				'
                    ' STARTED ALREADY															'
                    If g_DeckSize12 Then														'
                        ' The target is chosen again from g_DeckSize12 here. This choice must
                        ' match the one that set _CheckLoad and _CheckStarted above, or a cart
                        ' could start without having been checked.
                        If Not g_Started(7) Then                       				 		    '
                            'STOP CART 6 TIMER
                            TimerUpdate06.Stop()
                            ' The check order is the same as for deck 5: time check first, then
                            ' temperature. Each flag is cleared once handled, and TimerUpdate06 is
                            ' stopped first so no tick runs while loading or while a message box
                            ' is shown.
                            If g_TimeCheck(7) And g_AnnounceTime Then
                                LoadCart07(ReturnTimeCheckPath())
                                g_TimeCheck(7) = False
                            ElseIf g_TimeCheck(7) And Not g_AnnounceTime Then
                                ' The flag is cleared before the eject so the restarted timer does
                                ' not repeat this branch.
                                g_TimeCheck(7) = False
                                Call ButtonEject07.PerformClick()
                                If g_WarnOnLoadDisabledChecks Then
                                    MessageBox.Show("Cart 7 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
                                End If
                                TimerUpdate06.Start()
                                Exit Sub
                            ElseIf g_TemperatureCheck(7) And g_AnnounceTemperature And g_WeatherGood Then
                                ' This is reached only with g_TimeCheck(7) false; both
                                ' g_AnnounceTemperature and g_WeatherGood must be true.
                                LoadCart07(ReturnTemperatureCheckPath())
                                g_TemperatureCheck(7) = False
                            ElseIf g_TemperatureCheck(7) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                                g_TemperatureCheck(7) = False
                                Call ButtonEject07.PerformClick()
                                If g_WarnOnLoadDisabledChecks Then
                                    MessageBox.Show("Cart 7 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
                                End If
                                TimerUpdate06.Start()
                                Exit Sub
                            End If
                            ' Play is called once unless cart 7 already reports Playing.
                            If Not g_MediaPlayer(7).Playing Then
                                g_MediaPlayer(7).Play()
                            End If
                            'START CART 6 TIMER
                            TimerUpdate06.Start()
                        End If
                    Else																			'
                        If Not g_Started(1) Then
                            'STOP CART 6 TIMER
                            TimerUpdate06.Stop()
                            ' This is the wrap-around target when the deck is not the 12-deck
                            ' layout. The same time-then-temperature order and flag clearing apply
                            ' to cart 1.
                            If g_TimeCheck(1) And g_AnnounceTime Then
                                LoadCart01(ReturnTimeCheckPath())
                                g_TimeCheck(1) = False
                            ElseIf g_TimeCheck(1) And Not g_AnnounceTime Then
                                ' The flag is cleared before the eject so the restarted timer does
                                ' not repeat this branch.
                                g_TimeCheck(1) = False
                                Call ButtonEject01.PerformClick()
                                If g_WarnOnLoadDisabledChecks Then
                                    MessageBox.Show("Cart 1 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
                                End If
                                TimerUpdate06.Start()
                                Exit Sub
                            ElseIf g_TemperatureCheck(1) And g_AnnounceTemperature And g_WeatherGood Then
                                ' This is reached only with g_TimeCheck(1) false; both
                                ' g_AnnounceTemperature and g_WeatherGood must be true.
                                LoadCart01(ReturnTemperatureCheckPath())
                                g_TemperatureCheck(1) = False
                            ElseIf g_TemperatureCheck(1) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                                g_TemperatureCheck(1) = False
                                Call ButtonEject01.PerformClick()
                                If g_WarnOnLoadDisabledChecks Then
                                    MessageBox.Show("Cart 1 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
                                End If
                                TimerUpdate06.Start()
                                Exit Sub
                            End If


                            ' Play is called once unless cart 1 already reports Playing.
                            If Not g_MediaPlayer(1).Playing Then
                                g_MediaPlayer(1).Play()
                            End If
                            'START CART 6 TIMER
                            TimerUpdate06.Start()
                        End If
                    End If
                End If
            End If
            '-------------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, CHAIN STOPPED------------------------------------------
            If _TimeElapsed >= _TotalTime Then
                ' End handling is the same as for deck 5. The chain block above has already run in
                ' this tick, and a Duration of 0 ends the play on the first tick.
                TimerUpdate06.Enabled = False

                LabelTimeRemaining06.Text = ""
                LabelTimeRemaining06.ForeColor = g_NormalTimeColor

                LabelTimeElapsed06.Text = ""
                LabelTimeElapsed06.ForeColor = g_NormalTimeColor

                TimerStop06.Start()

                ' SET DECK NAME BACKGROUND BACK TO NORMAL
                LabelDeck06.BackColor = Color.Transparent

                ' IF THERE IS A CHAIN ACTIVE DISENGAGE IT--------------------------~
                ' 1. TURN OFF THE BUTTON BACKCOLOR                                  '
                ' 2. TURN OFF THE CHECKBOX TICK                                    '
                If CheckBoxChain06.Checked Then
                    ' The chain is cleared in both the checkbox and g_Chain(6), so it lasts one
                    ' play.
                    CheckBoxChain06.Checked = False
                    CheckBoxChain06.BackColor = g_NormalButtonColor
                    g_Chain(6) = False
                End If
                '----------------------------------------------------------------------

                ' IF CALLVALUE EOM IS ENABLED EJECT CART----------------------------~
                If g_AutoEject Then
                    ' Auto-eject takes the place of the end indicator.
                    ButtonEject06.PerformClick()
                Else
                    ' SIGNAL END OF CART BEING PLAYED-------------------------------~
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(6) = True
                        Else
                            ButtonEject06.BackColor = g_CartEndColor
                        End If
                    End If
                    '-----------------------------------------------------------------~
                End If
                '---------------------------------------------------------------------~
            End If
            '----------------------------------------------------------------------------------~

            'IF ERROR OCCURED INFORM AND CONTINUE----------------------------------------------
        Catch ex As OverflowException
            ' Only overflow is handled; the timer stays off and the total shows ERROR until the
            ' timer is enabled again.
            TimerUpdate06.Enabled = False
            LabelTimeTotal06.Text = "ERROR"
            LabelTimeTotal06.ForeColor = Color.Red
            LabelTimeTotal06.Image = Nothing
            LabelTimeRemaining06.Text = ""
            LabelTimeRemaining06.ForeColor = g_NormalTimeColor
            LabelTimeElapsed06.Text = ""
            LabelTimeElapsed06.Image = Nothing
            LabelTimeElapsed06.ForeColor = g_NormalTimeColor
        End Try
        '----------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Deck 7 follows the deck 5 rules with cart 8 as the chain target.
    ''' </summary>
    Private Sub TimerUpdate07_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerUpdate07.Tick

        'UPDATE CART 7 VARIABLES, COUNTERS AND PERFORM CART 8 CHECKS------------------------
        Try

            Dim _TotalTime As Long
            Dim _TimeElapsed As Long
            Dim _TimeRemaining As Long

            _TotalTime = g_MediaPlayer(7).Duration
            _TimeElapsed = g_MediaPlayer(7).CurrentPosition
            ' Remaining is total minus position from a fresh read.
            _TimeRemaining = g_MediaPlayer(7).Duration - g_MediaPlayer(7).CurrentPosition

            'SHOW COUNTERS-----------------------------------------------------------~
            LabelTimeTotal07.Text = FormatTime(_TotalTime, g_ShowTenths)				  '
            LabelTimeElapsed07.Text = FormatTime(_TimeElapsed, g_ShowTenths)			  '
            LabelTimeRemaining07.Text = FormatTime(_TimeRemaining, g_ShowTenths)		  '
            '------------------------------------------------------------------------~

            'WARN OF END OF CLOCK that is about to run out--------------------------~
            ' IF NO WARNING TIME IS 0, AND IF NO WARNING COLOR IS BLACK              '
            ' THIS KEEPS WARNING COLORS FROM CHANGING IF NO WARNINGS ARE GIVEN       '
            If _TimeRemaining <= g_FirstWarning And _TimeRemaining > g_LastWarning Then
                ' First colour applies above g_LastWarning up to g_FirstWarning; the last colour
                ' applies at or below g_LastWarning.
                LabelTimeRemaining07.ForeColor = g_FirstWarningColor                      '
            ElseIf _TimeRemaining <= g_LastWarning Then                                   '
                LabelTimeRemaining07.ForeColor = g_LastWarningColor                       '
            Else																		  '
                LabelTimeRemaining07.ForeColor = g_NormalTimeColor                        '
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, TIMER 7 conditions met for starting Cart 8----~
            If g_Chain(7) And g_Started(7) And g_Loaded(8) And Not g_Started(8) Then  '
                ' POSITION OF CART 7 IS GREATER OR EQUAL TO THE TIME BEFORE END OF    '
                ' CART AT WHICH CART 8 IS TO BE STARTED                               '
                If _TimeElapsed >= g_ChainTime(7) Then                                '
                    '   PREVENT THIS EVENT FROM STARTING CART 8 OR FIRING THIS AGAIN  '
                    ' IF THE PLAY BUTTON IS PRESSED AND CART HAS BEEN STOPPED, BUT    '
                    ' STARTED ALREADY
                    If Not g_Started(8) Then
                        'STOP CART 7 TIMER
                        TimerUpdate07.Stop()
                        ' Time check first, then temperature. TimerUpdate07 was stopped just above
                        ' so no tick runs while loading or while a message box is shown.
                        If g_TimeCheck(8) And g_AnnounceTime Then
                            LoadCart08(ReturnTimeCheckPath())
                            g_TimeCheck(8) = False
                        ElseIf g_TimeCheck(8) And Not g_AnnounceTime Then
                            ' The flag is cleared before the eject so the restarted timer does not
                            ' repeat this branch.
                            g_TimeCheck(8) = False
                            Call ButtonEject08.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 8 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate07.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(8) And g_AnnounceTemperature And g_WeatherGood Then
                            ' This is reached only with g_TimeCheck(8) false; both
                            ' g_AnnounceTemperature and g_WeatherGood must be true.
                            LoadCart08(ReturnTemperatureCheckPath())
                            g_TemperatureCheck(8) = False
                        ElseIf g_TemperatureCheck(8) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(8) = False
                            Call ButtonEject08.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 8 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate07.Start()
                            Exit Sub
                        End If
                        ' Play is called once unless cart 8 already reports Playing.
                        If Not g_MediaPlayer(8).Playing Then
                            g_MediaPlayer(8).Play()
                        End If
                        'START CART 7 TIMER
                        TimerUpdate07.Start()
                    End If
                End If
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, CHAIN STOPPED---------------------------------
            If _TimeElapsed >= _TotalTime Then
                ' Runs after the chain block in the same tick; a Duration of 0 ends the play on
                ' the first tick.
                TimerUpdate07.Enabled = False

                LabelTimeRemaining07.Text = ""
                LabelTimeRemaining07.ForeColor = g_NormalTimeColor

                LabelTimeElapsed07.Text = ""
                LabelTimeElapsed07.ForeColor = g_NormalTimeColor

                TimerStop07.Start()

                ' SET DECK NAME BACKGROUND BACK TO NORMAL
                LabelDeck07.BackColor = Color.Transparent

                ' IF THERE IS A CHAIN ACTIVE DISENGAGE IT--------------------------~
                ' 1. TURN OFF THE BUTTON BACKCOLOR                                  '
                ' 2. TURN OFF THE CHECKBOX TICK                                    '
                If CheckBoxChain07.Checked Then
                    ' The chain is cleared so it lasts one play.
                    CheckBoxChain07.Checked = False
                    CheckBoxChain07.BackColor = g_NormalButtonColor
                    g_Chain(7) = False
                End If
                '----------------------------------------------------------------------

                ' IF CALLVALUE EOM IS ENABLED EJECT CART----------------------------~
                If g_AutoEject Then
                    ButtonEject07.PerformClick()
                Else
                    ' SIGNAL END OF CART BEING PLAYED-------------------------------~
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(7) = True
                        Else
                            ButtonEject07.BackColor = g_CartEndColor
                        End If
                    End If
                    '-----------------------------------------------------------------~
                End If
                '---------------------------------------------------------------------~
            End If
            '------------------------------------------------------------------------~

            'IF ERROR OCCURED INFORM AND CONTINUE-------------------------------------
        Catch ex As OverflowException
            ' Only overflow is handled; the deck shows ERROR until its timer is enabled again.
            TimerUpdate07.Enabled = False
            LabelTimeTotal07.Text = "ERROR"
            LabelTimeTotal07.ForeColor = Color.Red
            LabelTimeTotal07.Image = Nothing
            LabelTimeRemaining07.Text = ""
            LabelTimeRemaining07.ForeColor = g_NormalTimeColor
            LabelTimeElapsed07.Text = ""
            LabelTimeElapsed07.Image = Nothing
            LabelTimeElapsed07.ForeColor = g_NormalTimeColor
        End Try
        '-------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Deck 8 follows the deck 5 rules with cart 9 as the chain target.
    ''' </summary>
    Private Sub TimerUpdate08_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerUpdate08.Tick

        'UPDATE CART 8 VARIABLES, COUNTERS AND PERFORM CART 9 CHECKS--------------------
        Try

            Dim _TotalTime As Long
            Dim _TimeElapsed As Long
            Dim _TimeRemaining As Long

            _TotalTime = g_MediaPlayer(8).Duration
            _TimeElapsed = g_MediaPlayer(8).CurrentPosition
            ' Remaining is total minus position from a fresh read.
            _TimeRemaining = g_MediaPlayer(8).Duration - g_MediaPlayer(8).CurrentPosition

            'SHOW COUNTERS-----------------------------------------------------------~
            LabelTimeTotal08.Text = FormatTime(_TotalTime, g_ShowTenths)				  '
            LabelTimeElapsed08.Text = FormatTime(_TimeElapsed, g_ShowTenths)			  '
            LabelTimeRemaining08.Text = FormatTime(_TimeRemaining, g_ShowTenths)		  '
            '------------------------------------------------------------------------~

            'WARN OF END OF CLOCK that is about to run out--------------------------~
            ' IF NO WARNING TIME IS 0, AND IF NO WARNING COLOR IS BLACK              '
            ' THIS KEEPS WARNING COLORS FROM CHANGING IF NO WARNINGS ARE GIVEN       '
            If _TimeRemaining <= g_FirstWarning And _TimeRemaining > g_LastWarning Then
                ' First colour applies above g_LastWarning up to g_FirstWarning; the last colour
                ' applies at or below g_LastWarning.
                LabelTimeRemaining08.ForeColor = g_FirstWarningColor                      '
            ElseIf _TimeRemaining <= g_LastWarning Then                                   '
                LabelTimeRemaining08.ForeColor = g_LastWarningColor                       '
            Else																		  '
                LabelTimeRemaining08.ForeColor = g_NormalTimeColor                        '
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, TIMER 8 conditions met for starting Cart 9----~
            If g_Chain(8) And g_Started(8) And g_Loaded(9) And Not g_Started(9) Then  '
                ' POSITION OF CART 8 IS GREATER OR EQUAL TO THE TIME BEFORE END OF    '
                ' CART AT WHICH CART 9 IS TO BE STARTED                               '
                If _TimeElapsed >= g_ChainTime(8) Then                                '
                    '   PREVENT THIS EVENT FROM STARTING CART 9 OR FIRING THIS AGAIN  '
                    ' IF THE PLAY BUTTON IS PRESSED AND CART HAS BEEN STOPPED, BUT    '
                    ' STARTED ALREADY
                    If Not g_Started(9) Then
                        'STOP CART 8 TIMER
                        TimerUpdate08.Stop()
                        ' Time check first, then temperature. TimerUpdate08 was stopped just above
                        ' so no tick runs while loading or while a message box is shown.
                        If g_TimeCheck(9) And g_AnnounceTime Then
                            LoadCart09(ReturnTimeCheckPath())
                            g_TimeCheck(9) = False
                        ElseIf g_TimeCheck(9) And Not g_AnnounceTime Then
                            ' The flag is cleared before the eject so the restarted timer does not
                            ' repeat this branch.
                            g_TimeCheck(9) = False
                            Call ButtonEject09.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 9 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate08.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(9) And g_AnnounceTemperature And g_WeatherGood Then
                            ' This is reached only with g_TimeCheck(9) false; both
                            ' g_AnnounceTemperature and g_WeatherGood must be true.
                            LoadCart09(ReturnTemperatureCheckPath())
                            g_TemperatureCheck(9) = False
                        ElseIf g_TemperatureCheck(9) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(9) = False
                            Call ButtonEject09.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 9 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate08.Start()
                            Exit Sub
                        End If
                        ' Play is called once unless cart 9 already reports Playing.
                        If Not g_MediaPlayer(9).Playing Then
                            g_MediaPlayer(9).Play()
                        End If
                        'START CART 8 TIMER
                        TimerUpdate08.Start()
                    End If
                End If
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, CHAIN STOPPED---------------------------------
            If _TimeElapsed >= _TotalTime Then
                ' Runs after the chain block in the same tick; a Duration of 0 ends the play on
                ' the first tick.
                TimerUpdate08.Enabled = False

                LabelTimeRemaining08.Text = ""
                LabelTimeRemaining08.ForeColor = g_NormalTimeColor

                LabelTimeElapsed08.Text = ""
                LabelTimeElapsed08.ForeColor = g_NormalTimeColor

                TimerStop08.Start()

                ' SET DECK NAME BACKGROUND BACK TO NORMAL
                LabelDeck08.BackColor = Color.Transparent

                ' IF THERE IS A CHAIN ACTIVE DISENGAGE IT--------------------------~
                ' 1. TURN OFF THE BUTTON BACKCOLOR                                  '
                ' 2. TURN OFF THE CHECKBOX TICK                                    '
                If CheckBoxChain08.Checked Then
                    ' The chain is cleared so it lasts one play.
                    CheckBoxChain08.Checked = False
                    CheckBoxChain08.BackColor = g_NormalButtonColor
                    g_Chain(8) = False
                End If
                '----------------------------------------------------------------------

                ' IF CALLVALUE EOM IS ENABLED EJECT CART----------------------------~
                If g_AutoEject Then
                    ButtonEject08.PerformClick()
                Else
                    ' SIGNAL END OF CART BEING PLAYED-------------------------------~
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(8) = True
                        Else
                            ButtonEject08.BackColor = g_CartEndColor
                        End If
                    End If
                    '-----------------------------------------------------------------~
                End If
                '---------------------------------------------------------------------~
            End If
            '------------------------------------------------------------------------~

            'IF ERROR OCCURED INFORM AND CONTINUE-------------------------------------
        Catch ex As OverflowException
            ' Only overflow is handled; the deck shows ERROR until its timer is enabled again.
            TimerUpdate08.Enabled = False
            LabelTimeTotal08.Text = "ERROR"
            LabelTimeTotal08.ForeColor = Color.Red
            LabelTimeTotal08.Image = Nothing
            LabelTimeRemaining08.Text = ""
            LabelTimeRemaining08.ForeColor = g_NormalTimeColor
            LabelTimeElapsed08.Text = ""
            LabelTimeElapsed08.Image = Nothing
            LabelTimeElapsed08.ForeColor = g_NormalTimeColor
        End Try
        '-------------------------------------------------------------------------~

    End Sub

    ''' <summary>
    ''' Deck 9 follows the deck 5 rules with cart 10 as the chain target.
    ''' </summary>
    Private Sub TimerUpdate09_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerUpdate09.Tick

        'UPDATE CART 9 VARIABLES, COUNTERS AND PERFORM CARD A CHECKS-------------------
        Try

            Dim _TotalTime As Long
            Dim _TimeElapsed As Long
            Dim _TimeRemaining As Long

            _TotalTime = g_MediaPlayer(9).Duration
            _TimeElapsed = g_MediaPlayer(9).CurrentPosition
            ' Remaining is total minus position from a fresh read.
            _TimeRemaining = g_MediaPlayer(9).Duration - g_MediaPlayer(9).CurrentPosition

            'SHOW COUNTERS-----------------------------------------------------------~
            LabelTimeTotal09.Text = FormatTime(_TotalTime, g_ShowTenths)				  '
            LabelTimeElapsed09.Text = FormatTime(_TimeElapsed, g_ShowTenths)			  '
            LabelTimeRemaining09.Text = FormatTime(_TimeRemaining, g_ShowTenths)		  '
            '------------------------------------------------------------------------~

            'WARN OF END OF CLOCK that is about to run out--------------------------~
            ' IF NO WARNING TIME IS 0, AND IF NO WARNING COLOR IS BLACK              '
            ' THIS KEEPS WARNING COLORS FROM CHANGING IF NO WARNINGS ARE GIVEN       '
            If _TimeRemaining <= g_FirstWarning And _TimeRemaining > g_LastWarning Then
                ' First colour applies above g_LastWarning up to g_FirstWarning; the last colour
                ' applies at or below g_LastWarning.
                LabelTimeRemaining09.ForeColor = g_FirstWarningColor                      '
            ElseIf _TimeRemaining <= g_LastWarning Then                                   '
                LabelTimeRemaining09.ForeColor = g_LastWarningColor                       '
            Else																		  '
                LabelTimeRemaining09.ForeColor = g_NormalTimeColor                        '
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, TIMER 9 conditions met for starting Cart 10----~
            If g_Chain(9) And g_Started(9) And g_Loaded(10) And Not g_Started(10) Then  '
                ' POSITION OF CART 9 IS GREATER OR EQUAL TO THE TIME BEFORE END OF       '
                ' CART AT WHICH CART 10 IS TO BE STARTED                                 '
                If _TimeElapsed >= g_ChainTime(9) Then                                  '
                    '   PREVENT THIS EVENT FROM STARTING CART 10 OR FIRING THIS AGAIN   '
                    ' IF THE PLAY BUTTON IS PRESSED AND CART HAS BEEN STOPPED, BUT      '
                    ' STARTED ALREADY
                    If Not g_Started(10) Then
                        'STOP CART 9 TIMER
                        TimerUpdate09.Stop()
                        ' Time check first, then temperature. TimerUpdate09 was stopped just above
                        ' so no tick runs while loading or while a message box is shown.
                        If g_TimeCheck(10) And g_AnnounceTime Then
                            LoadCart10(ReturnTimeCheckPath())
                            g_TimeCheck(10) = False
                        ElseIf g_TimeCheck(10) And Not g_AnnounceTime Then
                            ' The flag is cleared before the eject so the restarted timer does not
                            ' repeat this branch.
                            g_TimeCheck(10) = False
                            Call ButtonEject10.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 10 was ejected because Time Checks are disabled.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate09.Start()
                            Exit Sub
                        ElseIf g_TemperatureCheck(10) And g_AnnounceTemperature And g_WeatherGood Then
                            ' This is reached only with g_TimeCheck(10) false; both
                            ' g_AnnounceTemperature and g_WeatherGood must be true.
                            LoadCart10(ReturnTemperatureCheckPath())
                            g_TemperatureCheck(10) = False
                        ElseIf g_TemperatureCheck(10) And (Not g_AnnounceTemperature Or Not g_WeatherGood) Then
                            g_TemperatureCheck(10) = False
                            Call ButtonEject10.PerformClick()
                            If g_WarnOnLoadDisabledChecks Then
                                MessageBox.Show("Cart 10 was ejected because Temperature Checks are disabled or invalid.", _DisplayProductTitle, MessageBoxButtons.OK)
                            End If
                            TimerUpdate09.Start()
                            Exit Sub
                        End If
                        ' Play is called once unless cart 10 already reports Playing.
                        If Not g_MediaPlayer(10).Playing Then
                            g_MediaPlayer(10).Play()
                        End If
                        'START CART 9 TIMER
                        TimerUpdate09.Start()
                    End If
                End If
            End If
            '------------------------------------------------------------------------~

            'DISCONTINUE TIMER UPDATES, CHAIN STOPPED---------------------------------
            If _TimeElapsed >= _TotalTime Then
                ' Runs after the chain block in the same tick; a Duration of 0 ends the play on
                ' the first tick.
                TimerUpdate09.Enabled = False

                LabelTimeRemaining09.Text = ""
                LabelTimeRemaining09.ForeColor = g_NormalTimeColor

                LabelTimeElapsed09.Text = ""
                LabelTimeElapsed09.ForeColor = g_NormalTimeColor

                TimerStop09.Start()

                ' SET DECK NAME BACKGROUND BACK TO NORMAL
                LabelDeck09.BackColor = Color.Transparent

                ' IF THERE IS A CHAIN ACTIVE DISENGAGE IT--------------------------~
                ' 1. TURN OFF THE BUTTON BACKCOLOR                                  '
                ' 2. TURN OFF THE CHECKBOX TICK                                    '
                If CheckBoxChain09.Checked Then
                    ' The chain is cleared so it lasts one play.
                    CheckBoxChain09.Checked = False
                    CheckBoxChain09.BackColor = g_NormalButtonColor
                    g_Chain(9) = False
                End If
                '----------------------------------------------------------------------

                ' IF CALLVALUE EOM IS ENABLED EJECT CART----------------------------~
                If g_AutoEject Then
                    ButtonEject09.PerformClick()
                Else
                    ' SIGNAL END OF CART BEING PLAYED-------------------------------~
                    If g_DisplayCartEndIndicator Then
                        If g_FlashCartEndIndicator Then
                            g_Blink(9) = True
                        Else
                            ButtonEject09.BackColor = g_CartEndColor
                        End If
                    End If
                    '-----------------------------------------------------------------~
                End If
                '---------------------------------------------------------------------~
            End If
            '------------------------------------------------------------------------~

            'IF ERROR OCCURED INFORM AND CONTINUE-------------------------------------
        Catch ex As OverflowException
            ' Only overflow is handled; the deck shows ERROR until its timer is enabled again.
            TimerUpdate09.Enabled = False
            LabelTimeTotal09.Text = "ERROR"
            LabelTimeTotal09.ForeColor = Color.Red
            LabelTimeTotal09.Image = Nothing
            LabelTimeRemaining09.Text = ""
            LabelTimeRemaining09.ForeColor = g_NormalTimeColor
            LabelTimeElapsed09.Text = ""
            LabelTimeElapsed09.Image = Nothing
            LabelTimeElapsed09.ForeColor = g_NormalTimeColor
        End Try
        '-------------------------------------------------------------------------------

    End Sub

#End Region

End Class
