Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Slot Pictures"
    ''' <summary>
    ''' Shows the picture for the value held in Storage.Slot23. Values 1 to 99 are number tiles, 100
    ''' is the money box, and 101 and 102 are stars. Any other value, including 0, a negative number
    ''' or anything above 102, matches no case. In that case the picture is left as it was, Slot23
    ''' is untouched and no flag is set. The method only ever sets flags to True, so calling it
    ''' again with a number tile does not clear a flag raised by an earlier call.
    ''' </summary>
    Public Sub LoadSlot23()
        'Loads slot pics
        Select Case Storage.Slot23
            ' Each case writes back the value it matched, so Slot23 ends the call holding the same
            ' number it started with. Callers can rely on LoadSlot23 never moving a square to a
            ' different value.
            Case 1
                ' Number tiles map to resources named with two digits, so 7 uses num_07 and 42
                ' uses num_42. Supporting another tile value needs both a matching resource and a
                ' new case, or that value falls through and shows nothing new.
                Slot_23.BackgroundImage = My.Resources.num_01
                ' The value written back is a literal, not the value that was read, so if a case
                ' label is ever edited, the literal under it must be edited too. Otherwise the
                ' square would keep a number different from the one that chose its picture.
                Storage.Slot23 = 1
            ' Select Case reads Storage.Slot23 once and runs only the first branch that matches.
            ' Visual Basic cases never fall through, so the value 2 runs just these two lines and
            ' never reaches the flag-setting branches for 100 to 102.
            Case 2
                ' Changing BackgroundImage changes a control, so LoadSlot23 must run on the thread
                ' that created the form, as Windows Forms requires for any control property.
                Slot_23.BackgroundImage = My.Resources.num_02
                Storage.Slot23 = 2
            Case 3
                Slot_23.BackgroundImage = My.Resources.num_03
                Storage.Slot23 = 3
            Case 4
                Slot_23.BackgroundImage = My.Resources.num_04
                Storage.Slot23 = 4
            Case 5
                Slot_23.BackgroundImage = My.Resources.num_05
                Storage.Slot23 = 5
            Case 6
                Slot_23.BackgroundImage = My.Resources.num_06
                Storage.Slot23 = 6
            Case 7
                Slot_23.BackgroundImage = My.Resources.num_07
                Storage.Slot23 = 7
            Case 8
                Slot_23.BackgroundImage = My.Resources.num_08
                Storage.Slot23 = 8
            ' 9 is the last value whose resource name needs a leading zero: 9 shows num_09. From
            ' the next case on, the value and the two digits in the name read the same, so 10
            ' shows num_10.
            Case 9
                Slot_23.BackgroundImage = My.Resources.num_09
                Storage.Slot23 = 9
            Case 10
                Slot_23.BackgroundImage = My.Resources.num_10
                Storage.Slot23 = 10
            Case 11
                Slot_23.BackgroundImage = My.Resources.num_11
                Storage.Slot23 = 11
            Case 12
                Slot_23.BackgroundImage = My.Resources.num_12
                Storage.Slot23 = 12
            Case 13
                Slot_23.BackgroundImage = My.Resources.num_13
                Storage.Slot23 = 13
            Case 14
                Slot_23.BackgroundImage = My.Resources.num_14
                Storage.Slot23 = 14
            Case 15
                Slot_23.BackgroundImage = My.Resources.num_15
                Storage.Slot23 = 15
            Case 16
                Slot_23.BackgroundImage = My.Resources.num_16
                Storage.Slot23 = 16
            Case 17
                Slot_23.BackgroundImage = My.Resources.num_17
                Storage.Slot23 = 17
            Case 18
                Slot_23.BackgroundImage = My.Resources.num_18
                Storage.Slot23 = 18
            Case 19
                Slot_23.BackgroundImage = My.Resources.num_19
                Storage.Slot23 = 19
            Case 20
                Slot_23.BackgroundImage = My.Resources.num_20
                Storage.Slot23 = 20
            Case 21
                Slot_23.BackgroundImage = My.Resources.num_21
                Storage.Slot23 = 21
            Case 22
                Slot_23.BackgroundImage = My.Resources.num_22
                Storage.Slot23 = 22
            ' The value 23 has no special role on square 23. It shows num_23 like any other number
            ' tile, the same resource LoadSlot24 shows when Slot24 holds 23, so both squares draw
            ' a given number the same way.
            Case 23
                Slot_23.BackgroundImage = My.Resources.num_23
                Storage.Slot23 = 23
            Case 24
                Slot_23.BackgroundImage = My.Resources.num_24
                Storage.Slot23 = 24
            Case 25
                Slot_23.BackgroundImage = My.Resources.num_25
                Storage.Slot23 = 25
            Case 26
                Slot_23.BackgroundImage = My.Resources.num_26
                Storage.Slot23 = 26
            Case 27
                Slot_23.BackgroundImage = My.Resources.num_27
                Storage.Slot23 = 27
            Case 28
                Slot_23.BackgroundImage = My.Resources.num_28
                Storage.Slot23 = 28
            Case 29
                Slot_23.BackgroundImage = My.Resources.num_29
                Storage.Slot23 = 29
            Case 30
                Slot_23.BackgroundImage = My.Resources.num_30
                Storage.Slot23 = 30
            Case 31
                Slot_23.BackgroundImage = My.Resources.num_31
                Storage.Slot23 = 31
            Case 32
                Slot_23.BackgroundImage = My.Resources.num_32
                Storage.Slot23 = 32
            Case 33
                Slot_23.BackgroundImage = My.Resources.num_33
                Storage.Slot23 = 33
            Case 34
                Slot_23.BackgroundImage = My.Resources.num_34
                Storage.Slot23 = 34
            Case 35
                Slot_23.BackgroundImage = My.Resources.num_35
                Storage.Slot23 = 35
            Case 36
                Slot_23.BackgroundImage = My.Resources.num_36
                Storage.Slot23 = 36
            Case 37
                Slot_23.BackgroundImage = My.Resources.num_37
                Storage.Slot23 = 37
            Case 38
                Slot_23.BackgroundImage = My.Resources.num_38
                Storage.Slot23 = 38
            Case 39
                Slot_23.BackgroundImage = My.Resources.num_39
                Storage.Slot23 = 39
            Case 40
                Slot_23.BackgroundImage = My.Resources.num_40
                Storage.Slot23 = 40
            Case 41
                Slot_23.BackgroundImage = My.Resources.num_41
                Storage.Slot23 = 41
            Case 42
                Slot_23.BackgroundImage = My.Resources.num_42
                Storage.Slot23 = 42
            Case 43
                Slot_23.BackgroundImage = My.Resources.num_43
                Storage.Slot23 = 43
            Case 44
                Slot_23.BackgroundImage = My.Resources.num_44
                Storage.Slot23 = 44
            Case 45
                Slot_23.BackgroundImage = My.Resources.num_45
                Storage.Slot23 = 45
            Case 46
                Slot_23.BackgroundImage = My.Resources.num_46
                Storage.Slot23 = 46
            Case 47
                Slot_23.BackgroundImage = My.Resources.num_47
                Storage.Slot23 = 47
            Case 48
                Slot_23.BackgroundImage = My.Resources.num_48
                Storage.Slot23 = 48
            Case 49
                Slot_23.BackgroundImage = My.Resources.num_49
                Storage.Slot23 = 49
            ' Every branch assigns BackgroundImage even when Slot_23 already shows that picture.
            ' Calling LoadSlot23 after each change to Slot23 therefore keeps the square in step
            ' for any value from 1 to 102.
            Case 50
                Slot_23.BackgroundImage = My.Resources.num_50
                Storage.Slot23 = 50
            Case 51
                Slot_23.BackgroundImage = My.Resources.num_51
                Storage.Slot23 = 51
            Case 52
                Slot_23.BackgroundImage = My.Resources.num_52
                Storage.Slot23 = 52
            Case 53
                Slot_23.BackgroundImage = My.Resources.num_53
                Storage.Slot23 = 53
            Case 54
                Slot_23.BackgroundImage = My.Resources.num_54
                Storage.Slot23 = 54
            Case 55
                Slot_23.BackgroundImage = My.Resources.num_55
                Storage.Slot23 = 55
            Case 56
                Slot_23.BackgroundImage = My.Resources.num_56
                Storage.Slot23 = 56
            Case 57
                Slot_23.BackgroundImage = My.Resources.num_57
                Storage.Slot23 = 57
            Case 58
                Slot_23.BackgroundImage = My.Resources.num_58
                Storage.Slot23 = 58
            Case 59
                Slot_23.BackgroundImage = My.Resources.num_59
                Storage.Slot23 = 59
            Case 60
                Slot_23.BackgroundImage = My.Resources.num_60
                Storage.Slot23 = 60
            Case 61
                Slot_23.BackgroundImage = My.Resources.num_61
                Storage.Slot23 = 61
            Case 62
                Slot_23.BackgroundImage = My.Resources.num_62
                Storage.Slot23 = 62
            Case 63
                Slot_23.BackgroundImage = My.Resources.num_63
                Storage.Slot23 = 63
            Case 64
                Slot_23.BackgroundImage = My.Resources.num_64
                Storage.Slot23 = 64
            Case 65
                Slot_23.BackgroundImage = My.Resources.num_65
                Storage.Slot23 = 65
            Case 66
                Slot_23.BackgroundImage = My.Resources.num_66
                Storage.Slot23 = 66
            Case 67
                Slot_23.BackgroundImage = My.Resources.num_67
                Storage.Slot23 = 67
            Case 68
                Slot_23.BackgroundImage = My.Resources.num_68
                Storage.Slot23 = 68
            Case 69
                Slot_23.BackgroundImage = My.Resources.num_69
                Storage.Slot23 = 69
            Case 70
                Slot_23.BackgroundImage = My.Resources.num_70
                Storage.Slot23 = 70
            Case 71
                Slot_23.BackgroundImage = My.Resources.num_71
                Storage.Slot23 = 71
            Case 72
                Slot_23.BackgroundImage = My.Resources.num_72
                Storage.Slot23 = 72
            Case 73
                Slot_23.BackgroundImage = My.Resources.num_73
                Storage.Slot23 = 73
            Case 74
                Slot_23.BackgroundImage = My.Resources.num_74
                Storage.Slot23 = 74
            Case 75
                Slot_23.BackgroundImage = My.Resources.num_75
                Storage.Slot23 = 75
            Case 76
                Slot_23.BackgroundImage = My.Resources.num_76
                Storage.Slot23 = 76
            Case 77
                Slot_23.BackgroundImage = My.Resources.num_77
                Storage.Slot23 = 77
            Case 78
                Slot_23.BackgroundImage = My.Resources.num_78
                Storage.Slot23 = 78
            Case 79
                Slot_23.BackgroundImage = My.Resources.num_79
                Storage.Slot23 = 79
            Case 80
                Slot_23.BackgroundImage = My.Resources.num_80
                Storage.Slot23 = 80
            Case 81
                Slot_23.BackgroundImage = My.Resources.num_81
                Storage.Slot23 = 81
            Case 82
                Slot_23.BackgroundImage = My.Resources.num_82
                Storage.Slot23 = 82
            Case 83
                Slot_23.BackgroundImage = My.Resources.num_83
                Storage.Slot23 = 83
            Case 84
                Slot_23.BackgroundImage = My.Resources.num_84
                Storage.Slot23 = 84
            Case 85
                Slot_23.BackgroundImage = My.Resources.num_85
                Storage.Slot23 = 85
            Case 86
                Slot_23.BackgroundImage = My.Resources.num_86
                Storage.Slot23 = 86
            Case 87
                Slot_23.BackgroundImage = My.Resources.num_87
                Storage.Slot23 = 87
            Case 88
                Slot_23.BackgroundImage = My.Resources.num_88
                Storage.Slot23 = 88
            Case 89
                Slot_23.BackgroundImage = My.Resources.num_89
                Storage.Slot23 = 89
            Case 90
                Slot_23.BackgroundImage = My.Resources.num_90
                Storage.Slot23 = 90
            Case 91
                Slot_23.BackgroundImage = My.Resources.num_91
                Storage.Slot23 = 91
            Case 92
                Slot_23.BackgroundImage = My.Resources.num_92
                Storage.Slot23 = 92
            Case 93
                Slot_23.BackgroundImage = My.Resources.num_93
                Storage.Slot23 = 93
            Case 94
                Slot_23.BackgroundImage = My.Resources.num_94
                Storage.Slot23 = 94
            Case 95
                Slot_23.BackgroundImage = My.Resources.num_95
                Storage.Slot23 = 95
            Case 96
                Slot_23.BackgroundImage = My.Resources.num_96
                Storage.Slot23 = 96
            Case 97
                Slot_23.BackgroundImage = My.Resources.num_97
                Storage.Slot23 = 97
            Case 98
                Slot_23.BackgroundImage = My.Resources.num_98
                Storage.Slot23 = 98
            ' 99 is the largest value that fits the two-digit resource names, and 100 to 102 are
            ' already taken by the special squares. The number tiles stop here, and another tile
            ' value would need a name outside the num_ pattern as well as its own case.
            Case 99
                ' num_99 is the last number picture. After this branch the Select ends, so the
                ' special cases below are not checked for a value of 99.
                Slot_23.BackgroundImage = My.Resources.num_99
                Storage.Slot23 = 99
            ' 100 is the first value past the number range and marks a money box rather than a
            ' tile, so it must never be used as a plain number.
            Case 100
                ' Money_Box2 is the same resource LoadSlot24 shows for its own 100, so replacing
                ' that resource changes the money box on both squares at once.
                Slot_23.BackgroundImage = My.Resources.Money_Box2
                ' The picture is assigned first, then Slot23, then the flag. If loading the
                ' resource on the line above throws, the method stops before the flag line, and
                ' s23SpecialAction1 keeps whatever value it had before the call.
                Storage.Slot23 = 100
                ' The flag is set on every call that finds 100, not only the first, so reloading
                ' the picture also re-raises the pending action.
                Storage.s23SpecialAction1 = True
            ' 101 and 102 show the same star picture. Only the value kept in Slot23 tells them
            ' apart, as both set the same flag, so the picture alone cannot be used to tell which
            ' star is on the square.
            Case 101
                ' Star_Box is also the picture LoadSlot24 shows for its 101 and 102, so replacing
                ' that resource changes the star on both squares.
                Slot_23.BackgroundImage = My.Resources.Star_Box
                ' Tracing 101: Star_Box is shown, Slot23 stays 101 and s23SpecialAction2 becomes
                ' True. s23SpecialAction1 is left as it was, because this branch never writes it.
                Storage.Slot23 = 101
                ' Neither special branch clears the other's flag. A square that held 100 on one
                ' call and 101 on a later call therefore ends with both s23SpecialAction1 and
                ' s23SpecialAction2 True.
                Storage.s23SpecialAction2 = True
            ' 102 runs the same three steps as 101 apart from the number written back. Code that
            ' needs to know which star is present must read Slot23, since both the flag and the
            ' picture are the same for the two values.
            Case 102
                Slot_23.BackgroundImage = My.Resources.Star_Box
                Storage.Slot23 = 102
                ' Of the two methods shown, only this one raises the s23 flags. LoadSlot24 raises
                ' the s24 flags instead, so a star on square 24 never sets s23SpecialAction2.
                Storage.s23SpecialAction2 = True
        End Select
    End Sub
#End Region
End Class
