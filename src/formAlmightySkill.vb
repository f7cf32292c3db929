''' <summary>
''' Copies an almighty skill's fields into this form's labels, choosing one line for its power or
''' drain effect.
''' </summary>
Public Class formAlmightySkill

  Public Sub Fill(ByVal skill As Structures.AlmightySkill)
    lblName.Text = skill.Name
    lblRank.Text = "Rank " & skill.Rank
    lblCost.Text = skill.Cost.ToString & " SP"
    ' A value of -1 marks an unused field, and the checks run in order, so Power 80 with DrainHP
    ' 50 shows only the power line, while no match leaves the label unchanged.
    If (skill.Power <> -1) Then
      lblPowerOrDrain.Text = "Power:  " & skill.Power.ToString & "       Accuracy:  " & skill.Accuracy.ToString
    ElseIf (skill.DrainHP <> -1) Then
      lblPowerOrDrain.Text = "Drains " & skill.DrainHP.ToString & "HP."
    ElseIf (skill.DrainSP <> -1) Then
      lblPowerOrDrain.Text = "Drains " & skill.DrainSP.ToString & "SP."
    ElseIf (skill.AilmentChanceUp = True) Then
      lblPowerOrDrain.Text = "Ailment chance up."
    End If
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
