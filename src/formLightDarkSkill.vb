' Shows one light/dark skill in the form's labels: Fill writes name, rank, SP cost, accuracy and
' category as text, then turns the target kind into a readable phrase.
Imports Combiner.Structures

Public Class formLightDarkSkill
    Public Sub Fill(ByVal skill As LightDarkSkill)
        lblName.Text = skill.Name
        lblRank.Text = "Rank " & skill.Rank
        lblCost.Text = skill.Cost.ToString & " SP"
        lblAccuracy.Text = "Accuracy: " & skill.Accuracy.ToString
        lblCategory.Text = skill.Category.ToString

        ' A target value outside these three kinds leaves lblTarget's earlier text in place.
        Select Case skill.Target
            Case SkillTargetType.SingleTarget
                lblTarget.Text = "Single Target"
            Case SkillTargetType.AllTarget
                lblTarget.Text = "Targets All Enemies"
            Case SkillTargetType.Everybody
                lblTarget.Text = "Targets All Enemies And Allies"
        End Select
    End Sub
End Class
