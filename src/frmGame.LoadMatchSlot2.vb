Imports System.Threading.Thread
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the picture for the second match slot from the value in Storage.matchSlot2. Values 1
    ''' to 99 map to numbered tiles, 100 maps to the money box, and 101 and 102 map to the star box.
    ''' Call it again whenever matchSlot2 changes, because the picture box does not follow the
    ''' stored value by itself.
    ''' </summary>
    Public Sub LoadMatchSlot2()
        ' Any value outside 1 to 102, such as 0, a negative number or 103, matches no case. The
        ' slot then keeps whatever picture it had before, and nothing is written back. A caller
        ' that wants an empty slot has to clear BackgroundImage itself.
        Select Case Storage.matchSlot2
            ' The member is spelled matchSlot2 here, while slot 1 uses MatchSlot1. Visual Basic
            ' identifiers are not case-sensitive, so matchSlot2 and MatchSlot2 name the same
            ' member and either spelling compiles.
            Case 1
                ' Tile resource names pad the number to two digits. A stored 7 shows num_07 and a
                ' stored 42 shows num_42, and any added tile has to follow the same naming.
                MatchSlot_2.BackgroundImage = My.Resources.num_01
                ' Every case writes back exactly the value it matched, so Storage.matchSlot2
                ' leaves this method with the value it had on entry. The method changes only what
                ' the picture box shows.
                Storage.matchSlot2 = 1
            ' Only the first Case equal to the stored value runs, and Visual Basic does not fall
            ' through. A stored 2 sets num_02 and leaves the Select without reaching Case 3.
            Case 2
                ' The picture goes onto MatchSlot_2 only, and the first and third slots keep their
                ' images. Refreshing all slots means calling LoadMatchSlot1, LoadMatchSlot2 and
                ' LoadMatchSlot3 in turn.
                MatchSlot_2.BackgroundImage = My.Resources.num_02
                Storage.matchSlot2 = 2
            Case 3
                MatchSlot_2.BackgroundImage = My.Resources.num_03
                Storage.matchSlot2 = 3
            Case 4
                MatchSlot_2.BackgroundImage = My.Resources.num_04
                Storage.matchSlot2 = 4
            Case 5
                MatchSlot_2.BackgroundImage = My.Resources.num_05
                Storage.matchSlot2 = 5
            Case 6
                MatchSlot_2.BackgroundImage = My.Resources.num_06
                Storage.matchSlot2 = 6
            Case 7
                MatchSlot_2.BackgroundImage = My.Resources.num_07
                Storage.matchSlot2 = 7
            Case 8
                MatchSlot_2.BackgroundImage = My.Resources.num_08
                Storage.matchSlot2 = 8
            ' 9 is the last single-digit value, so num_09 is the last resource name that needs the
            ' padding zero.
            Case 9
                MatchSlot_2.BackgroundImage = My.Resources.num_09
                Storage.matchSlot2 = 9
            ' From here on, the suffix is the number as written, with no padding. A stored 10
            ' shows num_10 and a stored 64 shows num_64.
            Case 10
                MatchSlot_2.BackgroundImage = My.Resources.num_10
                Storage.matchSlot2 = 10
            Case 11
                MatchSlot_2.BackgroundImage = My.Resources.num_11
                Storage.matchSlot2 = 11
            Case 12
                MatchSlot_2.BackgroundImage = My.Resources.num_12
                Storage.matchSlot2 = 12
            Case 13
                MatchSlot_2.BackgroundImage = My.Resources.num_13
                Storage.matchSlot2 = 13
            Case 14
                MatchSlot_2.BackgroundImage = My.Resources.num_14
                Storage.matchSlot2 = 14
            Case 15
                MatchSlot_2.BackgroundImage = My.Resources.num_15
                Storage.matchSlot2 = 15
            Case 16
                MatchSlot_2.BackgroundImage = My.Resources.num_16
                Storage.matchSlot2 = 16
            Case 17
                MatchSlot_2.BackgroundImage = My.Resources.num_17
                Storage.matchSlot2 = 17
            Case 18
                MatchSlot_2.BackgroundImage = My.Resources.num_18
                Storage.matchSlot2 = 18
            Case 19
                MatchSlot_2.BackgroundImage = My.Resources.num_19
                Storage.matchSlot2 = 19
            ' In each branch the Case label, the num_ suffix and the value written back must
            ' match. A block copied to make Case 21 that kept writing 20 would show num_21 and
            ' leave matchSlot2 at 20.
            Case 20
                MatchSlot_2.BackgroundImage = My.Resources.num_20
                Storage.matchSlot2 = 20
            Case 21
                MatchSlot_2.BackgroundImage = My.Resources.num_21
                Storage.matchSlot2 = 21
            Case 22
                MatchSlot_2.BackgroundImage = My.Resources.num_22
                Storage.matchSlot2 = 22
            Case 23
                MatchSlot_2.BackgroundImage = My.Resources.num_23
                Storage.matchSlot2 = 23
            Case 24
                MatchSlot_2.BackgroundImage = My.Resources.num_24
                Storage.matchSlot2 = 24
            ' From 10 to 99 the Case value and the resource suffix use the same two digits, as in
            ' Case 25 with num_25, so each pair can be checked by eye.
            Case 25
                MatchSlot_2.BackgroundImage = My.Resources.num_25
                Storage.matchSlot2 = 25
            Case 26
                MatchSlot_2.BackgroundImage = My.Resources.num_26
                Storage.matchSlot2 = 26
            Case 27
                MatchSlot_2.BackgroundImage = My.Resources.num_27
                Storage.matchSlot2 = 27
            Case 28
                MatchSlot_2.BackgroundImage = My.Resources.num_28
                Storage.matchSlot2 = 28
            Case 29
                MatchSlot_2.BackgroundImage = My.Resources.num_29
                Storage.matchSlot2 = 29
            ' BackgroundImage is set on a Windows Forms control, which has to happen on the thread
            ' that created the form. A call from a worker thread can raise an
            ' InvalidOperationException, so such a caller has to go through Invoke.
            Case 30
                MatchSlot_2.BackgroundImage = My.Resources.num_30
                Storage.matchSlot2 = 30
            Case 31
                MatchSlot_2.BackgroundImage = My.Resources.num_31
                Storage.matchSlot2 = 31
            Case 32
                MatchSlot_2.BackgroundImage = My.Resources.num_32
                Storage.matchSlot2 = 32
            Case 33
                MatchSlot_2.BackgroundImage = My.Resources.num_33
                Storage.matchSlot2 = 33
            Case 34
                MatchSlot_2.BackgroundImage = My.Resources.num_34
                Storage.matchSlot2 = 34
            Case 35
                MatchSlot_2.BackgroundImage = My.Resources.num_35
                Storage.matchSlot2 = 35
            Case 36
                MatchSlot_2.BackgroundImage = My.Resources.num_36
                Storage.matchSlot2 = 36
            Case 37
                MatchSlot_2.BackgroundImage = My.Resources.num_37
                Storage.matchSlot2 = 37
            Case 38
                MatchSlot_2.BackgroundImage = My.Resources.num_38
                Storage.matchSlot2 = 38
            Case 39
                MatchSlot_2.BackgroundImage = My.Resources.num_39
                Storage.matchSlot2 = 39
            ' Each branch replaces only BackgroundImage. Whether the image is stretched, tiled or
            ' centred depends on the control's BackgroundImageLayout, which this method leaves as
            ' it is.
            Case 40
                MatchSlot_2.BackgroundImage = My.Resources.num_40
                Storage.matchSlot2 = 40
            Case 41
                MatchSlot_2.BackgroundImage = My.Resources.num_41
                Storage.matchSlot2 = 41
            Case 42
                MatchSlot_2.BackgroundImage = My.Resources.num_42
                Storage.matchSlot2 = 42
            Case 43
                MatchSlot_2.BackgroundImage = My.Resources.num_43
                Storage.matchSlot2 = 43
            Case 44
                MatchSlot_2.BackgroundImage = My.Resources.num_44
                Storage.matchSlot2 = 44
            Case 45
                MatchSlot_2.BackgroundImage = My.Resources.num_45
                Storage.matchSlot2 = 45
            Case 46
                MatchSlot_2.BackgroundImage = My.Resources.num_46
                Storage.matchSlot2 = 46
            Case 47
                MatchSlot_2.BackgroundImage = My.Resources.num_47
                Storage.matchSlot2 = 47
            Case 48
                MatchSlot_2.BackgroundImage = My.Resources.num_48
                Storage.matchSlot2 = 48
            Case 49
                MatchSlot_2.BackgroundImage = My.Resources.num_49
                Storage.matchSlot2 = 49
            ' This mapping is the same as in LoadMatchSlot1 and LoadMatchSlot3, value for value. A
            ' change to one method's table has to be repeated in the other two, or the same number
            ' would show different pictures in different slots.
            Case 50
                MatchSlot_2.BackgroundImage = My.Resources.num_50
                Storage.matchSlot2 = 50
            Case 51
                MatchSlot_2.BackgroundImage = My.Resources.num_51
                Storage.matchSlot2 = 51
            Case 52
                MatchSlot_2.BackgroundImage = My.Resources.num_52
                Storage.matchSlot2 = 52
            Case 53
                MatchSlot_2.BackgroundImage = My.Resources.num_53
                Storage.matchSlot2 = 53
            Case 54
                MatchSlot_2.BackgroundImage = My.Resources.num_54
                Storage.matchSlot2 = 54
            ' A stored 55 runs only this branch. MatchSlot_2 gets num_55, and matchSlot2 is
            ' assigned 55, the number it already held.
            Case 55
                MatchSlot_2.BackgroundImage = My.Resources.num_55
                Storage.matchSlot2 = 55
            Case 56
                MatchSlot_2.BackgroundImage = My.Resources.num_56
                Storage.matchSlot2 = 56
            Case 57
                MatchSlot_2.BackgroundImage = My.Resources.num_57
                Storage.matchSlot2 = 57
            Case 58
                MatchSlot_2.BackgroundImage = My.Resources.num_58
                Storage.matchSlot2 = 58
            Case 59
                MatchSlot_2.BackgroundImage = My.Resources.num_59
                Storage.matchSlot2 = 59
            Case 60
                MatchSlot_2.BackgroundImage = My.Resources.num_60
                Storage.matchSlot2 = 60
            Case 61
                MatchSlot_2.BackgroundImage = My.Resources.num_61
                Storage.matchSlot2 = 61
            Case 62
                MatchSlot_2.BackgroundImage = My.Resources.num_62
                Storage.matchSlot2 = 62
            Case 63
                MatchSlot_2.BackgroundImage = My.Resources.num_63
                Storage.matchSlot2 = 63
            Case 64
                MatchSlot_2.BackgroundImage = My.Resources.num_64
                Storage.matchSlot2 = 64
            ' Every label is a single, distinct whole number, so at most one branch can run. The
            ' ascending order only helps reading and does not decide which image is chosen.
            Case 65
                MatchSlot_2.BackgroundImage = My.Resources.num_65
                Storage.matchSlot2 = 65
            Case 66
                MatchSlot_2.BackgroundImage = My.Resources.num_66
                Storage.matchSlot2 = 66
            Case 67
                MatchSlot_2.BackgroundImage = My.Resources.num_67
                Storage.matchSlot2 = 67
            Case 68
                MatchSlot_2.BackgroundImage = My.Resources.num_68
                Storage.matchSlot2 = 68
            Case 69
                MatchSlot_2.BackgroundImage = My.Resources.num_69
                Storage.matchSlot2 = 69
            Case 70
                MatchSlot_2.BackgroundImage = My.Resources.num_70
                Storage.matchSlot2 = 70
            Case 71
                MatchSlot_2.BackgroundImage = My.Resources.num_71
                Storage.matchSlot2 = 71
            Case 72
                MatchSlot_2.BackgroundImage = My.Resources.num_72
                Storage.matchSlot2 = 72
            Case 73
                MatchSlot_2.BackgroundImage = My.Resources.num_73
                Storage.matchSlot2 = 73
            Case 74
                MatchSlot_2.BackgroundImage = My.Resources.num_74
                Storage.matchSlot2 = 74
            Case 75
                MatchSlot_2.BackgroundImage = My.Resources.num_75
                Storage.matchSlot2 = 75
            Case 76
                MatchSlot_2.BackgroundImage = My.Resources.num_76
                Storage.matchSlot2 = 76
            Case 77
                MatchSlot_2.BackgroundImage = My.Resources.num_77
                Storage.matchSlot2 = 77
            Case 78
                MatchSlot_2.BackgroundImage = My.Resources.num_78
                Storage.matchSlot2 = 78
            Case 79
                MatchSlot_2.BackgroundImage = My.Resources.num_79
                Storage.matchSlot2 = 79
            ' The image is set before the value is written back. If reading the resource threw,
            ' the write-back would be skipped, yet matchSlot2 would still hold its entry value,
            ' because nothing else here changes it.
            Case 80
                MatchSlot_2.BackgroundImage = My.Resources.num_80
                Storage.matchSlot2 = 80
            Case 81
                MatchSlot_2.BackgroundImage = My.Resources.num_81
                Storage.matchSlot2 = 81
            Case 82
                MatchSlot_2.BackgroundImage = My.Resources.num_82
                Storage.matchSlot2 = 82
            Case 83
                MatchSlot_2.BackgroundImage = My.Resources.num_83
                Storage.matchSlot2 = 83
            Case 84
                MatchSlot_2.BackgroundImage = My.Resources.num_84
                Storage.matchSlot2 = 84
            Case 85
                MatchSlot_2.BackgroundImage = My.Resources.num_85
                Storage.matchSlot2 = 85
            Case 86
                MatchSlot_2.BackgroundImage = My.Resources.num_86
                Storage.matchSlot2 = 86
            Case 87
                MatchSlot_2.BackgroundImage = My.Resources.num_87
                Storage.matchSlot2 = 87
            Case 88
                MatchSlot_2.BackgroundImage = My.Resources.num_88
                Storage.matchSlot2 = 88
            Case 89
                MatchSlot_2.BackgroundImage = My.Resources.num_89
                Storage.matchSlot2 = 89
            ' Each whole number from 1 to 99 has its own Case, so within the tile range a stored
            ' value never leaves an older picture behind.
            Case 90
                MatchSlot_2.BackgroundImage = My.Resources.num_90
                Storage.matchSlot2 = 90
            Case 91
                MatchSlot_2.BackgroundImage = My.Resources.num_91
                Storage.matchSlot2 = 91
            Case 92
                MatchSlot_2.BackgroundImage = My.Resources.num_92
                Storage.matchSlot2 = 92
            Case 93
                MatchSlot_2.BackgroundImage = My.Resources.num_93
                Storage.matchSlot2 = 93
            Case 94
                MatchSlot_2.BackgroundImage = My.Resources.num_94
                Storage.matchSlot2 = 94
            ' Removing any one of these labels, for example Case 95, would still compile. A stored
            ' 95 would then match nothing, and the slot would keep its earlier image.
            Case 95
                MatchSlot_2.BackgroundImage = My.Resources.num_95
                Storage.matchSlot2 = 95
            Case 96
                MatchSlot_2.BackgroundImage = My.Resources.num_96
                Storage.matchSlot2 = 96
            Case 97
                MatchSlot_2.BackgroundImage = My.Resources.num_97
                Storage.matchSlot2 = 97
            Case 98
                MatchSlot_2.BackgroundImage = My.Resources.num_98
                Storage.matchSlot2 = 98
            ' 99 is the highest value that still uses a num_ tile, and num_99 is the largest name
            ' a two-digit suffix allows. Every handled value after it shows a box image.
            Case 99
                ' Across the whole Select, 99 values show tiles, one shows Money_Box2 and two show
                ' Star_Box, so the 102 handled values use 101 distinct resources.
                MatchSlot_2.BackgroundImage = My.Resources.num_99
                Storage.matchSlot2 = 99
            ' Money_Box2 is used for 100 in all three Load methods. Swapping the image for slot 2
            ' alone would make value 100 look different here than in the other slots.
            Case 100
                ' 100 is the only value that shows the money box, and the last numbered tile is
                ' 99, so tiles and boxes never overlap.
                MatchSlot_2.BackgroundImage = My.Resources.Money_Box2
                Storage.matchSlot2 = 100
            ' My.Resources exposes Star_Box as a typed property. Renaming or removing that
            ' resource breaks this branch and Case 102 at compile time rather than at run time.
            Case 101
                ' 101 and 102 both show the star box, so the picture alone cannot tell them apart.
                ' Anything that must distinguish them has to read Storage.matchSlot2 instead.
                MatchSlot_2.BackgroundImage = My.Resources.Star_Box
                Storage.matchSlot2 = 101
            ' 102 is the top of the handled range. To give it a picture of its own, only this
            ' branch's resource has to change, and Case 101 would keep Star_Box.
            Case 102
                MatchSlot_2.BackgroundImage = My.Resources.Star_Box
                ' Assign Storage.matchSlot2 first and call this method afterwards. Calling it
                ' before the assignment draws the picture for the previous value.
                Storage.matchSlot2 = 102
        End Select
    End Sub

End Class
