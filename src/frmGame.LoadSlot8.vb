Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows slot eight's picture for the value already in Storage.Slot8, and raises a
    ''' special-action flag for the three box values. Storage must be assigned before this runs, or
    ''' reading Slot8 throws a NullReferenceException.
    ''' </summary>
    Sub LoadSlot8()
        ' Only values 1 to 102 have a case. Zero, negative values and anything above 102 fall
        ' through silently: the slot keeps whatever picture it had, and no flag changes.
        Select Case (Storage.Slot8)
            ' Each number value n maps to the tile resource named with n padded to two digits, so
            ' 7 shows num_07 and 42 shows num_42. A new number range needs both a resource with
            ' that name and its own case here, because nothing derives the name automatically.
            Case 1
                ' Stored 1 shows num_01. Unlike LoadSlot7, this method uses the stored value
                ' itself as the case key, with no minus one, so the key, the resource number and
                ' the written-back value are all the same number.
                Slot_8.BackgroundImage = My.Resources.num_01
                ' This writes back exactly the value the Select Case just matched, so Slot8 is
                ' unchanged after the call. Repeated calls keep showing num_01 and never advance
                ' the slot.
                Storage.Slot8 = 1
            Case 2
                Slot_8.BackgroundImage = My.Resources.num_02
                Storage.Slot8 = 2
            Case 3
                Slot_8.BackgroundImage = My.Resources.num_03
                Storage.Slot8 = 3
            Case 4
                Slot_8.BackgroundImage = My.Resources.num_04
                Storage.Slot8 = 4
            Case 5
                Slot_8.BackgroundImage = My.Resources.num_05
                Storage.Slot8 = 5
            Case 6
                Slot_8.BackgroundImage = My.Resources.num_06
                Storage.Slot8 = 6
            Case 7
                Slot_8.BackgroundImage = My.Resources.num_07
                Storage.Slot8 = 7
            Case 8
                Slot_8.BackgroundImage = My.Resources.num_08
                Storage.Slot8 = 8
            ' Value 9 is the last one that needs the padding zero and shows num_09. Values 10 and
            ' above use their digits as they are, as in num_10 below.
            Case 9
                Slot_8.BackgroundImage = My.Resources.num_09
                Storage.Slot8 = 9
            ' Value 10 shows num_10. Every case from 1 to 99 has the same two lines, so a gap or a
            ' typo in one case would make that single value fall through silently rather than show
            ' a wrong picture.
            Case 10
                Slot_8.BackgroundImage = My.Resources.num_10
                Storage.Slot8 = 10
            Case 11
                Slot_8.BackgroundImage = My.Resources.num_11
                Storage.Slot8 = 11
            Case 12
                Slot_8.BackgroundImage = My.Resources.num_12
                Storage.Slot8 = 12
            Case 13
                Slot_8.BackgroundImage = My.Resources.num_13
                Storage.Slot8 = 13
            Case 14
                Slot_8.BackgroundImage = My.Resources.num_14
                Storage.Slot8 = 14
            Case 15
                Slot_8.BackgroundImage = My.Resources.num_15
                Storage.Slot8 = 15
            Case 16
                Slot_8.BackgroundImage = My.Resources.num_16
                Storage.Slot8 = 16
            Case 17
                Slot_8.BackgroundImage = My.Resources.num_17
                Storage.Slot8 = 17
            Case 18
                Slot_8.BackgroundImage = My.Resources.num_18
                Storage.Slot8 = 18
            Case 19
                Slot_8.BackgroundImage = My.Resources.num_19
                Storage.Slot8 = 19
            ' Storage.Slot8 is tested once when the Select Case starts. Writing it inside a case
            ' does not lead to a second match, and the value written here is not tested again
            ' until the next call.
            Case 20
                Slot_8.BackgroundImage = My.Resources.num_20
                Storage.Slot8 = 20
            Case 21
                Slot_8.BackgroundImage = My.Resources.num_21
                Storage.Slot8 = 21
            Case 22
                Slot_8.BackgroundImage = My.Resources.num_22
                Storage.Slot8 = 22
            Case 23
                Slot_8.BackgroundImage = My.Resources.num_23
                Storage.Slot8 = 23
            Case 24
                Slot_8.BackgroundImage = My.Resources.num_24
                Storage.Slot8 = 24
            Case 25
                Slot_8.BackgroundImage = My.Resources.num_25
                Storage.Slot8 = 25
            Case 26
                Slot_8.BackgroundImage = My.Resources.num_26
                Storage.Slot8 = 26
            Case 27
                Slot_8.BackgroundImage = My.Resources.num_27
                Storage.Slot8 = 27
            Case 28
                Slot_8.BackgroundImage = My.Resources.num_28
                Storage.Slot8 = 28
            Case 29
                Slot_8.BackgroundImage = My.Resources.num_29
                Storage.Slot8 = 29
            ' Value 30 shows num_30. Each case constant here matches both its resource number and
            ' the value it writes back. Keeping those three in step when editing a case keeps the
            ' picture and Slot8 in agreement.
            Case 30
                Slot_8.BackgroundImage = My.Resources.num_30
                Storage.Slot8 = 30
            Case 31
                Slot_8.BackgroundImage = My.Resources.num_31
                Storage.Slot8 = 31
            Case 32
                Slot_8.BackgroundImage = My.Resources.num_32
                Storage.Slot8 = 32
            Case 33
                Slot_8.BackgroundImage = My.Resources.num_33
                Storage.Slot8 = 33
            Case 34
                Slot_8.BackgroundImage = My.Resources.num_34
                Storage.Slot8 = 34
            Case 35
                Slot_8.BackgroundImage = My.Resources.num_35
                Storage.Slot8 = 35
            Case 36
                Slot_8.BackgroundImage = My.Resources.num_36
                Storage.Slot8 = 36
            Case 37
                Slot_8.BackgroundImage = My.Resources.num_37
                Storage.Slot8 = 37
            Case 38
                Slot_8.BackgroundImage = My.Resources.num_38
                Storage.Slot8 = 38
            Case 39
                Slot_8.BackgroundImage = My.Resources.num_39
                Storage.Slot8 = 39
            Case 40
                Slot_8.BackgroundImage = My.Resources.num_40
                Storage.Slot8 = 40
            Case 41
                Slot_8.BackgroundImage = My.Resources.num_41
                Storage.Slot8 = 41
            Case 42
                Slot_8.BackgroundImage = My.Resources.num_42
                Storage.Slot8 = 42
            Case 43
                Slot_8.BackgroundImage = My.Resources.num_43
                Storage.Slot8 = 43
            Case 44
                Slot_8.BackgroundImage = My.Resources.num_44
                Storage.Slot8 = 44
            Case 45
                Slot_8.BackgroundImage = My.Resources.num_45
                Storage.Slot8 = 45
            Case 46
                Slot_8.BackgroundImage = My.Resources.num_46
                Storage.Slot8 = 46
            Case 47
                Slot_8.BackgroundImage = My.Resources.num_47
                Storage.Slot8 = 47
            Case 48
                Slot_8.BackgroundImage = My.Resources.num_48
                Storage.Slot8 = 48
            Case 49
                Slot_8.BackgroundImage = My.Resources.num_49
                Storage.Slot8 = 49
            ' Value 50 shows num_50. The same tile in LoadSlot7 sits under Case 49 because of that
            ' method's minus one, so the two Select Case blocks cannot be lined up key for key.
            Case 50
                Slot_8.BackgroundImage = My.Resources.num_50
                Storage.Slot8 = 50
            Case 51
                Slot_8.BackgroundImage = My.Resources.num_51
                Storage.Slot8 = 51
            Case 52
                Slot_8.BackgroundImage = My.Resources.num_52
                Storage.Slot8 = 52
            Case 53
                Slot_8.BackgroundImage = My.Resources.num_53
                Storage.Slot8 = 53
            Case 54
                Slot_8.BackgroundImage = My.Resources.num_54
                Storage.Slot8 = 54
            Case 55
                Slot_8.BackgroundImage = My.Resources.num_55
                Storage.Slot8 = 55
            Case 56
                Slot_8.BackgroundImage = My.Resources.num_56
                Storage.Slot8 = 56
            Case 57
                Slot_8.BackgroundImage = My.Resources.num_57
                Storage.Slot8 = 57
            Case 58
                Slot_8.BackgroundImage = My.Resources.num_58
                Storage.Slot8 = 58
            Case 59
                Slot_8.BackgroundImage = My.Resources.num_59
                Storage.Slot8 = 59
            Case 60
                Slot_8.BackgroundImage = My.Resources.num_60
                Storage.Slot8 = 60
            Case 61
                Slot_8.BackgroundImage = My.Resources.num_61
                Storage.Slot8 = 61
            Case 62
                Slot_8.BackgroundImage = My.Resources.num_62
                Storage.Slot8 = 62
            Case 63
                Slot_8.BackgroundImage = My.Resources.num_63
                Storage.Slot8 = 63
            Case 64
                Slot_8.BackgroundImage = My.Resources.num_64
                Storage.Slot8 = 64
            Case 65
                Slot_8.BackgroundImage = My.Resources.num_65
                Storage.Slot8 = 65
            Case 66
                Slot_8.BackgroundImage = My.Resources.num_66
                Storage.Slot8 = 66
            Case 67
                Slot_8.BackgroundImage = My.Resources.num_67
                Storage.Slot8 = 67
            Case 68
                Slot_8.BackgroundImage = My.Resources.num_68
                Storage.Slot8 = 68
            Case 69
                Slot_8.BackgroundImage = My.Resources.num_69
                Storage.Slot8 = 69
            ' This method reads and writes only Slot_8, Slot8 and the two s8 flags. Calling it has
            ' no effect on slot seven's picture or fields.
            Case 70
                Slot_8.BackgroundImage = My.Resources.num_70
                Storage.Slot8 = 70
            Case 71
                Slot_8.BackgroundImage = My.Resources.num_71
                Storage.Slot8 = 71
            Case 72
                Slot_8.BackgroundImage = My.Resources.num_72
                Storage.Slot8 = 72
            Case 73
                Slot_8.BackgroundImage = My.Resources.num_73
                Storage.Slot8 = 73
            Case 74
                Slot_8.BackgroundImage = My.Resources.num_74
                Storage.Slot8 = 74
            Case 75
                Slot_8.BackgroundImage = My.Resources.num_75
                Storage.Slot8 = 75
            Case 76
                Slot_8.BackgroundImage = My.Resources.num_76
                Storage.Slot8 = 76
            Case 77
                Slot_8.BackgroundImage = My.Resources.num_77
                Storage.Slot8 = 77
            Case 78
                Slot_8.BackgroundImage = My.Resources.num_78
                Storage.Slot8 = 78
            Case 79
                Slot_8.BackgroundImage = My.Resources.num_79
                Storage.Slot8 = 79
            Case 80
                Slot_8.BackgroundImage = My.Resources.num_80
                Storage.Slot8 = 80
            Case 81
                Slot_8.BackgroundImage = My.Resources.num_81
                Storage.Slot8 = 81
            Case 82
                Slot_8.BackgroundImage = My.Resources.num_82
                Storage.Slot8 = 82
            Case 83
                Slot_8.BackgroundImage = My.Resources.num_83
                Storage.Slot8 = 83
            Case 84
                Slot_8.BackgroundImage = My.Resources.num_84
                Storage.Slot8 = 84
            Case 85
                Slot_8.BackgroundImage = My.Resources.num_85
                Storage.Slot8 = 85
            Case 86
                Slot_8.BackgroundImage = My.Resources.num_86
                Storage.Slot8 = 86
            Case 87
                Slot_8.BackgroundImage = My.Resources.num_87
                Storage.Slot8 = 87
            Case 88
                Slot_8.BackgroundImage = My.Resources.num_88
                Storage.Slot8 = 88
            Case 89
                Slot_8.BackgroundImage = My.Resources.num_89
                Storage.Slot8 = 89
            Case 90
                Slot_8.BackgroundImage = My.Resources.num_90
                Storage.Slot8 = 90
            Case 91
                Slot_8.BackgroundImage = My.Resources.num_91
                Storage.Slot8 = 91
            Case 92
                Slot_8.BackgroundImage = My.Resources.num_92
                Storage.Slot8 = 92
            Case 93
                Slot_8.BackgroundImage = My.Resources.num_93
                Storage.Slot8 = 93
            Case 94
                Slot_8.BackgroundImage = My.Resources.num_94
                Storage.Slot8 = 94
            Case 95
                Slot_8.BackgroundImage = My.Resources.num_95
                Storage.Slot8 = 95
            Case 96
                Slot_8.BackgroundImage = My.Resources.num_96
                Storage.Slot8 = 96
            Case 97
                Slot_8.BackgroundImage = My.Resources.num_97
                Storage.Slot8 = 97
            Case 98
                Slot_8.BackgroundImage = My.Resources.num_98
                Storage.Slot8 = 98
            ' Value 99 is the last numbered tile and shows num_99. In LoadSlot7, key 99 is the
            ' money tile instead, because that method subtracts one before choosing a case.
            Case 99
                Slot_8.BackgroundImage = My.Resources.num_99
                Storage.Slot8 = 99
            ' Value 100 is the money box. It is the only case that sets s8SpecialAction1.
            Case 100
                ' Money_Box2 is the same resource that LoadSlot7 uses for its money case, so both
                ' slots show the same money picture.
                Slot_8.BackgroundImage = My.Resources.Money_Box2
                ' Slot8 stays at 100, so a repeated call returns to this case, shows the money box
                ' again and sets the flag to True again.
                Storage.Slot8 = 100
                ' The flag is only ever set to True in this method and never cleared here. If slot
                ' eight later gets a plain number, the flag stays True unless other code resets
                ' it.
                Storage.s8SpecialAction1 = True
            ' Values 101 and 102 both show Star_Box, so the picture alone cannot tell them apart.
            ' Any logic that needs to distinguish them has to read Storage.Slot8, not the flags or
            ' the image.
            Case 101
                ' Value 101 shows the star picture and sets only s8SpecialAction2.
                ' s8SpecialAction1 is left alone, so if an earlier call set it, both flags are now
                ' True.
                Slot_8.BackgroundImage = My.Resources.Star_Box
                Storage.Slot8 = 101
                Storage.s8SpecialAction2 = True
            ' Value 102 is the highest handled value. 103 and anything above it have no case and
            ' change nothing.
            Case 102
                Slot_8.BackgroundImage = My.Resources.Star_Box
                Storage.Slot8 = 102
                ' This case differs from Case 101 only in the value written back. The flag and the
                ' picture are identical, so only Slot8 records which star value was shown.
                Storage.s8SpecialAction2 = True
        End Select
    End Sub
End Class
