' Works out fusion results in a calculator window: on load it fills five persona drop-downs from
' the persona list that frmMain holds, and each fuse button looks up results through
' frmMain.Personas and frmMain.Fusions. A two-persona fuse tries a special recipe first, then a
' same-arcana or a cross-arcana lookup keyed on the average level. A three-persona fuse does the
' same, but for mixed arcanas it orders the personas by their typed levels and fuses in two arcana
' rounds. A result found is named in lblResultValue and bound into formPersona, which opens beside
' this window; any failure shows a message box and ends the handler.
Imports Combiner.Structures

Public Class formFusion

    ''' <summary>
    ''' Fuses the two personas picked in the normal-fusion drop-downs, using each persona's stored
    ''' Level rather than any typed level.
    ''' </summary>
    Private Sub btnNormalFuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNormalFuse.Click
        If cmbNormalPersona1.SelectedItem Is Nothing Or cmbNormalPersona2.SelectedItem Is Nothing Then
            MsgBox("Please select a valid first and second persona.")
            Exit Sub
        End If

        ' The outer handler catches FusionResultNotFound, which GetNormalFusionResult raises for
        ' an arcana pair with no result; the same-arcana lookup reports failure with its own
        ' exception, caught inside.
        Try
            Dim Persona1 As Persona = cmbNormalPersona1.SelectedItem, Persona2 As Persona = cmbNormalPersona2.SelectedItem, NewPersona As Persona

            ' A special recipe overrides both level-based rules, but it counts only when the
            ' returned persona exists and has a name.
            NewPersona = frmMain.Personas.GetSpecialFusion(Persona1, Persona2)
            If Not NewPersona Is Nothing AndAlso Not NewPersona.Name = "" Then
                ' Special fusion!
            Else
                If Persona1.Arcana = Persona2.Arcana Then
                    ' Same-arcana fusion
                    Try
                        ' The bound passed is the floor of the average level plus one: levels 20
                        ' and 31 give floor(25.5) = 25, then 26, used as a maximum level within
                        ' the shared arcana.
                        NewPersona = frmMain.Personas.GetPersonaBySameArcanaAndMaxLevel(Persona1, Persona2, CInt(Math.Floor((Persona1.Level + Persona2.Level) / 2)) + 1)
                    Catch ex As Personas.NoPersonaFoundException
                        MsgBox("Sorry, but this same-arcana fusion is not valid.  (perhaps no lower-level personas exist?)")
                        Exit Sub
                    End Try
                Else
                    ' Normal fusion
                    NewPersona = frmMain.Personas.GetPersonaByArcanaAndMinLevel(frmMain.Fusions.GetNormalFusionResult(Persona1.Arcana, Persona2.Arcana), CInt(Math.Floor((Persona1.Level + Persona2.Level) / 2)) + 1)
                    ' The min-level lookup reports no match by returning Nothing rather than
                    ' throwing; its bound is the same average-plus-one as the same-arcana case.
                    If NewPersona Is Nothing Then
                        MsgBox("Sorry, but no result for this fusion exists.  (perhaps no higher-level personas exist?)")
                        Exit Sub
                    End If
                End If
            End If

            ' These four display steps recur in every success path of both fuse handlers, so a
            ' change to how results are shown must be made in each copy.
            lblResultValue.Text = NewPersona.Name
            formPersona.bsPersona.DataSource = NewPersona
            formPersona.Show()
            ' The window is placed after Show, 20 pixels right of this form's right edge and 5
            ' pixels lower than its top.
            formPersona.Location = New Point(Me.Location.X + Me.Width + 20, Me.Location.Y + 5)

        Catch ex As Fusions.FusionResultNotFound
            MsgBox("Sorry, but no result for this fusion exists.  (eg. it's an invalid fusion)")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds all five drop-downs each time the form loads, so they always reflect the current
    ''' persona list.
    ''' </summary>
    Private Sub formFusion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbNormalPersona1.Items.Clear()
        cmbNormalPersona2.Items.Clear()
        cmbTrianglePersona1.Items.Clear()
        cmbTrianglePersona2.Items.Clear()
        cmbTrianglePersona3.Items.Clear()

        With frmMain.Personas.Database
            Dim tmpPersona As Persona

            ' The sort reorders the shared list in place, so the name order is also what other
            ' users of that list see; the same Persona instances go into every drop-down, which is
            ' why SelectedItem can be cast straight back to Persona.
            .Personas.Sort(New Structures.PersonaCompareByName)
            For Each tmpPersona In frmMain.Personas.Database.Personas
                cmbNormalPersona1.Items.Add(tmpPersona)
                cmbNormalPersona2.Items.Add(tmpPersona)
                cmbTrianglePersona1.Items.Add(tmpPersona)
                cmbTrianglePersona2.Items.Add(tmpPersona)
                cmbTrianglePersona3.Items.Add(tmpPersona)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fuses three personas: a special recipe first, then a same-arcana rule on stored levels,
    ''' otherwise a two-round arcana fusion ordered by the levels typed in txtLevel1 to txtLevel3.
    ''' </summary>
    Private Sub btnTriangleFuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTriangleFuse.Click
        If cmbTrianglePersona1.SelectedItem Is Nothing Or cmbTrianglePersona2.SelectedItem Is Nothing Or cmbTrianglePersona3.SelectedItem Is Nothing Then
            MsgBox("Please select a valid first, second, and third persona.")
            Exit Sub
        End If

        Dim Persona1 As Persona = cmbTrianglePersona1.SelectedItem, Persona2 As Persona = cmbTrianglePersona2.SelectedItem, Persona3 As Persona = cmbTrianglePersona3.SelectedItem, NewPersona As Persona
        Dim FinalArcanaResult As Structures.Arcana, NewPersonaLevel As Integer

        ' The three-argument overload of GetSpecialFusion is checked first, with the same
        ' existence and name test as the two-persona case.
        NewPersona = frmMain.Personas.GetSpecialFusion(Persona1, Persona2, Persona3)
        If Not NewPersona Is Nothing AndAlso Not NewPersona.Name = "" Then
            lblResultValue.Text = NewPersona.Name
            formPersona.bsPersona.DataSource = NewPersona
            formPersona.Show()
            formPersona.Location = New Point(Me.Location.X + Me.Width + 20, Me.Location.Y + 5)
        Else
            ' Standard Fusion
            If Persona1.Arcana = Persona2.Arcana And Persona2.Arcana = Persona3.Arcana Then
                ' Same-arcana fusion
                NewPersonaLevel = Math.Floor((Persona1.Level + Persona2.Level + Persona3.Level) / 3) + 5

                ' This case uses stored Level, not typed levels, and the bound is a minimum:
                ' levels 10, 20 and 31 give floor(61 / 3) = 20, plus 5 = 25.
                NewPersona = Nothing
                Try
                    NewPersona = frmMain.Personas.GetPersonaBySameArcanaAndMinLevel(Persona1, Persona2, Persona3, NewPersonaLevel)
                Catch ex As Personas.NoPersonaFoundException
                    MsgBox("Sorry, but this same-arcana fusion is not valid.  (perhaps no higher-level personas exist?)")
                    Exit Sub
                End Try

                lblResultValue.Text = NewPersona.Name
                formPersona.bsPersona.DataSource = NewPersona
                formPersona.Show()
                formPersona.Location = New Point(Me.Location.X + Me.Width + 20, Me.Location.Y + 5)
            Else
                ' Regular Triangle Fusion

                ' Check that there are levels
                If txtLevel1.Text = "" Or txtLevel2.Text = "" Or txtLevel3.Text = "" Then
                    ' Typed levels are demanded only here, because they decide both the fusion
                    ' order and the result level.
                    MsgBox("Please enter levels for each persona.  This is required to give an accurate fusion.")
                    Exit Sub
                End If
                If Not IsNumeric(txtLevel1.Text) Or Not IsNumeric(txtLevel2.Text) Or Not IsNumeric(txtLevel3.Text) Then
                    MsgBox("ERROR: Level numbers must be numeric!")
                    Exit Sub
                End If

                ' The levels typed for the three personas decide the order and the result level.
                Dim Level1 As Integer = CInt(txtLevel1.Text), Level2 As Integer = CInt(txtLevel2.Text), Level3 As Integer = CInt(txtLevel3.Text)
                ' tmpPersona3 ends up as the persona held back for the final round, the one with
                ' the highest typed level, with ties going to the lowest arcana value; tmpPersona1
                ' and tmpPersona2 are the other two, fused first in their original relative order.
                Dim maxLevel As Integer, numOfMaxes As Integer, tmpPersona1 As Persona = Nothing, tmpPersona2 As Persona = Nothing, tmpPersona3 As Persona = Nothing

                ' numOfMaxes, from 1 to 3, counts how many personas share the top typed level and
                ' picks which ordering branch runs.
                maxLevel = Math.Max(Math.Max(Level1, Level2), Level3)
                numOfMaxes = 0
                If Level1 = maxLevel Then
                    numOfMaxes += 1
                End If
                If Level2 = maxLevel Then
                    numOfMaxes += 1
                End If
                If Level3 = maxLevel Then
                    numOfMaxes += 1
                End If

                If numOfMaxes = 3 Then
                    ' All three personas are maxes
                    ' Find the lowest arcana
                    Dim minArcana As Integer
                    ' If two personas share the smallest arcana value, the first one tested below
                    ' is chosen.
                    minArcana = Math.Min(Math.Min(Persona1.Arcana, Persona2.Arcana), Persona3.Arcana)

                    If Persona1.Arcana = minArcana Then
                        tmpPersona3 = Persona1
                        tmpPersona1 = Persona2
                        tmpPersona2 = Persona3
                    ElseIf Persona2.Arcana = minArcana Then
                        tmpPersona3 = Persona2
                        tmpPersona1 = Persona1
                        tmpPersona2 = Persona3
                    Else
                        tmpPersona3 = Persona3
                        tmpPersona1 = Persona1
                        tmpPersona2 = Persona2
                    End If
                ElseIf numOfMaxes = 2 Then
                    ' With exactly two maxes, whichever pair is equal must be the top pair, since
                    ' the third level is lower: levels 30, 30 and 12 take this first branch and
                    ' keep Persona3 in the middle.
                    If Level1 = Level2 Then
                        ' First and second persona are same level
                        ' Put third one in the middle
                        If Persona1.Arcana = Math.Min(Persona1.Arcana, Persona2.Arcana) Then
                            tmpPersona3 = Persona1
                            tmpPersona1 = Persona2
                            tmpPersona2 = Persona3
                        Else
                            tmpPersona3 = Persona2
                            tmpPersona1 = Persona1
                            tmpPersona2 = Persona3
                        End If
                    ElseIf Level1 = Level3 Then
                        ' First and third persona are same level
                        ' Put second one in the middle
                        If Persona1.Arcana = Math.Min(Persona1.Arcana, Persona3.Arcana) Then
                            tmpPersona3 = Persona1
                            tmpPersona1 = Persona2
                            tmpPersona2 = Persona3
                        Else
                            tmpPersona3 = Persona3
                            tmpPersona1 = Persona1
                            tmpPersona2 = Persona2
                        End If
                    ElseIf Level2 = Level3 Then
                        ' Second and third persona are same level
                        ' Put first one in the middle
                        If Persona2.Arcana = Math.Min(Persona2.Arcana, Persona3.Arcana) Then
                            tmpPersona3 = Persona2
                            tmpPersona1 = Persona1
                            tmpPersona2 = Persona3
                        Else
                            tmpPersona3 = Persona3
                            tmpPersona1 = Persona1
                            tmpPersona2 = Persona2
                        End If
                    End If
                Else
                    ' With a single max, exactly one of these three tests is true: typed levels
                    ' 12, 40 and 25 make Persona2 the final-round persona, with Persona1 and
                    ' Persona3 fused first.
                    If Level1 = maxLevel Then
                        tmpPersona3 = Persona1
                        tmpPersona1 = Persona2
                        tmpPersona2 = Persona3
                    End If
                    If Level2 = maxLevel Then
                        tmpPersona3 = Persona2
                        tmpPersona1 = Persona1
                        tmpPersona2 = Persona3
                    End If
                    If Level3 = maxLevel Then
                        tmpPersona3 = Persona3
                        tmpPersona1 = Persona1
                        tmpPersona2 = Persona2
                    End If
                End If

                ' 2nd round, do normal fusion on lower two arcanas
                Dim ArcanaResult As Structures.Arcana = Arcana.None
                Try
                    ' The first round applies the ordinary two-arcana table to the two
                    ' lower-priority personas; only the arcana matters here, not any level.
                    ArcanaResult = frmMain.Fusions.GetNormalFusionResult(tmpPersona1.Arcana, tmpPersona2.Arcana)
                Catch ex As Fusions.FusionResultNotFound
                    MsgBox("Triangle fusion, intermediate arcana resulted in an invalid fusion.  (" & tmpPersona1.Arcana.ToString & " + " & tmpPersona2.Arcana.ToString & ")")
                    Exit Sub
                End Try

                ' Last round, do triangle fusion
                FinalArcanaResult = Arcana.None
                Try
                    ' The final round uses a separate triangle table, combining the first-round
                    ' arcana with the held-back persona's arcana.
                    FinalArcanaResult = frmMain.Fusions.GetTriangleFinalFusionResult(ArcanaResult, tmpPersona3.Arcana)
                Catch ex As Exception
                    MsgBox("Triangle fusion, final arcana resulted in an invalid fusion.  (" & ArcanaResult.ToString & " + " & tmpPersona3.Arcana.ToString & ")")
                    Exit Sub
                End Try

                ' Find correct resulting level
                NewPersonaLevel = Math.Floor((Level1 + Level2 + Level3) / 3) + 5

                ' Get resulting persona
                NewPersona = frmMain.Personas.GetPersonaByArcanaAndMinLevel(FinalArcanaResult, NewPersonaLevel)
                ' The level bound uses the typed levels, not stored ones: 10, 20 and 31 give
                ' floor(20.33) = 20, plus 5 = 25, as a minimum within the final arcana.
                If NewPersona Is Nothing Then
                    MsgBox("Sorry, but no result for this fusion exists.  (perhaps no higher-level personas exist?)")
                    Exit Sub
                End If
                lblResultValue.Text = NewPersona.Name
                formPersona.bsPersona.DataSource = NewPersona
                formPersona.Show()
                formPersona.Location = New Point(Me.Location.X + Me.Width + 20, Me.Location.Y + 5)
            End If
        End If
    End Sub

End Class
