' Shows the picture that matches the number held in Storage.Slot11 on the Slot_11 control, and
' raises one of two flags in Storage when that number is a special value. The method takes no
' parameter and reads shared state from Storage, so Storage.Slot11 must already hold the wanted
' value before the call. Values 1 to 99 pick a numbered picture. Value 100 picks one special
' picture and 101 or 102 pick another, each also setting a flag. Any other value leaves both the
' control and Storage untouched.
Imports System.Drawing.Imaging
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Slot_11 is reached without qualification inside frmGame. The method returns nothing, so its
    ''' whole effect is the control's BackgroundImage plus the Storage fields written in the
    ''' matching branch.
    ''' </summary>
    Public Sub LoadSlot11()
        ' Each Case compares against one exact value, and there is no Case Else, so 0, negative
        ' numbers and anything above 102 match nothing and the method ends with no change. For
        ' example, with Storage.Slot11 = 150 the previous picture stays on Slot_11 and both flags
        ' keep whatever they held before.
        Select Case Storage.Slot11
            ' For 1 to 99 the resource name is num_ followed by the value padded to two digits, so
            ' 7 loads num_07 and 42 loads num_42. Each branch then writes Storage.Slot11 back with
            ' the same number it just matched, so the stored value ends as it began.
            Case 1 : Slot_11.BackgroundImage = My.Resources.num_01 : Storage.Slot11 = 1
            Case 2 : Slot_11.BackgroundImage = My.Resources.num_02 : Storage.Slot11 = 2
            Case 3 : Slot_11.BackgroundImage = My.Resources.num_03 : Storage.Slot11 = 3
            Case 4 : Slot_11.BackgroundImage = My.Resources.num_04 : Storage.Slot11 = 4
            Case 5 : Slot_11.BackgroundImage = My.Resources.num_05 : Storage.Slot11 = 5
            Case 6 : Slot_11.BackgroundImage = My.Resources.num_06 : Storage.Slot11 = 6
            Case 7 : Slot_11.BackgroundImage = My.Resources.num_07 : Storage.Slot11 = 7
            Case 8 : Slot_11.BackgroundImage = My.Resources.num_08 : Storage.Slot11 = 8
            Case 9 : Slot_11.BackgroundImage = My.Resources.num_09 : Storage.Slot11 = 9
            Case 10 : Slot_11.BackgroundImage = My.Resources.num_10 : Storage.Slot11 = 10
            Case 11 : Slot_11.BackgroundImage = My.Resources.num_11 : Storage.Slot11 = 11
            Case 12 : Slot_11.BackgroundImage = My.Resources.num_12 : Storage.Slot11 = 12
            Case 13 : Slot_11.BackgroundImage = My.Resources.num_13 : Storage.Slot11 = 13
            Case 14 : Slot_11.BackgroundImage = My.Resources.num_14 : Storage.Slot11 = 14
            Case 15 : Slot_11.BackgroundImage = My.Resources.num_15 : Storage.Slot11 = 15
            Case 16 : Slot_11.BackgroundImage = My.Resources.num_16 : Storage.Slot11 = 16
            Case 17 : Slot_11.BackgroundImage = My.Resources.num_17 : Storage.Slot11 = 17
            Case 18 : Slot_11.BackgroundImage = My.Resources.num_18 : Storage.Slot11 = 18
            Case 19 : Slot_11.BackgroundImage = My.Resources.num_19 : Storage.Slot11 = 19
            Case 20 : Slot_11.BackgroundImage = My.Resources.num_20 : Storage.Slot11 = 20
            Case 21 : Slot_11.BackgroundImage = My.Resources.num_21 : Storage.Slot11 = 21
            Case 22 : Slot_11.BackgroundImage = My.Resources.num_22 : Storage.Slot11 = 22
            Case 23 : Slot_11.BackgroundImage = My.Resources.num_23 : Storage.Slot11 = 23
            Case 24 : Slot_11.BackgroundImage = My.Resources.num_24 : Storage.Slot11 = 24
            Case 25 : Slot_11.BackgroundImage = My.Resources.num_25 : Storage.Slot11 = 25
            Case 26 : Slot_11.BackgroundImage = My.Resources.num_26 : Storage.Slot11 = 26
            Case 27 : Slot_11.BackgroundImage = My.Resources.num_27 : Storage.Slot11 = 27
            Case 28 : Slot_11.BackgroundImage = My.Resources.num_28 : Storage.Slot11 = 28
            Case 29 : Slot_11.BackgroundImage = My.Resources.num_29 : Storage.Slot11 = 29
            Case 30 : Slot_11.BackgroundImage = My.Resources.num_30 : Storage.Slot11 = 30
            Case 31 : Slot_11.BackgroundImage = My.Resources.num_31 : Storage.Slot11 = 31
            Case 32 : Slot_11.BackgroundImage = My.Resources.num_32 : Storage.Slot11 = 32
            Case 33 : Slot_11.BackgroundImage = My.Resources.num_33 : Storage.Slot11 = 33
            Case 34 : Slot_11.BackgroundImage = My.Resources.num_34 : Storage.Slot11 = 34
            Case 35 : Slot_11.BackgroundImage = My.Resources.num_35 : Storage.Slot11 = 35
            Case 36 : Slot_11.BackgroundImage = My.Resources.num_36 : Storage.Slot11 = 36
            Case 37 : Slot_11.BackgroundImage = My.Resources.num_37 : Storage.Slot11 = 37
            Case 38 : Slot_11.BackgroundImage = My.Resources.num_38 : Storage.Slot11 = 38
            Case 39 : Slot_11.BackgroundImage = My.Resources.num_39 : Storage.Slot11 = 39
            Case 40 : Slot_11.BackgroundImage = My.Resources.num_40 : Storage.Slot11 = 40
            Case 41 : Slot_11.BackgroundImage = My.Resources.num_41 : Storage.Slot11 = 41
            Case 42 : Slot_11.BackgroundImage = My.Resources.num_42 : Storage.Slot11 = 42
            Case 43 : Slot_11.BackgroundImage = My.Resources.num_43 : Storage.Slot11 = 43
            Case 44 : Slot_11.BackgroundImage = My.Resources.num_44 : Storage.Slot11 = 44
            Case 45 : Slot_11.BackgroundImage = My.Resources.num_45 : Storage.Slot11 = 45
            Case 46 : Slot_11.BackgroundImage = My.Resources.num_46 : Storage.Slot11 = 46
            Case 47 : Slot_11.BackgroundImage = My.Resources.num_47 : Storage.Slot11 = 47
            Case 48 : Slot_11.BackgroundImage = My.Resources.num_48 : Storage.Slot11 = 48
            Case 49 : Slot_11.BackgroundImage = My.Resources.num_49 : Storage.Slot11 = 49
            Case 50 : Slot_11.BackgroundImage = My.Resources.num_50 : Storage.Slot11 = 50
            Case 51 : Slot_11.BackgroundImage = My.Resources.num_51 : Storage.Slot11 = 51
            Case 52 : Slot_11.BackgroundImage = My.Resources.num_52 : Storage.Slot11 = 52
            Case 53 : Slot_11.BackgroundImage = My.Resources.num_53 : Storage.Slot11 = 53
            Case 54 : Slot_11.BackgroundImage = My.Resources.num_54 : Storage.Slot11 = 54
            Case 55 : Slot_11.BackgroundImage = My.Resources.num_55 : Storage.Slot11 = 55
            Case 56 : Slot_11.BackgroundImage = My.Resources.num_56 : Storage.Slot11 = 56
            Case 57 : Slot_11.BackgroundImage = My.Resources.num_57 : Storage.Slot11 = 57
            Case 58 : Slot_11.BackgroundImage = My.Resources.num_58 : Storage.Slot11 = 58
            Case 59 : Slot_11.BackgroundImage = My.Resources.num_59 : Storage.Slot11 = 59
            Case 60 : Slot_11.BackgroundImage = My.Resources.num_60 : Storage.Slot11 = 60
            Case 61 : Slot_11.BackgroundImage = My.Resources.num_61 : Storage.Slot11 = 61
            Case 62 : Slot_11.BackgroundImage = My.Resources.num_62 : Storage.Slot11 = 62
            Case 63 : Slot_11.BackgroundImage = My.Resources.num_63 : Storage.Slot11 = 63
            Case 64 : Slot_11.BackgroundImage = My.Resources.num_64 : Storage.Slot11 = 64
            Case 65 : Slot_11.BackgroundImage = My.Resources.num_65 : Storage.Slot11 = 65
            Case 66 : Slot_11.BackgroundImage = My.Resources.num_66 : Storage.Slot11 = 66
            Case 67 : Slot_11.BackgroundImage = My.Resources.num_67 : Storage.Slot11 = 67
            Case 68 : Slot_11.BackgroundImage = My.Resources.num_68 : Storage.Slot11 = 68
            Case 69 : Slot_11.BackgroundImage = My.Resources.num_69 : Storage.Slot11 = 69
            Case 70 : Slot_11.BackgroundImage = My.Resources.num_70 : Storage.Slot11 = 70
            Case 71 : Slot_11.BackgroundImage = My.Resources.num_71 : Storage.Slot11 = 71
            Case 72 : Slot_11.BackgroundImage = My.Resources.num_72 : Storage.Slot11 = 72
            Case 73 : Slot_11.BackgroundImage = My.Resources.num_73 : Storage.Slot11 = 73
            Case 74 : Slot_11.BackgroundImage = My.Resources.num_74 : Storage.Slot11 = 74
            Case 75 : Slot_11.BackgroundImage = My.Resources.num_75 : Storage.Slot11 = 75
            Case 76 : Slot_11.BackgroundImage = My.Resources.num_76 : Storage.Slot11 = 76
            Case 77 : Slot_11.BackgroundImage = My.Resources.num_77 : Storage.Slot11 = 77
            Case 78 : Slot_11.BackgroundImage = My.Resources.num_78 : Storage.Slot11 = 78

            ' Values 79 to 99 follow the same pattern as above. None of the numbered branches
            ' touches s11SpecialAction1 or s11SpecialAction2, so a flag set to True by an earlier
            ' call stays True after the slot returns to a plain number.
            Case 79 : Slot_11.BackgroundImage = My.Resources.num_79 : Storage.Slot11 = 79
            Case 80 : Slot_11.BackgroundImage = My.Resources.num_80 : Storage.Slot11 = 80
            Case 81 : Slot_11.BackgroundImage = My.Resources.num_81 : Storage.Slot11 = 81
            Case 82 : Slot_11.BackgroundImage = My.Resources.num_82 : Storage.Slot11 = 82
            Case 83 : Slot_11.BackgroundImage = My.Resources.num_83 : Storage.Slot11 = 83
            Case 84 : Slot_11.BackgroundImage = My.Resources.num_84 : Storage.Slot11 = 84
            Case 85 : Slot_11.BackgroundImage = My.Resources.num_85 : Storage.Slot11 = 85
            Case 86 : Slot_11.BackgroundImage = My.Resources.num_86 : Storage.Slot11 = 86
            Case 87 : Slot_11.BackgroundImage = My.Resources.num_87 : Storage.Slot11 = 87
            Case 88 : Slot_11.BackgroundImage = My.Resources.num_88 : Storage.Slot11 = 88
            Case 89 : Slot_11.BackgroundImage = My.Resources.num_89 : Storage.Slot11 = 89
            Case 90 : Slot_11.BackgroundImage = My.Resources.num_90 : Storage.Slot11 = 90
            Case 91 : Slot_11.BackgroundImage = My.Resources.num_91 : Storage.Slot11 = 91
            Case 92 : Slot_11.BackgroundImage = My.Resources.num_92 : Storage.Slot11 = 92
            Case 93 : Slot_11.BackgroundImage = My.Resources.num_93 : Storage.Slot11 = 93
            Case 94 : Slot_11.BackgroundImage = My.Resources.num_94 : Storage.Slot11 = 94
            Case 95 : Slot_11.BackgroundImage = My.Resources.num_95 : Storage.Slot11 = 95
            Case 96 : Slot_11.BackgroundImage = My.Resources.num_96 : Storage.Slot11 = 96
            Case 97 : Slot_11.BackgroundImage = My.Resources.num_97 : Storage.Slot11 = 97
            Case 98 : Slot_11.BackgroundImage = My.Resources.num_98 : Storage.Slot11 = 98
            ' 99 is the highest numbered picture. From 100 on, the branches switch to the special
            ' pictures and also set a flag.
            Case 99 : Slot_11.BackgroundImage = My.Resources.num_99 : Storage.Slot11 = 99
            ' 100 shows Money_Box2 and sets s11SpecialAction1 to True. This method never sets the
            ' flag back to False. After a call with 100 followed by a call with 5, the slot shows
            ' num_05 while s11SpecialAction1 is still True.
            Case 100 : Slot_11.BackgroundImage = My.Resources.Money_Box2 : Storage.Slot11 = 100 : Storage.s11SpecialAction1 = True
            ' 101 shows Star_Box and sets s11SpecialAction2 to True. Setting a flag that is
            ' already True changes nothing, so calling LoadSlot11 twice with 101 leaves the same
            ' state as calling it once.
            Case 101 : Slot_11.BackgroundImage = My.Resources.Star_Box : Storage.Slot11 = 101 : Storage.s11SpecialAction2 = True
            ' Value 102 draws the same star picture as 101 and sets the same s11SpecialAction2.
            ' The two values can't be told apart on screen, only by Storage.Slot11.
            Case 102 : Slot_11.BackgroundImage = My.Resources.Star_Box : Storage.Slot11 = 102 : Storage.s11SpecialAction2 = True
        End Select
    End Sub


End Class
