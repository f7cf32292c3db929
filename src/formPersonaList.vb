Imports Combiner.Structures

''' <summary>
''' Search window for personas. It turns the name, arcana, level, stat, affinity and eight
''' skill-slot inputs into a PersonaFilter. It lists the matches from frmMain.Personas.FindPersonas,
''' and it shows the picked persona in formPersona.
''' </summary>
Public Class formPersonaList
    ' The three combo boxes of each skill slot, by slot.
    Private m_skillTypes() As ComboBox
    Private m_skillSubTypes() As ComboBox
    Private m_skillNames() As ComboBox

    Private Sub formPersonaList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three arrays must be set before any FillWithEnum call. Setting SelectedIndex there
        ' raises cmbSkillType_SelectedIndexChanged, which indexes these arrays by slot.
        m_skillTypes = New ComboBox() {cmbSkillType1, cmbSkillType2, cmbSkillType3, cmbSkillType4, cmbSkillType5, cmbSkillType6, cmbSkillType7, cmbSkillType8}
        m_skillSubTypes = New ComboBox() {cmbSkillSubType1, cmbSkillSubType2, cmbSkillSubType3, cmbSkillSubType4, cmbSkillSubType5, cmbSkillSubType6, cmbSkillSubType7, cmbSkillSubType8}
        m_skillNames = New ComboBox() {cmbSkillName1, cmbSkillName2, cmbSkillName3, cmbSkillName4, cmbSkillName5, cmbSkillName6, cmbSkillName7, cmbSkillName8}

        ' Arcana.None means any arcana, so it is selected first.
        FillWithEnum(cmbArcana, GetType(Arcana))
        ' FillWithEnum has already picked index 0, which is Fool. This changes the pick to the
        ' boxed Arcana.None item, which is the last item in the list.
        cmbArcana.SelectedItem = Arcana.None
        ' Each element box starts on index 0, which is AffinityType.None.
        For Each cmb As ComboBox In New ComboBox() {cmbPhysical, cmbFire, cmbIce, cmbElectricity, cmbWind, cmbLight, cmbDark}
            FillWithEnum(cmb, GetType(AffinityType))
        Next
        ' Selecting a type or sub-type fills the slot's name list.
        For i As Integer = 0 To 7
            ' Filling the type box fires the slot handler while the sub-type box is still empty,
            ' so the handler returns early. The sub-type fill on the next line fires it again with
            ' both values set, and that call fills the name list.
            FillWithEnum(m_skillTypes(i), GetType(SkillSearchType))
            FillWithEnum(m_skillSubTypes(i), GetType(SkillSearchSubType))
        Next
    End Sub

    ''' <summary>
    ''' Lists the enum's values in their declared order and picks the first. The pick raises
    ''' SelectedIndexChanged whenever the box had no selection or a different one.
    ''' </summary>
    Private Sub FillWithEnum(ByVal cmb As ComboBox, ByVal enumType As Type)
        cmb.Items.Clear()
        For Each value As Object In [Enum].GetValues(enumType)
            cmb.Items.Add(value)
        Next
        cmb.SelectedIndex = 0
    End Sub

    Private Sub cmbSkillType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        cmbSkillType1.SelectedIndexChanged, cmbSkillType2.SelectedIndexChanged, cmbSkillType3.SelectedIndexChanged, cmbSkillType4.SelectedIndexChanged, _
        cmbSkillType5.SelectedIndexChanged, cmbSkillType6.SelectedIndexChanged, cmbSkillType7.SelectedIndexChanged, cmbSkillType8.SelectedIndexChanged, _
        cmbSkillSubType1.SelectedIndexChanged, cmbSkillSubType2.SelectedIndexChanged, cmbSkillSubType3.SelectedIndexChanged, cmbSkillSubType4.SelectedIndexChanged, _
        cmbSkillSubType5.SelectedIndexChanged, cmbSkillSubType6.SelectedIndexChanged, cmbSkillSubType7.SelectedIndexChanged, cmbSkillSubType8.SelectedIndexChanged
        ' The sender is one of the sixteen handled boxes, so one of the two lookups finds it. Slot
        ' i covers the boxes numbered i + 1. For example, cmbSkillSubType3 is not found among the
        ' types, so the second lookup gives 2.
        Dim slot As Integer = Array.IndexOf(m_skillTypes, sender)
        If slot = -1 Then slot = Array.IndexOf(m_skillSubTypes, sender)
        ' A box can be empty while the form is loading, and then there is nothing to list yet.
        If m_skillTypes(slot).SelectedItem Is Nothing OrElse m_skillSubTypes(slot).SelectedItem Is Nothing Then Exit Sub

        ' The blank name, listed first, means any skill of the chosen type and sub-type.
        m_skillNames(slot).Items.Clear()
        m_skillNames(slot).Items.Add("")
        ' The selected items are passed as Object, boxed enum values. For example, Elemental with
        ' Ice gives Bufu, Bufula and Mabufu, so the box holds "", Bufu, Bufula, Mabufu.
        For Each skillName As String In frmMain.Skills.GetSkillNames(m_skillTypes(slot).SelectedItem, m_skillSubTypes(slot).SelectedItem)
            m_skillNames(slot).Items.Add(skillName)
        Next
        ' Clearing the items drops the selection, so this puts the box back on the blank entry.
        m_skillNames(slot).SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' A blank box gives -1, which FindPersonas reads as unset. Returns False when the box holds
    ''' something other than a whole number.
    ''' </summary>
    Private Function ReadNumber(ByVal txt As TextBox, ByRef number As Integer) As Boolean
        ' A box holding only spaces counts as blank.
        If txt.Text.Trim = "" Then
            number = -1
            Return True
        End If
        ' When parsing fails, TryParse leaves number at 0.
        Return Integer.TryParse(txt.Text.Trim, number)
    End Function

    ''' <summary>
    ''' Reads every input into the filter. Returns False, with the filter unfinished, when a level
    ''' or stat box is not a number.
    ''' </summary>
    Friend Function ReadFilter(ByRef filter As PersonaFilter) As Boolean
        ' The boxes are joined with And, not AndAlso, so every box is read. Each box that parses
        ' is stored even after an earlier one fails. A failed box leaves 0 in its field.
        If Not (ReadNumber(txtMinLevel, filter.MinLevel) And ReadNumber(txtMaxLevel, filter.MaxLevel) _
            And ReadNumber(txtStrength, filter.Strength) And ReadNumber(txtMagic, filter.Magic) _
            And ReadNumber(txtEndurance, filter.Endurance) And ReadNumber(txtAgility, filter.Agility) _
            And ReadNumber(txtLuck, filter.Luck)) Then Return False

        filter.Name = txtName.Text.Trim
        ' Each SelectedItem is a boxed enum value and is stored in the matching filter field.
        filter.Arcana = cmbArcana.SelectedItem

        ' Each element passes three values: whether to test it, the any-positive flag, and the
        ' affinity to match.
        filter.CheckPhysical = chkPhysical.Checked
        filter.PhysicalAnyPositive = chkPhysicalAnyPositive.Checked
        filter.Physical = cmbPhysical.SelectedItem
        filter.CheckFire = chkFire.Checked
        filter.FireAnyPositive = chkFireAnyPositive.Checked
        filter.Fire = cmbFire.SelectedItem
        filter.CheckIce = chkIce.Checked
        filter.IceAnyPositive = chkIceAnyPositive.Checked
        filter.Ice = cmbIce.SelectedItem
        filter.CheckElectricity = chkElectricity.Checked
        filter.ElectricityAnyPositive = chkElectricityAnyPositive.Checked
        filter.Electricity = cmbElectricity.SelectedItem
        filter.CheckWind = chkWind.Checked
        filter.WindAnyPositive = chkWindAnyPositive.Checked
        filter.Wind = cmbWind.SelectedItem
        filter.CheckLight = chkLight.Checked
        filter.LightAnyPositive = chkLightAnyPositive.Checked
        filter.Light = cmbLight.SelectedItem
        filter.CheckDark = chkDark.Checked
        filter.DarkAnyPositive = chkDarkAnyPositive.Checked
        filter.Dark = cmbDark.SelectedItem

        ' The name comes from Text, so the blank first entry passes "" for any skill of the slot's
        ' type and sub-type.
        filter.SkillType1 = cmbSkillType1.SelectedItem
        filter.SkillSubType1 = cmbSkillSubType1.SelectedItem
        filter.SkillName1 = cmbSkillName1.Text
        filter.SkillType2 = cmbSkillType2.SelectedItem
        filter.SkillSubType2 = cmbSkillSubType2.SelectedItem
        filter.SkillName2 = cmbSkillName2.Text
        filter.SkillType3 = cmbSkillType3.SelectedItem
        filter.SkillSubType3 = cmbSkillSubType3.SelectedItem
        filter.SkillName3 = cmbSkillName3.Text
        filter.SkillType4 = cmbSkillType4.SelectedItem
        filter.SkillSubType4 = cmbSkillSubType4.SelectedItem
        filter.SkillName4 = cmbSkillName4.Text
        filter.SkillType5 = cmbSkillType5.SelectedItem
        filter.SkillSubType5 = cmbSkillSubType5.SelectedItem
        filter.SkillName5 = cmbSkillName5.Text
        filter.SkillType6 = cmbSkillType6.SelectedItem
        filter.SkillSubType6 = cmbSkillSubType6.SelectedItem
        filter.SkillName6 = cmbSkillName6.Text
        filter.SkillType7 = cmbSkillType7.SelectedItem
        filter.SkillSubType7 = cmbSkillSubType7.SelectedItem
        filter.SkillName7 = cmbSkillName7.Text
        filter.SkillType8 = cmbSkillType8.SelectedItem
        filter.SkillSubType8 = cmbSkillSubType8.SelectedItem
        filter.SkillName8 = cmbSkillName8.Text
        Return True
    End Function

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim filter As New PersonaFilter
        ' When reading fails, the previous result list stays as it was.
        If Not ReadFilter(filter) Then
            MsgBox("ERROR: Levels and stats must be numeric!")
            Exit Sub
        End If

        ' FindPersonas returns the matches sorted by level.
        lstPersonas.Items.Clear()
        ' The list holds the Persona objects themselves, so the selection handler can bind one
        ' directly.
        For Each p As Persona In frmMain.Personas.FindPersonas(filter)
            lstPersonas.Items.Add(p)
        Next
    End Sub

    Private Sub lstPersonas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPersonas.SelectedIndexChanged
        ' There is nothing to show when no item is selected.
        If lstPersonas.SelectedItem Is Nothing Then Exit Sub

        ' The detail window opens 20 px to the right of this form and 5 px lower, as from formFusion.
        formPersona.bsPersona.DataSource = lstPersonas.SelectedItem
        formPersona.Show()
        ' The detail window is placed after Show. For example, with this form at X 100, Y 50 and
        ' width 600, the detail window goes to 720, 55.
        formPersona.Location = New Point(Me.Location.X + Me.Width + 20, Me.Location.Y + 5)
    End Sub
End Class
