Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the picture for board position 24 from the value in Storage.Slot24. Values 1 to 99
    ''' show a numbered picture, 100 shows the money box, and 101 and 102 show the star. Storage
    ''' must be set before this is called, or reading Storage.Slot24 throws a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub LoadSlot24()
        ' Only whole values from 1 to 102 match a case. Zero, negative values and values above
        ' 102 fall through the Select with no Case Else, so the picture already on Slot_24
        ' stays, Slot24 keeps its value and no flag is set.
        Select Case Storage.Slot24
            ' Values 1 to 99 each map to the resource with the same number padded to two
            ' digits. For example, 7 shows num_07 and 42 shows num_42. A new numbered picture
            ' needs both a resource and a case here.
            Case 1
                ' Every branch assigns BackgroundImage even when Slot_24 already shows that
                ' picture. Calling LoadSlot24 after each change to Slot24 therefore keeps the
                ' square in step for any value from 1 to 102.
                Slot_24.BackgroundImage = My.Resources.num_01
                ' Each branch writes back the value it matched, so Slot24 holds the same
                ' number after the call as before.
                Storage.Slot24 = 1

            ' Select Case reads Storage.Slot24 once and runs only the first branch that matches,
            ' with no fall-through. The value 2 runs just these two lines and never reaches the
            ' flag branches for 100 to 102.
            Case 2
                ' Changing BackgroundImage changes a control, so LoadSlot24 must run on the thread
                ' that created the form, as Windows Forms requires for any control property.
                Slot_24.BackgroundImage = My.Resources.num_02
                ' The value written back is a literal, not the value that was read. If a case
                ' label is edited, the literal under it must change with it, or Slot24 would keep
                ' a number different from the one that chose the picture.
                Storage.Slot24 = 2

            Case 3
                Slot_24.BackgroundImage = My.Resources.num_03
                Storage.Slot24 = 3

            Case 4
                Slot_24.BackgroundImage = My.Resources.num_04
                Storage.Slot24 = 4

            Case 5
                Slot_24.BackgroundImage = My.Resources.num_05
                Storage.Slot24 = 5

            Case 6
                Slot_24.BackgroundImage = My.Resources.num_06
                Storage.Slot24 = 6

            Case 7
                Slot_24.BackgroundImage = My.Resources.num_07
                Storage.Slot24 = 7

            Case 8
                Slot_24.BackgroundImage = My.Resources.num_08
                Storage.Slot24 = 8

            ' 9 shows num_09, the last resource name that needs a leading zero. From 10 on, the
            ' value and the two digits in the name read the same, so 10 shows num_10.
            Case 9
                Slot_24.BackgroundImage = My.Resources.num_09
                Storage.Slot24 = 9

            Case 10
                Slot_24.BackgroundImage = My.Resources.num_10
                Storage.Slot24 = 10

            Case 11
                Slot_24.BackgroundImage = My.Resources.num_11
                Storage.Slot24 = 11

            Case 12
                Slot_24.BackgroundImage = My.Resources.num_12
                Storage.Slot24 = 12

            Case 13
                Slot_24.BackgroundImage = My.Resources.num_13
                Storage.Slot24 = 13

            Case 14
                Slot_24.BackgroundImage = My.Resources.num_14
                Storage.Slot24 = 14

            Case 15
                Slot_24.BackgroundImage = My.Resources.num_15
                Storage.Slot24 = 15

            Case 16
                Slot_24.BackgroundImage = My.Resources.num_16
                Storage.Slot24 = 16

            Case 17
                Slot_24.BackgroundImage = My.Resources.num_17
                Storage.Slot24 = 17

            Case 18
                Slot_24.BackgroundImage = My.Resources.num_18
                Storage.Slot24 = 18

            Case 19
                Slot_24.BackgroundImage = My.Resources.num_19
                Storage.Slot24 = 19

            Case 20
                Slot_24.BackgroundImage = My.Resources.num_20
                Storage.Slot24 = 20

            Case 21
                Slot_24.BackgroundImage = My.Resources.num_21
                Storage.Slot24 = 21

            Case 22
                Slot_24.BackgroundImage = My.Resources.num_22
                Storage.Slot24 = 22

            Case 23
                Slot_24.BackgroundImage = My.Resources.num_23
                Storage.Slot24 = 23

            ' The value 24 has no special role on square 24. It shows num_24 like any other number
            ' tile, the same resource LoadSlot23 shows when Slot23 holds 24, so both squares draw
            ' a given number the same way.
            Case 24
                Slot_24.BackgroundImage = My.Resources.num_24
                Storage.Slot24 = 24

            Case 25
                Slot_24.BackgroundImage = My.Resources.num_25
                Storage.Slot24 = 25

            Case 26
                Slot_24.BackgroundImage = My.Resources.num_26
                Storage.Slot24 = 26

            Case 27
                Slot_24.BackgroundImage = My.Resources.num_27
                Storage.Slot24 = 27

            Case 28
                Slot_24.BackgroundImage = My.Resources.num_28
                Storage.Slot24 = 28

            Case 29
                Slot_24.BackgroundImage = My.Resources.num_29
                Storage.Slot24 = 29

            Case 30
                Slot_24.BackgroundImage = My.Resources.num_30
                Storage.Slot24 = 30

            Case 31
                Slot_24.BackgroundImage = My.Resources.num_31
                Storage.Slot24 = 31

            Case 32
                Slot_24.BackgroundImage = My.Resources.num_32
                Storage.Slot24 = 32

            Case 33
                Slot_24.BackgroundImage = My.Resources.num_33
                Storage.Slot24 = 33

            Case 34
                Slot_24.BackgroundImage = My.Resources.num_34
                Storage.Slot24 = 34

            Case 35
                Slot_24.BackgroundImage = My.Resources.num_35
                Storage.Slot24 = 35

            Case 36
                Slot_24.BackgroundImage = My.Resources.num_36
                Storage.Slot24 = 36

            Case 37
                Slot_24.BackgroundImage = My.Resources.num_37
                Storage.Slot24 = 37

            Case 38
                Slot_24.BackgroundImage = My.Resources.num_38
                Storage.Slot24 = 38

            Case 39
                Slot_24.BackgroundImage = My.Resources.num_39
                Storage.Slot24 = 39

            Case 40
                Slot_24.BackgroundImage = My.Resources.num_40
                Storage.Slot24 = 40

            Case 41
                Slot_24.BackgroundImage = My.Resources.num_41
                Storage.Slot24 = 41

            Case 42
                Slot_24.BackgroundImage = My.Resources.num_42
                Storage.Slot24 = 42

            Case 43
                Slot_24.BackgroundImage = My.Resources.num_43
                Storage.Slot24 = 43

            Case 44
                Slot_24.BackgroundImage = My.Resources.num_44
                Storage.Slot24 = 44

            Case 45
                Slot_24.BackgroundImage = My.Resources.num_45
                Storage.Slot24 = 45

            Case 46
                Slot_24.BackgroundImage = My.Resources.num_46
                Storage.Slot24 = 46

            Case 47
                Slot_24.BackgroundImage = My.Resources.num_47
                Storage.Slot24 = 47

            Case 48
                Slot_24.BackgroundImage = My.Resources.num_48
                Storage.Slot24 = 48

            Case 49
                Slot_24.BackgroundImage = My.Resources.num_49
                Storage.Slot24 = 49

            ' Number branches read and write only Slot24 and the Slot_24 picture. Tracing 50:
            ' num_50 is shown, Slot24 stays 50, and both s24 flags keep whatever values they had
            ' before the call.
            Case 50
                Slot_24.BackgroundImage = My.Resources.num_50
                Storage.Slot24 = 50

            Case 51
                Slot_24.BackgroundImage = My.Resources.num_51
                Storage.Slot24 = 51

            Case 52
                Slot_24.BackgroundImage = My.Resources.num_52
                Storage.Slot24 = 52

            Case 53
                Slot_24.BackgroundImage = My.Resources.num_53
                Storage.Slot24 = 53

            Case 54
                Slot_24.BackgroundImage = My.Resources.num_54
                Storage.Slot24 = 54

            Case 55
                Slot_24.BackgroundImage = My.Resources.num_55
                Storage.Slot24 = 55

            Case 56
                Slot_24.BackgroundImage = My.Resources.num_56
                Storage.Slot24 = 56

            Case 57
                Slot_24.BackgroundImage = My.Resources.num_57
                Storage.Slot24 = 57

            Case 58
                Slot_24.BackgroundImage = My.Resources.num_58
                Storage.Slot24 = 58

            Case 59
                Slot_24.BackgroundImage = My.Resources.num_59
                Storage.Slot24 = 59

            Case 60
                Slot_24.BackgroundImage = My.Resources.num_60
                Storage.Slot24 = 60

            Case 61
                Slot_24.BackgroundImage = My.Resources.num_61
                Storage.Slot24 = 61

            Case 62
                Slot_24.BackgroundImage = My.Resources.num_62
                Storage.Slot24 = 62

            Case 63
                Slot_24.BackgroundImage = My.Resources.num_63
                Storage.Slot24 = 63

            Case 64
                Slot_24.BackgroundImage = My.Resources.num_64
                Storage.Slot24 = 64

            Case 65
                Slot_24.BackgroundImage = My.Resources.num_65
                Storage.Slot24 = 65

            Case 66
                Slot_24.BackgroundImage = My.Resources.num_66
                Storage.Slot24 = 66

            Case 67
                Slot_24.BackgroundImage = My.Resources.num_67
                Storage.Slot24 = 67

            Case 68
                Slot_24.BackgroundImage = My.Resources.num_68
                Storage.Slot24 = 68

            Case 69
                Slot_24.BackgroundImage = My.Resources.num_69
                Storage.Slot24 = 69

            Case 70
                Slot_24.BackgroundImage = My.Resources.num_70
                Storage.Slot24 = 70

            Case 71
                Slot_24.BackgroundImage = My.Resources.num_71
                Storage.Slot24 = 71

            Case 72
                Slot_24.BackgroundImage = My.Resources.num_72
                Storage.Slot24 = 72

            Case 73
                Slot_24.BackgroundImage = My.Resources.num_73
                Storage.Slot24 = 73

            Case 74
                Slot_24.BackgroundImage = My.Resources.num_74
                Storage.Slot24 = 74

            Case 75
                Slot_24.BackgroundImage = My.Resources.num_75
                Storage.Slot24 = 75

            Case 76
                Slot_24.BackgroundImage = My.Resources.num_76
                Storage.Slot24 = 76

            Case 77
                Slot_24.BackgroundImage = My.Resources.num_77
                Storage.Slot24 = 77

            Case 78
                Slot_24.BackgroundImage = My.Resources.num_78
                Storage.Slot24 = 78

            Case 79
                Slot_24.BackgroundImage = My.Resources.num_79
                Storage.Slot24 = 79

            Case 80
                Slot_24.BackgroundImage = My.Resources.num_80
                Storage.Slot24 = 80

            Case 81
                Slot_24.BackgroundImage = My.Resources.num_81
                Storage.Slot24 = 81

            Case 82
                Slot_24.BackgroundImage = My.Resources.num_82
                Storage.Slot24 = 82

            Case 83
                Slot_24.BackgroundImage = My.Resources.num_83
                Storage.Slot24 = 83

            Case 84
                Slot_24.BackgroundImage = My.Resources.num_84
                Storage.Slot24 = 84

            Case 85
                Slot_24.BackgroundImage = My.Resources.num_85
                Storage.Slot24 = 85

            Case 86
                Slot_24.BackgroundImage = My.Resources.num_86
                Storage.Slot24 = 86

            Case 87
                Slot_24.BackgroundImage = My.Resources.num_87
                Storage.Slot24 = 87

            Case 88
                Slot_24.BackgroundImage = My.Resources.num_88
                Storage.Slot24 = 88

            Case 89
                Slot_24.BackgroundImage = My.Resources.num_89
                Storage.Slot24 = 89

            Case 90
                Slot_24.BackgroundImage = My.Resources.num_90
                Storage.Slot24 = 90

            Case 91
                Slot_24.BackgroundImage = My.Resources.num_91
                Storage.Slot24 = 91

            Case 92
                Slot_24.BackgroundImage = My.Resources.num_92
                Storage.Slot24 = 92

            Case 93
                Slot_24.BackgroundImage = My.Resources.num_93
                Storage.Slot24 = 93

            Case 94
                Slot_24.BackgroundImage = My.Resources.num_94
                Storage.Slot24 = 94

            Case 95
                Slot_24.BackgroundImage = My.Resources.num_95
                Storage.Slot24 = 95

            Case 96
                Slot_24.BackgroundImage = My.Resources.num_96
                Storage.Slot24 = 96

            Case 97
                Slot_24.BackgroundImage = My.Resources.num_97
                Storage.Slot24 = 97

            Case 98
                Slot_24.BackgroundImage = My.Resources.num_98
                Storage.Slot24 = 98

            ' 99 is the largest value with a two-digit resource name, and 100 to 102 already mean
            ' special squares. Another number tile would need a name outside the num_ pattern as
            ' well as its own case.
            Case 99
                Slot_24.BackgroundImage = My.Resources.num_99
                ' No numbered picture exists past this branch. Any value from 100 upward must
                ' match one of the three special cases below to change the square.
                Storage.Slot24 = 99

            ' Value 100 is the only one that shows Money_Box2 and the only one that sets
            ' s24SpecialAction1.
            Case 100
                ' Money_Box2 is the same resource LoadSlot23 shows for its own 100, so replacing
                ' that resource changes the money box on both squares at once.
                Slot_24.BackgroundImage = My.Resources.Money_Box2
                ' The picture is assigned first, then Slot24, then the flag. If loading the
                ' resource on the line above throws, the method stops before the flag line, and
                ' s24SpecialAction1 keeps its earlier value.
                Storage.Slot24 = 100

                ' The flag is only ever set to True here and never cleared, so calling this
                ' again with 100 leaves it True. If Slot24 later changes to a numbered value,
                ' this method does not reset the flag.
                Storage.s24SpecialAction1 = True 'Set Special Action (Money Box)

            ' Value 101 shows Star_Box, the same picture that value 102 shows.
            Case 101
                ' Tracing 101: Star_Box is shown, Slot24 stays 101 and s24SpecialAction2 becomes
                ' True. s24SpecialAction1 is left as it was, because this branch never writes it.
                Slot_24.BackgroundImage = My.Resources.Star_Box
                ' Neither special branch clears the other's flag. A square that held 100 on one
                ' call and 101 on a later call therefore ends with both s24SpecialAction1 and
                ' s24SpecialAction2 True.
                Storage.Slot24 = 101

                ' Like the money box flag, this is only set to True and never cleared by this
                ' method, so it stays True across repeated calls.
                Storage.s24SpecialAction2 = True 'Set Special Action (Super Star)

            ' 102 runs the same three steps as 101 apart from the number written back. Code that
            ' needs to know which star is present must read Slot24, since the flag and the picture
            ' are the same for both.
            Case 102
                ' Star_Box is also the picture LoadSlot23 shows for its 101 and 102, so replacing
                ' that resource changes the star on both squares.
                Slot_24.BackgroundImage = My.Resources.Star_Box
                Storage.Slot24 = 102

                ' Of the two methods shown, only this one raises the s24 flags. LoadSlot23 raises
                ' its own s23 flags, so a star on square 23 never sets s24SpecialAction2.
                Storage.s24SpecialAction2 = True 'Set Special Action (Super Star)

        End Select
    End Sub

End Class
