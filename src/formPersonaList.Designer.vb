<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPersonaList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblLevel = New System.Windows.Forms.Label
        Me.txtMinLevel = New System.Windows.Forms.TextBox
        Me.lblLevelTo = New System.Windows.Forms.Label
        Me.txtMaxLevel = New System.Windows.Forms.TextBox
        Me.lblArcana = New System.Windows.Forms.Label
        Me.cmbArcana = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblStrength = New System.Windows.Forms.Label
        Me.txtStrength = New System.Windows.Forms.TextBox
        Me.lblMagic = New System.Windows.Forms.Label
        Me.txtMagic = New System.Windows.Forms.TextBox
        Me.lblEndurance = New System.Windows.Forms.Label
        Me.txtEndurance = New System.Windows.Forms.TextBox
        Me.lblAgility = New System.Windows.Forms.Label
        Me.txtAgility = New System.Windows.Forms.TextBox
        Me.lblLuck = New System.Windows.Forms.Label
        Me.txtLuck = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkPhysical = New System.Windows.Forms.CheckBox
        Me.chkPhysicalAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbPhysical = New System.Windows.Forms.ComboBox
        Me.chkFire = New System.Windows.Forms.CheckBox
        Me.chkFireAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbFire = New System.Windows.Forms.ComboBox
        Me.chkIce = New System.Windows.Forms.CheckBox
        Me.chkIceAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbIce = New System.Windows.Forms.ComboBox
        Me.chkElectricity = New System.Windows.Forms.CheckBox
        Me.chkElectricityAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbElectricity = New System.Windows.Forms.ComboBox
        Me.chkWind = New System.Windows.Forms.CheckBox
        Me.chkWindAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbWind = New System.Windows.Forms.ComboBox
        Me.chkLight = New System.Windows.Forms.CheckBox
        Me.chkLightAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbLight = New System.Windows.Forms.ComboBox
        Me.chkDark = New System.Windows.Forms.CheckBox
        Me.chkDarkAnyPositive = New System.Windows.Forms.CheckBox
        Me.cmbDark = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblSkill1 = New System.Windows.Forms.Label
        Me.cmbSkillType1 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType1 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName1 = New System.Windows.Forms.ComboBox
        Me.lblSkill2 = New System.Windows.Forms.Label
        Me.cmbSkillType2 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType2 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName2 = New System.Windows.Forms.ComboBox
        Me.lblSkill3 = New System.Windows.Forms.Label
        Me.cmbSkillType3 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType3 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName3 = New System.Windows.Forms.ComboBox
        Me.lblSkill4 = New System.Windows.Forms.Label
        Me.cmbSkillType4 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType4 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName4 = New System.Windows.Forms.ComboBox
        Me.lblSkill5 = New System.Windows.Forms.Label
        Me.cmbSkillType5 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType5 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName5 = New System.Windows.Forms.ComboBox
        Me.lblSkill6 = New System.Windows.Forms.Label
        Me.cmbSkillType6 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType6 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName6 = New System.Windows.Forms.ComboBox
        Me.lblSkill7 = New System.Windows.Forms.Label
        Me.cmbSkillType7 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType7 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName7 = New System.Windows.Forms.ComboBox
        Me.lblSkill8 = New System.Windows.Forms.Label
        Me.cmbSkillType8 = New System.Windows.Forms.ComboBox
        Me.cmbSkillSubType8 = New System.Windows.Forms.ComboBox
        Me.cmbSkillName8 = New System.Windows.Forms.ComboBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.lstPersonas = New System.Windows.Forms.ListBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(12, 15)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(49, 17)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(95, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(180, 22)
        Me.txtName.TabIndex = 1
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.Location = New System.Drawing.Point(12, 43)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(46, 17)
        Me.lblLevel.TabIndex = 2
        Me.lblLevel.Text = "Level:"
        '
        'txtMinLevel
        '
        Me.txtMinLevel.Location = New System.Drawing.Point(95, 40)
        Me.txtMinLevel.Name = "txtMinLevel"
        Me.txtMinLevel.Size = New System.Drawing.Size(70, 22)
        Me.txtMinLevel.TabIndex = 3
        '
        'lblLevelTo
        '
        Me.lblLevelTo.AutoSize = True
        Me.lblLevelTo.Location = New System.Drawing.Point(171, 43)
        Me.lblLevelTo.Name = "lblLevelTo"
        Me.lblLevelTo.Size = New System.Drawing.Size(20, 17)
        Me.lblLevelTo.TabIndex = 4
        Me.lblLevelTo.Text = "to"
        '
        'txtMaxLevel
        '
        Me.txtMaxLevel.Location = New System.Drawing.Point(205, 40)
        Me.txtMaxLevel.Name = "txtMaxLevel"
        Me.txtMaxLevel.Size = New System.Drawing.Size(70, 22)
        Me.txtMaxLevel.TabIndex = 5
        '
        'lblArcana
        '
        Me.lblArcana.AutoSize = True
        Me.lblArcana.Location = New System.Drawing.Point(12, 71)
        Me.lblArcana.Name = "lblArcana"
        Me.lblArcana.Size = New System.Drawing.Size(55, 17)
        Me.lblArcana.TabIndex = 6
        Me.lblArcana.Text = "Arcana:"
        '
        'cmbArcana
        '
        Me.cmbArcana.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArcana.FormattingEnabled = True
        Me.cmbArcana.Location = New System.Drawing.Point(95, 68)
        Me.cmbArcana.Name = "cmbArcana"
        Me.cmbArcana.Size = New System.Drawing.Size(180, 24)
        Me.cmbArcana.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblStrength)
        Me.GroupBox1.Controls.Add(Me.txtStrength)
        Me.GroupBox1.Controls.Add(Me.lblMagic)
        Me.GroupBox1.Controls.Add(Me.txtMagic)
        Me.GroupBox1.Controls.Add(Me.lblEndurance)
        Me.GroupBox1.Controls.Add(Me.txtEndurance)
        Me.GroupBox1.Controls.Add(Me.lblAgility)
        Me.GroupBox1.Controls.Add(Me.txtAgility)
        Me.GroupBox1.Controls.Add(Me.lblLuck)
        Me.GroupBox1.Controls.Add(Me.txtLuck)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 165)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.Text = " Minimum Stats "
        '
        'lblStrength
        '
        Me.lblStrength.AutoSize = True
        Me.lblStrength.Location = New System.Drawing.Point(10, 25)
        Me.lblStrength.Name = "lblStrength"
        Me.lblStrength.Size = New System.Drawing.Size(70, 17)
        Me.lblStrength.TabIndex = 9
        Me.lblStrength.Text = "Strength:"
        '
        'txtStrength
        '
        Me.txtStrength.Location = New System.Drawing.Point(100, 22)
        Me.txtStrength.Name = "txtStrength"
        Me.txtStrength.Size = New System.Drawing.Size(70, 22)
        Me.txtStrength.TabIndex = 10
        '
        'lblMagic
        '
        Me.lblMagic.AutoSize = True
        Me.lblMagic.Location = New System.Drawing.Point(10, 52)
        Me.lblMagic.Name = "lblMagic"
        Me.lblMagic.Size = New System.Drawing.Size(70, 17)
        Me.lblMagic.TabIndex = 11
        Me.lblMagic.Text = "Magic:"
        '
        'txtMagic
        '
        Me.txtMagic.Location = New System.Drawing.Point(100, 49)
        Me.txtMagic.Name = "txtMagic"
        Me.txtMagic.Size = New System.Drawing.Size(70, 22)
        Me.txtMagic.TabIndex = 12
        '
        'lblEndurance
        '
        Me.lblEndurance.AutoSize = True
        Me.lblEndurance.Location = New System.Drawing.Point(10, 79)
        Me.lblEndurance.Name = "lblEndurance"
        Me.lblEndurance.Size = New System.Drawing.Size(70, 17)
        Me.lblEndurance.TabIndex = 13
        Me.lblEndurance.Text = "Endurance:"
        '
        'txtEndurance
        '
        Me.txtEndurance.Location = New System.Drawing.Point(100, 76)
        Me.txtEndurance.Name = "txtEndurance"
        Me.txtEndurance.Size = New System.Drawing.Size(70, 22)
        Me.txtEndurance.TabIndex = 14
        '
        'lblAgility
        '
        Me.lblAgility.AutoSize = True
        Me.lblAgility.Location = New System.Drawing.Point(10, 106)
        Me.lblAgility.Name = "lblAgility"
        Me.lblAgility.Size = New System.Drawing.Size(70, 17)
        Me.lblAgility.TabIndex = 15
        Me.lblAgility.Text = "Agility:"
        '
        'txtAgility
        '
        Me.txtAgility.Location = New System.Drawing.Point(100, 103)
        Me.txtAgility.Name = "txtAgility"
        Me.txtAgility.Size = New System.Drawing.Size(70, 22)
        Me.txtAgility.TabIndex = 16
        '
        'lblLuck
        '
        Me.lblLuck.AutoSize = True
        Me.lblLuck.Location = New System.Drawing.Point(10, 133)
        Me.lblLuck.Name = "lblLuck"
        Me.lblLuck.Size = New System.Drawing.Size(70, 17)
        Me.lblLuck.TabIndex = 17
        Me.lblLuck.Text = "Luck:"
        '
        'txtLuck
        '
        Me.txtLuck.Location = New System.Drawing.Point(100, 130)
        Me.txtLuck.Name = "txtLuck"
        Me.txtLuck.Size = New System.Drawing.Size(70, 22)
        Me.txtLuck.TabIndex = 18
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkPhysical)
        Me.GroupBox2.Controls.Add(Me.chkPhysicalAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbPhysical)
        Me.GroupBox2.Controls.Add(Me.chkFire)
        Me.GroupBox2.Controls.Add(Me.chkFireAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbFire)
        Me.GroupBox2.Controls.Add(Me.chkIce)
        Me.GroupBox2.Controls.Add(Me.chkIceAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbIce)
        Me.GroupBox2.Controls.Add(Me.chkElectricity)
        Me.GroupBox2.Controls.Add(Me.chkElectricityAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbElectricity)
        Me.GroupBox2.Controls.Add(Me.chkWind)
        Me.GroupBox2.Controls.Add(Me.chkWindAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbWind)
        Me.GroupBox2.Controls.Add(Me.chkLight)
        Me.GroupBox2.Controls.Add(Me.chkLightAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbLight)
        Me.GroupBox2.Controls.Add(Me.chkDark)
        Me.GroupBox2.Controls.Add(Me.chkDarkAnyPositive)
        Me.GroupBox2.Controls.Add(Me.cmbDark)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Location = New System.Drawing.Point(12, 275)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(263, 225)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.Text = " Affinities "
        '
        'chkPhysical
        '
        Me.chkPhysical.AutoSize = True
        Me.chkPhysical.UseVisualStyleBackColor = True
        Me.chkPhysical.Location = New System.Drawing.Point(10, 22)
        Me.chkPhysical.Name = "chkPhysical"
        Me.chkPhysical.Size = New System.Drawing.Size(95, 21)
        Me.chkPhysical.TabIndex = 20
        Me.chkPhysical.Text = "Physical"
        '
        'chkPhysicalAnyPositive
        '
        Me.chkPhysicalAnyPositive.AutoSize = True
        Me.chkPhysicalAnyPositive.UseVisualStyleBackColor = True
        Me.chkPhysicalAnyPositive.Location = New System.Drawing.Point(105, 22)
        Me.chkPhysicalAnyPositive.Name = "chkPhysicalAnyPositive"
        Me.chkPhysicalAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkPhysicalAnyPositive.TabIndex = 21
        Me.chkPhysicalAnyPositive.Text = "Any +"
        '
        'cmbPhysical
        '
        Me.cmbPhysical.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPhysical.FormattingEnabled = True
        Me.cmbPhysical.Location = New System.Drawing.Point(178, 20)
        Me.cmbPhysical.Name = "cmbPhysical"
        Me.cmbPhysical.Size = New System.Drawing.Size(78, 24)
        Me.cmbPhysical.TabIndex = 22
        '
        'chkFire
        '
        Me.chkFire.AutoSize = True
        Me.chkFire.UseVisualStyleBackColor = True
        Me.chkFire.Location = New System.Drawing.Point(10, 50)
        Me.chkFire.Name = "chkFire"
        Me.chkFire.Size = New System.Drawing.Size(95, 21)
        Me.chkFire.TabIndex = 23
        Me.chkFire.Text = "Fire"
        '
        'chkFireAnyPositive
        '
        Me.chkFireAnyPositive.AutoSize = True
        Me.chkFireAnyPositive.UseVisualStyleBackColor = True
        Me.chkFireAnyPositive.Location = New System.Drawing.Point(105, 50)
        Me.chkFireAnyPositive.Name = "chkFireAnyPositive"
        Me.chkFireAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkFireAnyPositive.TabIndex = 24
        Me.chkFireAnyPositive.Text = "Any +"
        '
        'cmbFire
        '
        Me.cmbFire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFire.FormattingEnabled = True
        Me.cmbFire.Location = New System.Drawing.Point(178, 48)
        Me.cmbFire.Name = "cmbFire"
        Me.cmbFire.Size = New System.Drawing.Size(78, 24)
        Me.cmbFire.TabIndex = 25
        '
        'chkIce
        '
        Me.chkIce.AutoSize = True
        Me.chkIce.UseVisualStyleBackColor = True
        Me.chkIce.Location = New System.Drawing.Point(10, 78)
        Me.chkIce.Name = "chkIce"
        Me.chkIce.Size = New System.Drawing.Size(95, 21)
        Me.chkIce.TabIndex = 26
        Me.chkIce.Text = "Ice"
        '
        'chkIceAnyPositive
        '
        Me.chkIceAnyPositive.AutoSize = True
        Me.chkIceAnyPositive.UseVisualStyleBackColor = True
        Me.chkIceAnyPositive.Location = New System.Drawing.Point(105, 78)
        Me.chkIceAnyPositive.Name = "chkIceAnyPositive"
        Me.chkIceAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkIceAnyPositive.TabIndex = 27
        Me.chkIceAnyPositive.Text = "Any +"
        '
        'cmbIce
        '
        Me.cmbIce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIce.FormattingEnabled = True
        Me.cmbIce.Location = New System.Drawing.Point(178, 76)
        Me.cmbIce.Name = "cmbIce"
        Me.cmbIce.Size = New System.Drawing.Size(78, 24)
        Me.cmbIce.TabIndex = 28
        '
        'chkElectricity
        '
        Me.chkElectricity.AutoSize = True
        Me.chkElectricity.UseVisualStyleBackColor = True
        Me.chkElectricity.Location = New System.Drawing.Point(10, 106)
        Me.chkElectricity.Name = "chkElectricity"
        Me.chkElectricity.Size = New System.Drawing.Size(95, 21)
        Me.chkElectricity.TabIndex = 29
        Me.chkElectricity.Text = "Electricity"
        '
        'chkElectricityAnyPositive
        '
        Me.chkElectricityAnyPositive.AutoSize = True
        Me.chkElectricityAnyPositive.UseVisualStyleBackColor = True
        Me.chkElectricityAnyPositive.Location = New System.Drawing.Point(105, 106)
        Me.chkElectricityAnyPositive.Name = "chkElectricityAnyPositive"
        Me.chkElectricityAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkElectricityAnyPositive.TabIndex = 30
        Me.chkElectricityAnyPositive.Text = "Any +"
        '
        'cmbElectricity
        '
        Me.cmbElectricity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbElectricity.FormattingEnabled = True
        Me.cmbElectricity.Location = New System.Drawing.Point(178, 104)
        Me.cmbElectricity.Name = "cmbElectricity"
        Me.cmbElectricity.Size = New System.Drawing.Size(78, 24)
        Me.cmbElectricity.TabIndex = 31
        '
        'chkWind
        '
        Me.chkWind.AutoSize = True
        Me.chkWind.UseVisualStyleBackColor = True
        Me.chkWind.Location = New System.Drawing.Point(10, 134)
        Me.chkWind.Name = "chkWind"
        Me.chkWind.Size = New System.Drawing.Size(95, 21)
        Me.chkWind.TabIndex = 32
        Me.chkWind.Text = "Wind"
        '
        'chkWindAnyPositive
        '
        Me.chkWindAnyPositive.AutoSize = True
        Me.chkWindAnyPositive.UseVisualStyleBackColor = True
        Me.chkWindAnyPositive.Location = New System.Drawing.Point(105, 134)
        Me.chkWindAnyPositive.Name = "chkWindAnyPositive"
        Me.chkWindAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkWindAnyPositive.TabIndex = 33
        Me.chkWindAnyPositive.Text = "Any +"
        '
        'cmbWind
        '
        Me.cmbWind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWind.FormattingEnabled = True
        Me.cmbWind.Location = New System.Drawing.Point(178, 132)
        Me.cmbWind.Name = "cmbWind"
        Me.cmbWind.Size = New System.Drawing.Size(78, 24)
        Me.cmbWind.TabIndex = 34
        '
        'chkLight
        '
        Me.chkLight.AutoSize = True
        Me.chkLight.UseVisualStyleBackColor = True
        Me.chkLight.Location = New System.Drawing.Point(10, 162)
        Me.chkLight.Name = "chkLight"
        Me.chkLight.Size = New System.Drawing.Size(95, 21)
        Me.chkLight.TabIndex = 35
        Me.chkLight.Text = "Light"
        '
        'chkLightAnyPositive
        '
        Me.chkLightAnyPositive.AutoSize = True
        Me.chkLightAnyPositive.UseVisualStyleBackColor = True
        Me.chkLightAnyPositive.Location = New System.Drawing.Point(105, 162)
        Me.chkLightAnyPositive.Name = "chkLightAnyPositive"
        Me.chkLightAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkLightAnyPositive.TabIndex = 36
        Me.chkLightAnyPositive.Text = "Any +"
        '
        'cmbLight
        '
        Me.cmbLight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLight.FormattingEnabled = True
        Me.cmbLight.Location = New System.Drawing.Point(178, 160)
        Me.cmbLight.Name = "cmbLight"
        Me.cmbLight.Size = New System.Drawing.Size(78, 24)
        Me.cmbLight.TabIndex = 37
        '
        'chkDark
        '
        Me.chkDark.AutoSize = True
        Me.chkDark.UseVisualStyleBackColor = True
        Me.chkDark.Location = New System.Drawing.Point(10, 190)
        Me.chkDark.Name = "chkDark"
        Me.chkDark.Size = New System.Drawing.Size(95, 21)
        Me.chkDark.TabIndex = 38
        Me.chkDark.Text = "Dark"
        '
        'chkDarkAnyPositive
        '
        Me.chkDarkAnyPositive.AutoSize = True
        Me.chkDarkAnyPositive.UseVisualStyleBackColor = True
        Me.chkDarkAnyPositive.Location = New System.Drawing.Point(105, 190)
        Me.chkDarkAnyPositive.Name = "chkDarkAnyPositive"
        Me.chkDarkAnyPositive.Size = New System.Drawing.Size(62, 21)
        Me.chkDarkAnyPositive.TabIndex = 39
        Me.chkDarkAnyPositive.Text = "Any +"
        '
        'cmbDark
        '
        Me.cmbDark.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDark.FormattingEnabled = True
        Me.cmbDark.Location = New System.Drawing.Point(178, 188)
        Me.cmbDark.Name = "cmbDark"
        Me.cmbDark.Size = New System.Drawing.Size(78, 24)
        Me.cmbDark.TabIndex = 40
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblSkill1)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType1)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType1)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName1)
        Me.GroupBox3.Controls.Add(Me.lblSkill2)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType2)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType2)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName2)
        Me.GroupBox3.Controls.Add(Me.lblSkill3)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType3)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType3)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName3)
        Me.GroupBox3.Controls.Add(Me.lblSkill4)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType4)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType4)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName4)
        Me.GroupBox3.Controls.Add(Me.lblSkill5)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType5)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType5)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName5)
        Me.GroupBox3.Controls.Add(Me.lblSkill6)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType6)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType6)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName6)
        Me.GroupBox3.Controls.Add(Me.lblSkill7)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType7)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType7)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName7)
        Me.GroupBox3.Controls.Add(Me.lblSkill8)
        Me.GroupBox3.Controls.Add(Me.cmbSkillType8)
        Me.GroupBox3.Controls.Add(Me.cmbSkillSubType8)
        Me.GroupBox3.Controls.Add(Me.cmbSkillName8)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Location = New System.Drawing.Point(285, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(470, 270)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.Text = " Skills "
        '
        'lblSkill1
        '
        Me.lblSkill1.AutoSize = True
        Me.lblSkill1.Location = New System.Drawing.Point(10, 25)
        Me.lblSkill1.Name = "lblSkill1"
        Me.lblSkill1.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill1.TabIndex = 42
        Me.lblSkill1.Text = "Skill 1:"
        '
        'cmbSkillType1
        '
        Me.cmbSkillType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType1.FormattingEnabled = True
        Me.cmbSkillType1.Location = New System.Drawing.Point(75, 22)
        Me.cmbSkillType1.Name = "cmbSkillType1"
        Me.cmbSkillType1.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType1.TabIndex = 43
        '
        'cmbSkillSubType1
        '
        Me.cmbSkillSubType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType1.FormattingEnabled = True
        Me.cmbSkillSubType1.Location = New System.Drawing.Point(205, 22)
        Me.cmbSkillSubType1.Name = "cmbSkillSubType1"
        Me.cmbSkillSubType1.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType1.TabIndex = 44
        '
        'cmbSkillName1
        '
        Me.cmbSkillName1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName1.FormattingEnabled = True
        Me.cmbSkillName1.Location = New System.Drawing.Point(335, 22)
        Me.cmbSkillName1.Name = "cmbSkillName1"
        Me.cmbSkillName1.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName1.TabIndex = 45
        '
        'lblSkill2
        '
        Me.lblSkill2.AutoSize = True
        Me.lblSkill2.Location = New System.Drawing.Point(10, 55)
        Me.lblSkill2.Name = "lblSkill2"
        Me.lblSkill2.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill2.TabIndex = 46
        Me.lblSkill2.Text = "Skill 2:"
        '
        'cmbSkillType2
        '
        Me.cmbSkillType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType2.FormattingEnabled = True
        Me.cmbSkillType2.Location = New System.Drawing.Point(75, 52)
        Me.cmbSkillType2.Name = "cmbSkillType2"
        Me.cmbSkillType2.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType2.TabIndex = 47
        '
        'cmbSkillSubType2
        '
        Me.cmbSkillSubType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType2.FormattingEnabled = True
        Me.cmbSkillSubType2.Location = New System.Drawing.Point(205, 52)
        Me.cmbSkillSubType2.Name = "cmbSkillSubType2"
        Me.cmbSkillSubType2.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType2.TabIndex = 48
        '
        'cmbSkillName2
        '
        Me.cmbSkillName2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName2.FormattingEnabled = True
        Me.cmbSkillName2.Location = New System.Drawing.Point(335, 52)
        Me.cmbSkillName2.Name = "cmbSkillName2"
        Me.cmbSkillName2.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName2.TabIndex = 49
        '
        'lblSkill3
        '
        Me.lblSkill3.AutoSize = True
        Me.lblSkill3.Location = New System.Drawing.Point(10, 85)
        Me.lblSkill3.Name = "lblSkill3"
        Me.lblSkill3.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill3.TabIndex = 50
        Me.lblSkill3.Text = "Skill 3:"
        '
        'cmbSkillType3
        '
        Me.cmbSkillType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType3.FormattingEnabled = True
        Me.cmbSkillType3.Location = New System.Drawing.Point(75, 82)
        Me.cmbSkillType3.Name = "cmbSkillType3"
        Me.cmbSkillType3.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType3.TabIndex = 51
        '
        'cmbSkillSubType3
        '
        Me.cmbSkillSubType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType3.FormattingEnabled = True
        Me.cmbSkillSubType3.Location = New System.Drawing.Point(205, 82)
        Me.cmbSkillSubType3.Name = "cmbSkillSubType3"
        Me.cmbSkillSubType3.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType3.TabIndex = 52
        '
        'cmbSkillName3
        '
        Me.cmbSkillName3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName3.FormattingEnabled = True
        Me.cmbSkillName3.Location = New System.Drawing.Point(335, 82)
        Me.cmbSkillName3.Name = "cmbSkillName3"
        Me.cmbSkillName3.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName3.TabIndex = 53
        '
        'lblSkill4
        '
        Me.lblSkill4.AutoSize = True
        Me.lblSkill4.Location = New System.Drawing.Point(10, 115)
        Me.lblSkill4.Name = "lblSkill4"
        Me.lblSkill4.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill4.TabIndex = 54
        Me.lblSkill4.Text = "Skill 4:"
        '
        'cmbSkillType4
        '
        Me.cmbSkillType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType4.FormattingEnabled = True
        Me.cmbSkillType4.Location = New System.Drawing.Point(75, 112)
        Me.cmbSkillType4.Name = "cmbSkillType4"
        Me.cmbSkillType4.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType4.TabIndex = 55
        '
        'cmbSkillSubType4
        '
        Me.cmbSkillSubType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType4.FormattingEnabled = True
        Me.cmbSkillSubType4.Location = New System.Drawing.Point(205, 112)
        Me.cmbSkillSubType4.Name = "cmbSkillSubType4"
        Me.cmbSkillSubType4.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType4.TabIndex = 56
        '
        'cmbSkillName4
        '
        Me.cmbSkillName4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName4.FormattingEnabled = True
        Me.cmbSkillName4.Location = New System.Drawing.Point(335, 112)
        Me.cmbSkillName4.Name = "cmbSkillName4"
        Me.cmbSkillName4.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName4.TabIndex = 57
        '
        'lblSkill5
        '
        Me.lblSkill5.AutoSize = True
        Me.lblSkill5.Location = New System.Drawing.Point(10, 145)
        Me.lblSkill5.Name = "lblSkill5"
        Me.lblSkill5.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill5.TabIndex = 58
        Me.lblSkill5.Text = "Skill 5:"
        '
        'cmbSkillType5
        '
        Me.cmbSkillType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType5.FormattingEnabled = True
        Me.cmbSkillType5.Location = New System.Drawing.Point(75, 142)
        Me.cmbSkillType5.Name = "cmbSkillType5"
        Me.cmbSkillType5.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType5.TabIndex = 59
        '
        'cmbSkillSubType5
        '
        Me.cmbSkillSubType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType5.FormattingEnabled = True
        Me.cmbSkillSubType5.Location = New System.Drawing.Point(205, 142)
        Me.cmbSkillSubType5.Name = "cmbSkillSubType5"
        Me.cmbSkillSubType5.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType5.TabIndex = 60
        '
        'cmbSkillName5
        '
        Me.cmbSkillName5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName5.FormattingEnabled = True
        Me.cmbSkillName5.Location = New System.Drawing.Point(335, 142)
        Me.cmbSkillName5.Name = "cmbSkillName5"
        Me.cmbSkillName5.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName5.TabIndex = 61
        '
        'lblSkill6
        '
        Me.lblSkill6.AutoSize = True
        Me.lblSkill6.Location = New System.Drawing.Point(10, 175)
        Me.lblSkill6.Name = "lblSkill6"
        Me.lblSkill6.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill6.TabIndex = 62
        Me.lblSkill6.Text = "Skill 6:"
        '
        'cmbSkillType6
        '
        Me.cmbSkillType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType6.FormattingEnabled = True
        Me.cmbSkillType6.Location = New System.Drawing.Point(75, 172)
        Me.cmbSkillType6.Name = "cmbSkillType6"
        Me.cmbSkillType6.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType6.TabIndex = 63
        '
        'cmbSkillSubType6
        '
        Me.cmbSkillSubType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType6.FormattingEnabled = True
        Me.cmbSkillSubType6.Location = New System.Drawing.Point(205, 172)
        Me.cmbSkillSubType6.Name = "cmbSkillSubType6"
        Me.cmbSkillSubType6.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType6.TabIndex = 64
        '
        'cmbSkillName6
        '
        Me.cmbSkillName6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName6.FormattingEnabled = True
        Me.cmbSkillName6.Location = New System.Drawing.Point(335, 172)
        Me.cmbSkillName6.Name = "cmbSkillName6"
        Me.cmbSkillName6.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName6.TabIndex = 65
        '
        'lblSkill7
        '
        Me.lblSkill7.AutoSize = True
        Me.lblSkill7.Location = New System.Drawing.Point(10, 205)
        Me.lblSkill7.Name = "lblSkill7"
        Me.lblSkill7.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill7.TabIndex = 66
        Me.lblSkill7.Text = "Skill 7:"
        '
        'cmbSkillType7
        '
        Me.cmbSkillType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType7.FormattingEnabled = True
        Me.cmbSkillType7.Location = New System.Drawing.Point(75, 202)
        Me.cmbSkillType7.Name = "cmbSkillType7"
        Me.cmbSkillType7.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType7.TabIndex = 67
        '
        'cmbSkillSubType7
        '
        Me.cmbSkillSubType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType7.FormattingEnabled = True
        Me.cmbSkillSubType7.Location = New System.Drawing.Point(205, 202)
        Me.cmbSkillSubType7.Name = "cmbSkillSubType7"
        Me.cmbSkillSubType7.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType7.TabIndex = 68
        '
        'cmbSkillName7
        '
        Me.cmbSkillName7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName7.FormattingEnabled = True
        Me.cmbSkillName7.Location = New System.Drawing.Point(335, 202)
        Me.cmbSkillName7.Name = "cmbSkillName7"
        Me.cmbSkillName7.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName7.TabIndex = 69
        '
        'lblSkill8
        '
        Me.lblSkill8.AutoSize = True
        Me.lblSkill8.Location = New System.Drawing.Point(10, 235)
        Me.lblSkill8.Name = "lblSkill8"
        Me.lblSkill8.Size = New System.Drawing.Size(50, 17)
        Me.lblSkill8.TabIndex = 70
        Me.lblSkill8.Text = "Skill 8:"
        '
        'cmbSkillType8
        '
        Me.cmbSkillType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillType8.FormattingEnabled = True
        Me.cmbSkillType8.Location = New System.Drawing.Point(75, 232)
        Me.cmbSkillType8.Name = "cmbSkillType8"
        Me.cmbSkillType8.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillType8.TabIndex = 71
        '
        'cmbSkillSubType8
        '
        Me.cmbSkillSubType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillSubType8.FormattingEnabled = True
        Me.cmbSkillSubType8.Location = New System.Drawing.Point(205, 232)
        Me.cmbSkillSubType8.Name = "cmbSkillSubType8"
        Me.cmbSkillSubType8.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillSubType8.TabIndex = 72
        '
        'cmbSkillName8
        '
        Me.cmbSkillName8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSkillName8.FormattingEnabled = True
        Me.cmbSkillName8.Location = New System.Drawing.Point(335, 232)
        Me.cmbSkillName8.Name = "cmbSkillName8"
        Me.cmbSkillName8.Size = New System.Drawing.Size(125, 24)
        Me.cmbSkillName8.TabIndex = 73
        '
        'btnSearch
        '
        Me.btnSearch.UseVisualStyleBackColor = True
        Me.btnSearch.Location = New System.Drawing.Point(285, 290)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(104, 31)
        Me.btnSearch.TabIndex = 74
        Me.btnSearch.Text = "Search"
        '
        'lstPersonas
        '
        Me.lstPersonas.FormattingEnabled = True
        Me.lstPersonas.ItemHeight = 16
        Me.lstPersonas.Location = New System.Drawing.Point(285, 330)
        Me.lstPersonas.Name = "lstPersonas"
        Me.lstPersonas.Size = New System.Drawing.Size(470, 180)
        Me.lstPersonas.TabIndex = 75
        '
        'formPersonaList
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 522)
        Me.Controls.Add(Me.lstPersonas)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbArcana)
        Me.Controls.Add(Me.lblArcana)
        Me.Controls.Add(Me.txtMaxLevel)
        Me.Controls.Add(Me.lblLevelTo)
        Me.Controls.Add(Me.txtMinLevel)
        Me.Controls.Add(Me.lblLevel)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "formPersonaList"
        Me.Text = "Search Personas"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents txtMinLevel As System.Windows.Forms.TextBox
    Friend WithEvents lblLevelTo As System.Windows.Forms.Label
    Friend WithEvents txtMaxLevel As System.Windows.Forms.TextBox
    Friend WithEvents lblArcana As System.Windows.Forms.Label
    Friend WithEvents cmbArcana As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStrength As System.Windows.Forms.Label
    Friend WithEvents txtStrength As System.Windows.Forms.TextBox
    Friend WithEvents lblMagic As System.Windows.Forms.Label
    Friend WithEvents txtMagic As System.Windows.Forms.TextBox
    Friend WithEvents lblEndurance As System.Windows.Forms.Label
    Friend WithEvents txtEndurance As System.Windows.Forms.TextBox
    Friend WithEvents lblAgility As System.Windows.Forms.Label
    Friend WithEvents txtAgility As System.Windows.Forms.TextBox
    Friend WithEvents lblLuck As System.Windows.Forms.Label
    Friend WithEvents txtLuck As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPhysical As System.Windows.Forms.CheckBox
    Friend WithEvents chkPhysicalAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPhysical As System.Windows.Forms.ComboBox
    Friend WithEvents chkFire As System.Windows.Forms.CheckBox
    Friend WithEvents chkFireAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFire As System.Windows.Forms.ComboBox
    Friend WithEvents chkIce As System.Windows.Forms.CheckBox
    Friend WithEvents chkIceAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbIce As System.Windows.Forms.ComboBox
    Friend WithEvents chkElectricity As System.Windows.Forms.CheckBox
    Friend WithEvents chkElectricityAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbElectricity As System.Windows.Forms.ComboBox
    Friend WithEvents chkWind As System.Windows.Forms.CheckBox
    Friend WithEvents chkWindAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbWind As System.Windows.Forms.ComboBox
    Friend WithEvents chkLight As System.Windows.Forms.CheckBox
    Friend WithEvents chkLightAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbLight As System.Windows.Forms.ComboBox
    Friend WithEvents chkDark As System.Windows.Forms.CheckBox
    Friend WithEvents chkDarkAnyPositive As System.Windows.Forms.CheckBox
    Friend WithEvents cmbDark As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSkill1 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill2 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill3 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill4 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill5 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill6 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName6 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill7 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName7 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkill8 As System.Windows.Forms.Label
    Friend WithEvents cmbSkillType8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillSubType8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSkillName8 As System.Windows.Forms.ComboBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lstPersonas As System.Windows.Forms.ListBox
End Class
