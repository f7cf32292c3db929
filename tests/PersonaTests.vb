Imports System.Reflection

''' <summary>
''' Checks the persona window's labels and skill links, and the parsing of guide codes.
''' </summary>
Public Class PersonaTests
    <Fact>
    Public Sub PersonaInformationShowsThePersonaAndEachSkillOpensItsDetailWindow()
        Dim f = Forms()
        f.formPersona.bsPersona.DataSource = P("Black Frost")
        f.formPersona.Show()
        Assert.Equal("Black Frost", f.formPersona.lblResultName.Text)
        Assert.Equal("Fool", f.formPersona.lblResultArcana.Text)
        Assert.Equal("Null", f.formPersona.lblResultIceValue.Text)
        Assert.Equal("Ice", f.formPersona.lblInheritanceValue.Text)
        Assert.Equal("Mabufu (52)", f.formPersona.llblResultSkill4.Text)
        Assert.Equal("", f.formPersona.llblResultSkill6.Text)

        ' Each kind of skill, by a skill of that kind in the shipped data, and the window it opens.
        Dim windows As New Dictionary(Of String, Form) From {
            {"Poisma", f.formAilmentSkill}, {"Megido", f.formAlmightySkill}, {"Bufula", f.formElementalSkill},
            {"Mudoon", f.formLightDarkSkill}, {"Counter", f.formPassiveSkill}, {"Cleave", f.formPhysicalSkill},
            {"Dia", f.formRecoverySupportSkill}, {"Rakukaja", f.formRecoverySupportSkill}}
        ' OnLinkClicked is protected, so reflection calls it. It raises LinkClicked as a real
        ' click would.
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each skill In windows
            ' Takes the first persona that knows the skill, so that the skill has a link on the
            ' window.
            Dim shown = f.frmMain.Personas.GetAllPersonas().First(Function(x) x.Skills.Any(Function(s) s.Name = skill.Key))
            f.formPersona.bsPersona.DataSource = shown
            ' Links show ToString of a PersonaSkill, "Name (level)", so the name plus " (" picks
            ' the right one.
            Dim link = f.formPersona.GroupBox1.Controls.OfType(Of LinkLabel).First(Function(l) l.Text.StartsWith(skill.Key & " ("))
            onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            Assert.True(skill.Value.Visible, skill.Key)
            ' Controls(key) searches only the window's direct children, by control name.
            Assert.Equal(skill.Key, skill.Value.Controls("lblName").Text)
            ' Distinct is needed because Dia and Rakukaja share a window. A count of one means
            ' that opening one skill window leaves every other skill window hidden.
            Assert.Equal(1, windows.Values.Distinct.Where(Function(w) w.Visible).Count)
        Next
        ' Rakukaja is the last entry, so the recovery and support window still shows it.
        Assert.Equal("One Ally", f.formRecoverySupportSkill.Controls("lblTarget").Text)
        Assert.Equal("6% HP", f.formPhysicalSkill.Controls("lblCost").Text)
        Assert.Equal("Power:  150       Accuracy:  99", f.formAlmightySkill.Controls("lblPowerOrDrain").Text)
    End Sub

    <Fact>
    Public Sub GuideCodesAreReadAndUnknownCodesThrow()
        Dim persona As New Persona
        ' Both the element and the code are read without regard to case.
        persona.SetAffinity("fire", "rs")
        persona.SetAffinity("Dark", "AB")
        Assert.Equal(AffinityType.Resist, persona.FireAffinity)
        Assert.Equal(AffinityType.Absorb, persona.DarkAffinity)
        Assert.ThrowsAny(Of Exception)(Sub() persona.SetAffinity("Nuclear", "WK"))
        persona.SetInheritance("Elec")
        Assert.Equal(InheritanceType.Electricity, persona.Inheritance)
        Assert.ThrowsAny(Of Exception)(Sub() persona.SetInheritance("Gun"))
        ' A rejected code leaves the earlier inheritance in place.
        Assert.Equal(InheritanceType.Electricity, persona.Inheritance)

        Dim physical As New PhysicalSkill
        physical.SetAilment("psn")
        Assert.Equal(Ailments.Poison, physical.Ailment)
        Assert.ThrowsAny(Of Exception)(Sub() physical.SetAilment("SLP"))
        Dim ailment As New AilmentSkill
        ailment.SetAilment("KO")
        Assert.Equal(Ailments.InstantDeath, ailment.Ailment)
        Assert.ThrowsAny(Of Exception)(Sub() ailment.SetAilment(""))
        Dim support As New SupportSkill
        support.SetTarget("aa")
        Assert.Equal(SupportTargetType.AllAllies, support.Target)
        Assert.ThrowsAny(Of Exception)(Sub() support.SetTarget("2A"))
        Dim passive As New PassiveSkill
        passive.SetCategory("Ailment Defense")
        Assert.Equal(PassiveSkillCategory.AilmentDefense, passive.Category)
        ' Only the spaced form of the category is accepted.
        Assert.ThrowsAny(Of Exception)(Sub() passive.SetCategory("AilmentDefense"))

        Assert.Equal("Agi (3)", New PersonaSkill("Agi", "3").ToString)
        ' "--" gives level 0.
        Assert.Equal(0, New PersonaSkill("Agi", "--").LevelObtained)
        Assert.ThrowsAny(Of Exception)(Function() New PersonaSkill("Agi", "three"))
    End Sub
End Class
