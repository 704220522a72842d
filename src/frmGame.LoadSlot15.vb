Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'All loading functions for the slots in order to set the slot numbers



    ''' <summary>
    ''' Shows the tile for the value in Storage.Slot15 on Slot_15. Values 1 to 99 pick a number
    ''' tile, 100 picks the money tile, and 101 or 102 pick the star tile. Any other value,
    ''' including 0 or a negative one, matches no case. In that case the picture box keeps its
    ''' current image and no flag is touched.
    ''' </summary>
    Public Sub LoadSlot15()
        ' Storage must be set before this runs, because its Slot15 is read first. A Nothing
        ' reference throws NullReferenceException here, before any image changes.
        Select Case Storage.Slot15
            ' Each number case loads the resource named after the value padded to two digits, so 7
            ' loads num_07 and 42 loads num_42. A new case needs a resource with that exact name,
            ' because My.Resources only exposes names that exist at build time.
            Case 1
                ' Slot_15 is a control on this form, so, as with any Windows Forms control, its
                ' BackgroundImage has to be set on the thread that created the form. A call to
                ' LoadSlot15 from a worker thread has to be marshalled through Invoke first.
                Slot_15.BackgroundImage = My.Resources.num_01
                ' Each branch writes back the value it matched, so this method never changes
                ' Storage.Slot15. The stored value and the tile shown always stay equal.
                Storage.Slot15 = 1
            ' Every Case label is a single constant and no two are equal, so at most one branch
            ' runs for any value. Reordering the cases does not change which tile appears, but a
            ' second Case with a value already listed would never be reached.
            Case 2
                ' Nothing ties a resource to its Case. Putting num_03 under Case 2 would still
                ' compile, show a 3 on the box and keep 2 in Storage.Slot15, so the screen and the
                ' stored value would disagree. Each pair has to be checked by eye when edited.
                Slot_15.BackgroundImage = My.Resources.num_02
                Storage.Slot15 = 2
            Case 3
                Slot_15.BackgroundImage = My.Resources.num_03
                Storage.Slot15 = 3
            Case 4
                Slot_15.BackgroundImage = My.Resources.num_04
                Storage.Slot15 = 4
            Case 5
                Slot_15.BackgroundImage = My.Resources.num_05
                Storage.Slot15 = 5
            Case 6
                Slot_15.BackgroundImage = My.Resources.num_06
                Storage.Slot15 = 6
            Case 7
                Slot_15.BackgroundImage = My.Resources.num_07
                Storage.Slot15 = 7
            Case 8
                Slot_15.BackgroundImage = My.Resources.num_08
                Storage.Slot15 = 8
            ' Case 9 is the last value whose resource name needs a leading zero, because 9 is the
            ' last one-digit value, so 9 loads num_09.
            Case 9
                Slot_15.BackgroundImage = My.Resources.num_09
                Storage.Slot15 = 9
            ' From 10 on, the value already has two digits, so the name uses it unchanged: 10
            ' loads num_10 and 99 loads num_99, with no zero added.
            Case 10
                Slot_15.BackgroundImage = My.Resources.num_10
                Storage.Slot15 = 10
            Case 11
                Slot_15.BackgroundImage = My.Resources.num_11
                Storage.Slot15 = 11
            Case 12
                Slot_15.BackgroundImage = My.Resources.num_12
                Storage.Slot15 = 12
            Case 13
                Slot_15.BackgroundImage = My.Resources.num_13
                Storage.Slot15 = 13
            Case 14
                Slot_15.BackgroundImage = My.Resources.num_14
                Storage.Slot15 = 14
            Case 15
                Slot_15.BackgroundImage = My.Resources.num_15
                Storage.Slot15 = 15
            Case 16
                Slot_15.BackgroundImage = My.Resources.num_16
                Storage.Slot15 = 16
            Case 17
                Slot_15.BackgroundImage = My.Resources.num_17
                Storage.Slot15 = 17
            Case 18
                Slot_15.BackgroundImage = My.Resources.num_18
                Storage.Slot15 = 18
            Case 19
                Slot_15.BackgroundImage = My.Resources.num_19
                Storage.Slot15 = 19
            Case 20
                Slot_15.BackgroundImage = My.Resources.num_20
                Storage.Slot15 = 20
            Case 21
                Slot_15.BackgroundImage = My.Resources.num_21
                Storage.Slot15 = 21
            Case 22
                Slot_15.BackgroundImage = My.Resources.num_22
                Storage.Slot15 = 22
            Case 23
                Slot_15.BackgroundImage = My.Resources.num_23
                Storage.Slot15 = 23
            Case 24
                Slot_15.BackgroundImage = My.Resources.num_24
                Storage.Slot15 = 24
            Case 25
                Slot_15.BackgroundImage = My.Resources.num_25
                Storage.Slot15 = 25
            Case 26
                Slot_15.BackgroundImage = My.Resources.num_26
                Storage.Slot15 = 26
            Case 27
                Slot_15.BackgroundImage = My.Resources.num_27
                Storage.Slot15 = 27
            Case 28
                Slot_15.BackgroundImage = My.Resources.num_28
                Storage.Slot15 = 28
            Case 29
                Slot_15.BackgroundImage = My.Resources.num_29
                Storage.Slot15 = 29
            Case 30
                Slot_15.BackgroundImage = My.Resources.num_30
                Storage.Slot15 = 30
            Case 31
                Slot_15.BackgroundImage = My.Resources.num_31
                Storage.Slot15 = 31
            Case 32
                Slot_15.BackgroundImage = My.Resources.num_32
                Storage.Slot15 = 32
            Case 33
                Slot_15.BackgroundImage = My.Resources.num_33
                Storage.Slot15 = 33
            Case 34
                Slot_15.BackgroundImage = My.Resources.num_34
                Storage.Slot15 = 34
            Case 35
                Slot_15.BackgroundImage = My.Resources.num_35
                Storage.Slot15 = 35
            Case 36
                Slot_15.BackgroundImage = My.Resources.num_36
                Storage.Slot15 = 36
            Case 37
                Slot_15.BackgroundImage = My.Resources.num_37
                Storage.Slot15 = 37
            Case 38
                Slot_15.BackgroundImage = My.Resources.num_38
                Storage.Slot15 = 38
            Case 39
                Slot_15.BackgroundImage = My.Resources.num_39
                Storage.Slot15 = 39
            Case 40
                Slot_15.BackgroundImage = My.Resources.num_40
                Storage.Slot15 = 40
            Case 41
                Slot_15.BackgroundImage = My.Resources.num_41
                Storage.Slot15 = 41
            Case 42
                Slot_15.BackgroundImage = My.Resources.num_42
                Storage.Slot15 = 42
            Case 43
                Slot_15.BackgroundImage = My.Resources.num_43
                Storage.Slot15 = 43
            Case 44
                Slot_15.BackgroundImage = My.Resources.num_44
                Storage.Slot15 = 44
            Case 45
                Slot_15.BackgroundImage = My.Resources.num_45
                Storage.Slot15 = 45
            Case 46
                Slot_15.BackgroundImage = My.Resources.num_46
                Storage.Slot15 = 46
            Case 47
                Slot_15.BackgroundImage = My.Resources.num_47
                Storage.Slot15 = 47
            Case 48
                Slot_15.BackgroundImage = My.Resources.num_48
                Storage.Slot15 = 48
            Case 49
                Slot_15.BackgroundImage = My.Resources.num_49
                Storage.Slot15 = 49
            ' LoadSlot16 reads the same num_ resources for Slot_16. If Storage.Slot15 and
            ' Storage.Slot16 both hold 50, both boxes show the same picture, num_50.
            Case 50
                Slot_15.BackgroundImage = My.Resources.num_50
                Storage.Slot15 = 50
            Case 51
                Slot_15.BackgroundImage = My.Resources.num_51
                Storage.Slot15 = 51
            Case 52
                Slot_15.BackgroundImage = My.Resources.num_52
                Storage.Slot15 = 52
            Case 53
                Slot_15.BackgroundImage = My.Resources.num_53
                Storage.Slot15 = 53
            Case 54
                Slot_15.BackgroundImage = My.Resources.num_54
                Storage.Slot15 = 54
            Case 55
                Slot_15.BackgroundImage = My.Resources.num_55
                Storage.Slot15 = 55
            Case 56
                Slot_15.BackgroundImage = My.Resources.num_56
                Storage.Slot15 = 56
            Case 57
                Slot_15.BackgroundImage = My.Resources.num_57
                Storage.Slot15 = 57
            Case 58
                Slot_15.BackgroundImage = My.Resources.num_58
                Storage.Slot15 = 58
            Case 59
                Slot_15.BackgroundImage = My.Resources.num_59
                Storage.Slot15 = 59
            Case 60
                Slot_15.BackgroundImage = My.Resources.num_60
                Storage.Slot15 = 60
            Case 61
                Slot_15.BackgroundImage = My.Resources.num_61
                Storage.Slot15 = 61
            Case 62
                Slot_15.BackgroundImage = My.Resources.num_62
                Storage.Slot15 = 62
            Case 63
                Slot_15.BackgroundImage = My.Resources.num_63
                Storage.Slot15 = 63
            Case 64
                Slot_15.BackgroundImage = My.Resources.num_64
                Storage.Slot15 = 64
            Case 65
                Slot_15.BackgroundImage = My.Resources.num_65
                Storage.Slot15 = 65
            Case 66
                Slot_15.BackgroundImage = My.Resources.num_66
                Storage.Slot15 = 66
            Case 67
                Slot_15.BackgroundImage = My.Resources.num_67
                Storage.Slot15 = 67
            Case 68
                Slot_15.BackgroundImage = My.Resources.num_68
                Storage.Slot15 = 68
            Case 69
                Slot_15.BackgroundImage = My.Resources.num_69
                Storage.Slot15 = 69
            Case 70
                Slot_15.BackgroundImage = My.Resources.num_70
                Storage.Slot15 = 70
            Case 71
                Slot_15.BackgroundImage = My.Resources.num_71
                Storage.Slot15 = 71
            Case 72
                Slot_15.BackgroundImage = My.Resources.num_72
                Storage.Slot15 = 72
            Case 73
                Slot_15.BackgroundImage = My.Resources.num_73
                Storage.Slot15 = 73
            Case 74
                Slot_15.BackgroundImage = My.Resources.num_74
                Storage.Slot15 = 74
            Case 75
                Slot_15.BackgroundImage = My.Resources.num_75
                Storage.Slot15 = 75
            Case 76
                Slot_15.BackgroundImage = My.Resources.num_76
                Storage.Slot15 = 76
            Case 77
                Slot_15.BackgroundImage = My.Resources.num_77
                Storage.Slot15 = 77
            Case 78
                Slot_15.BackgroundImage = My.Resources.num_78
                Storage.Slot15 = 78
            Case 79
                Slot_15.BackgroundImage = My.Resources.num_79
                Storage.Slot15 = 79
            ' A copied branch must have all its names changed together: the box Slot_15, the field
            ' Storage.Slot15 and the num_ resource. A branch that wrote Slot_16 or Storage.Slot16
            ' here would change slot 16 and leave this box as it was.
            Case 80
                Slot_15.BackgroundImage = My.Resources.num_80
                Storage.Slot15 = 80
            Case 81
                Slot_15.BackgroundImage = My.Resources.num_81
                Storage.Slot15 = 81
            Case 82
                Slot_15.BackgroundImage = My.Resources.num_82
                Storage.Slot15 = 82
            Case 83
                Slot_15.BackgroundImage = My.Resources.num_83
                Storage.Slot15 = 83
            Case 84
                Slot_15.BackgroundImage = My.Resources.num_84
                Storage.Slot15 = 84
            Case 85
                Slot_15.BackgroundImage = My.Resources.num_85
                Storage.Slot15 = 85
            Case 86
                Slot_15.BackgroundImage = My.Resources.num_86
                Storage.Slot15 = 86
            Case 87
                Slot_15.BackgroundImage = My.Resources.num_87
                Storage.Slot15 = 87
            Case 88
                Slot_15.BackgroundImage = My.Resources.num_88
                Storage.Slot15 = 88
            Case 89
                Slot_15.BackgroundImage = My.Resources.num_89
                Storage.Slot15 = 89
            Case 90
                Slot_15.BackgroundImage = My.Resources.num_90
                Storage.Slot15 = 90
            Case 91
                Slot_15.BackgroundImage = My.Resources.num_91
                Storage.Slot15 = 91
            Case 92
                Slot_15.BackgroundImage = My.Resources.num_92
                Storage.Slot15 = 92
            Case 93
                Slot_15.BackgroundImage = My.Resources.num_93
                Storage.Slot15 = 93
            Case 94
                Slot_15.BackgroundImage = My.Resources.num_94
                Storage.Slot15 = 94
            Case 95
                Slot_15.BackgroundImage = My.Resources.num_95
                Storage.Slot15 = 95
            Case 96
                Slot_15.BackgroundImage = My.Resources.num_96
                Storage.Slot15 = 96
            Case 97
                Slot_15.BackgroundImage = My.Resources.num_97
                Storage.Slot15 = 97
            Case 98
                Slot_15.BackgroundImage = My.Resources.num_98
                Storage.Slot15 = 98
            ' Case 99 is the highest number tile. The value 100 does not follow the num_ pattern,
            ' because it goes to the money case below rather than to a resource named num_100.
            Case 99
                Slot_15.BackgroundImage = My.Resources.num_99
                Storage.Slot15 = 99
            ' 100 is the first value past the number range, and it is the only value that shows
            ' the money tile.
            Case 100
                ' Money_Box2 is named after the tile, not the value, so the two-digit naming rule
                ' above does not apply to it. The money picture for this slot can change by
                ' changing only this resource.
                Slot_15.BackgroundImage = My.Resources.Money_Box2
                ' The image is assigned first, then the stored value, then the flag. If the image
                ' assignment throws, s15SpecialAction1 keeps its old value and the money bonus is
                ' not raised for this call.
                Storage.Slot15 = 100
                ' Flags are only set to True here and never cleared. A flag raised by an earlier
                ' load stays True until other code resets it, even if the slot later holds a plain
                ' number.
                Storage.s15SpecialAction1 = True
            ' 101 and 102 show the same star image, so the picture alone cannot tell them apart.
            ' Only the stored value and the flag each case sets differ.
            Case 101
                ' Case 101 sets only s15SpecialAction2 and leaves s15SpecialAction1 as it is. If
                ' an earlier load showed the money box in this slot, both flags can be True
                ' together once the slot holds a star.
                Slot_15.BackgroundImage = My.Resources.Star_Box
                Storage.Slot15 = 101
                ' The s15 flags belong to slot 15 alone. A star here never raises
                ' s16SpecialAction2, because LoadSlot15 writes no s16 flag.
                Storage.s15SpecialAction2 = True
            ' Case 102 sets s15SpecialAction2, the same flag that Case 101 sets, so code that
            ' reads only the flags sees no difference between the two. Only the value kept in
            ' Storage.Slot15 tells 101 from 102.
            Case 102
                Slot_15.BackgroundImage = My.Resources.Star_Box
                ' After this write, Storage.Slot15 holds 102 just as it did on entry. A second
                ' call in a row therefore shows the same star and sets the same flag again.
                Storage.Slot15 = 102
                Storage.s15SpecialAction2 = True
        End Select
    End Sub
End Class
