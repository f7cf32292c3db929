' Loads a persona database from an XML file once and answers lookup queries over it for fusion and
' search code. The constructor deserializes the file into m_db, and the lookup methods then scan
' m_db.Personas in order, so database order settles ties. The fusion helpers pick a persona of one
' arcana nearest to a level bound, or the persona whose special or unique recipe names the given
' ingredients. FindPersonas applies a PersonaFilter field by field, and its skill checks go
' through the shared frmMain.Skills object as well as m_db.
Imports System.Xml.Serialization

Namespace Structures
Public Class Personas

    Public ReadOnly Property Database() As PersonasDB
        Get
            Return m_db
        End Get
    End Property

    ''' <summary>
    ''' Set only by LoadDatabase, which runs from the constructor; every lookup reads it.
    ''' </summary>
    Private m_db As PersonasDB
    Private Sub LoadDatabase(ByVal filename As String)

        ' Using closes the stream even if deserialization throws. File or XML errors propagate out
        ' of New, so a Personas object never exists without its database.
        Using fs As System.IO.Stream = System.IO.File.OpenRead(filename)
            Dim serializer As New XmlSerializer(GetType(PersonasDB))

            m_db = DirectCast(serializer.Deserialize(fs), PersonasDB)
        End Using

    End Sub

    Public Sub New(ByVal filename As String)

        Call LoadDatabase(filename)

    End Sub

    ''' <summary>
    ''' Builds a new list in database order, empty when no persona has that arcana.
    ''' </summary>
    Public Function GetAllPersonasByArcana(ByVal a As Arcana) As List(Of Persona)
        Dim lst As New List(Of Persona)
        For Each p As Persona In m_db.Personas
            If p.Arcana = a Then lst.Add(p)
        Next
        Return lst
    End Function

    Public Function GetAllPersonas() As List(Of Persona)
        Return m_db.Personas
    End Function

    Public Function GetPersonaByName(name as String) As Persona
        For Each p As Persona In m_db.Personas
            ' Upper-casing both sides makes this an exact match that ignores case; the first match
            ' wins, and Nothing is returned when no name matches.
            If p.Name.ToUpper = name.ToUpper Then Return p
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the persona of p1's arcana with the smallest level strictly above p1's, or Nothing
    ''' if none. For example, if p1 is level 12 and the candidates are 15, 14 and 30, the result is
    ''' the level-14 persona.
    ''' </summary>
    Public Function GetNextPersonaInArcana(ByRef p1 As Persona) As Persona

        Dim minP As Persona = Nothing

        For Each p As Persona In m_db.Personas
            If p.Arcana = p1.Arcana And p.Level > p1.Level Then
                ' The first candidate seeds minP, and Continue For skips comparing it with itself.
                If minP Is Nothing Then minP = p : Continue For
                ' The strict < keeps the earliest persona among those with equal levels.
                If p.Level - p1.Level < minP.Level - p1.Level Then minP = p
            End If
        Next
        Return minP
    End Function

    ''' <summary>
    ''' Like GetNextPersonaInArcana, but a level equal to minLevel qualifies, and Nothing is
    ''' returned instead of an exception. With minLevel 20 and levels 22 and 20, the level-20
    ''' persona is returned.
    ''' </summary>
    Public Function GetPersonaByArcanaAndMinLevel(ByVal arcana As Arcana, ByVal minLevel As Integer) As Persona

        Dim minP As Persona = Nothing
        For Each p As Persona In m_db.Personas
            If p.Arcana = arcana And p.Level >= minLevel Then
                If minP Is Nothing Then minP = p : Continue For
                If p.Level - minLevel < minP.Level - minLevel Then minP = p
            End If
        Next
        Return minP
    End Function

    ''' <summary>
    ''' Returns the highest-level persona of p1's arcana at or below maxLevel. It excludes p1's and
    ''' p2's names and any persona with a special or unique recipe. With levels 10, 20 and 30 and
    ''' maxLevel 25, the result is 20; if p1 is that level-20 persona, the result is 10.
    ''' </summary>
    Public Function GetPersonaBySameArcanaAndMaxLevel(ByRef p1 As Persona, ByRef p2 As Persona, ByVal maxLevel As Integer) As Persona
        Dim minP As Persona = Nothing
        For Each p As Persona In m_db.Personas
            If p.Arcana = p1.Arcana And p.Level <= maxLevel And p.Name <> p1.Name And p.Name <> p2.Name _
                And p.SpecialFusion.Count = 0 And p.UniqueFusion.Count = 0 Then
                ' Despite its name, minP tracks the maximum here. Seeding it with the first
                ' candidate makes the next comparison a no-op, and the strict > keeps the earliest
                ' of equal levels.
                If minP Is Nothing Then minP = p
                If p.Level > minP.Level Then minP = p
            End If
        Next
        ' Callers must catch NoPersonaFoundException; this lookup does not return Nothing.
        If minP Is Nothing Then Throw New NoPersonaFoundException("GetPersonaBySameArcanaAndMaxLevel: No candidates found.")
        Return minP
    End Function

    ''' <summary>
    ''' Thrown only by the two GetPersonaBySameArcana methods when no candidate passes their
    ''' filters.
    ''' </summary>
    Public Class NoPersonaFoundException : Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>
    ''' Returns the lowest level strictly above minLevel, leaving out the three named personas and
    ''' any with a recipe.
    ''' </summary>
    Public Function GetPersonaBySameArcanaAndMinLevel(ByRef p1 As Persona, ByRef p2 As Persona, ByRef p3 As Persona, ByVal minLevel As Integer) As Persona
        Dim minP As Persona = Nothing
        For Each p As Persona In m_db.Personas
            ' The level test is strict (minLevel itself is excluded), and p3's name is excluded as
            ' well as p1's and p2's.
            If p.Arcana = p1.Arcana And p.Level > minLevel And p.Name <> p1.Name And p.Name <> p2.Name And p.Name <> p3.Name _
                And p.SpecialFusion.Count = 0 And p.UniqueFusion.Count = 0 Then
                If minP Is Nothing Then minP = p
                ' The strict < keeps the earliest persona among equal lowest levels.
                If p.Level < minP.Level Then minP = p
            End If
        Next
        If minP Is Nothing Then Throw New NoPersonaFoundException("GetPersonaBySameArcanaAndMinLevel: No candidates found.")
        Return minP
    End Function

    ''' <summary>
    ''' Matches a SpecialFusion list of exactly three entries that contains all three names in any
    ''' order. IndexOf compares names exactly, so case matters, and UniqueFusion is not consulted.
    ''' </summary>
    Public Function GetSpecialFusion(ByRef p1 As Persona, ByRef p2 As Persona, ByRef p3 As Persona) As Persona
        For Each p As Persona In m_db.Personas
            If p.SpecialFusion.Count = 3 AndAlso _
                p.SpecialFusion.IndexOf(p1.Name) <> -1 And p.SpecialFusion.IndexOf(p2.Name) <> -1 And p.SpecialFusion.IndexOf(p3.Name) <> -1 Then
                Return p
            End If
        Next
        Return Nothing
    End Function

    Public Function GetSpecialFusion(ByRef p1 As Persona, ByRef p2 As Persona) As Persona
        For Each p As Persona In m_db.Personas
            ' SpecialFusion is checked first; UniqueFusion is considered only when SpecialFusion
            ' does not have exactly two entries.
            If p.SpecialFusion.Count = 2 Then
                If p.SpecialFusion.IndexOf(p1.Name) <> -1 And p.SpecialFusion.IndexOf(p2.Name) <> -1 Then
                    Return p
                End If
            ElseIf p.UniqueFusion.Count = 2 Then
                If p.UniqueFusion.IndexOf(p1.Name) <> -1 And p.UniqueFusion.IndexOf(p2.Name) <> -1 Then
                    Return p
                End If
            End If
        Next
        Return Nothing
    End Function

    Public Function FindPersonas(ByVal filter As PersonaFilter) As List(Of Persona)
        Dim lst As New List(Of Persona)

        For Each p As Persona In m_db.Personas
            ' The name filter is a case-insensitive substring test, and an empty name disables it.
            If filter.Name <> "" AndAlso p.Name.ToUpper.IndexOf(filter.Name.ToUpper) = -1 Then Continue For
            ' The value -1 disables each numeric test. The level bounds are inclusive, and each
            ' stat value is a minimum.
            If filter.MinLevel <> -1 And p.Level < filter.MinLevel Then Continue For
            If filter.MaxLevel <> -1 And p.Level > filter.MaxLevel Then Continue For
            If filter.Strength <> -1 And p.Strength < filter.Strength Then Continue For
            If filter.Magic <> -1 And p.Magic < filter.Magic Then Continue For
            If filter.Endurance <> -1 And p.Endurance < filter.Endurance Then Continue For
            If filter.Agility <> -1 And p.Agility < filter.Agility Then Continue For
            If filter.Luck <> -1 And p.Luck < filter.Luck Then Continue For
            ' Arcana.None means that any arcana is accepted.
            If filter.Arcana <> Arcana.None And p.Arcana <> filter.Arcana Then Continue For

            ' affinities
            If filter.CheckPhysical Then
                ' In AnyPositive mode, only None and Weak are rejected, so every other affinity
                ' value passes. Otherwise the persona's affinity must equal the chosen value
                ' exactly. The same pattern repeats for each element below.
                If filter.PhysicalAnyPositive And (p.PhysicalAffinity = AffinityType.None Or p.PhysicalAffinity = AffinityType.Weak) Then Continue For
                If Not filter.PhysicalAnyPositive And filter.Physical <> p.PhysicalAffinity Then Continue For
            End If
            If filter.CheckFire Then
                If filter.FireAnyPositive And (p.FireAffinity = AffinityType.None Or p.FireAffinity = AffinityType.Weak) Then Continue For
                If Not filter.FireAnyPositive And filter.Fire <> p.FireAffinity Then Continue For
            End If
            If filter.CheckIce Then
                If filter.IceAnyPositive And (p.IceAffinity = AffinityType.None Or p.IceAffinity = AffinityType.Weak) Then Continue For
                If Not filter.IceAnyPositive And filter.Ice <> p.IceAffinity Then Continue For
            End If
            If filter.CheckElectricity Then
                If filter.ElectricityAnyPositive And (p.ElectricityAffinity = AffinityType.None Or p.ElectricityAffinity = AffinityType.Weak) Then Continue For
                If Not filter.ElectricityAnyPositive And filter.Electricity <> p.ElectricityAffinity Then Continue For
            End If
            If filter.CheckWind Then
                If filter.WindAnyPositive And (p.WindAffinity = AffinityType.None Or p.WindAffinity = AffinityType.Weak) Then Continue For
                If Not filter.WindAnyPositive And filter.Wind <> p.WindAffinity Then Continue For
            End If
            If filter.CheckLight Then
                If filter.LightAnyPositive And (p.LightAffinity = AffinityType.None Or p.LightAffinity = AffinityType.Weak) Then Continue For
                If Not filter.LightAnyPositive And filter.Light <> p.LightAffinity Then Continue For
            End If
            If filter.CheckDark Then
                If filter.DarkAnyPositive And (p.DarkAffinity = AffinityType.None Or p.DarkAffinity = AffinityType.Weak) Then Continue For
                If Not filter.DarkAnyPositive And filter.Dark <> p.DarkAffinity Then Continue For
            End If

            ' skills
            Dim find1 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType1, filter.SkillSubType1, filter.SkillName1)
            ' Each of the eight skill slots in the filter is checked against all eight of the
            ' persona's skills.
            Dim find2 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType2, filter.SkillSubType2, filter.SkillName2)
            Dim find3 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType3, filter.SkillSubType3, filter.SkillName3)
            Dim find4 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType4, filter.SkillSubType4, filter.SkillName4)
            Dim find5 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType5, filter.SkillSubType5, filter.SkillName5)
            Dim find6 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType6, filter.SkillSubType6, filter.SkillName6)
            Dim find7 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType7, filter.SkillSubType7, filter.SkillName7)
            Dim find8 As Boolean = PersonaFilterSkillCheck(p, filter.SkillType8, filter.SkillSubType8, filter.SkillName8)

            ' A persona is kept only if every slot matches. A slot of type All with an empty name
            ' matches any persona that has at least one non-empty skill name.
            If find1 = False Or find2 = False Or find3 = False Or find4 = False Or find5 = False Or find6 = False Or find7 = False Or find8 = False Then Continue For

            lst.Add(p)
        Next
        ' Sorting with PersonaCompare happens once, after all filtering, so the result order is
        ' independent of database order.
        lst.Sort(New PersonaCompare)
        Return lst
    End Function

    ''' <summary>
    ''' Returns True as soon as one persona has a non-empty special or unique recipe list; an empty
    ''' list gives False.
    ''' </summary>
    Public Function ListContainsSpecialFusions(ByVal lst As List(Of Persona)) As Boolean
        For Each p As Persona In lst
            If p.SpecialFusion.Count <> 0 Or p.UniqueFusion.Count <> 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Each name is looked up with GetPersonaByName, which returns Nothing for a name not in the
    ''' database; such a name is skipped.
    ''' </summary>
    Public Function ListContainsSpecialFusions(ByVal lst As List(Of String)) As Boolean
        For Each str As String In lst
            Dim p As Persona = GetPersonaByName(str)
            If p IsNot Nothing AndAlso (p.SpecialFusion.Count <> 0 Or p.UniqueFusion.Count <> 0) Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Returns True on the first of the persona's eight skills that matches, and False only if none
    ''' do.
    ''' </summary>
    Private Function PersonaFilterSkillCheck(ByRef p As Persona, ByVal type As SkillSearchType, ByVal subType As SkillSearchSubType, ByVal name As String) As Boolean
        If SkillSearchMatchesSkill(p.Skill1.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill2.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill3.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill4.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill5.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill6.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill7.Name, type, subType, name) Then Return True
        If SkillSearchMatchesSkill(p.Skill8.Name, type, subType, name) Then Return True

        Return False
    End Function

    Private Function SkillSearchMatchesSkill(ByVal personaSkillName As String, ByVal type As SkillSearchType, ByVal subType As SkillSearchSubType, ByVal name As String) As Boolean
        Dim t As Type = Nothing
        Dim s As Object = Nothing

        ' In VB, comparing a String with Nothing is also True for "", so empty skill slots never
        ' match.
        If personaSkillName = Nothing Then Return False

        ' find skill
        s = frmMain.Skills.FindSkillByName(personaSkillName, t)

        ' check name
        If name = "" And type = SkillSearchType.All Then Return True
        ' Type All skips both the type and the subtype checks, so subType is ignored. The name
        ' must equal the skill's full name, ignoring case, unlike the substring test used for
        ' persona names.
        If name <> "" And type = SkillSearchType.All Then Return (name.ToUpper = frmMain.Skills.GetSkillName(s).ToUpper)

        ' check if skill matches search type 
        If Not frmMain.Skills.SkillMatchesSearchType(s, type) Then Return False

        ' check if skill matches search sub type 
        If Not frmMain.Skills.SkillMatchesSubSearchType(s, subType) Then Return False

        ' check name
        If name = "" Then Return True
        ' Reached only after the type and subtype checks pass. An empty name accepts the skill;
        ' otherwise the match is exact and ignores case.
        Return (name.ToUpper = frmMain.Skills.GetSkillName(s).ToUpper)

    End Function

End Class
End Namespace
