Namespace Structures

    ''' <summary>
    ''' Represents a physical skill.
    ''' </summary>
    Public Structure PhysicalSkill
        ''' <summary>
        ''' The skill's name.
        ''' </summary>
        Public Name As String

        ''' <summary>
        ''' The skill's target type.
        ''' </summary>
        Public Target As SkillTargetType

        ''' <summary>
        ''' The skill's rank, as it appears in the guide.
        ''' </summary>
        Public Rank As String

        ''' <summary>
        ''' The SP cost to use the skill.
        ''' </summary>
        Public Cost As Integer

        ''' <summary>
        ''' The number of hits the skill has.
        ''' </summary>
        ''' <remarks>It is not an integer because many skills can potentially have more than one hit.</remarks>
        Public Hits As String

        ''' <summary>
        ''' The skill's offensive power.
        ''' </summary>
        Public Power As Integer

        ''' <summary>
        ''' The ailment the skill inflicts, if applicable.
        ''' </summary>
        Public Ailment As Ailments

        ''' <summary>
        ''' The skill's accuracy.
        ''' </summary>
        Public Accuracy As Integer

        ''' <summary>
        ''' The probability that the skill will inflict an ailment.
        ''' </summary>
        Public AilmentPercentage As Integer

        ''' <summary>
        ''' The probability that the skill will deal critical damage.
        ''' </summary>
        Public Critical As Integer

        ''' <summary>
        ''' The Persona's hit chance when it inflicts an ailment.
        ''' </summary>
        Public Stun As Integer

        ''' <summary>
        ''' Sets the inflicted ailment.
        ''' </summary>
        ''' <param name="name">The ailment's name.</param>
        ''' <remarks>If the string is invalid, throws an exception.</remarks>
        Public Sub SetAilment(ByVal name As String)
            ' Takes the guide's short ailment codes, matched case-insensitively, and "-" means the
            ' skill inflicts nothing. Any other text, including an empty string, throws and leaves
            ' Ailment unchanged. The same table is in AilmentSkill.SetAilment, so a code added to
            ' one is not accepted by the other. Since this is a structure, call it on a variable
            ' and not on a copy taken from a list.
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
