' Turns the number held in Storage.Slot14 into the picture shown on the Slot_14 control, so that
' the tile matches the stored value. LoadSlot14 reads that shared value and picks a picture.
' Values 1 to 99 get one of the pictures num_01 to num_99. Values 100, 101 and 102 get a special
' picture and also set a flag in Storage. The method never works out a new value: Storage.Slot14
' must already hold the wanted number before the call, and each matching case writes that same
' number back. Any value outside 1 to 102 leaves both the control and Storage untouched.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its only input is Storage.Slot14, and its only
    ''' effects are the picture on Slot_14 and, for 100 to 102, one of the s14SpecialAction flags.
    ''' Because it works only from the stored value, it can be called again at any time to redraw
    ''' the tile after that value has been set.
    ''' </summary>
    Public Sub LoadSlot14()

        ' Each Case compares the stored value with one constant, and at most one branch runs.
        ' There is no Case Else, so 0, a negative number or anything above 102 matches nothing. In
        ' that case the old picture stays on Slot_14 and no flag changes. Example: with
        ' Storage.Slot14 = 103 the method falls through the Select and returns without doing
        ' anything.
        Select Case Storage.Slot14
            ' Case = 1 is the short form of Case Is = 1. The cases for 1 to 99 all follow one
            ' pattern: show the matching numbered picture, then store the matched number again.
            Case = 1
                ' Numbers below 10 use a two-digit resource name with a leading zero, so 1 maps to
                ' num_01 and 9 maps to num_09.
                Slot_14.BackgroundImage = My.Resources.num_01
                ' Writing back the value the case just matched leaves the stored number the same,
                ' so after the call the stored value and the picture agree. Example:
                ' Storage.Slot14 = 7 selects Case = 7, shows num_07 and stores 7 again.
                Storage.Slot14 = 1
            Case = 2
                Slot_14.BackgroundImage = My.Resources.num_02
                Storage.Slot14 = 2
            Case = 3
                Slot_14.BackgroundImage = My.Resources.num_03
                Storage.Slot14 = 3
            Case = 4
                Slot_14.BackgroundImage = My.Resources.num_04
                Storage.Slot14 = 4
            Case = 5
                Slot_14.BackgroundImage = My.Resources.num_05
                Storage.Slot14 = 5
            Case = 6
                Slot_14.BackgroundImage = My.Resources.num_06
                Storage.Slot14 = 6
            Case = 7
                Slot_14.BackgroundImage = My.Resources.num_07
                Storage.Slot14 = 7
            Case = 8
                Slot_14.BackgroundImage = My.Resources.num_08
                Storage.Slot14 = 8
            Case = 9
                Slot_14.BackgroundImage = My.Resources.num_09
                Storage.Slot14 = 9
            ' From 10 upward the resource name carries the number with no padding, so Case = 10
            ' shows num_10 and Case = 57 shows num_57.
            Case = 10
                Slot_14.BackgroundImage = My.Resources.num_10
                Storage.Slot14 = 10
            Case = 11
                Slot_14.BackgroundImage = My.Resources.num_11
                Storage.Slot14 = 11
            Case = 12
                Slot_14.BackgroundImage = My.Resources.num_12
                Storage.Slot14 = 12
            Case = 13
                Slot_14.BackgroundImage = My.Resources.num_13
                Storage.Slot14 = 13
            Case = 14
                Slot_14.BackgroundImage = My.Resources.num_14
                Storage.Slot14 = 14
            Case = 15
                Slot_14.BackgroundImage = My.Resources.num_15
                Storage.Slot14 = 15
            Case = 16
                Slot_14.BackgroundImage = My.Resources.num_16
                Storage.Slot14 = 16
            Case = 17
                Slot_14.BackgroundImage = My.Resources.num_17
                Storage.Slot14 = 17
            Case = 18
                Slot_14.BackgroundImage = My.Resources.num_18
                Storage.Slot14 = 18
            Case = 19
                Slot_14.BackgroundImage = My.Resources.num_19
                Storage.Slot14 = 19
            Case = 20
                Slot_14.BackgroundImage = My.Resources.num_20
                Storage.Slot14 = 20
            Case = 21
                Slot_14.BackgroundImage = My.Resources.num_21
                Storage.Slot14 = 21
            Case = 22
                Slot_14.BackgroundImage = My.Resources.num_22
                Storage.Slot14 = 22
            Case = 23
                Slot_14.BackgroundImage = My.Resources.num_23
                Storage.Slot14 = 23
            Case = 24
                Slot_14.BackgroundImage = My.Resources.num_24
                Storage.Slot14 = 24
            Case = 25
                Slot_14.BackgroundImage = My.Resources.num_25
                Storage.Slot14 = 25
            Case = 26
                Slot_14.BackgroundImage = My.Resources.num_26
                Storage.Slot14 = 26
            Case = 27
                Slot_14.BackgroundImage = My.Resources.num_27
                Storage.Slot14 = 27
            Case = 28
                Slot_14.BackgroundImage = My.Resources.num_28
                Storage.Slot14 = 28
            Case = 29
                Slot_14.BackgroundImage = My.Resources.num_29
                Storage.Slot14 = 29
            Case = 30
                Slot_14.BackgroundImage = My.Resources.num_30
                Storage.Slot14 = 30
            Case = 31
                Slot_14.BackgroundImage = My.Resources.num_31
                Storage.Slot14 = 31
            Case = 32
                Slot_14.BackgroundImage = My.Resources.num_32
                Storage.Slot14 = 32
            Case = 33
                Slot_14.BackgroundImage = My.Resources.num_33
                Storage.Slot14 = 33
            Case = 34
                Slot_14.BackgroundImage = My.Resources.num_34
                Storage.Slot14 = 34
            Case = 35
                Slot_14.BackgroundImage = My.Resources.num_35
                Storage.Slot14 = 35
            Case = 36
                Slot_14.BackgroundImage = My.Resources.num_36
                Storage.Slot14 = 36
            Case = 37
                Slot_14.BackgroundImage = My.Resources.num_37
                Storage.Slot14 = 37
            Case = 38
                Slot_14.BackgroundImage = My.Resources.num_38
                Storage.Slot14 = 38
            Case = 39
                Slot_14.BackgroundImage = My.Resources.num_39
                Storage.Slot14 = 39
            Case = 40
                Slot_14.BackgroundImage = My.Resources.num_40
                Storage.Slot14 = 40
            Case = 41
                Slot_14.BackgroundImage = My.Resources.num_41
                Storage.Slot14 = 41
            Case = 42
                Slot_14.BackgroundImage = My.Resources.num_42
                Storage.Slot14 = 42
            Case = 43
                Slot_14.BackgroundImage = My.Resources.num_43
                Storage.Slot14 = 43
            Case = 44
                Slot_14.BackgroundImage = My.Resources.num_44
                Storage.Slot14 = 44
            Case = 45
                Slot_14.BackgroundImage = My.Resources.num_45
                Storage.Slot14 = 45
            Case = 46
                Slot_14.BackgroundImage = My.Resources.num_46
                Storage.Slot14 = 46
            Case = 47
                Slot_14.BackgroundImage = My.Resources.num_47
                Storage.Slot14 = 47
            Case = 48
                Slot_14.BackgroundImage = My.Resources.num_48
                Storage.Slot14 = 48
            Case = 49
                Slot_14.BackgroundImage = My.Resources.num_49
                Storage.Slot14 = 49
            Case = 50
                Slot_14.BackgroundImage = My.Resources.num_50
                Storage.Slot14 = 50
            Case = 51
                Slot_14.BackgroundImage = My.Resources.num_51
                Storage.Slot14 = 51
            Case = 52
                Slot_14.BackgroundImage = My.Resources.num_52
                Storage.Slot14 = 52
            Case = 53
                Slot_14.BackgroundImage = My.Resources.num_53
                Storage.Slot14 = 53
            Case = 54
                Slot_14.BackgroundImage = My.Resources.num_54
                Storage.Slot14 = 54
            Case = 55
                Slot_14.BackgroundImage = My.Resources.num_55
                Storage.Slot14 = 55
            Case = 56
                Slot_14.BackgroundImage = My.Resources.num_56
                Storage.Slot14 = 56
            Case = 57
                Slot_14.BackgroundImage = My.Resources.num_57
                Storage.Slot14 = 57
            Case = 58
                Slot_14.BackgroundImage = My.Resources.num_58
                Storage.Slot14 = 58
            Case = 59
                Slot_14.BackgroundImage = My.Resources.num_59
                Storage.Slot14 = 59
            Case = 60
                Slot_14.BackgroundImage = My.Resources.num_60
                Storage.Slot14 = 60
            Case = 61
                Slot_14.BackgroundImage = My.Resources.num_61
                Storage.Slot14 = 61
            Case = 62
                Slot_14.BackgroundImage = My.Resources.num_62
                Storage.Slot14 = 62
            Case = 63
                Slot_14.BackgroundImage = My.Resources.num_63
                Storage.Slot14 = 63
            Case = 64
                Slot_14.BackgroundImage = My.Resources.num_64
                Storage.Slot14 = 64
            Case = 65
                Slot_14.BackgroundImage = My.Resources.num_65
                Storage.Slot14 = 65
            Case = 66
                Slot_14.BackgroundImage = My.Resources.num_66
                Storage.Slot14 = 66
            Case = 67
                Slot_14.BackgroundImage = My.Resources.num_67
                Storage.Slot14 = 67
            Case = 68
                Slot_14.BackgroundImage = My.Resources.num_68
                Storage.Slot14 = 68
            Case = 69
                Slot_14.BackgroundImage = My.Resources.num_69
                Storage.Slot14 = 69
            Case = 70
                Slot_14.BackgroundImage = My.Resources.num_70
                Storage.Slot14 = 70
            Case = 71
                Slot_14.BackgroundImage = My.Resources.num_71
                Storage.Slot14 = 71
            Case = 72
                Slot_14.BackgroundImage = My.Resources.num_72
                Storage.Slot14 = 72
            Case = 73
                Slot_14.BackgroundImage = My.Resources.num_73
                Storage.Slot14 = 73
            Case = 74
                Slot_14.BackgroundImage = My.Resources.num_74
                Storage.Slot14 = 74
            Case = 75
                Slot_14.BackgroundImage = My.Resources.num_75
                Storage.Slot14 = 75
            Case = 76
                Slot_14.BackgroundImage = My.Resources.num_76
                Storage.Slot14 = 76
            Case = 77
                Slot_14.BackgroundImage = My.Resources.num_77
                Storage.Slot14 = 77
            Case = 78
                Slot_14.BackgroundImage = My.Resources.num_78
                Storage.Slot14 = 78
            Case = 79
                Slot_14.BackgroundImage = My.Resources.num_79
                Storage.Slot14 = 79
            Case = 80
                Slot_14.BackgroundImage = My.Resources.num_80
                Storage.Slot14 = 80
            Case = 81
                Slot_14.BackgroundImage = My.Resources.num_81
                Storage.Slot14 = 81
            Case = 82
                Slot_14.BackgroundImage = My.Resources.num_82
                Storage.Slot14 = 82
            Case = 83
                Slot_14.BackgroundImage = My.Resources.num_83
                Storage.Slot14 = 83
            Case = 84
                Slot_14.BackgroundImage = My.Resources.num_84
                Storage.Slot14 = 84
            Case = 85
                Slot_14.BackgroundImage = My.Resources.num_85
                Storage.Slot14 = 85
            Case = 86
                Slot_14.BackgroundImage = My.Resources.num_86
                Storage.Slot14 = 86
            Case = 87
                Slot_14.BackgroundImage = My.Resources.num_87
                Storage.Slot14 = 87
            Case = 88
                Slot_14.BackgroundImage = My.Resources.num_88
                Storage.Slot14 = 88
            Case = 89
                Slot_14.BackgroundImage = My.Resources.num_89
                Storage.Slot14 = 89
            Case = 90
                Slot_14.BackgroundImage = My.Resources.num_90
                Storage.Slot14 = 90
            Case = 91
                Slot_14.BackgroundImage = My.Resources.num_91
                Storage.Slot14 = 91
            Case = 92
                Slot_14.BackgroundImage = My.Resources.num_92
                Storage.Slot14 = 92
            Case = 93
                Slot_14.BackgroundImage = My.Resources.num_93
                Storage.Slot14 = 93
            Case = 94
                Slot_14.BackgroundImage = My.Resources.num_94
                Storage.Slot14 = 94
            Case = 95
                Slot_14.BackgroundImage = My.Resources.num_95
                Storage.Slot14 = 95
            Case = 96
                Slot_14.BackgroundImage = My.Resources.num_96
                Storage.Slot14 = 96
            Case = 97
                Slot_14.BackgroundImage = My.Resources.num_97
                Storage.Slot14 = 97
            Case = 98
                Slot_14.BackgroundImage = My.Resources.num_98
                Storage.Slot14 = 98
            ' 99 is the last plain number. No numbered picture is used for any value above it, and
            ' none of the cases from 1 to 99 touches either s14SpecialAction flag.
            Case = 99
                Slot_14.BackgroundImage = My.Resources.num_99
                Storage.Slot14 = 99
            ' 100 is the first special value. It shows a picture that is not a number, and it is
            ' the only case that sets s14SpecialAction1.
            Case = 100
                ' Money_Box2 appears only in this case, so seeing it on the tile means
                ' Storage.Slot14 held 100 when the method last ran.
                Slot_14.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot14 = 100
                ' This method only ever sets the flag to True and never clears it. If LoadSlot14
                ' later runs with Storage.Slot14 holding another value, s14SpecialAction1 stays
                ' True from the earlier call. So the flag alone does not show whether the current
                ' value is still 100.
                Storage.s14SpecialAction1 = True
            ' Value 101 shows the Star_Box picture. Value 102 shows the same picture, so a player
            ' cannot tell the two apart on the board. Only Storage.Slot14 is different.
            Case = 101
                Slot_14.BackgroundImage = My.Resources.Star_Box
                Storage.Slot14 = 101
                ' This is the second flag, kept apart from the one set for 100. Like the first, it
                ' is only set to True here and never cleared. Apart from the picture, the flag is
                ' what separates the 100 case from 101 and 102: 100 sets s14SpecialAction1, while
                ' 101 and 102 set s14SpecialAction2.
                Storage.s14SpecialAction2 = True
            ' This case shows the same picture as 101 and sets the same s14SpecialAction2.
            Case = 102
                Slot_14.BackgroundImage = My.Resources.Star_Box
                Storage.Slot14 = 102
                ' If this case runs after an earlier call for 101, s14SpecialAction2 stays True
                ' either way. Once it is set, the flag cannot show which of the two values set it;
                ' only the number in Storage.Slot14 can.
                Storage.s14SpecialAction2 = True


        End Select


    End Sub


End Class
