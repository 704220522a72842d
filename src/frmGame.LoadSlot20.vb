Imports System.Media


Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Loading Slot_20"
    ''' <summary>
    ''' Sets the picture for slot 20 from Storage.Slot20. The values 1 to 99 show a number picture,
    ''' 100 shows the money tile, and 101 and 102 show the star tile. Any other value, such as 0, a
    ''' negative number or anything above 102, matches no Case. In that case the picture keeps
    ''' whatever it showed before and no flag is set. The flags are only ever set to True here and
    ''' never cleared, so calling the method again for the same value leaves them True. Clearing
    ''' them between rounds has to happen outside this method.
    ''' </summary>
    Public Sub LoadSlot20()
        ' Visual Basic never falls through to the next Case, so exactly one branch runs for any
        ' value, and at most one flag is set per call.
        Select Case Storage.Slot20

            ' The number cases map the value n to the resource num_ plus n padded to two digits.
            ' For example, 7 uses num_07 and 42 uses num_42. A new number picture must follow the
            ' same naming, or the Case must name its resource directly. Each access to a
            ' My.Resources image property fetches the image from the resource manager again, so
            ' every call loads a fresh image for the control.
            Case 1
                ' Visual Basic names are not case-sensitive, so num_01 here and Num_01 in
                ' LoadSlot2 name the same My.Resources property. Both slots draw from one set of
                ' number pictures, and a change to one picture shows in both.
                Me.Slot_20.BackgroundImage = My.Resources.num_01
                ' Storage.Slot20 was read once when Select Case started, so this write cannot pick
                ' a different branch. With 1 it leaves the value at 1, and the method returns
                ' after this line.
                Storage.Slot20 = 1
            Case 2
                ' For 2, Case 1 is tested first and fails, then this label matches. Every label is
                ' a single distinct integer, so reordering the Cases would not change which branch
                ' runs, only how many comparisons come first.
                Me.Slot_20.BackgroundImage = My.Resources.num_02
                Storage.Slot20 = 2
            Case 3
                Me.Slot_20.BackgroundImage = My.Resources.num_03
                Storage.Slot20 = 3
            Case 4
                Me.Slot_20.BackgroundImage = My.Resources.num_04
                Storage.Slot20 = 4
            Case 5
                Me.Slot_20.BackgroundImage = My.Resources.num_05
                Storage.Slot20 = 5
            Case 6
                Me.Slot_20.BackgroundImage = My.Resources.num_06
                Storage.Slot20 = 6
            Case 7
                Me.Slot_20.BackgroundImage = My.Resources.num_07
                Storage.Slot20 = 7
            Case 8
                Me.Slot_20.BackgroundImage = My.Resources.num_08
                Storage.Slot20 = 8
            Case 9
                Me.Slot_20.BackgroundImage = My.Resources.num_09
                Storage.Slot20 = 9
            Case 10
                ' 10 is the first value that fits two digits without padding, so the name is the
                ' number itself. That gives num_10, then num_11 and so on up to num_99.
                Me.Slot_20.BackgroundImage = My.Resources.num_10
                Storage.Slot20 = 10
            Case 11
                Me.Slot_20.BackgroundImage = My.Resources.num_11
                Storage.Slot20 = 11

            Case 12
                Me.Slot_20.BackgroundImage = My.Resources.num_12
                Storage.Slot20 = 12
            Case 13
                Me.Slot_20.BackgroundImage = My.Resources.num_13
                Storage.Slot20 = 13
            Case 14
                Me.Slot_20.BackgroundImage = My.Resources.num_14
                Storage.Slot20 = 14
            Case 15
                Me.Slot_20.BackgroundImage = My.Resources.num_15
                Storage.Slot20 = 15
            Case 16
                Me.Slot_20.BackgroundImage = My.Resources.num_16
                Storage.Slot20 = 16
            Case 17
                Me.Slot_20.BackgroundImage = My.Resources.num_17
                Storage.Slot20 = 17
            Case 18
                Me.Slot_20.BackgroundImage = My.Resources.num_18
                Storage.Slot20 = 18
            Case 19
                Me.Slot_20.BackgroundImage = My.Resources.num_19
                Storage.Slot20 = 19

            Case 20
                ' The value 20 has no tie to this being slot 20. It is one of the ninety-nine
                ' number pictures, and LoadSlot2 maps 20 to the same num_20 picture.
                Me.Slot_20.BackgroundImage = My.Resources.num_20
                Storage.Slot20 = 20
            Case 21
                Me.Slot_20.BackgroundImage = My.Resources.num_21
                Storage.Slot20 = 21
            Case 22
                Me.Slot_20.BackgroundImage = My.Resources.num_22
                Storage.Slot20 = 22
            Case 23
                Me.Slot_20.BackgroundImage = My.Resources.num_23
                Storage.Slot20 = 23
            Case 24
                Me.Slot_20.BackgroundImage = My.Resources.num_24
                Storage.Slot20 = 24
            Case 25
                Me.Slot_20.BackgroundImage = My.Resources.num_25
                Storage.Slot20 = 25

            Case 26
                Me.Slot_20.BackgroundImage = My.Resources.num_26
                Storage.Slot20 = 26
            Case 27
                Me.Slot_20.BackgroundImage = My.Resources.num_27
                Storage.Slot20 = 27
            Case 28
                Me.Slot_20.BackgroundImage = My.Resources.num_28
                Storage.Slot20 = 28
            Case 29
                Me.Slot_20.BackgroundImage = My.Resources.num_29
                Storage.Slot20 = 29
            Case 30
                Me.Slot_20.BackgroundImage = My.Resources.num_30
                Storage.Slot20 = 30
            Case 31
                Me.Slot_20.BackgroundImage = My.Resources.num_31
                Storage.Slot20 = 31
            Case 32
                Me.Slot_20.BackgroundImage = My.Resources.num_32
                Storage.Slot20 = 32

            Case 33
                Me.Slot_20.BackgroundImage = My.Resources.num_33
                Storage.Slot20 = 33
            Case 34
                Me.Slot_20.BackgroundImage = My.Resources.num_34
                Storage.Slot20 = 34
            Case 35
                Me.Slot_20.BackgroundImage = My.Resources.num_35
                Storage.Slot20 = 35
            Case 36
                Me.Slot_20.BackgroundImage = My.Resources.num_36
                Storage.Slot20 = 36
            Case 37
                Me.Slot_20.BackgroundImage = My.Resources.num_37
                Storage.Slot20 = 37
            Case 38
                Me.Slot_20.BackgroundImage = My.Resources.num_38
                Storage.Slot20 = 38

            Case 39
                Me.Slot_20.BackgroundImage = My.Resources.num_39
                Storage.Slot20 = 39
            Case 40
                Me.Slot_20.BackgroundImage = My.Resources.num_40
                Storage.Slot20 = 40

            Case 41
                Me.Slot_20.BackgroundImage = My.Resources.num_41
                Storage.Slot20 = 41
            Case 42
                ' Trace for 42: the labels 1 through 41 each fail and this branch matches. Slot_20
                ' gets num_42, 42 is written back, and End Select is reached with both s20 flags
                ' untouched.
                Me.Slot_20.BackgroundImage = My.Resources.num_42
                Storage.Slot20 = 42
            Case 43
                Me.Slot_20.BackgroundImage = My.Resources.num_43
                Storage.Slot20 = 43
            Case 44
                Me.Slot_20.BackgroundImage = My.Resources.num_44
                Storage.Slot20 = 44
            Case 45
                Me.Slot_20.BackgroundImage = My.Resources.num_45
                Storage.Slot20 = 45


            Case 46
                Me.Slot_20.BackgroundImage = My.Resources.num_46
                Storage.Slot20 = 46
            Case 47
                Me.Slot_20.BackgroundImage = My.Resources.num_47
                Storage.Slot20 = 47
            Case 48
                Me.Slot_20.BackgroundImage = My.Resources.num_48
                Storage.Slot20 = 48
            Case 49
                Me.Slot_20.BackgroundImage = My.Resources.num_49
                Storage.Slot20 = 49
            Case 50
                Me.Slot_20.BackgroundImage = My.Resources.num_50
                Storage.Slot20 = 50
            Case 51
                Me.Slot_20.BackgroundImage = My.Resources.num_51
                Storage.Slot20 = 51
            Case 52
                Me.Slot_20.BackgroundImage = My.Resources.num_52
                Storage.Slot20 = 52
            Case 53
                Me.Slot_20.BackgroundImage = My.Resources.num_53
                Storage.Slot20 = 53


            Case 54
                Me.Slot_20.BackgroundImage = My.Resources.num_54
                Storage.Slot20 = 54
            Case 55
                Me.Slot_20.BackgroundImage = My.Resources.num_55
                Storage.Slot20 = 55
            Case 56
                Me.Slot_20.BackgroundImage = My.Resources.num_56
                Storage.Slot20 = 56
            Case 57
                Me.Slot_20.BackgroundImage = My.Resources.num_57
                Storage.Slot20 = 57
            Case 58
                Me.Slot_20.BackgroundImage = My.Resources.num_58
                Storage.Slot20 = 58
            Case 59
                Me.Slot_20.BackgroundImage = My.Resources.num_59
                Storage.Slot20 = 59


            Case 60
                ' Only BackgroundImage changes here. How the picture is stretched or tiled inside
                ' Slot_20 comes from its BackgroundImageLayout, which this method does not set.
                Me.Slot_20.BackgroundImage = My.Resources.num_60
                Storage.Slot20 = 60
            Case 61
                Me.Slot_20.BackgroundImage = My.Resources.num_61
                Storage.Slot20 = 61
            Case 62
                Me.Slot_20.BackgroundImage = My.Resources.num_62
                Storage.Slot20 = 62
            Case 63
                Me.Slot_20.BackgroundImage = My.Resources.num_63
                Storage.Slot20 = 63
            Case 64
                Me.Slot_20.BackgroundImage = My.Resources.num_64
                Storage.Slot20 = 64
            Case 65
                Me.Slot_20.BackgroundImage = My.Resources.num_65
                Storage.Slot20 = 65

            Case 66
                Me.Slot_20.BackgroundImage = My.Resources.num_66
                Storage.Slot20 = 66
            Case 67
                Me.Slot_20.BackgroundImage = My.Resources.num_67
                Storage.Slot20 = 67
            Case 68
                Me.Slot_20.BackgroundImage = My.Resources.num_68
                Storage.Slot20 = 68
            Case 69
                Me.Slot_20.BackgroundImage = My.Resources.num_69
                Storage.Slot20 = 69
            Case 70
                Me.Slot_20.BackgroundImage = My.Resources.num_70
                Storage.Slot20 = 70
            Case 71
                Me.Slot_20.BackgroundImage = My.Resources.num_71
                Storage.Slot20 = 71

            Case 72
                Me.Slot_20.BackgroundImage = My.Resources.num_72
                Storage.Slot20 = 72
            Case 73
                Me.Slot_20.BackgroundImage = My.Resources.num_73
                Storage.Slot20 = 73
            Case 74
                Me.Slot_20.BackgroundImage = My.Resources.num_74
                Storage.Slot20 = 74
            Case 75
                Me.Slot_20.BackgroundImage = My.Resources.num_75
                Storage.Slot20 = 75
            Case 76
                Me.Slot_20.BackgroundImage = My.Resources.num_76
                Storage.Slot20 = 76
            Case 77
                Me.Slot_20.BackgroundImage = My.Resources.num_77
                Storage.Slot20 = 77

            Case 78
                Me.Slot_20.BackgroundImage = My.Resources.num_78
                Storage.Slot20 = 78
            Case 79
                Me.Slot_20.BackgroundImage = My.Resources.num_79
                Storage.Slot20 = 79
            Case 80
                ' Every number branch has the same two-line shape. When adding or changing one,
                ' the literal written back must match the Case label, or Slot20 would leave the
                ' method with a different value than it came in with.
                Me.Slot_20.BackgroundImage = My.Resources.num_80
                Storage.Slot20 = 80

            Case 81
                Me.Slot_20.BackgroundImage = My.Resources.num_81
                Storage.Slot20 = 81
            Case 82
                Me.Slot_20.BackgroundImage = My.Resources.num_82
                Storage.Slot20 = 82
            Case 83
                Me.Slot_20.BackgroundImage = My.Resources.num_83
                Storage.Slot20 = 83
            Case 84
                Me.Slot_20.BackgroundImage = My.Resources.num_84
                Storage.Slot20 = 84
            Case 85
                Me.Slot_20.BackgroundImage = My.Resources.num_85
                Storage.Slot20 = 85
            Case 86
                Me.Slot_20.BackgroundImage = My.Resources.num_86
                Storage.Slot20 = 86
            Case 87
                Me.Slot_20.BackgroundImage = My.Resources.num_87
                Storage.Slot20 = 87
            Case 88
                Me.Slot_20.BackgroundImage = My.Resources.num_88
                Storage.Slot20 = 88
            Case 89
                Me.Slot_20.BackgroundImage = My.Resources.num_89
                Storage.Slot20 = 89
            Case 90
                ' Calling the method again with an unchanged value repeats the same picture
                ' assignment and the same store. The slot ends looking and holding what one call
                ' leaves.
                Me.Slot_20.BackgroundImage = My.Resources.num_90
                Storage.Slot20 = 90
            Case 91
                Me.Slot_20.BackgroundImage = My.Resources.num_91
                Storage.Slot20 = 91
            Case 92
                Me.Slot_20.BackgroundImage = My.Resources.num_92
                Storage.Slot20 = 92
            Case 93
                Me.Slot_20.BackgroundImage = My.Resources.num_93
                Storage.Slot20 = 93
            Case 94
                Me.Slot_20.BackgroundImage = My.Resources.num_94
                Storage.Slot20 = 94
            Case 95
                Me.Slot_20.BackgroundImage = My.Resources.num_95
                Storage.Slot20 = 95
            Case 96
                Me.Slot_20.BackgroundImage = My.Resources.num_96
                Storage.Slot20 = 96
            Case 97
                Me.Slot_20.BackgroundImage = My.Resources.num_97
                Storage.Slot20 = 97

            Case 98
                Me.Slot_20.BackgroundImage = My.Resources.num_98
                Storage.Slot20 = 98

            Case 99
                ' 99 is the last number picture, and 100 onward are the special tiles. Visual
                ' Basic runs only the first Case that matches. A new Case 100 added for a number
                ' picture would either take over from the money tile or be shadowed by it,
                ' depending on which comes first.
                Me.Slot_20.BackgroundImage = My.Resources.num_99
                ' This is the end of the number range. All ninety-nine number branches end with
                ' the picture and the value set, never a flag.
                Storage.Slot20 = 99
            ' 100 is the first value past the number range and marks the money tile. Showing
            ' Money_Box2 and setting s20SpecialAction1 happen together in this branch. The game
            ' acts on the flag later, not during this method.
            Case 100
                ' Money_Box2 is the same resource LoadSlot2 shows for its own value 100, so
                ' replacing it changes the money tile in both slots.
                Me.Slot_20.BackgroundImage = My.Resources.Money_Box2
                ' The statements in a branch execute in order. If reading Money_Box2 throws, this
                ' write and the flag on the next line never run.
                Storage.Slot20 = 100
                ' The flag belongs to this slot alone. LoadSlot2 sets s2SpecialAction1 for the
                ' same value, so a money tile in slot 20 does not touch slot 2's flag.
                Storage.s20SpecialAction1 = True


            ' 101 shows Star_Box and sets s20SpecialAction2. Because 102 shows the same Star_Box
            ' picture, the screen alone cannot tell 101 from 102. Only the stored number in
            ' Storage.Slot20 keeps them apart.
            Case 101
                ' Star_Box backs four cases in this class: 101 and 102 here and the same two
                ' values in LoadSlot2. One edit to that resource changes every star tile.
                Me.Slot_20.BackgroundImage = My.Resources.Star_Box
                ' Slot_20 is the control shown here, and Slot20 and the s20 flags are the fields
                ' it mirrors. Copying a branch to another slot means renaming all of these
                ' together, or one slot's tile would drive another slot's state.
                Storage.Slot20 = 101
                ' Only s20SpecialAction2 is written here, so a slot loaded with 100 and then 101
                ' leaves both s20 flags True.
                Storage.s20SpecialAction2 = True
            ' 102 shares the star picture and the s20SpecialAction2 flag with 101.
            Case 102
                ' Apart from the number written back, this branch runs the same steps as 101.
                ' Editing the picture or the flag in only one of them would make the two star
                ' values act differently.
                Me.Slot_20.BackgroundImage = My.Resources.Star_Box
                ' The write comes before the flag, so code running after this method sees the
                ' value 102 and the flag set together. Nothing reads either one between these
                ' lines.
                Storage.Slot20 = 102
                ' A call sequence of 100, 101 and then 102 on this slot ends with
                ' s20SpecialAction1 and s20SpecialAction2 both True. 102 sets only the second, and
                ' neither flag is cleared here.
                Storage.s20SpecialAction2 = True
        End Select

    End Sub
#End Region


End Class
