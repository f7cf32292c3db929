' Declares the enums and value-type records that hold the skill, persona and fusion tables and the
' fields of a persona filter. Container structures such as SkillsDB, PersonasDB and the two
' fusion-result tables each wrap one or more lists of records, so a whole table can be passed or
' assigned as one value. Every field is a Dim inside a Structure and is therefore public. In a
' default instance every list and string is Nothing, and every number and enum is zero.
Imports System.Xml.Serialization

Namespace Structures

#Region "Enums"
    ''' <summary>
    ''' Each enum numbers its members from 0 in declaration order. Reordering members changes the
    ''' numbers wherever values are stored or compared as integers.
    ''' </summary>
    Public Enum SkillTargetType
        SingleTarget
        AllTarget
        Everybody
    End Enum

    ''' <summary>
    ''' Everybody is 5 here but 2 in SkillTargetType, so converting between the two target enums has
    ''' to go by name, not by integer cast.
    ''' </summary>
    Public Enum SupportTargetType
        Self
        OneAlly
        OneEnemy
        AllAllies
        AllEnemies
        Everybody
    End Enum

    Public Enum LightDarkSkillCategory
        Light
        Dark
    End Enum

    Public Enum ElementalSkillCategory
        Fire
        Ice
        Electricity
        Wind
    End Enum

    Public Enum PassiveSkillCategory
        ElementalDefense
        AilmentDefense
        Boost
        Miscellaneous
    End Enum

    Public Enum SkillSearchType
        All
        Ailment
        Almighty
        Elemental
        LightDark
        Passive
        Physical
        RecoverySupport
    End Enum

    ''' <summary>
    ''' Values repeat names from the target and category enums, but their numbers differ. For
    ''' example, Fire is 0 in ElementalSkillCategory but 3 here, so mapping to a category must also
    ''' go by name.
    ''' </summary>
    Public Enum SkillSearchSubType
        All
        SingleTarget
        AllTarget
        Fire
        Ice
        Electricity
        Wind
        Light
        Dark
        Recovery
        Support
        ElementalDefense
        AilmentDefense
        Boost
        Miscellaneous
    End Enum

    ''' <summary>
    ''' None is the last member, with value 11. An unset InheritanceType therefore reads as Physical
    ''' (0), not None.
    ''' </summary>
    Public Enum InheritanceType
        Physical
        Electricity
        Ailment
        Dark
        Fire
        Ice
        Recovery
        Support
        Wind
        Light
        Almighty
        None
    End Enum
#End Region

#Region "Structures"
    ''' <summary>
    ''' Copying a SkillsDB copies only the eight list references, so both copies share and mutate
    ''' the same lists.
    ''' </summary>
    Public Structure SkillsDB
        Dim Recovery As List(Of RecoverySkill)
        Dim Support As List(Of SupportSkill)
        Dim Physical As List(Of PhysicalSkill)
        Dim Passive As List(Of PassiveSkill)
        Dim LightDark As List(Of LightDarkSkill)
        Dim Elemental As List(Of ElementalSkill)
        Dim Almighty As List(Of AlmightySkill)
        Dim Ailment As List(Of AilmentSkill)
    End Structure

    Public Structure RecoverySkill
        Dim Name As String
        Dim Rank As String
        Dim Cost As Integer
        Dim Target As SkillTargetType
        Dim Description As String
    End Structure

    Public Structure LightDarkSkill
        Dim Name As String
        Dim Category As LightDarkSkillCategory
        Dim Rank As String
        Dim Cost As Integer
        Dim Accuracy As Integer
        Dim Target As SkillTargetType
        Dim KOPercentage As Integer
    End Structure

    Public Structure ElementalSkill
        Dim Name As String
        Dim Category As ElementalSkillCategory
        Dim Rank As String
        Dim Cost As Integer
        Dim Power As Integer
        Dim Target As SkillTargetType
        Dim Accuracy As Integer
    End Structure

    Public Structure AlmightySkill
        Dim Name As String
        Dim Rank As String
        Dim Cost As Integer
        Dim Power As Integer
        Dim Target As SkillTargetType
        Dim DrainHP As Integer
        Dim DrainSP As Integer
        Dim Accuracy As Integer
        Dim AilmentChanceUp As Boolean
    End Structure

#Region "PersonaStructures"
    Public Structure PersonasDB
        Dim Personas As List(Of Persona)
    End Structure
#End Region


#Region "FusionStructures"
    Public Structure FusionResultsDB
        Dim FusionResults As List(Of FusionResult)
    End Structure

    ''' <summary>
    ''' It has the same shape as FusionResultsDB. As a distinct type, it cannot be assigned to or
    ''' from the regular fusion table.
    ''' </summary>
    Public Structure TriangleFusionResultsDB
        Dim FusionResults As List(Of FusionResult)
    End Structure

    Public Structure FusionResult
        Dim Arcana1 As Arcana
        Dim Arcana2 As Arcana
        Dim Result As Arcana
    End Structure
#End Region

    ''' <summary>
    ''' In a fresh filter every skill type and subtype is All (0), every skill name is Nothing, and
    ''' the level range and stats are all 0.
    ''' </summary>
    Public Structure PersonaFilter
        Dim Name As String
        Dim MinLevel As Integer
        Dim MaxLevel As Integer

        Dim Arcana As Arcana

        Dim Strength As Integer
        Dim Magic As Integer
        Dim Endurance As Integer
        Dim Agility As Integer
        Dim Luck As Integer

        ''' <summary>
        ''' Each of the seven elements has a Check flag, an AnyPositive flag and an AffinityType,
        ''' all declared in the same element order.
        ''' </summary>
        Dim CheckPhysical As Boolean
        Dim CheckFire As Boolean
        Dim CheckIce As Boolean
        Dim CheckElectricity As Boolean
        Dim CheckWind As Boolean
        Dim CheckLight As Boolean
        Dim CheckDark As Boolean

        Dim PhysicalAnyPositive As Boolean
        Dim FireAnyPositive As Boolean
        Dim IceAnyPositive As Boolean
        Dim ElectricityAnyPositive As Boolean
        Dim WindAnyPositive As Boolean
        Dim LightAnyPositive As Boolean
        Dim DarkAnyPositive As Boolean

        Dim Physical As AffinityType
        Dim Fire As AffinityType
        Dim Ice As AffinityType
        Dim Electricity As AffinityType
        Dim Wind As AffinityType
        Dim Light As AffinityType
        Dim Dark As AffinityType

        ''' <summary>
        ''' The eight skill criteria are fixed numbered triplets rather than a collection, so
        ''' supporting another slot means adding three more fields.
        ''' </summary>
        Dim SkillType1 As SkillSearchType
        Dim SkillSubType1 As SkillSearchSubType
        Dim SkillName1 As String

        Dim SkillType2 As SkillSearchType
        Dim SkillSubType2 As SkillSearchSubType
        Dim SkillName2 As String

        Dim SkillType3 As SkillSearchType
        Dim SkillSubType3 As SkillSearchSubType
        Dim SkillName3 As String

        Dim SkillType4 As SkillSearchType
        Dim SkillSubType4 As SkillSearchSubType
        Dim SkillName4 As String

        Dim SkillType5 As SkillSearchType
        Dim SkillSubType5 As SkillSearchSubType
        Dim SkillName5 As String

        Dim SkillType6 As SkillSearchType
        Dim SkillSubType6 As SkillSearchSubType
        Dim SkillName6 As String

        Dim SkillType7 As SkillSearchType
        Dim SkillSubType7 As SkillSearchSubType
        Dim SkillName7 As String

        Dim SkillType8 As SkillSearchType
        Dim SkillSubType8 As SkillSearchSubType
        Dim SkillName8 As String
    End Structure
#End Region

End Namespace
