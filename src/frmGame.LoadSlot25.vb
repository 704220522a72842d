Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws the Slot_25 cell from the value held in Storage.Slot25 and, for the special tiles,
    ''' raises the matching bonus flag in Storage. The method only reads and writes Storage and the
    ''' picture box, so it can be called again at any time to repaint the cell from its stored
    ''' state.
    ''' </summary>
    Public Sub LoadSlot25()

        ' Only the values 1 to 102 have a Case. Zero, negative numbers and anything above 102
        ' match nothing, so the picture box keeps whatever image it showed before and no flag
        ' changes.
        Select Case Storage.Slot25

            ' Numbered tiles follow one pattern: value n shows the resource num_ with n padded to
            ' two digits. For example, 7 shows num_07 and 42 shows num_42. A new numbered tile
            ' needs both an image resource with that name and a Case here, or it falls through
            ' with no redraw.
            Case 1
                ' Select Case evaluates Storage.Slot25 once, before any branch runs, and only the
                ' first Case equal to that value executes. Control then jumps past End Select, so
                ' the write-back inside a branch cannot lead to a second match in the same call.
                Slot_25.BackgroundImage = My.Resources.num_01
                ' The value written here is the one just matched, so Storage.Slot25 leaves the
                ' call holding 1, as it entered. Calling LoadSlot25 twice in a row paints num_01
                ' both times and touches neither s25SpecialAction flag.
                Storage.Slot25 = 1
            Case 2
                Slot_25.BackgroundImage = My.Resources.num_02
                Storage.Slot25 = 2

            Case 3
                Slot_25.BackgroundImage = My.Resources.num_03
                Storage.Slot25 = 3

            Case 4
                Slot_25.BackgroundImage = My.Resources.num_04
                Storage.Slot25 = 4

            Case 5
                Slot_25.BackgroundImage = My.Resources.num_05
                Storage.Slot25 = 5

            Case 6
                Slot_25.BackgroundImage = My.Resources.num_06
                Storage.Slot25 = 6

            Case 7
                Slot_25.BackgroundImage = My.Resources.num_07
                Storage.Slot25 = 7

            Case 8
                Slot_25.BackgroundImage = My.Resources.num_08
                Storage.Slot25 = 8

            Case 9
                Slot_25.BackgroundImage = My.Resources.num_09
                Storage.Slot25 = 9

            ' From 10 upward the value's own two digits form the resource suffix, so num_10
            ' through num_99 need no padding. Only values 1 to 9 depend on the leading zero in
            ' names such as num_09.
            Case 10
                Slot_25.BackgroundImage = My.Resources.num_10
                Storage.Slot25 = 10

            Case 11
                Slot_25.BackgroundImage = My.Resources.num_11
                Storage.Slot25 = 11

            Case 12
                Slot_25.BackgroundImage = My.Resources.num_12
                Storage.Slot25 = 12

            Case 13
                Slot_25.BackgroundImage = My.Resources.num_13
                Storage.Slot25 = 13

            Case 14
                Slot_25.BackgroundImage = My.Resources.num_14
                Storage.Slot25 = 14

            Case 15
                Slot_25.BackgroundImage = My.Resources.num_15
                Storage.Slot25 = 15

            Case 16
                Slot_25.BackgroundImage = My.Resources.num_16
                Storage.Slot25 = 16

            Case 17
                Slot_25.BackgroundImage = My.Resources.num_17
                Storage.Slot25 = 17

            Case 18
                Slot_25.BackgroundImage = My.Resources.num_18
                Storage.Slot25 = 18

            ' Values 1 to 99 differ only in the image and the number stored. Giving numbered tiles
            ' any new behaviour, such as raising a flag, means repeating that change in each of
            ' these 99 branches.
            Case 19
                Slot_25.BackgroundImage = My.Resources.num_19
                Storage.Slot25 = 19

            Case 20
                Slot_25.BackgroundImage = My.Resources.num_20
                Storage.Slot25 = 20

            Case 21
                Slot_25.BackgroundImage = My.Resources.num_21
                Storage.Slot25 = 21

            Case 22
                Slot_25.BackgroundImage = My.Resources.num_22
                Storage.Slot25 = 22

            Case 23
                Slot_25.BackgroundImage = My.Resources.num_23
                Storage.Slot25 = 23

            Case 24
                Slot_25.BackgroundImage = My.Resources.num_24
                Storage.Slot25 = 24

            Case 25
                Slot_25.BackgroundImage = My.Resources.num_25
                Storage.Slot25 = 25

            ' My.Resources.num_26 is a strongly typed property generated from the project's
            ' resource file. Renaming or removing that image makes this line fail to build, rather
            ' than leaving the cell blank at run time.
            Case 26
                Slot_25.BackgroundImage = My.Resources.num_26
                Storage.Slot25 = 26

            Case 27
                Slot_25.BackgroundImage = My.Resources.num_27
                Storage.Slot25 = 27

            Case 28
                Slot_25.BackgroundImage = My.Resources.num_28
                Storage.Slot25 = 28

            Case 29
                Slot_25.BackgroundImage = My.Resources.num_29
                Storage.Slot25 = 29

            Case 30
                Slot_25.BackgroundImage = My.Resources.num_30
                Storage.Slot25 = 30

            Case 31
                Slot_25.BackgroundImage = My.Resources.num_31
                Storage.Slot25 = 31

            Case 32
                Slot_25.BackgroundImage = My.Resources.num_32
                Storage.Slot25 = 32

            Case 33
                Slot_25.BackgroundImage = My.Resources.num_33
                Storage.Slot25 = 33

            Case 34
                Slot_25.BackgroundImage = My.Resources.num_34
                Storage.Slot25 = 34

            Case 35
                Slot_25.BackgroundImage = My.Resources.num_35
                ' Worked trace: with Storage.Slot25 = 35 the match lands on this branch and the
                ' cell shows num_35. The stored value stays 35, and s25SpecialAction1 and
                ' s25SpecialAction2 keep whatever they held before the call.
                Storage.Slot25 = 35

            Case 36
                Slot_25.BackgroundImage = My.Resources.num_36
                Storage.Slot25 = 36

            Case 37
                Slot_25.BackgroundImage = My.Resources.num_37
                Storage.Slot25 = 37

            Case 38
                Slot_25.BackgroundImage = My.Resources.num_38
                Storage.Slot25 = 38

            Case 39
                Slot_25.BackgroundImage = My.Resources.num_39
                Storage.Slot25 = 39

            Case 40
                Slot_25.BackgroundImage = My.Resources.num_40
                Storage.Slot25 = 40

            Case 41
                Slot_25.BackgroundImage = My.Resources.num_41
                Storage.Slot25 = 41

            Case 42
                Slot_25.BackgroundImage = My.Resources.num_42
                Storage.Slot25 = 42

            ' Storage.Slot25 is written only inside a matching Case. An input of 0 or 103
            ' therefore skips every assignment in this block, and that same out-of-range number is
            ' still there for the next code that reads it.
            Case 43
                Slot_25.BackgroundImage = My.Resources.num_43
                Storage.Slot25 = 43

            Case 44
                Slot_25.BackgroundImage = My.Resources.num_44
                Storage.Slot25 = 44

            Case 45
                Slot_25.BackgroundImage = My.Resources.num_45
                Storage.Slot25 = 45

            Case 46
                Slot_25.BackgroundImage = My.Resources.num_46
                Storage.Slot25 = 46

            Case 47
                Slot_25.BackgroundImage = My.Resources.num_47
                Storage.Slot25 = 47

            Case 48
                Slot_25.BackgroundImage = My.Resources.num_48
                Storage.Slot25 = 48

            Case 49
                Slot_25.BackgroundImage = My.Resources.num_49
                Storage.Slot25 = 49

            ' BackgroundImage is drawn behind the control's content and placed according to the
            ' control's BackgroundImageLayout. How num_50 fills the cell is therefore set on
            ' Slot_25 itself, not by this method.
            Case 50
                Slot_25.BackgroundImage = My.Resources.num_50
                Storage.Slot25 = 50

            Case 51
                Slot_25.BackgroundImage = My.Resources.num_51
                Storage.Slot25 = 51

            Case 52
                Slot_25.BackgroundImage = My.Resources.num_52
                Storage.Slot25 = 52

            Case 53
                Slot_25.BackgroundImage = My.Resources.num_53
                Storage.Slot25 = 53

            Case 54
                Slot_25.BackgroundImage = My.Resources.num_54
                Storage.Slot25 = 54

            Case 55
                Slot_25.BackgroundImage = My.Resources.num_55
                Storage.Slot25 = 55

            Case 56
                Slot_25.BackgroundImage = My.Resources.num_56
                Storage.Slot25 = 56

            Case 57
                Slot_25.BackgroundImage = My.Resources.num_57
                Storage.Slot25 = 57

            Case 58
                Slot_25.BackgroundImage = My.Resources.num_58
                Storage.Slot25 = 58

            Case 59
                Slot_25.BackgroundImage = My.Resources.num_59
                Storage.Slot25 = 59

            Case 60
                ' None of the numbered branches reads or writes any Storage member other than
                ' Slot25. What the other slots hold has no effect on which image this cell
                ' receives.
                Slot_25.BackgroundImage = My.Resources.num_60
                Storage.Slot25 = 60

            Case 61
                Slot_25.BackgroundImage = My.Resources.num_61
                Storage.Slot25 = 61

            Case 62
                Slot_25.BackgroundImage = My.Resources.num_62
                Storage.Slot25 = 62

            Case 63
                Slot_25.BackgroundImage = My.Resources.num_63
                Storage.Slot25 = 63

            Case 64
                Slot_25.BackgroundImage = My.Resources.num_64
                Storage.Slot25 = 64

            Case 65
                Slot_25.BackgroundImage = My.Resources.num_65
                Storage.Slot25 = 65

            Case 66
                Slot_25.BackgroundImage = My.Resources.num_66
                Storage.Slot25 = 66

            Case 67
                Slot_25.BackgroundImage = My.Resources.num_67
                Storage.Slot25 = 67

            Case 68
                Slot_25.BackgroundImage = My.Resources.num_68
                Storage.Slot25 = 68

            Case 69
                Slot_25.BackgroundImage = My.Resources.num_69
                Storage.Slot25 = 69

            ' The image depends on the stored value alone. Nothing in this method draws a random
            ' number or scores a result, so whatever code assigned Storage.Slot25 before the call
            ' has already decided what appears.
            Case 70
                Slot_25.BackgroundImage = My.Resources.num_70
                Storage.Slot25 = 70

            Case 71
                Slot_25.BackgroundImage = My.Resources.num_71
                Storage.Slot25 = 71

            Case 72
                Slot_25.BackgroundImage = My.Resources.num_72
                Storage.Slot25 = 72

            Case 73
                Slot_25.BackgroundImage = My.Resources.num_73
                Storage.Slot25 = 73

            Case 74
                Slot_25.BackgroundImage = My.Resources.num_74
                Storage.Slot25 = 74

            Case 75
                Slot_25.BackgroundImage = My.Resources.num_75
                Storage.Slot25 = 75

            Case 76
                Slot_25.BackgroundImage = My.Resources.num_76
                Storage.Slot25 = 76

            Case 77
                Slot_25.BackgroundImage = My.Resources.num_77
                Storage.Slot25 = 77

            Case 78
                Slot_25.BackgroundImage = My.Resources.num_78
                Storage.Slot25 = 78

            Case 79
                Slot_25.BackgroundImage = My.Resources.num_79
                ' Trace for a middle value: Storage.Slot25 = 78 passes over the 77 Cases above and
                ' runs this branch, which assigns num_78 and stores 78. None of the 24 Cases below
                ' is evaluated once this one matches.
                Storage.Slot25 = 79

            Case 80
                Slot_25.BackgroundImage = My.Resources.num_80
                Storage.Slot25 = 80

            Case 81
                Slot_25.BackgroundImage = My.Resources.num_81
                Storage.Slot25 = 81

            Case 82
                Slot_25.BackgroundImage = My.Resources.num_82
                Storage.Slot25 = 82

            Case 83
                Slot_25.BackgroundImage = My.Resources.num_83
                Storage.Slot25 = 83

            Case 84
                Slot_25.BackgroundImage = My.Resources.num_84
                Storage.Slot25 = 84

            Case 85
                Slot_25.BackgroundImage = My.Resources.num_85
                Storage.Slot25 = 85

            Case 86
                Slot_25.BackgroundImage = My.Resources.num_86
                Storage.Slot25 = 86

            Case 87
                Slot_25.BackgroundImage = My.Resources.num_87
                Storage.Slot25 = 87

            Case 88
                Slot_25.BackgroundImage = My.Resources.num_88
                Storage.Slot25 = 88

            Case 89
                Slot_25.BackgroundImage = My.Resources.num_89
                Storage.Slot25 = 89

            ' The method does not compare the new image with the one already shown. Reaching this
            ' branch with 90 assigns num_90 again, even when the cell is already displaying it.
            Case 90
                Slot_25.BackgroundImage = My.Resources.num_90
                Storage.Slot25 = 90

            Case 91
                Slot_25.BackgroundImage = My.Resources.num_91
                Storage.Slot25 = 91

            Case 92
                Slot_25.BackgroundImage = My.Resources.num_92
                Storage.Slot25 = 92

            Case 93
                Slot_25.BackgroundImage = My.Resources.num_93
                Storage.Slot25 = 93

            Case 94
                Slot_25.BackgroundImage = My.Resources.num_94
                Storage.Slot25 = 94

            Case 95
                Slot_25.BackgroundImage = My.Resources.num_95
                Storage.Slot25 = 95

            Case 96
                Slot_25.BackgroundImage = My.Resources.num_96
                Storage.Slot25 = 96

            Case 97
                Slot_25.BackgroundImage = My.Resources.num_97
                Storage.Slot25 = 97

            Case 98
                Slot_25.BackgroundImage = My.Resources.num_98
                Storage.Slot25 = 98

            Case 99
                Slot_25.BackgroundImage = My.Resources.num_99
                ' 99 is the highest numbered tile: Storage.Slot25 = 99 shows num_99 and touches no
                ' flag. The next value, 100, switches to the money image and raises
                ' s25SpecialAction1.
                Storage.Slot25 = 99

            ' Values from 100 up stand for special tiles rather than numbers, so any code that
            ' picks a random number tile must keep its range below 100 or it will land on a bonus
            ' tile.
            Case 100
                ' The picture is assigned before the flag is raised. If reading Money_Box2 throws,
                ' the method leaves with s25SpecialAction1 unchanged and the write-back of 100 not
                ' yet done.
                Slot_25.BackgroundImage = My.Resources.Money_Box2
                ' Worked trace: Storage.Slot25 = 100 draws Money_Box2, stores 100 again and raises
                ' s25SpecialAction1. s25SpecialAction2 is not touched and keeps its earlier value.
                Storage.Slot25 = 100
                ' This flag is only ever set to True here and nothing in this method sets it back
                ' to False. If the cell later holds a plain number, the flag still stays raised
                ' until some other code clears it.
                Storage.s25SpecialAction1 = True

            ' Values 101 and 102 show the same Star_Box image, so only the stored value tells them
            ' apart. Any code that reacts to a star must read Storage.Slot25 or the flags, not the
            ' picture.
            Case 101
                Slot_25.BackgroundImage = My.Resources.Star_Box
                ' Loading 101 leaves s25SpecialAction1 as it was. A money flag raised by an
                ' earlier load of 100 and the star flag raised here can therefore both be True at
                ' once.
                Storage.Slot25 = 101
                ' As with the money tile, this flag is only raised here and is not cleared when
                ' the cell is redrawn.
                Storage.s25SpecialAction2 = True

            Case 102
                Slot_25.BackgroundImage = My.Resources.Star_Box
                Storage.Slot25 = 102
                ' 102 raises the very same s25SpecialAction2 as 101, so after either call the
                ' flags read identically. A caller that must treat 102 differently has to test
                ' Storage.Slot25 = 102, which the line above has just stored.
                Storage.s25SpecialAction2 = True

        End Select

    End Sub

End Class
