Option Explicit On
Option Strict On

Namespace Structures

    ''' <summary>
    ''' Represents a Persona, with all its available stats.
    ''' </summary>
    Public Class Persona
        ''' <summary>
        ''' Holds one creature's guide data. m_skills starts as Nothing, so Skills must be assigned
        ''' before Skill1 to Skill8 are read. The two fusion lists start empty instead.
        ''' </summary>
        Private m_name As String
        Private m_level As Integer
        Private m_arcana As Arcana
        Private m_strength As Integer
        Private m_magic As Integer
        Private m_endurance As Integer
        Private m_agility As Integer
        Private m_luck As Integer
        Private m_physicalAffinity As AffinityType
        Private m_fireAffinity As AffinityType
        Private m_iceAffinity As AffinityType
        Private m_electricityAffinity As AffinityType
        Private m_windAffinity As AffinityType
        Private m_lightAffinity As AffinityType
        Private m_darkAffinity As AffinityType
        Private m_skills As List(Of PersonaSkill)
        Private m_inheritance As InheritanceType
        Private m_uniqueFusion As New List(Of String)
        Private m_specialFusion As New List(Of String)
        ''' <summary>
        ''' Written only by the SetRequiredMaxxedLink overloads; no property of this class exposes
        ''' it.
        ''' </summary>
        Private RequiredMaxxedLink As Arcana
        Private m_description As String

#Region "Public Properties"
        ''' <summary>
        ''' Persona's name.
        ''' </summary>
        Public Property Name() As String
            Get
                Return m_name
            End Get
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's level.
        ''' </summary>
        Public Property Level() As Integer
            Get
                Return m_level
            End Get
            Set(ByVal value As Integer)
                m_level = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's arcana.
        ''' </summary>
        Public Property Arcana() As Arcana
            Get
                Return m_arcana
            End Get
            Set(ByVal value As Arcana)
                m_arcana = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's strength.
        ''' </summary>
        Public Property Strength() As Integer
            Get
                Return m_strength
            End Get
            Set(ByVal value As Integer)
                m_strength = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's magic.
        ''' </summary>
        Public Property Magic() As Integer
            Get
                Return m_magic
            End Get
            Set(ByVal value As Integer)
                m_magic = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's endurance.
        ''' </summary>
        Public Property Endurance() As Integer
            Get
                Return m_endurance
            End Get
            Set(ByVal value As Integer)
                m_endurance = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's agility.
        ''' </summary>
        Public Property Agility() As Integer
            Get
                Return m_agility
            End Get
            Set(ByVal value As Integer)
                m_agility = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's luck.
        ''' </summary>
        Public Property Luck() As Integer
            Get
                Return m_luck
            End Get
            Set(ByVal value As Integer)
                m_luck = value
            End Set
        End Property

        ''' <summary>
        ''' The inheritance type of the Persona.
        ''' </summary>
        ''' <remarks>Use SetInheritance(string) to parse a string and convert it to an InheritanceType.</remarks>
        Public Property Inheritance() As InheritanceType
            Get
                Return m_inheritance
            End Get
            Set(ByVal value As InheritanceType)
                m_inheritance = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's description.
        ''' </summary>
        Public Property Description() As String
            Get
                Return m_description
            End Get
            Set(ByVal value As String)
                m_description = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's physical affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property PhysicalAffinity() As AffinityType
            Get
                Return m_physicalAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_physicalAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's fire affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property FireAffinity() As AffinityType
            Get
                Return m_fireAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_fireAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's ice affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property IceAffinity() As AffinityType
            Get
                Return m_iceAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_iceAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's electricity affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property ElectricityAffinity() As AffinityType
            Get
                Return m_electricityAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_electricityAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's wind affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property WindAffinity() As AffinityType
            Get
                Return m_windAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_windAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's light affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property LightAffinity() As AffinityType
            Get
                Return m_lightAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_lightAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's dark affinity.
        ''' </summary>
        ''' <remarks>Use SetAffinity(string,string) to parse a string and store it as an AffinityType.</remarks>
        Public Property DarkAffinity() As AffinityType
            Get
                Return m_darkAffinity
            End Get
            Set(ByVal value As AffinityType)
                m_darkAffinity = value
            End Set
        End Property

        ''' <summary>
        ''' Persona's first skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill1() As PersonaSkill
            Get
                ' Skill1 to Skill8 read Skills at position n minus 1, so Skill3 reads Skills(2).
                ' With fewer skills a new blank PersonaSkill is returned, and its ToString is an
                ' empty string. PersonaSkill is a structure, so the result is a copy and changing
                ' its fields does not change the list.
                If Me.Skills.Count >= 1 Then
                    Return Me.Skills(0)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's second skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill2() As PersonaSkill
            Get
                If Me.Skills.Count >= 2 Then
                    Return Me.Skills(1)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's third skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill3() As PersonaSkill
            Get
                If Me.Skills.Count >= 3 Then
                    Return Me.Skills(2)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's fourth skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill4() As PersonaSkill
            Get
                If Me.Skills.Count >= 4 Then
                    Return Me.Skills(3)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's fifth skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill5() As PersonaSkill
            Get
                If Me.Skills.Count >= 5 Then
                    Return Me.Skills(4)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's sixth skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill6() As PersonaSkill
            Get
                If Me.Skills.Count >= 6 Then
                    Return Me.Skills(5)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's seventh skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill7() As PersonaSkill
            Get
                If Me.Skills.Count >= 7 Then
                    Return Me.Skills(6)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's eighth skill. Returns a blank skill if unavailable.
        ''' </summary>
        Public ReadOnly Property Skill8() As PersonaSkill
            Get
                If Me.Skills.Count >= 8 Then
                    Return Me.Skills(7)
                Else : Return New PersonaSkill()
                End If
            End Get
        End Property

        ''' <summary>
        ''' Persona's skills.
        ''' </summary>
        Public Property Skills() As List(Of PersonaSkill)
            Get
                ' Returns the stored list itself, not a copy. Adding or removing through this
                ' property changes this Persona's skills and what Skill1 to Skill8 return.
                Return m_skills
            End Get
            Set(ByVal value As List(Of PersonaSkill))
                m_skills = value
            End Set
        End Property

        ''' <summary>
        ''' The special fusions the Persona can undergo.
        ''' </summary>
        Public Property SpecialFusion() As List(Of String)
            Get
                ' Returns the stored list, which starts empty rather than Nothing. Callers fill it
                ' in place.
                Return m_specialFusion
            End Get
            Set(ByVal value As List(Of String))
                m_specialFusion = value
            End Set
        End Property

        ''' <summary>
        ''' The unique fusions the Persona can undergo.
        ''' </summary>
        Public Property UniqueFusion() As List(Of String)
            Get
                ' Like SpecialFusion, this returns the stored list, which starts empty. Changes
                ' made through it are kept.
                Return m_uniqueFusion
            End Get
            Set(ByVal value As List(Of String))
                m_uniqueFusion = value
            End Set
        End Property
