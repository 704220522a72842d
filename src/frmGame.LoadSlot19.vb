Partial Public Class frmGame
    Inherits Form

    ''' <summary>
    ''' Redraws board square 19 from the value saved in Storage.Slot19. Each branch sets the image
    ''' from scratch and stores back the value it matched, so calling this again with an unchanged
    ''' value gives the same picture. The only other effect is re-raising the same bonus flag.
    ''' </summary>
    Public Sub LoadSlot19()
        ' Only values 1 to 102 are handled. Zero, negatives and anything above 102 match no Case,
        ' so the square keeps whatever image it had before and no flag changes. Storage and
        ' Slot_19 must both be set before this runs, or the first access throws a
        ' NullReferenceException.
        Select Case Storage.Slot19
            ' Tiles 1 to 99 map to resources named num_ followed by the value padded to two
            ' digits. For example, 7 loads num_07 and 42 loads num_42. Adding a tile value needs
            ' both a resource with that name and its own Case here, because nothing builds the
            ' name from the number.
            Case 1
                ' Storage.Slot19 is read at call time, not passed in, so the new value must be
                ' stored before LoadSlot19 is called. Calling first redraws the old value. Select
                ' Case evaluates the field once, so the write-back on the next line cannot make
                ' another branch run.
                Slot_19.BackgroundImage = My.Resources.num_01
                Storage.Slot19 = 1
            ' Visual Basic does not fall through between cases, so each branch stops at the next
            ' Case line. A branch can be changed without affecting the values on either side.
            Case 2
                Slot_19.BackgroundImage = My.Resources.num_02
                Storage.Slot19 = 2
            Case 3
                Slot_19.BackgroundImage = My.Resources.num_03
                Storage.Slot19 = 3
            Case 4
                Slot_19.BackgroundImage = My.Resources.num_04
                ' Only BackgroundImage changes on Slot_19, and the control's layout, size and
                ' visibility are left as they are. How the picture fits the square depends on
                ' settings made on the control elsewhere.
                Storage.Slot19 = 4
            Case 5
                Slot_19.BackgroundImage = My.Resources.num_05
                Storage.Slot19 = 5
            Case 6
                Slot_19.BackgroundImage = My.Resources.num_06
                Storage.Slot19 = 6
            Case 7
                Slot_19.BackgroundImage = My.Resources.num_07
                Storage.Slot19 = 7
            Case 8
                Slot_19.BackgroundImage = My.Resources.num_08
                Storage.Slot19 = 8
            ' 9 maps to num_09, the last padded name. 10 maps to num_10, the first whose suffix is
            ' the value written as it is.
            Case 9
                Slot_19.BackgroundImage = My.Resources.num_09
                Storage.Slot19 = 9
            Case 10
                Slot_19.BackgroundImage = My.Resources.num_10
                Storage.Slot19 = 10
            Case 11
                Slot_19.BackgroundImage = My.Resources.num_11
                Storage.Slot19 = 11
            Case 12
                Slot_19.BackgroundImage = My.Resources.num_12
                Storage.Slot19 = 12
            Case 13
                Slot_19.BackgroundImage = My.Resources.num_13
                Storage.Slot19 = 13
            Case 14
                Slot_19.BackgroundImage = My.Resources.num_14
                Storage.Slot19 = 14
            Case 15
                Slot_19.BackgroundImage = My.Resources.num_15
                Storage.Slot19 = 15
            Case 16
                Slot_19.BackgroundImage = My.Resources.num_16
                Storage.Slot19 = 16
            Case 17
                Slot_19.BackgroundImage = My.Resources.num_17
                Storage.Slot19 = 17
            Case 18
                Slot_19.BackgroundImage = My.Resources.num_18
                Storage.Slot19 = 18
            Case 19
                Slot_19.BackgroundImage = My.Resources.num_19
                Storage.Slot19 = 19
            Case 20
                Slot_19.BackgroundImage = My.Resources.num_20
                Storage.Slot19 = 20
            Case 21
                Slot_19.BackgroundImage = My.Resources.num_21
                Storage.Slot19 = 21
            Case 22
                Slot_19.BackgroundImage = My.Resources.num_22
                Storage.Slot19 = 22
            Case 23
                Slot_19.BackgroundImage = My.Resources.num_23
                Storage.Slot19 = 23
            Case 24
                Slot_19.BackgroundImage = My.Resources.num_24
                Storage.Slot19 = 24
            Case 25
                Slot_19.BackgroundImage = My.Resources.num_25
                Storage.Slot19 = 25
            Case 26
                Slot_19.BackgroundImage = My.Resources.num_26
                Storage.Slot19 = 26
            Case 27
                Slot_19.BackgroundImage = My.Resources.num_27
                Storage.Slot19 = 27
            Case 28
                Slot_19.BackgroundImage = My.Resources.num_28
                Storage.Slot19 = 28
            Case 29
                Slot_19.BackgroundImage = My.Resources.num_29
                Storage.Slot19 = 29
            Case 30
                Slot_19.BackgroundImage = My.Resources.num_30
                Storage.Slot19 = 30
            Case 31
                Slot_19.BackgroundImage = My.Resources.num_31
                Storage.Slot19 = 31
            Case 32
                Slot_19.BackgroundImage = My.Resources.num_32
                Storage.Slot19 = 32
            Case 33
                Slot_19.BackgroundImage = My.Resources.num_33
                Storage.Slot19 = 33
            Case 34
                Slot_19.BackgroundImage = My.Resources.num_34
                Storage.Slot19 = 34
            Case 35
                Slot_19.BackgroundImage = My.Resources.num_35
                Storage.Slot19 = 35
            Case 36
                Slot_19.BackgroundImage = My.Resources.num_36
                Storage.Slot19 = 36
            Case 37
                Slot_19.BackgroundImage = My.Resources.num_37
                Storage.Slot19 = 37
            Case 38
                Slot_19.BackgroundImage = My.Resources.num_38
                Storage.Slot19 = 38
            Case 39
                Slot_19.BackgroundImage = My.Resources.num_39
                Storage.Slot19 = 39
            Case 40
                Slot_19.BackgroundImage = My.Resources.num_40
                Storage.Slot19 = 40
            Case 41
                Slot_19.BackgroundImage = My.Resources.num_41
                Storage.Slot19 = 41
            ' Tracing 42: it matches here, the square shows num_42, Storage.Slot19 stays 42, and
            ' neither s19 flag is written. Each value from 1 to 99 behaves the same way, each with
            ' its own picture.
            Case 42
                Slot_19.BackgroundImage = My.Resources.num_42
                Storage.Slot19 = 42
            Case 43
                Slot_19.BackgroundImage = My.Resources.num_43
                Storage.Slot19 = 43
            Case 44
                Slot_19.BackgroundImage = My.Resources.num_44
                Storage.Slot19 = 44
            Case 45
                Slot_19.BackgroundImage = My.Resources.num_45
                Storage.Slot19 = 45
            Case 46
                Slot_19.BackgroundImage = My.Resources.num_46
                Storage.Slot19 = 46
            Case 47
                Slot_19.BackgroundImage = My.Resources.num_47
                Storage.Slot19 = 47
            Case 48
                Slot_19.BackgroundImage = My.Resources.num_48
                Storage.Slot19 = 48
            Case 49
                Slot_19.BackgroundImage = My.Resources.num_49
                Storage.Slot19 = 49
            ' LoadSlot17 and LoadSlot18 use the same resource for each number, so 50 shows num_50
            ' on squares 17, 18 and 19 alike. A picture changed here alone would make that value
            ' look different on square 19 than on the other squares.
            Case 50
                Slot_19.BackgroundImage = My.Resources.num_50
                Storage.Slot19 = 50
            Case 51
                Slot_19.BackgroundImage = My.Resources.num_51
                Storage.Slot19 = 51
            Case 52
                Slot_19.BackgroundImage = My.Resources.num_52
                Storage.Slot19 = 52
            Case 53
                Slot_19.BackgroundImage = My.Resources.num_53
                Storage.Slot19 = 53
            Case 54
                Slot_19.BackgroundImage = My.Resources.num_54
                Storage.Slot19 = 54
            Case 55
                Slot_19.BackgroundImage = My.Resources.num_55
                Storage.Slot19 = 55
            Case 56
                Slot_19.BackgroundImage = My.Resources.num_56
                Storage.Slot19 = 56
            Case 57
                Slot_19.BackgroundImage = My.Resources.num_57
                Storage.Slot19 = 57
            Case 58
                Slot_19.BackgroundImage = My.Resources.num_58
                Storage.Slot19 = 58
            Case 59
                Slot_19.BackgroundImage = My.Resources.num_59
                Storage.Slot19 = 59
            Case 60
                Slot_19.BackgroundImage = My.Resources.num_60
                Storage.Slot19 = 60
            Case 61
                Slot_19.BackgroundImage = My.Resources.num_61
                Storage.Slot19 = 61
            Case 62
                Slot_19.BackgroundImage = My.Resources.num_62
                Storage.Slot19 = 62
            Case 63
                Slot_19.BackgroundImage = My.Resources.num_63
                Storage.Slot19 = 63
            Case 64
                Slot_19.BackgroundImage = My.Resources.num_64
                Storage.Slot19 = 64
            Case 65
                Slot_19.BackgroundImage = My.Resources.num_65
                Storage.Slot19 = 65
            Case 66
                Slot_19.BackgroundImage = My.Resources.num_66
                Storage.Slot19 = 66
            Case 67
                Slot_19.BackgroundImage = My.Resources.num_67
                Storage.Slot19 = 67
            Case 68
                Slot_19.BackgroundImage = My.Resources.num_68
                Storage.Slot19 = 68
            Case 69
                Slot_19.BackgroundImage = My.Resources.num_69
                Storage.Slot19 = 69
            Case 70
                Slot_19.BackgroundImage = My.Resources.num_70
                Storage.Slot19 = 70
            Case 71
                Slot_19.BackgroundImage = My.Resources.num_71
                Storage.Slot19 = 71
            Case 72
                Slot_19.BackgroundImage = My.Resources.num_72
                Storage.Slot19 = 72
            Case 73
                Slot_19.BackgroundImage = My.Resources.num_73
                Storage.Slot19 = 73
            Case 74
                Slot_19.BackgroundImage = My.Resources.num_74
                Storage.Slot19 = 74
            Case 75
                Slot_19.BackgroundImage = My.Resources.num_75
                Storage.Slot19 = 75
            Case 76
                Slot_19.BackgroundImage = My.Resources.num_76
                Storage.Slot19 = 76
            Case 77
                Slot_19.BackgroundImage = My.Resources.num_77
                Storage.Slot19 = 77
            Case 78
                Slot_19.BackgroundImage = My.Resources.num_78
                Storage.Slot19 = 78
            Case 79
                Slot_19.BackgroundImage = My.Resources.num_79
                Storage.Slot19 = 79
            Case 80
                Slot_19.BackgroundImage = My.Resources.num_80
                Storage.Slot19 = 80
            Case 81
                Slot_19.BackgroundImage = My.Resources.num_81
                Storage.Slot19 = 81
            Case 82
                Slot_19.BackgroundImage = My.Resources.num_82
                Storage.Slot19 = 82
            Case 83
                Slot_19.BackgroundImage = My.Resources.num_83
                Storage.Slot19 = 83
            Case 84
                Slot_19.BackgroundImage = My.Resources.num_84
                Storage.Slot19 = 84
            Case 85
                Slot_19.BackgroundImage = My.Resources.num_85
                Storage.Slot19 = 85
            Case 86
                Slot_19.BackgroundImage = My.Resources.num_86
                Storage.Slot19 = 86
            Case 87
                Slot_19.BackgroundImage = My.Resources.num_87
                Storage.Slot19 = 87
            Case 88
                Slot_19.BackgroundImage = My.Resources.num_88
                Storage.Slot19 = 88
            Case 89
                Slot_19.BackgroundImage = My.Resources.num_89
                Storage.Slot19 = 89
            Case 90
                Slot_19.BackgroundImage = My.Resources.num_90
                Storage.Slot19 = 90
            Case 91
                Slot_19.BackgroundImage = My.Resources.num_91
                Storage.Slot19 = 91
            Case 92
                Slot_19.BackgroundImage = My.Resources.num_92
                Storage.Slot19 = 92
            Case 93
                Slot_19.BackgroundImage = My.Resources.num_93
                Storage.Slot19 = 93
            Case 94
                Slot_19.BackgroundImage = My.Resources.num_94
                Storage.Slot19 = 94
            Case 95
                Slot_19.BackgroundImage = My.Resources.num_95
                Storage.Slot19 = 95
            Case 96
                Slot_19.BackgroundImage = My.Resources.num_96
                Storage.Slot19 = 96
            Case 97
                Slot_19.BackgroundImage = My.Resources.num_97
                Storage.Slot19 = 97
            Case 98
                Slot_19.BackgroundImage = My.Resources.num_98
                Storage.Slot19 = 98
            ' 99 is the highest numbered tile. From 100 the square shows a box picture instead of
            ' a number, and the branch writes a flag as well as the value.
            Case 99
                Slot_19.BackgroundImage = My.Resources.num_99
                Storage.Slot19 = 99
            ' Values from 100 up are bonus boxes, not numbered tiles, and each one also raises a
            ' flag in Storage. This method only ever sets those flags to True and never clears
            ' them. A flag therefore stays raised even after the square is reloaded with a plain
            ' number.
            Case 100
                ' Money_Box2 appears only for value 100. It is the one case that raises
                ' s19SpecialAction1.
                Slot_19.BackgroundImage = My.Resources.Money_Box2
                ' If the picture assignment above throws, the rest of the branch is skipped, so
                ' s19SpecialAction1 is raised only after Money_Box2 is on the square.
                Storage.Slot19 = 100
                ' Square 19 has its own flags. This method writes only s19SpecialAction1 and
                ' s19SpecialAction2, so a 100 here leaves the s17 and s18 flags as they were.
                Storage.s19SpecialAction1 = True
            ' Values 101 and 102 both draw Star_Box, so the picture alone cannot tell them apart.
            ' Only the value in Storage.Slot19, not the flag that was raised, shows which one the
            ' square holds.
            Case 101
                ' Star_Box is shared by 101 and 102 but never by 100, so the picture does show
                ' which flag the last special value raised. Money_Box2 goes with
                ' s19SpecialAction1, and Star_Box goes with s19SpecialAction2.
                Slot_19.BackgroundImage = My.Resources.Star_Box
                Storage.Slot19 = 101
                ' Writing True to s19SpecialAction2 when it is already True changes nothing, so
                ' loading 101 followed by 102 leaves the flag as either one alone would.
                Storage.s19SpecialAction2 = True
            ' 102 is the last case, and there is no Case Else, so the Select Case ends here and
            ' the method returns without a result. Callers read Storage and the square to see the
            ' outcome.
            Case 102
                Slot_19.BackgroundImage = My.Resources.Star_Box
                Storage.Slot19 = 102
                Storage.s19SpecialAction2 = True
        End Select

    End Sub

End Class
