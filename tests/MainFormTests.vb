''' <summary>
''' Showing the main form loads the data: 26 personas, the skill Agi, and Fool + Magician giving
''' Death. Each of the form's three buttons then makes its own window visible.
''' </summary>
Public Class MainFormTests
    <Fact>
    Public Sub StartLoadsTheDataAndEachButtonOpensItsWindow()
        Dim f = Forms()
        Assert.Equal(26, f.frmMain.Personas.GetAllPersonas().Count)
        Assert.NotNull(f.frmMain.Skills.FindSkillByName("Agi", Nothing))
        Assert.Equal(Arcana.Death, f.frmMain.Fusions.GetNormalFusionResult(Arcana.Fool, Arcana.Magician))

        f.frmMain.btnSearchPersonas.PerformClick()
        Assert.True(f.formPersonaList.Visible)
        f.frmMain.btnFusionCalculator.PerformClick()
        Assert.True(f.formFusion.Visible)
        f.frmMain.btnReverseFusionCalculator.PerformClick()
        Assert.True(f.formReverseFusion.Visible)
    End Sub
End Class
