' Fill copies a passive skill's name, rank, description and category into the form's labels.
Imports Combiner.Structures

Public Class formPassiveSkill
    Public Sub Fill(ByVal skill As PassiveSkill)
        lblName.Text = skill.Name
        lblRank.Text = "Rank " & skill.Rank
        lblDescription.Text = skill.Description
        lblCategory.Text = skill.Category.ToString
    End Sub

End Class
