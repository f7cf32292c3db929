Option Explicit On
Option Strict On

Namespace Structures

    ''' <summary>
    ''' Represents a passive skill.
    ''' </summary>
    Public Structure PassiveSkill
        ''' <summary>
        ''' The skill's name.
        ''' </summary>
        Public Name As String

        ''' <summary>
        ''' The skill category. Use SetCategory to parse a string.
        ''' </summary>
        Public Category As PassiveSkillCategory

        ''' <summary>
        ''' The skill's rank, as it appears on the guide.
        ''' </summary>
        Public Rank As String

        ''' <summary>
        ''' The skill's description.
        ''' </summary>
        Public Description As String

        ''' <summary>
        ''' Sets the skill's category.
        ''' </summary>
        ''' <remarks>If the string is invalid, an exception is thrown.</remarks>
        Public Sub SetCategory(ByVal name As String)
            ' Matches the full category text case-insensitively, space included, so "Ailment
            ' Defense" works but "AilmentDefense" throws. An unknown name leaves Category
            ' unchanged. Because this is a structure method, calling it on a copy, such as one
            ' read from a list, changes only that copy.
            Dim category As String = name.ToUpper
            Select Case category
                Case "ELEMENTAL DEFENSE" : Me.Category = PassiveSkillCategory.ElementalDefense
                Case "AILMENT DEFENSE" : Me.Category = PassiveSkillCategory.AilmentDefense
                Case "BOOST" : Me.Category = PassiveSkillCategory.Boost
                Case "MISCELLANEOUS" : Me.Category = PassiveSkillCategory.Miscellaneous
                Case Else
                    Throw New Exception("Category of " & name & " not found!")
            End Select
        End Sub
    End Structure
End Namespace
