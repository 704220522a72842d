' Shows the fifth match value as a picture and handles clicks on the first four board slots.
' LoadMatchSlot5 reads Storage.MatchSlot5 and sets the MatchSlot_5 picture for that value, leaving
' the stored number as it was. Each Slot_N click handler compares its own Storage.SlotN against
' all five Storage.MatchSlot values. On a hit it pays out a reward, then locks, disables and
' counts that slot in Storage.BeatBoard; on a miss it calls TryAgain. Storage holds the shared
' state for score, spins, flags and slot values, and each handler ends with CheckWin whether it
' hit or missed.
Option Explicit On

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps Storage.MatchSlot5 to a picture. The case key is the value minus one, and each branch
    ''' writes back the key plus one, so the stored value comes out unchanged. For example, 37 gives
    ''' key 36, picks num_37 and stores 37 again. Values 1 to 99 pick the matching numbered image,
    ''' 100 picks Money_Box2, and 101 and 102 both pick Star_Box. There is no Case Else, so 0,
    ''' negatives or anything above 102 leave both the picture and the value untouched.
    ''' </summary>
    Public Sub LoadMatchSlot5()

        ' Subtracting one moves the handled range 1..102 onto keys 0..101. Any change to this
        ' offset has to be matched in every branch's write-back, or loading the picture would
        ' start altering the stored value.
        Select Case Storage.MatchSlot5 - 1
            Case 0
                ' Key 0 is the lowest handled case: a stored 1 shows num_01 and stays 1.
                MatchSlot_5.BackgroundImage = My.Resources.num_01
                Storage.MatchSlot5 = 1
            Case 1
                MatchSlot_5.BackgroundImage = My.Resources.num_02
                Storage.MatchSlot5 = 2
            Case 2
                MatchSlot_5.BackgroundImage = My.Resources.num_03
                Storage.MatchSlot5 = 3
            Case 3
                MatchSlot_5.BackgroundImage = My.Resources.num_04
                Storage.MatchSlot5 = 4
            Case 4
                MatchSlot_5.BackgroundImage = My.Resources.num_05
                Storage.MatchSlot5 = 5
            Case 5
                MatchSlot_5.BackgroundImage = My.Resources.num_06
                Storage.MatchSlot5 = 6
            Case 6
                MatchSlot_5.BackgroundImage = My.Resources.num_07
                Storage.MatchSlot5 = 7
            Case 7
                MatchSlot_5.BackgroundImage = My.Resources.num_08
                Storage.MatchSlot5 = 8
            Case 8
                MatchSlot_5.BackgroundImage = My.Resources.num_09
                Storage.MatchSlot5 = 9
            Case 9
                MatchSlot_5.BackgroundImage = My.Resources.num_10
                Storage.MatchSlot5 = 10
            Case 10
                MatchSlot_5.BackgroundImage = My.Resources.num_11
                Storage.MatchSlot5 = 11
            Case 11
                MatchSlot_5.BackgroundImage = My.Resources.num_12
                Storage.MatchSlot5 = 12
            Case 12
                MatchSlot_5.BackgroundImage = My.Resources.num_13
                Storage.MatchSlot5 = 13
            Case 13
                MatchSlot_5.BackgroundImage = My.Resources.num_14
                Storage.MatchSlot5 = 14
            Case 14
                MatchSlot_5.BackgroundImage = My.Resources.num_15
                Storage.MatchSlot5 = 15
            Case 15
                MatchSlot_5.BackgroundImage = My.Resources.num_16
                Storage.MatchSlot5 = 16
            Case 16
                MatchSlot_5.BackgroundImage = My.Resources.num_17
                Storage.MatchSlot5 = 17
            Case 17
                MatchSlot_5.BackgroundImage = My.Resources.num_18
                Storage.MatchSlot5 = 18
            Case 18
                MatchSlot_5.BackgroundImage = My.Resources.num_19
                Storage.MatchSlot5 = 19
            Case 19
                MatchSlot_5.BackgroundImage = My.Resources.num_20
                Storage.MatchSlot5 = 20
            Case 20
                MatchSlot_5.BackgroundImage = My.Resources.num_21
                Storage.MatchSlot5 = 21
            Case 21
                MatchSlot_5.BackgroundImage = My.Resources.num_22
                Storage.MatchSlot5 = 22
            Case 22
                MatchSlot_5.BackgroundImage = My.Resources.num_23
                Storage.MatchSlot5 = 23
            Case 23
                MatchSlot_5.BackgroundImage = My.Resources.num_24
                Storage.MatchSlot5 = 24
            Case 24
                MatchSlot_5.BackgroundImage = My.Resources.num_25
                Storage.MatchSlot5 = 25
            Case 25
                MatchSlot_5.BackgroundImage = My.Resources.num_26
                Storage.MatchSlot5 = 26
            Case 26
                MatchSlot_5.BackgroundImage = My.Resources.num_27
                Storage.MatchSlot5 = 27
            Case 27
                MatchSlot_5.BackgroundImage = My.Resources.num_28
                Storage.MatchSlot5 = 28
            Case 28
                MatchSlot_5.BackgroundImage = My.Resources.num_29
                Storage.MatchSlot5 = 29
            Case 29
                MatchSlot_5.BackgroundImage = My.Resources.num_30
                Storage.MatchSlot5 = 30
            Case 30
                MatchSlot_5.BackgroundImage = My.Resources.num_31
                Storage.MatchSlot5 = 31
            Case 31
                MatchSlot_5.BackgroundImage = My.Resources.num_32
                Storage.MatchSlot5 = 32
            Case 32
                MatchSlot_5.BackgroundImage = My.Resources.num_33
                Storage.MatchSlot5 = 33
            Case 33
                MatchSlot_5.BackgroundImage = My.Resources.num_34
                Storage.MatchSlot5 = 34
            Case 34
                MatchSlot_5.BackgroundImage = My.Resources.num_35
                Storage.MatchSlot5 = 35
            Case 35
                MatchSlot_5.BackgroundImage = My.Resources.num_36
                Storage.MatchSlot5 = 36
            Case 36
                MatchSlot_5.BackgroundImage = My.Resources.num_37
                Storage.MatchSlot5 = 37
            Case 37
                MatchSlot_5.BackgroundImage = My.Resources.num_38
                Storage.MatchSlot5 = 38
            Case 38
                MatchSlot_5.BackgroundImage = My.Resources.num_39
                Storage.MatchSlot5 = 39
            Case 39
                MatchSlot_5.BackgroundImage = My.Resources.num_40
                Storage.MatchSlot5 = 40
            Case 40
                MatchSlot_5.BackgroundImage = My.Resources.num_41
                Storage.MatchSlot5 = 41
            Case 41
                MatchSlot_5.BackgroundImage = My.Resources.num_42
                Storage.MatchSlot5 = 42
            Case 42
                MatchSlot_5.BackgroundImage = My.Resources.num_43
                Storage.MatchSlot5 = 43
            Case 43
                MatchSlot_5.BackgroundImage = My.Resources.num_44
                Storage.MatchSlot5 = 44
            Case 44
                MatchSlot_5.BackgroundImage = My.Resources.num_45
                Storage.MatchSlot5 = 45
            Case 45
                MatchSlot_5.BackgroundImage = My.Resources.num_46
                Storage.MatchSlot5 = 46
            Case 46
                MatchSlot_5.BackgroundImage = My.Resources.num_47
                Storage.MatchSlot5 = 47
            Case 47
                MatchSlot_5.BackgroundImage = My.Resources.num_48
                Storage.MatchSlot5 = 48
            Case 48
                MatchSlot_5.BackgroundImage = My.Resources.num_49
                Storage.MatchSlot5 = 49
            Case 49
                MatchSlot_5.BackgroundImage = My.Resources.num_50
                Storage.MatchSlot5 = 50
            Case 50
                MatchSlot_5.BackgroundImage = My.Resources.num_51
                Storage.MatchSlot5 = 51
            Case 51
                MatchSlot_5.BackgroundImage = My.Resources.num_52
                Storage.MatchSlot5 = 52
            Case 52
                MatchSlot_5.BackgroundImage = My.Resources.num_53
                Storage.MatchSlot5 = 53
            Case 53
                MatchSlot_5.BackgroundImage = My.Resources.num_54
                Storage.MatchSlot5 = 54
            Case 54
                MatchSlot_5.BackgroundImage = My.Resources.num_55
                Storage.MatchSlot5 = 55
            Case 55
                MatchSlot_5.BackgroundImage = My.Resources.num_56
                Storage.MatchSlot5 = 56
            Case 56
                MatchSlot_5.BackgroundImage = My.Resources.num_57
                Storage.MatchSlot5 = 57
            Case 57
                MatchSlot_5.BackgroundImage = My.Resources.num_58
                Storage.MatchSlot5 = 58
            Case 58
                MatchSlot_5.BackgroundImage = My.Resources.num_59
                Storage.MatchSlot5 = 59
            Case 59
                MatchSlot_5.BackgroundImage = My.Resources.num_60
                Storage.MatchSlot5 = 60
            Case 60
                MatchSlot_5.BackgroundImage = My.Resources.num_61
                Storage.MatchSlot5 = 61
            Case 61
                MatchSlot_5.BackgroundImage = My.Resources.num_62
                Storage.MatchSlot5 = 62
            Case 62
                MatchSlot_5.BackgroundImage = My.Resources.num_63
                Storage.MatchSlot5 = 63
            Case 63
                MatchSlot_5.BackgroundImage = My.Resources.num_64
                Storage.MatchSlot5 = 64
            Case 64
                MatchSlot_5.BackgroundImage = My.Resources.num_65
                Storage.MatchSlot5 = 65
            Case 65
                MatchSlot_5.BackgroundImage = My.Resources.num_66
                Storage.MatchSlot5 = 66
            Case 66
                MatchSlot_5.BackgroundImage = My.Resources.num_67
                Storage.MatchSlot5 = 67
            Case 67
                MatchSlot_5.BackgroundImage = My.Resources.num_68
                Storage.MatchSlot5 = 68
            Case 68
                MatchSlot_5.BackgroundImage = My.Resources.num_69
                Storage.MatchSlot5 = 69
            Case 69
                MatchSlot_5.BackgroundImage = My.Resources.num_70
                Storage.MatchSlot5 = 70
            Case 70
                MatchSlot_5.BackgroundImage = My.Resources.num_71
                Storage.MatchSlot5 = 71
            Case 71
                MatchSlot_5.BackgroundImage = My.Resources.num_72
                Storage.MatchSlot5 = 72
            Case 72
                MatchSlot_5.BackgroundImage = My.Resources.num_73
                Storage.MatchSlot5 = 73
            Case 73
                MatchSlot_5.BackgroundImage = My.Resources.num_74
                Storage.MatchSlot5 = 74
            Case 74
                MatchSlot_5.BackgroundImage = My.Resources.num_75
                Storage.MatchSlot5 = 75
            Case 75
                MatchSlot_5.BackgroundImage = My.Resources.num_76
                Storage.MatchSlot5 = 76
            Case 76
                MatchSlot_5.BackgroundImage = My.Resources.num_77
                Storage.MatchSlot5 = 77
            Case 77
                MatchSlot_5.BackgroundImage = My.Resources.num_78
                Storage.MatchSlot5 = 78
            Case 78
                MatchSlot_5.BackgroundImage = My.Resources.num_79
                Storage.MatchSlot5 = 79
            Case 79
                MatchSlot_5.BackgroundImage = My.Resources.num_80
                Storage.MatchSlot5 = 80
            Case 80
                MatchSlot_5.BackgroundImage = My.Resources.num_81
                Storage.MatchSlot5 = 81
            Case 81
                MatchSlot_5.BackgroundImage = My.Resources.num_82
                Storage.MatchSlot5 = 82
            Case 82
                MatchSlot_5.BackgroundImage = My.Resources.num_83
                Storage.MatchSlot5 = 83
            Case 83
                MatchSlot_5.BackgroundImage = My.Resources.num_84
                Storage.MatchSlot5 = 84
            Case 84
                MatchSlot_5.BackgroundImage = My.Resources.num_85
                Storage.MatchSlot5 = 85
            Case 85
                MatchSlot_5.BackgroundImage = My.Resources.num_86
                Storage.MatchSlot5 = 86
            Case 86
                MatchSlot_5.BackgroundImage = My.Resources.num_87
                Storage.MatchSlot5 = 87
            Case 87
                MatchSlot_5.BackgroundImage = My.Resources.num_88
                Storage.MatchSlot5 = 88
            Case 88
                MatchSlot_5.BackgroundImage = My.Resources.num_89
                Storage.MatchSlot5 = 89
            Case 89
                MatchSlot_5.BackgroundImage = My.Resources.num_90
                Storage.MatchSlot5 = 90
            Case 90
                MatchSlot_5.BackgroundImage = My.Resources.num_91
                Storage.MatchSlot5 = 91
            Case 91
                MatchSlot_5.BackgroundImage = My.Resources.num_92
                Storage.MatchSlot5 = 92
            Case 92
                MatchSlot_5.BackgroundImage = My.Resources.num_93
                Storage.MatchSlot5 = 93
            Case 93
                MatchSlot_5.BackgroundImage = My.Resources.num_94
                Storage.MatchSlot5 = 94
            Case 94
                MatchSlot_5.BackgroundImage = My.Resources.num_95
                Storage.MatchSlot5 = 95
            Case 95
                MatchSlot_5.BackgroundImage = My.Resources.num_96
                Storage.MatchSlot5 = 96
            Case 96
                MatchSlot_5.BackgroundImage = My.Resources.num_97
                Storage.MatchSlot5 = 97
            Case 97
                MatchSlot_5.BackgroundImage = My.Resources.num_98
                Storage.MatchSlot5 = 98
            Case 98
                MatchSlot_5.BackgroundImage = My.Resources.num_99
                Storage.MatchSlot5 = 99
            Case 99
                ' Value 100 leaves the numbered images and shows Money_Box2 in place of a digit
                ' picture.
                MatchSlot_5.BackgroundImage = My.Resources.Money_Box2
                Storage.MatchSlot5 = 100
            Case 100
                ' Values 101 and 102 show the same Star_Box picture, so only the stored number
                ' tells them apart.
                MatchSlot_5.BackgroundImage = My.Resources.Star_Box
                Storage.MatchSlot5 = 101
            Case 101
                ' Key 101 is the highest case handled. A stored 103 or more matches nothing and
                ' keeps whatever picture MatchSlot_5 already had.
                MatchSlot_5.BackgroundImage = My.Resources.Star_Box
                Storage.MatchSlot5 = 102
        End Select
    End Sub

    ''' <summary>
    ''' Handles a click on the first slot. A hit means Storage.Slot1 equals at least one of the five
    ''' match values. The reward is then chosen by this slot's two one-shot flags, with
    ''' s1SpecialAction1 checked before s1SpecialAction2; only when neither is set does the plain
    ''' reward apply. After any hit the slot is locked, disabled and counted, while a miss only
    ''' calls TryAgain. CheckWin runs after either path.
    ''' </summary>
    Private Sub Slot_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_1.Click
        ' VB's Or does not short-circuit, so all five comparisons are evaluated; they only read
        ' Storage. If several match values equal Slot1, the body still runs once, so one click
        ' never counts twice.
        If Storage.Slot1 = Storage.MatchSlot1 Or Storage.Slot1 = Storage.MatchSlot2 Or Storage.Slot1 = _
           Storage.MatchSlot3 Or Storage.Slot1 = Storage.MatchSlot4 Or Storage.Slot1 = Storage.MatchSlot5 Then

            ' The flag is cleared before paying out, so the 2500 is granted once per time the flag
            ' is set. If both special flags were set, only this one is consumed and
            ' s1SpecialAction2 stays True for a later hit.
            If Storage.s1SpecialAction1 Then
                Storage.s1SpecialAction1 = False

                ' Sound is optional: with SoundFX off, the score and timer still change.
                ' AudioPlayMode.Background returns at once, so the handler carries on while the
                ' sound plays.
                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If

                ' This special hit adds 2500 and skips both the plain 50 and the speed bonus.
                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s1SpecialAction2 Then
                Storage.s1SpecialAction2 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                End If

                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                End If

                CorrectAnimation.Start()
                Storage.Score += 50

                ' SpeedBonus is added as it stands at the moment of the click, so whatever value
                ' it holds then decides the payout.
                If Storage.Bonus Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If

            ' These four steps close the slot. Lock1 records it in Storage, disabling the button
            ' stops further user clicks from raising Click, and Completed_Box replaces the
            ' picture. While the slot stays disabled, BeatBoard rises at most once for it.
            Storage.Lock1 = True
            Me.Slot_1.Enabled = False
            Me.Slot_1.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1

            ' UpdateInfo runs only on a hit, after Score, Spins and BeatBoard have changed, so it
            ' sees the new totals.
            Call UpdateInfo()
        Else
            ' A miss changes no lock, score, spin or BeatBoard value in this handler; all miss
            ' handling is left to TryAgain.
            Call TryAgain()
        End If
        ' CheckWin sits outside the If so it runs on both paths, and on a hit it runs after
        ' BeatBoard has been raised.
        Call CheckWin()
    End Sub

    ''' <summary>
    ''' Same flow as Slot_1_Click, but it reads Storage.Slot2, the s2 flags and Lock2, and closes
    ''' Slot_2. A change to the reward rules has to be made in each of the four handlers to keep the
    ''' slots consistent.
    ''' </summary>
    Private Sub Slot_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_2.Click

        If Storage.Slot2 = Storage.MatchSlot1 Or Storage.Slot2 = Storage.MatchSlot2 Or Storage.Slot2 = _
           Storage.MatchSlot3 Or Storage.Slot2 = Storage.MatchSlot4 Or Storage.Slot2 = Storage.MatchSlot5 Then

            ' s2SpecialAction1 takes priority over s2SpecialAction2 when both are set, and it is
            ' cleared before the 2500 is added.
            If Storage.s2SpecialAction1 Then
                Storage.s2SpecialAction1 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If

                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s2SpecialAction2 Then
                ' Clearing s2SpecialAction2 first makes the 25 spins a one-time reward per flag
                ' set.
                Storage.s2SpecialAction2 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                End If

                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                End If

                CorrectAnimation.Start()
                Storage.Score += 50
                ' Bonus adds SpeedBonus and one spin on top of the plain 50, the same as for slot
                ' one.
                If Storage.Bonus Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If

            ' Lock2, the disabled button and BeatBoard have to change together. Without the
            ' disable, a second click on the same slot could count again.
            Storage.Lock2 = True
            Me.Slot_2.Enabled = False
            Me.Slot_2.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1

            Call UpdateInfo()
        Else
            ' A miss on slot two goes straight to TryAgain with no change to this slot's lock or
            ' picture.
            Call TryAgain()
        End If
        ' The win check follows both a hit and a miss.
        Call CheckWin()
    End Sub

    ''' <summary>
    ''' Handler for the third slot. Because Storage.Slot3 is tested against all five match values,
    ''' one match number can satisfy several slots, and each of those slots counts separately in
    ''' BeatBoard.
    ''' </summary>
    Private Sub Slot_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_3.Click
        If Storage.Slot3 = Storage.MatchSlot1 Or Storage.Slot3 = Storage.MatchSlot2 Or Storage.Slot3 = _
           Storage.MatchSlot3 Or Storage.Slot3 = Storage.MatchSlot4 Or Storage.Slot3 = Storage.MatchSlot5 Then

            ' The money shot branch runs first and consumes only s3SpecialAction1.
            If Storage.s3SpecialAction1 Then
                Storage.s3SpecialAction1 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If

                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s3SpecialAction2 Then
                Storage.s3SpecialAction2 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                End If

                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                End If

                ' The CorrectAnimation timer starts only on a plain hit; special hits start their
                ' own timers instead.
                CorrectAnimation.Start()
                Storage.Score += 50
                If Storage.Bonus Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If

            ' Marks slot three as done, so the UpdateInfo call below shows the raised BeatBoard.
            Storage.Lock3 = True
            Me.Slot_3.Enabled = False
            Me.Slot_3.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1

            Call UpdateInfo()
        Else
            Call TryAgain()
        End If
        Call CheckWin()
    End Sub

    ''' <summary>
    ''' Handler for the fourth slot, following the same order of steps: match test, one-shot flag
    ''' reward or plain reward, closing the slot, UpdateInfo, then CheckWin.
    ''' </summary>
    Private Sub Slot_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot_4.Click
        If Storage.Slot4 = Storage.MatchSlot1 Or Storage.Slot4 = Storage.MatchSlot2 Or Storage.Slot4 = _
           Storage.MatchSlot3 Or Storage.Slot4 = Storage.MatchSlot4 Or Storage.Slot4 = Storage.MatchSlot5 Then

            ' The flags are per slot: clearing s4SpecialAction1 here leaves the special flags of
            ' other slots as they are.
            If Storage.s4SpecialAction1 Then
                Storage.s4SpecialAction1 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Money_Shot_SoundFX, AudioPlayMode.Background)
                End If

                Storage.Score += 2500
                MoneyShotTimer.Start()
            ElseIf Storage.s4SpecialAction2 Then
                Storage.s4SpecialAction2 = False

                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Star_Power1, AudioPlayMode.Background)
                End If

                ' A star power hit adds 25 spins without checking Bonus.
                Storage.Spins += 25
                StarPowerTimer.Start()
            Else
                If Storage.SoundFX Then
                    My.Computer.Audio.Play(My.Resources.Correct_click, AudioPlayMode.Background)
                End If

                CorrectAnimation.Start()
                Storage.Score += 50
                ' With Bonus on, each plain hit adds one spin and SpeedBonus points, so four plain
                ' hits under Bonus add four spins in total.
                If Storage.Bonus Then
                    Storage.Score += Storage.SpeedBonus
                    ExtraSpin.Start()
                    Storage.Spins += 1
                End If
            End If

            ' Closes slot four in Storage and on screen before UpdateInfo and CheckWin read the
            ' new state.
            Storage.Lock4 = True
            Me.Slot_4.Enabled = False
            Me.Slot_4.BackgroundImage = My.Resources.Completed_Box
            Storage.BeatBoard += 1

            Call UpdateInfo()
        Else
            Call TryAgain()
        End If
        ' CheckWin is the last step of every click on this slot, so it always sees the state after
        ' this click's changes.
        Call CheckWin()
    End Sub

End Class
