Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the third match slot's picture from Storage.MatchSlot3. Only 1 to 102 are handled. Any
    ''' other value, such as 0, a negative number or 103, matches no Case. The picture box then
    ''' keeps whatever image it already had, and Storage is not written. A new slot value therefore
    ''' needs its own Case here and an image resource, or the slot will keep showing the old
    ''' picture.
    ''' </summary>
    Public Sub LoadMatchSlot3()
        ' The value is read once when the Select starts. The assignments inside a Case do not make
        ' another branch run.
        Select Case Storage.MatchSlot3
            ' Values 1 to 99 map to resources named num_ plus the number padded to two digits. For
            ' example, 7 uses num_07 and 42 uses num_42. My.Resources exposes each image as a
            ' typed property, so a renamed or missing resource stops the project from compiling.
            Case 1
                ' Case 1 is the lowest value that draws anything here. It already needs the
                ' padding zero, so it maps to num_01 rather than num_1.
                MatchSlot_3.BackgroundImage = My.Resources.num_01
                ' Case 1 writes back 1, the number its label tested. Together with num_01 above,
                ' it sets the pattern that every later branch repeats with its own number.
                Storage.MatchSlot3 = 1
            ' Visual Basic runs only the first matching Case and never falls through. After a
            ' branch's two assignments, control goes to End Select, so a stored 2 never reaches
            ' Case 3.
            Case 2
                ' The picture is placed on MatchSlot_3 only, and slots one and two are not
                ' redrawn. A change to all three stored values needs all three Load methods
                ' called.
                MatchSlot_3.BackgroundImage = My.Resources.num_02
                Storage.MatchSlot3 = 2
            Case 3
                MatchSlot_3.BackgroundImage = My.Resources.num_03
                Storage.MatchSlot3 = 3
            Case 4
                MatchSlot_3.BackgroundImage = My.Resources.num_04
                Storage.MatchSlot3 = 4
            Case 5
                MatchSlot_3.BackgroundImage = My.Resources.num_05
                Storage.MatchSlot3 = 5
            Case 6
                MatchSlot_3.BackgroundImage = My.Resources.num_06
                Storage.MatchSlot3 = 6
            Case 7
                MatchSlot_3.BackgroundImage = My.Resources.num_07
                Storage.MatchSlot3 = 7
            Case 8
                MatchSlot_3.BackgroundImage = My.Resources.num_08
                Storage.MatchSlot3 = 8
            ' 9 is the last value whose resource name carries a padding zero, num_09. From 10 on,
            ' the suffix equals the number.
            Case 9
                MatchSlot_3.BackgroundImage = My.Resources.num_09
                Storage.MatchSlot3 = 9
            ' With two digits already, 10 maps straight to num_10 and 31 to num_31, so each Case
            ' label and its suffix can be checked against each other by eye.
            Case 10
                MatchSlot_3.BackgroundImage = My.Resources.num_10
                Storage.MatchSlot3 = 10
            Case 11
                MatchSlot_3.BackgroundImage = My.Resources.num_11
                Storage.MatchSlot3 = 11
            Case 12
                MatchSlot_3.BackgroundImage = My.Resources.num_12
                Storage.MatchSlot3 = 12
            Case 13
                MatchSlot_3.BackgroundImage = My.Resources.num_13
                Storage.MatchSlot3 = 13
            Case 14
                MatchSlot_3.BackgroundImage = My.Resources.num_14
                Storage.MatchSlot3 = 14
            Case 15
                MatchSlot_3.BackgroundImage = My.Resources.num_15
                Storage.MatchSlot3 = 15
            Case 16
                MatchSlot_3.BackgroundImage = My.Resources.num_16
                Storage.MatchSlot3 = 16
            Case 17
                MatchSlot_3.BackgroundImage = My.Resources.num_17
                Storage.MatchSlot3 = 17
            Case 18
                MatchSlot_3.BackgroundImage = My.Resources.num_18
                Storage.MatchSlot3 = 18
            Case 19
                MatchSlot_3.BackgroundImage = My.Resources.num_19
                Storage.MatchSlot3 = 19
            ' In every branch the Case label, the resource suffix and the number written back must
            ' agree. A block copied for Case 20 that still wrote 19 would show num_20 and leave
            ' Storage.MatchSlot3 at 19.
            Case 20
                MatchSlot_3.BackgroundImage = My.Resources.num_20
                Storage.MatchSlot3 = 20
            Case 21
                MatchSlot_3.BackgroundImage = My.Resources.num_21
                Storage.MatchSlot3 = 21
            Case 22
                MatchSlot_3.BackgroundImage = My.Resources.num_22
                Storage.MatchSlot3 = 22
            Case 23
                MatchSlot_3.BackgroundImage = My.Resources.num_23
                Storage.MatchSlot3 = 23
            ' A stored 24 runs only this branch. MatchSlot_3 gets num_24, and Storage.MatchSlot3
            ' is assigned 24, the value it already held.
            Case 24
                MatchSlot_3.BackgroundImage = My.Resources.num_24
                Storage.MatchSlot3 = 24
            Case 25
                MatchSlot_3.BackgroundImage = My.Resources.num_25
                Storage.MatchSlot3 = 25
            Case 26
                MatchSlot_3.BackgroundImage = My.Resources.num_26
                Storage.MatchSlot3 = 26
            Case 27
                MatchSlot_3.BackgroundImage = My.Resources.num_27
                Storage.MatchSlot3 = 27
            Case 28
                MatchSlot_3.BackgroundImage = My.Resources.num_28
                Storage.MatchSlot3 = 28
            Case 29
                MatchSlot_3.BackgroundImage = My.Resources.num_29
                Storage.MatchSlot3 = 29
            ' BackgroundImage is set on a Windows Forms control, which must happen on the thread
            ' that created the form. From another thread it can raise an
            ' InvalidOperationException, so such a caller has to go through Invoke.
            Case 30
                MatchSlot_3.BackgroundImage = My.Resources.num_30
                Storage.MatchSlot3 = 30
            Case 31
                MatchSlot_3.BackgroundImage = My.Resources.num_31
                Storage.MatchSlot3 = 31
            Case 32
                MatchSlot_3.BackgroundImage = My.Resources.num_32
                Storage.MatchSlot3 = 32
            Case 33
                MatchSlot_3.BackgroundImage = My.Resources.num_33
                Storage.MatchSlot3 = 33
            Case 34
                MatchSlot_3.BackgroundImage = My.Resources.num_34
                Storage.MatchSlot3 = 34
            Case 35
                MatchSlot_3.BackgroundImage = My.Resources.num_35
                Storage.MatchSlot3 = 35
            Case 36
                MatchSlot_3.BackgroundImage = My.Resources.num_36
                Storage.MatchSlot3 = 36
            Case 37
                MatchSlot_3.BackgroundImage = My.Resources.num_37
                Storage.MatchSlot3 = 37
            Case 38
                MatchSlot_3.BackgroundImage = My.Resources.num_38
                Storage.MatchSlot3 = 38
            Case 39
                MatchSlot_3.BackgroundImage = My.Resources.num_39
                Storage.MatchSlot3 = 39
            ' The new image replaces only BackgroundImage. Whether it is stretched, tiled or
            ' centred in the slot depends on the control's BackgroundImageLayout, which this
            ' method does not set.
            Case 40
                MatchSlot_3.BackgroundImage = My.Resources.num_40
                Storage.MatchSlot3 = 40
            Case 41
                MatchSlot_3.BackgroundImage = My.Resources.num_41
                Storage.MatchSlot3 = 41
            Case 42
                MatchSlot_3.BackgroundImage = My.Resources.num_42
                Storage.MatchSlot3 = 42
            Case 43
                MatchSlot_3.BackgroundImage = My.Resources.num_43
                Storage.MatchSlot3 = 43
            Case 44
                MatchSlot_3.BackgroundImage = My.Resources.num_44
                Storage.MatchSlot3 = 44
            Case 45
                MatchSlot_3.BackgroundImage = My.Resources.num_45
                Storage.MatchSlot3 = 45
            Case 46
                MatchSlot_3.BackgroundImage = My.Resources.num_46
                Storage.MatchSlot3 = 46
            Case 47
                MatchSlot_3.BackgroundImage = My.Resources.num_47
                Storage.MatchSlot3 = 47
            Case 48
                MatchSlot_3.BackgroundImage = My.Resources.num_48
                Storage.MatchSlot3 = 48
            Case 49
                MatchSlot_3.BackgroundImage = My.Resources.num_49
                Storage.MatchSlot3 = 49
            ' This value-to-picture table is the same as in LoadMatchSlot1 and LoadMatchSlot2,
            ' entry for entry. A change here must be copied to both, or one number will look
            ' different in different slots.
            Case 50
                MatchSlot_3.BackgroundImage = My.Resources.num_50
                Storage.MatchSlot3 = 50
            Case 51
                MatchSlot_3.BackgroundImage = My.Resources.num_51
                Storage.MatchSlot3 = 51
            Case 52
                MatchSlot_3.BackgroundImage = My.Resources.num_52
                Storage.MatchSlot3 = 52
            Case 53
                MatchSlot_3.BackgroundImage = My.Resources.num_53
                Storage.MatchSlot3 = 53
            Case 54
                MatchSlot_3.BackgroundImage = My.Resources.num_54
                Storage.MatchSlot3 = 54
            Case 55
                MatchSlot_3.BackgroundImage = My.Resources.num_55
                Storage.MatchSlot3 = 55
            Case 56
                MatchSlot_3.BackgroundImage = My.Resources.num_56
                Storage.MatchSlot3 = 56
            Case 57
                MatchSlot_3.BackgroundImage = My.Resources.num_57
                Storage.MatchSlot3 = 57
            Case 58
                MatchSlot_3.BackgroundImage = My.Resources.num_58
                Storage.MatchSlot3 = 58
            Case 59
                MatchSlot_3.BackgroundImage = My.Resources.num_59
                Storage.MatchSlot3 = 59
            ' Each label is one distinct whole number, so at most one branch runs. The ascending
            ' order aids reading and does not affect which image is chosen.
            Case 60
                MatchSlot_3.BackgroundImage = My.Resources.num_60
                Storage.MatchSlot3 = 60
            Case 61
                MatchSlot_3.BackgroundImage = My.Resources.num_61
                Storage.MatchSlot3 = 61
            Case 62
                MatchSlot_3.BackgroundImage = My.Resources.num_62
                Storage.MatchSlot3 = 62
            Case 63
                MatchSlot_3.BackgroundImage = My.Resources.num_63
                Storage.MatchSlot3 = 63
            Case 64
                MatchSlot_3.BackgroundImage = My.Resources.num_64
                Storage.MatchSlot3 = 64
            Case 65
                MatchSlot_3.BackgroundImage = My.Resources.num_65
                Storage.MatchSlot3 = 65
            Case 66
                MatchSlot_3.BackgroundImage = My.Resources.num_66
                Storage.MatchSlot3 = 66
            Case 67
                MatchSlot_3.BackgroundImage = My.Resources.num_67
                Storage.MatchSlot3 = 67
            Case 68
                MatchSlot_3.BackgroundImage = My.Resources.num_68
                Storage.MatchSlot3 = 68
            Case 69
                MatchSlot_3.BackgroundImage = My.Resources.num_69
                Storage.MatchSlot3 = 69
            ' The image is set before the write-back. If the resource read threw, the write-back
            ' would be skipped, but the stored value would still be the one that selected this
            ' branch.
            Case 70
                MatchSlot_3.BackgroundImage = My.Resources.num_70
                Storage.MatchSlot3 = 70
            Case 71
                MatchSlot_3.BackgroundImage = My.Resources.num_71
                Storage.MatchSlot3 = 71
            Case 72
                MatchSlot_3.BackgroundImage = My.Resources.num_72
                Storage.MatchSlot3 = 72
            Case 73
                MatchSlot_3.BackgroundImage = My.Resources.num_73
                Storage.MatchSlot3 = 73
            Case 74
                MatchSlot_3.BackgroundImage = My.Resources.num_74
                Storage.MatchSlot3 = 74
            Case 75
                MatchSlot_3.BackgroundImage = My.Resources.num_75
                Storage.MatchSlot3 = 75
            Case 76
                MatchSlot_3.BackgroundImage = My.Resources.num_76
                Storage.MatchSlot3 = 76
            Case 77
                MatchSlot_3.BackgroundImage = My.Resources.num_77
                Storage.MatchSlot3 = 77
            Case 78
                MatchSlot_3.BackgroundImage = My.Resources.num_78
                Storage.MatchSlot3 = 78
            Case 79
                MatchSlot_3.BackgroundImage = My.Resources.num_79
                Storage.MatchSlot3 = 79
            ' Store the new value in Storage.MatchSlot3 before calling this method. Calling it
            ' first draws the picture that belongs to the old value.
            Case 80
                MatchSlot_3.BackgroundImage = My.Resources.num_80
                Storage.MatchSlot3 = 80
            Case 81
                MatchSlot_3.BackgroundImage = My.Resources.num_81
                Storage.MatchSlot3 = 81
            Case 82
                MatchSlot_3.BackgroundImage = My.Resources.num_82
                Storage.MatchSlot3 = 82
            Case 83
                MatchSlot_3.BackgroundImage = My.Resources.num_83
                Storage.MatchSlot3 = 83
            Case 84
                MatchSlot_3.BackgroundImage = My.Resources.num_84
                Storage.MatchSlot3 = 84
            Case 85
                MatchSlot_3.BackgroundImage = My.Resources.num_85
                Storage.MatchSlot3 = 85
            Case 86
                MatchSlot_3.BackgroundImage = My.Resources.num_86
                Storage.MatchSlot3 = 86
            Case 87
                MatchSlot_3.BackgroundImage = My.Resources.num_87
                Storage.MatchSlot3 = 87
            Case 88
                MatchSlot_3.BackgroundImage = My.Resources.num_88
                Storage.MatchSlot3 = 88
            Case 89
                MatchSlot_3.BackgroundImage = My.Resources.num_89
                Storage.MatchSlot3 = 89
            ' Every whole number from 1 to 99 has its own Case, so no value inside the tile range
            ' leaves an older picture in place.
            Case 90
                MatchSlot_3.BackgroundImage = My.Resources.num_90
                Storage.MatchSlot3 = 90
            Case 91
                MatchSlot_3.BackgroundImage = My.Resources.num_91
                Storage.MatchSlot3 = 91
            Case 92
                MatchSlot_3.BackgroundImage = My.Resources.num_92
                Storage.MatchSlot3 = 92
            Case 93
                MatchSlot_3.BackgroundImage = My.Resources.num_93
                Storage.MatchSlot3 = 93
            Case 94
                MatchSlot_3.BackgroundImage = My.Resources.num_94
                Storage.MatchSlot3 = 94
            ' Dropping a label, say Case 95, would still compile. A stored 95 would then match
            ' nothing, and the slot would keep its previous image.
            Case 95
                MatchSlot_3.BackgroundImage = My.Resources.num_95
                Storage.MatchSlot3 = 95
            Case 96
                MatchSlot_3.BackgroundImage = My.Resources.num_96
                Storage.MatchSlot3 = 96
            Case 97
                MatchSlot_3.BackgroundImage = My.Resources.num_97
                Storage.MatchSlot3 = 97
            Case 98
                MatchSlot_3.BackgroundImage = My.Resources.num_98
                Storage.MatchSlot3 = 98
            ' 99 is the last tile, and num_99 is the largest name a two-digit suffix allows. Every
            ' handled value above it shows a box.
            Case 99
                MatchSlot_3.BackgroundImage = My.Resources.num_99
                Storage.MatchSlot3 = 99
            ' Value 100 is the only value that shows Money_Box2, and it sits just past the last
            ' numbered tile.
            Case 100
                ' Counting the branches, 99 values show tiles, one shows Money_Box2 and two show
                ' Star_Box, so the 102 handled values use 101 distinct resources.
                MatchSlot_3.BackgroundImage = My.Resources.Money_Box2
                Storage.MatchSlot3 = 100
            ' Value 101 is the first of the two values that show Star_Box.
            Case 101
                ' Star_Box appears in two branches, so replacing that resource changes the look of
                ' both 101 and 102 at once.
                MatchSlot_3.BackgroundImage = My.Resources.Star_Box
                Storage.MatchSlot3 = 101
            ' Value 102 uses the same Star_Box image as 101, so the two look the same on screen.
            ' Code that has to treat them differently must read Storage.MatchSlot3, not the
            ' picture.
            Case 102
                ' To give 102 a picture of its own, only this branch needs a new resource, and 101
                ' would keep Star_Box.
                MatchSlot_3.BackgroundImage = My.Resources.Star_Box
                ' 102 is written back here as the last handled value. Any block added after it,
                ' for 103, would need its label, image and write-back to agree just like the
                ' others.
                Storage.MatchSlot3 = 102
        End Select

    End Sub

End Class
