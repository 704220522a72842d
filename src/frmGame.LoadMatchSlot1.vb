Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the picture for the value currently in Storage.MatchSlot1 on the first match slot. It
    ''' reads the value once, sets at most one image and returns. It draws no other slot and picks
    ''' no number, so it has to be called again whenever the stored value changes, because the
    ''' picture box does not follow Storage on its own.
    ''' </summary>
    Public Sub LoadMatchSlot1()
        ' Only the values 1 to 102 are matched. There is no Case Else, so 0, a negative number or
        ' anything above 102 sets no image. Nothing is thrown, no default picture appears, and the
        ' picture box keeps whatever it showed before, which may belong to an earlier value.
        Select Case Storage.MatchSlot1
            ' Numbers 1 to 99 map to resources named num_ plus the value padded to two digits. For
            ' example, 7 shows num_07, 42 shows num_42 and 99 shows num_99. A number with no such
            ' resource needs both the resource and a case here.
            Case 1
                ' Case 1 is the lowest value that draws anything, and it already shows the padding
                ' rule at work: a stored 1 becomes num_01, not num_1.
                MatchSlot_1.BackgroundImage = My.Resources.num_01
                ' Each case writes back the value it just matched, so Storage.MatchSlot1 holds the
                ' same number after this method as before. Callers can rely on the method only
                ' changing the picture.
                Storage.MatchSlot1 = 1
            ' Visual Basic runs only the first Case equal to the stored number and then leaves the
            ' Select. There is no fall-through, so a stored 2 never reaches Case 3, and no Exit
            ' Select is needed.
            Case 2
                ' In every branch the Case label, the resource suffix and the number written back
                ' must agree. If a copied block kept Case 2 and num_02 but wrote back 3, a stored
                ' 2 would show num_02 and leave Storage.MatchSlot1 at 3.
                MatchSlot_1.BackgroundImage = My.Resources.num_02
                Storage.MatchSlot1 = 2
            Case 3
                MatchSlot_1.BackgroundImage = My.Resources.num_03
                Storage.MatchSlot1 = 3
            Case 4
                MatchSlot_1.BackgroundImage = My.Resources.num_04
                Storage.MatchSlot1 = 4
            Case 5
                ' Setting BackgroundImage makes the control draw the new image. Whether the image
                ' is stretched, tiled or centred depends on the control's BackgroundImageLayout,
                ' which this method never sets.
                MatchSlot_1.BackgroundImage = My.Resources.num_05
                Storage.MatchSlot1 = 5
            Case 6
                MatchSlot_1.BackgroundImage = My.Resources.num_06
                Storage.MatchSlot1 = 6
            Case 7
                MatchSlot_1.BackgroundImage = My.Resources.num_07
                Storage.MatchSlot1 = 7
            Case 8
                MatchSlot_1.BackgroundImage = My.Resources.num_08
                Storage.MatchSlot1 = 8
            ' 9 is the last single-digit value, so num_09 is the last resource name that carries a
            ' padding zero.
            Case 9
                MatchSlot_1.BackgroundImage = My.Resources.num_09
                Storage.MatchSlot1 = 9
            ' From 10 upward the number already has two digits, so the suffix is the number as
            ' written. A stored 10 shows num_10 and a stored 23 shows num_23.
            Case 10
                MatchSlot_1.BackgroundImage = My.Resources.num_10
                Storage.MatchSlot1 = 10
            Case 11
                MatchSlot_1.BackgroundImage = My.Resources.num_11
                Storage.MatchSlot1 = 11
            Case 12
                MatchSlot_1.BackgroundImage = My.Resources.num_12
                Storage.MatchSlot1 = 12
            Case 13
                MatchSlot_1.BackgroundImage = My.Resources.num_13
                Storage.MatchSlot1 = 13
            Case 14
                MatchSlot_1.BackgroundImage = My.Resources.num_14
                Storage.MatchSlot1 = 14
            Case 15
                MatchSlot_1.BackgroundImage = My.Resources.num_15
                Storage.MatchSlot1 = 15
            Case 16
                MatchSlot_1.BackgroundImage = My.Resources.num_16
                Storage.MatchSlot1 = 16
            Case 17
                MatchSlot_1.BackgroundImage = My.Resources.num_17
                Storage.MatchSlot1 = 17
            Case 18
                MatchSlot_1.BackgroundImage = My.Resources.num_18
                Storage.MatchSlot1 = 18
            ' From 10 to 99 the Case label and the resource suffix use the same two digits, as in
            ' Case 19 with num_19. This makes a mismatched pair easy to spot when reading down the
            ' list.
            Case 19
                MatchSlot_1.BackgroundImage = My.Resources.num_19
                Storage.MatchSlot1 = 19
            Case 20
                MatchSlot_1.BackgroundImage = My.Resources.num_20
                Storage.MatchSlot1 = 20
            Case 21
                MatchSlot_1.BackgroundImage = My.Resources.num_21
                Storage.MatchSlot1 = 21
            Case 22
                MatchSlot_1.BackgroundImage = My.Resources.num_22
                Storage.MatchSlot1 = 22
            Case 23
                MatchSlot_1.BackgroundImage = My.Resources.num_23
                Storage.MatchSlot1 = 23
            Case 24
                MatchSlot_1.BackgroundImage = My.Resources.num_24
                Storage.MatchSlot1 = 24
            Case 25
                MatchSlot_1.BackgroundImage = My.Resources.num_25
                Storage.MatchSlot1 = 25
            Case 26
                MatchSlot_1.BackgroundImage = My.Resources.num_26
                Storage.MatchSlot1 = 26
            ' BackgroundImage belongs to a Windows Forms control, so this method has to run on the
            ' thread that created the form. A call from another thread can raise an
            ' InvalidOperationException, so such a caller has to go through Invoke.
            Case 27
                MatchSlot_1.BackgroundImage = My.Resources.num_27
                Storage.MatchSlot1 = 27
            Case 28
                MatchSlot_1.BackgroundImage = My.Resources.num_28
                Storage.MatchSlot1 = 28
            Case 29
                MatchSlot_1.BackgroundImage = My.Resources.num_29
                Storage.MatchSlot1 = 29
            Case 30
                MatchSlot_1.BackgroundImage = My.Resources.num_30
                Storage.MatchSlot1 = 30
            Case 31
                MatchSlot_1.BackgroundImage = My.Resources.num_31
                Storage.MatchSlot1 = 31
            Case 32
                MatchSlot_1.BackgroundImage = My.Resources.num_32
                Storage.MatchSlot1 = 32
            Case 33
                MatchSlot_1.BackgroundImage = My.Resources.num_33
                Storage.MatchSlot1 = 33
            Case 34
                MatchSlot_1.BackgroundImage = My.Resources.num_34
                Storage.MatchSlot1 = 34
            Case 35
                MatchSlot_1.BackgroundImage = My.Resources.num_35
                Storage.MatchSlot1 = 35
            Case 36
                MatchSlot_1.BackgroundImage = My.Resources.num_36
                Storage.MatchSlot1 = 36
            Case 37
                MatchSlot_1.BackgroundImage = My.Resources.num_37
                Storage.MatchSlot1 = 37
            Case 38
                MatchSlot_1.BackgroundImage = My.Resources.num_38
                Storage.MatchSlot1 = 38
            Case 39
                MatchSlot_1.BackgroundImage = My.Resources.num_39
                Storage.MatchSlot1 = 39
            Case 40
                MatchSlot_1.BackgroundImage = My.Resources.num_40
                Storage.MatchSlot1 = 40
            Case 41
                MatchSlot_1.BackgroundImage = My.Resources.num_41
                Storage.MatchSlot1 = 41
            ' Only the first match slot is touched. LoadMatchSlot2 and LoadMatchSlot3 use the same
            ' value-to-picture table, entry for entry. A change to the mapping here has to be
            ' copied to both, or the same number would look different in different slots.
            Case 42
                MatchSlot_1.BackgroundImage = My.Resources.num_42
                Storage.MatchSlot1 = 42
            Case 43
                MatchSlot_1.BackgroundImage = My.Resources.num_43
                Storage.MatchSlot1 = 43
            Case 44
                MatchSlot_1.BackgroundImage = My.Resources.num_44
                Storage.MatchSlot1 = 44
            Case 45
                MatchSlot_1.BackgroundImage = My.Resources.num_45
                Storage.MatchSlot1 = 45
            Case 46
                MatchSlot_1.BackgroundImage = My.Resources.num_46
                Storage.MatchSlot1 = 46
            Case 47
                MatchSlot_1.BackgroundImage = My.Resources.num_47
                Storage.MatchSlot1 = 47
            Case 48
                MatchSlot_1.BackgroundImage = My.Resources.num_48
                Storage.MatchSlot1 = 48
            Case 49
                MatchSlot_1.BackgroundImage = My.Resources.num_49
                Storage.MatchSlot1 = 49
            ' Each label is a single, distinct whole number, so at most one branch can match. The
            ' ascending order only helps reading and does not decide which image is chosen.
            Case 50
                MatchSlot_1.BackgroundImage = My.Resources.num_50
                Storage.MatchSlot1 = 50
            Case 51
                MatchSlot_1.BackgroundImage = My.Resources.num_51
                Storage.MatchSlot1 = 51
            Case 52
                MatchSlot_1.BackgroundImage = My.Resources.num_52
                Storage.MatchSlot1 = 52
            Case 53
                MatchSlot_1.BackgroundImage = My.Resources.num_53
                Storage.MatchSlot1 = 53
            Case 54
                MatchSlot_1.BackgroundImage = My.Resources.num_54
                Storage.MatchSlot1 = 54
            Case 55
                MatchSlot_1.BackgroundImage = My.Resources.num_55
                Storage.MatchSlot1 = 55
            Case 56
                MatchSlot_1.BackgroundImage = My.Resources.num_56
                Storage.MatchSlot1 = 56
            Case 57
                MatchSlot_1.BackgroundImage = My.Resources.num_57
                Storage.MatchSlot1 = 57
            Case 58
                MatchSlot_1.BackgroundImage = My.Resources.num_58
                Storage.MatchSlot1 = 58
            Case 59
                MatchSlot_1.BackgroundImage = My.Resources.num_59
                Storage.MatchSlot1 = 59
            ' Inside each branch the picture is set before the value is written back. If reading
            ' the resource threw, the write-back would be skipped, but Storage.MatchSlot1 would
            ' still hold the value that selected this branch.
            Case 60
                MatchSlot_1.BackgroundImage = My.Resources.num_60
                Storage.MatchSlot1 = 60
            Case 61
                MatchSlot_1.BackgroundImage = My.Resources.num_61
                Storage.MatchSlot1 = 61
            Case 62
                MatchSlot_1.BackgroundImage = My.Resources.num_62
                Storage.MatchSlot1 = 62
            Case 63
                MatchSlot_1.BackgroundImage = My.Resources.num_63
                Storage.MatchSlot1 = 63
            Case 64
                MatchSlot_1.BackgroundImage = My.Resources.num_64
                Storage.MatchSlot1 = 64
            Case 65
                MatchSlot_1.BackgroundImage = My.Resources.num_65
                Storage.MatchSlot1 = 65
            Case 66
                MatchSlot_1.BackgroundImage = My.Resources.num_66
                Storage.MatchSlot1 = 66
            Case 67
                MatchSlot_1.BackgroundImage = My.Resources.num_67
                Storage.MatchSlot1 = 67
            Case 68
                MatchSlot_1.BackgroundImage = My.Resources.num_68
                Storage.MatchSlot1 = 68
            Case 69
                MatchSlot_1.BackgroundImage = My.Resources.num_69
                Storage.MatchSlot1 = 69
            Case 70
                MatchSlot_1.BackgroundImage = My.Resources.num_70
                Storage.MatchSlot1 = 70
            Case 71
                MatchSlot_1.BackgroundImage = My.Resources.num_71
                Storage.MatchSlot1 = 71
            Case 72
                MatchSlot_1.BackgroundImage = My.Resources.num_72
                Storage.MatchSlot1 = 72
            Case 73
                MatchSlot_1.BackgroundImage = My.Resources.num_73
                Storage.MatchSlot1 = 73
            Case 74
                MatchSlot_1.BackgroundImage = My.Resources.num_74
                Storage.MatchSlot1 = 74
            Case 75
                MatchSlot_1.BackgroundImage = My.Resources.num_75
                Storage.MatchSlot1 = 75
            Case 76
                MatchSlot_1.BackgroundImage = My.Resources.num_76
                Storage.MatchSlot1 = 76
            ' The stored value has to be assigned before this method is called. Calling the method
            ' first draws the picture that belongs to the previous value.
            Case 77
                MatchSlot_1.BackgroundImage = My.Resources.num_77
                Storage.MatchSlot1 = 77
            Case 78
                MatchSlot_1.BackgroundImage = My.Resources.num_78
                Storage.MatchSlot1 = 78
            Case 79
                MatchSlot_1.BackgroundImage = My.Resources.num_79
                Storage.MatchSlot1 = 79
            Case 80
                MatchSlot_1.BackgroundImage = My.Resources.num_80
                Storage.MatchSlot1 = 80
            Case 81
                MatchSlot_1.BackgroundImage = My.Resources.num_81
                Storage.MatchSlot1 = 81
            Case 82
                MatchSlot_1.BackgroundImage = My.Resources.num_82
                Storage.MatchSlot1 = 82
            Case 83
                MatchSlot_1.BackgroundImage = My.Resources.num_83
                Storage.MatchSlot1 = 83
            Case 84
                MatchSlot_1.BackgroundImage = My.Resources.num_84
                Storage.MatchSlot1 = 84
            Case 85
                MatchSlot_1.BackgroundImage = My.Resources.num_85
                Storage.MatchSlot1 = 85
            Case 86
                MatchSlot_1.BackgroundImage = My.Resources.num_86
                Storage.MatchSlot1 = 86
            Case 87
                MatchSlot_1.BackgroundImage = My.Resources.num_87
                Storage.MatchSlot1 = 87
            Case 88
                MatchSlot_1.BackgroundImage = My.Resources.num_88
                Storage.MatchSlot1 = 88
            Case 89
                MatchSlot_1.BackgroundImage = My.Resources.num_89
                Storage.MatchSlot1 = 89
            ' The tile range has no gaps, because every whole number from 1 to 99 has its own
            ' Case. No stored value inside that range leaves an older picture on screen.
            Case 90
                MatchSlot_1.BackgroundImage = My.Resources.num_90
                Storage.MatchSlot1 = 90
            Case 91
                MatchSlot_1.BackgroundImage = My.Resources.num_91
                Storage.MatchSlot1 = 91
            Case 92
                MatchSlot_1.BackgroundImage = My.Resources.num_92
                Storage.MatchSlot1 = 92
            Case 93
                MatchSlot_1.BackgroundImage = My.Resources.num_93
                Storage.MatchSlot1 = 93
            Case 94
                MatchSlot_1.BackgroundImage = My.Resources.num_94
                Storage.MatchSlot1 = 94
            Case 95
                MatchSlot_1.BackgroundImage = My.Resources.num_95
                Storage.MatchSlot1 = 95
            Case 96
                MatchSlot_1.BackgroundImage = My.Resources.num_96
                Storage.MatchSlot1 = 96
            ' Removing one of these labels, say Case 97, would still compile. A stored 97 would
            ' then match nothing, and the slot would keep its earlier image with no error.
            Case 97
                MatchSlot_1.BackgroundImage = My.Resources.num_97
                Storage.MatchSlot1 = 97
            Case 98
                MatchSlot_1.BackgroundImage = My.Resources.num_98
                Storage.MatchSlot1 = 98
            ' 99 is the highest value that still uses a num_ tile, and num_99 is the largest name
            ' a two-digit suffix allows. Every handled value above it shows a box image.
            Case 99
                MatchSlot_1.BackgroundImage = My.Resources.num_99
                Storage.MatchSlot1 = 99
            ' 100 is not a number tile. It shows Money_Box2 instead of a num_ image, so num_100 is
            ' never used.
            Case 100
                ' Across the whole Select, 99 values show tiles, one shows Money_Box2 and two show
                ' Star_Box, so the 102 handled values use 101 distinct resources.
                MatchSlot_1.BackgroundImage = My.Resources.Money_Box2
                Storage.MatchSlot1 = 100
            ' 101 and 102 share the Star_Box image, so the two values look the same on screen.
            ' Code that must treat them differently has to read Storage.MatchSlot1 rather than the
            ' picture.
            Case 101
                ' Star_Box is used in two branches, so replacing that resource changes the look of
                ' both 101 and 102 at once.
                MatchSlot_1.BackgroundImage = My.Resources.Star_Box
                Storage.MatchSlot1 = 101
            Case 102
                ' My.Resources exposes Star_Box as a typed property, so renaming or removing it
                ' makes this branch and Case 101 fail to compile rather than fail at run time. To
                ' give 102 its own picture, only this branch needs a new resource.
                MatchSlot_1.BackgroundImage = My.Resources.Star_Box
                ' The method ends right after End Select and redraws no other slot. A caller that
                ' changed several slot values must call LoadMatchSlot1, LoadMatchSlot2 and
                ' LoadMatchSlot3 in turn.
                Storage.MatchSlot1 = 102
        End Select
    End Sub

End Class
