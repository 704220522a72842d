Imports WMPLib

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region " ***** Load Slot 16 ***** "
    ''' <summary>
    ''' Shows the picture for the value in Storage.Slot16 on the Slot_16 box and, for the special
    ''' values, raises the flag for that bonus. Values 1 to 99 map to a numbered tile, 100 to the
    ''' money box and 101 and 102 to the star box. Any other value, such as 0, a negative number or
    ''' anything above 102, matches no case, so the box keeps whatever picture it had before and no
    ''' flag is touched.
    ''' </summary>
    Public Sub LoadSlot16()
        ' Slot16 is read once here, so the assignments inside a case do not send control to
        ' another case.
        Select Case Storage.Slot16
            ' Slot_16 is a control of this form, so the BackgroundImage assignments in this
            ' routine must run on the thread that created the form. Callers on another thread have
            ' to go through Invoke before calling LoadSlot16.
            Case 1
                ' Tile names pad the number to two digits: value 7 loads num_07 and value 42 loads
                ' num_42. A new tile value needs a resource named the same way and a case of its
                ' own.
                Slot_16.BackgroundImage = My.Resources.num_01
                ' Every case writes back the same value it matched, so Slot16 holds the same value
                ' after this routine as before. Callers can run it again on the same value without
                ' changing the stored state.
                Storage.Slot16 = 1
            ' No two Case labels share a value, so at most one branch runs for any input. The
            ' order of the cases does not affect the result, but a repeated label would leave its
            ' second copy unreachable.
            Case 2
                ' The compiler does not check that a resource agrees with its Case. If num_03 were
                ' assigned under Case 2, the box would show 3 while Storage.Slot16 stayed 2. Edits
                ' have to keep each resource and its number in step by hand.
                Slot_16.BackgroundImage = My.Resources.num_02
                Storage.Slot16 = 2
            Case 3
                Slot_16.BackgroundImage = My.Resources.num_03
                Storage.Slot16 = 3
            Case 4
                Slot_16.BackgroundImage = My.Resources.num_04
                Storage.Slot16 = 4
            Case 5
                Slot_16.BackgroundImage = My.Resources.num_05
                Storage.Slot16 = 5
            Case 6
                Slot_16.BackgroundImage = My.Resources.num_06
                Storage.Slot16 = 6
            Case 7
                Slot_16.BackgroundImage = My.Resources.num_07
                Storage.Slot16 = 7
            Case 8
                Slot_16.BackgroundImage = My.Resources.num_08
                Storage.Slot16 = 8
            ' Case 9 is the last padded name: 9 loads num_09. From here on no zero is added.
            Case 9
                Slot_16.BackgroundImage = My.Resources.num_09
                Storage.Slot16 = 9
            ' From 10 upward the value already has two digits and is used as it stands, so 10
            ' loads num_10 and 99 loads num_99.
            Case 10
                Slot_16.BackgroundImage = My.Resources.num_10
                Storage.Slot16 = 10
            Case 11
                Slot_16.BackgroundImage = My.Resources.num_11
                Storage.Slot16 = 11
            Case 12
                Slot_16.BackgroundImage = My.Resources.num_12
                Storage.Slot16 = 12
            Case 13
                Slot_16.BackgroundImage = My.Resources.num_13
                Storage.Slot16 = 13
            Case 14
                Slot_16.BackgroundImage = My.Resources.num_14
                Storage.Slot16 = 14
            Case 15
                Slot_16.BackgroundImage = My.Resources.num_15
                Storage.Slot16 = 15
            Case 16
                Slot_16.BackgroundImage = My.Resources.num_16
                Storage.Slot16 = 16
            Case 17
                Slot_16.BackgroundImage = My.Resources.num_17
                Storage.Slot16 = 17
            Case 18
                Slot_16.BackgroundImage = My.Resources.num_18
                Storage.Slot16 = 18
            Case 19
                Slot_16.BackgroundImage = My.Resources.num_19
                Storage.Slot16 = 19
            Case 20
                Slot_16.BackgroundImage = My.Resources.num_20
                Storage.Slot16 = 20
            Case 21
                Slot_16.BackgroundImage = My.Resources.num_21
                Storage.Slot16 = 21
            Case 22
                Slot_16.BackgroundImage = My.Resources.num_22
                Storage.Slot16 = 22
            Case 23
                Slot_16.BackgroundImage = My.Resources.num_23
                Storage.Slot16 = 23
            Case 24
                Slot_16.BackgroundImage = My.Resources.num_24
                Storage.Slot16 = 24
            Case 25
                Slot_16.BackgroundImage = My.Resources.num_25
                Storage.Slot16 = 25
            Case 26
                Slot_16.BackgroundImage = My.Resources.num_26
                Storage.Slot16 = 26
            Case 27
                Slot_16.BackgroundImage = My.Resources.num_27
                Storage.Slot16 = 27
            Case 28
                Slot_16.BackgroundImage = My.Resources.num_28
                Storage.Slot16 = 28
            Case 29
                Slot_16.BackgroundImage = My.Resources.num_29
                Storage.Slot16 = 29
            Case 30
                Slot_16.BackgroundImage = My.Resources.num_30
                Storage.Slot16 = 30
            Case 31
                Slot_16.BackgroundImage = My.Resources.num_31
                Storage.Slot16 = 31
            Case 32
                Slot_16.BackgroundImage = My.Resources.num_32
                Storage.Slot16 = 32
            Case 33
                Slot_16.BackgroundImage = My.Resources.num_33
                Storage.Slot16 = 33
            Case 34
                Slot_16.BackgroundImage = My.Resources.num_34
                Storage.Slot16 = 34
            Case 35
                Slot_16.BackgroundImage = My.Resources.num_35
                Storage.Slot16 = 35
            Case 36
                Slot_16.BackgroundImage = My.Resources.num_36
                Storage.Slot16 = 36
            Case 37
                Slot_16.BackgroundImage = My.Resources.num_37
                Storage.Slot16 = 37
            Case 38
                Slot_16.BackgroundImage = My.Resources.num_38
                Storage.Slot16 = 38
            Case 39
                Slot_16.BackgroundImage = My.Resources.num_39
                Storage.Slot16 = 39
            Case 40
                Slot_16.BackgroundImage = My.Resources.num_40
                Storage.Slot16 = 40
            Case 41
                Slot_16.BackgroundImage = My.Resources.num_41
                Storage.Slot16 = 41
            Case 42
                Slot_16.BackgroundImage = My.Resources.num_42
                Storage.Slot16 = 42
            Case 43
                Slot_16.BackgroundImage = My.Resources.num_43
                Storage.Slot16 = 43
            Case 44
                Slot_16.BackgroundImage = My.Resources.num_44
                Storage.Slot16 = 44
            Case 45
                Slot_16.BackgroundImage = My.Resources.num_45
                Storage.Slot16 = 45
            Case 46
                Slot_16.BackgroundImage = My.Resources.num_46
                Storage.Slot16 = 46
            Case 47
                Slot_16.BackgroundImage = My.Resources.num_47
                Storage.Slot16 = 47
            Case 48
                Slot_16.BackgroundImage = My.Resources.num_48
                Storage.Slot16 = 48
            Case 49
                Slot_16.BackgroundImage = My.Resources.num_49
                Storage.Slot16 = 49
            ' These num_ resources are the same ones LoadSlot15 assigns to Slot_15. A value of 50
            ' in both Storage.Slot15 and Storage.Slot16 puts the picture num_50 on both boxes.
            Case 50
                Slot_16.BackgroundImage = My.Resources.num_50
                Storage.Slot16 = 50
            Case 51
                Slot_16.BackgroundImage = My.Resources.num_51
                Storage.Slot16 = 51
            Case 52
                Slot_16.BackgroundImage = My.Resources.num_52
                Storage.Slot16 = 52
            Case 53
                Slot_16.BackgroundImage = My.Resources.num_53
                Storage.Slot16 = 53
            Case 54
                Slot_16.BackgroundImage = My.Resources.num_54
                Storage.Slot16 = 54
            Case 55
                Slot_16.BackgroundImage = My.Resources.num_55
                Storage.Slot16 = 55
            Case 56
                Slot_16.BackgroundImage = My.Resources.num_56
                Storage.Slot16 = 56
            Case 57
                Slot_16.BackgroundImage = My.Resources.num_57
                Storage.Slot16 = 57
            Case 58
                Slot_16.BackgroundImage = My.Resources.num_58
                Storage.Slot16 = 58
            Case 59
                Slot_16.BackgroundImage = My.Resources.num_59
                Storage.Slot16 = 59
            Case 60
                Slot_16.BackgroundImage = My.Resources.num_60
                Storage.Slot16 = 60
            Case 61
                Slot_16.BackgroundImage = My.Resources.num_61
                Storage.Slot16 = 61
            Case 62
                Slot_16.BackgroundImage = My.Resources.num_62
                Storage.Slot16 = 62
            Case 63
                Slot_16.BackgroundImage = My.Resources.num_63
                Storage.Slot16 = 63
            Case 64
                Slot_16.BackgroundImage = My.Resources.num_64
                Storage.Slot16 = 64
            Case 65
                Slot_16.BackgroundImage = My.Resources.num_65
                Storage.Slot16 = 65
            Case 66
                Slot_16.BackgroundImage = My.Resources.num_66
                Storage.Slot16 = 66
            Case 67
                Slot_16.BackgroundImage = My.Resources.num_67
                Storage.Slot16 = 67
            Case 68
                Slot_16.BackgroundImage = My.Resources.num_68
                Storage.Slot16 = 68
            Case 69
                Slot_16.BackgroundImage = My.Resources.num_69
                Storage.Slot16 = 69
            Case 70
                Slot_16.BackgroundImage = My.Resources.num_70
                Storage.Slot16 = 70
            Case 71
                Slot_16.BackgroundImage = My.Resources.num_71
                Storage.Slot16 = 71
            Case 72
                Slot_16.BackgroundImage = My.Resources.num_72
                Storage.Slot16 = 72
            Case 73
                Slot_16.BackgroundImage = My.Resources.num_73
                Storage.Slot16 = 73
            Case 74
                Slot_16.BackgroundImage = My.Resources.num_74
                Storage.Slot16 = 74
            Case 75
                Slot_16.BackgroundImage = My.Resources.num_75
                Storage.Slot16 = 75
            Case 76
                Slot_16.BackgroundImage = My.Resources.num_76
                Storage.Slot16 = 76
            Case 77
                Slot_16.BackgroundImage = My.Resources.num_77
                Storage.Slot16 = 77
            Case 78
                Slot_16.BackgroundImage = My.Resources.num_78
                Storage.Slot16 = 78
            Case 79
                Slot_16.BackgroundImage = My.Resources.num_79
                Storage.Slot16 = 79
            ' When a branch is copied, all three slot-16 names must change together: the box
            ' Slot_16, the field Storage.Slot16 and the num_ resource. A stray Slot_15 or
            ' Storage.Slot15 here would update slot 15 and leave this box unchanged.
            Case 80
                Slot_16.BackgroundImage = My.Resources.num_80
                Storage.Slot16 = 80
            Case 81
                Slot_16.BackgroundImage = My.Resources.num_81
                Storage.Slot16 = 81
            Case 82
                Slot_16.BackgroundImage = My.Resources.num_82
                Storage.Slot16 = 82
            Case 83
                Slot_16.BackgroundImage = My.Resources.num_83
                Storage.Slot16 = 83
            Case 84
                Slot_16.BackgroundImage = My.Resources.num_84
                Storage.Slot16 = 84
            Case 85
                Slot_16.BackgroundImage = My.Resources.num_85
                Storage.Slot16 = 85
            Case 86
                Slot_16.BackgroundImage = My.Resources.num_86
                Storage.Slot16 = 86
            Case 87
                Slot_16.BackgroundImage = My.Resources.num_87
                Storage.Slot16 = 87
            Case 88
                Slot_16.BackgroundImage = My.Resources.num_88
                Storage.Slot16 = 88
            Case 89
                Slot_16.BackgroundImage = My.Resources.num_89
                Storage.Slot16 = 89
            Case 90
                Slot_16.BackgroundImage = My.Resources.num_90
                Storage.Slot16 = 90
            Case 91
                Slot_16.BackgroundImage = My.Resources.num_91
                Storage.Slot16 = 91
            Case 92
                Slot_16.BackgroundImage = My.Resources.num_92
                Storage.Slot16 = 92
            Case 93
                Slot_16.BackgroundImage = My.Resources.num_93
                Storage.Slot16 = 93
            Case 94
                Slot_16.BackgroundImage = My.Resources.num_94
                Storage.Slot16 = 94
            Case 95
                Slot_16.BackgroundImage = My.Resources.num_95
                Storage.Slot16 = 95
            Case 96
                Slot_16.BackgroundImage = My.Resources.num_96
                Storage.Slot16 = 96
            Case 97
                Slot_16.BackgroundImage = My.Resources.num_97
                Storage.Slot16 = 97
            Case 98
                Slot_16.BackgroundImage = My.Resources.num_98
                Storage.Slot16 = 98
            Case 99
                ' Case 99 is the last number tile. The value 100 leaves the num_ pattern and goes
                ' to the money box below rather than to a resource named num_100.
                Slot_16.BackgroundImage = My.Resources.num_99
                Storage.Slot16 = 99
            ' 100 is the only value that shows the money box, and the only one here that sets
            ' s16SpecialAction1.
            Case 100
                ' Money_Box2 is the same resource LoadSlot15 uses for its money case, so a money
                ' bonus in slot 15 and one in slot 16 look the same. Only the flag each routine
                ' sets shows which slot it came from.
                Slot_16.BackgroundImage = My.Resources.Money_Box2
                ' The picture is set first, then the stored value, then the flag. If the picture
                ' assignment throws, s16SpecialAction1 is not raised by this call.
                Storage.Slot16 = 100
                ' This routine only sets the flag to True and never clears it. Showing a number
                ' tile in this slot afterwards leaves the flag as it was, so whatever acts on the
                ' bonus has to reset it.
                Storage.s16SpecialAction1 = True    'Money Box'
            ' 101 and 102 show the same star box picture, so the player cannot tell them apart on
            ' screen. They set the same flag and differ only in Storage.Slot16.
            Case 101   'Star Box'
                ' Case 101 sets only s16SpecialAction2 and leaves s16SpecialAction1 alone. If this
                ' slot showed the money box on an earlier load, both flags can be True at the same
                ' time once it shows a star.
                Slot_16.BackgroundImage = My.Resources.Star_Box
                Storage.Slot16 = 101
                ' This flag belongs to slot 16 only. LoadSlot16 writes no s15 flag, so a star here
                ' never raises s15SpecialAction2.
                Storage.s16SpecialAction2 = True
            ' This case sets the same s16 flag as 101, so both trigger the same star bonus.
            Case 102
                Slot_16.BackgroundImage = My.Resources.Star_Box     'Star Box'
                Storage.Slot16 = 102
                ' This is the last assignment in the Select Case. For 102 the routine ends with
                ' Slot16 still at 102 and s16SpecialAction2 True, whatever that flag held before,
                ' so a repeat call changes nothing further.
                Storage.s16SpecialAction2 = True
        End Select
    End Sub
#End Region
End Class
