Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws board cell 22 from the value in Storage.Slot22. Values 1 to 99 show the matching
    ''' number picture, 100 shows a money box, and 101 or 102 show a star box. Any other value
    ''' matches no case, including 0, a negative or anything above 102. In that case neither the
    ''' picture nor any flag changes, so the cell keeps whatever it showed before.
    ''' </summary>
    Public Sub LoadSlot22()
        ' Number cases only replace the picture. They never reset s22SpecialAction1 or
        ' s22SpecialAction2. A flag set by an earlier 100 or 101 therefore stays True after this
        ' cell is redrawn as a number, unless it is cleared elsewhere.
        Select Case Storage.Slot22
            ' Resource names pad the number to two digits. For example, 7 uses num_07 and 42 uses
            ' num_42. A new picture must follow that naming to be picked up by a matching case
            ' here.
            Case 1
                ' The first numbered case, like every numbered case, does two things in this
                ' order: it swaps the cell's picture, then writes the same number back into
                ' Storage.Slot22, so after a match the stored value and the picture agree.
                Slot_22.BackgroundImage = My.Resources.num_01
                ' Select Case reads Storage.Slot22 once, before any case runs, so this write
                ' cannot send control into another case. The value written is the one just
                ' matched, so Storage.Slot22 holds 1 both before and after this line.
                Storage.Slot22 = 1
            Case 2
                ' LoadSlot22 writes only to the form's Slot_22 control and to the Slot22 fields of
                ' Storage, so drawing this cell never changes the picture or stored value of any
                ' other cell.
                Slot_22.BackgroundImage = My.Resources.num_02
                Storage.Slot22 = 2
            Case 3
                Slot_22.BackgroundImage = My.Resources.num_03
                Storage.Slot22 = 3
            Case 4
                Slot_22.BackgroundImage = My.Resources.num_04
                Storage.Slot22 = 4
            Case 5
                Slot_22.BackgroundImage = My.Resources.num_05
                Storage.Slot22 = 5
            Case 6
                Slot_22.BackgroundImage = My.Resources.num_06
                Storage.Slot22 = 6
            Case 7
                Slot_22.BackgroundImage = My.Resources.num_07
                Storage.Slot22 = 7
            Case 8
                Slot_22.BackgroundImage = My.Resources.num_08
                Storage.Slot22 = 8
            ' 9 is the last single digit value, so its resource still carries the leading zero
            ' (num_09). Values 1 to 9 all use this padded form, with no resource named num_9 used
            ' here.
            Case 9
                Slot_22.BackgroundImage = My.Resources.num_09
                Storage.Slot22 = 9
            ' From 10 upward the number already has two digits, so no zero is added: 10 shows
            ' num_10 and 99 shows num_99.
            Case 10
                Slot_22.BackgroundImage = My.Resources.num_10
                Storage.Slot22 = 10
            Case 11
                Slot_22.BackgroundImage = My.Resources.num_11
                Storage.Slot22 = 11
            Case 12
                Slot_22.BackgroundImage = My.Resources.num_12
                Storage.Slot22 = 12
            Case 13
                Slot_22.BackgroundImage = My.Resources.num_13
                Storage.Slot22 = 13
            Case 14
                Slot_22.BackgroundImage = My.Resources.num_14
                Storage.Slot22 = 14
            Case 15
                Slot_22.BackgroundImage = My.Resources.num_15
                Storage.Slot22 = 15
            Case 16
                Slot_22.BackgroundImage = My.Resources.num_16
                Storage.Slot22 = 16
            Case 17
                Slot_22.BackgroundImage = My.Resources.num_17
                Storage.Slot22 = 17
            Case 18
                Slot_22.BackgroundImage = My.Resources.num_18
                Storage.Slot22 = 18
            Case 19
                Slot_22.BackgroundImage = My.Resources.num_19
                Storage.Slot22 = 19
            Case 20
                Slot_22.BackgroundImage = My.Resources.num_20
                Storage.Slot22 = 20
            Case 21
                Slot_22.BackgroundImage = My.Resources.num_21
                Storage.Slot22 = 21
            Case 22
                ' The value 22 matches this cell's own number, but nothing links the two: cell 22
                ' can show any number from 1 to 99, and the picture depends only on the stored
                ' value.
                Slot_22.BackgroundImage = My.Resources.num_22
                Storage.Slot22 = 22
            Case 23
                Slot_22.BackgroundImage = My.Resources.num_23
                Storage.Slot22 = 23
            Case 24
                Slot_22.BackgroundImage = My.Resources.num_24
                Storage.Slot22 = 24
            Case 25
                Slot_22.BackgroundImage = My.Resources.num_25
                Storage.Slot22 = 25
            Case 26
                Slot_22.BackgroundImage = My.Resources.num_26
                Storage.Slot22 = 26
            Case 27
                Slot_22.BackgroundImage = My.Resources.num_27
                Storage.Slot22 = 27
            Case 28
                Slot_22.BackgroundImage = My.Resources.num_28
                Storage.Slot22 = 28
            Case 29
                Slot_22.BackgroundImage = My.Resources.num_29
                Storage.Slot22 = 29
            Case 30
                Slot_22.BackgroundImage = My.Resources.num_30
                Storage.Slot22 = 30
            Case 31
                Slot_22.BackgroundImage = My.Resources.num_31
                Storage.Slot22 = 31
            Case 32
                Slot_22.BackgroundImage = My.Resources.num_32
                Storage.Slot22 = 32
            Case 33
                Slot_22.BackgroundImage = My.Resources.num_33
                Storage.Slot22 = 33
            Case 34
                Slot_22.BackgroundImage = My.Resources.num_34
                Storage.Slot22 = 34
            Case 35
                Slot_22.BackgroundImage = My.Resources.num_35
                Storage.Slot22 = 35
            Case 36
                Slot_22.BackgroundImage = My.Resources.num_36
                Storage.Slot22 = 36
            Case 37
                Slot_22.BackgroundImage = My.Resources.num_37
                Storage.Slot22 = 37
            Case 38
                Slot_22.BackgroundImage = My.Resources.num_38
                Storage.Slot22 = 38
            Case 39
                Slot_22.BackgroundImage = My.Resources.num_39
                Storage.Slot22 = 39
            Case 40
                Slot_22.BackgroundImage = My.Resources.num_40
                Storage.Slot22 = 40
            Case 41
                Slot_22.BackgroundImage = My.Resources.num_41
                Storage.Slot22 = 41
            Case 42
                ' Each read of a My.Resources image property builds a new Image object from the
                ' resource data, so this cell gets its own image even when another cell shows the
                ' same number.
                Slot_22.BackgroundImage = My.Resources.num_42
                Storage.Slot22 = 42
            Case 43
                Slot_22.BackgroundImage = My.Resources.num_43
                Storage.Slot22 = 43
            Case 44
                Slot_22.BackgroundImage = My.Resources.num_44
                Storage.Slot22 = 44
            Case 45
                Slot_22.BackgroundImage = My.Resources.num_45
                Storage.Slot22 = 45
            Case 46
                Slot_22.BackgroundImage = My.Resources.num_46
                Storage.Slot22 = 46
            Case 47
                Slot_22.BackgroundImage = My.Resources.num_47
                Storage.Slot22 = 47
            Case 48
                Slot_22.BackgroundImage = My.Resources.num_48
                Storage.Slot22 = 48
            Case 49
                Slot_22.BackgroundImage = My.Resources.num_49
                Storage.Slot22 = 49
            Case 50
                ' Numbered cases read no flag, so the picture for a number is the same whether or
                ' not the cell was earlier a money or star box.
                Slot_22.BackgroundImage = My.Resources.num_50
                Storage.Slot22 = 50
            Case 51
                Slot_22.BackgroundImage = My.Resources.num_51
                Storage.Slot22 = 51
            Case 52
                Slot_22.BackgroundImage = My.Resources.num_52
                Storage.Slot22 = 52
            Case 53
                Slot_22.BackgroundImage = My.Resources.num_53
                Storage.Slot22 = 53
            Case 54
                Slot_22.BackgroundImage = My.Resources.num_54
                Storage.Slot22 = 54
            Case 55
                Slot_22.BackgroundImage = My.Resources.num_55
                Storage.Slot22 = 55
            Case 56
                Slot_22.BackgroundImage = My.Resources.num_56
                Storage.Slot22 = 56
            Case 57
                Slot_22.BackgroundImage = My.Resources.num_57
                Storage.Slot22 = 57
            Case 58
                Slot_22.BackgroundImage = My.Resources.num_58
                Storage.Slot22 = 58
            Case 59
                Slot_22.BackgroundImage = My.Resources.num_59
                Storage.Slot22 = 59
            Case 60
                Slot_22.BackgroundImage = My.Resources.num_60
                Storage.Slot22 = 60
            Case 61
                Slot_22.BackgroundImage = My.Resources.num_61
                Storage.Slot22 = 61
            Case 62
                Slot_22.BackgroundImage = My.Resources.num_62
                Storage.Slot22 = 62
            Case 63
                Slot_22.BackgroundImage = My.Resources.num_63
                Storage.Slot22 = 63
            Case 64
                Slot_22.BackgroundImage = My.Resources.num_64
                Storage.Slot22 = 64
            Case 65
                Slot_22.BackgroundImage = My.Resources.num_65
                Storage.Slot22 = 65
            Case 66
                Slot_22.BackgroundImage = My.Resources.num_66
                Storage.Slot22 = 66
            Case 67
                Slot_22.BackgroundImage = My.Resources.num_67
                Storage.Slot22 = 67
            Case 68
                Slot_22.BackgroundImage = My.Resources.num_68
                Storage.Slot22 = 68
            Case 69
                Slot_22.BackgroundImage = My.Resources.num_69
                Storage.Slot22 = 69
            Case 70
                Slot_22.BackgroundImage = My.Resources.num_70
                Storage.Slot22 = 70
            Case 71
                Slot_22.BackgroundImage = My.Resources.num_71
                Storage.Slot22 = 71
            Case 72
                Slot_22.BackgroundImage = My.Resources.num_72
                Storage.Slot22 = 72
            Case 73
                Slot_22.BackgroundImage = My.Resources.num_73
                Storage.Slot22 = 73
            Case 74
                Slot_22.BackgroundImage = My.Resources.num_74
                Storage.Slot22 = 74
            Case 75
                Slot_22.BackgroundImage = My.Resources.num_75
                Storage.Slot22 = 75
            Case 76
                Slot_22.BackgroundImage = My.Resources.num_76
                Storage.Slot22 = 76
            Case 77
                Slot_22.BackgroundImage = My.Resources.num_77
                Storage.Slot22 = 77
            Case 78
                Slot_22.BackgroundImage = My.Resources.num_78
                Storage.Slot22 = 78
            Case 79
                Slot_22.BackgroundImage = My.Resources.num_79
                Storage.Slot22 = 79
            Case 80
                Slot_22.BackgroundImage = My.Resources.num_80
                Storage.Slot22 = 80
            Case 81
                Slot_22.BackgroundImage = My.Resources.num_81
                Storage.Slot22 = 81
            Case 82
                Slot_22.BackgroundImage = My.Resources.num_82
                Storage.Slot22 = 82
            Case 83
                Slot_22.BackgroundImage = My.Resources.num_83
                Storage.Slot22 = 83
            Case 84
                Slot_22.BackgroundImage = My.Resources.num_84
                Storage.Slot22 = 84
            Case 85
                Slot_22.BackgroundImage = My.Resources.num_85
                Storage.Slot22 = 85
            Case 86
                Slot_22.BackgroundImage = My.Resources.num_86
                Storage.Slot22 = 86
            Case 87
                Slot_22.BackgroundImage = My.Resources.num_87
                Storage.Slot22 = 87
            Case 88
                Slot_22.BackgroundImage = My.Resources.num_88
                Storage.Slot22 = 88
            Case 89
                Slot_22.BackgroundImage = My.Resources.num_89
                Storage.Slot22 = 89
            Case 90
                Slot_22.BackgroundImage = My.Resources.num_90
                Storage.Slot22 = 90
            Case 91
                Slot_22.BackgroundImage = My.Resources.num_91
                Storage.Slot22 = 91
            Case 92
                Slot_22.BackgroundImage = My.Resources.num_92
                Storage.Slot22 = 92
            Case 93
                Slot_22.BackgroundImage = My.Resources.num_93
                Storage.Slot22 = 93
            Case 94
                Slot_22.BackgroundImage = My.Resources.num_94
                Storage.Slot22 = 94
            Case 95
                Slot_22.BackgroundImage = My.Resources.num_95
                Storage.Slot22 = 95
            Case 96
                Slot_22.BackgroundImage = My.Resources.num_96
                Storage.Slot22 = 96
            Case 97
                Slot_22.BackgroundImage = My.Resources.num_97
                Storage.Slot22 = 97
            Case 98
                Slot_22.BackgroundImage = My.Resources.num_98
                Storage.Slot22 = 98
            Case 99
                ' 99 is the highest numbered case. Raising the top of the number range means
                ' adding cases here and also moving the special values, since 100 is already taken
                ' by the money box.
                Slot_22.BackgroundImage = My.Resources.num_99
                Storage.Slot22 = 99
            ' Values of 100 and above mark the special boxes. They sit past the last number
            ' picture at 99, so a special box never shares a value with a drawn number.
            Case 100
                ' The money box picture is assigned before the value and the flag. If loading the
                ' picture raised an error, neither Storage.Slot22 nor s22SpecialAction1 would
                ' change during that call.
                Slot_22.BackgroundImage = My.Resources.Money_Box2
                ' Storage.Slot22 keeps 100 after this call, so a later call to LoadSlot22 with no
                ' new value stored draws the money box again and sets s22SpecialAction1 to True
                ' again, even if that flag was cleared in between.
                Storage.Slot22 = 100
                ' A money box arms the cell's first special action. This method sets the flag to
                ' True and never sets it back to False.
                Storage.s22SpecialAction1 = True
            ' 101 and 102 use the same Star_Box picture, so the board shows no difference between
            ' them. They set the same flag, so only Storage.Slot22 tells them apart.
            Case 101
                ' Both 101 and 102 use Star_Box rather than Money_Box2, so only the 100 case uses
                ' its own image.
                Slot_22.BackgroundImage = My.Resources.Star_Box
                Storage.Slot22 = 101
                ' Only s22SpecialAction2 is set here, and s22SpecialAction1 keeps whatever value
                ' it had. A cell that was a money box earlier and is now a star box can therefore
                ' have both flags True.
                Storage.s22SpecialAction2 = True
            ' Trace for 102: the picture becomes Star_Box, Storage.Slot22 stays 102, and
            ' s22SpecialAction2 becomes True. A value of 103 skips this case and every other one,
            ' so the picture and both flags stay untouched.
            Case 102
                Slot_22.BackgroundImage = My.Resources.Star_Box
                Storage.Slot22 = 102
                ' Setting a flag that is already True changes nothing, so calling LoadSlot22 twice
                ' with 101 or 102 leaves the same state as calling it once.
                Storage.s22SpecialAction2 = True
        End Select
    End Sub
End Class
