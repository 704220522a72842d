Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the tile for the current Storage.Slot6 value in Slot_6. Values 1 to 99 pick the
    ''' matching num_ image, and 100 to 102 pick a special tile and raise a bonus flag. Any other
    ''' value, including 0, a negative number or anything above 102, matches no case. In that case
    ''' neither the image nor any flag changes, so the cell keeps whatever tile it showed before.
    ''' </summary>
    Public Sub LoadSlot6()
        ' Each case writes back the same value it matched, so Slot6 ends this method unchanged.
        ' Only the picture and, for 100 to 102, one flag are affected. Adding a new symbol means
        ' adding a case here with its own image, or the cell keeps its previous tile.
        Select Case Storage.Slot6
            ' Storage.Slot6 is read once when the Select starts, so writing to it inside a Case
            ' does not trigger another match. Each Case holds one value, not a range, so 102 Cases
            ' cover the values that are handled.
            Case 1
                ' The tile goes into BackgroundImage rather than Image, so its scaling follows the
                ' PictureBox's BackgroundImageLayout setting.
                Slot_6.BackgroundImage = My.Resources.num_01
                ' For Storage.Slot6 = 1 the Select stops here. Slot_6 shows num_01, and neither s6
                ' flag is touched.
                Storage.Slot6 = 1
            ' Every value maps to the same resource that LoadSlot5 uses for that value, so both
            ' cells show the same tile for the same number. Only the PictureBox and the flag
            ' fields differ.
            Case 2
                Slot_6.BackgroundImage = My.Resources.num_02
                Storage.Slot6 = 2
            Case 3
                Slot_6.BackgroundImage = My.Resources.num_03
                Storage.Slot6 = 3
            Case 4
                Slot_6.BackgroundImage = My.Resources.num_04
                Storage.Slot6 = 4
            Case 5
                Slot_6.BackgroundImage = My.Resources.num_05
                Storage.Slot6 = 5
            Case 6
                Slot_6.BackgroundImage = My.Resources.num_06
                Storage.Slot6 = 6
            Case 7
                Slot_6.BackgroundImage = My.Resources.num_07
                Storage.Slot6 = 7
            Case 8
                Slot_6.BackgroundImage = My.Resources.num_08
                Storage.Slot6 = 8
            Case 9
                Slot_6.BackgroundImage = My.Resources.num_09
                ' Values up to 9 use the zero-padded resources num_01 to num_09. From 10 onward
                ' the resource name uses the two digits as they are.
                Storage.Slot6 = 9
            ' No value appears in two Cases, so the order of the Cases only affects where a new
            ' value is written, not which tile is shown.
            Case 10
                Slot_6.BackgroundImage = My.Resources.num_10
                Storage.Slot6 = 10
            Case 11
                Slot_6.BackgroundImage = My.Resources.num_11
                Storage.Slot6 = 11
            Case 12
                Slot_6.BackgroundImage = My.Resources.num_12
                Storage.Slot6 = 12
            Case 13
                Slot_6.BackgroundImage = My.Resources.num_13
                Storage.Slot6 = 13
            Case 14
                Slot_6.BackgroundImage = My.Resources.num_14
                Storage.Slot6 = 14
            Case 15
                Slot_6.BackgroundImage = My.Resources.num_15
                Storage.Slot6 = 15
            Case 16
                Slot_6.BackgroundImage = My.Resources.num_16
                Storage.Slot6 = 16
            Case 17
                Slot_6.BackgroundImage = My.Resources.num_17
                Storage.Slot6 = 17
            Case 18
                Slot_6.BackgroundImage = My.Resources.num_18
                Storage.Slot6 = 18
            Case 19
                Slot_6.BackgroundImage = My.Resources.num_19
                Storage.Slot6 = 19
            Case 20
                Slot_6.BackgroundImage = My.Resources.num_20
                Storage.Slot6 = 20
            Case 21
                Slot_6.BackgroundImage = My.Resources.num_21
                Storage.Slot6 = 21
            Case 22
                Slot_6.BackgroundImage = My.Resources.num_22
                Storage.Slot6 = 22
            Case 23
                Slot_6.BackgroundImage = My.Resources.num_23
                Storage.Slot6 = 23
            Case 24
                Slot_6.BackgroundImage = My.Resources.num_24
                Storage.Slot6 = 24
            Case 25
                Slot_6.BackgroundImage = My.Resources.num_25
                Storage.Slot6 = 25
            Case 26
                Slot_6.BackgroundImage = My.Resources.num_26
                Storage.Slot6 = 26
            Case 27
                Slot_6.BackgroundImage = My.Resources.num_27
                Storage.Slot6 = 27
            Case 28
                Slot_6.BackgroundImage = My.Resources.num_28
                Storage.Slot6 = 28
            Case 29
                Slot_6.BackgroundImage = My.Resources.num_29
                Storage.Slot6 = 29
            Case 30
                Slot_6.BackgroundImage = My.Resources.num_30
                Storage.Slot6 = 30
            Case 31
                Slot_6.BackgroundImage = My.Resources.num_31
                Storage.Slot6 = 31
            Case 32
                Slot_6.BackgroundImage = My.Resources.num_32
                Storage.Slot6 = 32
            Case 33
                Slot_6.BackgroundImage = My.Resources.num_33
                Storage.Slot6 = 33
            Case 34
                Slot_6.BackgroundImage = My.Resources.num_34
                Storage.Slot6 = 34
            Case 35
                Slot_6.BackgroundImage = My.Resources.num_35
                Storage.Slot6 = 35
            Case 36
                Slot_6.BackgroundImage = My.Resources.num_36
                Storage.Slot6 = 36
            Case 37
                Slot_6.BackgroundImage = My.Resources.num_37
                Storage.Slot6 = 37
            Case 38
                Slot_6.BackgroundImage = My.Resources.num_38
                Storage.Slot6 = 38
            Case 39
                Slot_6.BackgroundImage = My.Resources.num_39
                Storage.Slot6 = 39
            Case 40
                Slot_6.BackgroundImage = My.Resources.num_40
                Storage.Slot6 = 40
            Case 41
                Slot_6.BackgroundImage = My.Resources.num_41
                Storage.Slot6 = 41
            Case 42
                Slot_6.BackgroundImage = My.Resources.num_42
                Storage.Slot6 = 42
            Case 43
                Slot_6.BackgroundImage = My.Resources.num_43
                Storage.Slot6 = 43
            Case 44
                Slot_6.BackgroundImage = My.Resources.num_44
                Storage.Slot6 = 44
            Case 45
                Slot_6.BackgroundImage = My.Resources.num_45
                Storage.Slot6 = 45
            Case 46
                Slot_6.BackgroundImage = My.Resources.num_46
                Storage.Slot6 = 46
            Case 47
                Slot_6.BackgroundImage = My.Resources.num_47
                Storage.Slot6 = 47
            Case 48
                Slot_6.BackgroundImage = My.Resources.num_48
                Storage.Slot6 = 48
            Case 49
                Slot_6.BackgroundImage = My.Resources.num_49
                Storage.Slot6 = 49
            Case 50
                ' For example, Storage.Slot6 = 50 lands here, shows num_50 and leaves any earlier
                ' s6 flag as it was, because no Case from 1 to 99 touches the flags.
                Slot_6.BackgroundImage = My.Resources.num_50
                Storage.Slot6 = 50
            Case 51
                Slot_6.BackgroundImage = My.Resources.num_51
                Storage.Slot6 = 51
            Case 52
                Slot_6.BackgroundImage = My.Resources.num_52
                Storage.Slot6 = 52
            Case 53
                Slot_6.BackgroundImage = My.Resources.num_53
                Storage.Slot6 = 53
            Case 54
                Slot_6.BackgroundImage = My.Resources.num_54
                Storage.Slot6 = 54
            Case 55
                Slot_6.BackgroundImage = My.Resources.num_55
                Storage.Slot6 = 55
            Case 56
                Slot_6.BackgroundImage = My.Resources.num_56
                Storage.Slot6 = 56
            Case 57
                Slot_6.BackgroundImage = My.Resources.num_57
                Storage.Slot6 = 57
            Case 58
                Slot_6.BackgroundImage = My.Resources.num_58
                Storage.Slot6 = 58
            Case 59
                Slot_6.BackgroundImage = My.Resources.num_59
                Storage.Slot6 = 59
            Case 60
                Slot_6.BackgroundImage = My.Resources.num_60
                Storage.Slot6 = 60
            Case 61
                Slot_6.BackgroundImage = My.Resources.num_61
                Storage.Slot6 = 61
            Case 62
                Slot_6.BackgroundImage = My.Resources.num_62
                Storage.Slot6 = 62
            Case 63
                Slot_6.BackgroundImage = My.Resources.num_63
                Storage.Slot6 = 63
            Case 64
                Slot_6.BackgroundImage = My.Resources.num_64
                Storage.Slot6 = 64
            Case 65
                Slot_6.BackgroundImage = My.Resources.num_65
                Storage.Slot6 = 65
            Case 66
                Slot_6.BackgroundImage = My.Resources.num_66
                Storage.Slot6 = 66
            Case 67
                Slot_6.BackgroundImage = My.Resources.num_67
                Storage.Slot6 = 67
            Case 68
                Slot_6.BackgroundImage = My.Resources.num_68
                Storage.Slot6 = 68
            Case 69
                Slot_6.BackgroundImage = My.Resources.num_69
                Storage.Slot6 = 69
            Case 70
                Slot_6.BackgroundImage = My.Resources.num_70
                Storage.Slot6 = 70
            Case 71
                Slot_6.BackgroundImage = My.Resources.num_71
                Storage.Slot6 = 71
            Case 72
                Slot_6.BackgroundImage = My.Resources.num_72
                Storage.Slot6 = 72
            Case 73
                Slot_6.BackgroundImage = My.Resources.num_73
                Storage.Slot6 = 73
            Case 74
                Slot_6.BackgroundImage = My.Resources.num_74
                Storage.Slot6 = 74
            Case 75
                Slot_6.BackgroundImage = My.Resources.num_75
                Storage.Slot6 = 75
            Case 76
                Slot_6.BackgroundImage = My.Resources.num_76
                Storage.Slot6 = 76
            Case 77
                Slot_6.BackgroundImage = My.Resources.num_77
                Storage.Slot6 = 77
            Case 78
                Slot_6.BackgroundImage = My.Resources.num_78
                Storage.Slot6 = 78
            Case 79
                Slot_6.BackgroundImage = My.Resources.num_79
                Storage.Slot6 = 79
            Case 80
                Slot_6.BackgroundImage = My.Resources.num_80
                Storage.Slot6 = 80
            Case 81
                Slot_6.BackgroundImage = My.Resources.num_81
                Storage.Slot6 = 81
            Case 82
                Slot_6.BackgroundImage = My.Resources.num_82
                Storage.Slot6 = 82
            Case 83
                Slot_6.BackgroundImage = My.Resources.num_83
                Storage.Slot6 = 83
            Case 84
                Slot_6.BackgroundImage = My.Resources.num_84
                Storage.Slot6 = 84
            Case 85
                Slot_6.BackgroundImage = My.Resources.num_85
                Storage.Slot6 = 85
            Case 86
                Slot_6.BackgroundImage = My.Resources.num_86
                Storage.Slot6 = 86
            Case 87
                Slot_6.BackgroundImage = My.Resources.num_87
                Storage.Slot6 = 87
            Case 88
                Slot_6.BackgroundImage = My.Resources.num_88
                Storage.Slot6 = 88
            Case 89
                Slot_6.BackgroundImage = My.Resources.num_89
                Storage.Slot6 = 89
            Case 90
                Slot_6.BackgroundImage = My.Resources.num_90
                Storage.Slot6 = 90
            Case 91
                Slot_6.BackgroundImage = My.Resources.num_91
                Storage.Slot6 = 91
            Case 92
                Slot_6.BackgroundImage = My.Resources.num_92
                Storage.Slot6 = 92
            Case 93
                Slot_6.BackgroundImage = My.Resources.num_93
                Storage.Slot6 = 93
            Case 94
                Slot_6.BackgroundImage = My.Resources.num_94
                Storage.Slot6 = 94
            Case 95
                Slot_6.BackgroundImage = My.Resources.num_95
                Storage.Slot6 = 95
            Case 96
                Slot_6.BackgroundImage = My.Resources.num_96
                Storage.Slot6 = 96
            Case 97
                Slot_6.BackgroundImage = My.Resources.num_97
                Storage.Slot6 = 97
            Case 98
                Slot_6.BackgroundImage = My.Resources.num_98
                Storage.Slot6 = 98
            ' 99 is the last Case that shows a number tile. For 99 no flag changes, while 100,
            ' handled next, raises s6SpecialAction1.
            Case 99
                Slot_6.BackgroundImage = My.Resources.num_99
                Storage.Slot6 = 99
            ' The special values start right after the number range. A special code placed inside
            ' 1 to 99 would show as a number tile and raise no flag.
            Case 100
                ' Money_Box2 is the same image that LoadSlot5 uses for 100, so a 100 in either
                ' cell looks the same.
                Slot_6.BackgroundImage = My.Resources.Money_Box2
                ' The value is stored before the flag is raised. Afterwards Storage holds Slot6 =
                ' 100 and s6SpecialAction1 = True.
                Storage.Slot6 = 100
                ' The bonus flags are only ever set to True here, never cleared. If Slot6 later
                ' holds a number, a flag raised on an earlier call stays True until other code
                ' resets it.
                Storage.s6SpecialAction1 = True
            ' Value 101 uses the same Star_Box image as 102, so the picture alone cannot tell the
            ' two apart. Only the flag each one raises differs.
            Case 101
                ' Case 101 shows Star_Box. It does not touch s6SpecialAction1, so a flag raised by
                ' an earlier 100 stays True alongside the one set below.
                Slot_6.BackgroundImage = My.Resources.Star_Box
                ' Storing 101 rather than 102 keeps the two Star_Box values apart in Storage, even
                ' though the tile looks the same.
                Storage.Slot6 = 101
                ' This sets s6SpecialAction2, the same field that Case 102 sets. After 100 then
                ' 101, for example, both s6 flags are True.
                Storage.s6SpecialAction2 = True
            ' Calling this twice with the same special value sets the flag again to True, so
            ' repeated calls have no further effect.
            Case 102
                ' Value 102 is the highest value with a Case. For 103 or more the Select ends
                ' without a match, and the cell keeps its old tile.
                Slot_6.BackgroundImage = My.Resources.Star_Box
                ' The stored value stays 102, which is the only way code reading Storage can tell
                ' this tile from a 101.
                Storage.Slot6 = 102
                ' After this the Select ends and the method returns with no result. Callers read
                ' Storage.Slot6 and the s6 flags to learn which special value was shown.
                Storage.s6SpecialAction2 = True
        End Select
    End Sub


End Class
