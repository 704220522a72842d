Option Explicit On
Option Strict On
Imports System.Media
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'This Subroutine handles the recieving of the arrow from the slot machine.
    ' If the arrow is equal to a set value, then all values are set ot that number
    ' until the case number = that number. THe number is represented by the value
    ' of slot12. Setting the case numbers to greater than it does not work because
    ' for some reason the program will skip setting UA (the variable between all slots)
    ' to the new value. Then it will enter infinite loop but because the program is
    ' multithreading and togging on a timer it will not stop programs from running.
    ' 
    ' If you wish to add more special images then make sure the slots value is equal
    ' to the last normal case. Make sure that the special image is the following case.
    ' The special image case MUST include a change to Storage.slot(x) to the next number
    ' of that special images index. For example if you want small box then make the above case
    ' number @ slot 12 and change the slot to slot 13. Then make the case for the special image
    ' that is slot 13 and change to the next slot number.
    ' The final special image Have it cause the next slot to be number 2.
    Public Sub LoadSlot12()
        Dim UA As Integer
        ' Only values 1 through 102 match a branch. For 0, a negative value or anything above 102,
        ' no branch runs: the picture box keeps whatever image it had before and no bonus flag is
        ' set.
        If Storage.Slot12 = 1 Then
            ' Resource names pad the number to two digits, so 7 maps to num_07 and 42 to num_42. A
            ' new numbered tile needs a resource named the same way, or the My.Resources property
            ' will not exist and the code will not compile.
            Slot_12.BackgroundImage = My.Resources.num_01
            ' Every branch writes back the value it has just tested, so Storage.Slot12 leaves this
            ' routine with the same value it came in with. The routine changes only the picture
            ' and, for values above 99, one bonus flag.
            Storage.Slot12 = 1
        ElseIf Storage.Slot12 = 2 Then
            Slot_12.BackgroundImage = My.Resources.num_02
            Storage.Slot12 = 2

        ElseIf Storage.Slot12 = 3 Then
            Slot_12.BackgroundImage = My.Resources.num_03
            Storage.Slot12 = 3
        ElseIf Storage.Slot12 = 4 Then
            Slot_12.BackgroundImage = My.Resources.num_04
            Storage.Slot12 = 4
        ElseIf Storage.Slot12 = 5 Then
            Slot_12.BackgroundImage = My.Resources.num_05
            Storage.Slot12 = 5
        ElseIf Storage.Slot12 = 6 Then
            Slot_12.BackgroundImage = My.Resources.num_06
            Storage.Slot12 = 6
        ElseIf Storage.Slot12 = 7 Then
            Slot_12.BackgroundImage = My.Resources.num_07
            Storage.Slot12 = 7
        ElseIf Storage.Slot12 = 8 Then
            Slot_12.BackgroundImage = My.Resources.num_08
            Storage.Slot12 = 8
        ElseIf Storage.Slot12 = 9 Then
            Slot_12.BackgroundImage = My.Resources.num_09
            Storage.Slot12 = 9
        ElseIf Storage.Slot12 = 10 Then
            Slot_12.BackgroundImage = My.Resources.num_10
            Storage.Slot12 = 10
        ElseIf Storage.Slot12 = 11 Then
            Slot_12.BackgroundImage = My.Resources.num_11
            Storage.Slot12 = 11
        ElseIf Storage.Slot12 = 12 Then
            Slot_12.BackgroundImage = My.Resources.num_12
            Storage.Slot12 = 12
        ElseIf Storage.Slot12 = 13 Then
            Slot_12.BackgroundImage = My.Resources.num_13
            Storage.Slot12 = 13
        ElseIf Storage.Slot12 = 14 Then
            Slot_12.BackgroundImage = My.Resources.num_14
            Storage.Slot12 = 14
        ElseIf Storage.Slot12 = 15 Then
            Slot_12.BackgroundImage = My.Resources.num_15
            Storage.Slot12 = 15
        ElseIf Storage.Slot12 = 16 Then
            Slot_12.BackgroundImage = My.Resources.num_16
            Storage.Slot12 = 16
        ElseIf Storage.Slot12 = 17 Then
            Slot_12.BackgroundImage = My.Resources.num_17
            Storage.Slot12 = 17
        ElseIf Storage.Slot12 = 18 Then
            Slot_12.BackgroundImage = My.Resources.num_18
            Storage.Slot12 = 18
        ElseIf Storage.Slot12 = 19 Then
            Slot_12.BackgroundImage = My.Resources.num_19
            Storage.Slot12 = 19
        ElseIf Storage.Slot12 = 20 Then
            Slot_12.BackgroundImage = My.Resources.num_20
            Storage.Slot12 = 20
        ElseIf Storage.Slot12 = 21 Then
            Slot_12.BackgroundImage = My.Resources.num_21
            Storage.Slot12 = 21
        ElseIf Storage.Slot12 = 22 Then
            Slot_12.BackgroundImage = My.Resources.num_22
            Storage.Slot12 = 22
        ElseIf Storage.Slot12 = 23 Then
            Slot_12.BackgroundImage = My.Resources.num_23
            Storage.Slot12 = 23
        ElseIf Storage.Slot12 = 24 Then
            Slot_12.BackgroundImage = My.Resources.num_24
            Storage.Slot12 = 24
        ElseIf Storage.Slot12 = 25 Then
            Slot_12.BackgroundImage = My.Resources.num_25
            Storage.Slot12 = 25
        ElseIf Storage.Slot12 = 26 Then
            Slot_12.BackgroundImage = My.Resources.num_26
            Storage.Slot12 = 26
        ElseIf Storage.Slot12 = 27 Then
            Slot_12.BackgroundImage = My.Resources.num_27
            Storage.Slot12 = 27
        ElseIf Storage.Slot12 = 28 Then
            Slot_12.BackgroundImage = My.Resources.num_28
            Storage.Slot12 = 28
        ElseIf Storage.Slot12 = 29 Then
            Slot_12.BackgroundImage = My.Resources.num_29
            Storage.Slot12 = 29
        ElseIf Storage.Slot12 = 30 Then
            Slot_12.BackgroundImage = My.Resources.num_30
            Storage.Slot12 = 30
        ElseIf Storage.Slot12 = 31 Then
            Slot_12.BackgroundImage = My.Resources.num_31
            Storage.Slot12 = 31
        ElseIf Storage.Slot12 = 32 Then
            Slot_12.BackgroundImage = My.Resources.num_32
            Storage.Slot12 = 32
        ElseIf Storage.Slot12 = 33 Then
            Slot_12.BackgroundImage = My.Resources.num_33
            Storage.Slot12 = 33
        ElseIf Storage.Slot12 = 34 Then
            Slot_12.BackgroundImage = My.Resources.num_34
            Storage.Slot12 = 34
        ElseIf Storage.Slot12 = 35 Then
            Slot_12.BackgroundImage = My.Resources.num_35
            Storage.Slot12 = 35
        ElseIf Storage.Slot12 = 36 Then
            Slot_12.BackgroundImage = My.Resources.num_36
            Storage.Slot12 = 36
        ElseIf Storage.Slot12 = 37 Then
            Slot_12.BackgroundImage = My.Resources.num_37
            Storage.Slot12 = 37
        ElseIf Storage.Slot12 = 38 Then
            Slot_12.BackgroundImage = My.Resources.num_38
            Storage.Slot12 = 38
        ElseIf Storage.Slot12 = 39 Then
            Slot_12.BackgroundImage = My.Resources.num_39
            Storage.Slot12 = 39
        ElseIf Storage.Slot12 = 40 Then
            Slot_12.BackgroundImage = My.Resources.num_40
            Storage.Slot12 = 40
        ElseIf Storage.Slot12 = 41 Then
            Slot_12.BackgroundImage = My.Resources.num_41
            Storage.Slot12 = 41
        ElseIf Storage.Slot12 = 42 Then
            Slot_12.BackgroundImage = My.Resources.num_42
            Storage.Slot12 = 42
        ElseIf Storage.Slot12 = 43 Then
            Slot_12.BackgroundImage = My.Resources.num_43
            Storage.Slot12 = 43
        ElseIf Storage.Slot12 = 44 Then
            Slot_12.BackgroundImage = My.Resources.num_44
            Storage.Slot12 = 44
        ElseIf Storage.Slot12 = 45 Then
            Slot_12.BackgroundImage = My.Resources.num_45
            Storage.Slot12 = 45
        ElseIf Storage.Slot12 = 46 Then
            Slot_12.BackgroundImage = My.Resources.num_46
            Storage.Slot12 = 46
        ElseIf Storage.Slot12 = 47 Then
            Slot_12.BackgroundImage = My.Resources.num_47
            Storage.Slot12 = 47
        ElseIf Storage.Slot12 = 48 Then
            Slot_12.BackgroundImage = My.Resources.num_48
            Storage.Slot12 = 48
        ElseIf Storage.Slot12 = 49 Then
            Slot_12.BackgroundImage = My.Resources.num_49
            Storage.Slot12 = 49
        ElseIf Storage.Slot12 = 50 Then
            Slot_12.BackgroundImage = My.Resources.num_50
            Storage.Slot12 = 50
        ElseIf Storage.Slot12 = 51 Then
            Slot_12.BackgroundImage = My.Resources.num_51
            Storage.Slot12 = 51
        ElseIf Storage.Slot12 = 52 Then
            Slot_12.BackgroundImage = My.Resources.num_52
            Storage.Slot12 = 52
        ElseIf Storage.Slot12 = 53 Then
            Slot_12.BackgroundImage = My.Resources.num_53
            Storage.Slot12 = 53
        ElseIf Storage.Slot12 = 54 Then
            Slot_12.BackgroundImage = My.Resources.num_54
            Storage.Slot12 = 54
        ElseIf Storage.Slot12 = 55 Then
            Slot_12.BackgroundImage = My.Resources.num_55
            Storage.Slot12 = 55
        ElseIf Storage.Slot12 = 56 Then
            Slot_12.BackgroundImage = My.Resources.num_56
            Storage.Slot12 = 56
        ElseIf Storage.Slot12 = 57 Then
            Slot_12.BackgroundImage = My.Resources.num_57
            Storage.Slot12 = 57
        ElseIf Storage.Slot12 = 58 Then
            Slot_12.BackgroundImage = My.Resources.num_58
            Storage.Slot12 = 58
        ElseIf Storage.Slot12 = 59 Then
            Slot_12.BackgroundImage = My.Resources.num_59
            Storage.Slot12 = 59
        ElseIf Storage.Slot12 = 60 Then
            Slot_12.BackgroundImage = My.Resources.num_60
            Storage.Slot12 = 60
        ElseIf Storage.Slot12 = 61 Then
            Slot_12.BackgroundImage = My.Resources.num_61
            Storage.Slot12 = 61
        ElseIf Storage.Slot12 = 62 Then
            Slot_12.BackgroundImage = My.Resources.num_62
            Storage.Slot12 = 62
        ElseIf Storage.Slot12 = 63 Then
            Slot_12.BackgroundImage = My.Resources.num_63
            Storage.Slot12 = 63
        ElseIf Storage.Slot12 = 64 Then
            Slot_12.BackgroundImage = My.Resources.num_64
            Storage.Slot12 = 64
        ElseIf Storage.Slot12 = 65 Then
            Slot_12.BackgroundImage = My.Resources.num_65
            Storage.Slot12 = 65
        ElseIf Storage.Slot12 = 66 Then
            Slot_12.BackgroundImage = My.Resources.num_66
            Storage.Slot12 = 66
        ElseIf Storage.Slot12 = 67 Then
            Slot_12.BackgroundImage = My.Resources.num_67
            Storage.Slot12 = 67
        ElseIf Storage.Slot12 = 68 Then
            Slot_12.BackgroundImage = My.Resources.num_68
            Storage.Slot12 = 68
        ElseIf Storage.Slot12 = 69 Then
            Slot_12.BackgroundImage = My.Resources.num_69
            Storage.Slot12 = 69
        ElseIf Storage.Slot12 = 70 Then
            Slot_12.BackgroundImage = My.Resources.num_70
            Storage.Slot12 = 70
        ElseIf Storage.Slot12 = 71 Then
            Slot_12.BackgroundImage = My.Resources.num_71
            Storage.Slot12 = 71
        ElseIf Storage.Slot12 = 72 Then
            Slot_12.BackgroundImage = My.Resources.num_72
            Storage.Slot12 = 72
        ElseIf Storage.Slot12 = 73 Then
            Slot_12.BackgroundImage = My.Resources.num_73
            Storage.Slot12 = 73
        ElseIf Storage.Slot12 = 74 Then
            Slot_12.BackgroundImage = My.Resources.num_74
            Storage.Slot12 = 74
        ElseIf Storage.Slot12 = 75 Then
            Slot_12.BackgroundImage = My.Resources.num_75
            Storage.Slot12 = 75
        ElseIf Storage.Slot12 = 76 Then
            Slot_12.BackgroundImage = My.Resources.num_76
            Storage.Slot12 = 76
        ElseIf Storage.Slot12 = 77 Then
            Slot_12.BackgroundImage = My.Resources.num_77
            Storage.Slot12 = 77
        ElseIf Storage.Slot12 = 78 Then
            Slot_12.BackgroundImage = My.Resources.num_78
            Storage.Slot12 = 78
        ElseIf Storage.Slot12 = 79 Then
            Slot_12.BackgroundImage = My.Resources.num_79
            Storage.Slot12 = 79
        ElseIf Storage.Slot12 = 80 Then
            Slot_12.BackgroundImage = My.Resources.num_80
            Storage.Slot12 = 80
        ElseIf Storage.Slot12 = 81 Then
            Slot_12.BackgroundImage = My.Resources.num_81
            Storage.Slot12 = 81
        ElseIf Storage.Slot12 = 82 Then
            Slot_12.BackgroundImage = My.Resources.num_82
            Storage.Slot12 = 82
        ElseIf Storage.Slot12 = 83 Then
            Slot_12.BackgroundImage = My.Resources.num_83
            Storage.Slot12 = 83
        ElseIf Storage.Slot12 = 84 Then
            Slot_12.BackgroundImage = My.Resources.num_84
            Storage.Slot12 = 84
        ElseIf Storage.Slot12 = 85 Then
            Slot_12.BackgroundImage = My.Resources.num_85
            Storage.Slot12 = 85
        ElseIf Storage.Slot12 = 86 Then
            Slot_12.BackgroundImage = My.Resources.num_86
            Storage.Slot12 = 86
        ElseIf Storage.Slot12 = 87 Then
            Slot_12.BackgroundImage = My.Resources.num_87
            Storage.Slot12 = 87
        ElseIf Storage.Slot12 = 88 Then
            Slot_12.BackgroundImage = My.Resources.num_88
            Storage.Slot12 = 88
        ElseIf Storage.Slot12 = 89 Then
            Slot_12.BackgroundImage = My.Resources.num_89
            Storage.Slot12 = 89
        ElseIf Storage.Slot12 = 90 Then
            Slot_12.BackgroundImage = My.Resources.num_90
            Storage.Slot12 = 90
        ElseIf Storage.Slot12 = 91 Then
            Slot_12.BackgroundImage = My.Resources.num_91
            Storage.Slot12 = 91
        ElseIf Storage.Slot12 = 92 Then
            Slot_12.BackgroundImage = My.Resources.num_92
            Storage.Slot12 = 92
        ElseIf Storage.Slot12 = 93 Then
            Slot_12.BackgroundImage = My.Resources.num_93
            Storage.Slot12 = 93
        ElseIf Storage.Slot12 = 94 Then
            Slot_12.BackgroundImage = My.Resources.num_94
            Storage.Slot12 = 94
        ElseIf Storage.Slot12 = 95 Then
            Slot_12.BackgroundImage = My.Resources.num_95
            Storage.Slot12 = 95
        ElseIf Storage.Slot12 = 96 Then
            Slot_12.BackgroundImage = My.Resources.num_96
            Storage.Slot12 = 96
        ElseIf Storage.Slot12 = 97 Then
            Slot_12.BackgroundImage = My.Resources.num_97
            Storage.Slot12 = 97
        ElseIf Storage.Slot12 = 98 Then
            Slot_12.BackgroundImage = My.Resources.num_98
            Storage.Slot12 = 98
        ElseIf Storage.Slot12 = 99 Then
            Slot_12.BackgroundImage = My.Resources.num_99
            Storage.Slot12 = 99
        ElseIf Storage.Slot12 = 100 Then
            ' The picture goes into BackgroundImage rather than Image, so how it fills the box
            ' depends on the control's BackgroundImageLayout setting.
            Slot_12.BackgroundImage = My.Resources.Money_Box2
            Storage.Slot12 = 100
            ' This routine only ever sets the flag to True and never clears it. Once a money tile
            ' has shown, the flag stays True through later calls that show a numbered tile.
            Storage.s12SpecialAction1 = True
        ElseIf Storage.Slot12 = 101 Then
            Slot_12.BackgroundImage = My.Resources.Star_Box
            Storage.Slot12 = 101
            ' This flag follows the same rule as the money flag: it is set here and never cleared
            ' by this routine.
            Storage.s12SpecialAction2 = True
        ElseIf Storage.Slot12 = 102 Then
            Slot_12.BackgroundImage = My.Resources.Star_Box
            Storage.Slot12 = 102
            Storage.s12SpecialAction2 = True
        End If

    End Sub

End Class
