Partial Public Class frmGame
    Inherits System.Windows.Forms.Form


#Region "The Slots"

    ''' <summary>
    ''' Shows in the fifth picture box the image for the value already held in Storage.Slot5 and,
    ''' for the three special values, raises the matching bonus flag. It reads Storage and does not
    ''' draw a number itself, so the caller must set Storage.Slot5 before calling. Calling it again
    ''' with the same value shows the same image and leaves the flags as they are.
    ''' </summary>
    Public Sub LoadSlot5()
        ' Only 1 to 102 have a Case. Any other value, such as 0, a negative number or 103, matches
        ' nothing, so the box keeps its previous image and no flag changes. There is no Case Else
        ' to catch these.
        Select Case Storage.Slot5
            ' Each Case names one value rather than a range such as Case 1 To 99, so every symbol
            ' needs its own pair of lines. Select Case reads Storage.Slot5 once, at the top, so
            ' the assignment inside a Case never causes a second match.
            Case 1
                ' Resource names pad the number to two digits, so 7 maps to num_07 and 42 to
                ' num_42. A new number picture has to follow the same pattern to match its Case.
                Slot_5.BackgroundImage = My.Resources.num_01
                ' This stores the value just matched, so Storage.Slot5 keeps the same number.
                ' Every numbered Case below does the same.
                Storage.Slot5 = 1
            ' Cases are tried from the top, but no value appears twice, so their order never
            ' changes which image is shown. A new Case can go anywhere in the list as long as its
            ' value is not already used.
            Case 2
                Slot_5.BackgroundImage = My.Resources.num_02
                Storage.Slot5 = 2
            Case 3
                Slot_5.BackgroundImage = My.Resources.num_03
                Storage.Slot5 = 3
            Case 4
                Slot_5.BackgroundImage = My.Resources.num_04
                Storage.Slot5 = 4
            Case 5
                Slot_5.BackgroundImage = My.Resources.num_05
                Storage.Slot5 = 5
            Case 6
                Slot_5.BackgroundImage = My.Resources.num_06
                Storage.Slot5 = 6
            Case 7
                Slot_5.BackgroundImage = My.Resources.num_07
                Storage.Slot5 = 7
            Case 8
                Slot_5.BackgroundImage = My.Resources.num_08
                Storage.Slot5 = 8
            ' For Storage.Slot5 = 9 the match lands here, num_09 is shown, 9 stays in
            ' Storage.Slot5, and neither s5 flag is touched.
            Case 9
                Slot_5.BackgroundImage = My.Resources.num_09
                Storage.Slot5 = 9
            ' Every value from here to 99 follows the same two steps as the single-digit Cases:
            ' set the image, then store the value. No Case in the 1 to 99 range reads or writes a
            ' flag.
            Case 10
                Slot_5.BackgroundImage = My.Resources.num_10
                Storage.Slot5 = 10
            Case 11
                Slot_5.BackgroundImage = My.Resources.num_11
                Storage.Slot5 = 11
            Case 12
                Slot_5.BackgroundImage = My.Resources.num_12
                Storage.Slot5 = 12
            Case 13
                Slot_5.BackgroundImage = My.Resources.num_13
                Storage.Slot5 = 13
            Case 14
                Slot_5.BackgroundImage = My.Resources.num_14
                Storage.Slot5 = 14
            Case 15
                Slot_5.BackgroundImage = My.Resources.num_15
                Storage.Slot5 = 15
            Case 16
                Slot_5.BackgroundImage = My.Resources.num_16
                Storage.Slot5 = 16
            Case 17
                Slot_5.BackgroundImage = My.Resources.num_17
                Storage.Slot5 = 17
            Case 18
                Slot_5.BackgroundImage = My.Resources.num_18
                Storage.Slot5 = 18
            Case 19
                Slot_5.BackgroundImage = My.Resources.num_19
                Storage.Slot5 = 19
            Case 20
                Slot_5.BackgroundImage = My.Resources.num_20
                Storage.Slot5 = 20
            Case 21
                Slot_5.BackgroundImage = My.Resources.num_21
                Storage.Slot5 = 21
            Case 22
                Slot_5.BackgroundImage = My.Resources.num_22
                Storage.Slot5 = 22
            Case 23
                Slot_5.BackgroundImage = My.Resources.num_23
                Storage.Slot5 = 23
            Case 24
                Slot_5.BackgroundImage = My.Resources.num_24
                Storage.Slot5 = 24
            Case 25
                Slot_5.BackgroundImage = My.Resources.num_25
                Storage.Slot5 = 25
            Case 26
                Slot_5.BackgroundImage = My.Resources.num_26
                Storage.Slot5 = 26
            Case 27
                Slot_5.BackgroundImage = My.Resources.num_27
                Storage.Slot5 = 27
            Case 28
                Slot_5.BackgroundImage = My.Resources.num_28
                Storage.Slot5 = 28
            Case 29
                Slot_5.BackgroundImage = My.Resources.num_29
                Storage.Slot5 = 29
            Case 30
                Slot_5.BackgroundImage = My.Resources.num_30
                Storage.Slot5 = 30
            Case 31
                Slot_5.BackgroundImage = My.Resources.num_31
                Storage.Slot5 = 31
            Case 32
                Slot_5.BackgroundImage = My.Resources.num_32
                Storage.Slot5 = 32
            Case 33
                Slot_5.BackgroundImage = My.Resources.num_33
                Storage.Slot5 = 33
            Case 34
                Slot_5.BackgroundImage = My.Resources.num_34
                Storage.Slot5 = 34
            Case 35
                Slot_5.BackgroundImage = My.Resources.num_35
                Storage.Slot5 = 35
            Case 36
                Slot_5.BackgroundImage = My.Resources.num_36
                Storage.Slot5 = 36
            Case 37
                Slot_5.BackgroundImage = My.Resources.num_37
                Storage.Slot5 = 37
            Case 38
                Slot_5.BackgroundImage = My.Resources.num_38
                Storage.Slot5 = 38
            Case 39
                Slot_5.BackgroundImage = My.Resources.num_39
                Storage.Slot5 = 39
            Case 40
                Slot_5.BackgroundImage = My.Resources.num_40
                Storage.Slot5 = 40
            Case 41
                Slot_5.BackgroundImage = My.Resources.num_41
                Storage.Slot5 = 41
            Case 42
                Slot_5.BackgroundImage = My.Resources.num_42
                Storage.Slot5 = 42
            Case 43
                Slot_5.BackgroundImage = My.Resources.num_43
                Storage.Slot5 = 43
            Case 44
                Slot_5.BackgroundImage = My.Resources.num_44
                Storage.Slot5 = 44
            Case 45
                Slot_5.BackgroundImage = My.Resources.num_45
                Storage.Slot5 = 45
            Case 46
                Slot_5.BackgroundImage = My.Resources.num_46
                Storage.Slot5 = 46
            Case 47
                Slot_5.BackgroundImage = My.Resources.num_47
                Storage.Slot5 = 47
            Case 48
                Slot_5.BackgroundImage = My.Resources.num_48
                Storage.Slot5 = 48
            Case 49
                Slot_5.BackgroundImage = My.Resources.num_49
                Storage.Slot5 = 49
            ' For example, Storage.Slot5 = 50 shows num_50 and returns with Slot5 still 50. Any
            ' flag raised by an earlier special value is left as it was.
            Case 50
                Slot_5.BackgroundImage = My.Resources.num_50
                Storage.Slot5 = 50
            Case 51
                Slot_5.BackgroundImage = My.Resources.num_51
                Storage.Slot5 = 51
            Case 52
                Slot_5.BackgroundImage = My.Resources.num_52
                Storage.Slot5 = 52
            Case 53
                Slot_5.BackgroundImage = My.Resources.num_53
                Storage.Slot5 = 53
            Case 54
                Slot_5.BackgroundImage = My.Resources.num_54
                Storage.Slot5 = 54
            Case 55
                Slot_5.BackgroundImage = My.Resources.num_55
                Storage.Slot5 = 55
            Case 56
                Slot_5.BackgroundImage = My.Resources.num_56
                Storage.Slot5 = 56
            Case 57
                Slot_5.BackgroundImage = My.Resources.num_57
                Storage.Slot5 = 57
            Case 58
                Slot_5.BackgroundImage = My.Resources.num_58
                Storage.Slot5 = 58
            Case 59
                Slot_5.BackgroundImage = My.Resources.num_59
                Storage.Slot5 = 59
            Case 60
                Slot_5.BackgroundImage = My.Resources.num_60
                Storage.Slot5 = 60
            Case 61
                Slot_5.BackgroundImage = My.Resources.num_61
                Storage.Slot5 = 61
            Case 62
                Slot_5.BackgroundImage = My.Resources.num_62
                Storage.Slot5 = 62
            Case 63
                Slot_5.BackgroundImage = My.Resources.num_63
                Storage.Slot5 = 63
            Case 64
                Slot_5.BackgroundImage = My.Resources.num_64
                Storage.Slot5 = 64
            Case 65
                Slot_5.BackgroundImage = My.Resources.num_65
                Storage.Slot5 = 65
            Case 66
                Slot_5.BackgroundImage = My.Resources.num_66
                Storage.Slot5 = 66
            Case 67
                Slot_5.BackgroundImage = My.Resources.num_67
                Storage.Slot5 = 67
            Case 68
                Slot_5.BackgroundImage = My.Resources.num_68
                Storage.Slot5 = 68
            Case 69
                Slot_5.BackgroundImage = My.Resources.num_69
                Storage.Slot5 = 69
            Case 70
                Slot_5.BackgroundImage = My.Resources.num_70
                Storage.Slot5 = 70
            Case 71
                Slot_5.BackgroundImage = My.Resources.num_71
                Storage.Slot5 = 71
            Case 72
                Slot_5.BackgroundImage = My.Resources.num_72
                Storage.Slot5 = 72
            Case 73
                Slot_5.BackgroundImage = My.Resources.num_73
                Storage.Slot5 = 73
            Case 74
                Slot_5.BackgroundImage = My.Resources.num_74
                Storage.Slot5 = 74
            Case 75
                Slot_5.BackgroundImage = My.Resources.num_75
                Storage.Slot5 = 75
            Case 76
                Slot_5.BackgroundImage = My.Resources.num_76
                Storage.Slot5 = 76
            Case 77
                Slot_5.BackgroundImage = My.Resources.num_77
                Storage.Slot5 = 77
            Case 78
                Slot_5.BackgroundImage = My.Resources.num_78
                Storage.Slot5 = 78
            Case 79
                Slot_5.BackgroundImage = My.Resources.num_79
                Storage.Slot5 = 79
            Case 80
                Slot_5.BackgroundImage = My.Resources.num_80
                Storage.Slot5 = 80
            Case 81
                Slot_5.BackgroundImage = My.Resources.num_81
                Storage.Slot5 = 81
            Case 82
                Slot_5.BackgroundImage = My.Resources.num_82
                Storage.Slot5 = 82
            Case 83
                Slot_5.BackgroundImage = My.Resources.num_83
                Storage.Slot5 = 83
            Case 84
                Slot_5.BackgroundImage = My.Resources.num_84
                Storage.Slot5 = 84
            Case 85
                Slot_5.BackgroundImage = My.Resources.num_85
                Storage.Slot5 = 85
            Case 86
                Slot_5.BackgroundImage = My.Resources.num_86
                Storage.Slot5 = 86
            Case 87
                Slot_5.BackgroundImage = My.Resources.num_87
                Storage.Slot5 = 87
            Case 88
                Slot_5.BackgroundImage = My.Resources.num_88
                Storage.Slot5 = 88
            Case 89
                Slot_5.BackgroundImage = My.Resources.num_89
                Storage.Slot5 = 89
            Case 90
                Slot_5.BackgroundImage = My.Resources.num_90
                Storage.Slot5 = 90
            Case 91
                Slot_5.BackgroundImage = My.Resources.num_91
                Storage.Slot5 = 91
            Case 92
                Slot_5.BackgroundImage = My.Resources.num_92
                Storage.Slot5 = 92
            Case 93
                Slot_5.BackgroundImage = My.Resources.num_93
                Storage.Slot5 = 93
            Case 94
                Slot_5.BackgroundImage = My.Resources.num_94
                Storage.Slot5 = 94
            Case 95
                Slot_5.BackgroundImage = My.Resources.num_95
                Storage.Slot5 = 95
            Case 96
                Slot_5.BackgroundImage = My.Resources.num_96
                Storage.Slot5 = 96
            Case 97
                Slot_5.BackgroundImage = My.Resources.num_97
                Storage.Slot5 = 97
            Case 98
                Slot_5.BackgroundImage = My.Resources.num_98
                Storage.Slot5 = 98
            ' 99 is the highest value that shows a number image. Value 99 shows num_99 and raises
            ' nothing, while 100, handled next, shows Money_Box2 and raises s5SpecialAction1.
            Case 99
                Slot_5.BackgroundImage = My.Resources.num_99
                Storage.Slot5 = 99
            ' 100 to 102 are special values above the 1 to 99 number range. They show a bonus box
            ' instead of a number, and each one also sets a flag.
            Case 100
                ' Money_Box2 appears only in this Case, so it is the one picture that marks value
                ' 100 in this box.
                Slot_5.BackgroundImage = My.Resources.Money_Box2
                ' The value is stored before the flag is raised. If code elsewhere reads Storage
                ' after this call, it sees both Slot5 = 100 and s5SpecialAction1 = True.
                Storage.Slot5 = 100
                ' This method only ever sets the bonus flags to True and never clears them. A flag
                ' stays True after the slot later shows an ordinary number.
                Storage.s5SpecialAction1 = True
            ' This Case does not touch s5SpecialAction1. If an earlier call matched 100 and this
            ' call matches 101, both s5SpecialAction1 and s5SpecialAction2 are True, and the box
            ' shows Star_Box.
            Case 101
                ' 101 and 102 use the same Star_Box image, and the same flag, so the player sees
                ' no difference between them. Only Storage.Slot5 tells them apart.
                Slot_5.BackgroundImage = My.Resources.Star_Box
                ' Writing 101 back keeps it distinct from 102 in Storage, even though both values
                ' show the same picture.
                Storage.Slot5 = 101
                ' Setting the flag when it is already True changes nothing, so a second call with
                ' 101 has the same result as the first.
                Storage.s5SpecialAction2 = True
            ' 102 is the last value with a Case. For 103 and above the Select ends without a
            ' match, so neither the image nor the flags change.
            Case 102
                ' Like 101, this Case sets the s5 flag, and the image is the same.
                Slot_5.BackgroundImage = My.Resources.Star_Box
                ' The stored value stays 102, not 101, so code that reads Storage.Slot5 after this
                ' call can still tell the two Star_Box values apart.
                Storage.Slot5 = 102
                ' After End Select the method returns with no result. Callers that need the
                ' outcome read Storage.Slot5 and the s5 flags.
                Storage.s5SpecialAction2 = True
        End Select

    End Sub

#End Region

End Class
