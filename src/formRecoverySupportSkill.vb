' Shows a support or recovery skill on this form's labels; both Fill overloads write the same five
' labels, so the most recent call decides what is displayed. Each overload turns the skill's
' target value into a readable phrase.
Option Explicit On
Option Strict On

Imports Combiner.Structures

Public Class formRecoverySupportSkill

    ''' <summary>
    ''' Fills the information pertaining to a SupportSkill structure.
    ''' </summary>
    ''' <param name="skill">The skill.</param>
    Public Sub Fill(ByVal skill As SupportSkill)
        Me.lblName.Text = skill.Name
        ' Rank is kept as the guide's text and only prefixed, so a rank of "B" shows as "Rank B".
        Me.lblRank.Text = "Rank " & skill.Rank
        Me.lblCost.Text = skill.Cost.ToString & " SP"
        Me.lblDescription.Text = skill.Description
        ' A target value with no matching case leaves lblTarget holding its earlier text, such as
        ' from a previous Fill.
        Select Case skill.Target
            Case SupportTargetType.AllAllies : Me.lblTarget.Text = "All Allies"
            Case SupportTargetType.AllEnemies : Me.lblTarget.Text = "All Enemies"
            Case SupportTargetType.Everybody : Me.lblTarget.Text = "Targets All Enemies And Allies"
            Case SupportTargetType.OneAlly : Me.lblTarget.Text = "One Ally"
            Case SupportTargetType.OneEnemy : Me.lblTarget.Text = "One Enemy"
            Case SupportTargetType.Self : Me.lblTarget.Text = "Self"
        End Select
    End Sub

    ''' <summary>
    ''' Fills the information pertaining to a RecoverySkill structure.
    ''' </summary>
    ''' <param name="skill">The skill.</param>
    Public Sub Fill(ByVal skill As RecoverySkill)
        Me.lblName.Text = skill.Name
        Me.lblRank.Text = "Rank " & skill.Rank
        Me.lblCost.Text = skill.Cost.ToString & " SP"
        Me.lblDescription.Text = skill.Description
        ' Recovery skills use SkillTargetType rather than SupportTargetType, so only these three
        ' phrases apply; unmatched values likewise keep the previous label text.
        Select Case skill.Target
            Case SkillTargetType.SingleTarget : Me.lblTarget.Text = "Single Target"
            Case SkillTargetType.AllTarget : Me.lblTarget.Text = "Targets All Enemies"
            Case SkillTargetType.Everybody : Me.lblTarget.Text = "Targets All Enemies And Allies"
        End Select
    End Sub

End Class
