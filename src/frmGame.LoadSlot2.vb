Imports System.Media
Imports AxWMPLib


Partial Public Class frmGame
    Inherits Form

    ''' <summary>
    ''' Shows the tile for Storage.Slot2 on Slot_2. Values 1 to 99 pick a number picture, 100 picks
    ''' the money box, and 101 and 102 pick the star box. Any other value, such as 0, a negative
    ''' number or anything above 102, matches no case. In that case the picture and every flag stay
    ''' as they were. This sets a property on a Windows Forms control, so call it on the thread that
    ''' created the form.
    ''' </summary>
    Public Sub LoadSlot2()
        ' Each case stores back the same number it matched, so Slot2 leaves this method with the
        ' value it came in with.
        Select Case Storage.Slot2
            ' Number resources are named with two digits, so a value of 7 loads Num_07 and a value
            ' of 42 loads Num_42. My.Resources members are generated from the resource file, so
            ' renaming or removing a picture breaks the matching case at compile time.
            Case 1
                ' Assigning BackgroundImage only swaps the picture. How it is scaled or tiled
                ' inside the control comes from Slot_2's BackgroundImageLayout, which this method
                ' leaves alone. A value of 0 matches no Case, so a tile whose value falls to 0
                ' keeps showing the last picture drawn here.
                Slot_2.BackgroundImage = My.Resources.Num_01
                ' Storage.Slot2 is read once when Select Case starts, so this write cannot move
                ' control into another Case. The branch simply ends after it.
                Storage.Slot2 = 1
            Case 2
                ' Select Case compares the value against the labels from the top, so 2 is tested
                ' against Case 1 first. Every label is a distinct single value, so the order of
                ' the Cases does not change which branch runs.
                Slot_2.BackgroundImage = My.Resources.Num_02
                Storage.Slot2 = 2
            Case 3
                Slot_2.BackgroundImage = My.Resources.Num_03
                Storage.Slot2 = 3
            Case 4
                Slot_2.BackgroundImage = My.Resources.Num_04
                Storage.Slot2 = 4
            Case 5
                Slot_2.BackgroundImage = My.Resources.Num_05
                Storage.Slot2 = 5
            Case 6
                Slot_2.BackgroundImage = My.Resources.Num_06
                Storage.Slot2 = 6
            Case 7
                Slot_2.BackgroundImage = My.Resources.Num_07
                Storage.Slot2 = 7
            Case 8
                Slot_2.BackgroundImage = My.Resources.Num_08
                Storage.Slot2 = 8
            Case 9
                Slot_2.BackgroundImage = My.Resources.Num_09
                Storage.Slot2 = 9
            Case 10
                ' 10 is the first value that needs no leading zero. From here on the resource name
                ' is the number itself, so 10 loads Num_10.
                Slot_2.BackgroundImage = My.Resources.Num_10
                Storage.Slot2 = 10
            Case 11
                Slot_2.BackgroundImage = My.Resources.Num_11
                Storage.Slot2 = 11
            Case 12
                Slot_2.BackgroundImage = My.Resources.Num_12
                Storage.Slot2 = 12
            Case 13
                Slot_2.BackgroundImage = My.Resources.Num_13
                Storage.Slot2 = 13
            Case 14
                Slot_2.BackgroundImage = My.Resources.Num_14
                Storage.Slot2 = 14
            Case 15
                Slot_2.BackgroundImage = My.Resources.Num_15
                Storage.Slot2 = 15
            Case 16
                Slot_2.BackgroundImage = My.Resources.Num_16
                Storage.Slot2 = 16
            Case 17
                Slot_2.BackgroundImage = My.Resources.Num_17
                Storage.Slot2 = 17
            Case 18
                Slot_2.BackgroundImage = My.Resources.Num_18
                Storage.Slot2 = 18
            Case 19
                Slot_2.BackgroundImage = My.Resources.Num_19
                Storage.Slot2 = 19
            Case 20
                Slot_2.BackgroundImage = My.Resources.Num_20
                Storage.Slot2 = 20
            Case 21
                Slot_2.BackgroundImage = My.Resources.Num_21
                Storage.Slot2 = 21
            Case 22
                Slot_2.BackgroundImage = My.Resources.Num_22
                Storage.Slot2 = 22
            Case 23
                Slot_2.BackgroundImage = My.Resources.Num_23
                Storage.Slot2 = 23
            Case 24
                Slot_2.BackgroundImage = My.Resources.Num_24
                Storage.Slot2 = 24
            Case 25
                Slot_2.BackgroundImage = My.Resources.Num_25
                Storage.Slot2 = 25
            Case 26
                ' Each number branch has the same two-line shape. When adding or renaming a
                ' picture, edit both the resource name and the literal written back. The literal
                ' must equal the Case label above it, or Slot2 would leave the method with a
                ' different value.
                Slot_2.BackgroundImage = My.Resources.Num_26
                Storage.Slot2 = 26
            Case 27
                Slot_2.BackgroundImage = My.Resources.Num_27
                Storage.Slot2 = 27
            Case 28
                Slot_2.BackgroundImage = My.Resources.Num_28
                Storage.Slot2 = 28
            Case 29
                Slot_2.BackgroundImage = My.Resources.Num_29
                Storage.Slot2 = 29
            Case 30
                Slot_2.BackgroundImage = My.Resources.Num_30
                Storage.Slot2 = 30
            Case 31
                Slot_2.BackgroundImage = My.Resources.Num_31
                Storage.Slot2 = 31
            Case 32
                Slot_2.BackgroundImage = My.Resources.Num_32
                Storage.Slot2 = 32
            Case 33
                Slot_2.BackgroundImage = My.Resources.Num_33
                Storage.Slot2 = 33
            Case 34
                Slot_2.BackgroundImage = My.Resources.Num_34
                Storage.Slot2 = 34
            Case 35
                Slot_2.BackgroundImage = My.Resources.Num_35
                Storage.Slot2 = 35
            Case 36
                Slot_2.BackgroundImage = My.Resources.Num_36
                Storage.Slot2 = 36
            Case 37
                Slot_2.BackgroundImage = My.Resources.Num_37
                Storage.Slot2 = 37
            Case 38
                Slot_2.BackgroundImage = My.Resources.Num_38
                Storage.Slot2 = 38
            Case 39
                Slot_2.BackgroundImage = My.Resources.Num_39
                Storage.Slot2 = 39
            Case 40
                Slot_2.BackgroundImage = My.Resources.Num_40
                Storage.Slot2 = 40
            Case 41
                Slot_2.BackgroundImage = My.Resources.Num_41
                Storage.Slot2 = 41
            Case 42
                ' Trace for 42: the labels 1 to 41 each fail and this branch matches. Num_42
                ' replaces the old picture, 42 is written back, and the method returns without
                ' touching either s2 flag.
                Slot_2.BackgroundImage = My.Resources.Num_42
                Storage.Slot2 = 42
            Case 43
                Slot_2.BackgroundImage = My.Resources.Num_43
                Storage.Slot2 = 43
            Case 44
                Slot_2.BackgroundImage = My.Resources.Num_44
                Storage.Slot2 = 44
            Case 45
                Slot_2.BackgroundImage = My.Resources.Num_45
                Storage.Slot2 = 45
            Case 46
                Slot_2.BackgroundImage = My.Resources.Num_46
                Storage.Slot2 = 46
            Case 47
                Slot_2.BackgroundImage = My.Resources.Num_47
                Storage.Slot2 = 47
            Case 48
                Slot_2.BackgroundImage = My.Resources.Num_48
                Storage.Slot2 = 48
            Case 49
                Slot_2.BackgroundImage = My.Resources.Num_49
                Storage.Slot2 = 49
            Case 50
                Slot_2.BackgroundImage = My.Resources.Num_50
                Storage.Slot2 = 50
            Case 51
                Slot_2.BackgroundImage = My.Resources.Num_51
                Storage.Slot2 = 51
            Case 52
                Slot_2.BackgroundImage = My.Resources.Num_52
                Storage.Slot2 = 52
            Case 53
                Slot_2.BackgroundImage = My.Resources.Num_53
                Storage.Slot2 = 53
            Case 54
                Slot_2.BackgroundImage = My.Resources.Num_54
                Storage.Slot2 = 54
            Case 55
                Slot_2.BackgroundImage = My.Resources.Num_55
                Storage.Slot2 = 55
            Case 56
                Slot_2.BackgroundImage = My.Resources.Num_56
                Storage.Slot2 = 56
            Case 57
                Slot_2.BackgroundImage = My.Resources.Num_57
                Storage.Slot2 = 57
            Case 58
                Slot_2.BackgroundImage = My.Resources.Num_58
                Storage.Slot2 = 58
            Case 59
                Slot_2.BackgroundImage = My.Resources.Num_59
                Storage.Slot2 = 59
            Case 60
                ' Calling this method again with an unchanged value sets the same picture and
                ' stores the same number again. Repeated calls leave the slot looking and holding
                ' exactly what one call would.
                Slot_2.BackgroundImage = My.Resources.Num_60
                Storage.Slot2 = 60
            Case 61
                Slot_2.BackgroundImage = My.Resources.Num_61
                Storage.Slot2 = 61
            Case 62
                Slot_2.BackgroundImage = My.Resources.Num_62
                Storage.Slot2 = 62
            Case 63
                Slot_2.BackgroundImage = My.Resources.Num_63
                Storage.Slot2 = 63
            Case 64
                Slot_2.BackgroundImage = My.Resources.Num_64
                Storage.Slot2 = 64
            Case 65
                Slot_2.BackgroundImage = My.Resources.Num_65
                Storage.Slot2 = 65
            Case 66
                Slot_2.BackgroundImage = My.Resources.Num_66
                Storage.Slot2 = 66
            Case 67
                Slot_2.BackgroundImage = My.Resources.Num_67
                Storage.Slot2 = 67
            Case 68
                Slot_2.BackgroundImage = My.Resources.Num_68
                Storage.Slot2 = 68
            Case 69
                Slot_2.BackgroundImage = My.Resources.Num_69
                Storage.Slot2 = 69
            Case 70
                Slot_2.BackgroundImage = My.Resources.Num_70
                Storage.Slot2 = 70
            Case 71
                Slot_2.BackgroundImage = My.Resources.Num_71
                Storage.Slot2 = 71
            Case 72
                Slot_2.BackgroundImage = My.Resources.Num_72
                Storage.Slot2 = 72
            Case 73
                Slot_2.BackgroundImage = My.Resources.Num_73
                Storage.Slot2 = 73
            Case 74
                Slot_2.BackgroundImage = My.Resources.Num_74
                Storage.Slot2 = 74
            Case 75
                Slot_2.BackgroundImage = My.Resources.Num_75
                Storage.Slot2 = 75
            Case 76
                Slot_2.BackgroundImage = My.Resources.Num_76
                Storage.Slot2 = 76
            Case 77
                Slot_2.BackgroundImage = My.Resources.Num_77
                Storage.Slot2 = 77
            ' The control redraws with the new picture once it is assigned. Nothing else on the
            ' form is updated by this method, so any other display of this slot's value needs its
            ' own code.
            Case 78
                Slot_2.BackgroundImage = My.Resources.Num_78
                Storage.Slot2 = 78
            Case 79
                Slot_2.BackgroundImage = My.Resources.Num_79
                Storage.Slot2 = 79
            Case 80
                Slot_2.BackgroundImage = My.Resources.Num_80
                Storage.Slot2 = 80
            Case 81
                Slot_2.BackgroundImage = My.Resources.Num_81
                Storage.Slot2 = 81
            Case 82
                Slot_2.BackgroundImage = My.Resources.Num_82
                Storage.Slot2 = 82
            Case 83
                Slot_2.BackgroundImage = My.Resources.Num_83
                Storage.Slot2 = 83
            Case 84
                Slot_2.BackgroundImage = My.Resources.Num_84
                Storage.Slot2 = 84
            Case 85
                Slot_2.BackgroundImage = My.Resources.Num_85
                Storage.Slot2 = 85
            Case 86
                Slot_2.BackgroundImage = My.Resources.Num_86
                Storage.Slot2 = 86
            Case 87
                Slot_2.BackgroundImage = My.Resources.Num_87
                Storage.Slot2 = 87
            Case 88
                Slot_2.BackgroundImage = My.Resources.Num_88
                Storage.Slot2 = 88
            Case 89
                Slot_2.BackgroundImage = My.Resources.Num_89
                Storage.Slot2 = 89
            Case 90
                Slot_2.BackgroundImage = My.Resources.Num_90
                Storage.Slot2 = 90
            Case 91
                Slot_2.BackgroundImage = My.Resources.Num_91
                Storage.Slot2 = 91
            Case 92
                Slot_2.BackgroundImage = My.Resources.Num_92
                Storage.Slot2 = 92
            Case 93
                Slot_2.BackgroundImage = My.Resources.Num_93
                Storage.Slot2 = 93
            Case 94
                Slot_2.BackgroundImage = My.Resources.Num_94
                Storage.Slot2 = 94
            Case 95
                Slot_2.BackgroundImage = My.Resources.Num_95
                Storage.Slot2 = 95
            Case 96
                Slot_2.BackgroundImage = My.Resources.Num_96
                Storage.Slot2 = 96
            Case 97
                Slot_2.BackgroundImage = My.Resources.Num_97
                Storage.Slot2 = 97
            Case 98
                Slot_2.BackgroundImage = My.Resources.Num_98
                Storage.Slot2 = 98
            Case 99
                ' 99 is the highest number picture, and values from 100 up are taken by the
                ' special tiles. Visual Basic runs only the first Case that matches. A new Case
                ' 100 added for a number picture would therefore compete with the money box case,
                ' and only whichever comes first would ever run.
                Slot_2.BackgroundImage = My.Resources.Num_99
                ' Every branch from 1 to 99 ends here with the picture and value set and no flag
                ' touched. That is what separates a number tile from the three special values
                ' below.
                Storage.Slot2 = 99
            ' The money box is the only value that shows Money_Box2 instead of a number picture.
            Case 100
                ' Money_Box2 is also the picture LoadSlot20 shows for its value 100, so replacing
                ' this resource changes both slots at once.
                Slot_2.BackgroundImage = My.Resources.Money_Box2
                ' The statements in this branch run in order. If reading Money_Box2 throws, this
                ' write and the flag below never run, so s2SpecialAction1 keeps its old state.
                Storage.Slot2 = 100
                ' Setting this flag is what lets the money box's bonus action run. This method
                ' only ever sets flags to True and never clears them. A flag set by an earlier
                ' value therefore stays set after Slot2 changes back to a number.
                Storage.s2SpecialAction1 = True
            ' Cases 101 and 102 show the same Star_Box picture and set the same flag, so only the
            ' stored value tells them apart.
            Case 101
                ' Star_Box backs four cases in this class: 101 and 102 here and the same two
                ' values in LoadSlot20. One change to that resource shows up in all of them.
                Slot_2.BackgroundImage = My.Resources.Star_Box
                ' Only s2SpecialAction2 is set for 101, and s2SpecialAction1 keeps whatever it
                ' held. A slot that was 100 and then 101 therefore ends with both s2 flags True.
                Storage.Slot2 = 101
                ' Setting this flag is what lets the star box's bonus action run for value 101.
                Storage.s2SpecialAction2 = True
            ' Apart from the number written back, this branch runs the same steps as 101. Changing
            ' the picture or the flag in only one of them would make the two star values behave
            ' differently.
            Case 102
                ' Slot_2 is the control for this slot, and Slot2 and the s2 flags are the Storage
                ' fields it mirrors. Copying a branch to another slot means renaming all of them
                ' together, or one slot's tile would drive another slot's state.
                Slot_2.BackgroundImage = My.Resources.Star_Box
                ' A call with 102 after earlier calls with 100 and 101 leaves s2SpecialAction1 and
                ' s2SpecialAction2 both True. Neither flag is cleared here, and 102 writes only
                ' the second.
                Storage.Slot2 = 102
                ' Value 102 sets the same s2 flag as 101, so it triggers the same star action.
                Storage.s2SpecialAction2 = True
        End Select
    End Sub

End Class
