Option Explicit On

Imports System.Media
Imports AxWMPLib
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws the third reel from Storage.Slot3 and raises the matching bonus flag when the index
    ''' is a special box. It never picks a new index, so Storage.Slot3 must already hold the wanted
    ''' value before this is called.
    ''' </summary>
    Public Sub LoadSlot3()
        ' Matching is on exact values 1 to 102 with no Case Else. An index of 0, a negative index
        ' or anything above 102 changes neither the picture nor any flag, and the reel keeps
        ' showing whatever it showed before.
        Select Case Storage.Slot3
            ' Tiles map by index to resource names padded to two digits: index 7 shows num_07 and
            ' index 42 shows num_42. A new tile needs both its resource and its own Case here.
            Case 1
                ' Each read of a My.Resources image property returns a newly built Bitmap, so
                ' every redraw hands the picture box a fresh image object.
                Me.Slot_3.BackgroundImage = My.Resources.num_01
                ' The index stored here is the one just matched, so Storage.Slot3 is 1 both before
                ' and after the call. LoadSlot3 changes the reel's picture, and possibly a flag,
                ' but not its index.
                Storage.Slot3 = 1
            ' Storage.Slot3 is evaluated once when Select Case starts, and only the first Case
            ' equal to it runs before control jumps to End Select. The write-back in a branch
            ' therefore cannot send the same call into a second branch.
            Case 2
                Me.Slot_3.BackgroundImage = My.Resources.num_02
                Storage.Slot3 = 2
            Case 3
                Me.Slot_3.BackgroundImage = My.Resources.num_03
                Storage.Slot3 = 3
            Case 4
                Me.Slot_3.BackgroundImage = My.Resources.num_04
                Storage.Slot3 = 4
            Case 5
                Me.Slot_3.BackgroundImage = My.Resources.num_05
                Storage.Slot3 = 5
            Case 6
                Me.Slot_3.BackgroundImage = My.Resources.num_06
                Storage.Slot3 = 6
            Case 7
                Me.Slot_3.BackgroundImage = My.Resources.num_07
                Storage.Slot3 = 7
            Case 8
                Me.Slot_3.BackgroundImage = My.Resources.num_08
                Storage.Slot3 = 8
            Case 9
                Me.Slot_3.BackgroundImage = My.Resources.num_09
                Storage.Slot3 = 9
            ' Index 10 is where the suffix stops needing a pad: num_10 to num_99 use the index's
            ' own digits. Only indices 1 to 9 depend on the leading zero.
            Case 10
                Me.Slot_3.BackgroundImage = My.Resources.num_10
                Storage.Slot3 = 10
            Case 11
                Me.Slot_3.BackgroundImage = My.Resources.num_11
                Storage.Slot3 = 11
            Case 12
                Me.Slot_3.BackgroundImage = My.Resources.num_12
                Storage.Slot3 = 12
            Case 13
                Me.Slot_3.BackgroundImage = My.Resources.num_13
                Storage.Slot3 = 13
            Case 14
                Me.Slot_3.BackgroundImage = My.Resources.num_14
                Storage.Slot3 = 14
            Case 15
                Me.Slot_3.BackgroundImage = My.Resources.num_15
                Storage.Slot3 = 15
            Case 16
                Me.Slot_3.BackgroundImage = My.Resources.num_16
                Storage.Slot3 = 16
            Case 17
                Me.Slot_3.BackgroundImage = My.Resources.num_17
                Storage.Slot3 = 17
            Case 18
                Me.Slot_3.BackgroundImage = My.Resources.num_18
                Storage.Slot3 = 18
            Case 19
                Me.Slot_3.BackgroundImage = My.Resources.num_19
                Storage.Slot3 = 19
            ' Me.Slot_3 names this form's own control. Me is optional here, and LoadSlot4 and
            ' LoadSlot25 reach their controls without it to the same effect.
            Case 20
                Me.Slot_3.BackgroundImage = My.Resources.num_20
                Storage.Slot3 = 20
            Case 21
                Me.Slot_3.BackgroundImage = My.Resources.num_21
                Storage.Slot3 = 21
            Case 22
                Me.Slot_3.BackgroundImage = My.Resources.num_22
                Storage.Slot3 = 22
            Case 23
                Me.Slot_3.BackgroundImage = My.Resources.num_23
                Storage.Slot3 = 23
            Case 24
                Me.Slot_3.BackgroundImage = My.Resources.num_24
                Storage.Slot3 = 24
            Case 25
                Me.Slot_3.BackgroundImage = My.Resources.num_25
                Storage.Slot3 = 25
            Case 26
                Me.Slot_3.BackgroundImage = My.Resources.num_26
                Storage.Slot3 = 26
            ' num_27 is a strongly typed My.Resources property generated from the project's
            ' resources. A renamed or removed image breaks the build at this line instead of
            ' leaving the reel blank while the game runs.
            Case 27
                Me.Slot_3.BackgroundImage = My.Resources.num_27
                Storage.Slot3 = 27
            Case 28
                Me.Slot_3.BackgroundImage = My.Resources.num_28
                Storage.Slot3 = 28
            Case 29
                Me.Slot_3.BackgroundImage = My.Resources.num_29
                Storage.Slot3 = 29
            Case 30
                Me.Slot_3.BackgroundImage = My.Resources.num_30
                Storage.Slot3 = 30
            Case 31
                Me.Slot_3.BackgroundImage = My.Resources.num_31
                Storage.Slot3 = 31
            Case 32
                Me.Slot_3.BackgroundImage = My.Resources.num_32
                Storage.Slot3 = 32
            Case 33
                Me.Slot_3.BackgroundImage = My.Resources.num_33
                Storage.Slot3 = 33
            Case 34
                Me.Slot_3.BackgroundImage = My.Resources.num_34
                Storage.Slot3 = 34
            Case 35
                Me.Slot_3.BackgroundImage = My.Resources.num_35
                Storage.Slot3 = 35
            Case 36
                Me.Slot_3.BackgroundImage = My.Resources.num_36
                Storage.Slot3 = 36
            Case 37
                Me.Slot_3.BackgroundImage = My.Resources.num_37
                Storage.Slot3 = 37
            Case 38
                Me.Slot_3.BackgroundImage = My.Resources.num_38
                Storage.Slot3 = 38
            Case 39
                Me.Slot_3.BackgroundImage = My.Resources.num_39
                Storage.Slot3 = 39
            ' Worked trace: Storage.Slot3 = 40 matches here and the reel shows num_40. The index
            ' stays 40, and s3SpecialAction1 and s3SpecialAction2 keep their values from before
            ' the call.
            Case 40
                Me.Slot_3.BackgroundImage = My.Resources.num_40
                Storage.Slot3 = 40
            Case 41
                Me.Slot_3.BackgroundImage = My.Resources.num_41
                Storage.Slot3 = 41
            Case 42
                Me.Slot_3.BackgroundImage = My.Resources.num_42
                Storage.Slot3 = 42
            Case 43
                Me.Slot_3.BackgroundImage = My.Resources.num_43
                Storage.Slot3 = 43
            Case 44
                Me.Slot_3.BackgroundImage = My.Resources.num_44
                Storage.Slot3 = 44
            Case 45
                Me.Slot_3.BackgroundImage = My.Resources.num_45
                Storage.Slot3 = 45
            Case 46
                Me.Slot_3.BackgroundImage = My.Resources.num_46
                Storage.Slot3 = 46
            Case 47
                Me.Slot_3.BackgroundImage = My.Resources.num_47
                Storage.Slot3 = 47
            Case 48
                Me.Slot_3.BackgroundImage = My.Resources.num_48
                Storage.Slot3 = 48
            Case 49
                Me.Slot_3.BackgroundImage = My.Resources.num_49
                Storage.Slot3 = 49
            ' Storage.Slot3 is written only inside a matching Case. An index of 0 or 103 therefore
            ' skips every write in this block and stays exactly as it was for whatever code reads
            ' it next.
            Case 50
                Me.Slot_3.BackgroundImage = My.Resources.num_50
                Storage.Slot3 = 50
            Case 51
                Me.Slot_3.BackgroundImage = My.Resources.num_51
                Storage.Slot3 = 51
            Case 52
                Me.Slot_3.BackgroundImage = My.Resources.num_52
                Storage.Slot3 = 52
            Case 53
                Me.Slot_3.BackgroundImage = My.Resources.num_53
                Storage.Slot3 = 53
            Case 54
                Me.Slot_3.BackgroundImage = My.Resources.num_54
                Storage.Slot3 = 54
            Case 55
                Me.Slot_3.BackgroundImage = My.Resources.num_55
                Storage.Slot3 = 55
            ' None of the numbered branches reads any other Storage member. What the other reels
            ' hold has no bearing on which picture this reel gets.
            Case 56
                Me.Slot_3.BackgroundImage = My.Resources.num_56
                Storage.Slot3 = 56
            Case 57
                Me.Slot_3.BackgroundImage = My.Resources.num_57
                Storage.Slot3 = 57
            Case 58
                Me.Slot_3.BackgroundImage = My.Resources.num_58
                Storage.Slot3 = 58
            Case 59
                Me.Slot_3.BackgroundImage = My.Resources.num_59
                Storage.Slot3 = 59
            Case 60
                Me.Slot_3.BackgroundImage = My.Resources.num_60
                Storage.Slot3 = 60
            Case 61
                Me.Slot_3.BackgroundImage = My.Resources.num_61
                Storage.Slot3 = 61
            Case 62
                Me.Slot_3.BackgroundImage = My.Resources.num_62
                Storage.Slot3 = 62
            Case 63
                Me.Slot_3.BackgroundImage = My.Resources.num_63
                Storage.Slot3 = 63
            Case 64
                Me.Slot_3.BackgroundImage = My.Resources.num_64
                ' Trace for a middle index: Storage.Slot3 = 64 passes over the 63 Cases above and
                ' runs this branch. None of the 38 Cases below it is evaluated.
                Storage.Slot3 = 64
            Case 65
                Me.Slot_3.BackgroundImage = My.Resources.num_65
                Storage.Slot3 = 65
            ' The picture is placed through the control's BackgroundImage. Its size and position
            ' inside Slot_3 follow that control's BackgroundImageLayout, not anything set in this
            ' method.
            Case 66
                Me.Slot_3.BackgroundImage = My.Resources.num_66
                Storage.Slot3 = 66
            Case 67
                Me.Slot_3.BackgroundImage = My.Resources.num_67
                Storage.Slot3 = 67
            Case 68
                Me.Slot_3.BackgroundImage = My.Resources.num_68
                Storage.Slot3 = 68
            Case 69
                Me.Slot_3.BackgroundImage = My.Resources.num_69
                Storage.Slot3 = 69
            Case 70
                Me.Slot_3.BackgroundImage = My.Resources.num_70
                Storage.Slot3 = 70
            Case 71
                Me.Slot_3.BackgroundImage = My.Resources.num_71
                Storage.Slot3 = 71
            Case 72
                Me.Slot_3.BackgroundImage = My.Resources.num_72
                Storage.Slot3 = 72
            Case 73
                Me.Slot_3.BackgroundImage = My.Resources.num_73
                Storage.Slot3 = 73
            Case 74
                Me.Slot_3.BackgroundImage = My.Resources.num_74
                Storage.Slot3 = 74
            Case 75
                Me.Slot_3.BackgroundImage = My.Resources.num_75
                Storage.Slot3 = 75
            ' The method does not check what the reel already shows. Reaching this branch with 76
            ' assigns num_76 again, even when that same tile is already on screen.
            Case 76
                Me.Slot_3.BackgroundImage = My.Resources.num_76
                Storage.Slot3 = 76
            Case 77
                Me.Slot_3.BackgroundImage = My.Resources.num_77
                Storage.Slot3 = 77
            Case 78
                Me.Slot_3.BackgroundImage = My.Resources.num_78
                Storage.Slot3 = 78
            Case 79
                Me.Slot_3.BackgroundImage = My.Resources.num_79
                Storage.Slot3 = 79
            Case 80
                Me.Slot_3.BackgroundImage = My.Resources.num_80
                Storage.Slot3 = 80
            Case 81
                Me.Slot_3.BackgroundImage = My.Resources.num_81
                Storage.Slot3 = 81
            Case 82
                Me.Slot_3.BackgroundImage = My.Resources.num_82
                Storage.Slot3 = 82
            Case 83
                Me.Slot_3.BackgroundImage = My.Resources.num_83
                Storage.Slot3 = 83
            Case 84
                Me.Slot_3.BackgroundImage = My.Resources.num_84
                Storage.Slot3 = 84
            Case 85
                Me.Slot_3.BackgroundImage = My.Resources.num_85
                Storage.Slot3 = 85
            Case 86
                Me.Slot_3.BackgroundImage = My.Resources.num_86
                Storage.Slot3 = 86
            Case 87
                Me.Slot_3.BackgroundImage = My.Resources.num_87
                Storage.Slot3 = 87
            ' Every numbered branch has the same two steps. Giving numbered tiles any new effect,
            ' such as a flag, means editing all 99 of these Cases one by one.
            Case 88
                Me.Slot_3.BackgroundImage = My.Resources.num_88
                Storage.Slot3 = 88
            Case 89
                Me.Slot_3.BackgroundImage = My.Resources.num_89
                Storage.Slot3 = 89
            Case 90
                Me.Slot_3.BackgroundImage = My.Resources.num_90
                Storage.Slot3 = 90
            Case 91
                Me.Slot_3.BackgroundImage = My.Resources.num_91
                Storage.Slot3 = 91
            Case 92
                Me.Slot_3.BackgroundImage = My.Resources.num_92
                Storage.Slot3 = 92
            Case 93
                Me.Slot_3.BackgroundImage = My.Resources.num_93
                Storage.Slot3 = 93
            Case 94
                Me.Slot_3.BackgroundImage = My.Resources.num_94
                Storage.Slot3 = 94
            Case 95
                Me.Slot_3.BackgroundImage = My.Resources.num_95
                Storage.Slot3 = 95
            Case 96
                Me.Slot_3.BackgroundImage = My.Resources.num_96
                Storage.Slot3 = 96
            Case 97
                Me.Slot_3.BackgroundImage = My.Resources.num_97
                Storage.Slot3 = 97
            Case 98
                Me.Slot_3.BackgroundImage = My.Resources.num_98
                Storage.Slot3 = 98
            ' 99 is the highest numbered index: it shows num_99 and raises no flag. The next
            ' index, 100, switches to the money box and raises s3SpecialAction1.
            Case 99
                Me.Slot_3.BackgroundImage = My.Resources.num_99
                Storage.Slot3 = 99
            ' Indices 100 to 102 are the special boxes. This method only ever sets their flags to
            ' True, so a later call that lands on a number tile leaves any flag already raised
            ' still set.
            Case 100
                ' The picture is set before the flag is raised. If reading Money_Box2 throws, the
                ' method exits with s3SpecialAction1 unchanged and the index not yet written back.
                Me.Slot_3.BackgroundImage = My.Resources.Money_Box2
                Storage.Slot3 = 100
                ' Worked trace: Storage.Slot3 = 100 draws Money_Box2, stores 100 and raises
                ' s3SpecialAction1, leaving s3SpecialAction2 untouched. After an earlier load of
                ' 101 or 102, both flags can therefore be True together.
                Storage.s3SpecialAction1 = True
            Case 101
                Me.Slot_3.BackgroundImage = My.Resources.Star_Box
                Storage.Slot3 = 101
                ' 101 raises only the second flag; s3SpecialAction1 is neither set nor cleared
                ' here. A money flag from an earlier load of 100 survives this one.
                Storage.s3SpecialAction2 = True
            ' Index 102 shows the same Star_Box picture as 101, and it raises the same flag, so the
            ' two can be told apart only by the stored index, never by the image.
            Case 102
                Me.Slot_3.BackgroundImage = My.Resources.Star_Box
                Storage.Slot3 = 102
                ' Worked trace: Storage.Slot3 = 102 draws Star_Box, stores 102 and sets
                ' s3SpecialAction2 True, leaving s3SpecialAction1 as it was. A caller that must
                ' treat 102 differently from 101 has to test Storage.Slot3 = 102 itself.
                Storage.s3SpecialAction2 = True
        End Select
    End Sub

End Class
