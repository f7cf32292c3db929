Public Class FusionTests
    Private Function NormalFuse(ByVal name1 As String, ByVal name2 As String) As String
        Dim f = Forms()
        f.formFusion.Show()
        f.formFusion.cmbNormalPersona1.SelectedItem = P(name1)
        f.formFusion.cmbNormalPersona2.SelectedItem = P(name2)
        f.formFusion.btnNormalFuse.PerformClick()
        Assert.True(f.formPersona.Visible)
        Assert.Same(f.formPersona.bsPersona.DataSource, P(f.formFusion.lblResultValue.Text))
        Return f.formFusion.lblResultValue.Text
    End Function

    Private Function TriangleFuse(ByVal name1 As String, ByVal name2 As String, ByVal name3 As String, Optional ByVal levels As Integer() = Nothing) As String
        Dim f = Forms()
        If levels Is Nothing Then levels = {P(name1).Level, P(name2).Level, P(name3).Level}
        f.formFusion.Show()
        f.formFusion.cmbTrianglePersona1.SelectedItem = P(name1)
        f.formFusion.cmbTrianglePersona2.SelectedItem = P(name2)
        f.formFusion.cmbTrianglePersona3.SelectedItem = P(name3)
        f.formFusion.txtLevel1.Text = levels(0).ToString
        f.formFusion.txtLevel2.Text = levels(1).ToString
        f.formFusion.txtLevel3.Text = levels(2).ToString
        f.formFusion.btnTriangleFuse.PerformClick()
        Assert.Same(f.formPersona.bsPersona.DataSource, P(f.formFusion.lblResultValue.Text))
        Return f.formFusion.lblResultValue.Text
    End Function

    <Fact>
    Public Sub NormalFusionFollowsRecipesThenTheChartAndTheLevelRule()
        ' Fool + Magician gives Death in fusions.xml; level Floor((38 + 28) / 2) + 1 = 34 passes
        ' Loa (31) and gives Alice (56).
        Assert.Equal("Alice", NormalFuse("Legion", "Sati"))
        ' Same arcana: the highest at or under Floor((31 + 56) / 2) + 1 = 44, the parents left out.
        Assert.Equal("Pale Rider", NormalFuse("Alice", "Loa"))
        ' A special, then a unique, two-name recipe comes first, in either order.
        Assert.Equal("Shiva", NormalFuse("Barong", "Rangda"))
        Assert.Equal("Anubis", NormalFuse("Pale Rider", "Power"))
    End Sub

    <Fact>
    Public Sub TriangleFusionFollowsRecipesSameArcanaAndBothCharts()
        ' Izanagi (Fool) + Jack Frost (Magician) give Death; Death + Emperor (Okuninushi, the
        ' highest) gives Magician in fusions2.xml; level Floor(19 / 3) + 5 = 11 gives Hua Po.
        Assert.Equal("Hua Po", TriangleFuse("Izanagi", "Okuninushi", "Jack Frost"))
        ' One arcana: the lowest above Floor(49 / 3) + 5 = 21, the three left out.
        Assert.Equal("Virtue", TriangleFuse("Archangel", "Principality", "Power"))
        ' A three-name recipe comes first, in any order.
        Assert.Equal("Melchizedek", TriangleFuse("Principality", "Angel", "Archangel"))
    End Sub

    <Fact>
    Public Sub TriangleFusionJoinsTheHighestLastAndOnATieTheLowestArcana()
        ' Okuninushi (Emperor) and Archangel (Justice) tie at 10: Emperor is lower, so Archangel
        ' and Jack Frost fuse first (Emperor), then Emperor + Emperor gives Emperor at level 14.
        Assert.Equal("Oberon", TriangleFuse("Archangel", "Jack Frost", "Okuninushi"))
        Assert.Equal("Oberon", TriangleFuse("Okuninushi", "Archangel", "Jack Frost"))
        ' Jack Frost alone is highest: Izanagi + Jack-o'-Lantern give Death, Death + Magician
        ' gives Fool, and level Floor(11 / 3) + 5 = 8 gives Obariyon.
        Assert.Equal("Obariyon", TriangleFuse("Jack Frost", "Izanagi", "Jack-o'-Lantern"))
        ' The typed levels decide: Izanagi at 30 joins last, Okuninushi + Jack Frost give Justice,
        ' Justice + Fool gives Emperor, and level Floor(48 / 3) + 5 = 21 gives King Frost.
        Assert.Equal("King Frost", TriangleFuse("Izanagi", "Okuninushi", "Jack Frost", {30, 10, 8}))
    End Sub

    <Fact>
    Public Sub ChartLookUpsAreOrderedAndThrowWhenNoRowMatches()
        Dim fusions = Forms().frmMain.Fusions
        Assert.Equal(Arcana.Magician, fusions.GetTriangleFinalFusionResult(Arcana.Death, Arcana.Emperor))
        Assert.Equal(Arcana.Death, fusions.GetTriangleFinalFusionResult(Arcana.Emperor, Arcana.Death))
        Dim ex = Assert.Throws(Of Fusions.FusionResultNotFound)(Function() fusions.GetNormalFusionResult(Arcana.Fool, Arcana.Judgement))
        Assert.Equal(Arcana.Fool, ex.Arcana1)
        Assert.Equal(Arcana.Judgement, ex.Arcana2)
        Assert.Throws(Of Fusions.FusionResultNotFound)(Function() fusions.GetNormalFusionResult(Arcana.Fool, Arcana.Fool))
        Assert.Throws(Of Fusions.FusionResultNotFound)(Function() fusions.GetTriangleFinalFusionResult(Arcana.Death, Arcana.Judgement))
    End Sub

    <Fact>
    Public Sub SameArcanaPicksLeaveOutParentsAndRecipesAndThrowWhenNoneIsLeft()
        Dim personas = Forms().frmMain.Personas
        ' Highest at or under the level; Loa (31) is over 28.
        Assert.Equal("Pale Rider", personas.GetPersonaBySameArcanaAndMaxLevel(P("Ghoul"), P("Alice"), 28).Name)
        Assert.Throws(Of Personas.NoPersonaFoundException)(Function() personas.GetPersonaBySameArcanaAndMaxLevel(P("Ghoul"), P("Pale Rider"), 22))
        ' Lowest strictly above the level; above 32 only Melchizedek is left, and it has a recipe.
        Assert.Equal("Virtue", personas.GetPersonaBySameArcanaAndMinLevel(P("Angel"), P("Archangel"), P("Power"), 31).Name)
        Assert.Throws(Of Personas.NoPersonaFoundException)(Function() personas.GetPersonaBySameArcanaAndMinLevel(P("Angel"), P("Archangel"), P("Power"), 32))
        ' Anubis and Shiva have recipes, so no Judgement persona is ever a same-arcana result.
        Assert.Throws(Of Personas.NoPersonaFoundException)(Function() personas.GetPersonaBySameArcanaAndMaxLevel(P("Anubis"), P("Anubis"), 99))
    End Sub

    <Fact>
    Public Sub SpecialFusionMatchesTwoOrThreeNamesExactly()
        Dim personas = Forms().frmMain.Personas
        Assert.Equal("Shiva", personas.GetSpecialFusion(P("Rangda"), P("Barong")).Name)
        Assert.Equal("Anubis", personas.GetSpecialFusion(P("Power"), P("Pale Rider")).Name)
        Assert.Null(personas.GetSpecialFusion(P("Rangda"), P("Sati")))
        Assert.Equal("Melchizedek", personas.GetSpecialFusion(P("Archangel"), P("Principality"), P("Angel")).Name)
        Assert.Null(personas.GetSpecialFusion(P("Angel"), P("Archangel"), P("Power")))
        ' Three names out of Black Frost's four-name recipe are not enough.
        Assert.Null(personas.GetSpecialFusion(P("Jack Frost"), P("King Frost"), P("Legion")))
        ' A name not in the data is passed over.
        Assert.True(personas.ListContainsSpecialFusions(New List(Of String) From {"Nobody", "Shiva"}))
    End Sub
End Class