#End Region

#Region "Public Methods"
        ''' <summary>
        ''' Sets one of the Persona's affinity.
        ''' </summary>
        ''' <param name="name">The name of the affinity to be set.</param>
        ''' <param name="affinity">A string representing the affinity of the Persona.</param>
        Public Sub SetAffinity(ByVal name As String, ByVal affinity As String)
            ' first, sets the affinity to one
            Dim affinityType As AffinityType

            ' Codes are matched case-insensitively, so "rs" and "RS" both give Resist. Any other
            ' code, including an empty string, gives None without an error. A Nothing argument
            ' throws before anything is set.
            Select Case affinity.ToUpper
                Case "WK" : affinityType = AffinityType.Weak
                Case "RS" : affinityType = AffinityType.Resist
                Case "NU" : affinityType = AffinityType.Null
                Case "RF" : affinityType = AffinityType.Reflect
                Case "AB" : affinityType = AffinityType.Absorb
                Case Else : affinityType = AffinityType.None
            End Select

            ' ... then assigns it to the correct affinity type
            Select Case name.ToUpper
                Case "PHYSICAL" : Me.PhysicalAffinity = affinityType
                Case "FIRE" : Me.FireAffinity = affinityType
                Case "ICE" : Me.IceAffinity = affinityType
                Case "ELECTRICITY" : Me.ElectricityAffinity = affinityType
                Case "WIND" : Me.WindAffinity = affinityType
                Case "LIGHT" : Me.LightAffinity = affinityType
                Case "DARK" : Me.DarkAffinity = affinityType
                Case Else
                    Throw New Exception("AffinityType of " & name & " not found!")
            End Select
        End Sub

        ''' <summary>
        ''' Sets the Persona's inheritance type.
        ''' </summary>
        ''' <param name="inheritance">A string representing the Persona's inheritance.</param>
        ''' <remarks>If the input string is invalid, the method will throw a generic exception.</remarks>
        Public Sub SetInheritance(ByVal inheritance As String)
            ' Case-insensitive, and "ELEC" is accepted as a short form of ELECTRICITY. It writes
            ' the field directly, with the same effect as the Inheritance setter. An unknown
            ' string throws and leaves the previous inheritance in place.
            Select Case inheritance.ToUpper
                Case "PHYSICAL" : Me.m_inheritance = InheritanceType.Physical
                Case "ELECTRICITY", "ELEC" : Me.m_inheritance = InheritanceType.Electricity
                Case "AILMENT" : Me.m_inheritance = InheritanceType.Ailment
                Case "DARK" : Me.m_inheritance = InheritanceType.Dark
                Case "FIRE" : Me.m_inheritance = InheritanceType.Fire
                Case "ICE" : Me.m_inheritance = InheritanceType.Ice
                Case "RECOVERY" : Me.m_inheritance = InheritanceType.Recovery
                Case "SUPPORT" : Me.m_inheritance = InheritanceType.Support
                Case "WIND" : Me.m_inheritance = InheritanceType.Wind
                Case "LIGHT" : Me.m_inheritance = InheritanceType.Light
                Case "ALMIGHTY" : Me.m_inheritance = InheritanceType.Almighty
                Case "NONE" : Me.m_inheritance = InheritanceType.None
                Case Else
                    Throw New Exception("Inheritance type " & inheritance & " not found!")
            End Select
        End Sub

        ''' <summary>
        ''' Sets the required link for a special fusion.
        ''' </summary>
        ''' <param name="number">A number identifying the Arcana, in order of appearance on the card set.</param>
        Public Sub SetRequiredMaxxedLink(ByVal number As Integer)
            ' Numbers 0 to 21 follow card order, with 0 as Fool and 21 as World. Any other number
            ' is ignored silently and leaves RequiredMaxxedLink unchanged.
            Select Case number
                Case 0 : Me.RequiredMaxxedLink = Arcana.Fool
                Case 1 : Me.RequiredMaxxedLink = Arcana.Magician
                Case 2 : Me.RequiredMaxxedLink = Arcana.Priestess
                Case 3 : Me.RequiredMaxxedLink = Arcana.Empress
                Case 4 : Me.RequiredMaxxedLink = Arcana.Emperor
                Case 5 : Me.RequiredMaxxedLink = Arcana.Hierophant
                Case 6 : Me.RequiredMaxxedLink = Arcana.Lovers
                Case 7 : Me.RequiredMaxxedLink = Arcana.Chariot
                Case 8 : Me.RequiredMaxxedLink = Arcana.Justice
                Case 9 : Me.RequiredMaxxedLink = Arcana.Hermit
                Case 10 : Me.RequiredMaxxedLink = Arcana.Fortune
                Case 11 : Me.RequiredMaxxedLink = Arcana.Strength
                Case 12 : Me.RequiredMaxxedLink = Arcana.HangedMan
                Case 13 : Me.RequiredMaxxedLink = Arcana.Death
                Case 14 : Me.RequiredMaxxedLink = Arcana.Temperance
                Case 15 : Me.RequiredMaxxedLink = Arcana.Devil
                Case 16 : Me.RequiredMaxxedLink = Arcana.Tower
                Case 17 : Me.RequiredMaxxedLink = Arcana.Star
                Case 18 : Me.RequiredMaxxedLink = Arcana.Moon
                Case 19 : Me.RequiredMaxxedLink = Arcana.Sun
                Case 20 : Me.RequiredMaxxedLink = Arcana.Judgement
                Case 21 : Me.RequiredMaxxedLink = Arcana.World
            End Select
        End Sub

        ''' <summary>
        ''' Sets the required link for a special fusion.
        ''' </summary>
        ''' <param name="romanNumeral">A string containing the roman numeral representing the Arcana, as it appears on the card.</param>
        Public Sub SetRequiredMaxxedLink(ByVal romanNumeral As String)
            ' The numeral is turned into its number and passed to the Integer overload, so both
            ' overloads share one table. Zero is written as the digit "0" for Fool. Matching is
            ' case-insensitive, so "xiv" gives 14, Temperance. An unlisted string changes nothing
            ' and raises no error.
            Select Case romanNumeral.ToUpper
                Case "0" : Me.SetRequiredMaxxedLink(0)
                Case "I" : Me.SetRequiredMaxxedLink(1)
                Case "II" : Me.SetRequiredMaxxedLink(2)
                Case "III" : Me.SetRequiredMaxxedLink(3)
                Case "IV" : Me.SetRequiredMaxxedLink(4)
                Case "V" : Me.SetRequiredMaxxedLink(5)
                Case "VI" : Me.SetRequiredMaxxedLink(6)
                Case "VII" : Me.SetRequiredMaxxedLink(7)
                Case "VIII" : Me.SetRequiredMaxxedLink(8)
                Case "IX" : Me.SetRequiredMaxxedLink(9)
                Case "X" : Me.SetRequiredMaxxedLink(10)
                Case "XI" : Me.SetRequiredMaxxedLink(11)
                Case "XII" : Me.SetRequiredMaxxedLink(12)
                Case "XIII" : Me.SetRequiredMaxxedLink(13)
                Case "XIV" : Me.SetRequiredMaxxedLink(14)
                Case "XV" : Me.SetRequiredMaxxedLink(15)
                Case "XVI" : Me.SetRequiredMaxxedLink(16)
                Case "XVII" : Me.SetRequiredMaxxedLink(17)
                Case "XVIII" : Me.SetRequiredMaxxedLink(18)
                Case "XIX" : Me.SetRequiredMaxxedLink(19)
                Case "XX" : Me.SetRequiredMaxxedLink(20)
                Case "XXI" : Me.SetRequiredMaxxedLink(21)
            End Select
        End Sub

        ''' <summary>
        ''' Returns the Persona's name.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' List controls that display items through ToString show the Persona by name. Returns
            ' Nothing if Name was never set.
            Return Me.Name
        End Function
