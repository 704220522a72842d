Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the picture for the number held in Storage.Slot13 on the Slot_13 box. The method only
    ''' reads that number and does not step it forward. Whatever advances the cell must change
    ''' Storage.Slot13 before calling this. Calling it again with the same value shows the same
    ''' picture again.
    ''' </summary>
    Public Sub LoadSlot13()
        ' Only 1 through 102 are handled. Zero, a negative value or anything above 102 matches no
        ' case. In that case the box keeps whatever picture it showed before, and no special flag
        ' is touched.
        Select Case Storage.Slot13
            ' Select Case reads Storage.Slot13 once, compares it with each Case from the top and
            ' runs only the first match. Visual Basic has no fall-through, so a branch ends where
            ' the next Case begins. With Slot13 = 1, only the two lines under this Case run before
            ' control leaves the Select.
            Case 1
                ' Each numbered case pairs value n with the resource num_nn, padded to two digits.
                ' For example, 7 shows num_07 and 42 shows num_42. Adding a number means adding
                ' both a resource of that name and its own case here.
                Slot_13.BackgroundImage = My.Resources.num_01
                ' Each case writes back the value it matched. After the call, Storage.Slot13 holds
                ' the same number it held before.
                Storage.Slot13 = 1
            ' Traced for 2: the value fails Case 1 and matches here. The box gets num_02, and the
            ' method returns with Slot13 still 2 and no flag touched. Every value from 2 to 99
            ' takes this same path through its own Case.
            Case 2
                Slot_13.BackgroundImage = My.Resources.num_02
                ' Assigning Storage.Slot13 inside a branch does not restart the Select, because
                ' the expression was evaluated before the first Case was tried. Even a different
                ' number written here would not run a second branch during this call.
                Storage.Slot13 = 2
            Case 3
                Slot_13.BackgroundImage = My.Resources.num_03
                Storage.Slot13 = 3
            ' The method sets a property of a Windows Forms control, so, as with any control, it
            ' has to be called on the thread that owns the form.
            Case 4
                Slot_13.BackgroundImage = My.Resources.num_04
                Storage.Slot13 = 4
            Case 5
                Slot_13.BackgroundImage = My.Resources.num_05
                Storage.Slot13 = 5
            Case 6
                Slot_13.BackgroundImage = My.Resources.num_06
                Storage.Slot13 = 6
            Case 7
                Slot_13.BackgroundImage = My.Resources.num_07
                Storage.Slot13 = 7
            Case 8
                Slot_13.BackgroundImage = My.Resources.num_08
                Storage.Slot13 = 8
            ' 9 is the last single-digit value, and its resource still carries the leading zero.
            ' Code that builds a name from the bare digit, num_9, would not match the name used
            ' here.
            Case 9
                Slot_13.BackgroundImage = My.Resources.num_09
                Storage.Slot13 = 9
            ' From 10 upward the two-digit rule adds no padding, so the resource suffix is the
            ' value itself: 10 gives num_10 and 55 gives num_55.
            Case 10
                Slot_13.BackgroundImage = My.Resources.num_10
                Storage.Slot13 = 10
            Case 11
                Slot_13.BackgroundImage = My.Resources.num_11
                Storage.Slot13 = 11
            Case 12
                Slot_13.BackgroundImage = My.Resources.num_12
                Storage.Slot13 = 12
            Case 13
                Slot_13.BackgroundImage = My.Resources.num_13
                Storage.Slot13 = 13
            Case 14
                Slot_13.BackgroundImage = My.Resources.num_14
                Storage.Slot13 = 14
            Case 15
                Slot_13.BackgroundImage = My.Resources.num_15
                Storage.Slot13 = 15
            Case 16
                Slot_13.BackgroundImage = My.Resources.num_16
                Storage.Slot13 = 16
            Case 17
                Slot_13.BackgroundImage = My.Resources.num_17
                Storage.Slot13 = 17
            Case 18
                Slot_13.BackgroundImage = My.Resources.num_18
                Storage.Slot13 = 18
            Case 19
                Slot_13.BackgroundImage = My.Resources.num_19
                Storage.Slot13 = 19
            Case 20
                Slot_13.BackgroundImage = My.Resources.num_20
                Storage.Slot13 = 20
            Case 21
                Slot_13.BackgroundImage = My.Resources.num_21
                Storage.Slot13 = 21
            Case 22
                Slot_13.BackgroundImage = My.Resources.num_22
                Storage.Slot13 = 22
            ' The picture depends only on Slot13 at the moment of the call. If Slot13 changes
            ' later without another call, Slot_13 keeps showing the old picture until this method
            ' runs again.
            Case 23
                Slot_13.BackgroundImage = My.Resources.num_23
                Storage.Slot13 = 23
            Case 24
                Slot_13.BackgroundImage = My.Resources.num_24
                Storage.Slot13 = 24
            Case 25
                Slot_13.BackgroundImage = My.Resources.num_25
                Storage.Slot13 = 25
            Case 26
                Slot_13.BackgroundImage = My.Resources.num_26
                Storage.Slot13 = 26
            Case 27
                Slot_13.BackgroundImage = My.Resources.num_27
                Storage.Slot13 = 27
            Case 28
                Slot_13.BackgroundImage = My.Resources.num_28
                Storage.Slot13 = 28
            Case 29
                Slot_13.BackgroundImage = My.Resources.num_29
                Storage.Slot13 = 29
            Case 30
                Slot_13.BackgroundImage = My.Resources.num_30
                Storage.Slot13 = 30
            Case 31
                Slot_13.BackgroundImage = My.Resources.num_31
                Storage.Slot13 = 31
            Case 32
                Slot_13.BackgroundImage = My.Resources.num_32
                Storage.Slot13 = 32
            Case 33
                Slot_13.BackgroundImage = My.Resources.num_33
                Storage.Slot13 = 33
            Case 34
                Slot_13.BackgroundImage = My.Resources.num_34
                Storage.Slot13 = 34
            Case 35
                Slot_13.BackgroundImage = My.Resources.num_35
                Storage.Slot13 = 35
            Case 36
                Slot_13.BackgroundImage = My.Resources.num_36
                Storage.Slot13 = 36
            Case 37
                Slot_13.BackgroundImage = My.Resources.num_37
                Storage.Slot13 = 37
            Case 38
                Slot_13.BackgroundImage = My.Resources.num_38
                Storage.Slot13 = 38
            Case 39
                Slot_13.BackgroundImage = My.Resources.num_39
                Storage.Slot13 = 39
            Case 40
                Slot_13.BackgroundImage = My.Resources.num_40
                Storage.Slot13 = 40
            Case 41
                Slot_13.BackgroundImage = My.Resources.num_41
                Storage.Slot13 = 41
            Case 42
                Slot_13.BackgroundImage = My.Resources.num_42
                Storage.Slot13 = 42
            Case 43
                Slot_13.BackgroundImage = My.Resources.num_43
                Storage.Slot13 = 43
            Case 44
                Slot_13.BackgroundImage = My.Resources.num_44
                Storage.Slot13 = 44
            Case 45
                Slot_13.BackgroundImage = My.Resources.num_45
                Storage.Slot13 = 45
            Case 46
                Slot_13.BackgroundImage = My.Resources.num_46
                Storage.Slot13 = 46
            Case 47
                Slot_13.BackgroundImage = My.Resources.num_47
                Storage.Slot13 = 47
            Case 48
                Slot_13.BackgroundImage = My.Resources.num_48
                Storage.Slot13 = 48
            Case 49
                Slot_13.BackgroundImage = My.Resources.num_49
                Storage.Slot13 = 49
            ' Each value from 1 to 102 appears in exactly one Case, so the order of the branches
            ' does not change which picture is shown. If a value were listed twice, only the
            ' earlier branch would ever run.
            Case 50
                Slot_13.BackgroundImage = My.Resources.num_50
                Storage.Slot13 = 50
            Case 51
                Slot_13.BackgroundImage = My.Resources.num_51
                Storage.Slot13 = 51
            Case 52
                Slot_13.BackgroundImage = My.Resources.num_52
                Storage.Slot13 = 52
            Case 53
                Slot_13.BackgroundImage = My.Resources.num_53
                Storage.Slot13 = 53
            Case 54
                Slot_13.BackgroundImage = My.Resources.num_54
                Storage.Slot13 = 54
            Case 55
                Slot_13.BackgroundImage = My.Resources.num_55
                Storage.Slot13 = 55
            Case 56
                Slot_13.BackgroundImage = My.Resources.num_56
                Storage.Slot13 = 56
            Case 57
                Slot_13.BackgroundImage = My.Resources.num_57
                Storage.Slot13 = 57
            Case 58
                Slot_13.BackgroundImage = My.Resources.num_58
                Storage.Slot13 = 58
            Case 59
                Slot_13.BackgroundImage = My.Resources.num_59
                Storage.Slot13 = 59
            Case 60
                Slot_13.BackgroundImage = My.Resources.num_60
                ' Values 1 to 99 load 99 different resources, one per value. Unlike 101 and 102,
                ' no two numbered values share a picture, so the box alone identifies any value in
                ' this range.
                Storage.Slot13 = 60
            Case 61
                Slot_13.BackgroundImage = My.Resources.num_61
                Storage.Slot13 = 61
            Case 62
                Slot_13.BackgroundImage = My.Resources.num_62
                Storage.Slot13 = 62
            Case 63
                Slot_13.BackgroundImage = My.Resources.num_63
                Storage.Slot13 = 63
            Case 64
                Slot_13.BackgroundImage = My.Resources.num_64
                Storage.Slot13 = 64
            Case 65
                Slot_13.BackgroundImage = My.Resources.num_65
                Storage.Slot13 = 65
            Case 66
                Slot_13.BackgroundImage = My.Resources.num_66
                Storage.Slot13 = 66
            Case 67
                Slot_13.BackgroundImage = My.Resources.num_67
                Storage.Slot13 = 67
            Case 68
                Slot_13.BackgroundImage = My.Resources.num_68
                Storage.Slot13 = 68
            Case 69
                Slot_13.BackgroundImage = My.Resources.num_69
                Storage.Slot13 = 69
            Case 70
                Slot_13.BackgroundImage = My.Resources.num_70
                Storage.Slot13 = 70
            Case 71
                Slot_13.BackgroundImage = My.Resources.num_71
                Storage.Slot13 = 71
            Case 72
                Slot_13.BackgroundImage = My.Resources.num_72
                Storage.Slot13 = 72
            Case 73
                Slot_13.BackgroundImage = My.Resources.num_73
                Storage.Slot13 = 73
            Case 74
                Slot_13.BackgroundImage = My.Resources.num_74
                Storage.Slot13 = 74
            ' In every numbered branch, the Case value, the num_ suffix and the number written
            ' back must all agree. Nothing in the method checks them against each other, so a
            ' branch where they differ would show or store that different number without any
            ' error.
            Case 75
                Slot_13.BackgroundImage = My.Resources.num_75
                Storage.Slot13 = 75
            Case 76
                Slot_13.BackgroundImage = My.Resources.num_76
                Storage.Slot13 = 76
            Case 77
                Slot_13.BackgroundImage = My.Resources.num_77
                Storage.Slot13 = 77
            Case 78
                Slot_13.BackgroundImage = My.Resources.num_78
                Storage.Slot13 = 78
            Case 79
                Slot_13.BackgroundImage = My.Resources.num_79
                Storage.Slot13 = 79
            Case 80
                Slot_13.BackgroundImage = My.Resources.num_80
                Storage.Slot13 = 80
            Case 81
                Slot_13.BackgroundImage = My.Resources.num_81
                Storage.Slot13 = 81
            Case 82
                Slot_13.BackgroundImage = My.Resources.num_82
                Storage.Slot13 = 82
            Case 83
                Slot_13.BackgroundImage = My.Resources.num_83
                Storage.Slot13 = 83
            ' The num_ pictures are read through My.Resources, whose properties are named after
            ' the project's resources. Renaming a resource therefore changes the property name,
            ' and each reference here must be renamed with it.
            Case 84
                Slot_13.BackgroundImage = My.Resources.num_84
                Storage.Slot13 = 84
            Case 85
                Slot_13.BackgroundImage = My.Resources.num_85
                Storage.Slot13 = 85
            Case 86
                Slot_13.BackgroundImage = My.Resources.num_86
                Storage.Slot13 = 86
            Case 87
                Slot_13.BackgroundImage = My.Resources.num_87
                Storage.Slot13 = 87
            Case 88
                Slot_13.BackgroundImage = My.Resources.num_88
                Storage.Slot13 = 88
            Case 89
                Slot_13.BackgroundImage = My.Resources.num_89
                Storage.Slot13 = 89
            Case 90
                Slot_13.BackgroundImage = My.Resources.num_90
                Storage.Slot13 = 90
            Case 91
                Slot_13.BackgroundImage = My.Resources.num_91
                Storage.Slot13 = 91
            Case 92
                Slot_13.BackgroundImage = My.Resources.num_92
                Storage.Slot13 = 92
            Case 93
                Slot_13.BackgroundImage = My.Resources.num_93
                Storage.Slot13 = 93
            Case 94
                Slot_13.BackgroundImage = My.Resources.num_94
                Storage.Slot13 = 94
            Case 95
                Slot_13.BackgroundImage = My.Resources.num_95
                Storage.Slot13 = 95
            Case 96
                Slot_13.BackgroundImage = My.Resources.num_96
                Storage.Slot13 = 96
            Case 97
                Slot_13.BackgroundImage = My.Resources.num_97
                Storage.Slot13 = 97
            Case 98
                Slot_13.BackgroundImage = My.Resources.num_98
                Storage.Slot13 = 98
            ' Traced for 99: num_99 is loaded and Slot13 stays 99. Value 99 is the highest with
            ' its own num_ resource, so the numbered pictures only need two-digit suffixes from 01
            ' to 99.
            Case 99
                Slot_13.BackgroundImage = My.Resources.num_99
                Storage.Slot13 = 99
            ' From 100 up the cell shows special boxes instead of numbers. Only these cases change
            ' any flag in Storage.
            Case 100
                ' Money_Box2 is loaded by this case alone. If Slot_13 shows it, then Slot13 was
                ' 100 on the most recent call that matched a case, even if a later call with an
                ' unmatched value has run since.
                Slot_13.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot13 = 100
                ' The flag is only ever set to True here and nothing in this method clears it. It
                ' stays on after Slot13 moves away from 100 until other code resets it. Calling
                ' the method again with 100 leaves it True.
                Storage.s13SpecialAction1 = True
            ' 101 shows the star box and turns on the second special action for this cell. The
            ' first special action is left as it was.
            Case 101
                ' Traced for 101: the value passes every numbered Case and Case 100, then matches
                ' here. It loads Star_Box, keeps Slot13 at 101 and raises the second flag.
                Slot_13.BackgroundImage = My.Resources.Star_Box
                Storage.Slot13 = 101
                ' Setting s13SpecialAction2 does not touch s13SpecialAction1. A call with 100
                ' followed by a call with 101 leaves both flags True, while Slot_13 shows only the
                ' Star_Box from the later call.
                Storage.s13SpecialAction2 = True
            ' 102 shows the same Star_Box picture as 101, so the two values look identical on
            ' screen. They set the same flag, and only Storage.Slot13 tells them apart.
            Case 102
                ' A call with 102 right after a call with 101 sets s13SpecialAction2 to True a
                ' second time and reloads the same picture. The only state that changes is the
                ' number in Storage.Slot13.
                Slot_13.BackgroundImage = My.Resources.Star_Box
                Storage.Slot13 = 102
                ' This is the last branch. After it, control reaches End Select and the method
                ' ends without a return value, so callers learn the outcome only from Slot_13 and
                ' the Storage fields.
                Storage.s13SpecialAction2 = True
        End Select
    End Sub
End Class
