' Shows one physical skill in the form's labels: Fill writes each stat with its caption, gives the
' cost as a percentage of HP, and turns the ailment and target values into readable text.
Imports Combiner.Structures

Public Class formPhysicalSkill
    Public Sub Fill(ByVal skill As PhysicalSkill)
        lblName.Text = skill.Name
        lblRank.Text = "Rank " & skill.Rank
        lblCost.Text = skill.Cost.ToString & "% HP"
        lblPower.Text = "Power:  " + skill.Power.ToString
        lblAccuracy.Text = "Accuracy:  " + skill.Accuracy.ToString
        lblHits.Text = "Hits: " + skill.Hits.ToString
        lblCritical.Text = "Critical: " + skill.Critical.ToString
        lblStun.Text = "Stun: " + skill.Stun.ToString
        ' When an ailment is set, its percentage follows in parentheses, so a percentage of 30
        ' ends the text with " (30)".
        If skill.Ailment <> Structures.Ailments.None Then
            lblAilment.Text = "Ailment: " & skill.Ailment.ToString & " (" & skill.AilmentPercentage & ")"
        Else
            lblAilment.Text = "Ailment: None"
        End If

        ' A target value outside these three kinds leaves lblTarget unchanged.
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