#End Region
    End Class

    ''' <summary>
    ''' A class for comparing Personas by level.
    ''' </summary>
    Public Class PersonaCompare
        Implements IComparer(Of Persona)

        ''' <summary>
        ''' Compares two Personas by level.
        ''' </summary>
        ''' <param name="x">The first Persona.</param>
        ''' <param name="y">The second Persona.</param>
        Public Function Compare(ByVal x As Persona, ByVal y As Persona) As Integer Implements IComparer(Of Persona).Compare
            ' Orders by ascending level. Equal levels return 0, and List.Sort is not stable, so
            ' Personas of the same level may come out in any order. Neither argument may be
            ' Nothing.
            If x.Level = y.Level Then
                Return 0
            ElseIf x.Level < y.Level Then
                Return -1
            Else : Return 1
            End If
        End Function
    End Class

    ''' <summary>
    ''' A class for comparing Personas by name.
    ''' </summary>
    Public Class PersonaCompareByName
        Implements IComparer(Of Persona)

        ''' <summary>
        ''' Compares two Personas by name.
        ''' </summary>
        ''' <param name="x">The first Persona.</param>
        ''' <param name="y">The second Persona.</param>
        Public Function Compare(ByVal x As Persona, ByVal y As Persona) As Integer Implements System.Collections.Generic.IComparer(Of Combiner.Structures.Persona).Compare
            ' The VB string operators follow the project's Option Compare setting. Under Binary
            ' the order is ordinal and case-sensitive, so "Zed" sorts before "alpha". A Nothing
            ' name compares equal to an empty one.
            If x.Name = y.Name Then
                Return 0
            ElseIf x.Name < y.Name Then
                Return -1
            Else : Return 1
            End If
        End Function
    End Class
End Namespace
