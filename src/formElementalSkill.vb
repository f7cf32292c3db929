''' <summary>
''' Copies an elemental skill's name, rank, SP cost, category, power, accuracy and target into this
''' form's labels, phrasing each as display text.
''' </summary>
Public Class formElementalSkill

  Public Sub Fill(ByVal skill As Structures.ElementalSkill)
    lblName.Text = skill.Name
    lblRank.Text = "Rank " & skill.Rank
    lblCost.Text = skill.Cost.ToString & " SP"
    lblCategory.Text = skill.Category.ToString
    lblPower.Text = "Power: " & skill.Power.ToString & "     Accuracy: " & skill.Accuracy.ToString
    ' Any target outside the three listed cases leaves lblTarget unchanged.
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
