' Handles clicks on board slots 17 through 25, runs four small float-up animations and wires the
' center-board navigation buttons. Each slot handler compares its slot's value with the five match
' values in Storage. A hit pays a reward, locks and disables the slot, adds to BeatBoard and
' refreshes the display through UpdateInfo; a miss calls TryAgain instead. CheckWin follows on
' every click. Rewards start one of four timers whose Tick handlers float a picture box up and
' hide it again, and all game state is read from and written to Storage.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Check Slots"

    ''' <summary>
    ''' Every slot handler below follows this same flow and differs only in slot number, flags, lock
    ''' and button, so a change to scoring or locking has to be copied into all nine.
    ''' </summary>
    Private Sub Slot_17_Click(sender As System.Object, e As System.EventArgs) Handles Slot_17.Click
        ' A slot matches when its value equals any of the five match values. VB's Or evaluates all
        ' five comparisons, which gives the same result as OrElse here. Example: if Slot17 equals
        ' MatchSlot3 the branch is taken; duplicate match values change nothing.
        If Storage.Slot17 = Storage.MatchSlot1 Or Storage.Slot17 = Storage.MatchSlot2 Or Storage.Slot17 = Storage.MatchSlot3 Or Storage.Slot17 = Storage.MatchSlot4 Or Storage.Slot17 = Storage.MatchSlot5 Then
            ' SpecialAction1 is checked first, so if both flags are set only the money shot is
            ' paid and SpecialAction2 is left set.
            If Storage.s17SpecialAction1 Then
                ' Clearing the flag uses up the special, so a later match on this slot cannot pay
                ' it again while the flag stays false.
                Storage.s17SpecialAction1 = False
                ' Background mode returns at once while the sound plays, so the reward below is
                ' applied without waiting; with SoundFX off only the sound is skipped.
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                ' The money shot replaces the plain 50 points and skips the speed bonus and extra
                ' spin, so the score rises by exactly 2500.
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s17SpecialAction2 Then
                ' Reached only when SpecialAction1 was false; the star power flag is used up the
                ' same way.
                Storage.s17SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                ' Star power pays 25 spins and no points.
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                ' Plain match path, taken when neither special flag is set.
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                ' Example: with Bonus true and SpeedBonus 30 the score rises by 80 and Spins by 1;
                ' with Bonus false it rises by 50 and Spins is unchanged.
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            ' The lock, disable, image swap and BeatBoard step run for every match, whichever
            ' reward branch paid out.
            Storage.Lock17 = True
            ' Disabling the button keeps a matched slot from being clicked again, so its reward
            ' and BeatBoard step happen at most once.
            Slot_17.Enabled = False
            Slot_17.BackgroundImage = My.Resources.Completed_Box
            ' BeatBoard rises by one per matched slot; a miss never changes it.
            Storage.BeatBoard += 1
            ' UpdateInfo comes after all Storage changes so the display shows the new score and
            ' spins.
            UpdateInfo()
        Else
            ' A miss changes no score, spins or lock in this handler; whatever it costs is left to
            ' TryAgain.
            TryAgain()
        End If
        ' CheckWin is outside the If, so it runs after hits and misses alike.
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using Slot18, the s18 special flags, Lock18 and the
    ''' Slot_18 button.
    ''' </summary>
    Private Sub Slot_18_Click(sender As System.Object, e As System.EventArgs) Handles Slot_18.Click
        If Storage.Slot18 = Storage.MatchSlot1 Or Storage.Slot18 = Storage.MatchSlot2 Or Storage.Slot18 = Storage.MatchSlot3 Or Storage.Slot18 = Storage.MatchSlot4 Or Storage.Slot18 = Storage.MatchSlot5 Then
            If Storage.s18SpecialAction1 Then
                Storage.s18SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s18SpecialAction2 Then
                Storage.s18SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock18 = True
            Slot_18.Enabled = False
            Slot_18.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 19 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_19_Click(sender As System.Object, e As System.EventArgs) Handles Slot_19.Click
        If Storage.Slot19 = Storage.MatchSlot1 Or Storage.Slot19 = Storage.MatchSlot2 Or Storage.Slot19 = Storage.MatchSlot3 Or Storage.Slot19 = Storage.MatchSlot4 Or Storage.Slot19 = Storage.MatchSlot5 Then
            If Storage.s19SpecialAction1 Then
                Storage.s19SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s19SpecialAction2 Then
                Storage.s19SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock19 = True
            Slot_19.Enabled = False
            Slot_19.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 20 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_20_Click(sender As System.Object, e As System.EventArgs) Handles Slot_20.Click
        If Storage.Slot20 = Storage.MatchSlot1 Or Storage.Slot20 = Storage.MatchSlot2 Or Storage.Slot20 = Storage.MatchSlot3 Or Storage.Slot20 = Storage.MatchSlot4 Or Storage.Slot20 = Storage.MatchSlot5 Then
            If Storage.s20SpecialAction1 Then
                Storage.s20SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s20SpecialAction2 Then
                Storage.s20SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock20 = True
            Slot_20.Enabled = False
            Slot_20.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 21 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_21_Click(sender As System.Object, e As System.EventArgs) Handles Slot_21.Click
        If Storage.Slot21 = Storage.MatchSlot1 Or Storage.Slot21 = Storage.MatchSlot2 Or Storage.Slot21 = Storage.MatchSlot3 Or Storage.Slot21 = Storage.MatchSlot4 Or Storage.Slot21 = Storage.MatchSlot5 Then
            If Storage.s21SpecialAction1 Then
                Storage.s21SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s21SpecialAction2 Then
                Storage.s21SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock21 = True
            Slot_21.Enabled = False
            Slot_21.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 22 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_22_Click(sender As System.Object, e As System.EventArgs) Handles Slot_22.Click
        If Storage.Slot22 = Storage.MatchSlot1 Or Storage.Slot22 = Storage.MatchSlot2 Or Storage.Slot22 = Storage.MatchSlot3 Or Storage.Slot22 = Storage.MatchSlot4 Or Storage.Slot22 = Storage.MatchSlot5 Then
            If Storage.s22SpecialAction1 Then
                Storage.s22SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s22SpecialAction2 Then
                Storage.s22SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock22 = True
            Slot_22.Enabled = False
            Slot_22.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 23 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_23_Click(sender As System.Object, e As System.EventArgs) Handles Slot_23.Click
        If Storage.Slot23 = Storage.MatchSlot1 Or Storage.Slot23 = Storage.MatchSlot2 Or Storage.Slot23 = Storage.MatchSlot3 Or Storage.Slot23 = Storage.MatchSlot4 Or Storage.Slot23 = Storage.MatchSlot5 Then
            If Storage.s23SpecialAction1 Then
                Storage.s23SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s23SpecialAction2 Then
                Storage.s23SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock23 = True
            Slot_23.Enabled = False
            Slot_23.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 24 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_24_Click(sender As System.Object, e As System.EventArgs) Handles Slot_24.Click
        If Storage.Slot24 = Storage.MatchSlot1 Or Storage.Slot24 = Storage.MatchSlot2 Or Storage.Slot24 = Storage.MatchSlot3 Or Storage.Slot24 = Storage.MatchSlot4 Or Storage.Slot24 = Storage.MatchSlot5 Then
            If Storage.s24SpecialAction1 Then
                Storage.s24SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s24SpecialAction2 Then
                Storage.s24SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock24 = True
            Slot_24.Enabled = False
            Slot_24.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
    ''' <summary>
    ''' Same flow as the slot 17 handler, using the slot 25 value, flags, lock and button.
    ''' </summary>
    Private Sub Slot_25_Click(sender As System.Object, e As System.EventArgs) Handles Slot_25.Click
        If Storage.Slot25 = Storage.MatchSlot1 Or Storage.Slot25 = Storage.MatchSlot2 Or Storage.Slot25 = Storage.MatchSlot3 Or Storage.Slot25 = Storage.MatchSlot4 Or Storage.Slot25 = Storage.MatchSlot5 Then
            If Storage.s25SpecialAction1 Then
                Storage.s25SpecialAction1 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s25SpecialAction2 Then
                Storage.s25SpecialAction2 = False
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus = True Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If
            Storage.Lock25 = True
            Slot_25.Enabled = False
            Slot_25.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub
#End Region

#Region "Animations"
    ''' <summary>
    ''' Floats pbCorrect up one pixel per tick while the counter climbs from 1 to 20. On the
    ''' following tick it stops the timer, hides the box and moves it back down 19 pixels.
    ''' </summary>
    Private Sub CorrectAnimation_Tick(sender As System.Object, e As System.EventArgs) Handles CorrectAnimation.Tick
        ' Static keeps steps alive between ticks, one counter per handler, so each animation
        ' tracks its own progress; it is set back to 1 at the end so the next Start replays from
        ' the start.
        Static steps As Integer = 1
        ' Ticks that find steps at 1 through 19 each lift the box one pixel, 19 pixels in total;
        ' the tick that finds 20 ends the run. A full run is 20 ticks: 19 moves and one reset.
        If steps < 20 Then
            steps += 1
            pbCorrect.Top -= 1
            ' Visible is set on every moving tick, so the box shows from the first tick on.
            pbCorrect.Visible = True
        Else
            CorrectAnimation.Stop()
            steps = 1
            pbCorrect.Visible = False
            ' Moving down 19 pixels undoes exactly the 19 upward moves, so the box starts each run
            ' from the same place.
            pbCorrect.Top += 19
        End If
    End Sub
    ''' <summary>
    ''' Same 19-pixel float and reset as CorrectAnimation, applied to pbMoneyShot.
    ''' </summary>
    Private Sub MoneyShotTimer_Tick(sender As System.Object, e As System.EventArgs) Handles MoneyShotTimer.Tick
        Static steps As Integer = 1
        If steps < 20 Then
            steps += 1
            pbMoneyShot.Top -= 1
            pbMoneyShot.Visible = True
        Else
            MoneyShotTimer.Stop()
            steps = 1
            pbMoneyShot.Visible = False
            pbMoneyShot.Top += 19
        End If
        ' Unlike CorrectAnimation, this handler calls UpdateInfo on every tick, the last one
        ' included, so a full run refreshes the display 20 times.
        UpdateInfo()
    End Sub
    ''' <summary>
    ''' Same float, reset and per-tick UpdateInfo as MoneyShotTimer, applied to pbStarPower.
    ''' </summary>
    Private Sub StarPowerTimer_Tick(sender As System.Object, e As System.EventArgs) Handles StarPowerTimer.Tick
        Static steps As Integer = 1
        If steps < 20 Then
            steps += 1
            pbStarPower.Top -= 1
            pbStarPower.Visible = True
        Else
            StarPowerTimer.Stop()
            steps = 1
            pbStarPower.Visible = False
            pbStarPower.Top += 19
        End If
        UpdateInfo()
    End Sub
    ''' <summary>
    ''' Same float, reset and per-tick UpdateInfo as MoneyShotTimer, applied to pbExtraSpin; it is
    ''' started only from the bonus part of a plain match.
    ''' </summary>
    Private Sub ExtraSpin_Tick(sender As System.Object, e As System.EventArgs) Handles ExtraSpin.Tick
        Static steps As Integer = 1
        If steps < 20 Then
            steps += 1
            pbExtraSpin.Top -= 1
            pbExtraSpin.Visible = True
        Else
            ExtraSpin.Stop()
            steps = 1
            pbExtraSpin.Visible = False
            pbExtraSpin.Top += 19
        End If
        UpdateInfo()
    End Sub
#End Region

#Region "Center Board Buttons"
    Private Sub btnOptions_Click(sender As System.Object, e As System.EventArgs) Handles btnOptions.Click
        ' Show opens Options without blocking, so the game form stays usable while it is open.
        Options.Show()
    End Sub
    Private Sub btnMainMenu_Click(sender As System.Object, e As System.EventArgs) Handles btnMainMenu.Click
        ' The main menu is shown before this form closes, so the menu is already on screen when
        ' the game form goes away.
        frm_Main_Menu.Show()
        Me.Close()
    End Sub
    Private Sub btnCredits_Click(sender As System.Object, e As System.EventArgs) Handles btnCredits.Click
        ' Credits also opens without blocking the game form.
        Credits.Show()
    End Sub
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Only closes this form; nothing here resets any value in Storage.
        Me.Close()
    End Sub
#End Region

End Class
