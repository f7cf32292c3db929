' Holds a skill table deserialized from one XML file into eight typed collections and answers
' searches over it. Skills travel as Object, and each method that inspects one dispatches on its
' runtime type through the same eight-way TypeOf chain, raising an exception for anything else.
' Filtering works on two levels, a main type (SkillSearchType) and a sub type
' (SkillSearchSubType). GetSkills returns the matching objects, GetSkillNames reduces them to a
' sorted name list, and the two Matches functions test a single skill against the same two levels.
' FindSkillByName is the reverse path, from a display name back to the object and its type.
Imports System.Xml.Serialization

Namespace Structures
Public Class Skills
    Private m_db As SkillsDB
    ''' <summary>
    ''' Reads the whole table at once. A missing file, or XML that does not fit SkillsDB, throws out
    ''' of the constructor.
    ''' </summary>
    Private Sub LoadDatabase(ByVal filename As String)
        Using f As System.IO.Stream = System.IO.File.OpenRead(filename)
            Dim serializer As New XmlSerializer(GetType(SkillsDB))
            m_db = serializer.Deserialize(f)
        End Using
    End Sub

    Public Sub New(ByVal filename As String)
        LoadDatabase(filename)
    End Sub

    ''' <summary>
    ''' Reads Name through the object's concrete type. Anything other than the eight skill types
    ''' lands in the final branch. A Nothing argument reaches that branch too and fails when GetType
    ''' is called on it.
    ''' </summary>
    Public Function GetSkillName(ByVal skillObject As Object) As String
        If TypeOf skillObject Is RecoverySkill Then
            Dim s As RecoverySkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is SupportSkill Then
            Dim s As SupportSkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is PhysicalSkill Then
            Dim s As PhysicalSkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is PassiveSkill Then
            Dim s As PassiveSkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is LightDarkSkill Then
            Dim s As LightDarkSkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is ElementalSkill Then
            Dim s As ElementalSkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is AlmightySkill Then
            Dim s As AlmightySkill = skillObject
            Return s.Name
        ElseIf TypeOf skillObject Is AilmentSkill Then
            Dim s As AilmentSkill = skillObject
            Return s.Name
        Else
            Throw New Exception("GetSkillName: Unhandled skillObject type (" & skillObject.GetType.ToString & ")")
        End If
    End Function

    ''' <summary>
    ''' Tests one skill against a sub type, and All accepts anything. Recovery and support skills
    ''' match only their own sub type. Physical, passive, light/dark and elemental skills match by
    ''' name, comparing their Target or Category enum member name with the sub type's member name
    ''' regardless of case. For example, an elemental skill in category Fire gives "FIRE" = "FIRE"
    ''' for SkillSearchSubType.Fire. Almighty and ailment skills accept every sub type.
    ''' </summary>
    Public Function SkillMatchesSubSearchType(ByRef skillObject As Object, ByVal subSearchType As SkillSearchSubType) As Boolean
        If subSearchType = SkillSearchSubType.All Then Return True

        If TypeOf skillObject Is RecoverySkill Then
            Return subSearchType = SkillSearchSubType.Recovery
        ElseIf TypeOf skillObject Is SupportSkill Then
            Return subSearchType = SkillSearchSubType.Support
        ElseIf TypeOf skillObject Is PhysicalSkill Then
            Dim s As PhysicalSkill = skillObject
            ' Matching by name means SkillSearchSubType needs a member spelled like each target or
            ' category member. A member with no counterpart simply never matches.
            Return s.Target.ToString.ToUpper = subSearchType.ToString.ToUpper
        ElseIf TypeOf skillObject Is PassiveSkill Then
            Dim s As PassiveSkill = skillObject
            Return s.Category.ToString.ToUpper = subSearchType.ToString.ToUpper
        ElseIf TypeOf skillObject Is LightDarkSkill Then
            Dim s As LightDarkSkill = skillObject
            Return s.Category.ToString.ToUpper = subSearchType.ToString.ToUpper
        ElseIf TypeOf skillObject Is ElementalSkill Then
            Dim s As ElementalSkill = skillObject
            Return s.Category.ToString.ToUpper = subSearchType.ToString.ToUpper
        ElseIf TypeOf skillObject Is AlmightySkill Then
            ' These two types get no sub type check, in line with GetSkills, which ignores the sub
            ' type for them.
            Return True
        ElseIf TypeOf skillObject Is AilmentSkill Then
            Return True
        Else
            Throw New Exception("SkillMatchesSubSearchType: Unhandled skillObject type (" & skillObject.GetType.ToString & ")")
        End If
    End Function

    ''' <summary>
    ''' Maps each concrete type to its main search type. Recovery and support share RecoverySupport,
    ''' so either kind of object returns True for it.
    ''' </summary>
    Public Function SkillMatchesSearchType(ByRef skillObject As Object, ByVal searchType As SkillSearchType) As Boolean
        If searchType = SkillSearchType.All Then Return True ' Always matches when searching by "all"
        If TypeOf skillObject Is RecoverySkill Then
            Return searchType = SkillSearchType.RecoverySupport
        ElseIf TypeOf skillObject Is SupportSkill Then
            Return searchType = SkillSearchType.RecoverySupport
        ElseIf TypeOf skillObject Is PhysicalSkill Then
            Return searchType = SkillSearchType.Physical
        ElseIf TypeOf skillObject Is PassiveSkill Then
            Return searchType = SkillSearchType.Passive
        ElseIf TypeOf skillObject Is LightDarkSkill Then
            Return searchType = SkillSearchType.LightDark
        ElseIf TypeOf skillObject Is ElementalSkill Then
            Return searchType = SkillSearchType.Elemental
        ElseIf TypeOf skillObject Is AlmightySkill Then
            Return searchType = SkillSearchType.Almighty
        ElseIf TypeOf skillObject Is AilmentSkill Then
            Return searchType = SkillSearchType.Ailment
        Else
            Throw New Exception("SkillMatchesSearchType: Unhandled skillObject type (" & skillObject.GetType.ToString & ")")
        End If
    End Function

    ''' <summary>
    ''' Looks up a skill by name regardless of case. It searches the collections in a fixed order
    ''' (recovery, support, physical, passive, light/dark, elemental, almighty, ailment) and returns
    ''' the first hit, so a name present in two collections resolves to the earlier one. outputType
    ''' is written only on success and receives the runtime type of the found object. When nothing
    ''' matches, an exception is raised and outputType keeps its prior value.
    ''' </summary>
    Public Function FindSkillByName(ByVal name As String, ByRef outputType As Type) As Object
        For Each s As RecoverySkill In m_db.Recovery
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As SupportSkill In m_db.Support
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As PhysicalSkill In m_db.Physical
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As PassiveSkill In m_db.Passive
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As LightDarkSkill In m_db.LightDark
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As ElementalSkill In m_db.Elemental
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As AlmightySkill In m_db.Almighty
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next
        For Each s As AilmentSkill In m_db.Ailment
            If s.Name.ToUpper = name.ToUpper Then
                outputType = s.GetType
                Return s
            End If
        Next

        Throw New Exception("Skills.FindSkillByName:  Cannot find skill (" & name & ")")
    End Function

    ''' <summary>
    ''' Applies the same filter as GetSkills, keeps only the names, and sorts them with the default
    ''' string comparer, so the list order does not depend on table or collection order.
    ''' </summary>
    Public Function GetSkillNames(ByVal type As SkillSearchType, ByVal subType As SkillSearchSubType) As List(Of String)
        Dim skills As List(Of Object) = GetSkills(type, subType)
        Dim ret As New List(Of String)
        For Each s As Object In skills
            If TypeOf s Is RecoverySkill Then
                ret.Add(DirectCast(s, RecoverySkill).Name)
            ElseIf TypeOf s Is SupportSkill Then
                ret.Add(DirectCast(s, SupportSkill).Name)
            ElseIf TypeOf s Is PhysicalSkill Then
                ret.Add(DirectCast(s, PhysicalSkill).Name)
            ElseIf TypeOf s Is PassiveSkill Then
                ret.Add(DirectCast(s, PassiveSkill).Name)
            ElseIf TypeOf s Is LightDarkSkill Then
                ret.Add(DirectCast(s, LightDarkSkill).Name)
            ElseIf TypeOf s Is ElementalSkill Then
                ret.Add(DirectCast(s, ElementalSkill).Name)
            ElseIf TypeOf s Is AlmightySkill Then
                ret.Add(DirectCast(s, AlmightySkill).Name)
            ElseIf TypeOf s Is AilmentSkill Then
                ret.Add(DirectCast(s, AilmentSkill).Name)
            End If
        Next
        ret.Sort()
        Return ret
    End Function

    ''' <summary>
    ''' Builds the list for a main type and sub type. A sub type that does not belong to the main
    ''' type, for example Fire with Physical, matches no branch and yields an empty list rather than
    ''' an error. Ailment, Almighty and All ignore the sub type entirely.
    ''' </summary>
    Public Function GetSkills(ByVal type As SkillSearchType, ByVal subType As SkillSearchSubType) As List(Of Object)
        Dim ret As New List(Of Object)
        Select Case type
            Case SkillSearchType.Physical
                For Each s As PhysicalSkill In m_db.Physical
                    ' Each branch pairs one sub type value with one target or category value. A
                    ' new category needs a branch here and a same-named sub type member for
                    ' SkillMatchesSubSearchType to agree.
                    If subType = SkillSearchSubType.All Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.SingleTarget And s.Target = SkillTargetType.SingleTarget Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.AllTarget And s.Target = SkillTargetType.AllTarget Then
                        ret.Add(s)
                    End If
                Next
            Case SkillSearchType.Elemental
                For Each s As ElementalSkill In m_db.Elemental
                    If subType = SkillSearchSubType.All Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Fire And s.Category = ElementalSkillCategory.Fire Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Ice And s.Category = ElementalSkillCategory.Ice Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Electricity And s.Category = ElementalSkillCategory.Electricity Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Wind And s.Category = ElementalSkillCategory.Wind Then
                        ret.Add(s)
                    End If
                Next
            Case SkillSearchType.LightDark
                For Each s As LightDarkSkill In m_db.LightDark
                    If subType = SkillSearchSubType.All Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Light And s.Category = LightDarkSkillCategory.Light Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Dark And s.Category = LightDarkSkillCategory.Dark Then
                        ret.Add(s)
                    End If
                Next
            ' Recovery and support come from two collections. With sub type All both are returned,
            ' recovery first, while Recovery or Support picks just one of them.
            Case SkillSearchType.RecoverySupport
                For Each s As RecoverySkill In m_db.Recovery
                    If subType = SkillSearchSubType.All Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Recovery Then
                        ret.Add(s)
                    End If
                Next
                For Each s As SupportSkill In m_db.Support
                    If subType = SkillSearchSubType.All Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Support Then
                        ret.Add(s)
                    End If
                Next
            Case SkillSearchType.Passive
                For Each s As PassiveSkill In m_db.Passive
                    If subType = SkillSearchSubType.All Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.ElementalDefense And s.Category = PassiveSkillCategory.ElementalDefense Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.AilmentDefense And s.Category = PassiveSkillCategory.AilmentDefense Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Boost And s.Category = PassiveSkillCategory.Boost Then
                        ret.Add(s)
                    ElseIf subType = SkillSearchSubType.Miscellaneous And s.Category = PassiveSkillCategory.Miscellaneous Then
                        ret.Add(s)
                    End If
                Next
            Case SkillSearchType.Ailment
                For Each s As AilmentSkill In m_db.Ailment
                    ret.Add(s)
                Next
            Case SkillSearchType.Almighty
                For Each s As AlmightySkill In m_db.Almighty
                    ret.Add(s)
                Next
            ' All concatenates every collection in a fixed order without sorting, so callers that
            ' want alphabetical order go through GetSkillNames.
            Case SkillSearchType.All
                For Each s As AilmentSkill In m_db.Ailment
                    ret.Add(s)
                Next
                For Each s As AlmightySkill In m_db.Almighty
                    ret.Add(s)
                Next
                For Each s As ElementalSkill In m_db.Elemental
                    ret.Add(s)
                Next
                For Each s As LightDarkSkill In m_db.LightDark
                    ret.Add(s)
                Next
                For Each s As PassiveSkill In m_db.Passive
                    ret.Add(s)
                Next
                For Each s As PhysicalSkill In m_db.Physical
                    ret.Add(s)
                Next
                For Each s As RecoverySkill In m_db.Recovery
                    ret.Add(s)
                Next
                For Each s As SupportSkill In m_db.Support
                    ret.Add(s)
                Next
        End Select

        Return ret
    End Function
End Class
End Namespace
