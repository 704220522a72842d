Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the tile for the value already held in Storage.Slot4 on the Slot_4 picture box. Values
    ''' 1 to 99 pick the matching numbered image. Values 100 to 102 pick a special image, and 100
    ''' and 101 also raise a special action flag for this slot. Any other value matches no Case,
    ''' including 0, negatives and anything above 102. In that case no error is raised, the previous
    ''' background image stays on screen, and no flag changes.
    ''' </summary>
    Public Sub LoadSlot4()
        ' Each branch stores back the same value it matched, so the slot value is not changed by
        ' this call. Storage.Slot4 must be set before calling for the right tile to appear.
        Select Case Storage.Slot4
            ' The resource name is the value padded to two digits. For example, value 7 uses
            ' num_07 and value 42 uses num_42. A new number tile needs both a resource with that
            ' name and its own Case here, or it falls through and shows nothing new.
            Case 1
                ' Select Case evaluates Storage.Slot4 a single time, runs only the first Case
                ' equal to it, then jumps to End Select. The write-back in each branch therefore
                ' cannot trigger another branch in the same call.
                Slot_4.BackgroundImage = My.Resources.num_01
                Storage.Slot4 = 1
            Case 2
                Slot_4.BackgroundImage = My.Resources.num_02
                Storage.Slot4 = 2
            Case 3
                Slot_4.BackgroundImage = My.Resources.num_03
                Storage.Slot4 = 3
            Case 4
                Slot_4.BackgroundImage = My.Resources.num_04
                Storage.Slot4 = 4
            Case 5
                Slot_4.BackgroundImage = My.Resources.num_05
                Storage.Slot4 = 5
            Case 6
                Slot_4.BackgroundImage = My.Resources.num_06
                Storage.Slot4 = 6
            Case 7
                Slot_4.BackgroundImage = My.Resources.num_07
                Storage.Slot4 = 7
            Case 8
                Slot_4.BackgroundImage = My.Resources.num_08
                Storage.Slot4 = 8
            Case 9
                Slot_4.BackgroundImage = My.Resources.num_09
                Storage.Slot4 = 9
            Case 10
                ' 10 is the first value whose digits are the resource suffix unchanged, so num_10
                ' to num_99 need no pad. Only values 1 to 9 rely on the leading zero.
                Slot_4.BackgroundImage = My.Resources.num_10
                Storage.Slot4 = 10
            Case 11
                Slot_4.BackgroundImage = My.Resources.num_11
                Storage.Slot4 = 11
            Case 12
                Slot_4.BackgroundImage = My.Resources.num_12
                Storage.Slot4 = 12
            Case 13
                Slot_4.BackgroundImage = My.Resources.num_13
                Storage.Slot4 = 13
            Case 14
                Slot_4.BackgroundImage = My.Resources.num_14
                Storage.Slot4 = 14
            Case 15
                Slot_4.BackgroundImage = My.Resources.num_15
                Storage.Slot4 = 15
            Case 16
                Slot_4.BackgroundImage = My.Resources.num_16
                Storage.Slot4 = 16
            Case 17
                Slot_4.BackgroundImage = My.Resources.num_17
                Storage.Slot4 = 17
            Case 18
                Slot_4.BackgroundImage = My.Resources.num_18
                Storage.Slot4 = 18
            Case 19
                Slot_4.BackgroundImage = My.Resources.num_19
                Storage.Slot4 = 19
            Case 20
                Slot_4.BackgroundImage = My.Resources.num_20
                Storage.Slot4 = 20
            Case 21
                Slot_4.BackgroundImage = My.Resources.num_21
                Storage.Slot4 = 21
            ' num_21 is a strongly typed My.Resources property generated from the project's
            ' resources. Renaming or removing that image causes a build error at this line, rather
            ' than leaving Slot_4 blank at run time.
            Case 22
                Slot_4.BackgroundImage = My.Resources.num_22
                Storage.Slot4 = 22
            Case 23
                Slot_4.BackgroundImage = My.Resources.num_23
                Storage.Slot4 = 23
            Case 24
                Slot_4.BackgroundImage = My.Resources.num_24
                Storage.Slot4 = 24
            Case 25
                Slot_4.BackgroundImage = My.Resources.num_25
                Storage.Slot4 = 25
            Case 26
                Slot_4.BackgroundImage = My.Resources.num_26
                Storage.Slot4 = 26
            Case 27
                Slot_4.BackgroundImage = My.Resources.num_27
                Storage.Slot4 = 27
            Case 28
                Slot_4.BackgroundImage = My.Resources.num_28
                Storage.Slot4 = 28
            Case 29
                Slot_4.BackgroundImage = My.Resources.num_29
                Storage.Slot4 = 29
            Case 30
                Slot_4.BackgroundImage = My.Resources.num_30
                Storage.Slot4 = 30
            Case 31
                Slot_4.BackgroundImage = My.Resources.num_31
                Storage.Slot4 = 31
            ' Worked trace: Storage.Slot4 = 32 matches here and Slot_4 shows num_32. The value
            ' stays 32, and s4SpecialAction1 and s4SpecialAction2 are left exactly as they were.
            Case 32
                Slot_4.BackgroundImage = My.Resources.num_32
                Storage.Slot4 = 32
            Case 33
                Slot_4.BackgroundImage = My.Resources.num_33
                Storage.Slot4 = 33
            Case 34
                Slot_4.BackgroundImage = My.Resources.num_34
                Storage.Slot4 = 34
            Case 35
                Slot_4.BackgroundImage = My.Resources.num_35
                Storage.Slot4 = 35
            Case 36
                Slot_4.BackgroundImage = My.Resources.num_36
                Storage.Slot4 = 36
            Case 37
                Slot_4.BackgroundImage = My.Resources.num_37
                Storage.Slot4 = 37
            Case 38
                Slot_4.BackgroundImage = My.Resources.num_38
                Storage.Slot4 = 38
            Case 39
                Slot_4.BackgroundImage = My.Resources.num_39
                Storage.Slot4 = 39
            Case 40
                Slot_4.BackgroundImage = My.Resources.num_40
                Storage.Slot4 = 40
            Case 41
                Slot_4.BackgroundImage = My.Resources.num_41
                Storage.Slot4 = 41
            ' BackgroundImage is drawn behind the control's content and placed by its
            ' BackgroundImageLayout. How num_42 fits the slot is therefore configured on Slot_4,
            ' not in this method.
            Case 42
                Slot_4.BackgroundImage = My.Resources.num_42
                Storage.Slot4 = 42
            Case 43
                Slot_4.BackgroundImage = My.Resources.num_43
                Storage.Slot4 = 43
            Case 44
                Slot_4.BackgroundImage = My.Resources.num_44
                Storage.Slot4 = 44
            Case 45
                Slot_4.BackgroundImage = My.Resources.num_45
                Storage.Slot4 = 45
            Case 46
                Slot_4.BackgroundImage = My.Resources.num_46
                Storage.Slot4 = 46
            Case 47
                Slot_4.BackgroundImage = My.Resources.num_47
                Storage.Slot4 = 47
            Case 48
                Slot_4.BackgroundImage = My.Resources.num_48
                Storage.Slot4 = 48
            Case 49
                Slot_4.BackgroundImage = My.Resources.num_49
                Storage.Slot4 = 49
            Case 50
                Slot_4.BackgroundImage = My.Resources.num_50
                Storage.Slot4 = 50
            Case 51
                Slot_4.BackgroundImage = My.Resources.num_51
                Storage.Slot4 = 51
            ' No numbered branch reads any Storage member other than Slot4. The values in the
            ' other slots have no influence on which image this one shows.
            Case 52
                Slot_4.BackgroundImage = My.Resources.num_52
                Storage.Slot4 = 52
            Case 53
                Slot_4.BackgroundImage = My.Resources.num_53
                Storage.Slot4 = 53
            Case 54
                Slot_4.BackgroundImage = My.Resources.num_54
                Storage.Slot4 = 54
            Case 55
                Slot_4.BackgroundImage = My.Resources.num_55
                Storage.Slot4 = 55
            Case 56
                Slot_4.BackgroundImage = My.Resources.num_56
                Storage.Slot4 = 56
            Case 57
                Slot_4.BackgroundImage = My.Resources.num_57
                Storage.Slot4 = 57
            Case 58
                Slot_4.BackgroundImage = My.Resources.num_58
                Storage.Slot4 = 58
            Case 59
                Slot_4.BackgroundImage = My.Resources.num_59
                Storage.Slot4 = 59
            Case 60
                Slot_4.BackgroundImage = My.Resources.num_60
                Storage.Slot4 = 60
            Case 61
                Slot_4.BackgroundImage = My.Resources.num_61
                Storage.Slot4 = 61
            Case 62
                Slot_4.BackgroundImage = My.Resources.num_62
                Storage.Slot4 = 62
            ' Trace for a middle value: Storage.Slot4 = 63 passes over the 62 Cases above and runs
            ' this branch. None of the 39 Cases below it is evaluated.
            Case 63
                Slot_4.BackgroundImage = My.Resources.num_63
                Storage.Slot4 = 63
            Case 64
                Slot_4.BackgroundImage = My.Resources.num_64
                Storage.Slot4 = 64
            Case 65
                Slot_4.BackgroundImage = My.Resources.num_65
                Storage.Slot4 = 65
            Case 66
                Slot_4.BackgroundImage = My.Resources.num_66
                Storage.Slot4 = 66
            Case 67
                Slot_4.BackgroundImage = My.Resources.num_67
                Storage.Slot4 = 67
            Case 68
                Slot_4.BackgroundImage = My.Resources.num_68
                Storage.Slot4 = 68
            Case 69
                Slot_4.BackgroundImage = My.Resources.num_69
                Storage.Slot4 = 69
            ' The method does not look at the image already on Slot_4. Reaching this branch with
            ' 70 assigns num_70 again, even if that tile is already displayed.
            Case 70
                Slot_4.BackgroundImage = My.Resources.num_70
                Storage.Slot4 = 70
            Case 71
                Slot_4.BackgroundImage = My.Resources.num_71
                Storage.Slot4 = 71
            Case 72
                Slot_4.BackgroundImage = My.Resources.num_72
                Storage.Slot4 = 72
            Case 73
                Slot_4.BackgroundImage = My.Resources.num_73
                Storage.Slot4 = 73
            Case 74
                Slot_4.BackgroundImage = My.Resources.num_74
                Storage.Slot4 = 74
            Case 75
                Slot_4.BackgroundImage = My.Resources.num_75
                Storage.Slot4 = 75
            Case 76
                Slot_4.BackgroundImage = My.Resources.num_76
                Storage.Slot4 = 76
            Case 77
                Slot_4.BackgroundImage = My.Resources.num_77
                Storage.Slot4 = 77
            Case 78
                Slot_4.BackgroundImage = My.Resources.num_78
                Storage.Slot4 = 78
            Case 79
                Slot_4.BackgroundImage = My.Resources.num_79
                Storage.Slot4 = 79
            Case 80
                Slot_4.BackgroundImage = My.Resources.num_80
                Storage.Slot4 = 80
            Case 81
                Slot_4.BackgroundImage = My.Resources.num_81
                Storage.Slot4 = 81
            ' The tile drawn depends only on the stored value. Nothing here picks a random number
            ' or scores a result, so the code that set Storage.Slot4 before the call has already
            ' fixed what appears.
            Case 82
                Slot_4.BackgroundImage = My.Resources.num_82
                Storage.Slot4 = 82
            Case 83
                Slot_4.BackgroundImage = My.Resources.num_83
                Storage.Slot4 = 83
            Case 84
                Slot_4.BackgroundImage = My.Resources.num_84
                Storage.Slot4 = 84
            Case 85
                Slot_4.BackgroundImage = My.Resources.num_85
                Storage.Slot4 = 85
            Case 86
                Slot_4.BackgroundImage = My.Resources.num_86
                Storage.Slot4 = 86
            Case 87
                Slot_4.BackgroundImage = My.Resources.num_87
                Storage.Slot4 = 87
            Case 88
                Slot_4.BackgroundImage = My.Resources.num_88
                Storage.Slot4 = 88
            Case 89
                Slot_4.BackgroundImage = My.Resources.num_89
                Storage.Slot4 = 89
            ' Each numbered branch repeats the same two steps. Adding any behaviour to numbered
            ' tiles, such as a flag, means editing all 99 of these Cases.
            Case 90
                Slot_4.BackgroundImage = My.Resources.num_90
                Storage.Slot4 = 90
            Case 91
                Slot_4.BackgroundImage = My.Resources.num_91
                Storage.Slot4 = 91
            Case 92
                Slot_4.BackgroundImage = My.Resources.num_92
                Storage.Slot4 = 92
            Case 93
                Slot_4.BackgroundImage = My.Resources.num_93
                Storage.Slot4 = 93
            Case 94
                Slot_4.BackgroundImage = My.Resources.num_94
                Storage.Slot4 = 94
            Case 95
                Slot_4.BackgroundImage = My.Resources.num_95
                Storage.Slot4 = 95
            Case 96
                Slot_4.BackgroundImage = My.Resources.num_96
                Storage.Slot4 = 96
            Case 97
                Slot_4.BackgroundImage = My.Resources.num_97
                Storage.Slot4 = 97
            Case 98
                Slot_4.BackgroundImage = My.Resources.num_98
                Storage.Slot4 = 98
            ' 99 is the top numbered value: Storage.Slot4 = 99 shows num_99 without touching a
            ' flag. The next value, 100, moves to the money box.
            Case 99
                Slot_4.BackgroundImage = My.Resources.num_99
                Storage.Slot4 = 99
            ' Value 100 is the money tile. Its flag is only ever set to True in this method, never
            ' cleared. Once raised, it stays raised through later loads until other code resets
            ' it, even if the slot later shows a plain number.
            Case 100
                ' The picture is assigned before the flag is raised. If reading Money_Box2 throws,
                ' the method leaves with s4SpecialAction1 unchanged and 100 not yet written back.
                Slot_4.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot4 = 100
                ' Worked trace: Storage.Slot4 = 100 draws Money_Box2, stores 100 and raises
                ' s4SpecialAction1. s4SpecialAction2 is not touched and keeps whatever an earlier
                ' load gave it.
                Storage.s4SpecialAction1 = True
            ' Value 101 shows the star tile and raises this slot's second action flag. Like the
            ' money flag, it is set but never cleared here.
            Case 101
                Slot_4.BackgroundImage = My.Resources.Star_Box
                Storage.Slot4 = 101
                ' 101 sets only the second flag and leaves s4SpecialAction1 alone. After a load of
                ' 100 and then a load of 101, both flags are True at the same time.
                Storage.s4SpecialAction2 = True
            ' Value 102 uses the same star image as 101, so the picture alone cannot tell them
            ' apart. Only Storage.Slot4 keeps the two values distinct.
            Case 102
                Slot_4.BackgroundImage = My.Resources.Star_Box
                Storage.Slot4 = 102
                ' 102 raises s4SpecialAction2 just as 101 does, so three values, not two, change a
                ' flag in this method. After a 101 or a 102 the flags read the same, and only
                ' Storage.Slot4 = 102 marks the difference.
                Storage.s4SpecialAction2 = True
        End Select
    End Sub
End Class
