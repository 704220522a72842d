Imports System.Drawing.Drawing2D
Imports WMPLib
Imports AxWMPLib
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'global storage class holds global variables

#Region "----------LoadSlot-----------"
    ''' <summary>
    ''' Shows the tile for square 18 from Storage.Slot18 and sets a bonus flag for the special
    ''' values. It sets a property of a Windows Forms control, so it has to run on the thread that
    ''' created the form, not on a worker thread.
    ''' </summary>
    Public Sub LoadSlot18()
        ' Only 1 to 102 have a case. For 0, a negative value or anything above 102, nothing
        ' matches. The picture keeps whatever image it had and no flag changes, so a bad value
        ' leaves a stale tile without raising an error.
        Select Case Storage.Slot18
            ' The method is Public and reads Storage.Slot18 when it runs, not from a parameter. A
            ' caller has to store the new value first and call LoadSlot18 afterwards. Calling it
            ' before the store redraws the value the square held before. Select Case evaluates the
            ' field once, before any branch runs, so the write-back inside a branch cannot trigger
            ' a second match.
            Case 1
                ' Resource names use two digits with a leading zero. For example, 7 maps to num_07
                ' and 42 maps to num_42. A new number tile has to follow the same pattern to be
                ' found here.
                Slot_18.BackgroundImage = My.Resources.num_01
                ' Each case writes back the same value it matched, so Storage.Slot18 is never
                ' changed by this call. Only the picture and the flags are.
                Storage.Slot18 = 1
            ' Cases 1 and 2 show the pattern that holds up to 99: the value picks one branch, and
            ' that branch sets one picture. Visual Basic cases never fall through, so each branch
            ' stops at the next Case line and needs no exit statement. A branch can be changed
            ' without affecting the values on either side.
            Case 2
                ' Only BackgroundImage is set on Slot_18, and no other property of the control is
                ' touched. How the picture is laid out or scaled inside the square therefore
                ' depends on settings made on the control elsewhere.
                Slot_18.BackgroundImage = My.Resources.num_02
                Storage.Slot18 = 2
            Case 3
                Slot_18.BackgroundImage = My.Resources.num_03
                Storage.Slot18 = 3
            Case 4
                Slot_18.BackgroundImage = My.Resources.num_04
                Storage.Slot18 = 4
            Case 5
                Slot_18.BackgroundImage = My.Resources.num_05
                Storage.Slot18 = 5
            Case 6
                Slot_18.BackgroundImage = My.Resources.num_06
                Storage.Slot18 = 6
            Case 7
                Slot_18.BackgroundImage = My.Resources.num_07
                Storage.Slot18 = 7
            Case 8
                Slot_18.BackgroundImage = My.Resources.num_08
                Storage.Slot18 = 8
            ' 9 is the last value that needs the padding zero in its name. 10 is the first where
            ' the value and the name suffix use the same digits, so 10 maps to num_10.
            Case 9
                Slot_18.BackgroundImage = My.Resources.num_09
                Storage.Slot18 = 9
            Case 10
                Slot_18.BackgroundImage = My.Resources.num_10
                Storage.Slot18 = 10
            Case 11
                Slot_18.BackgroundImage = My.Resources.num_11
                Storage.Slot18 = 11
            Case 12
                Slot_18.BackgroundImage = My.Resources.num_12
                Storage.Slot18 = 12
            Case 13
                Slot_18.BackgroundImage = My.Resources.num_13
                Storage.Slot18 = 13
            Case 14
                Slot_18.BackgroundImage = My.Resources.num_14
                Storage.Slot18 = 14
            Case 15
                Slot_18.BackgroundImage = My.Resources.num_15
                Storage.Slot18 = 15
            Case 16
                Slot_18.BackgroundImage = My.Resources.num_16
                Storage.Slot18 = 16
            Case 17
                Slot_18.BackgroundImage = My.Resources.num_17
                Storage.Slot18 = 17
            Case 18
                Slot_18.BackgroundImage = My.Resources.num_18
                Storage.Slot18 = 18
            Case 19
                Slot_18.BackgroundImage = My.Resources.num_19
                Storage.Slot18 = 19
            Case 20
                Slot_18.BackgroundImage = My.Resources.num_20
                Storage.Slot18 = 20
            Case 21
                Slot_18.BackgroundImage = My.Resources.num_21
                Storage.Slot18 = 21
            Case 22
                Slot_18.BackgroundImage = My.Resources.num_22
                Storage.Slot18 = 22
            Case 23
                Slot_18.BackgroundImage = My.Resources.num_23
                Storage.Slot18 = 23
            Case 24
                Slot_18.BackgroundImage = My.Resources.num_24
                Storage.Slot18 = 24
            Case 25
                Slot_18.BackgroundImage = My.Resources.num_25
                Storage.Slot18 = 25
            Case 26
                Slot_18.BackgroundImage = My.Resources.num_26
                Storage.Slot18 = 26
            Case 27
                Slot_18.BackgroundImage = My.Resources.num_27
                Storage.Slot18 = 27
            Case 28
                Slot_18.BackgroundImage = My.Resources.num_28
                Storage.Slot18 = 28
            Case 29
                Slot_18.BackgroundImage = My.Resources.num_29
                Storage.Slot18 = 29
            Case 30
                Slot_18.BackgroundImage = My.Resources.num_30
                Storage.Slot18 = 30
            Case 31
                Slot_18.BackgroundImage = My.Resources.num_31
                Storage.Slot18 = 31
            Case 32
                Slot_18.BackgroundImage = My.Resources.num_32
                Storage.Slot18 = 32
            Case 33
                Slot_18.BackgroundImage = My.Resources.num_33
                Storage.Slot18 = 33
            ' The values a square can show are fixed by these branches, not by the resources. A
            ' num_ resource with no branch naming it is never drawn on this square, however the
            ' value is stored.
            Case 34
                Slot_18.BackgroundImage = My.Resources.num_34
                Storage.Slot18 = 34
            Case 35
                Slot_18.BackgroundImage = My.Resources.num_35
                Storage.Slot18 = 35
            Case 36
                Slot_18.BackgroundImage = My.Resources.num_36
                Storage.Slot18 = 36
            Case 37
                Slot_18.BackgroundImage = My.Resources.num_37
                Storage.Slot18 = 37
            Case 38
                Slot_18.BackgroundImage = My.Resources.num_38
                Storage.Slot18 = 38
            Case 39
                Slot_18.BackgroundImage = My.Resources.num_39
                Storage.Slot18 = 39
            Case 40
                Slot_18.BackgroundImage = My.Resources.num_40
                Storage.Slot18 = 40
            Case 41
                Slot_18.BackgroundImage = My.Resources.num_41
                Storage.Slot18 = 41
            ' Tracing 42: it reaches this branch, the square shows num_42 and Storage.Slot18 stays
            ' 42. Nothing else in Storage is written.
            Case 42
                Slot_18.BackgroundImage = My.Resources.num_42
                Storage.Slot18 = 42
            Case 43
                Slot_18.BackgroundImage = My.Resources.num_43
                Storage.Slot18 = 43
            Case 44
                Slot_18.BackgroundImage = My.Resources.num_44
                Storage.Slot18 = 44
            Case 45
                Slot_18.BackgroundImage = My.Resources.num_45
                Storage.Slot18 = 45
            Case 46
                Slot_18.BackgroundImage = My.Resources.num_46
                Storage.Slot18 = 46
            Case 47
                Slot_18.BackgroundImage = My.Resources.num_47
                Storage.Slot18 = 47
            Case 48
                Slot_18.BackgroundImage = My.Resources.num_48
                Storage.Slot18 = 48
            Case 49
                Slot_18.BackgroundImage = My.Resources.num_49
                Storage.Slot18 = 49
            ' LoadSlot17 and LoadSlot19 use the same resource for each number, so 50 shows num_50
            ' on squares 17, 18 and 19 alike. If the picture for a value changes in one of these
            ' methods without the others, that value looks different on different squares.
            Case 50
                Slot_18.BackgroundImage = My.Resources.num_50
                Storage.Slot18 = 50
            Case 51
                Slot_18.BackgroundImage = My.Resources.num_51
                Storage.Slot18 = 51
            Case 52
                Slot_18.BackgroundImage = My.Resources.num_52
                Storage.Slot18 = 52
            Case 53
                Slot_18.BackgroundImage = My.Resources.num_53
                Storage.Slot18 = 53
            Case 54
                Slot_18.BackgroundImage = My.Resources.num_54
                Storage.Slot18 = 54
            Case 55
                Slot_18.BackgroundImage = My.Resources.num_55
                Storage.Slot18 = 55
            Case 56
                Slot_18.BackgroundImage = My.Resources.num_56
                Storage.Slot18 = 56
            Case 57
                Slot_18.BackgroundImage = My.Resources.num_57
                Storage.Slot18 = 57
            Case 58
                Slot_18.BackgroundImage = My.Resources.num_58
                Storage.Slot18 = 58
            Case 59
                Slot_18.BackgroundImage = My.Resources.num_59
                Storage.Slot18 = 59
            Case 60
                Slot_18.BackgroundImage = My.Resources.num_60
                Storage.Slot18 = 60
            Case 61
                Slot_18.BackgroundImage = My.Resources.num_61
                Storage.Slot18 = 61
            Case 62
                Slot_18.BackgroundImage = My.Resources.num_62
                Storage.Slot18 = 62
            Case 63
                Slot_18.BackgroundImage = My.Resources.num_63
                Storage.Slot18 = 63
            Case 64
                Slot_18.BackgroundImage = My.Resources.num_64
                Storage.Slot18 = 64
            Case 65
                Slot_18.BackgroundImage = My.Resources.num_65
                Storage.Slot18 = 65
            Case 66
                Slot_18.BackgroundImage = My.Resources.num_66
                Storage.Slot18 = 66
            Case 67
                Slot_18.BackgroundImage = My.Resources.num_67
                Storage.Slot18 = 67
            Case 68
                Slot_18.BackgroundImage = My.Resources.num_68
                Storage.Slot18 = 68
            Case 69
                Slot_18.BackgroundImage = My.Resources.num_69
                Storage.Slot18 = 69
            Case 70
                Slot_18.BackgroundImage = My.Resources.num_70
                Storage.Slot18 = 70
            Case 71
                Slot_18.BackgroundImage = My.Resources.num_71
                Storage.Slot18 = 71
            Case 72
                Slot_18.BackgroundImage = My.Resources.num_72
                Storage.Slot18 = 72
            Case 73
                Slot_18.BackgroundImage = My.Resources.num_73
                Storage.Slot18 = 73
            Case 74
                Slot_18.BackgroundImage = My.Resources.num_74
                Storage.Slot18 = 74
            Case 75
                Slot_18.BackgroundImage = My.Resources.num_75
                Storage.Slot18 = 75
            Case 76
                Slot_18.BackgroundImage = My.Resources.num_76
                Storage.Slot18 = 76
            Case 77
                Slot_18.BackgroundImage = My.Resources.num_77
                Storage.Slot18 = 77
            Case 78
                Slot_18.BackgroundImage = My.Resources.num_78
                Storage.Slot18 = 78
            Case 79
                Slot_18.BackgroundImage = My.Resources.num_79
                Storage.Slot18 = 79
            Case 80
                Slot_18.BackgroundImage = My.Resources.num_80
                Storage.Slot18 = 80
            Case 81
                Slot_18.BackgroundImage = My.Resources.num_81
                Storage.Slot18 = 81
            Case 82
                Slot_18.BackgroundImage = My.Resources.num_82
                Storage.Slot18 = 82
            Case 83
                Slot_18.BackgroundImage = My.Resources.num_83
                Storage.Slot18 = 83
            Case 84
                Slot_18.BackgroundImage = My.Resources.num_84
                Storage.Slot18 = 84
            Case 85
                Slot_18.BackgroundImage = My.Resources.num_85
                Storage.Slot18 = 85
            Case 86
                Slot_18.BackgroundImage = My.Resources.num_86
                Storage.Slot18 = 86
            Case 87
                Slot_18.BackgroundImage = My.Resources.num_87
                Storage.Slot18 = 87
            Case 88
                Slot_18.BackgroundImage = My.Resources.num_88
                Storage.Slot18 = 88
            Case 89
                Slot_18.BackgroundImage = My.Resources.num_89
                Storage.Slot18 = 89
            Case 90
                Slot_18.BackgroundImage = My.Resources.num_90
                Storage.Slot18 = 90
            Case 91
                Slot_18.BackgroundImage = My.Resources.num_91
                Storage.Slot18 = 91
            Case 92
                Slot_18.BackgroundImage = My.Resources.num_92
                Storage.Slot18 = 92
            Case 93
                Slot_18.BackgroundImage = My.Resources.num_93
                Storage.Slot18 = 93
            Case 94
                Slot_18.BackgroundImage = My.Resources.num_94
                Storage.Slot18 = 94
            Case 95
                Slot_18.BackgroundImage = My.Resources.num_95
                Storage.Slot18 = 95
            Case 96
                Slot_18.BackgroundImage = My.Resources.num_96
                Storage.Slot18 = 96
            Case 97
                Slot_18.BackgroundImage = My.Resources.num_97
                Storage.Slot18 = 97
            Case 98
                Slot_18.BackgroundImage = My.Resources.num_98
                Storage.Slot18 = 98
            ' 99 is the last numbered tile. The next value, 100, leaves the num_ series and draws
            ' a box picture, so 99 is the highest value a square can hold and still show a number.
            Case 99
                Slot_18.BackgroundImage = My.Resources.num_99
                Storage.Slot18 = 99

            ' Values from 100 up are special tiles rather than numbers, so they have no num_
            ' resource. Each one also sets a flag as well as the picture.
            Case 100
                ' On this square Money_Box2 is drawn only for 100, and only this branch writes
                ' s18SpecialAction1. Square 18 has its own flags, and this method never writes the
                ' s17 or s19 flags, so a 100 here leaves them as they were.
                Slot_18.BackgroundImage = My.Resources.Money_Box2
                ' If the picture assignment above throws, the rest of the branch is skipped. The
                ' flag below is raised only after the picture has been set.
                Storage.Slot18 = 100
                ' This method only ever sets the flag to True and never to False. A later call
                ' with a number value therefore leaves the flag as it was.
                Storage.s18SpecialAction1 = True
            ' Star_Box goes with s18SpecialAction2 and Money_Box2 with s18SpecialAction1. The
            ' picture on the square therefore shows which of the two flags the last special value
            ' raised.
            Case 101
                Slot_18.BackgroundImage = My.Resources.Star_Box
                Storage.Slot18 = 101
                ' As with the money tile, this flag is only raised here and never lowered. Loading
                ' a number into the square afterwards does not clear it.
                Storage.s18SpecialAction2 = True
            ' This shows the same Star_Box image as 101, so the two values look the same on the
            ' board. They set the same flag and differ only in Storage.Slot18.
            Case 102
                Slot_18.BackgroundImage = My.Resources.Star_Box
                Storage.Slot18 = 102
                ' Writing True to s18SpecialAction2 when it is already True changes nothing, so
                ' loading 101 and then 102 leaves the flag as either one alone would. This is the
                ' last write for 102. After it the Select Case ends and the method returns with no
                ' value, so callers read Storage for the outcome.
                Storage.s18SpecialAction2 = True
        End Select
    End Sub
#End Region

End Class
