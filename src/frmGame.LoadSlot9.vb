Option Strict On
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the tile for the code held in Storage.Slot9 on Slot_9. Any code outside 1 to 102, such
    ''' as 0, a negative number or 103, matches no case, so the box keeps its previous image and no
    ''' flag changes.
    ''' </summary>
    Public Sub LoadSlot9()

        'Sets the picture box requested to the corresp#. of the player card
        'at that point in the player array.
        Select Case Storage.Slot9

            ' Each case writes back the code it matched, so Storage.Slot9 holds the same value
            ' after the call as before and only the image changes.
            Case 1
                ' Codes 1 to 99 map to a resource named num_ plus the code padded to two digits,
                ' so 7 shows num_07 and 42 shows num_42. My.Resources members are generated
                ' properties, so renaming or removing a tile image stops this case from compiling.
                Slot_9.BackgroundImage = My.Resources.num_01
                ' Select Case reads Storage.Slot9 once, before any Case is tested, so writing the
                ' same value back here cannot send control to another case. Only the first
                ' matching Case runs, and there is no fall-through into case 2.
                Storage.Slot9 = 1
            ' In NewGame, LoadBoard copies RanNum9 into Storage.Slot9 just before LoadSlots calls
            ' this method, so the code tested here is the new board's value. Running this before
            ' LoadBoard would redraw the previous board's code.
            Case 2
                Slot_9.BackgroundImage = My.Resources.num_02
                Storage.Slot9 = 2
            Case 3
                Slot_9.BackgroundImage = My.Resources.num_03
                Storage.Slot9 = 3
            Case 4
                Slot_9.BackgroundImage = My.Resources.num_04
                Storage.Slot9 = 4
            Case 5
                Slot_9.BackgroundImage = My.Resources.num_05
                Storage.Slot9 = 5
            Case 6
                Slot_9.BackgroundImage = My.Resources.num_06
                Storage.Slot9 = 6
            Case 7
                Slot_9.BackgroundImage = My.Resources.num_07
                Storage.Slot9 = 7
            Case 8
                Slot_9.BackgroundImage = My.Resources.num_08
                Storage.Slot9 = 8
            Case 9
                Slot_9.BackgroundImage = My.Resources.num_09
                Storage.Slot9 = 9
            Case 10
                Slot_9.BackgroundImage = My.Resources.num_10
                Storage.Slot9 = 10
            Case 11
                Slot_9.BackgroundImage = My.Resources.num_11
                Storage.Slot9 = 11
            Case 12
                Slot_9.BackgroundImage = My.Resources.num_12
                Storage.Slot9 = 12
            Case 13
                Slot_9.BackgroundImage = My.Resources.num_13
                Storage.Slot9 = 13
            Case 14
                Slot_9.BackgroundImage = My.Resources.num_14
                Storage.Slot9 = 14
            Case 15
                Slot_9.BackgroundImage = My.Resources.num_15
                Storage.Slot9 = 15
            Case 16
                Slot_9.BackgroundImage = My.Resources.num_16
                Storage.Slot9 = 16
            Case 17
                Slot_9.BackgroundImage = My.Resources.num_17
                Storage.Slot9 = 17
            Case 18
                Slot_9.BackgroundImage = My.Resources.num_18
                Storage.Slot9 = 18
            Case 19
                Slot_9.BackgroundImage = My.Resources.num_19
                Storage.Slot9 = 19
            Case 20
                Slot_9.BackgroundImage = My.Resources.num_20
                Storage.Slot9 = 20
            Case 21
                Slot_9.BackgroundImage = My.Resources.num_21
                Storage.Slot9 = 21
            Case 22
                Slot_9.BackgroundImage = My.Resources.num_22
                Storage.Slot9 = 22
            Case 23
                Slot_9.BackgroundImage = My.Resources.num_23
                Storage.Slot9 = 23
            Case 24
                Slot_9.BackgroundImage = My.Resources.num_24
                Storage.Slot9 = 24
            Case 25
                Slot_9.BackgroundImage = My.Resources.num_25
                Storage.Slot9 = 25
            Case 26
                Slot_9.BackgroundImage = My.Resources.num_26
                Storage.Slot9 = 26
            Case 27
                Slot_9.BackgroundImage = My.Resources.num_27
                Storage.Slot9 = 27
            Case 28
                Slot_9.BackgroundImage = My.Resources.num_28
                Storage.Slot9 = 28
            Case 29
                Slot_9.BackgroundImage = My.Resources.num_29
                Storage.Slot9 = 29
            Case 30
                Slot_9.BackgroundImage = My.Resources.num_30
                Storage.Slot9 = 30
            Case 31
                Slot_9.BackgroundImage = My.Resources.num_31
                Storage.Slot9 = 31
            Case 32
                Slot_9.BackgroundImage = My.Resources.num_32
                Storage.Slot9 = 32
            Case 33
                Slot_9.BackgroundImage = My.Resources.num_33
                Storage.Slot9 = 33
            Case 34
                Slot_9.BackgroundImage = My.Resources.num_34
                Storage.Slot9 = 34
            Case 35
                Slot_9.BackgroundImage = My.Resources.num_35
                Storage.Slot9 = 35
            Case 36
                Slot_9.BackgroundImage = My.Resources.num_36
                Storage.Slot9 = 36
            Case 37
                Slot_9.BackgroundImage = My.Resources.num_37
                Storage.Slot9 = 37
            Case 38
                Slot_9.BackgroundImage = My.Resources.num_38
                Storage.Slot9 = 38
            Case 39
                Slot_9.BackgroundImage = My.Resources.num_39
                Storage.Slot9 = 39
            Case 40
                Slot_9.BackgroundImage = My.Resources.num_40
                Storage.Slot9 = 40
            Case 41
                Slot_9.BackgroundImage = My.Resources.num_41
                Storage.Slot9 = 41
            Case 42
                Slot_9.BackgroundImage = My.Resources.num_42
                Storage.Slot9 = 42
            Case 43
                Slot_9.BackgroundImage = My.Resources.num_43
                Storage.Slot9 = 43
            Case 44
                Slot_9.BackgroundImage = My.Resources.num_44
                Storage.Slot9 = 44
            Case 45
                Slot_9.BackgroundImage = My.Resources.num_45
                Storage.Slot9 = 45
            Case 46
                Slot_9.BackgroundImage = My.Resources.num_46
                Storage.Slot9 = 46
            Case 47
                Slot_9.BackgroundImage = My.Resources.num_47
                Storage.Slot9 = 47
            Case 48
                Slot_9.BackgroundImage = My.Resources.num_48
                Storage.Slot9 = 48
            Case 49
                Slot_9.BackgroundImage = My.Resources.num_49
                Storage.Slot9 = 49
            Case 50
                Slot_9.BackgroundImage = My.Resources.num_50
                Storage.Slot9 = 50
            Case 51
                Slot_9.BackgroundImage = My.Resources.num_51
                Storage.Slot9 = 51
            Case 52
                Slot_9.BackgroundImage = My.Resources.num_52
                Storage.Slot9 = 52
            Case 53
                Slot_9.BackgroundImage = My.Resources.num_53
                Storage.Slot9 = 53
            Case 54
                Slot_9.BackgroundImage = My.Resources.num_54
                Storage.Slot9 = 54
            Case 55
                Slot_9.BackgroundImage = My.Resources.num_55
                Storage.Slot9 = 55
            Case 56
                Slot_9.BackgroundImage = My.Resources.num_56
                Storage.Slot9 = 56
            Case 57
                Slot_9.BackgroundImage = My.Resources.num_57
                Storage.Slot9 = 57
            Case 58
                Slot_9.BackgroundImage = My.Resources.num_58
                Storage.Slot9 = 58
            Case 59
                Slot_9.BackgroundImage = My.Resources.num_59
                Storage.Slot9 = 59
            Case 60
                Slot_9.BackgroundImage = My.Resources.num_60
                Storage.Slot9 = 60
            Case 61
                Slot_9.BackgroundImage = My.Resources.num_61
                Storage.Slot9 = 61
            Case 62
                Slot_9.BackgroundImage = My.Resources.num_62
                Storage.Slot9 = 62
            Case 63
                Slot_9.BackgroundImage = My.Resources.num_63
                Storage.Slot9 = 63
            Case 64
                Slot_9.BackgroundImage = My.Resources.num_64
                Storage.Slot9 = 64
            Case 65
                Slot_9.BackgroundImage = My.Resources.num_65
                Storage.Slot9 = 65
            Case 66
                Slot_9.BackgroundImage = My.Resources.num_66
                Storage.Slot9 = 66
            Case 67
                Slot_9.BackgroundImage = My.Resources.num_67
                Storage.Slot9 = 67
            Case 68
                Slot_9.BackgroundImage = My.Resources.num_68
                Storage.Slot9 = 68
            Case 69
                Slot_9.BackgroundImage = My.Resources.num_69
                Storage.Slot9 = 69
            Case 70
                Slot_9.BackgroundImage = My.Resources.num_70
                Storage.Slot9 = 70
            Case 71
                Slot_9.BackgroundImage = My.Resources.num_71
                Storage.Slot9 = 71
            Case 72
                Slot_9.BackgroundImage = My.Resources.num_72
                Storage.Slot9 = 72
            Case 73
                Slot_9.BackgroundImage = My.Resources.num_73
                Storage.Slot9 = 73
            Case 74
                Slot_9.BackgroundImage = My.Resources.num_74
                Storage.Slot9 = 74
            Case 75
                Slot_9.BackgroundImage = My.Resources.num_75
                Storage.Slot9 = 75
            Case 76
                Slot_9.BackgroundImage = My.Resources.num_76
                Storage.Slot9 = 76
            Case 77
                Slot_9.BackgroundImage = My.Resources.num_77
                Storage.Slot9 = 77
            Case 78
                Slot_9.BackgroundImage = My.Resources.num_78
                Storage.Slot9 = 78
            Case 79
                Slot_9.BackgroundImage = My.Resources.num_79
                Storage.Slot9 = 79
            Case 80
                Slot_9.BackgroundImage = My.Resources.num_80
                Storage.Slot9 = 80
            Case 81
                Slot_9.BackgroundImage = My.Resources.num_81
                Storage.Slot9 = 81
            Case 82
                Slot_9.BackgroundImage = My.Resources.num_82
                Storage.Slot9 = 82
            Case 83
                Slot_9.BackgroundImage = My.Resources.num_83
                Storage.Slot9 = 83
            Case 84
                Slot_9.BackgroundImage = My.Resources.num_84
                Storage.Slot9 = 84
            Case 85
                Slot_9.BackgroundImage = My.Resources.num_85
                Storage.Slot9 = 85
            Case 86
                Slot_9.BackgroundImage = My.Resources.num_86
                Storage.Slot9 = 86
            Case 87
                Slot_9.BackgroundImage = My.Resources.num_87
                Storage.Slot9 = 87
            Case 88
                Slot_9.BackgroundImage = My.Resources.num_88
                Storage.Slot9 = 88
            Case 89
                Slot_9.BackgroundImage = My.Resources.num_89
                Storage.Slot9 = 89
            Case 90
                Slot_9.BackgroundImage = My.Resources.num_90
                Storage.Slot9 = 90
            Case 91
                Slot_9.BackgroundImage = My.Resources.num_91
                Storage.Slot9 = 91
            Case 92
                Slot_9.BackgroundImage = My.Resources.num_92
                Storage.Slot9 = 92
            Case 93
                Slot_9.BackgroundImage = My.Resources.num_93
                Storage.Slot9 = 93
            Case 94
                Slot_9.BackgroundImage = My.Resources.num_94
                Storage.Slot9 = 94
            Case 95
                Slot_9.BackgroundImage = My.Resources.num_95
                Storage.Slot9 = 95
            Case 96
                Slot_9.BackgroundImage = My.Resources.num_96
                Storage.Slot9 = 96
            Case 97
                Slot_9.BackgroundImage = My.Resources.num_97
                Storage.Slot9 = 97
            Case 98
                Slot_9.BackgroundImage = My.Resources.num_98
                Storage.Slot9 = 98
            Case 99
                ' 99 is the last code with a numbered tile. The three codes after it use named
                ' tiles, and each also raises one of the slot's special-action flags.
                Slot_9.BackgroundImage = My.Resources.num_99
                Storage.Slot9 = 99

                'Special cases*****
            Case 100
                ' Code 100 is the only code that shows the money tile.
                Slot_9.BackgroundImage = My.Resources.Money_Box2
                ' Code 100 raises only s9SpecialAction1, while codes 101 and 102 raise only
                ' s9SpecialAction2. So if one call gets code 100 and a later call gets 101, both
                ' flags end up True.
                Storage.Slot9 = 100

                ' The special-action flags are only ever set True here and never cleared, so a
                ' later call with a plain number leaves an earlier flag still raised.
                Storage.s9SpecialAction1 = True

            ' Shows the same Star_Box tile as code 102; the two codes differ only in which flag
            ' they raise.
            Case 101
                Slot_9.BackgroundImage = My.Resources.Star_Box
                Storage.Slot9 = 101

                ' Codes 101 and 102 set this same flag, so anything that reads s9SpecialAction2
                ' cannot tell them apart. Only the value left in Storage.Slot9 still shows which
                ' code it was.
                Storage.s9SpecialAction2 = True

            Case 102
                Slot_9.BackgroundImage = My.Resources.Star_Box
                Storage.Slot9 = 102
                ' When a game is loaded, UpdateInfo calls LoadSlots and then CheckLocks. If Lock9
                ' is True, the tile set here is at once replaced by Completed_Box and Slot_9 is
                ' disabled, but the flag raised by this method stays raised for that square.
                Storage.s9SpecialAction2 = True


        End Select
    End Sub

End Class
