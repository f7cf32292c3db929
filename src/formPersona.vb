Imports Combiner.Structures

Public Class formPersona
    Private Sub llblResultSkills_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblResultSkill1.LinkClicked, llblResultSkill2.LinkClicked, llblResultSkill7.LinkClicked, llblResultSkill6.LinkClicked, llblResultSkill5.LinkClicked, llblResultSkill4.LinkClicked, llblResultSkill3.LinkClicked, llblResultSkill8.LinkClicked
        Dim lbl As LinkLabel = sender 'Get the sender for reference

        'Hide any skill forms that are already open
        formAilmentSkill.Hide()
        formAlmightySkill.Hide()
        formElementalSkill.Hide()
        formLightDarkSkill.Hide()
        formPassiveSkill.Hide()
        formPhysicalSkill.Hide()
        formRecoverySupportSkill.Hide()

        ' "n/a" is the text a skill slot shows when nothing is bound. The skill name is the text
        ' before " (", so "Bash (x)" gives IndexOf 5 and a 4-character name, "Bash".
        If lbl.Text <> "n/a" And lbl.Text <> "" Then
            'Temp variable to hold type
            Dim skillType As Type = Nothing

            'Temp variable to hold skill
            Dim skill = frmMain.Skills.FindSkillByName(lbl.Text.Substring(0, lbl.Text.IndexOf("(") - 1), skillType)

            If skillType Is GetType(AlmightySkill) Then
                formAlmightySkill.Fill(CType(skill, AlmightySkill))
                formAlmightySkill.Show()
                ' The skill window is left-aligned with this window and placed 20 pixels below its
                ' bottom edge.
                formAlmightySkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            If skillType Is GetType(AilmentSkill) Then
                formAilmentSkill.Fill(CType(skill, AilmentSkill))
                formAilmentSkill.Show()
                formAilmentSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            If skillType Is GetType(ElementalSkill) Then
                formElementalSkill.Fill(CType(skill, ElementalSkill))
                formElementalSkill.Show()
                formElementalSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            If skillType Is GetType(LightDarkSkill) Then
                formLightDarkSkill.Fill(CType(skill, LightDarkSkill))
                formLightDarkSkill.Show()
                formLightDarkSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            If skillType Is GetType(PassiveSkill) Then
                formPassiveSkill.Fill(CType(skill, PassiveSkill))
                formPassiveSkill.Show()
                formPassiveSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            If skillType Is GetType(PhysicalSkill) Then
                formPhysicalSkill.Fill(CType(skill, PhysicalSkill))
                formPhysicalSkill.Show()
                formPhysicalSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            ' Recovery and support skills share one window, so only the type check differs between
            ' these two blocks.
            If skillType Is GetType(RecoverySkill) Then
                formRecoverySupportSkill.Fill(CType(skill, RecoverySkill))
                formRecoverySupportSkill.Show()
                formRecoverySupportSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

            If skillType Is GetType(SupportSkill) Then
                formRecoverySupportSkill.Fill(CType(skill, SupportSkill))
                formRecoverySupportSkill.Show()
                formRecoverySupportSkill.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height + 20)
            End If

        End If
    End Sub

    'Displays how you make this Persona
    Private Sub btnHowDoIMakeThis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowDoIMakeThis.Click
        'Show the processing form
        formProcessing.Show()
        ' Refresh makes the processing window paint now, because the search below runs on the UI
        ' thread and would otherwise leave it blank until finished.
        formProcessing.Refresh()


        'Initialize result list
        Dim li As New List(Of Fusions.ReverseNormalFusionResult)

        'Deal with special fusions first
        Dim specialFusion = frmMain.Personas.GetPersonaByName(Me.lblResultName.Text).SpecialFusion
        ' The name label is bound to the persona's Name, so its text is the key for every lookup
        ' here.
        Dim uniqueFusion = frmMain.Personas.GetPersonaByName(Me.lblResultName.Text).UniqueFusion

        ' A two-name special fusion takes precedence over a unique one. Either becomes the first
        ' row, and normal reverse fusions are still appended after it.
        If specialFusion.Count = 2 Then
            'Add special fusion to result list
            Dim nfr As New Fusions.ReverseNormalFusionResult
            nfr.Persona1 = frmMain.Personas.GetPersonaByName(specialFusion(0))
            nfr.Persona2 = frmMain.Personas.GetPersonaByName(specialFusion(1))
            nfr.Result = frmMain.Personas.GetPersonaByName(Me.lblResultName.Text)
            li.Add(nfr)
        ElseIf uniqueFusion.Count = 2 Then
            'Add unique fusion to result list
            Dim nfr As New Fusions.ReverseNormalFusionResult
            nfr.Persona1 = frmMain.Personas.GetPersonaByName(uniqueFusion(0))
            nfr.Persona2 = frmMain.Personas.GetPersonaByName(uniqueFusion(1))
            nfr.Result = frmMain.Personas.GetPersonaByName(Me.lblResultName.Text)
            li.Add(nfr)
        ElseIf uniqueFusion.Count > 2 Or specialFusion.Count > 2 Then
            'We have a special fusion (or a unique one) that requires more than two personas (i.e. 3+)
            'This program doesn't support reverse fusions for those instances

            'Build the error text
            Dim error_string As String
            error_string = "The persona [" + Me.lblResultName.Text + "] requires a special fusion involving more than three persona." + vbCrLf + vbCrLf + "This program doesn't support triangle (or higher) reverse fusions (special or not)." + vbCrLf + vbCrLf + "To create this persona, fuse "
            ' This joins the names of the recipe of three or more (special first, else unique) with
            ' ", " and ends with "." so three names A, B, C read "A, B, C.".
            Dim recipe = If(specialFusion.Count > 2, specialFusion, uniqueFusion)
            For i = 0 To recipe.Count - 1
                error_string += recipe(i)
                If i = recipe.Count - 1 Then
                    'Line break
                    error_string += "." + vbCrLf + vbCrLf
                ElseIf i <> recipe.Count - 1 Then
                    'Nothing special
                    error_string += ", "
                End If
            Next

            formProcessing.Hide()
            MsgBox(error_string)

            Return
        End If

        'Add normal fusions to result list
        For Each nr In frmMain.Fusions.ReverseFuseNormal(frmMain.Personas.GetPersonaByName(Me.lblResultName.Text))
            li.Add(nr)
        Next

        'Clear previous recipes
        formReverseFusion.txtTargets.Clear()

        'Add persona name
        formReverseFusion.txtTargets.Text = Me.lblResultName.Text + vbCrLf

        'Set datasource equal to the results
        formReverseFusion.bsNormalFusionResults.DataSource = li


        'Hide the processing form
        formProcessing.Hide()

        'Display the form
        formReverseFusion.Show()
    End Sub


End Class
