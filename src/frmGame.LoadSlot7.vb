Partial Public Class frmGame
    Inherits Form

#Region "Load Slots"
    ''' <summary>
    ''' Shows the picture for the seventh slot from Me.Storage.Slot7. For the two top tile kinds it
    ''' also raises a bonus flag in Storage. Each handled case writes back the value that selected
    ''' it, so a call never changes Slot7 itself. For example, a stored 42 gives tileIndex 41 and
    ''' picture num_42, and Slot7 stays 42. Values below 1 or above 102 match no case, so the
    ''' picture, Slot7 and every flag keep their earlier state.
    ''' </summary>
    Sub LoadSlot7()
        ' Storage must be assigned before this runs, or this line throws a NullReferenceException.
        ' The minus one turns the stored value into a zero-based case key: stored 1 maps to Case
        ' 0, stored 100 to Case 99 and stored 102 to Case 101.
        Dim tileIndex As Integer = Me.Storage.Slot7 - 1

        ' Cases 0 to 98 are the numbered tiles. Each uses resource num_NN, where NN is the stored
        ' value padded to two digits. The case key, the resource name and the written-back value
        ' all come from one stored value, so adding or renumbering a tile means changing all three
        ' together.
        Select Case tileIndex
            ' Stored value 1 is the lowest value that reaches any case, because the minus one
            ' turns it into key 0. A stored 0 becomes key -1 and matches nothing, so the picture,
            ' Slot7 and both flags stay as they were before the call.
            Case 0
                ' This assignment replaces whatever image Slot_7 showed before. How the picture is
                ' sized and placed inside the control depends on the control's own
                ' BackgroundImageLayout, which this method never sets.
                Slot_7.BackgroundImage = My.Resources.num_01
                ' Writes back the value that selected this case. Repeated calls therefore show the
                ' same picture and do not advance the slot.
                Me.Storage.Slot7 = 1
            ' From here to key 98 every case follows one pattern. Key k shows the num_ resource
            ' for k plus one, padded to two digits, and writes k plus one back. So key 1 means
            ' stored 2, picture num_02 and Slot7 left at 2.
            Case 1
                Slot_7.BackgroundImage = My.Resources.num_02
                Me.Storage.Slot7 = 2
            Case 2
                Slot_7.BackgroundImage = My.Resources.num_03
                Me.Storage.Slot7 = 3
            Case 3
                Slot_7.BackgroundImage = My.Resources.num_04
                Me.Storage.Slot7 = 4
            Case 4
                Slot_7.BackgroundImage = My.Resources.num_05
                Me.Storage.Slot7 = 5
            Case 5
                Slot_7.BackgroundImage = My.Resources.num_06
                Me.Storage.Slot7 = 6
            Case 6
                Slot_7.BackgroundImage = My.Resources.num_07
                Me.Storage.Slot7 = 7
            Case 7
                Slot_7.BackgroundImage = My.Resources.num_08
                Me.Storage.Slot7 = 8
            ' Key 8 comes from stored 9, which still needs the padding zero and so uses num_09.
            ' The next case is the first without a leading zero.
            Case 8
                Slot_7.BackgroundImage = My.Resources.num_09
                Me.Storage.Slot7 = 9
            ' Key 9 comes from stored 10 and shows num_10. From here upward the resource number is
            ' the stored value as written, with no padding.
            Case 9
                Slot_7.BackgroundImage = My.Resources.num_10
                ' The written-back value matches the picture just shown. After the call, code that
                ' reads Slot7 gets 10, the same number that num_10 displays.
                Me.Storage.Slot7 = 10
            Case 10
                Slot_7.BackgroundImage = My.Resources.num_11
                Me.Storage.Slot7 = 11
            Case 11
                Slot_7.BackgroundImage = My.Resources.num_12
                Me.Storage.Slot7 = 12
            Case 12
                Slot_7.BackgroundImage = My.Resources.num_13
                Me.Storage.Slot7 = 13
            Case 13
                Slot_7.BackgroundImage = My.Resources.num_14
                Me.Storage.Slot7 = 14
            Case 14
                Slot_7.BackgroundImage = My.Resources.num_15
                Me.Storage.Slot7 = 15
            Case 15
                Slot_7.BackgroundImage = My.Resources.num_16
                Me.Storage.Slot7 = 16
            Case 16
                Slot_7.BackgroundImage = My.Resources.num_17
                Me.Storage.Slot7 = 17
            Case 17
                Slot_7.BackgroundImage = My.Resources.num_18
                Me.Storage.Slot7 = 18
            Case 18
                Slot_7.BackgroundImage = My.Resources.num_19
                Me.Storage.Slot7 = 19
            Case 19
                Slot_7.BackgroundImage = My.Resources.num_20
                Me.Storage.Slot7 = 20
            Case 20
                Slot_7.BackgroundImage = My.Resources.num_21
                Me.Storage.Slot7 = 21
            Case 21
                Slot_7.BackgroundImage = My.Resources.num_22
                Me.Storage.Slot7 = 22
            Case 22
                Slot_7.BackgroundImage = My.Resources.num_23
                Me.Storage.Slot7 = 23
            Case 23
                Slot_7.BackgroundImage = My.Resources.num_24
                Me.Storage.Slot7 = 24
            Case 24
                Slot_7.BackgroundImage = My.Resources.num_25
                ' Writing Slot7 inside a case cannot lead to a second match. tileIndex was copied
                ' from Slot7 before the Select Case, and Select Case tests its expression only
                ' once per call, so the value written here is not tested again until the next
                ' call.
                Me.Storage.Slot7 = 25
            Case 25
                Slot_7.BackgroundImage = My.Resources.num_26
                Me.Storage.Slot7 = 26
            Case 26
                Slot_7.BackgroundImage = My.Resources.num_27
                Me.Storage.Slot7 = 27
            Case 27
                Slot_7.BackgroundImage = My.Resources.num_28
                Me.Storage.Slot7 = 28
            Case 28
                Slot_7.BackgroundImage = My.Resources.num_29
                Me.Storage.Slot7 = 29
            Case 29
                Slot_7.BackgroundImage = My.Resources.num_30
                Me.Storage.Slot7 = 30
            Case 30
                Slot_7.BackgroundImage = My.Resources.num_31
                Me.Storage.Slot7 = 31
            Case 31
                Slot_7.BackgroundImage = My.Resources.num_32
                Me.Storage.Slot7 = 32
            Case 32
                Slot_7.BackgroundImage = My.Resources.num_33
                Me.Storage.Slot7 = 33
            Case 33
                Slot_7.BackgroundImage = My.Resources.num_34
                Me.Storage.Slot7 = 34
            Case 34
                Slot_7.BackgroundImage = My.Resources.num_35
                Me.Storage.Slot7 = 35
            Case 35
                Slot_7.BackgroundImage = My.Resources.num_36
                Me.Storage.Slot7 = 36
            Case 36
                Slot_7.BackgroundImage = My.Resources.num_37
                Me.Storage.Slot7 = 37
            Case 37
                Slot_7.BackgroundImage = My.Resources.num_38
                Me.Storage.Slot7 = 38
            Case 38
                Slot_7.BackgroundImage = My.Resources.num_39
                Me.Storage.Slot7 = 39
            Case 39
                Slot_7.BackgroundImage = My.Resources.num_40
                Me.Storage.Slot7 = 40
            Case 40
                Slot_7.BackgroundImage = My.Resources.num_41
                Me.Storage.Slot7 = 41
            Case 41
                Slot_7.BackgroundImage = My.Resources.num_42
                Me.Storage.Slot7 = 42
            Case 42
                Slot_7.BackgroundImage = My.Resources.num_43
                Me.Storage.Slot7 = 43
            Case 43
                Slot_7.BackgroundImage = My.Resources.num_44
                Me.Storage.Slot7 = 44
            Case 44
                Slot_7.BackgroundImage = My.Resources.num_45
                Me.Storage.Slot7 = 45
            Case 45
                Slot_7.BackgroundImage = My.Resources.num_46
                Me.Storage.Slot7 = 46
            Case 46
                Slot_7.BackgroundImage = My.Resources.num_47
                Me.Storage.Slot7 = 47
            Case 47
                Slot_7.BackgroundImage = My.Resources.num_48
                Me.Storage.Slot7 = 48
            Case 48
                Slot_7.BackgroundImage = My.Resources.num_49
                Me.Storage.Slot7 = 49
            ' Key 49 comes from stored 50 and shows num_50. In this method the case key is always
            ' one less than both the resource number and the written-back value. That gap is the
            ' first thing to check when a case seems to show the wrong tile.
            Case 49
                Slot_7.BackgroundImage = My.Resources.num_50
                Me.Storage.Slot7 = 50
            Case 50
                Slot_7.BackgroundImage = My.Resources.num_51
                Me.Storage.Slot7 = 51
            Case 51
                Slot_7.BackgroundImage = My.Resources.num_52
                Me.Storage.Slot7 = 52
            Case 52
                Slot_7.BackgroundImage = My.Resources.num_53
                Me.Storage.Slot7 = 53
            Case 53
                Slot_7.BackgroundImage = My.Resources.num_54
                Me.Storage.Slot7 = 54
            Case 54
                Slot_7.BackgroundImage = My.Resources.num_55
                Me.Storage.Slot7 = 55
            Case 55
                Slot_7.BackgroundImage = My.Resources.num_56
                Me.Storage.Slot7 = 56
            Case 56
                Slot_7.BackgroundImage = My.Resources.num_57
                Me.Storage.Slot7 = 57
            Case 57
                Slot_7.BackgroundImage = My.Resources.num_58
                Me.Storage.Slot7 = 58
            Case 58
                Slot_7.BackgroundImage = My.Resources.num_59
                Me.Storage.Slot7 = 59
            Case 59
                Slot_7.BackgroundImage = My.Resources.num_60
                Me.Storage.Slot7 = 60
            Case 60
                Slot_7.BackgroundImage = My.Resources.num_61
                Me.Storage.Slot7 = 61
            Case 61
                Slot_7.BackgroundImage = My.Resources.num_62
                Me.Storage.Slot7 = 62
            Case 62
                Slot_7.BackgroundImage = My.Resources.num_63
                Me.Storage.Slot7 = 63
            Case 63
                Slot_7.BackgroundImage = My.Resources.num_64
                Me.Storage.Slot7 = 64
            Case 64
                Slot_7.BackgroundImage = My.Resources.num_65
                Me.Storage.Slot7 = 65
            Case 65
                Slot_7.BackgroundImage = My.Resources.num_66
                Me.Storage.Slot7 = 66
            Case 66
                Slot_7.BackgroundImage = My.Resources.num_67
                Me.Storage.Slot7 = 67
            Case 67
                Slot_7.BackgroundImage = My.Resources.num_68
                Me.Storage.Slot7 = 68
            Case 68
                Slot_7.BackgroundImage = My.Resources.num_69
                Me.Storage.Slot7 = 69
            ' The method reads and writes only Slot_7, Slot7 and the two s7 flags. Calling it
            ' leaves slot eight's picture and fields as they were. LoadSlot8 handles that slot
            ' with its own Select Case.
            Case 69
                Slot_7.BackgroundImage = My.Resources.num_70
                Me.Storage.Slot7 = 70
            Case 70
                Slot_7.BackgroundImage = My.Resources.num_71
                Me.Storage.Slot7 = 71
            Case 71
                Slot_7.BackgroundImage = My.Resources.num_72
                Me.Storage.Slot7 = 72
            Case 72
                Slot_7.BackgroundImage = My.Resources.num_73
                Me.Storage.Slot7 = 73
            Case 73
                Slot_7.BackgroundImage = My.Resources.num_74
                Me.Storage.Slot7 = 74
            Case 74
                Slot_7.BackgroundImage = My.Resources.num_75
                Me.Storage.Slot7 = 75
            Case 75
                Slot_7.BackgroundImage = My.Resources.num_76
                Me.Storage.Slot7 = 76
            Case 76
                Slot_7.BackgroundImage = My.Resources.num_77
                Me.Storage.Slot7 = 77
            Case 77
                Slot_7.BackgroundImage = My.Resources.num_78
                Me.Storage.Slot7 = 78
            Case 78
                Slot_7.BackgroundImage = My.Resources.num_79
                Me.Storage.Slot7 = 79
            Case 79
                Slot_7.BackgroundImage = My.Resources.num_80
                Me.Storage.Slot7 = 80
            Case 80
                Slot_7.BackgroundImage = My.Resources.num_81
                Me.Storage.Slot7 = 81
            Case 81
                Slot_7.BackgroundImage = My.Resources.num_82
                Me.Storage.Slot7 = 82
            Case 82
                Slot_7.BackgroundImage = My.Resources.num_83
                Me.Storage.Slot7 = 83
            Case 83
                Slot_7.BackgroundImage = My.Resources.num_84
                Me.Storage.Slot7 = 84
            Case 84
                Slot_7.BackgroundImage = My.Resources.num_85
                Me.Storage.Slot7 = 85
            Case 85
                Slot_7.BackgroundImage = My.Resources.num_86
                Me.Storage.Slot7 = 86
            Case 86
                Slot_7.BackgroundImage = My.Resources.num_87
                Me.Storage.Slot7 = 87
            Case 87
                Slot_7.BackgroundImage = My.Resources.num_88
                Me.Storage.Slot7 = 88
            Case 88
                Slot_7.BackgroundImage = My.Resources.num_89
                Me.Storage.Slot7 = 89
            Case 89
                Slot_7.BackgroundImage = My.Resources.num_90
                Me.Storage.Slot7 = 90
            Case 90
                Slot_7.BackgroundImage = My.Resources.num_91
                Me.Storage.Slot7 = 91
            Case 91
                Slot_7.BackgroundImage = My.Resources.num_92
                Me.Storage.Slot7 = 92
            Case 92
                Slot_7.BackgroundImage = My.Resources.num_93
                Me.Storage.Slot7 = 93
            Case 93
                Slot_7.BackgroundImage = My.Resources.num_94
                Me.Storage.Slot7 = 94
            Case 94
                Slot_7.BackgroundImage = My.Resources.num_95
                Me.Storage.Slot7 = 95
            Case 95
                Slot_7.BackgroundImage = My.Resources.num_96
                Me.Storage.Slot7 = 96
            Case 96
                Slot_7.BackgroundImage = My.Resources.num_97
                Me.Storage.Slot7 = 97
            Case 97
                Slot_7.BackgroundImage = My.Resources.num_98
                Me.Storage.Slot7 = 98
            ' Key 98 is the last numbered tile: stored 99 shows num_99 and writes back 99. Every
            ' stored value from 100 upward leaves the numbered range and reaches the box cases
            ' below.
            Case 98
                Slot_7.BackgroundImage = My.Resources.num_99
                Me.Storage.Slot7 = 99
            ' Key 99 here is not tile 99. LoadSlot8 uses the stored value as its key with no
            ' offset, so its Case 99 shows num_99, while Case 99 in this method shows the money
            ' tile for stored 100. Copying a case between the two methods means shifting its key
            ' by one.
            Case 99
                ' Stored value 100 is the money tile, the first value past the numbered range of 1
                ' to 99.
                Slot_7.BackgroundImage = My.Resources.Money_Box2
                ' Slot7 keeps the value that selected this case, so a later call comes back here,
                ' shows the money tile again and sets the flag to True again.
                Me.Storage.Slot7 = 100
                ' This method only ever sets the flag to True and never clears it. It stays True
                ' across later calls that show a numbered tile.
                Me.Storage.s7SpecialAction1 = True
            ' Key 100 comes from stored 101. It is the first of the two star cases, which differ
            ' only in the value they write back.
            Case 100
                ' Stored values 101 and 102 both show the star tile.
                Slot_7.BackgroundImage = My.Resources.Star_Box
                ' Slot7 keeps 101 and is not folded into 102. Because of that, the two star values
                ' can still be told apart by reading Slot7, even though they share one picture and
                ' one flag.
                Me.Storage.Slot7 = 101
                ' Like the money flag, this one is set here and never cleared by this method.
                Me.Storage.s7SpecialAction2 = True
            ' Key 101 comes from stored 102 and is the last handled case. Stored 103 gives key
            ' 102, which matches nothing, so nothing changes.
            Case 101
                ' This is the same Star_Box picture as in Case 100, so the displayed image alone
                ' cannot show whether Slot7 holds 101 or 102.
                Slot_7.BackgroundImage = My.Resources.Star_Box
                Me.Storage.Slot7 = 102
                ' Neither flag is ever cleared here, and each box case sets only its own flag.
                ' After one call that shows the money tile and a later one that shows a star,
                ' s7SpecialAction1 and s7SpecialAction2 are both True.
                Me.Storage.s7SpecialAction2 = True
        End Select

    End Sub
#End Region
End Class
