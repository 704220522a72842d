''' <summary>
''' Shared store for game state. Every field is Public and Shared, so all Storage instances read and
''' write the same values. Code may also set a field directly without using its property. Fields
''' start at their type defaults: False, 0, and Nothing for the name.
''' </summary>
Public Class Storage


    'Special Win (Power ups)
    Public Shared bolHasSpecial As Boolean
    ''' <summary>
    ''' First set of per-position flags, numbered 1 to 25 with no gaps. Each one has a matching
    ''' sNSpecialAction1 property below.
    ''' </summary>
    Public Shared bol1SpecialAction1 As Boolean
    ''' <summary>
    ''' The fields for positions 2 to 25 repeat the pattern of bol1SpecialAction1, one name per
    ''' position. Nothing indexes them, so code that must visit every position has to name all 25
    ''' fields, or all 25 properties, one by one.
    ''' </summary>
    Public Shared bol2SpecialAction1 As Boolean
    Public Shared bol3SpecialAction1 As Boolean
    Public Shared bol4SpecialAction1 As Boolean
    Public Shared bol5SpecialAction1 As Boolean
    Public Shared bol6SpecialAction1 As Boolean
    ''' <summary>
    ''' Because each field is Shared, its value lasts for the whole run of the application. It goes
    ''' back to False only when some code assigns False, not when a Storage object is created or
    ''' dropped.
    ''' </summary>
    Public Shared bol7SpecialAction1 As Boolean
    Public Shared bol8SpecialAction1 As Boolean
    Public Shared bol9SpecialAction1 As Boolean
    Public Shared bol10SpecialAction1 As Boolean
    Public Shared bol11SpecialAction1 As Boolean
    Public Shared bol12SpecialAction1 As Boolean
    Public Shared bol13SpecialAction1 As Boolean
    Public Shared bol14SpecialAction1 As Boolean
    ''' <summary>
    ''' Visual Basic names are not case sensitive, so a new field spelled BOL15SPECIALACTION1 would
    ''' clash with bol15SpecialAction1 as a duplicate declaration rather than add a second value.
    ''' </summary>
    Public Shared bol15SpecialAction1 As Boolean
    Public Shared bol16SpecialAction1 As Boolean
    Public Shared bol17SpecialAction1 As Boolean
    Public Shared bol18SpecialAction1 As Boolean
    Public Shared bol19SpecialAction1 As Boolean
    Public Shared bol20SpecialAction1 As Boolean
    Public Shared bol21SpecialAction1 As Boolean
    Public Shared bol22SpecialAction1 As Boolean
    Public Shared bol23SpecialAction1 As Boolean
    Public Shared bol24SpecialAction1 As Boolean
    ''' <summary>
    ''' The first set ends at position 25 and has no position 0. A loop from 0 to 25 over both sets
    ''' finds a field at 0 only in the second set.
    ''' </summary>
    Public Shared bol25SpecialAction1 As Boolean

    ''' <summary>
    ''' Second set, also numbered 1 to 25. It also holds bol0SpecialAction2, which has no matching
    ''' property.
    ''' </summary>
    Public Shared bol1SpecialAction2 As Boolean
    ''' <summary>
    ''' Each bolNSpecialAction2 is a separate field from the bolNSpecialAction1 with the same N.
    ''' Setting position 2 in one set leaves position 2 in the other set as it was.
    ''' </summary>
    Public Shared bol2SpecialAction2 As Boolean
    Public Shared bol3SpecialAction2 As Boolean
    Public Shared bol4SpecialAction2 As Boolean
    Public Shared bol5SpecialAction2 As Boolean
    Public Shared bol6SpecialAction2 As Boolean
    Public Shared bol7SpecialAction2 As Boolean
    Public Shared bol8SpecialAction2 As Boolean
    ''' <summary>
    ''' Declaration order has no effect on these fields, since none has an initializer. Placing
    ''' bol0SpecialAction2 after position 9 changes neither its starting value nor that of any
    ''' neighbour.
    ''' </summary>
    Public Shared bol9SpecialAction2 As Boolean
    ''' <summary>
    ''' No property wraps this field, so it can be reached only through the Shared field itself.
    ''' </summary>
    Public Shared bol0SpecialAction2 As Boolean
    ''' <summary>
    ''' Positions 10 to 25 of the second set carry on after the position 0 field. Each field is tied
    ''' to its s property by the number in its name, not by its place in the list.
    ''' </summary>
    Public Shared bol10SpecialAction2 As Boolean
    Public Shared bol11SpecialAction2 As Boolean
    Public Shared bol12SpecialAction2 As Boolean
    Public Shared bol13SpecialAction2 As Boolean
    Public Shared bol14SpecialAction2 As Boolean
    Public Shared bol15SpecialAction2 As Boolean
    Public Shared bol16SpecialAction2 As Boolean
    Public Shared bol17SpecialAction2 As Boolean
    Public Shared bol18SpecialAction2 As Boolean
    Public Shared bol19SpecialAction2 As Boolean
    Public Shared bol20SpecialAction2 As Boolean
    Public Shared bol21SpecialAction2 As Boolean
    Public Shared bol22SpecialAction2 As Boolean
    Public Shared bol23SpecialAction2 As Boolean
    Public Shared bol24SpecialAction2 As Boolean
    ''' <summary>
    ''' Like the first set, this set stops at 25. A pass over positions 1 to 25 in both sets touches
    ''' 50 flags, or 51 once bol0SpecialAction2 is counted.
    ''' </summary>
    Public Shared bol25SpecialAction2 As Boolean

    'OPTIONS MENU
    Public Shared bolSoundFx As Boolean
    ''' <summary>
    ''' The field is bolBackgroundMusic and the property is BackGroundMusic. Since case is ignored,
    ''' the bol prefix is all that tells them apart, so a rename that dropped the prefix would
    ''' collide with the property.
    ''' </summary>
    Public Shared bolBackgroundMusic As Boolean


    'Name & Image
    Public Shared txtName As String
    ''' <summary>
    ''' Holds a number, not a picture, and stays 0 until set.
    ''' </summary>
    Public Shared intPlayerImage As Integer

    'OldGame
    Public Shared bolOldGame As Boolean

    'Score & Spins
    Public Shared intScore As Integer
    ''' <summary>
    ''' Score and Spins accept any Integer. Nothing here rejects negative values or limits their
    ''' range.
    ''' </summary>
    Public Shared intSpins As Integer

    'Bonus
    Public Shared intSpeedBonus As Integer
    ''' <summary>
    ''' A Boolean flag, separate from the Integer bonus values around it. Setting one never changes
    ''' the others.
    ''' </summary>
    Public Shared bolBonus As Boolean
    ''' <summary>
    ''' When ticks are counted here by adding 1, the value has no upper limit of its own. At
    ''' Integer.MaxValue (2147483647), one more addition raises OverflowException while Visual
    ''' Basic's default overflow checking is on.
    ''' </summary>
    Public Shared intSpeedBonusTicks As Integer
    ''' <summary>
    ''' Starts at 0 and changes only by assignment. Nothing here resets it together with the other
    ''' bonus values.
    ''' </summary>
    Public Shared intBeatBoard As Integer


    'Load 
    Public Shared bolLoad As Boolean

    'Match Ticker
    Public Shared intMatchSlot1 As Integer
    ''' <summary>
    ''' Five match values, numbered 1 to 5 and kept apart from the 25 board slots.
    ''' </summary>
    Public Shared intMatchSlot2 As Integer
    ''' <summary>
    ''' MatchSlot numbering is separate from Slot numbering. intMatchSlot3 and intSlot3 are
    ''' different fields, and writing one leaves the other unchanged.
    ''' </summary>
    Public Shared intMatchSlot3 As Integer
    Public Shared intMatchSlot4 As Integer
    ''' <summary>
    ''' There are five match fields against 25 board fields. No field or property here links a match
    ''' value to any board position.
    ''' </summary>
    Public Shared intMatchSlot5 As Integer

    'Playboard Locations
    Public Shared intSlot1 As Integer
    ''' <summary>
    ''' Twenty-five board values, numbered 1 to 25 and written in groups of five. Each Slot has a
    ''' Lock flag with the same number below.
    ''' </summary>
    Public Shared intSlot2 As Integer
    ''' <summary>
    ''' intSlot3 to intSlot5 finish the first group of five. Reading a slot through its property or
    ''' straight through the field returns the same Integer.
    ''' </summary>
    Public Shared intSlot3 As Integer
    Public Shared intSlot4 As Integer
    Public Shared intSlot5 As Integer

    ''' <summary>
    ''' The blank lines between groups are layout only. intSlot6 follows intSlot5 in the numbering
    ''' with no gap, and no field sits between the groups.
    ''' </summary>
    Public Shared intSlot6 As Integer
    Public Shared intSlot7 As Integer
    Public Shared intSlot8 As Integer
    Public Shared intSlot9 As Integer
    Public Shared intSlot10 As Integer

    ''' <summary>
    ''' Slots 11 to 15 form the third group. Like every slot they start at 0, so a board read before
    ''' any assignment shows 0 in all 25 positions.
    ''' </summary>
    Public Shared intSlot11 As Integer
    Public Shared intSlot12 As Integer
    Public Shared intSlot13 As Integer
    Public Shared intSlot14 As Integer
    Public Shared intSlot15 As Integer

    ''' <summary>
    ''' Slots 16 to 20 store any Integer given to them, 0 and negatives included, so 0 cannot tell
    ''' an empty position apart from one assigned 0.
    ''' </summary>
    Public Shared intSlot16 As Integer
    Public Shared intSlot17 As Integer
    Public Shared intSlot18 As Integer
    Public Shared intSlot19 As Integer
    Public Shared intSlot20 As Integer

    ''' <summary>
    ''' Slots 21 to 25 close the set. Five groups of five make 25 the highest number, and there is
    ''' no intSlot0 or intSlot26 for a loop that runs one past either end.
    ''' </summary>
    Public Shared intSlot21 As Integer
    Public Shared intSlot22 As Integer
    Public Shared intSlot23 As Integer
    Public Shared intSlot24 As Integer
    Public Shared intSlot25 As Integer

    'Lock Booleans
    Public Shared bolLock1 As Boolean
    ''' <summary>
    ''' All 25 lock flags start False and stay so until set.
    ''' </summary>
    Public Shared bolLock2 As Boolean
    ''' <summary>
    ''' Locks 3 to 5 pair with slots 3 to 5 by number alone. The Integer in a slot is kept exactly
    ''' as stored whether its lock is True or False.
    ''' </summary>
    Public Shared bolLock3 As Boolean
    Public Shared bolLock4 As Boolean
    Public Shared bolLock5 As Boolean

    ''' <summary>
    ''' Locks 6 to 10 mirror the second group of slots. Setting bolLock7 to True does not block a
    ''' write to intSlot7, because no code here checks a lock before a slot is assigned.
    ''' </summary>
    Public Shared bolLock6 As Boolean
    Public Shared bolLock7 As Boolean
    Public Shared bolLock8 As Boolean
    Public Shared bolLock9 As Boolean
    Public Shared bolLock10 As Boolean

    ''' <summary>
    ''' A lock reads False until code assigns True. Creating a new Storage object does not clear a
    ''' lock set earlier, since the field belongs to the class, not to the object.
    ''' </summary>
    Public Shared bolLock11 As Boolean
    Public Shared bolLock12 As Boolean
    Public Shared bolLock13 As Boolean
    Public Shared bolLock14 As Boolean
    Public Shared bolLock15 As Boolean

    ''' <summary>
    ''' Because these fields are Public and Shared, Storage.bolLock16 and the Lock16 property of any
    ''' Storage object read and write one and the same value.
    ''' </summary>
    Public Shared bolLock16 As Boolean
    Public Shared bolLock17 As Boolean
    Public Shared bolLock18 As Boolean
    Public Shared bolLock19 As Boolean
    Public Shared bolLock20 As Boolean

    ''' <summary>
    ''' Locks 21 to 25 end the set at 25, the same as the highest slot number, so each of the 25
    ''' slots has exactly one lock and no lock lacks a slot.
    ''' </summary>
    Public Shared bolLock21 As Boolean
    Public Shared bolLock22 As Boolean
    Public Shared bolLock23 As Boolean
    Public Shared bolLock24 As Boolean
    Public Shared bolLock25 As Boolean


    'Special Accessor 1
    Public Property HasSpecial As Integer
        Get
            ' Returns the Boolean as an Integer. Under Visual Basic conversion True gives -1 and
            ' False gives 0, so a caller comparing against 1 never matches.
            Return bolHasSpecial
        End Get
        Set(value As Integer)
            ' 0 clears the flag and any other value sets it, so the -1 that the getter gives
            ' for True reads back as True.
            bolHasSpecial = value
        End Set
    End Property
    ''' <summary>
    ''' Each sNSpecialAction1 property passes its value straight to bolNSpecialAction1 without a
    ''' check. Every property below follows this same pass-through pattern.
    ''' </summary>
    Public Property s1SpecialAction1 As Boolean
        Get
            ' The getter returns the Shared field itself, so two Storage objects a and b always
            ' agree: after a.s1SpecialAction1 = True, b.s1SpecialAction1 returns True.
            Return bol1SpecialAction1
        End Get
        Set(value As Boolean)
            ' The setter assigns without comparing against the old value and raises no event. Code
            ' that must react to a change has to read the flag again itself.
            bol1SpecialAction1 = value
        End Set
    End Property
    Public Property s2SpecialAction1 As Boolean
        Get
            Return bol2SpecialAction1
        End Get
        Set(value As Boolean)
            bol2SpecialAction1 = value
        End Set
    End Property
    Public Property s3SpecialAction1 As Boolean
        Get
            Return bol3SpecialAction1
        End Get
        Set(value As Boolean)
            bol3SpecialAction1 = value
        End Set
    End Property
    Public Property s4SpecialAction1 As Boolean
        Get
            Return bol4SpecialAction1
        End Get
        Set(value As Boolean)
            bol4SpecialAction1 = value
        End Set
    End Property
    Public Property s5SpecialAction1 As Boolean
        Get
            Return bol5SpecialAction1
        End Get
        Set(value As Boolean)
            bol5SpecialAction1 = value
        End Set
    End Property
    Public Property s6SpecialAction1 As Boolean
        Get
            Return bol6SpecialAction1
        End Get
        Set(value As Boolean)
            ' These properties are instance members, so they are reached through an object made
            ' with New Storage. The field they wrap is also reachable as
            ' Storage.bol6SpecialAction1 without any object.
            bol6SpecialAction1 = value
        End Set
    End Property
    Public Property s7SpecialAction1 As Boolean
        Get
            Return bol7SpecialAction1
        End Get
        Set(value As Boolean)
            bol7SpecialAction1 = value
        End Set
    End Property
    Public Property s8SpecialAction1 As Boolean
        Get
            Return bol8SpecialAction1
        End Get
        Set(value As Boolean)
            bol8SpecialAction1 = value
        End Set
    End Property
    Public Property s9SpecialAction1 As Boolean
        Get
            Return bol9SpecialAction1
        End Get
        Set(value As Boolean)
            bol9SpecialAction1 = value
        End Set
    End Property
    Public Property s10SpecialAction1 As Boolean
        Get
            Return bol10SpecialAction1
        End Get
        Set(value As Boolean)
            ' The 10 in the property name matches the 10 in the field name. An edit that paired
            ' s10 with another position's field would still compile and join two positions to one
            ' flag.
            bol10SpecialAction1 = value
        End Set
    End Property
    Public Property s11SpecialAction1 As Boolean
        Get
            Return bol11SpecialAction1
        End Get
        Set(value As Boolean)
            bol11SpecialAction1 = value
        End Set
    End Property
    Public Property s12SpecialAction1 As Boolean
        Get
            Return bol12SpecialAction1
        End Get
        Set(value As Boolean)
            bol12SpecialAction1 = value
        End Set
    End Property
    Public Property s13SpecialAction1 As Boolean
        Get
            Return bol13SpecialAction1
        End Get
        Set(value As Boolean)
            bol13SpecialAction1 = value
        End Set
    End Property
    Public Property s14SpecialAction1 As Boolean
        Get
            Return bol14SpecialAction1
        End Get
        Set(value As Boolean)
            bol14SpecialAction1 = value
        End Set
    End Property
    Public Property s15SpecialAction1 As Boolean
        Get
            Return bol15SpecialAction1
        End Get
        Set(value As Boolean)
            ' Assigning True twice in a row leaves the flag True. Nothing here counts how many
            ' times a position has been set.
            bol15SpecialAction1 = value
        End Set
    End Property
    Public Property s16SpecialAction1 As Boolean
        Get
            Return bol16SpecialAction1
        End Get
        Set(value As Boolean)
            bol16SpecialAction1 = value
        End Set
    End Property
    Public Property s17SpecialAction1 As Boolean
        Get
            Return bol17SpecialAction1
        End Get
        Set(value As Boolean)
            bol17SpecialAction1 = value
        End Set
    End Property
    Public Property s18SpecialAction1 As Boolean
        Get
            Return bol18SpecialAction1
        End Get
        Set(value As Boolean)
            bol18SpecialAction1 = value
        End Set
    End Property
    Public Property s19SpecialAction1 As Boolean
        Get
            Return bol19SpecialAction1
        End Get
        Set(value As Boolean)
            bol19SpecialAction1 = value
        End Set
    End Property
    Public Property s20SpecialAction1 As Boolean
        Get
            Return bol20SpecialAction1
        End Get
        Set(value As Boolean)
            bol20SpecialAction1 = value
        End Set
    End Property
    Public Property s21SpecialAction1 As Boolean
        Get
            Return bol21SpecialAction1
        End Get
        Set(value As Boolean)
            bol21SpecialAction1 = value
        End Set
    End Property
    Public Property s22SpecialAction1 As Boolean
        Get
            Return bol22SpecialAction1
        End Get
        Set(value As Boolean)
            bol22SpecialAction1 = value
        End Set
    End Property
    Public Property s23SpecialAction1 As Boolean
        Get
            Return bol23SpecialAction1
        End Get
        Set(value As Boolean)
            bol23SpecialAction1 = value
        End Set
    End Property
    Public Property s24SpecialAction1 As Boolean
        Get
            Return bol24SpecialAction1
        End Get
        Set(value As Boolean)
            bol24SpecialAction1 = value
        End Set
    End Property
    Public Property s25SpecialAction1 As Boolean
        Get
            Return bol25SpecialAction1
        End Get
        Set(value As Boolean)
            ' This is the last property of the first set. There is no s0SpecialAction1 and no
            ' bol0SpecialAction1 for it to wrap.
            bol25SpecialAction1 = value
        End Set
    End Property

    ''' <summary>
    ''' The second set follows the same pattern for 1 to 25. bol0SpecialAction2 is left without a
    ''' property.
    ''' </summary>
    Public Property s1SpecialAction2 As Boolean
        Get
            Return bol1SpecialAction2
        End Get
        Set(value As Boolean)
            ' This setter writes only to the second set. bol1SpecialAction1 is untouched, so the
            ' two properties for position 1 can hold different values at the same time.
            bol1SpecialAction2 = value
        End Set
    End Property
    Public Property s2SpecialAction2 As Boolean
        Get
            Return bol2SpecialAction2
        End Get
        Set(value As Boolean)
            bol2SpecialAction2 = value
        End Set
    End Property
    Public Property s3SpecialAction2 As Boolean
        Get
            Return bol3SpecialAction2
        End Get
        Set(value As Boolean)
            bol3SpecialAction2 = value
        End Set
    End Property
    Public Property s4SpecialAction2 As Boolean
        Get
            Return bol4SpecialAction2
        End Get
        Set(value As Boolean)
            bol4SpecialAction2 = value
        End Set
    End Property
    Public Property s5SpecialAction2 As Boolean
        Get
            Return bol5SpecialAction2
        End Get
        Set(value As Boolean)
            bol5SpecialAction2 = value
        End Set
    End Property
    Public Property s6SpecialAction2 As Boolean
        Get
            Return bol6SpecialAction2
        End Get
        Set(value As Boolean)
            bol6SpecialAction2 = value
        End Set
    End Property
    Public Property s7SpecialAction2 As Boolean
        Get
            Return bol7SpecialAction2
        End Get
        Set(value As Boolean)
            bol7SpecialAction2 = value
        End Set
    End Property
    Public Property s8SpecialAction2 As Boolean
        Get
            Return bol8SpecialAction2
        End Get
        Set(value As Boolean)
            ' Position 8 of the second set reads False until assigned, just as position 8 of the
            ' first set does, and the two start and change independently.
            bol8SpecialAction2 = value
        End Set
    End Property
    Public Property s9SpecialAction2 As Boolean
        Get
            Return bol9SpecialAction2
        End Get
        Set(value As Boolean)
            bol9SpecialAction2 = value
        End Set
    End Property
    Public Property s10SpecialAction2 As Boolean
        Get
            Return bol10SpecialAction2
        End Get
        Set(value As Boolean)
            bol10SpecialAction2 = value
        End Set
    End Property
    Public Property s11SpecialAction2 As Boolean
        Get
            Return bol11SpecialAction2
        End Get
        Set(value As Boolean)
            bol11SpecialAction2 = value
        End Set
    End Property
    Public Property s12SpecialAction2 As Boolean
        Get
            Return bol12SpecialAction2
        End Get
        Set(value As Boolean)
            bol12SpecialAction2 = value
        End Set
    End Property
    Public Property s13SpecialAction2 As Boolean
        Get
            Return bol13SpecialAction2
        End Get
        Set(value As Boolean)
            bol13SpecialAction2 = value
        End Set
    End Property
    Public Property s14SpecialAction2 As Boolean
        Get
            Return bol14SpecialAction2
        End Get
        Set(value As Boolean)
            bol14SpecialAction2 = value
        End Set
    End Property
    Public Property s15SpecialAction2 As Boolean
        Get
            Return bol15SpecialAction2
        End Get
        Set(value As Boolean)
            ' Any Storage object can write here, and nothing synchronizes access to the Shared
            ' field. Code that runs on more than one thread sees whichever assignment happened
            ' last.
            bol15SpecialAction2 = value
        End Set
    End Property
    Public Property s16SpecialAction2 As Boolean
        Get
            Return bol16SpecialAction2
        End Get
        Set(value As Boolean)
            bol16SpecialAction2 = value
        End Set
    End Property
    Public Property s17SpecialAction2 As Boolean
        Get
            Return bol17SpecialAction2
        End Get
        Set(value As Boolean)
            bol17SpecialAction2 = value
        End Set
    End Property
    Public Property s18SpecialAction2 As Boolean
        Get
            Return bol18SpecialAction2
        End Get
        Set(value As Boolean)
            bol18SpecialAction2 = value
        End Set
    End Property
    Public Property s19SpecialAction2 As Boolean
        Get
            Return bol19SpecialAction2
        End Get
        Set(value As Boolean)
            bol19SpecialAction2 = value
        End Set
    End Property
    Public Property s20SpecialAction2 As Boolean
        Get
            Return bol20SpecialAction2
        End Get
        Set(value As Boolean)
            bol20SpecialAction2 = value
        End Set
    End Property
    Public Property s21SpecialAction2 As Boolean
        Get
            Return bol21SpecialAction2
        End Get
        Set(value As Boolean)
            bol21SpecialAction2 = value
        End Set
    End Property
    Public Property s22SpecialAction2 As Boolean
        Get
            Return bol22SpecialAction2
        End Get
        Set(value As Boolean)
            bol22SpecialAction2 = value
        End Set
    End Property
    Public Property s23SpecialAction2 As Boolean
        Get
            Return bol23SpecialAction2
        End Get
        Set(value As Boolean)
            bol23SpecialAction2 = value
        End Set
    End Property
    Public Property s24SpecialAction2 As Boolean
        Get
            Return bol24SpecialAction2
        End Get
        Set(value As Boolean)
            bol24SpecialAction2 = value
        End Set
    End Property
    Public Property s25SpecialAction2 As Boolean
        Get
            Return bol25SpecialAction2
        End Get
        Set(value As Boolean)
            ' The second set's properties end here at 25, mirroring the first set's
            ' s25SpecialAction1.
            bol25SpecialAction2 = value
        End Set
    End Property


    'OPTIONS MENU
    Public Property SoundFX As Boolean
        Get
            ' Instance property over a Shared field. Setting SoundFX on one Storage object changes
            ' it for every other Storage object too.
            Return bolSoundFx
        End Get
        Set(value As Boolean)
            ' Only the flag is stored. Nothing in this setter starts or stops any sound when the
            ' value changes.
            bolSoundFx = value
        End Set
    End Property
    Public Property BackGroundMusic As Boolean
        Get
            Return bolBackgroundMusic
        End Get
        Set(value As Boolean)
            ' Setting BackGroundMusic leaves SoundFX alone. The two options are held in separate
            ' fields and can be on or off in any combination.
            bolBackgroundMusic = value
        End Set
    End Property


    'Name & Image
    Public Property Name As String
        Get
            ' Accepts Nothing or an empty string without a check. The field starts as Nothing, so
            ' readers must allow for Nothing until a name is first set.
            Return txtName
        End Get
        Set(value As String)
            ' Strings in .NET are immutable, so once this reference is stored, assigning a new
            ' string to the caller's own variable does not change txtName.
            txtName = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given, with no check that the number lies in any range.
    ''' </summary>
    Public Property PlayerImage As Integer
        Get
            Return intPlayerImage
        End Get
        Set(value As Integer)
            ' 0 is both the starting value and a value a caller can assign. After PlayerImage = 0,
            ' a reader cannot tell that from an image number that was never set.
            intPlayerImage = value
        End Set
    End Property
   
    'OldGame
    Public Property OldGame As Boolean
        Get
            Return bolOldGame
        End Get
        Set(value As Boolean)
            ' False is both the default and an assignable value, so reading False alone does not
            ' show whether OldGame was ever set.
            bolOldGame = value
        End Set
    End Property
    'Score & Spins
    Public Property Score As Integer
        Get
            Return intScore
        End Get
        Set(value As Integer)
            ' Assignment replaces the whole score, so adding points is up to the caller. For
            ' example, s.Score = s.Score + 10 turns 40 into 50 as a separate read and write with
            ' nothing locking between them.
            intScore = value
        End Set
    End Property
    Public Property Spins As Integer
        Get
            Return intSpins
        End Get
        Set(value As Integer)
            ' Score and Spins are stored in separate fields. Changing the spin count never alters
            ' the score, and the reverse holds too.
            intSpins = value
        End Set
    End Property
    'Bonus
    Public Property SpeedBonus As Integer
        Get
            ' SpeedBonus, SpeedBonusTicks and BeatBoard are stored as given. Nothing here ties
            ' them to Bonus or resets them as a group.
            Return intSpeedBonus
        End Get
        Set(value As Integer)
            ' The value replaces any earlier bonus in full. Setting SpeedBonus to 0 leaves
            ' SpeedBonusTicks and Bonus as they were.
            intSpeedBonus = value
        End Set
    End Property
    Public Property Bonus As Boolean
        Get
            Return bolBonus
        End Get
        Set(value As Boolean)
            ' Bonus is declared Boolean, so unlike HasSpecial it returns True or False directly,
            ' not -1 or 0.
            bolBonus = value
        End Set
    End Property
    Public Property SpeedBonusTicks As Integer
        Get
            Return intSpeedBonusTicks
        End Get
        Set(value As Integer)
            ' Ticks are stored as one Integer. Counting down to zero, or past it, is entirely up
            ' to the caller.
            intSpeedBonusTicks = value
        End Set
    End Property
    Public Property BeatBoard As Integer
        Get
            Return intBeatBoard
        End Get
        Set(value As Integer)
            ' BeatBoard holds an Integer, not a flag. Any count or code a caller assigns is kept
            ' unchanged until the next assignment.
            intBeatBoard = value
        End Set
    End Property


    'Load
    Public Property Load As Boolean
        Get
            ' Despite its name, this only stores a flag. It is a property of Storage, not a form
            ' event, and nothing runs when it is set.
            Return bolLoad
        End Get
        Set(value As Boolean)
            ' Assigning True twice leaves bolLoad True with no other effect. Every Storage object
            ' then reads the same value.
            bolLoad = value
        End Set
    End Property

    'Match Ticker
    Public Property MatchSlot1 As Integer
        Get
            ' MatchSlot1 to MatchSlot5 store any Integer. No check against the board values is
            ' made here.
            Return intMatchSlot1
        End Get
        Set(value As Integer)
            ' Each match value is independent. Setting MatchSlot1 does not shift, clear or compare
            ' MatchSlot2 to MatchSlot5.
            intMatchSlot1 = value
        End Set
    End Property
    Public Property MatchSlot2 As Integer
        Get
            Return intMatchSlot2
        End Get
        Set(value As Integer)
            intMatchSlot2 = value
        End Set
    End Property
    Public Property MatchSlot3 As Integer
        Get
            Return intMatchSlot3
        End Get
        Set(value As Integer)
            ' MatchSlot3 reads 0 until it is assigned, the same default as every board slot, so 0
            ' here can match a slot that has never been set.
            intMatchSlot3 = value
        End Set
    End Property
    Public Property MatchSlot4 As Integer
        Get
            Return intMatchSlot4
        End Get
        Set(value As Integer)
            intMatchSlot4 = value
        End Set
    End Property
    Public Property MatchSlot5 As Integer
        Get
            Return intMatchSlot5
        End Get
        Set(value As Integer)
            ' MatchSlot5 is the last match property. No MatchSlot0 or MatchSlot6 exists for code
            ' that loops one past either end.
            intMatchSlot5 = value
        End Set
    End Property


    'Playboard Locations
    Public Property Slot1 As Integer
        Get
            ' Slot1 to Slot25 each wrap the field with the same number. Each pair is written out
            ' by hand, so property and field must stay matched when adding or renaming.
            Return intSlot1
        End Get
        Set(value As Integer)
            ' Worked case: after New Storage().Slot1 = 4, Storage.intSlot1 reads 4, and so does
            ' Slot1 on any other Storage object.
            intSlot1 = value
        End Set
    End Property
    Public Property Slot2 As Integer
        Get
            Return intSlot2
        End Get
        Set(value As Integer)
            intSlot2 = value
        End Set
    End Property
    Public Property Slot3 As Integer
        Get
            Return intSlot3
        End Get
        Set(value As Integer)
            intSlot3 = value
        End Set
    End Property
    Public Property Slot4 As Integer
        Get
            Return intSlot4
        End Get
        Set(value As Integer)
            intSlot4 = value
        End Set
    End Property
    Public Property Slot5 As Integer
        Get
            Return intSlot5
        End Get
        Set(value As Integer)
            intSlot5 = value
        End Set
    End Property

    Public Property Slot6 As Integer
        Get
            Return intSlot6
        End Get
        Set(value As Integer)
            ' Writing Slot6 changes only intSlot6. The neighbouring slots 5 and 7 keep their
            ' values, and so does Lock6.
            intSlot6 = value
        End Set
    End Property
    Public Property Slot7 As Integer
        Get
            Return intSlot7
        End Get
        Set(value As Integer)
            intSlot7 = value
        End Set
    End Property
    Public Property Slot8 As Integer
        Get
            Return intSlot8
        End Get
        Set(value As Integer)
            intSlot8 = value
        End Set
    End Property
    Public Property Slot9 As Integer
        Get
            Return intSlot9
        End Get
        Set(value As Integer)
            intSlot9 = value
        End Set
    End Property
    Public Property Slot10 As Integer
        Get
            Return intSlot10
        End Get
        Set(value As Integer)
            intSlot10 = value
        End Set
    End Property

    Public Property Slot11 As Integer
        Get
            Return intSlot11
        End Get
        Set(value As Integer)
            ' Slot11 begins the third group. Grouping by five shows only in the source layout; the
            ' properties hold no row or column of their own.
            intSlot11 = value
        End Set
    End Property
    Public Property Slot12 As Integer
        Get
            Return intSlot12
        End Get
        Set(value As Integer)
            intSlot12 = value
        End Set
    End Property
    Public Property Slot13 As Integer
        Get
            Return intSlot13
        End Get
        Set(value As Integer)
            intSlot13 = value
        End Set
    End Property
    Public Property Slot14 As Integer
        Get
            Return intSlot14
        End Get
        Set(value As Integer)
            intSlot14 = value
        End Set
    End Property
    Public Property Slot15 As Integer
        Get
            Return intSlot15
        End Get
        Set(value As Integer)
            intSlot15 = value
        End Set
    End Property

    Public Property Slot16 As Integer
        Get
            Return intSlot16
        End Get
        Set(value As Integer)
            ' A caller that wants to keep a locked slot unchanged must test Lock16 before
            ' assigning here, since this setter writes whatever value it is given.
            intSlot16 = value
        End Set
    End Property
    Public Property Slot17 As Integer
        Get
            Return intSlot17
        End Get
        Set(value As Integer)
            intSlot17 = value
        End Set
    End Property
    Public Property Slot18 As Integer
        Get
            Return intSlot18
        End Get
        Set(value As Integer)
            intSlot18 = value
        End Set
    End Property
    Public Property Slot19 As Integer
        Get
            Return intSlot19
        End Get
        Set(value As Integer)
            intSlot19 = value
        End Set
    End Property
    Public Property Slot20 As Integer
        Get
            Return intSlot20
        End Get
        Set(value As Integer)
            intSlot20 = value
        End Set
    End Property

    Public Property Slot21 As Integer
        Get
            Return intSlot21
        End Get
        Set(value As Integer)
            ' Slots 21 to 25 are written the same way as the rest. A new slot past 25 would need
            ' its own field, property and matching lock added by hand.
            intSlot21 = value
        End Set
    End Property
    Public Property Slot22 As Integer
        Get
            Return intSlot22
        End Get
        Set(value As Integer)
            intSlot22 = value
        End Set
    End Property
    Public Property Slot23 As Integer
        Get
            Return intSlot23
        End Get
        Set(value As Integer)
            intSlot23 = value
        End Set
    End Property
    Public Property Slot24 As Integer
        Get
            Return intSlot24
        End Get
        Set(value As Integer)
            intSlot24 = value
        End Set
    End Property
    Public Property Slot25 As Integer
        Get
            Return intSlot25
        End Get
        Set(value As Integer)
            ' Slot25 is the last board property and pairs with Lock25 at the end of the file.
            intSlot25 = value
        End Set
    End Property

    'Lock Booleans
    Public Property Lock1 As Boolean
        Get
            ' Lock1 to Lock25 follow the same pairing. A Lock and its Slot are stored apart, so
            ' setting one never changes the other.
            Return bolLock1
        End Get
        Set(value As Boolean)
            ' Setting Lock1 changes only bolLock1. Slot1 keeps its Integer, and no other lock is
            ' touched.
            bolLock1 = value
        End Set
    End Property
    Public Property Lock2 As Boolean
        Get
            Return bolLock2
        End Get
        Set(value As Boolean)
            bolLock2 = value
        End Set
    End Property
    Public Property Lock3 As Boolean
        Get
            Return bolLock3
        End Get
        Set(value As Boolean)
            bolLock3 = value
        End Set
    End Property
    Public Property Lock4 As Boolean
        Get
            Return bolLock4
        End Get
        Set(value As Boolean)
            bolLock4 = value
        End Set
    End Property
    Public Property Lock5 As Boolean
        Get
            Return bolLock5
        End Get
        Set(value As Boolean)
            bolLock5 = value
        End Set
    End Property

    Public Property Lock6 As Boolean
        Get
            Return bolLock6
        End Get
        Set(value As Boolean)
            ' A lock set on one Storage object holds for every Storage object, because the field
            ' is Shared, not per instance.
            bolLock6 = value
        End Set
    End Property
    Public Property Lock7 As Boolean
        Get
            Return bolLock7
        End Get
        Set(value As Boolean)
            bolLock7 = value
        End Set
    End Property
    Public Property Lock8 As Boolean
        Get
            Return bolLock8
        End Get
        Set(value As Boolean)
            bolLock8 = value
        End Set
    End Property
    Public Property Lock9 As Boolean
        Get
            Return bolLock9
        End Get
        Set(value As Boolean)
            bolLock9 = value
        End Set
    End Property
    Public Property Lock10 As Boolean
        Get
            Return bolLock10
        End Get
        Set(value As Boolean)
            bolLock10 = value
        End Set
    End Property

    Public Property Lock11 As Boolean
        Get
            Return bolLock11
        End Get
        Set(value As Boolean)
            ' Lock11 accepts False as readily as True. Clearing a lock is a plain assignment with
            ' no extra steps or checks.
            bolLock11 = value
        End Set
    End Property
    Public Property Lock12 As Boolean
        Get
            Return bolLock12
        End Get
        Set(value As Boolean)
            bolLock12 = value
        End Set
    End Property
    Public Property Lock13 As Boolean
        Get
            Return bolLock13
        End Get
        Set(value As Boolean)
            bolLock13 = value
        End Set
    End Property
    Public Property Lock14 As Boolean
        Get
            Return bolLock14
        End Get
        Set(value As Boolean)
            bolLock14 = value
        End Set
    End Property
    Public Property Lock15 As Boolean
        Get
            Return bolLock15
        End Get
        Set(value As Boolean)
            bolLock15 = value
        End Set
    End Property

    Public Property Lock16 As Boolean
        Get
            Return bolLock16
        End Get
        Set(value As Boolean)
            ' Nothing here sets or clears all locks at once. Resetting the board means assigning
            ' False to each of the 25 lock properties or fields in turn.
            bolLock16 = value
        End Set
    End Property
    Public Property Lock17 As Boolean
        Get
            Return bolLock17
        End Get
        Set(value As Boolean)
            bolLock17 = value
        End Set
    End Property
    Public Property Lock18 As Boolean
        Get
            Return bolLock18
        End Get
        Set(value As Boolean)
            bolLock18 = value
        End Set
    End Property
    Public Property Lock19 As Boolean
        Get
            Return bolLock19
        End Get
        Set(value As Boolean)
            bolLock19 = value
        End Set
    End Property
    Public Property Lock20 As Boolean
        Get
            Return bolLock20
        End Get
        Set(value As Boolean)
            bolLock20 = value
        End Set
    End Property

    Public Property Lock21 As Boolean
        Get
            Return bolLock21
        End Get
        Set(value As Boolean)
            ' Lock21 opens the last group of five locks, lined up with slots 21 to 25 above.
            bolLock21 = value
        End Set
    End Property
    Public Property Lock22 As Boolean
        Get
            Return bolLock22
        End Get
        Set(value As Boolean)
            bolLock22 = value
        End Set
    End Property
    Public Property Lock23 As Boolean
        Get
            Return bolLock23
        End Get
        Set(value As Boolean)
            bolLock23 = value
        End Set
    End Property
    Public Property Lock24 As Boolean
        Get
            Return bolLock24
        End Get
        Set(value As Boolean)
            bolLock24 = value
        End Set
    End Property
    Public Property Lock25 As Boolean
        Get
            Return bolLock25
        End Get
        Set(value As Boolean)
            ' Lock25 is the last stored value in the class. Every value from the special flags
            ' through to this lock lives in a Shared field and starts at its type default.
            bolLock25 = value
        End Set
    End Property


End Class
