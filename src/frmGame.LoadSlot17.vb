Imports WMPLib
Imports System.Media
Partial Public Class frmGame


#Region "Load Pictures"
    ''' <summary>
    ''' Shows the picture for board square 17 from Storage.Slot17. Values 1 to 99 pick the numbered
    ''' tile num_NN, with single digits padded by a zero, so 7 gives num_07 and 42 gives num_42.
    ''' Values 100 to 102 show a special tile and raise a special-action flag. Any other value
    ''' matches no case, including 0, negatives and anything above 102. In that case the picture
    ''' stays as it was and no flag changes.
    ''' </summary>
    Sub LoadSlot17()
        ' Each case writes back the value it just matched, so Storage.Slot17 holds the same number
        ' after the call as before. Only the picture and the special-action flags change.
        Select Case Storage.Slot17
            ' Every value needs its own case and its own picture resource. A value added to the
            ' game without a case here falls through silently, and the square keeps whatever
            ' picture it showed before.
            Case 1
                ' LoadSlot17 has no access modifier, and a Sub declared in a class without one is
                ' Public in Visual Basic, so other code can call it just as it calls LoadSlot18.
                ' The method reads Storage.Slot17 at the moment of the call instead of taking a
                ' parameter. A caller therefore has to store the new value first and call this
                ' method afterwards. Calling it before the store redraws the value the square held
                ' before. Value 1 is the lowest value with a branch, so a square reset to 0 keeps
                ' its last tile instead of going blank.
                Slot_17.BackgroundImage = My.Resources.num_01
                ' Select Case evaluates Storage.Slot17 once, before any branch runs. This write to
                ' the same field inside a branch cannot cause a second branch to run, even if a
                ' different number were written here.
                Storage.Slot17 = 1
            Case 2
                Slot_17.BackgroundImage = My.Resources.num_02
                Storage.Slot17 = 2
            Case 3
                Slot_17.BackgroundImage = My.Resources.num_03
                Storage.Slot17 = 3
            Case 4
                Slot_17.BackgroundImage = My.Resources.num_04
                Storage.Slot17 = 4
            Case 5
                Slot_17.BackgroundImage = My.Resources.num_05
                Storage.Slot17 = 5
            Case 6
                Slot_17.BackgroundImage = My.Resources.num_06
                Storage.Slot17 = 6
            Case 7
                Slot_17.BackgroundImage = My.Resources.num_07
                Storage.Slot17 = 7
            Case 8
                Slot_17.BackgroundImage = My.Resources.num_08
                Storage.Slot17 = 8
            ' 9 is the last value whose resource name needs the padding zero: 9 maps to num_09.
            ' From 10 upward the value already has two digits, so the suffix of the name and the
            ' value are written with the same digits.
            Case 9
                Slot_17.BackgroundImage = My.Resources.num_09
                Storage.Slot17 = 9
            ' Visual Basic cases never fall through, so each branch ends at the next Case line and
            ' needs no exit statement. A branch can be edited without any effect on its
            ' neighbours, and a wrong resource name in one branch shows the wrong tile for that
            ' single value only.
            Case 10
                Slot_17.BackgroundImage = My.Resources.num_10
                Storage.Slot17 = 10
            Case 11
                Slot_17.BackgroundImage = My.Resources.num_11
                Storage.Slot17 = 11
            Case 12
                Slot_17.BackgroundImage = My.Resources.num_12
                Storage.Slot17 = 12
            Case 13
                Slot_17.BackgroundImage = My.Resources.num_13
                Storage.Slot17 = 13
            Case 14
                Slot_17.BackgroundImage = My.Resources.num_14
                Storage.Slot17 = 14
            Case 15
                Slot_17.BackgroundImage = My.Resources.num_15
                Storage.Slot17 = 15
            Case 16
                Slot_17.BackgroundImage = My.Resources.num_16
                Storage.Slot17 = 16
            Case 17
                Slot_17.BackgroundImage = My.Resources.num_17
                Storage.Slot17 = 17
            Case 18
                Slot_17.BackgroundImage = My.Resources.num_18
                Storage.Slot17 = 18
            Case 19
                Slot_17.BackgroundImage = My.Resources.num_19
                Storage.Slot17 = 19
            Case 20
                Slot_17.BackgroundImage = My.Resources.num_20
                Storage.Slot17 = 20
            Case 21
                Slot_17.BackgroundImage = My.Resources.num_21
                Storage.Slot17 = 21
            Case 22
                Slot_17.BackgroundImage = My.Resources.num_22
                Storage.Slot17 = 22
            Case 23
                Slot_17.BackgroundImage = My.Resources.num_23
                Storage.Slot17 = 23
            Case 24
                Slot_17.BackgroundImage = My.Resources.num_24
                Storage.Slot17 = 24
            Case 25
                Slot_17.BackgroundImage = My.Resources.num_25
                Storage.Slot17 = 25
            Case 26
                Slot_17.BackgroundImage = My.Resources.num_26
                Storage.Slot17 = 26
            Case 27
                Slot_17.BackgroundImage = My.Resources.num_27
                Storage.Slot17 = 27
            Case 28
                Slot_17.BackgroundImage = My.Resources.num_28
                Storage.Slot17 = 28
            Case 29
                Slot_17.BackgroundImage = My.Resources.num_29
                Storage.Slot17 = 29
            Case 30
                Slot_17.BackgroundImage = My.Resources.num_30
                Storage.Slot17 = 30
            Case 31
                Slot_17.BackgroundImage = My.Resources.num_31
                Storage.Slot17 = 31
            Case 32
                Slot_17.BackgroundImage = My.Resources.num_32
                Storage.Slot17 = 32
            Case 33
                Slot_17.BackgroundImage = My.Resources.num_33
                Storage.Slot17 = 33
            Case 34
                Slot_17.BackgroundImage = My.Resources.num_34
                Storage.Slot17 = 34
            Case 35
                Slot_17.BackgroundImage = My.Resources.num_35
                Storage.Slot17 = 35
            Case 36
                Slot_17.BackgroundImage = My.Resources.num_36
                Storage.Slot17 = 36
            Case 37
                Slot_17.BackgroundImage = My.Resources.num_37
                Storage.Slot17 = 37
            Case 38
                Slot_17.BackgroundImage = My.Resources.num_38
                Storage.Slot17 = 38
            Case 39
                Slot_17.BackgroundImage = My.Resources.num_39
                Storage.Slot17 = 39
            Case 40
                Slot_17.BackgroundImage = My.Resources.num_40
                Storage.Slot17 = 40
            Case 41
                Slot_17.BackgroundImage = My.Resources.num_41
                Storage.Slot17 = 41
            ' Tracing 42: it matches here, the square shows num_42 and Storage.Slot17 stays 42.
            ' Neither s17 flag is written, and nothing else on the form or in Storage is written
            ' either.
            Case 42
                Slot_17.BackgroundImage = My.Resources.num_42
                Storage.Slot17 = 42
            Case 43
                Slot_17.BackgroundImage = My.Resources.num_43
                Storage.Slot17 = 43
            Case 44
                Slot_17.BackgroundImage = My.Resources.num_44
                Storage.Slot17 = 44
            Case 45
                Slot_17.BackgroundImage = My.Resources.num_45
                Storage.Slot17 = 45
            Case 46
                Slot_17.BackgroundImage = My.Resources.num_46
                Storage.Slot17 = 46
            Case 47
                Slot_17.BackgroundImage = My.Resources.num_47
                Storage.Slot17 = 47
            Case 48
                Slot_17.BackgroundImage = My.Resources.num_48
                Storage.Slot17 = 48
            Case 49
                Slot_17.BackgroundImage = My.Resources.num_49
                Storage.Slot17 = 49
            ' LoadSlot18 and LoadSlot19 use the same resource name for each number, so a value of
            ' 50 draws num_50 on squares 17, 18 and 19 alike. If the picture for a value changes
            ' in one of these methods and not in the others, the same value will look different
            ' from one square to the next.
            Case 50
                Slot_17.BackgroundImage = My.Resources.num_50
                Storage.Slot17 = 50
            Case 51
                Slot_17.BackgroundImage = My.Resources.num_51
                Storage.Slot17 = 51
            Case 52
                Slot_17.BackgroundImage = My.Resources.num_52
                Storage.Slot17 = 52
            Case 53
                Slot_17.BackgroundImage = My.Resources.num_53
                Storage.Slot17 = 53
            Case 54
                Slot_17.BackgroundImage = My.Resources.num_54
                Storage.Slot17 = 54
            Case 55
                Slot_17.BackgroundImage = My.Resources.num_55
                Storage.Slot17 = 55
            Case 56
                Slot_17.BackgroundImage = My.Resources.num_56
                Storage.Slot17 = 56
            Case 57
                Slot_17.BackgroundImage = My.Resources.num_57
                Storage.Slot17 = 57
            Case 58
                Slot_17.BackgroundImage = My.Resources.num_58
                Storage.Slot17 = 58
            Case 59
                Slot_17.BackgroundImage = My.Resources.num_59
                Storage.Slot17 = 59
            Case 60
                Slot_17.BackgroundImage = My.Resources.num_60
                Storage.Slot17 = 60
            Case 61
                Slot_17.BackgroundImage = My.Resources.num_61
                Storage.Slot17 = 61
            Case 62
                Slot_17.BackgroundImage = My.Resources.num_62
                Storage.Slot17 = 62
            Case 63
                Slot_17.BackgroundImage = My.Resources.num_63
                Storage.Slot17 = 63
            Case 64
                Slot_17.BackgroundImage = My.Resources.num_64
                Storage.Slot17 = 64
            Case 65
                Slot_17.BackgroundImage = My.Resources.num_65
                Storage.Slot17 = 65
            Case 66
                Slot_17.BackgroundImage = My.Resources.num_66
                Storage.Slot17 = 66
            Case 67
                Slot_17.BackgroundImage = My.Resources.num_67
                Storage.Slot17 = 67
            Case 68
                Slot_17.BackgroundImage = My.Resources.num_68
                Storage.Slot17 = 68
            Case 69
                Slot_17.BackgroundImage = My.Resources.num_69
                Storage.Slot17 = 69
            Case 70
                Slot_17.BackgroundImage = My.Resources.num_70
                Storage.Slot17 = 70
            Case 71
                Slot_17.BackgroundImage = My.Resources.num_71
                Storage.Slot17 = 71
            Case 72
                Slot_17.BackgroundImage = My.Resources.num_72
                Storage.Slot17 = 72
            Case 73
                Slot_17.BackgroundImage = My.Resources.num_73
                Storage.Slot17 = 73
            Case 74
                Slot_17.BackgroundImage = My.Resources.num_74
                Storage.Slot17 = 74
            Case 75
                Slot_17.BackgroundImage = My.Resources.num_75
                Storage.Slot17 = 75
            Case 76
                Slot_17.BackgroundImage = My.Resources.num_76
                Storage.Slot17 = 76
            Case 77
                Slot_17.BackgroundImage = My.Resources.num_77
                Storage.Slot17 = 77
            Case 78
                Slot_17.BackgroundImage = My.Resources.num_78
                Storage.Slot17 = 78
            Case 79
                Slot_17.BackgroundImage = My.Resources.num_79
                Storage.Slot17 = 79
            Case 80
                Slot_17.BackgroundImage = My.Resources.num_80
                Storage.Slot17 = 80
            Case 81
                Slot_17.BackgroundImage = My.Resources.num_81
                Storage.Slot17 = 81
            Case 82
                Slot_17.BackgroundImage = My.Resources.num_82
                Storage.Slot17 = 82
            Case 83
                Slot_17.BackgroundImage = My.Resources.num_83
                Storage.Slot17 = 83
            Case 84
                Slot_17.BackgroundImage = My.Resources.num_84
                Storage.Slot17 = 84
            Case 85
                Slot_17.BackgroundImage = My.Resources.num_85
                Storage.Slot17 = 85
            Case 86
                Slot_17.BackgroundImage = My.Resources.num_86
                Storage.Slot17 = 86
            Case 87
                Slot_17.BackgroundImage = My.Resources.num_87
                Storage.Slot17 = 87
            Case 88
                Slot_17.BackgroundImage = My.Resources.num_88
                Storage.Slot17 = 88
            Case 89
                Slot_17.BackgroundImage = My.Resources.num_89
                Storage.Slot17 = 89
            Case 90
                Slot_17.BackgroundImage = My.Resources.num_90
                Storage.Slot17 = 90
            Case 91
                Slot_17.BackgroundImage = My.Resources.num_91
                Storage.Slot17 = 91
            Case 92
                Slot_17.BackgroundImage = My.Resources.num_92
                Storage.Slot17 = 92
            Case 93
                Slot_17.BackgroundImage = My.Resources.num_93
                Storage.Slot17 = 93
            Case 94
                Slot_17.BackgroundImage = My.Resources.num_94
                Storage.Slot17 = 94
            Case 95
                Slot_17.BackgroundImage = My.Resources.num_95
                Storage.Slot17 = 95
            Case 96
                Slot_17.BackgroundImage = My.Resources.num_96
                Storage.Slot17 = 96
            Case 97
                Slot_17.BackgroundImage = My.Resources.num_97
                Storage.Slot17 = 97
            Case 98
                Slot_17.BackgroundImage = My.Resources.num_98
                Storage.Slot17 = 98
            ' 99 is the last numbered tile and the last branch that sets only the picture and the
            ' value. Loading 99 leaves s17SpecialAction1 and s17SpecialAction2 as they were. A
            ' flag raised by an earlier 100, 101 or 102 on this square therefore survives the
            ' reload.
            Case 99
                Slot_17.BackgroundImage = My.Resources.num_99
                Storage.Slot17 = 99
            ' Only 100, 101 and 102 write a flag, and the only flags this method names are the s17
            ' ones. A special value on this square leaves the flags of other squares untouched. In
            ' each of these branches the flag is the last thing set.
            Case 100
                ' For value 100 this method draws Money_Box2, and it draws that picture for no
                ' other value. Seeing it on the square means the last value this method matched
                ' was 100. A later value outside 1 to 102 matches nothing and leaves the picture
                ' in place.
                Slot_17.BackgroundImage = My.Resources.Money_Box2
                ' If the picture assignment above throws, the rest of the branch is skipped. The
                ' flag below is therefore raised only once the picture has been set.
                Storage.Slot17 = 100
                ' Value 100 shows Money_Box2 and raises s17SpecialAction1. The flags in this
                ' method are only ever set to True, never cleared. Calling it again with the same
                ' value leaves the flag True, just as one call does.
                Storage.s17SpecialAction1 = True
            ' 101 is the first of the two values that raise s17SpecialAction2. Writing True to a
            ' flag that is already True changes nothing, so loading 101 and then 102 leaves the
            ' flag exactly as loading either one alone would.
            Case 101
                ' Star_Box is shared with 102 but never with 100, so the picture does show which
                ' flag the last special value raised. Money_Box2 goes with s17SpecialAction1, and
                ' Star_Box goes with s17SpecialAction2.
                Slot_17.BackgroundImage = My.Resources.Star_Box
                Storage.Slot17 = 101
                ' Value 101 raises s17SpecialAction2. Values 101 and 102 both show Star_Box, and
                ' both raise the same flag; only Storage.Slot17 differs between them.
                Storage.s17SpecialAction2 = True
            ' 102 is the last case, and the block has no Case Else. Once this branch ends, or no
            ' branch matches, the method returns without handing a value back. Callers see the
            ' result only through Storage and the picture on the square.
            Case 102
                Slot_17.BackgroundImage = My.Resources.Star_Box
                Storage.Slot17 = 102
                ' Value 102 raises s17SpecialAction2 with the same Star_Box picture as value 101.
                Storage.s17SpecialAction2 = True
        End Select
    End Sub
#End Region

End Class
