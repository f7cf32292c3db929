''' <summary>
''' Copies an ailment skill's fields into this form's labels, turning its rank, SP cost, ailment
''' with percentage and target type into display text.
''' </summary>
Public Class formAilmentSkill

  Public Sub Fill(ByVal skill As Structures.AilmentSkill)
    lblName.Text = skill.Name
    lblRank.Text = "Rank " & skill.Rank
    lblCost.Text = skill.Cost.ToString & " SP"
    lblAilment.Text = skill.Ailment.ToString & " (" & skill.AilmentPercentage & ")"
    ' Unmatched target values leave lblTarget's earlier text.
    Select Case skill.Target
      Case Structures.SkillTargetType.SingleTarget
        lblTarget.Text = "Single Target"
      Case Structures.SkillTargetType.AllTarget
        lblTarget.Text = "Targets All Enemies"
      Case Structures.SkillTargetType.Everybody
        lblTarget.Text = "Targets All Enemies And Allies"
    End Select
  End Sub

End Class
