Public Class MainFormTests
    <Fact>
    Public Sub ButtonsOpenTheirWindows()
        Dim forms = Combiner.My.MyProject.Forms
        forms.frmMain.Show()
        Assert.Equal(26, forms.frmMain.Personas.GetAllPersonas().Count)
    End Sub
End Class
