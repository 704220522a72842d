Option Explicit On

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'Loads the image in Slot 1
    Sub LoadSlot1()

        ' Slot1 must already hold a value from 1 to 102 before this runs. Any other value, such as
        ' 0 or 103, matches no case, so the picture and both flags stay as they were. Storage must
        ' be set first; if it is Nothing, reading Slot1 throws a NullReferenceException.
        Select Case Storage.Slot1
            ' Cases 1 to 99 each show the tile with the same number, padded to two digits in the
            ' resource name, so 7 shows num_07 and 42 shows num_42. These cases change no flag.
            ' Each case writes back the value it matched, so Slot1 ends this method with the value
            ' it had on entry; only the picture and, for 100 to 102, a flag change.
            Case 1
                ' Each My.Resources image property reads through the project's ResourceManager and
                ' returns a new Bitmap on every access, so each call to this method loads the tile
                ' afresh rather than reusing the picture already on Slot_1. Assigning
                ' BackgroundImage makes the control repaint with the new tile.
                Slot_1.BackgroundImage = My.Resources.num_01
                ' Select Case read Storage.Slot1 once, when matching began, so this assignment
                ' cannot send control into a different case. The Select exits once this case's
                ' lines have run.
                Storage.Slot1 = 1
            ' Visual Basic runs only the first case whose value matches, so a second Case 2 placed
            ' further down would never run. As written, each value from 1 to 102 appears in
            ' exactly one case.
            Case 2
                ' The picture is chosen only from the stored number, never from what Slot_1 shows
                ' now. Any picture that other code places on Slot_1 is replaced on the next call
                ' whenever Slot1 holds a value from 1 to 102.
                Slot_1.BackgroundImage = My.Resources.num_02
                Storage.Slot1 = 2
            Case 3
                Slot_1.BackgroundImage = My.Resources.num_03
                Storage.Slot1 = 3
            Case 4
                Slot_1.BackgroundImage = My.Resources.num_04
                Storage.Slot1 = 4
            Case 5
                Slot_1.BackgroundImage = My.Resources.num_05
                Storage.Slot1 = 5
            Case 6
                Slot_1.BackgroundImage = My.Resources.num_06
                Storage.Slot1 = 6
            Case 7
                Slot_1.BackgroundImage = My.Resources.num_07
                Storage.Slot1 = 7
            Case 8
                Slot_1.BackgroundImage = My.Resources.num_08
                Storage.Slot1 = 8
            ' 9 is the last value whose resource name needs the added leading zero: 9 maps to
            ' num_09.
            Case 9
                Slot_1.BackgroundImage = My.Resources.num_09
                Storage.Slot1 = 9
            ' From 10 upward the number already has two digits, so the resource name is num_
            ' followed by the number as written, from num_10 up to num_99.
            Case 10
                Slot_1.BackgroundImage = My.Resources.num_10
                Storage.Slot1 = 10
            Case 11
                Slot_1.BackgroundImage = My.Resources.num_11
                Storage.Slot1 = 11
            Case 12
                Slot_1.BackgroundImage = My.Resources.num_12
                Storage.Slot1 = 12
            Case 13
                Slot_1.BackgroundImage = My.Resources.num_13
                Storage.Slot1 = 13
            Case 14
                Slot_1.BackgroundImage = My.Resources.num_14
                Storage.Slot1 = 14
            Case 15
                Slot_1.BackgroundImage = My.Resources.num_15
                Storage.Slot1 = 15
            Case 16
                Slot_1.BackgroundImage = My.Resources.num_16
                Storage.Slot1 = 16
            Case 17
                Slot_1.BackgroundImage = My.Resources.num_17
                Storage.Slot1 = 17
            Case 18
                Slot_1.BackgroundImage = My.Resources.num_18
                Storage.Slot1 = 18
            Case 19
                Slot_1.BackgroundImage = My.Resources.num_19
                Storage.Slot1 = 19
            Case 20
                Slot_1.BackgroundImage = My.Resources.num_20
                Storage.Slot1 = 20
            Case 21
                Slot_1.BackgroundImage = My.Resources.num_21
                Storage.Slot1 = 21
            Case 22
                Slot_1.BackgroundImage = My.Resources.num_22
                Storage.Slot1 = 22
            Case 23
                Slot_1.BackgroundImage = My.Resources.num_23
                Storage.Slot1 = 23
            Case 24
                Slot_1.BackgroundImage = My.Resources.num_24
                Storage.Slot1 = 24
            Case 25
                Slot_1.BackgroundImage = My.Resources.num_25
                Storage.Slot1 = 25
            Case 26
                Slot_1.BackgroundImage = My.Resources.num_26
                Storage.Slot1 = 26
            Case 27
                Slot_1.BackgroundImage = My.Resources.num_27
                Storage.Slot1 = 27
            Case 28
                Slot_1.BackgroundImage = My.Resources.num_28
                Storage.Slot1 = 28
            Case 29
                Slot_1.BackgroundImage = My.Resources.num_29
                Storage.Slot1 = 29
            Case 30
                Slot_1.BackgroundImage = My.Resources.num_30
                Storage.Slot1 = 30
            Case 31
                Slot_1.BackgroundImage = My.Resources.num_31
                Storage.Slot1 = 31
            Case 32
                Slot_1.BackgroundImage = My.Resources.num_32
                Storage.Slot1 = 32
            Case 33
                Slot_1.BackgroundImage = My.Resources.num_33
                Storage.Slot1 = 33
            Case 34
                Slot_1.BackgroundImage = My.Resources.num_34
                Storage.Slot1 = 34
            Case 35
                Slot_1.BackgroundImage = My.Resources.num_35
                Storage.Slot1 = 35
            Case 36
                Slot_1.BackgroundImage = My.Resources.num_36
                Storage.Slot1 = 36
            Case 37
                Slot_1.BackgroundImage = My.Resources.num_37
                Storage.Slot1 = 37
            Case 38
                Slot_1.BackgroundImage = My.Resources.num_38
                Storage.Slot1 = 38
            Case 39
                Slot_1.BackgroundImage = My.Resources.num_39
                Storage.Slot1 = 39
            Case 40
                Slot_1.BackgroundImage = My.Resources.num_40
                Storage.Slot1 = 40
            Case 41
                Slot_1.BackgroundImage = My.Resources.num_41
                Storage.Slot1 = 41
            Case 42
                Slot_1.BackgroundImage = My.Resources.num_42
                Storage.Slot1 = 42
            Case 43
                Slot_1.BackgroundImage = My.Resources.num_43
                Storage.Slot1 = 43
            Case 44
                Slot_1.BackgroundImage = My.Resources.num_44
                Storage.Slot1 = 44
            ' For a mid-range value such as Slot1 = 45, the Select passes over the cases for 1 to
            ' 44 and runs this one. It sets num_45 on Slot_1, stores 45 again and leaves the
            ' Select. s1SpecialAction1 and s1SpecialAction2 keep whatever they held before the
            ' call.
            Case 45
                Slot_1.BackgroundImage = My.Resources.num_45
                Storage.Slot1 = 45
            Case 46
                Slot_1.BackgroundImage = My.Resources.num_46
                Storage.Slot1 = 46
            Case 47
                Slot_1.BackgroundImage = My.Resources.num_47
                Storage.Slot1 = 47
            Case 48
                Slot_1.BackgroundImage = My.Resources.num_48
                Storage.Slot1 = 48
            Case 49
                Slot_1.BackgroundImage = My.Resources.num_49
                Storage.Slot1 = 49
            Case 50
                Slot_1.BackgroundImage = My.Resources.num_50
                Storage.Slot1 = 50
            Case 51
                Slot_1.BackgroundImage = My.Resources.num_51
                Storage.Slot1 = 51
            Case 52
                Slot_1.BackgroundImage = My.Resources.num_52
                Storage.Slot1 = 52
            Case 53
                Slot_1.BackgroundImage = My.Resources.num_53
                Storage.Slot1 = 53
            Case 54
                Slot_1.BackgroundImage = My.Resources.num_54
                Storage.Slot1 = 54
            Case 55
                Slot_1.BackgroundImage = My.Resources.num_55
                Storage.Slot1 = 55
            Case 56
                Slot_1.BackgroundImage = My.Resources.num_56
                Storage.Slot1 = 56
            Case 57
                Slot_1.BackgroundImage = My.Resources.num_57
                Storage.Slot1 = 57
            Case 58
                Slot_1.BackgroundImage = My.Resources.num_58
                Storage.Slot1 = 58
            Case 59
                Slot_1.BackgroundImage = My.Resources.num_59
                Storage.Slot1 = 59
            Case 60
                Slot_1.BackgroundImage = My.Resources.num_60
                Storage.Slot1 = 60
            Case 61
                Slot_1.BackgroundImage = My.Resources.num_61
                Storage.Slot1 = 61
            Case 62
                Slot_1.BackgroundImage = My.Resources.num_62
                Storage.Slot1 = 62
            Case 63
                Slot_1.BackgroundImage = My.Resources.num_63
                Storage.Slot1 = 63
            Case 64
                Slot_1.BackgroundImage = My.Resources.num_64
                Storage.Slot1 = 64
            Case 65
                Slot_1.BackgroundImage = My.Resources.num_65
                Storage.Slot1 = 65
            Case 66
                Slot_1.BackgroundImage = My.Resources.num_66
                Storage.Slot1 = 66
            Case 67
                Slot_1.BackgroundImage = My.Resources.num_67
                Storage.Slot1 = 67
            Case 68
                Slot_1.BackgroundImage = My.Resources.num_68
                Storage.Slot1 = 68
            Case 69
                Slot_1.BackgroundImage = My.Resources.num_69
                Storage.Slot1 = 69
            Case 70
                Slot_1.BackgroundImage = My.Resources.num_70
                Storage.Slot1 = 70
            Case 71
                Slot_1.BackgroundImage = My.Resources.num_71
                Storage.Slot1 = 71
            Case 72
                Slot_1.BackgroundImage = My.Resources.num_72
                Storage.Slot1 = 72
            Case 73
                Slot_1.BackgroundImage = My.Resources.num_73
                Storage.Slot1 = 73
            Case 74
                Slot_1.BackgroundImage = My.Resources.num_74
                Storage.Slot1 = 74
            Case 75
                Slot_1.BackgroundImage = My.Resources.num_75
                Storage.Slot1 = 75
            Case 76
                Slot_1.BackgroundImage = My.Resources.num_76
                Storage.Slot1 = 76
            Case 77
                Slot_1.BackgroundImage = My.Resources.num_77
                Storage.Slot1 = 77
            Case 78
                Slot_1.BackgroundImage = My.Resources.num_78
                Storage.Slot1 = 78
            Case 79
                Slot_1.BackgroundImage = My.Resources.num_79
                Storage.Slot1 = 79
            Case 80
                Slot_1.BackgroundImage = My.Resources.num_80
                Storage.Slot1 = 80
            Case 81
                Slot_1.BackgroundImage = My.Resources.num_81
                Storage.Slot1 = 81
            Case 82
                Slot_1.BackgroundImage = My.Resources.num_82
                Storage.Slot1 = 82
            Case 83
                Slot_1.BackgroundImage = My.Resources.num_83
                Storage.Slot1 = 83
            Case 84
                Slot_1.BackgroundImage = My.Resources.num_84
                Storage.Slot1 = 84
            Case 85
                Slot_1.BackgroundImage = My.Resources.num_85
                Storage.Slot1 = 85
            Case 86
                Slot_1.BackgroundImage = My.Resources.num_86
                Storage.Slot1 = 86
            Case 87
                Slot_1.BackgroundImage = My.Resources.num_87
                Storage.Slot1 = 87
            Case 88
                Slot_1.BackgroundImage = My.Resources.num_88
                Storage.Slot1 = 88
            Case 89
                Slot_1.BackgroundImage = My.Resources.num_89
                Storage.Slot1 = 89
            Case 90
                Slot_1.BackgroundImage = My.Resources.num_90
                Storage.Slot1 = 90
            Case 91
                Slot_1.BackgroundImage = My.Resources.num_91
                Storage.Slot1 = 91
            Case 92
                Slot_1.BackgroundImage = My.Resources.num_92
                Storage.Slot1 = 92
            Case 93
                Slot_1.BackgroundImage = My.Resources.num_93
                Storage.Slot1 = 93
            Case 94
                Slot_1.BackgroundImage = My.Resources.num_94
                Storage.Slot1 = 94
            Case 95
                Slot_1.BackgroundImage = My.Resources.num_95
                Storage.Slot1 = 95
            Case 96
                Slot_1.BackgroundImage = My.Resources.num_96
                Storage.Slot1 = 96
            Case 97
                Slot_1.BackgroundImage = My.Resources.num_97
                Storage.Slot1 = 97
            Case 98
                Slot_1.BackgroundImage = My.Resources.num_98
                Storage.Slot1 = 98
            ' 99 is the highest numbered tile. The three values above it are mapped to named box
            ' pictures, so the number no longer appears in the resource name.
            Case 99
                Slot_1.BackgroundImage = My.Resources.num_99
                Storage.Slot1 = 99
            ' Only this case touches s1SpecialAction1, and only cases 101 and 102 touch
            ' s1SpecialAction2. Moving from 100 to 101 therefore raises the second flag without
            ' affecting the first.
            Case 100
                ' 100 is the money box, the first value past the number tiles, and it uses
                ' Money_Box2 rather than a num_ picture.
                Slot_1.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot1 = 100
                ' This method only ever sets the flag to True and never sets it back to False. A
                ' flag raised on an earlier call stays True through later calls here, even after
                ' Slot1 moves back to a number tile.
                Storage.s1SpecialAction1 = True

            ' 101 and 102 both show Star_Box and raise the same flag. Code that looks only at the
            ' picture or the flag cannot tell them apart; only Slot1 keeps the difference.
            Case 101
                ' Reaching 101 neither raises nor clears s1SpecialAction1; it keeps whatever an
                ' earlier call left there.
                Slot_1.BackgroundImage = My.Resources.Star_Box
                ' This write-back is the only line that differs between Case 101 and Case 102.
                Storage.Slot1 = 101
                ' Like s1SpecialAction1, this flag is raised here but never lowered. A slot that
                ' holds 100 on one call and 101 on a later call ends with both flags True.
                Storage.s1SpecialAction2 = True
            Case 102
                Slot_1.BackgroundImage = My.Resources.Star_Box
                Storage.Slot1 = 102
                ' Setting s1SpecialAction2 to True when it is already True has no further effect.
                ' Calling this method twice with the same value, for example 102 and then 102
                ' again, leaves the picture, Slot1 and both flags as they were after the first
                ' call. The only difference is that Star_Box is loaded again.
                Storage.s1SpecialAction2 = True
        End Select
    End Sub
End Class
