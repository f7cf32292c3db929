''' <summary>
''' Reverse fusion is run through the window: targets are typed one per line and the button is
''' clicked. The tests check the pairs it lists. The listed pairs are checked against recipes and
''' ReverseFuseNormal, and are fused back through formFusion.
''' </summary>
Public Class ReverseFusionTests
    ''' <summary>
    ''' Runs the search, then checks that the processing window is hidden and that the grid holds a
    ''' row for each result.
    ''' </summary>
    Private Function ReverseFuse(ByVal targets As String) As List(Of Fusions.ReverseNormalFusionResult)
        Dim f = Forms()
        f.formReverseFusion.Show()
        f.formReverseFusion.txtTargets.Text = targets
        f.formReverseFusion.btnReverseFuse.PerformClick()
        Assert.False(f.formProcessing.Visible)
        Dim rows = DirectCast(f.formReverseFusion.bsNormalFusionResults.DataSource, List(Of Fusions.ReverseNormalFusionResult))
        Assert.Equal(rows.Count, f.formReverseFusion.DataGridView1.Rows.Count)
        Return rows
    End Function

    <Fact>
    Public Sub EachLineIsATargetAndARecipeGivesItsOnePair()
        ' Lines may end in LF or CRLF. A trailing break adds no target.
        Dim rows = ReverseFuse("Shiva" & vbLf & "Pale Rider" & vbCrLf & "Anubis" & vbLf)
        Assert.Equal("Rangda + Barong = Shiva", rows(0).Persona1.Name & " + " & rows(0).Persona2.Name & " = " & rows(0).Result.Name)
        Assert.Equal("Pale Rider + Power = Anubis", rows.Last.Persona1.Name & " + " & rows.Last.Persona2.Name & " = " & rows.Last.Result.Name)
        ' The only rows not for Pale Rider are the two recipe pairs, for Shiva and Anubis.
        Assert.Equal(rows.Count - 2, rows.Where(Function(r) r.Result.Name = "Pale Rider").Count)
        Assert.Equal(Forms.frmMain.Fusions.ReverseFuseNormal(P("Pale Rider")).Count, rows.Count - 2)
    End Sub

    <Fact>
    Public Sub EveryPairListedFusesBackIntoTheTarget()
        Dim f = Forms()
        Dim rows = ReverseFuse("Ghoul")
        ' Ghoul can come from two Death personas or from two different arcana.
        Assert.Contains(rows, Function(r) r.Persona1Arcana = Arcana.Death And r.Persona2Arcana = Arcana.Death)
        Assert.Contains(rows, Function(r) r.Persona1Arcana <> r.Persona2Arcana)
        ' Alice + Loa make Pale Rider, not Ghoul.
        Assert.DoesNotContain(rows, Function(r) r.Persona1.Name = "Alice" Or r.Persona2.Name = "Alice")
        f.formFusion.Show()
        ' Every listed pair, fused normally, must give Ghoul again.
        For Each r In rows
            f.formFusion.cmbNormalPersona1.SelectedItem = r.Persona1
            f.formFusion.cmbNormalPersona2.SelectedItem = r.Persona2
            f.formFusion.btnNormalFuse.PerformClick()
            Assert.Equal("Ghoul", f.formFusion.lblResultValue.Text)
        Next
    End Sub

    <Fact>
    Public Sub HowDoIMakeThisOpensTheReverseFusionOfTheShownPersona()
        Dim f = Forms()
        f.formPersona.bsPersona.DataSource = P("Shiva")
        f.formPersona.Show()
        f.formPersona.btnHowDoIMakeThis.PerformClick()
        Assert.True(f.formReverseFusion.Visible)
        Assert.False(f.formProcessing.Visible)
        Assert.Equal("Shiva", f.formReverseFusion.txtTargets.Text.Trim)
        Dim rows = DirectCast(f.formReverseFusion.bsNormalFusionResults.DataSource, List(Of Fusions.ReverseNormalFusionResult))
        ' The recipe's pair first, then the pairs of the normal rules.
        Assert.Equal("Rangda + Barong", rows(0).Persona1.Name & " + " & rows(0).Persona2.Name)
        ' One recipe pair plus every pair from the normal rules.
        Assert.Equal(1 + f.frmMain.Fusions.ReverseFuseNormal(P("Shiva")).Count, rows.Count)
    End Sub
End Class
