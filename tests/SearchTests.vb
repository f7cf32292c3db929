''' <summary>
''' Tests the persona search window from start to finish: typed inputs, skill-slot name lists,
''' number checks and the listing order. It also calls FindPersonas directly with hand-built
''' filters, covering every kind of field. It calls the skill type checks and name lists too.
''' </summary>
Public Class SearchTests
    <Fact>
    Public Sub SearchListsTheMatchesByLevelAndShowsTheChosenOne()
        Dim f = Forms()
        ' Setting the default instance to Nothing means the next access builds a fresh form, so
        ' inputs left by earlier tests do not carry over.
        f.formPersonaList = Nothing
        f.formPersonaList.Show()
        f.formPersonaList.txtName.Text = "an"
        f.formPersonaList.chkLight.Checked = True
        f.formPersonaList.cmbLight.SelectedItem = AffinityType.Null
        f.formPersonaList.btnSearch.PerformClick()
        ' Angel and Anubis contain only "An", so the name test ignores case. The matches come back
        ' ordered by level.
        Assert.Equal("Angel, Archangel, Anubis", Names(f.formPersonaList.lstPersonas.Items.Cast(Of Persona)))

        ' Selecting an item opens the detail window bound to that same persona object.
        f.formPersonaList.lstPersonas.SelectedIndex = 1
        Assert.True(f.formPersona.Visible)
        Assert.Same(P("Archangel"), f.formPersona.bsPersona.DataSource)
    End Sub

    <Fact>
    Public Sub SkillSlotsListNamesByTypeAndNumbersMustBeNumbers()
        Dim f = Forms()
        f.formPersonaList = Nothing
        f.formPersonaList.Show()
        ' The type is set first. Setting the sub-type then fires the handler with both values, and
        ' the handler fills the name box.
        f.formPersonaList.cmbSkillType8.SelectedItem = SkillSearchType.Elemental
        f.formPersonaList.cmbSkillSubType8.SelectedItem = SkillSearchSubType.Ice
        ' The blank entry comes first, so the joined text starts with ", ".
        Assert.Equal(", Bufu, Bufula, Mabufu", String.Join(", ", f.formPersonaList.cmbSkillName8.Items.Cast(Of String)))
        f.formPersonaList.cmbSkillName8.SelectedItem = "Mabufu"
        Dim filter As New PersonaFilter
        Assert.True(f.formPersonaList.ReadFilter(filter))
        Assert.Equal("Mabufu", filter.SkillName8)
        ' A blank level box reads as -1, and the arcana box starts on None.
        Assert.Equal(-1, filter.MinLevel)
        Assert.Equal(Arcana.None, filter.Arcana)
        f.formPersonaList.btnSearch.PerformClick()
        Assert.Equal("King Frost, Black Frost", Names(f.formPersonaList.lstPersonas.Items.Cast(Of Persona)))

        ' The search button shows a message instead of searching.
        f.formPersonaList.txtLuck.Text = "lots"
        Assert.False(f.formPersonaList.ReadFilter(filter))
    End Sub

    ''' <summary>
    ''' Builds a filter that passes every persona: blank name, -1 for each level and stat, and
    ''' Arcana.None.
    ''' </summary>
    Private Function Unset() As PersonaFilter
        Dim filter As New PersonaFilter
        filter.Name = "" : filter.MinLevel = -1 : filter.MaxLevel = -1 : filter.Arcana = Arcana.None
        filter.Strength = -1 : filter.Magic = -1 : filter.Endurance = -1 : filter.Agility = -1 : filter.Luck = -1
        Return filter
    End Function

    <Fact>
    Public Sub FindPersonasAppliesEveryFilter()
        Dim personas = Forms().frmMain.Personas
        Dim filter = Unset()
        Assert.Equal(26, personas.FindPersonas(filter).Count)
        ' A Nothing name is treated like a blank one.
        filter.Name = Nothing
        Assert.Equal(26, personas.FindPersonas(filter).Count)
        filter.MinLevel = 14 : filter.MaxLevel = 16
        Assert.Equal("Obariyon, Oberon, Principality", Names(personas.FindPersonas(filter)))
        filter = Unset() : filter.Arcana = Arcana.Death : filter.Magic = 19
        Assert.Equal("Loa, Alice", Names(personas.FindPersonas(filter)))

        ' Any positive takes every affinity but None and Weak; otherwise the affinity must match.
        filter = Unset() : filter.CheckFire = True : filter.FireAnyPositive = True
        Assert.Equal("Jack-o'-Lantern, Hua Po, Sati, Rangda, Black Frost", Names(personas.FindPersonas(filter)))
        filter.FireAnyPositive = False : filter.Fire = AffinityType.Weak
        Assert.Equal("Jack Frost, Oberon, King Frost", Names(personas.FindPersonas(filter)))

        ' Every slot must match one of the persona's skills; a type with no name takes any skill of it.
        filter = Unset() : filter.SkillType1 = SkillSearchType.Ailment : filter.SkillName8 = "Megido"
        Assert.Equal("Alice", Names(personas.FindPersonas(filter)))
        filter.SkillType1 = SkillSearchType.Physical : filter.SkillSubType1 = SkillSearchSubType.SingleTarget
        Assert.Equal("Odin, Shiva", Names(personas.FindPersonas(filter)))
        filter.SkillSubType1 = SkillSearchSubType.AllTarget
        ' No persona has an all-target physical skill, so the result is empty.
        Assert.Empty(personas.FindPersonas(filter))
    End Sub

    <Fact>
    Public Sub SkillsMatchTypesAndSubTypesAndUnknownNamesThrow()
        Dim skills = Forms().frmMain.Skills
        Dim dekaja = skills.FindSkillByName("dekaja", Nothing)
        Assert.IsType(Of SupportSkill)(dekaja)
        ' Dekaja is a support skill. It counts under the RecoverySupport type and the Support
        ' sub-type, and under no other type or sub-type in these checks.
        Assert.True(skills.SkillMatchesSearchType(dekaja, SkillSearchType.RecoverySupport))
        Assert.False(skills.SkillMatchesSearchType(dekaja, SkillSearchType.Passive))
        Assert.True(skills.SkillMatchesSubSearchType(dekaja, SkillSearchSubType.Support))
        Assert.False(skills.SkillMatchesSubSearchType(dekaja, SkillSearchSubType.Recovery))
        Dim counter = skills.FindSkillByName("Counter", Nothing)
        Assert.True(skills.SkillMatchesSubSearchType(counter, SkillSearchSubType.Miscellaneous))
        Assert.False(skills.SkillMatchesSubSearchType(counter, SkillSearchSubType.Boost))
        ' Ailment and almighty skills have no sub-type, so any sub-type matches.
        Assert.True(skills.SkillMatchesSubSearchType(skills.FindSkillByName("Megido", Nothing), SkillSearchSubType.Fire))

        Assert.Equal("Dia, Diarama, Media", String.Join(", ", skills.GetSkillNames(SkillSearchType.RecoverySupport, SkillSearchSubType.Recovery)))
        Assert.Equal("Fire Boost, Ice Boost", String.Join(", ", skills.GetSkillNames(SkillSearchType.Passive, SkillSearchSubType.Boost)))
        Assert.Empty(skills.GetSkillNames(SkillSearchType.LightDark, SkillSearchSubType.Fire))
        ' Ailment skills have no sub-type, so any sub-type lists all seven of them.
        Assert.Equal(7, skills.GetSkillNames(SkillSearchType.Ailment, SkillSearchSubType.Fire).Count)
        ' An unknown skill name throws instead of returning Nothing.
        Assert.ThrowsAny(Of Exception)(Function() skills.FindSkillByName("Agidyne", Nothing))
    End Sub
End Class
