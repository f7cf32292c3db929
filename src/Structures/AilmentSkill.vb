Namespace Structures

    ''' <summary>
    ''' Represents an ailment skill.
    ''' </summary>
    Public Structure AilmentSkill
        ''' <summary>
        ''' The skill's name.
        ''' </summary>
        Public Name As String

        ''' <summary>
        ''' The skill's rank, as it appears in the guide.
        ''' </summary>
        Public Rank As String

        ''' <summary>
        ''' The SP cost to use the skill.
        ''' </summary>
        Public Cost As Integer

        ''' <summary>
        ''' The ailment the skill inflicts.
        ''' </summary>
        Public Ailment As Ailments

        ''' <summary>
        ''' The skill's target type.
        ''' </summary>
        Public Target As SkillTargetType

        ''' <summary>
        ''' The probability that the skill will inflict the ailment.
        ''' </summary>
        Public AilmentPercentage As Integer

        ''' <summary>
        ''' Sets the inflicted ailment.
        ''' </summary>
        ''' <param name="name">The ailment's name.</param>
        ''' <remarks>If the string is invalid, throws an exception.</remarks>
        Public Sub SetAilment(ByVal name As String)
            ' Uses the same codes as PhysicalSkill.SetAilment, matched case-insensitively, and "-"
            ' gives None. Unknown codes, including an empty string, throw and leave Ailment
            ' unchanged. Both tables must be edited together to accept the same codes.
            Dim ailment As String = name.ToUpper
            Select Case ailment
                Case "NRV" : Me.Ailment = Ailments.Enervation
                Case "EXH" : Me.Ailment = Ailments.Exhaustion
                Case "RG" : Me.Ailment = Ailments.Rage
                Case "CNF" : Me.Ailment = Ailments.Confusion
                Case "PSN" : Me.Ailment = Ailments.Poison
                Case "MUT" : Me.Ailment = Ailments.Silence
                Case "FE" : Me.Ailment = Ailments.Fear
                Case "KO" : Me.Ailment = Ailments.InstantDeath
                Case "-" : Me.Ailment = Ailments.None
                Case Else
                    Throw New Exception("Ailment " & name & " not found!")
            End Select
        End Sub
    End Structure
End Namespace
