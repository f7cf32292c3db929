Imports Combiner.Structures.Fusions

Public Class formReverseFusion

    Private Sub btnReverseFuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverseFuse.Click

        Dim Targets As String = txtTargets.Text
        Dim TargetList As String()
        ' Lines are split on LF, so both LF and CRLF line breaks separate targets. A CR left at the
        ' end of a line is removed by the Target.Trim of every lookup below.
        TargetList = Targets.Split(ControlChars.Lf)

        ' Create a list to store the results
        Dim finalList As New List(Of ReverseNormalFusionResult)

        ' Show the wait form
        formProcessing.Show()
        ' The search runs on the UI thread, so the wait form must paint now, before the loop
        ' blocks painting.
        formProcessing.Refresh()

        Dim Target As String
        For Each Target In TargetList
            ' Ignore blank lines
            If Target.Trim = "" Then
                Continue For
            End If

            If frmMain.Personas.GetPersonaByName(Target.Trim) Is Nothing Then
                MsgBox("Sorry, but [" & Target.Trim & "] is not a valid persona.  Skipping this persona.")
            Else

                Dim specialFusion As List(Of String) = frmMain.Personas.GetPersonaByName(Target.Trim).SpecialFusion
                Dim uniqueFusion As List(Of String) = frmMain.Personas.GetPersonaByName(Target.Trim).UniqueFusion
                ' A unique recipe is checked before a special one, so when both hold exactly two
                ' names, only the unique pair is listed.
                If uniqueFusion.Count = 2 Then
                    ' Know the fusion, as it is only one possible in the whole game.
                    Dim uniqueResult As New ReverseNormalFusionResult

                    uniqueResult.Persona1 = frmMain.Personas.GetPersonaByName(uniqueFusion(0))
                    uniqueResult.Persona2 = frmMain.Personas.GetPersonaByName(uniqueFusion(1))
                    uniqueResult.Result = frmMain.Personas.GetPersonaByName(Target.Trim)

                    finalList.Add(uniqueResult)
                    Continue For
                End If

                If specialFusion.Count = 2 Then
                    ' Know the special fusion if we've been given it
                    Dim specialResult As New ReverseNormalFusionResult

                    specialResult.Persona1 = frmMain.Personas.GetPersonaByName(specialFusion(0))
                    specialResult.Persona2 = frmMain.Personas.GetPersonaByName(specialFusion(1))
                    specialResult.Result = frmMain.Personas.GetPersonaByName(Target.Trim)

                    finalList.Add(specialResult)
                    Continue For
                End If

                ' Reached only when neither list holds exactly two names. Only a message is shown
                ' and no rows are added for this target.
                If (specialFusion.Count > 2 Or uniqueFusion.Count > 2) Then
                    ' We've been given a special fusion that requires either more than 3 persona, or a triangle special fusion
                    Dim msgString As String = "The persona [" & Target.Trim & "] requires a special fusion involving more than three persona." & vbCrLf & vbCrLf & _
                    "This program doesn't support triangle (or higher) reverse fusions (special or not)." & vbCrLf & vbCrLf & _
                    "To create this persona, fuse "

                    ' Joins the names of the recipe of three or more (special first, else unique) with
                    ' commas and ends with a period. For example, three names A, B, C give "A, B, C.".
                    Dim recipe As List(Of String) = If(specialFusion.Count > 2, specialFusion, uniqueFusion)
                    For i As Integer = 0 To recipe.Count - 1
                        msgString = msgString & recipe(i)

                        If i = recipe.Count - 1 Then
                            msgString = msgString & "." & vbCrLf & vbCrLf
                        ElseIf (Not i = recipe.Count - 1) Then
                            msgString = msgString & ", "
                        End If
                    Next

                    msgString = msgString & "The results for any other selected personas selected will now be displayed."
                    MsgBox(msgString)
                Else
                    ' Calculate reverse fusions as normal
                    For Each result As ReverseNormalFusionResult In frmMain.Fusions.ReverseFuseNormal(frmMain.Personas.GetPersonaByName(Target.Trim))
                        finalList.Add(result)
                    Next
                End If

            End If
        Next

        ' Hide the wait form
        formProcessing.Hide()

        ' Rebinding replaces any earlier results. An empty list clears the grid.
        bsNormalFusionResults.DataSource = finalList
    End Sub

    Private Sub formReverseFusion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hide the wait form in case it is shown
        formProcessing.Hide()
    End Sub
End Class
