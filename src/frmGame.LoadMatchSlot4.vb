Partial Public Class frmGame
    Inherits Form

    ''' <summary>
    ''' Restores the picture in the fourth match slot from the number held in Storage.MatchSlot4.
    ''' Storage must be set before this is called. If it is Nothing, reading MatchSlot4 throws a
    ''' NullReferenceException before any picture changes.
    ''' </summary>
    Public Sub LoadMatchSlot4()

        ' Only the values 1 through 102 have a Case. Anything else, such as zero, a negative
        ' number or a value above 102, matches no Case and there is no Case Else. In that case the
        ' slot keeps the picture it already had and the stored value is not touched.
        Select Case Storage.MatchSlot4

            ' Select Case reads Storage.MatchSlot4 once at the top, so the write inside a Case
            ' cannot cause a second match. VB Cases do not fall through, so after one Case runs,
            ' control goes straight past End Select.
            Case 1

                ' Number picture names are padded to two digits, so 7 shows num_07 and 42 shows
                ' num_42. Any added number Case needs a resource named the same way.
                MatchSlot_4.BackgroundImage = My.Resources.num_01
                ' This writes back the same number the Case just matched. For any value from 1 to
                ' 102, the stored value ends up equal to what it was on entry.
                Storage.MatchSlot4 = 1

            ' Each label is a single distinct value. The order of the Cases therefore has no
            ' effect on which one runs for a given number.
            Case 2

                MatchSlot_4.BackgroundImage = My.Resources.num_02
                ' Writing back the value just matched keeps the stored number as it was. Calling
                ' this method twice in a row gives the same picture and the same state.
                Storage.MatchSlot4 = 2


            Case 3

                MatchSlot_4.BackgroundImage = My.Resources.num_03
                Storage.MatchSlot4 = 3

            Case 4

                MatchSlot_4.BackgroundImage = My.Resources.num_04
                Storage.MatchSlot4 = 4

            Case 5

                MatchSlot_4.BackgroundImage = My.Resources.num_05
                Storage.MatchSlot4 = 5

            Case 6

                MatchSlot_4.BackgroundImage = My.Resources.num_06
                Storage.MatchSlot4 = 6

            Case 7

                MatchSlot_4.BackgroundImage = My.Resources.num_07
                Storage.MatchSlot4 = 7
            ' LoadMatchSlot5 maps the same 1 to 102 values to the same pictures, but it selects on
            ' the stored value minus one. A picture changed here and not there makes slots 4 and 5
            ' show different images for the same number.
            Case 8

                MatchSlot_4.BackgroundImage = My.Resources.num_08
                Storage.MatchSlot4 = 8

            Case 9

                MatchSlot_4.BackgroundImage = My.Resources.num_09
                Storage.MatchSlot4 = 9

            ' Case 10 is the first whose resource name needs no added zero, because the number
            ' already has two digits.
            Case 10

                MatchSlot_4.BackgroundImage = My.Resources.num_10
                Storage.MatchSlot4 = 10

            Case 11

                MatchSlot_4.BackgroundImage = My.Resources.num_11
                Storage.MatchSlot4 = 11

            Case 12

                MatchSlot_4.BackgroundImage = My.Resources.num_12
                Storage.MatchSlot4 = 12

            Case 13

                MatchSlot_4.BackgroundImage = My.Resources.num_13
                Storage.MatchSlot4 = 13

            Case 14

                MatchSlot_4.BackgroundImage = My.Resources.num_14
                Storage.MatchSlot4 = 14

            Case 15

                MatchSlot_4.BackgroundImage = My.Resources.num_15
                Storage.MatchSlot4 = 15

            Case 16

                MatchSlot_4.BackgroundImage = My.Resources.num_16
                Storage.MatchSlot4 = 16

            Case 17

                MatchSlot_4.BackgroundImage = My.Resources.num_17
                Storage.MatchSlot4 = 17

            Case 18

                MatchSlot_4.BackgroundImage = My.Resources.num_18
                Storage.MatchSlot4 = 18

            Case 19

                MatchSlot_4.BackgroundImage = My.Resources.num_19
                Storage.MatchSlot4 = 19


            ' Only the picture of MatchSlot_4 and Storage.MatchSlot4 are touched. Score, spins,
            ' the other slots and the board squares stay as they were, and no refresh method such
            ' as UpdateInfo is called from here.
            Case 20

                MatchSlot_4.BackgroundImage = My.Resources.num_20
                Storage.MatchSlot4 = 20

            Case 21

                MatchSlot_4.BackgroundImage = My.Resources.num_21
                Storage.MatchSlot4 = 21

            Case 22

                MatchSlot_4.BackgroundImage = My.Resources.num_22
                Storage.MatchSlot4 = 22

            Case 23

                MatchSlot_4.BackgroundImage = My.Resources.num_23
                Storage.MatchSlot4 = 23

            Case 24

                MatchSlot_4.BackgroundImage = My.Resources.num_24
                Storage.MatchSlot4 = 24


            Case 25

                MatchSlot_4.BackgroundImage = My.Resources.num_25
                Storage.MatchSlot4 = 25

            Case 26

                MatchSlot_4.BackgroundImage = My.Resources.num_26
                Storage.MatchSlot4 = 26

            Case 27

                MatchSlot_4.BackgroundImage = My.Resources.num_27
                Storage.MatchSlot4 = 27

            Case 28

                MatchSlot_4.BackgroundImage = My.Resources.num_28
                Storage.MatchSlot4 = 28

            Case 29

                MatchSlot_4.BackgroundImage = My.Resources.num_29
                Storage.MatchSlot4 = 29


            Case 30

                MatchSlot_4.BackgroundImage = My.Resources.num_30
                Storage.MatchSlot4 = 30

            Case 31

                MatchSlot_4.BackgroundImage = My.Resources.num_31
                Storage.MatchSlot4 = 31

            Case 32

                MatchSlot_4.BackgroundImage = My.Resources.num_32
                Storage.MatchSlot4 = 32

            Case 33

                MatchSlot_4.BackgroundImage = My.Resources.num_33
                Storage.MatchSlot4 = 33

            Case 34

                MatchSlot_4.BackgroundImage = My.Resources.num_34
                Storage.MatchSlot4 = 34

            Case 35

                MatchSlot_4.BackgroundImage = My.Resources.num_35
                Storage.MatchSlot4 = 35


            Case 36

                MatchSlot_4.BackgroundImage = My.Resources.num_36
                Storage.MatchSlot4 = 36

            Case 37

                MatchSlot_4.BackgroundImage = My.Resources.num_37
                Storage.MatchSlot4 = 37

            Case 38

                MatchSlot_4.BackgroundImage = My.Resources.num_38
                Storage.MatchSlot4 = 38


            Case 39

                MatchSlot_4.BackgroundImage = My.Resources.num_39
                Storage.MatchSlot4 = 39

            Case 40

                MatchSlot_4.BackgroundImage = My.Resources.num_40
                Storage.MatchSlot4 = 40

            Case 41

                MatchSlot_4.BackgroundImage = My.Resources.num_41
                Storage.MatchSlot4 = 41

            Case 42

                MatchSlot_4.BackgroundImage = My.Resources.num_42
                Storage.MatchSlot4 = 42

            Case 43

                MatchSlot_4.BackgroundImage = My.Resources.num_43
                Storage.MatchSlot4 = 43

            Case 44

                MatchSlot_4.BackgroundImage = My.Resources.num_44
                Storage.MatchSlot4 = 44

            Case 45

                MatchSlot_4.BackgroundImage = My.Resources.num_45
                Storage.MatchSlot4 = 45

            Case 46

                MatchSlot_4.BackgroundImage = My.Resources.num_46
                Storage.MatchSlot4 = 46

            Case 47

                MatchSlot_4.BackgroundImage = My.Resources.num_47
                Storage.MatchSlot4 = 47

            Case 48

                MatchSlot_4.BackgroundImage = My.Resources.num_48
                Storage.MatchSlot4 = 48


            Case 49

                MatchSlot_4.BackgroundImage = My.Resources.num_49
                Storage.MatchSlot4 = 49

            Case 50

                MatchSlot_4.BackgroundImage = My.Resources.num_50
                Storage.MatchSlot4 = 50

            Case 51

                MatchSlot_4.BackgroundImage = My.Resources.num_51
                Storage.MatchSlot4 = 51

            Case 52

                MatchSlot_4.BackgroundImage = My.Resources.num_52
                Storage.MatchSlot4 = 52

            Case 53

                MatchSlot_4.BackgroundImage = My.Resources.num_53
                Storage.MatchSlot4 = 53

            Case 54

                MatchSlot_4.BackgroundImage = My.Resources.num_54
                Storage.MatchSlot4 = 54


            Case 55

                MatchSlot_4.BackgroundImage = My.Resources.num_55
                Storage.MatchSlot4 = 55

            Case 56

                MatchSlot_4.BackgroundImage = My.Resources.num_56
                Storage.MatchSlot4 = 56

            Case 57

                MatchSlot_4.BackgroundImage = My.Resources.num_57
                Storage.MatchSlot4 = 57

            Case 58

                MatchSlot_4.BackgroundImage = My.Resources.num_58
                Storage.MatchSlot4 = 58

            Case 59

                MatchSlot_4.BackgroundImage = My.Resources.num_59
                Storage.MatchSlot4 = 59

            Case 60

                MatchSlot_4.BackgroundImage = My.Resources.num_60
                Storage.MatchSlot4 = 60

            Case 61

                MatchSlot_4.BackgroundImage = My.Resources.num_61
                Storage.MatchSlot4 = 61

            Case 62

                MatchSlot_4.BackgroundImage = My.Resources.num_62
                Storage.MatchSlot4 = 62


            ' For example, with MatchSlot4 at 63, only this Case matches. The slot shows num_63
            ' and 63 is written back. The click handlers then count any board square holding 63 as
            ' a hit against this slot.
            Case 63

                MatchSlot_4.BackgroundImage = My.Resources.num_63
                Storage.MatchSlot4 = 63

            Case 64

                MatchSlot_4.BackgroundImage = My.Resources.num_64
                Storage.MatchSlot4 = 64

            Case 65

                MatchSlot_4.BackgroundImage = My.Resources.num_65
                Storage.MatchSlot4 = 65

            Case 66

                MatchSlot_4.BackgroundImage = My.Resources.num_66
                Storage.MatchSlot4 = 66

            Case 67

                MatchSlot_4.BackgroundImage = My.Resources.num_67
                Storage.MatchSlot4 = 67

            Case 68

                MatchSlot_4.BackgroundImage = My.Resources.num_68
                Storage.MatchSlot4 = 68

            Case 69

                MatchSlot_4.BackgroundImage = My.Resources.num_69
                Storage.MatchSlot4 = 69

            Case 70

                MatchSlot_4.BackgroundImage = My.Resources.num_70
                Storage.MatchSlot4 = 70

            Case 71

                MatchSlot_4.BackgroundImage = My.Resources.num_71
                Storage.MatchSlot4 = 71


            Case 72

                MatchSlot_4.BackgroundImage = My.Resources.num_72
                Storage.MatchSlot4 = 72


            Case 73

                MatchSlot_4.BackgroundImage = My.Resources.num_73
                Storage.MatchSlot4 = 73

            Case 74

                MatchSlot_4.BackgroundImage = My.Resources.num_74
                Storage.MatchSlot4 = 74

            Case 75

                MatchSlot_4.BackgroundImage = My.Resources.num_75
                Storage.MatchSlot4 = 75

            Case 76

                MatchSlot_4.BackgroundImage = My.Resources.num_76
                Storage.MatchSlot4 = 76

            Case 77

                MatchSlot_4.BackgroundImage = My.Resources.num_77
                Storage.MatchSlot4 = 77

            Case 78

                MatchSlot_4.BackgroundImage = My.Resources.num_78
                Storage.MatchSlot4 = 78


            Case 79

                MatchSlot_4.BackgroundImage = My.Resources.num_79
                Storage.MatchSlot4 = 79

            Case 80

                MatchSlot_4.BackgroundImage = My.Resources.num_80
                Storage.MatchSlot4 = 80

            Case 81

                MatchSlot_4.BackgroundImage = My.Resources.num_81
                Storage.MatchSlot4 = 81

            Case 82

                MatchSlot_4.BackgroundImage = My.Resources.num_82
                Storage.MatchSlot4 = 82

            Case 83

                MatchSlot_4.BackgroundImage = My.Resources.num_83
                Storage.MatchSlot4 = 83


            Case 84

                MatchSlot_4.BackgroundImage = My.Resources.num_84
                Storage.MatchSlot4 = 84


            Case 85

                MatchSlot_4.BackgroundImage = My.Resources.num_85
                Storage.MatchSlot4 = 85

            Case 86

                MatchSlot_4.BackgroundImage = My.Resources.num_86
                Storage.MatchSlot4 = 86

            Case 87

                MatchSlot_4.BackgroundImage = My.Resources.num_87
                Storage.MatchSlot4 = 87


            Case 88

                MatchSlot_4.BackgroundImage = My.Resources.num_88
                Storage.MatchSlot4 = 88

            Case 89

                MatchSlot_4.BackgroundImage = My.Resources.num_89
                Storage.MatchSlot4 = 89


            Case 90

                MatchSlot_4.BackgroundImage = My.Resources.num_90
                Storage.MatchSlot4 = 90


            Case 91

                MatchSlot_4.BackgroundImage = My.Resources.num_91
                Storage.MatchSlot4 = 91

            Case 92

                MatchSlot_4.BackgroundImage = My.Resources.num_92
                Storage.MatchSlot4 = 92

            Case 93

                MatchSlot_4.BackgroundImage = My.Resources.num_93
                Storage.MatchSlot4 = 93

            Case 94

                MatchSlot_4.BackgroundImage = My.Resources.num_94
                Storage.MatchSlot4 = 94


            Case 95

                MatchSlot_4.BackgroundImage = My.Resources.num_95
                Storage.MatchSlot4 = 95

            Case 96

                MatchSlot_4.BackgroundImage = My.Resources.num_96
                Storage.MatchSlot4 = 96


            Case 97

                MatchSlot_4.BackgroundImage = My.Resources.num_97
                Storage.MatchSlot4 = 97

            Case 98

                MatchSlot_4.BackgroundImage = My.Resources.num_98
                Storage.MatchSlot4 = 98


            ' 99 is the highest value with a numbered picture. The Cases after this one show other
            ' pictures for the values above it.
            Case 99

                MatchSlot_4.BackgroundImage = My.Resources.num_99
                Storage.MatchSlot4 = 99


            ' 100 is the first special value and shows the money picture instead of a number
            ' picture. The number pictures stop at num_99.
            Case 100

                ' The click handlers treat a stored 100 like any other number, so a board square
                ' holding 100 is a hit while this slot holds 100. The cash payout in those
                ' handlers depends on each square's own flag, not on this value or this picture.
                MatchSlot_4.BackgroundImage = My.Resources.Money_Box2
                Storage.MatchSlot4 = 100

            ' 101 and 102 both show the Star_Box picture, so the two look the same on screen. Only
            ' the stored number keeps them apart. Both Cases must stay in this Select for either
            ' value to show a star.
            Case 101


                ' The star bonus in the click handlers also comes from the square's own flag.
                ' Showing Star_Box here does not by itself add spins.
                MatchSlot_4.BackgroundImage = My.Resources.Star_Box
                Storage.MatchSlot4 = 101

            Case 102

                MatchSlot_4.BackgroundImage = My.Resources.Star_Box
                ' A board square holding 102 is a hit against this slot only while it stores 102.
                ' A stored 101 does not match that square, even though both show the same picture.
                Storage.MatchSlot4 = 102

        End Select
    End Sub

End Class
