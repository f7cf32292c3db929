Namespace Structures

    ''' <summary>
    ''' Represents a support skill.
    ''' </summary>
    Public Structure SupportSkill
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
        ''' The skill's target type.
        ''' </summary>
        Public Target As SupportTargetType

        ''' <summary>
        ''' The skill's description.
        ''' </summary>
        Public Description As String

        ''' <summary>
        ''' Sets the skill's target. If the string is invalid, throws an exception.
        ''' </summary>
        ''' <param name="name">The target type string.</param>
        ''' <remarks>If the string is invalid, throws an exception.</remarks>
        Public Sub SetTarget(ByVal name As String)
            ' Guide target codes are matched case-insensitively, so "aa" works as well as "AA". An
            ' unknown code throws and leaves Target unchanged. Every value set here has a label in
            ' formRecoverySupportSkill.Fill, so a new target type needs a label there too.
            Select Case name.ToUpper
                Case "S" : Me.Target = SupportTargetType.Self
                Case "1A" : Me.Target = SupportTargetType.OneAlly
                Case "1E" : Me.Target = SupportTargetType.OneEnemy
                Case "AA" : Me.Target = SupportTargetType.AllAllies
                Case "AE" : Me.Target = SupportTargetType.AllEnemies
                Case "ALL" : Me.Target = SupportTargetType.Everybody
                Case Else
                    Throw New Exception("Support target type " & name & " not found!")
            End Select
        End Sub
    End Structure
End Namespace
