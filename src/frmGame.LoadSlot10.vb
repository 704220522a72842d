Imports System.Media
Imports WMPLib
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Slots"

    ''' <summary>
    ''' Shows the picture for the value stored in Storage.Slot10. Values 1 to 99 show num_01 to
    ''' num_99, 100 shows the money tile, and 101 and 102 show the star tile. Any other value,
    ''' including 0 or a negative number, matches no Case. In that case the picture and every flag
    ''' keep their previous state. Flags are only ever set to True here, never cleared. Calling this
    ''' again with the same value gives the same result.
    ''' </summary>
    Sub LoadSlot10()
        'Loads the specific picture based on the slot location marker in the Storage

        Select Case Storage.Slot10

            ' Each case writes back the number it just matched, so Storage.Slot10 holds the same
            ' value after the call as before it. To change the tile, store a new value first and
            ' then call this method.
            Case 1
                ' Resource names are padded to two digits, so value 7 maps to num_07 and 10 maps
                ' to num_10. Any new or edited case must use the padded name, because num_7 would
                ' refer to a different resource.
                Slot_10.BackgroundImage = My.Resources.num_01
                ' Case 1 sets the pattern every case keeps: the picture goes on the Slot_10
                ' control first, then the value is stored. LoadSlot11 keeps the same
                ' value-to-picture table and order for the Slot_11 control and its s11 flags, so a
                ' tile added or changed here should be mirrored there or cells 10 and 11 will draw
                ' the same value differently.
                Storage.Slot10 = 1

            ' Select Case reads Storage.Slot10 once, before any case runs, so writing the value
            ' back inside a case cannot trigger a second match. Only the first matching case runs,
            ' and then control goes straight to End Select.
            Case 2
                Slot_10.BackgroundImage = My.Resources.num_02
                Storage.Slot10 = 2
            Case 3
                Slot_10.BackgroundImage = My.Resources.num_03
                Storage.Slot10 = 3
            Case 4
                Slot_10.BackgroundImage = My.Resources.num_04
                Storage.Slot10 = 4
            Case 5
                Slot_10.BackgroundImage = My.Resources.num_05
                Storage.Slot10 = 5
            Case 6
                Slot_10.BackgroundImage = My.Resources.num_06
                Storage.Slot10 = 6
            Case 7
                Slot_10.BackgroundImage = My.Resources.num_07
                Storage.Slot10 = 7
            Case 8
                Slot_10.BackgroundImage = My.Resources.num_08
                Storage.Slot10 = 8
            Case 9
                Slot_10.BackgroundImage = My.Resources.num_09
                Storage.Slot10 = 9
            ' Every case in the Select is a single distinct constant, so their order has no
            ' effect. A range case such as Case 1 To 20 placed above these would take over all of
            ' its values and hide the single cases below it.
            Case 10
                Slot_10.BackgroundImage = My.Resources.num_10
                Storage.Slot10 = 10

            Case 11
                Slot_10.BackgroundImage = My.Resources.num_11
                Storage.Slot10 = 11
            Case 12
                Slot_10.BackgroundImage = My.Resources.num_12
                Storage.Slot10 = 12
            Case 13
                Slot_10.BackgroundImage = My.Resources.num_13
                Storage.Slot10 = 13
            Case 14
                Slot_10.BackgroundImage = My.Resources.num_14
                Storage.Slot10 = 14
            Case 15
                Slot_10.BackgroundImage = My.Resources.num_15
                Storage.Slot10 = 15
            Case 16
                Slot_10.BackgroundImage = My.Resources.num_16
                Storage.Slot10 = 16
            Case 17
                Slot_10.BackgroundImage = My.Resources.num_17
                Storage.Slot10 = 17
            Case 18
                Slot_10.BackgroundImage = My.Resources.num_18
                Storage.Slot10 = 18
            Case 19
                Slot_10.BackgroundImage = My.Resources.num_19
                Storage.Slot10 = 19
            Case 20
                Slot_10.BackgroundImage = My.Resources.num_20
                Storage.Slot10 = 20

            Case 21
                Slot_10.BackgroundImage = My.Resources.num_21
                Storage.Slot10 = 21
            Case 22
                Slot_10.BackgroundImage = My.Resources.num_22
                Storage.Slot10 = 22
            Case 23
                Slot_10.BackgroundImage = My.Resources.num_23
                Storage.Slot10 = 23
            Case 24
                Slot_10.BackgroundImage = My.Resources.num_24
                Storage.Slot10 = 24
            Case 25
                Slot_10.BackgroundImage = My.Resources.num_25
                Storage.Slot10 = 25
            Case 26
                Slot_10.BackgroundImage = My.Resources.num_26
                Storage.Slot10 = 26
            Case 27
                Slot_10.BackgroundImage = My.Resources.num_27
                Storage.Slot10 = 27
            Case 28
                Slot_10.BackgroundImage = My.Resources.num_28
                Storage.Slot10 = 28
            Case 29
                Slot_10.BackgroundImage = My.Resources.num_29
                Storage.Slot10 = 29
            Case 30
                Slot_10.BackgroundImage = My.Resources.num_30
                Storage.Slot10 = 30

            ' No case body exits early or falls through, so a call does at most one picture change
            ' and at most one flag change.
            Case 31
                Slot_10.BackgroundImage = My.Resources.num_31
                Storage.Slot10 = 31
            Case 32
                Slot_10.BackgroundImage = My.Resources.num_32
                Storage.Slot10 = 32
            Case 33
                Slot_10.BackgroundImage = My.Resources.num_33
                Storage.Slot10 = 33
            Case 34
                Slot_10.BackgroundImage = My.Resources.num_34
                Storage.Slot10 = 34
            Case 35
                Slot_10.BackgroundImage = My.Resources.num_35
                Storage.Slot10 = 35
            Case 36
                Slot_10.BackgroundImage = My.Resources.num_36
                Storage.Slot10 = 36
            Case 37
                Slot_10.BackgroundImage = My.Resources.num_37
                Storage.Slot10 = 37
            Case 38
                Slot_10.BackgroundImage = My.Resources.num_38
                Storage.Slot10 = 38
            Case 39
                Slot_10.BackgroundImage = My.Resources.num_39
                Storage.Slot10 = 39
            Case 40
                Slot_10.BackgroundImage = My.Resources.num_40
                Storage.Slot10 = 40

            Case 41
                Slot_10.BackgroundImage = My.Resources.num_41
                Storage.Slot10 = 41

            Case 42
                Slot_10.BackgroundImage = My.Resources.num_42
                Storage.Slot10 = 42
            Case 43
                Slot_10.BackgroundImage = My.Resources.num_43
                Storage.Slot10 = 43
            Case 44
                Slot_10.BackgroundImage = My.Resources.num_44
                Storage.Slot10 = 44
            Case 45
                Slot_10.BackgroundImage = My.Resources.num_45
                Storage.Slot10 = 45
            Case 46
                Slot_10.BackgroundImage = My.Resources.num_46
                Storage.Slot10 = 46
            Case 47
                Slot_10.BackgroundImage = My.Resources.num_47
                Storage.Slot10 = 47
            Case 48
                Slot_10.BackgroundImage = My.Resources.num_48
                Storage.Slot10 = 48
            Case 49
                Slot_10.BackgroundImage = My.Resources.num_49
                Storage.Slot10 = 49
            Case 50
                Slot_10.BackgroundImage = My.Resources.num_50
                Storage.Slot10 = 50


            Case 51
                Slot_10.BackgroundImage = My.Resources.num_51
                Storage.Slot10 = 51
            Case 52
                Slot_10.BackgroundImage = My.Resources.num_52
                Storage.Slot10 = 52
            Case 53
                Slot_10.BackgroundImage = My.Resources.num_53
                Storage.Slot10 = 53
            Case 54
                Slot_10.BackgroundImage = My.Resources.num_54
                Storage.Slot10 = 54
            ' Worked example: with Storage.Slot10 = 55 the Select skips Cases 1 to 54 and runs
            ' this case. It puts num_55 on Slot_10 and stores 55 again, so the value is unchanged,
            ' and neither special flag is touched.
            Case 55
                Slot_10.BackgroundImage = My.Resources.num_55
                Storage.Slot10 = 55
            Case 56
                Slot_10.BackgroundImage = My.Resources.num_56
                Storage.Slot10 = 56
            Case 57
                Slot_10.BackgroundImage = My.Resources.num_57
                Storage.Slot10 = 57
            Case 58
                Slot_10.BackgroundImage = My.Resources.num_58
                Storage.Slot10 = 58
            Case 59
                Slot_10.BackgroundImage = My.Resources.num_59
                Storage.Slot10 = 59
            Case 60
                Slot_10.BackgroundImage = My.Resources.num_60
                Storage.Slot10 = 60

            Case 61
                Slot_10.BackgroundImage = My.Resources.num_61
                Storage.Slot10 = 61
            Case 62
                Slot_10.BackgroundImage = My.Resources.num_62
                Storage.Slot10 = 62
            Case 63
                Slot_10.BackgroundImage = My.Resources.num_63
                Storage.Slot10 = 63
            Case 64
                Slot_10.BackgroundImage = My.Resources.num_64
                Storage.Slot10 = 64
            Case 65
                Slot_10.BackgroundImage = My.Resources.num_65
                Storage.Slot10 = 65
            Case 66
                Slot_10.BackgroundImage = My.Resources.num_66
                Storage.Slot10 = 66
            Case 67
                Slot_10.BackgroundImage = My.Resources.num_67
                Storage.Slot10 = 67
            Case 68
                Slot_10.BackgroundImage = My.Resources.num_68
                Storage.Slot10 = 68
            Case 69
                Slot_10.BackgroundImage = My.Resources.num_69
                Storage.Slot10 = 69
            Case 70
                Slot_10.BackgroundImage = My.Resources.num_70
                Storage.Slot10 = 70

            Case 71
                Slot_10.BackgroundImage = My.Resources.num_71
                Storage.Slot10 = 71
            Case 72
                Slot_10.BackgroundImage = My.Resources.num_72
                Storage.Slot10 = 72
            Case 73
                Slot_10.BackgroundImage = My.Resources.num_73
                Storage.Slot10 = 73
            Case 74
                Slot_10.BackgroundImage = My.Resources.num_74
                Storage.Slot10 = 74
            Case 75
                Slot_10.BackgroundImage = My.Resources.num_75
                Storage.Slot10 = 75
            Case 76
                Slot_10.BackgroundImage = My.Resources.num_76
                Storage.Slot10 = 76
            Case 77
                Slot_10.BackgroundImage = My.Resources.num_77
                Storage.Slot10 = 77
            Case 78
                Slot_10.BackgroundImage = My.Resources.num_78
                Storage.Slot10 = 78
            Case 79
                Slot_10.BackgroundImage = My.Resources.num_79
                Storage.Slot10 = 79
            Case 80
                Slot_10.BackgroundImage = My.Resources.num_80
                Storage.Slot10 = 80

            Case 81
                Slot_10.BackgroundImage = My.Resources.num_81
                Storage.Slot10 = 81
            Case 82
                Slot_10.BackgroundImage = My.Resources.num_82
                Storage.Slot10 = 82
            Case 83
                Slot_10.BackgroundImage = My.Resources.num_83
                Storage.Slot10 = 83
            Case 84
                Slot_10.BackgroundImage = My.Resources.num_84
                Storage.Slot10 = 84
            Case 85
                Slot_10.BackgroundImage = My.Resources.num_85
                Storage.Slot10 = 85
            Case 86
                Slot_10.BackgroundImage = My.Resources.num_86
                Storage.Slot10 = 86
            Case 87
                Slot_10.BackgroundImage = My.Resources.num_87
                Storage.Slot10 = 87
            Case 88
                Slot_10.BackgroundImage = My.Resources.num_88
                Storage.Slot10 = 88
            Case 89
                Slot_10.BackgroundImage = My.Resources.num_89
                Storage.Slot10 = 89
            Case 90
                Slot_10.BackgroundImage = My.Resources.num_90
                Storage.Slot10 = 90

            Case 91
                Slot_10.BackgroundImage = My.Resources.num_91
                Storage.Slot10 = 91
            Case 92
                Slot_10.BackgroundImage = My.Resources.num_92
                Storage.Slot10 = 92
            Case 93
                Slot_10.BackgroundImage = My.Resources.num_93
                Storage.Slot10 = 93
            Case 94
                Slot_10.BackgroundImage = My.Resources.num_94
                Storage.Slot10 = 94
            Case 95
                Slot_10.BackgroundImage = My.Resources.num_95
                Storage.Slot10 = 95
            Case 96
                Slot_10.BackgroundImage = My.Resources.num_96
                Storage.Slot10 = 96
            Case 97
                Slot_10.BackgroundImage = My.Resources.num_97
                Storage.Slot10 = 97
            Case 98
                Slot_10.BackgroundImage = My.Resources.num_98
                Storage.Slot10 = 98
            ' 99 is the top of the number range. A value such as 103 matches nothing from here
            ' down, so the cell keeps whatever picture it already had. That can be a tile left
            ' over from an earlier value, so the screen and Storage.Slot10 can disagree until a
            ' known value is stored and this method runs again.
            Case 99
                Slot_10.BackgroundImage = My.Resources.num_99
                Storage.Slot10 = 99
            ' Values above 99 are special tiles rather than numbers. 100 shows the money picture
            ' and also sets s10SpecialAction1 to True.
            Case 100
                ' Money_Box2 falls outside the num_ naming, so renaming the number resources
                ' leaves this case alone. Only the three special cases write a flag, and each does
                ' so after the picture and value are set.
                Slot_10.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot10 = 100
                ' Because the flag is only raised, changing Storage.Slot10 from 100 to, say, 12
                ' and calling again draws num_12 but leaves s10SpecialAction1 True. It stays True
                ' until code outside this method clears it.
                Storage.s10SpecialAction1 = True
            ' 101 shows the star picture and also sets s10SpecialAction2 to True.
            Case 101
                ' Going from 100 to 101 keeps s10SpecialAction1 True from the earlier call and now
                ' raises s10SpecialAction2 as well. Both flags can then be True at once, even
                ' though the cell shows only the star.
                Slot_10.BackgroundImage = My.Resources.Star_Box
                Storage.Slot10 = 101
                Storage.s10SpecialAction2 = True

            ' 102 uses the same Star_Box picture as 101, and sets the same flag, so on the board
            ' the two values look identical. Only Storage.Slot10 tells them apart.
            Case 102
                ' Case 102 never touches s10SpecialAction1, just as 101 doesn't. Code that reads
                ' only the flags sees 101 and 102 as the same event, so anything meant to react to
                ' 102 on its own has to test Storage.Slot10 instead.
                Slot_10.BackgroundImage = My.Resources.Star_Box
                Storage.Slot10 = 102
                ' Storing 102 or 101 over and over gives the same result, because the flag is
                ' already True after the first call. Repeated loads raise no new state and never
                ' lower the flag.
                Storage.s10SpecialAction2 = True

        End Select

    End Sub

#End Region

End Class
