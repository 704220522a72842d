' Paints one square, the Slot_21 control on this form, from the number kept in Storage.Slot21.
' Storage.Slot21 is shared state that other code sets before calling in. Values 1 to 99 each map
' to a numbered picture resource. Values 100, 101 and 102 map to box pictures and also raise flags
' in Storage that other code can read. Each branch writes its own number back into Storage.Slot21,
' so the stored value and the picture stay paired after the call. A value that no case matches,
' such as 0, a negative number or 103, leaves both the picture and the flags as they were.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its only input is Storage.Slot21, and its only
    ''' outputs are the control's BackgroundImage and the two Storage flags. Calling it again with
    ''' an unchanged value repaints the same picture. The flags are only ever set to True here and
    ''' never cleared, so resetting them is left to other code.
    ''' </summary>
    Public Sub LoadSlot21()
        ' Select Case tests the stored number against the literal case values and runs only the
        ' first match. There is no Case Else, so any value outside 1 to 102 falls through
        ' silently. For example, a stored 0 keeps whatever picture the square already had, which
        ' may be one left over from an earlier value.
        Select Case Storage.Slot21
            Case 1
                ' Resource names pad single digits to two places, so the value 1 loads num_01
                ' rather than num_1. A new case for a value below 10 has to follow the same
                ' padding.
                Slot_21.BackgroundImage = My.Resources.num_01
                ' Each branch ends by storing the number it matched, so the two lines in every
                ' case must use the same number. If they differed, the square would show one
                ' picture while Storage held a different value.
                Storage.Slot21 = 1
            Case 2
                Slot_21.BackgroundImage = My.Resources.num_02
                Storage.Slot21 = 2
            Case 3
                Slot_21.BackgroundImage = My.Resources.num_03
                Storage.Slot21 = 3
            Case 4
                Slot_21.BackgroundImage = My.Resources.num_04
                Storage.Slot21 = 4
            Case 5
                Slot_21.BackgroundImage = My.Resources.num_05
                Storage.Slot21 = 5
            Case 6
                Slot_21.BackgroundImage = My.Resources.num_06
                Storage.Slot21 = 6
            Case 7
                Slot_21.BackgroundImage = My.Resources.num_07
                Storage.Slot21 = 7
            Case 8
                Slot_21.BackgroundImage = My.Resources.num_08
                Storage.Slot21 = 8
            Case 9
                Slot_21.BackgroundImage = My.Resources.num_09
                Storage.Slot21 = 9
            Case 10
                ' From 10 upward the number already has two digits, so the resource name is the
                ' plain value: 10 gives num_10, and 47 gives num_47.
                Slot_21.BackgroundImage = My.Resources.num_10
                Storage.Slot21 = 10
            Case 11
                Slot_21.BackgroundImage = My.Resources.num_11
                Storage.Slot21 = 11
            Case 12
                Slot_21.BackgroundImage = My.Resources.num_12
                Storage.Slot21 = 12
            Case 13
                Slot_21.BackgroundImage = My.Resources.num_13
                Storage.Slot21 = 13
            Case 14
                Slot_21.BackgroundImage = My.Resources.num_14
                Storage.Slot21 = 14
            Case 15
                Slot_21.BackgroundImage = My.Resources.num_15
                Storage.Slot21 = 15
            Case 16
                Slot_21.BackgroundImage = My.Resources.num_16
                Storage.Slot21 = 16
            Case 17
                Slot_21.BackgroundImage = My.Resources.num_17
                Storage.Slot21 = 17
            Case 18
                Slot_21.BackgroundImage = My.Resources.num_18
                Storage.Slot21 = 18
            Case 19
                Slot_21.BackgroundImage = My.Resources.num_19
                Storage.Slot21 = 19
            Case 20
                Slot_21.BackgroundImage = My.Resources.num_20
                Storage.Slot21 = 20
            Case 21
                Slot_21.BackgroundImage = My.Resources.num_21
                Storage.Slot21 = 21
            Case 22
                Slot_21.BackgroundImage = My.Resources.num_22
                Storage.Slot21 = 22
            Case 23
                Slot_21.BackgroundImage = My.Resources.num_23
                Storage.Slot21 = 23
            Case 24
                Slot_21.BackgroundImage = My.Resources.num_24
                Storage.Slot21 = 24
            Case 25
                Slot_21.BackgroundImage = My.Resources.num_25
                Storage.Slot21 = 25
            Case 26
                Slot_21.BackgroundImage = My.Resources.num_26
                Storage.Slot21 = 26
            Case 27
                Slot_21.BackgroundImage = My.Resources.num_27
                Storage.Slot21 = 27
            Case 28
                Slot_21.BackgroundImage = My.Resources.num_28
                Storage.Slot21 = 28
            Case 29
                Slot_21.BackgroundImage = My.Resources.num_29
                Storage.Slot21 = 29
            Case 30
                Slot_21.BackgroundImage = My.Resources.num_30
                Storage.Slot21 = 30
            Case 31
                Slot_21.BackgroundImage = My.Resources.num_31
                Storage.Slot21 = 31
            Case 32
                Slot_21.BackgroundImage = My.Resources.num_32
                Storage.Slot21 = 32
            Case 33
                Slot_21.BackgroundImage = My.Resources.num_33
                Storage.Slot21 = 33
            Case 34
                Slot_21.BackgroundImage = My.Resources.num_34
                Storage.Slot21 = 34
            Case 35
                Slot_21.BackgroundImage = My.Resources.num_35
                Storage.Slot21 = 35
            Case 36
                Slot_21.BackgroundImage = My.Resources.num_36
                Storage.Slot21 = 36
            Case 37
                Slot_21.BackgroundImage = My.Resources.num_37
                Storage.Slot21 = 37
            Case 38
                Slot_21.BackgroundImage = My.Resources.num_38
                Storage.Slot21 = 38
            Case 39
                Slot_21.BackgroundImage = My.Resources.num_39
                Storage.Slot21 = 39
            Case 40
                Slot_21.BackgroundImage = My.Resources.num_40
                Storage.Slot21 = 40
            Case 41
                Slot_21.BackgroundImage = My.Resources.num_41
                Storage.Slot21 = 41
            Case 42
                Slot_21.BackgroundImage = My.Resources.num_42
                Storage.Slot21 = 42
            Case 43
                Slot_21.BackgroundImage = My.Resources.num_43
                Storage.Slot21 = 43
            Case 44
                Slot_21.BackgroundImage = My.Resources.num_44
                Storage.Slot21 = 44
            Case 45
                Slot_21.BackgroundImage = My.Resources.num_45
                Storage.Slot21 = 45
            Case 46
                Slot_21.BackgroundImage = My.Resources.num_46
                Storage.Slot21 = 46
            Case 47
                Slot_21.BackgroundImage = My.Resources.num_47
                Storage.Slot21 = 47
            Case 48
                Slot_21.BackgroundImage = My.Resources.num_48
                Storage.Slot21 = 48
            Case 49
                ' Every numbered case from 1 to 99 differs only in the digits of its resource and
                ' its stored value. A value gets a picture only if its own case appears in this
                ' list. A missing case would therefore leave the square's previous picture in
                ' place, like any other unmatched value.
                Slot_21.BackgroundImage = My.Resources.num_49
                Storage.Slot21 = 49
            Case 50
                Slot_21.BackgroundImage = My.Resources.num_50
                Storage.Slot21 = 50
            Case 51
                Slot_21.BackgroundImage = My.Resources.num_51
                Storage.Slot21 = 51
            Case 52
                Slot_21.BackgroundImage = My.Resources.num_52
                Storage.Slot21 = 52
            Case 53
                Slot_21.BackgroundImage = My.Resources.num_53
                Storage.Slot21 = 53
            Case 54
                Slot_21.BackgroundImage = My.Resources.num_54
                Storage.Slot21 = 54
            Case 55
                Slot_21.BackgroundImage = My.Resources.num_55
                Storage.Slot21 = 55
            Case 56
                Slot_21.BackgroundImage = My.Resources.num_56
                Storage.Slot21 = 56
            Case 57
                Slot_21.BackgroundImage = My.Resources.num_57
                Storage.Slot21 = 57
            Case 58
                Slot_21.BackgroundImage = My.Resources.num_58
                Storage.Slot21 = 58
            Case 59
                Slot_21.BackgroundImage = My.Resources.num_59
                Storage.Slot21 = 59
            Case 60
                Slot_21.BackgroundImage = My.Resources.num_60
                Storage.Slot21 = 60
            Case 61
                Slot_21.BackgroundImage = My.Resources.num_61
                Storage.Slot21 = 61
            Case 62
                Slot_21.BackgroundImage = My.Resources.num_62
                Storage.Slot21 = 62
            Case 63
                Slot_21.BackgroundImage = My.Resources.num_63
                Storage.Slot21 = 63
            Case 64
                Slot_21.BackgroundImage = My.Resources.num_64
                Storage.Slot21 = 64
            Case 65
                Slot_21.BackgroundImage = My.Resources.num_65
                Storage.Slot21 = 65
            Case 66
                Slot_21.BackgroundImage = My.Resources.num_66
                Storage.Slot21 = 66
            Case 67
                Slot_21.BackgroundImage = My.Resources.num_67
                Storage.Slot21 = 67
            Case 68
                Slot_21.BackgroundImage = My.Resources.num_68
                Storage.Slot21 = 68
            Case 69
                Slot_21.BackgroundImage = My.Resources.num_69
                Storage.Slot21 = 69
            Case 70
                Slot_21.BackgroundImage = My.Resources.num_70
                Storage.Slot21 = 70
            Case 71
                Slot_21.BackgroundImage = My.Resources.num_71
                Storage.Slot21 = 71
            Case 72
                Slot_21.BackgroundImage = My.Resources.num_72
                Storage.Slot21 = 72
            Case 73
                Slot_21.BackgroundImage = My.Resources.num_73
                Storage.Slot21 = 73
            Case 74
                Slot_21.BackgroundImage = My.Resources.num_74
                Storage.Slot21 = 74
            Case 75
                Slot_21.BackgroundImage = My.Resources.num_75
                Storage.Slot21 = 75
            Case 76
                Slot_21.BackgroundImage = My.Resources.num_76
                Storage.Slot21 = 76
            Case 77
                Slot_21.BackgroundImage = My.Resources.num_77
                Storage.Slot21 = 77
            Case 78
                Slot_21.BackgroundImage = My.Resources.num_78
                Storage.Slot21 = 78
            Case 79
                Slot_21.BackgroundImage = My.Resources.num_79
                Storage.Slot21 = 79
            Case 80
                Slot_21.BackgroundImage = My.Resources.num_80
                Storage.Slot21 = 80
            Case 81
                Slot_21.BackgroundImage = My.Resources.num_81
                Storage.Slot21 = 81
            Case 82
                Slot_21.BackgroundImage = My.Resources.num_82
                Storage.Slot21 = 82
            Case 83
                Slot_21.BackgroundImage = My.Resources.num_83
                Storage.Slot21 = 83
            Case 84
                Slot_21.BackgroundImage = My.Resources.num_84
                Storage.Slot21 = 84
            Case 85
                Slot_21.BackgroundImage = My.Resources.num_85
                Storage.Slot21 = 85
            Case 86
                Slot_21.BackgroundImage = My.Resources.num_86
                Storage.Slot21 = 86
            Case 87
                Slot_21.BackgroundImage = My.Resources.num_87
                Storage.Slot21 = 87
            Case 88
                Slot_21.BackgroundImage = My.Resources.num_88
                Storage.Slot21 = 88
            Case 89
                Slot_21.BackgroundImage = My.Resources.num_89
                Storage.Slot21 = 89
            Case 90
                Slot_21.BackgroundImage = My.Resources.num_90
                Storage.Slot21 = 90
            Case 91
                Slot_21.BackgroundImage = My.Resources.num_91
                Storage.Slot21 = 91
            Case 92
                Slot_21.BackgroundImage = My.Resources.num_92
                Storage.Slot21 = 92
            Case 93
                Slot_21.BackgroundImage = My.Resources.num_93
                Storage.Slot21 = 93
            Case 94
                Slot_21.BackgroundImage = My.Resources.num_94
                Storage.Slot21 = 94
            Case 95
                Slot_21.BackgroundImage = My.Resources.num_95
                Storage.Slot21 = 95
            Case 96
                Slot_21.BackgroundImage = My.Resources.num_96
                Storage.Slot21 = 96
            Case 97
                Slot_21.BackgroundImage = My.Resources.num_97
                Storage.Slot21 = 97
            Case 98
                Slot_21.BackgroundImage = My.Resources.num_98
                Storage.Slot21 = 98
            Case 99
                ' 99 is the highest value shown as a number, and num_99 is the last numbered
                ' resource this method loads. Everything above it switches to box pictures.
                Slot_21.BackgroundImage = My.Resources.num_99
                Storage.Slot21 = 99
            Case 100
                ' At 100 the picture changes from a number to Money_Box2, so the square no longer
                ' displays its value. Code that needs the actual number has to read Storage.Slot21
                ' rather than infer it from the image.
                Slot_21.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot21 = 100
                ' Only the 100 branch raises this flag. Once set, it stays True even if
                ' Storage.Slot21 later changes and this method runs again with, say, 5, because no
                ' branch sets it back to False.
                Storage.s21SpecialAction1 = True
            ' 101 and 102 both show Star_Box, so the picture alone cannot tell them apart. They
            ' set the same flag, so only the stored value makes the difference.
            Case 101
                Slot_21.BackgroundImage = My.Resources.Star_Box
                Storage.Slot21 = 101
                ' s21SpecialAction2 is separate from the flag raised at 100. A square that holds
                ' 100 on one call and 101 on a later call ends with both flags True at the same
                ' time.
                Storage.s21SpecialAction2 = True
            ' This branch sets the same flag as the 101 branch, so both give the same star bonus.
            Case 102
                Slot_21.BackgroundImage = My.Resources.Star_Box
                Storage.Slot21 = 102
                ' Setting a flag that is already True changes nothing, so calling this method
                ' twice with 102 has the same effect as calling it once. The same holds for
                ' repeated calls with 100 or 101.
                Storage.s21SpecialAction2 = True
        End Select
    End Sub
End Class
