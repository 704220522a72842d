' Runs the play screen of a 25-slot board game: loading either builds a fresh round or resumes one
' kept in the shared Storage members. Every spin spends a spin, feeds a speed-bonus counter and
' starts two timers. Game state lives in Storage (slot values, 25 lock flags, score, spins, bonus
' fields) and the form only mirrors it, so UpdateInfo is called after each change to refresh the
' text boxes. A spin disables the board, and SpinTimer redraws the five match slots until its
' countdown ends, then re-enables the unlocked slots; BonusTimer separately counts down a 30-step
' window. Play ends through CheckWin, CheckLose or Escape, and each of them disables the controls
' and shows Play_Again.
Imports System.Xml.Serialization

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'Keyboard Shortcuts
    Private Sub frmGame_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape ends play the same way as a win or loss, by disabling the board and offering a
        ' replay.
        If e.KeyCode = Keys.Escape Then
            DisableButtons()
            Play_Again.Show()
        End If
    End Sub


    ''' <summary>
    ''' Storage.OldGame chooses the path: when it is already True the round is resumed and only the
    ''' display is refreshed, and when False a new round is built. Player name and picture are set
    ''' first in either case.
    ''' </summary>
    Private Sub frmGame_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        tbPlayerName.Text = Storage.Name

        ChooseImage()

        EnableButtons()

        ' Resuming keeps the slots and locks already in Storage; UpdateInfo also rebuilds the
        ' board if Storage.Load is set.
        If Storage.OldGame = True Then
            UpdateInfo()
        End If

        If Storage.OldGame = False Then
            ' With Storage.Load set, the lock flags are left as they are, and the UpdateInfo call
            ' below then applies them through CheckLocks.
            If Storage.Load = False Then
                Call Unlock()
            End If
            ' NewGame sets OldGame to True, so a later Load of this form takes the resume path
            ' instead of restarting.
            NewGame()
            UpdateInfo()
        End If

        ' NewGame forces BackGroundMusic to True, so a fresh round always reaches this check with
        ' music on; a resumed round uses the stored setting.
        If Storage.BackGroundMusic = True Then
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            AxWindowsMediaPlayer1.settings.setMode("loop", True)
        End If

    End Sub

    ''' <summary>
    ''' Clears all 25 lock flags. It writes to Storage only, so the slot controls follow only when
    ''' EnableButtons next reads the flags.
    ''' </summary>
    Public Sub Unlock()
        Storage.Lock1 = False
        Storage.Lock2 = False
        Storage.Lock3 = False
        Storage.Lock4 = False
        Storage.Lock5 = False
        Storage.Lock6 = False
        Storage.Lock7 = False
        Storage.Lock8 = False
        Storage.Lock9 = False
        Storage.Lock10 = False
        Storage.Lock11 = False
        Storage.Lock12 = False
        Storage.Lock13 = False
        Storage.Lock14 = False
        Storage.Lock15 = False
        Storage.Lock16 = False
        Storage.Lock17 = False
        Storage.Lock18 = False
        Storage.Lock19 = False
        Storage.Lock20 = False
        Storage.Lock21 = False
        Storage.Lock22 = False
        Storage.Lock23 = False
        Storage.Lock24 = False
        Storage.Lock25 = False
    End Sub

    ''' <summary>
    ''' For every slot whose lock flag is set, disables the control and swaps in the Completed_Box
    ''' picture. Slots with a clear flag are left untouched, so this never re-enables a slot or
    ''' restores its picture.
    ''' </summary>
    Public Sub CheckLocks()

        If Storage.Lock1 = True Then
            Slot_1.Enabled = False
            Slot_1.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock2 = True Then
            Slot_2.Enabled = False
            Slot_2.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock3 = True Then
            Slot_3.Enabled = False
            Slot_3.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock4 = True Then
            Slot_4.Enabled = False
            Slot_4.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock5 = True Then
            Slot_5.Enabled = False
            Slot_5.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock6 = True Then
            Slot_6.Enabled = False
            Slot_6.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock7 = True Then
            Slot_7.Enabled = False
            Slot_7.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock8 = True Then
            Slot_8.Enabled = False
            Slot_8.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock9 = True Then
            Slot_9.Enabled = False
            Slot_9.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock10 = True Then
            Slot_10.Enabled = False
            Slot_10.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock11 = True Then
            Slot_11.Enabled = False
            Slot_11.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock12 = True Then
            Slot_12.Enabled = False
            Slot_12.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock13 = True Then
            Slot_13.Enabled = False
            Slot_13.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock14 = True Then
            Slot_14.Enabled = False
            Slot_14.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock15 = True Then
            Slot_15.Enabled = False
            Slot_15.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock16 = True Then
            Slot_16.Enabled = False
            Slot_16.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock17 = True Then
            Slot_17.Enabled = False
            Slot_17.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock18 = True Then
            Slot_18.Enabled = False
            Slot_18.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock19 = True Then
            Slot_19.Enabled = False
            Slot_19.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock20 = True Then
            Slot_20.Enabled = False
            Slot_20.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock21 = True Then
            Slot_21.Enabled = False
            Slot_21.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock22 = True Then
            Slot_22.Enabled = False
            Slot_22.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock23 = True Then
            Slot_23.Enabled = False
            Slot_23.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock24 = True Then
            Slot_24.Enabled = False
            Slot_24.BackgroundImage = My.Resources.Completed_Box
        End If

        If Storage.Lock25 = True Then
            Slot_25.Enabled = False
            Slot_25.BackgroundImage = My.Resources.Completed_Box
        End If
    End Sub

    'Focus
    Public Sub tbScore_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbScore.GotFocus, tbSpins.GotFocus, tbSpeedBonus.GotFocus, tbPlayerName.GotFocus
        ' One handler serves all four info boxes. Whichever box gains focus, the default cursor
        ' and HideCaret are applied to every box, so none of them shows an edit cursor.
        tbScore.Cursor = Cursors.Default
        HideCaret(tbScore.Handle)
        tbSpins.Cursor = Cursors.Default
        HideCaret(tbSpins.Handle)
        tbSpeedBonus.Cursor = Cursors.Default
        HideCaret(tbSpeedBonus.Handle)
        tbPlayerName.Cursor = Cursors.Default
        HideCaret(tbPlayerName.Handle)
    End Sub


    ''' <summary>
    ''' Starting values are 50 spins, score 0, speed bonus 50 and BeatBoard 0, which CheckWin
    ''' compares against 25. LoadBoard stores the board values in Storage before LoadSlots runs.
    ''' </summary>
    Public Sub NewGame()
        Storage.OldGame = True
        Storage.BeatBoard = 0
        Storage.Spins = 50
        Storage.Score = 0
        Storage.SpeedBonus = 50

        LoadBoard()
        LoadSlots()

        ' Both sound settings are switched back on for every new round, replacing any earlier
        ' choice.
        Storage.BackGroundMusic = True
        Storage.SoundFX = True
    End Sub


    ''' <summary>
    ''' Copies name, score, spins and speed bonus from Storage into the text boxes. It is called
    ''' after spins, misses and bonus changes, so these boxes always show the values last written to
    ''' Storage.
    ''' </summary>
    Public Sub UpdateInfo()
        tbPlayerName.Text = Storage.Name
        tbScore.Text = CStr(Storage.Score)
        tbSpins.Text = CStr(Storage.Spins)
        tbSpeedBonus.Text = CStr(Storage.SpeedBonus)

        ' Storage.Load works as a one-shot request. It is cleared before the rebuild, so only the
        ' first UpdateInfo after a load reloads the slots and reapplies the locks, and later calls
        ' from spins or bonuses only refresh the text.
        If Storage.Load = True Then
            Storage.Load = False
            LoadSlots()
            LoadMatchSlots()
            Call CheckLocks()
        End If
    End Sub


    'Load slots
    Private Sub LoadSlots()
        ' Runs the 25 per-slot loaders in order 1 to 25. NewGame calls it after LoadBoard, and
        ' UpdateInfo calls it when a load is pending.
        Call LoadSlot1()
        Call LoadSlot2()
        Call LoadSlot3()
        Call LoadSlot4()
        Call LoadSlot5()
        Call LoadSlot6()
        Call LoadSlot7()
        Call LoadSlot8()
        Call LoadSlot9()
        Call LoadSlot10()
        Call LoadSlot11()
        Call LoadSlot12()
        Call LoadSlot13()
        Call LoadSlot14()
        Call LoadSlot15()
        Call LoadSlot16()
        Call LoadSlot17()
        Call LoadSlot18()
        Call LoadSlot19()
        Call LoadSlot20()
        Call LoadSlot21()
        Call LoadSlot22()
        Call LoadSlot23()
        Call LoadSlot24()
        Call LoadSlot25()
    End Sub

    Public Sub LoadMatchSlots()
        ' Runs the five match-slot loaders. UpdateInfo uses this after a load, while Spinner calls
        ' the same loaders directly.
        Call LoadMatchSlot1()
        Call LoadMatchSlot2()
        Call LoadMatchSlot3()
        Call LoadMatchSlot4()
        Call LoadMatchSlot5()
    End Sub

    'Load Board - Storing Board Values In Memory
    Private Sub LoadBoard()
        ' Copies RanNum1 to RanNum25 into Storage.Slot1 to Slot25 in matching order, so the board
        ' values sit in Storage where a resumed round finds them.
        Storage.Slot1 = RanNum1
        Storage.Slot2 = RanNum2
        Storage.Slot3 = RanNum3
        Storage.Slot4 = RanNum4
        Storage.Slot5 = RanNum5
        Storage.Slot6 = RanNum6
        Storage.Slot7 = RanNum7
        Storage.Slot8 = RanNum8
        Storage.Slot9 = RanNum9
        Storage.Slot10 = RanNum10
        Storage.Slot11 = RanNum11
        Storage.Slot12 = RanNum12
        Storage.Slot13 = RanNum13
        Storage.Slot14 = RanNum14
        Storage.Slot15 = RanNum15
        Storage.Slot16 = RanNum16
        Storage.Slot17 = RanNum17
        Storage.Slot18 = RanNum18
        Storage.Slot19 = RanNum19
        Storage.Slot20 = RanNum20
        Storage.Slot21 = RanNum21
        Storage.Slot22 = RanNum22
        Storage.Slot23 = RanNum23
        Storage.Slot24 = RanNum24
        Storage.Slot25 = RanNum25
    End Sub


    'Win-Lose Conditions
    Public Sub CheckWin()
        ' Ends play when Storage.BeatBoard equals 25, the number of board slots. It ends play the
        ' same way as a loss: the replay prompt is shown and the controls are disabled.
        If Storage.BeatBoard = 25 Then
            Play_Again.Show()
            Call DisableButtons()
        End If
    End Sub

    Public Sub CheckLose()
        ' Sets the form-level Pass flag that btnSpin_Click reads straight after. Example: with 1
        ' spin left the check passes and the spin brings Spins to 0; the next click fails here and
        ' ends the game, so the last spin can still be used.
        If Storage.Spins <= 0 Then
            Pass = False
            Play_Again.Show()
            Call DisableButtons()
        Else
            Pass = True
        End If
    End Sub

    Public Sub TryAgain()
        If Storage.SoundFX = True Then
            My.Computer.Audio.Play(My.Resources.Try_Again, AudioPlayMode.Background)
        End If
        ' Costs one spin without running CheckLose; a count that reaches 0 here is caught on the
        ' next Spin click.
        Storage.Spins -= 1
        UpdateInfo()
    End Sub

    Public Sub DisableButtons()
        ' Locks out the spin button, the three navigation buttons and all 25 slots. Slot pictures
        ' are left as they are, and EnableButtons undoes this.
        btnSpin.Enabled = False

        btnCredits.Enabled = False
        btnOptions.Enabled = False
        btnMainMenu.Enabled = False

        Slot_1.Enabled = False
        Slot_2.Enabled = False
        Slot_3.Enabled = False
        Slot_4.Enabled = False
        Slot_5.Enabled = False
        Slot_6.Enabled = False
        Slot_7.Enabled = False
        Slot_8.Enabled = False
        Slot_9.Enabled = False
        Slot_10.Enabled = False
        Slot_11.Enabled = False
        Slot_12.Enabled = False
        Slot_13.Enabled = False
        Slot_14.Enabled = False
        Slot_15.Enabled = False
        Slot_16.Enabled = False
        Slot_17.Enabled = False
        Slot_18.Enabled = False
        Slot_19.Enabled = False
        Slot_20.Enabled = False
        Slot_21.Enabled = False
        Slot_22.Enabled = False
        Slot_23.Enabled = False
        Slot_24.Enabled = False
        Slot_25.Enabled = False
    End Sub

    Public Sub EnableButtons()
        ' Re-enables the four buttons and gives each slot an Enabled value opposite to its lock
        ' flag, so completed slots stay disabled after every spin.
        btnSpin.Enabled = True
        btnCredits.Enabled = True
        btnOptions.Enabled = True
        btnMainMenu.Enabled = True
        If Storage.Lock1 = False Then
            Slot_1.Enabled = True
        ElseIf Storage.Lock1 = True Then
            Slot_1.Enabled = False
        End If
        If Storage.Lock2 = False Then
            Slot_2.Enabled = True
        ElseIf Storage.Lock2 = True Then
            Slot_2.Enabled = False
        End If
        If Storage.Lock3 = False Then
            Slot_3.Enabled = True
        ElseIf Storage.Lock3 = True Then
            Slot_3.Enabled = False
        End If
        If Storage.Lock4 = False Then
            Slot_4.Enabled = True
        ElseIf Storage.Lock4 = True Then
            Slot_4.Enabled = False
        End If
        If Storage.Lock5 = False Then
            Slot_5.Enabled = True
        ElseIf Storage.Lock5 = True Then
            Slot_5.Enabled = False
        End If
        If Storage.Lock6 = False Then
            Slot_6.Enabled = True
        ElseIf Storage.Lock6 = True Then
            Slot_6.Enabled = False
        End If
        If Storage.Lock7 = False Then
            Slot_7.Enabled = True
        ElseIf Storage.Lock7 = True Then
            Slot_7.Enabled = False
        End If
        If Storage.Lock8 = False Then
            Slot_8.Enabled = True
        ElseIf Storage.Lock8 = True Then
            Slot_8.Enabled = False
        End If
        If Storage.Lock9 = False Then
            Slot_9.Enabled = True
        ElseIf Storage.Lock9 = True Then
            Slot_9.Enabled = False
        End If
        If Storage.Lock10 = False Then
            Slot_10.Enabled = True
        ElseIf Storage.Lock10 = True Then
            Slot_10.Enabled = False
        End If
        If Storage.Lock11 = False Then
            Slot_11.Enabled = True
        ElseIf Storage.Lock11 = True Then
            Slot_11.Enabled = False
        End If
        If Storage.Lock12 = False Then
            Slot_12.Enabled = True
        ElseIf Storage.Lock12 = True Then
            Slot_12.Enabled = False
        End If
        If Storage.Lock13 = False Then
            Slot_13.Enabled = True
        ElseIf Storage.Lock13 = True Then
            Slot_13.Enabled = False
        End If
        If Storage.Lock14 = False Then
            Slot_14.Enabled = True
        ElseIf Storage.Lock14 = True Then
            Slot_14.Enabled = False
        End If
        If Storage.Lock15 = False Then
            Slot_15.Enabled = True
        ElseIf Storage.Lock15 = True Then
            Slot_15.Enabled = False
        End If
        If Storage.Lock16 = False Then
            Slot_16.Enabled = True
        ElseIf Storage.Lock16 = True Then
            Slot_16.Enabled = False
        End If
        If Storage.Lock17 = False Then
            Slot_17.Enabled = True
        ElseIf Storage.Lock17 = True Then
            Slot_17.Enabled = False
        End If
        If Storage.Lock18 = False Then
            Slot_18.Enabled = True
        ElseIf Storage.Lock18 = True Then
            Slot_18.Enabled = False
        End If
        If Storage.Lock19 = False Then
            Slot_19.Enabled = True
        ElseIf Storage.Lock19 = True Then
            Slot_19.Enabled = False
        End If
        If Storage.Lock20 = False Then
            Slot_20.Enabled = True
        ElseIf Storage.Lock20 = True Then
            Slot_20.Enabled = False
        End If
        If Storage.Lock21 = False Then
            Slot_21.Enabled = True
        ElseIf Storage.Lock21 = True Then
            Slot_21.Enabled = False
        End If
        If Storage.Lock22 = False Then
            Slot_22.Enabled = True
        ElseIf Storage.Lock22 = True Then
            Slot_22.Enabled = False
        End If
        If Storage.Lock23 = False Then
            Slot_23.Enabled = True
        ElseIf Storage.Lock23 = True Then
            Slot_23.Enabled = False
        End If
        If Storage.Lock24 = False Then
            Slot_24.Enabled = True
        ElseIf Storage.Lock24 = True Then
            Slot_24.Enabled = False
        End If
        If Storage.Lock25 = False Then
            Slot_25.Enabled = True
        ElseIf Storage.Lock25 = True Then
            Slot_25.Enabled = False
        End If
    End Sub

    'Spin
    Private Sub btnSpin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpin.Click
        ' The lose check runs first, so a click with no spins left ends the game instead of
        ' spending a spin.
        Call CheckLose()
        If Pass = True Then
            ' The board stays disabled until SpinTimer finishes its countdown.
            Call DisableButtons()
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Spin1, AudioPlayMode.Background)
            End If
            ' Each spin restarts the bonus window: StopSpeedBonus resets ticker to 30 before
            ' BonusTimer is started again below.
            StopSpeedBonus()
            Storage.Spins -= 1
            ' SpeedBonusTicks counts spins for SpeedBonusChecker, which refreshes the display
            ' itself before the UpdateInfo call below.
            Storage.SpeedBonusTicks += 1
            SpeedBonusChecker()
            ' Storage.Bonus stays True until BonusTimer runs out or the next spin stops the
            ' window.
            Storage.Bonus = True

            UpdateInfo()
            SpinTimer.Start()
            BonusTimer.Start()
        End If
    End Sub

    Private Sub Spinner()

        ' Draws new values for all five match slots and then redraws them. SpinTimer calls this on
        ' every tick, so the draw made on the stopping tick is the one left showing.
        Storage.MatchSlot1 = NRand.Next(1, 102)
        Storage.MatchSlot2 = NRand.Next(1, 102)
        Storage.MatchSlot3 = NRand.Next(1, 102)
        Storage.MatchSlot4 = NRand.Next(1, 102)
        Storage.MatchSlot5 = NRand.Next(1, 102)

        'PictureBox Match
        LoadMatchSlot1()
        LoadMatchSlot2()
        LoadMatchSlot3()
        LoadMatchSlot4()
        LoadMatchSlot5()

    End Sub

    Private Sub SpinTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinTimer.Tick
        ' SpinAnim counts down by one per tick, with a fresh Spinner draw each time. Once it has
        ' been reset to 20, a spin gives 20 counting ticks plus the stopping tick, so 21 draws in
        ' all.
        If SpinAnim = 0 Then
            SpinTimer.Stop()
            ' Buttons come back only here, at the end of the animation, so the board cannot be
            ' clicked while the reels are still changing, and not while the replay prompt is open.
            If Not Play_Again.Visible Then EnableButtons()
            Spinner()
            ' Reset here so the next spin starts a full countdown.
            SpinAnim = 20
        Else
            SpinAnim -= 1
            Spinner()
        End If
    End Sub

    Private Sub BonusTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BonusTimer.Tick

        ' The labels are shown at the start of every tick, and the branch that ends the window
        ' hides them again.
        lblBonusTicker.Visible = True
        lblBonusTime.Visible = True

        ' From 30, thirty ticks count down to 0, and the 31st tick stops the timer, clears
        ' Storage.Bonus and resets ticker to 30. The color checks below then see 30 and change
        ' nothing.
        If ticker = 0 Then
            BonusTimer.Stop()
            Storage.Bonus = False
            lblBonusTicker.ForeColor = Color.White
            lblBonusTicker.Visible = False
            lblBonusTime.Visible = False
            ticker = 30
        Else
            ticker -= 1
            lblBonusTicker.Text = ticker.ToString
        End If

        ' The warning plays once, on the tick that counts down to 10.
        If ticker = 10 Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Bonus_Warning, AudioPlayMode.Background)
            End If
        End If

        ' Colour steps: wheat from 10 down to 5, red from 4 down to 0, and white again when the
        ' window ends.
        If ticker <= 10 And ticker >= 5 Then
            lblBonusTicker.ForeColor = Color.Wheat
        End If

        If ticker <= 4 Then
            lblBonusTicker.ForeColor = Color.Red
        End If

    End Sub


    ''' <summary>
    ''' Awards bonus points by spin count: +50 at the 5th spin, +100 at the 10th and +250 at the
    ''' 20th. The counter then restarts at 0, so each 20 spins add 400 in all. Example: from 0 ticks
    ''' and a SpeedBonus of 50, twenty spins give 50 + 50 + 100 + 250 = 450.
    ''' </summary>
    Public Sub SpeedBonusChecker()
        If Storage.SpeedBonusTicks = 5 Then
            Storage.SpeedBonus += 50
        End If

        If Storage.SpeedBonusTicks = 10 Then
            Storage.SpeedBonus += 100
        End If

        If Storage.SpeedBonusTicks = 20 Then
            Storage.SpeedBonus += 250
            Storage.SpeedBonusTicks = 0
        End If
        UpdateInfo()
    End Sub

    ''' <summary>
    ''' Performs the same reset as the end of BonusTimer_Tick, so a window can be cut short at any
    ''' point and then started again from 30.
    ''' </summary>
    Public Sub StopSpeedBonus()
        BonusTimer.Stop()
        Storage.Bonus = False
        lblBonusTicker.ForeColor = Color.White
        lblBonusTicker.Visible = False
        lblBonusTime.Visible = False
        ticker = 30
    End Sub


    Public Sub ChooseImage()
        ' Maps PlayerImage 1 to 46 onto picture resources. The resource numbers skip 3, 4, 7 and
        ' 8, so from 6 onward the resource is the index plus 4 (6 gives _10, 46 gives _50). Any
        ' other value leaves the current picture in place.
        Select Case Storage.PlayerImage
            Case 1
                pbPlayerImage.BackgroundImage = My.Resources._1
            Case 2
                pbPlayerImage.BackgroundImage = My.Resources._2
            Case 3
                pbPlayerImage.BackgroundImage = My.Resources._5
            Case 4
                pbPlayerImage.BackgroundImage = My.Resources._6
            Case 5
                pbPlayerImage.BackgroundImage = My.Resources._9
            Case 6
                pbPlayerImage.BackgroundImage = My.Resources._10
            Case 7
                pbPlayerImage.BackgroundImage = My.Resources._11
            Case 8
                pbPlayerImage.BackgroundImage = My.Resources._12
            Case 9
                pbPlayerImage.BackgroundImage = My.Resources._13
            Case 10
                pbPlayerImage.BackgroundImage = My.Resources._14
            Case 11
                pbPlayerImage.BackgroundImage = My.Resources._15
            Case 12
                pbPlayerImage.BackgroundImage = My.Resources._16
            Case 13
                pbPlayerImage.BackgroundImage = My.Resources._17
            Case 14
                pbPlayerImage.BackgroundImage = My.Resources._18
            Case 15
                pbPlayerImage.BackgroundImage = My.Resources._19
            Case 16
                pbPlayerImage.BackgroundImage = My.Resources._20
            Case 17
                pbPlayerImage.BackgroundImage = My.Resources._21
            Case 18
                pbPlayerImage.BackgroundImage = My.Resources._22
            Case 19
                pbPlayerImage.BackgroundImage = My.Resources._23
            Case 20
                pbPlayerImage.BackgroundImage = My.Resources._24
            Case 21
                pbPlayerImage.BackgroundImage = My.Resources._25
            Case 22
                pbPlayerImage.BackgroundImage = My.Resources._26
            Case 23
                pbPlayerImage.BackgroundImage = My.Resources._27
            Case 24
                pbPlayerImage.BackgroundImage = My.Resources._28
            Case 25
                pbPlayerImage.BackgroundImage = My.Resources._29
            Case 26
                pbPlayerImage.BackgroundImage = My.Resources._30
            Case 27
                pbPlayerImage.BackgroundImage = My.Resources._31
            Case 28
                pbPlayerImage.BackgroundImage = My.Resources._32
            Case 29
                pbPlayerImage.BackgroundImage = My.Resources._33
            Case 30
                pbPlayerImage.BackgroundImage = My.Resources._34
            Case 31
                pbPlayerImage.BackgroundImage = My.Resources._35
            Case 32
                pbPlayerImage.BackgroundImage = My.Resources._36
            Case 33
                pbPlayerImage.BackgroundImage = My.Resources._37
            Case 34
                pbPlayerImage.BackgroundImage = My.Resources._38
            Case 35
                pbPlayerImage.BackgroundImage = My.Resources._39
            Case 36
                pbPlayerImage.BackgroundImage = My.Resources._40
            Case 37
                pbPlayerImage.BackgroundImage = My.Resources._41
            Case 38
                pbPlayerImage.BackgroundImage = My.Resources._42
            Case 39
                pbPlayerImage.BackgroundImage = My.Resources._43
            Case 40
                pbPlayerImage.BackgroundImage = My.Resources._44
            Case 41
                pbPlayerImage.BackgroundImage = My.Resources._45
            Case 42
                pbPlayerImage.BackgroundImage = My.Resources._46
            Case 43
                pbPlayerImage.BackgroundImage = My.Resources._47
            Case 44
                pbPlayerImage.BackgroundImage = My.Resources._48
            Case 45
                pbPlayerImage.BackgroundImage = My.Resources._49
            Case 46
                pbPlayerImage.BackgroundImage = My.Resources._50
        End Select
    End Sub

End Class
