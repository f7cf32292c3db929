Option Explicit On
Option Strict On

Namespace Structures

    ''' <summary>
    ''' Represents a Persona's skill.
    ''' </summary>
    Public Structure PersonaSkill
        ''' <summary>
        ''' The skill's name.
        ''' </summary>
        Public Name As String

        ''' <summary>
        ''' The level the Persona obtains the skill at. If it is 0, the Persona obtains the skill by inheritance.
        ''' </summary>
        Public LevelObtained As Integer

        ''' <summary>
        ''' Creates a new instance of a PersonaSkill.
        ''' </summary>
        ''' <param name="name">The skill's name.</param>
        ''' <param name="levelObtained">The level the Persona obtains the skill at. If it is "--", the Persona obtains the skill by inheritance.</param>
        Public Sub New(ByVal name As String, ByVal levelObtained As String)
            Me.Name = name
            ' "--" marks a skill gained by inheritance and is stored as 0. Any other text goes
            ' through CInt, which throws on non-numeric input such as an empty string.
            If levelObtained = "--" Then
                Me.LevelObtained = 0
            Else : Me.LevelObtained = CInt(levelObtained)
            End If
        End Sub

        ''' <summary>
        ''' Returns a string containing the skill's name and the level the Persona obtains it at.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' Blank and Nothing names both give "", so empty slots from Skill1 to Skill8 print
            ' nothing. Otherwise a skill "Agi" learned at level 3 gives "Agi (3)", and an
            ' inherited one gives "Agi (0)".
            If Me.Name = "" Or Me.Name Is Nothing Then
                Return ""
            Else : Return Me.Name & " (" & Me.LevelObtained & ")"
            End If
        End Function

        ''' <summary>
        ''' Returns a blank skill.
        ''' </summary>
        Public Shared Function Empty() As PersonaSkill
            ' Same as the default structure value: Name is Nothing and LevelObtained is 0.
            Return New PersonaSkill
        End Function
    End Structure
End Namespace
