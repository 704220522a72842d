Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for Slot_5, using Slot5, s5SpecialAction1, s5SpecialAction2 and Lock5. A matching
    ''' click pays out and locks the square. A miss leaves the square open and calls TryAgain. Both
    ''' paths end with CheckWin.
    ''' </summary>
    Private Sub Slot_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_5.Click
        'Check for Match
        If Storage.Slot5 = Storage.MatchSlot1 Or Storage.Slot5 = Storage.MatchSlot2 Or Storage.Slot5 = Storage.MatchSlot3 Or Storage.Slot5 = Storage.MatchSlot4 Or Storage.Slot5 = Storage.MatchSlot5 Then
            ' Reached when the square's symbol equals any of the five spin symbols. Or evaluates
            ' all five comparisons. A symbol that appears in several spin slots still counts as a
            ' single match and pays once.
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s5SpecialAction1
            ' Money Shot (flag 1) is tested before Star Power (flag 2). If both flags were set,
            ' only the Money Shot is paid on this click.
            If IsThisASpecialAction = True Then
                ' The flag is cleared before paying out, so the award happens once for this
                ' square.
                Storage.s5SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    ' Background play returns at once, so the click is not held up by the sound.
                    ' My.Computer.Audio plays one sound at a time, so a later Play call cuts this
                    ' one off.
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                ' A Money Shot replaces the regular award. It gives 2500 points, with no 50-point
                ' base, no speed bonus and no extra spin.
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s5SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s5SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    ' Star Power likewise adds no points. It gives 25 spins only.
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    ' With Bonus set, a regular match earns 50 plus SpeedBonus and one extra spin.
                    ' For example, a SpeedBonus of 100 gives 150 points and Spins + 1. Special
                    ' squares never earn this bonus.
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            ' These steps run for every match, special or not. Disabling the control stops further
            ' clicks on this square, so BeatBoard rises at most once per square, up to 12 across
            ' Slot_5 to Slot_16.
            Storage.Lock5 = True
            Slot_5.Enabled = False
            ' Completed_Box replaces the symbol picture to show the square is done.
            Slot_5.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            ' Called after score and spins are final for this click. The miss branch does not call
            ' it.
            UpdateInfo()
        Else
            ' A miss changes no score, lock or counter in this handler. The square stays enabled
            ' and can be clicked again.
            TryAgain()
        End If
        ' Runs after both branches, so a miss also checks for a win. On a match it sees the raised
        ' BeatBoard.
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot6, s6SpecialAction1, s6SpecialAction2 and Lock6.
    ''' </summary>
    Private Sub Slot_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_6.Click
        'Check for Match
        If Storage.Slot6 = Storage.MatchSlot1 Or Storage.Slot6 = Storage.MatchSlot2 Or Storage.Slot6 = Storage.MatchSlot3 Or Storage.Slot6 = Storage.MatchSlot4 Or Storage.Slot6 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s6SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s6SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s6SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s6SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock6 = True
            Slot_6.Enabled = False
            Slot_6.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot7, s7SpecialAction1, s7SpecialAction2 and Lock7.
    ''' </summary>
    Private Sub Slot_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_7.Click
        'Check for Match
        If Storage.Slot7 = Storage.MatchSlot1 Or Storage.Slot7 = Storage.MatchSlot2 Or Storage.Slot7 = Storage.MatchSlot3 Or Storage.Slot7 = Storage.MatchSlot4 Or Storage.Slot7 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s7SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s7SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s7SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s7SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock7 = True
            Slot_7.Enabled = False
            Slot_7.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot8, s8SpecialAction1, s8SpecialAction2 and Lock8.
    ''' </summary>
    Private Sub Slot_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_8.Click
        'Check for Match
        If Storage.Slot8 = Storage.MatchSlot1 Or Storage.Slot8 = Storage.MatchSlot2 Or Storage.Slot8 = Storage.MatchSlot3 Or Storage.Slot8 = Storage.MatchSlot4 Or Storage.Slot8 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s8SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s8SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s8SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s8SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock8 = True
            Slot_8.Enabled = False
            Slot_8.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot9, s9SpecialAction1, s9SpecialAction2 and Lock9.
    ''' </summary>
    Private Sub Slot_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_9.Click
        'Check for Match
        If Storage.Slot9 = Storage.MatchSlot1 Or Storage.Slot9 = Storage.MatchSlot2 Or Storage.Slot9 = Storage.MatchSlot3 Or Storage.Slot9 = Storage.MatchSlot4 Or Storage.Slot9 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s9SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s9SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s9SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s9SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock9 = True
            Slot_9.Enabled = False
            Slot_9.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot10, s10SpecialAction1, s10SpecialAction2 and Lock10.
    ''' </summary>
    Private Sub Slot_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_10.Click
        'Check for Match
        If Storage.Slot10 = Storage.MatchSlot1 Or Storage.Slot10 = Storage.MatchSlot2 Or Storage.Slot10 = Storage.MatchSlot3 Or Storage.Slot10 = Storage.MatchSlot4 Or Storage.Slot10 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s10SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s10SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s10SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s10SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock10 = True
            Slot_10.Enabled = False
            Slot_10.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot11, s11SpecialAction1, s11SpecialAction2 and Lock11.
    ''' </summary>
    Private Sub Slot_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_11.Click
        'Check for Match
        If Storage.Slot11 = Storage.MatchSlot1 Or Storage.Slot11 = Storage.MatchSlot2 Or Storage.Slot11 = Storage.MatchSlot3 Or Storage.Slot11 = Storage.MatchSlot4 Or Storage.Slot11 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s11SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s11SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s11SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s11SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock11 = True
            Slot_11.Enabled = False
            Slot_11.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot12, s12SpecialAction1, s12SpecialAction2 and Lock12.
    ''' </summary>
    Private Sub Slot_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_12.Click
        'Check for Match
        If Storage.Slot12 = Storage.MatchSlot1 Or Storage.Slot12 = Storage.MatchSlot2 Or Storage.Slot12 = Storage.MatchSlot3 Or Storage.Slot12 = Storage.MatchSlot4 Or Storage.Slot12 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s12SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s12SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s12SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s12SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock12 = True
            Slot_12.Enabled = False
            Slot_12.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot13, s13SpecialAction1, s13SpecialAction2 and Lock13.
    ''' </summary>
    Private Sub Slot_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_13.Click
        'Check for Match
        If Storage.Slot13 = Storage.MatchSlot1 Or Storage.Slot13 = Storage.MatchSlot2 Or Storage.Slot13 = Storage.MatchSlot3 Or Storage.Slot13 = Storage.MatchSlot4 Or Storage.Slot13 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s13SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s13SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s13SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s13SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock13 = True
            Slot_13.Enabled = False
            Slot_13.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot14, s14SpecialAction1, s14SpecialAction2 and Lock14.
    ''' </summary>
    Private Sub Slot_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_14.Click
        'Check for Match
        If Storage.Slot14 = Storage.MatchSlot1 Or Storage.Slot14 = Storage.MatchSlot2 Or Storage.Slot14 = Storage.MatchSlot3 Or Storage.Slot14 = Storage.MatchSlot4 Or Storage.Slot14 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s14SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s14SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s14SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s14SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock14 = True
            Slot_14.Enabled = False
            Slot_14.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot15, s15SpecialAction1, s15SpecialAction2 and Lock15.
    ''' </summary>
    Private Sub Slot_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_15.Click
        'Check for Match
        If Storage.Slot15 = Storage.MatchSlot1 Or Storage.Slot15 = Storage.MatchSlot2 Or Storage.Slot15 = Storage.MatchSlot3 Or Storage.Slot15 = Storage.MatchSlot4 Or Storage.Slot15 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s15SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s15SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s15SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s15SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock15 = True
            Slot_15.Enabled = False
            Slot_15.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

    ''' <summary>
    ''' Same steps as Slot_5_Click, using Slot16, s16SpecialAction1, s16SpecialAction2 and Lock16.
    ''' </summary>
    Private Sub Slot_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_16.Click
        'Check for Match
        If Storage.Slot16 = Storage.MatchSlot1 Or Storage.Slot16 = Storage.MatchSlot2 Or Storage.Slot16 = Storage.MatchSlot3 Or Storage.Slot16 = Storage.MatchSlot4 Or Storage.Slot16 = Storage.MatchSlot5 Then
            Dim IsThisASpecialAction As Boolean
            'Special Action?
            IsThisASpecialAction = Storage.s16SpecialAction1
            If IsThisASpecialAction = True Then
                Storage.s16SpecialAction1 = False
                'Money Shot!
                If Storage.SoundFX = True Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If
                Storage.Score += 2500
                MoneyShotTimer.Start()
            Else
                IsThisASpecialAction = Storage.s16SpecialAction2
                If IsThisASpecialAction = True Then
                    Storage.s16SpecialAction2 = False
                    'Star Power!
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                    End If
                    Storage.Spins += 25
                    StarPowerTimer.Start()
                Else
                    'Regular click(animate)
                    If Storage.SoundFX = True Then
                        My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                    End If
                    CorrectAnimation.Start()
                    '50 points
                    Storage.Score += 50
                    If Storage.Bonus = True Then
                        'Bonus Points
                        Storage.Score += Storage.SpeedBonus
                        ExtraSpin.Start()
                        Storage.Spins += 1
                    End If
                End If
            End If
            Storage.Lock16 = True
            Slot_16.Enabled = False
            Slot_16.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1
            UpdateInfo()
        Else
            TryAgain()
        End If
        CheckWin()
    End Sub

End Class
