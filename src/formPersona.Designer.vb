<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPersona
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
        Me.components = New System.ComponentModel.Container
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblInheritanceValue = New System.Windows.Forms.Label
        Me.bsPersona = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblResultDescription = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblResultStrength = New System.Windows.Forms.Label
        Me.lblResultStrengthValue = New System.Windows.Forms.Label
        Me.lblResultMagic = New System.Windows.Forms.Label
        Me.lblResultMagicValue = New System.Windows.Forms.Label
        Me.lblResultLuck = New System.Windows.Forms.Label
        Me.lblResultAgilityvalue = New System.Windows.Forms.Label
        Me.lblResultAgility = New System.Windows.Forms.Label
        Me.lblResultEndurance = New System.Windows.Forms.Label
        Me.lblResultEnduranceValue = New System.Windows.Forms.Label
        Me.lblResultLuckValue = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblResultPhysical = New System.Windows.Forms.Label
        Me.lblResultFire = New System.Windows.Forms.Label
        Me.lblResultIce = New System.Windows.Forms.Label
        Me.lblResultDarkValue = New System.Windows.Forms.Label
        Me.lblResultElectricity = New System.Windows.Forms.Label
        Me.lblResultWind = New System.Windows.Forms.Label
        Me.lblResultLightValue = New System.Windows.Forms.Label
        Me.lblResultLight = New System.Windows.Forms.Label
        Me.lblResultDark = New System.Windows.Forms.Label
        Me.lblResultWindValue = New System.Windows.Forms.Label
        Me.lblResultPhysicalValue = New System.Windows.Forms.Label
        Me.lblResultFireValue = New System.Windows.Forms.Label
        Me.lblResultElectricityValue = New System.Windows.Forms.Label
        Me.lblResultIceValue = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.llblResultSkill8 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill7 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill6 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill5 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill4 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill3 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill2 = New System.Windows.Forms.LinkLabel
        Me.llblResultSkill1 = New System.Windows.Forms.LinkLabel
        Me.btnHowDoIMakeThis = New System.Windows.Forms.Button
        Me.lblResultArcana = New System.Windows.Forms.Label
        Me.lblResultName = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.bsPersona, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.lblResultDescription)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnHowDoIMakeThis)
        Me.Panel2.Controls.Add(Me.lblResultArcana)
        Me.Panel2.Controls.Add(Me.lblResultName)
        Me.Panel2.Location = New System.Drawing.Point(12, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(319, 500)
        Me.Panel2.TabIndex = 39
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblInheritanceValue)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(13, 73)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(294, 39)
        Me.GroupBox4.TabIndex = 41
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Inheritance "
        '
        'lblInheritanceValue
        '
        Me.lblInheritanceValue.AutoSize = True
        Me.lblInheritanceValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Inheritance", True))
        Me.lblInheritanceValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInheritanceValue.Location = New System.Drawing.Point(13, 17)
        Me.lblInheritanceValue.Name = "lblInheritanceValue"
        Me.lblInheritanceValue.Size = New System.Drawing.Size(28, 17)
        Me.lblInheritanceValue.TabIndex = 0
        Me.lblInheritanceValue.Text = "n/a"
        '
        'bsPersona
        '
        Me.bsPersona.DataSource = GetType(Combiner.Structures.Persona)
        '
        'lblResultDescription
        '
        Me.lblResultDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Description", True))
        Me.lblResultDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultDescription.Location = New System.Drawing.Point(127, 2)
        Me.lblResultDescription.Name = "lblResultDescription"
        Me.lblResultDescription.Size = New System.Drawing.Size(187, 68)
        Me.lblResultDescription.TabIndex = 40
        Me.lblResultDescription.Text = "(Description)"
        Me.lblResultDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblResultStrength)
        Me.GroupBox3.Controls.Add(Me.lblResultStrengthValue)
        Me.GroupBox3.Controls.Add(Me.lblResultMagic)
        Me.GroupBox3.Controls.Add(Me.lblResultMagicValue)
        Me.GroupBox3.Controls.Add(Me.lblResultLuck)
        Me.GroupBox3.Controls.Add(Me.lblResultAgilityvalue)
        Me.GroupBox3.Controls.Add(Me.lblResultAgility)
        Me.GroupBox3.Controls.Add(Me.lblResultEndurance)
        Me.GroupBox3.Controls.Add(Me.lblResultEnduranceValue)
        Me.GroupBox3.Controls.Add(Me.lblResultLuckValue)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 118)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(297, 85)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Statistics "
        '
        'lblResultStrength
        '
        Me.lblResultStrength.AutoSize = True
        Me.lblResultStrength.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultStrength.Location = New System.Drawing.Point(16, 23)
        Me.lblResultStrength.Name = "lblResultStrength"
        Me.lblResultStrength.Size = New System.Drawing.Size(66, 17)
        Me.lblResultStrength.TabIndex = 2
        Me.lblResultStrength.Text = "Strength:"
        '
        'lblResultStrengthValue
        '
        Me.lblResultStrengthValue.AutoSize = True
        Me.lblResultStrengthValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Strength", True))
        Me.lblResultStrengthValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultStrengthValue.Location = New System.Drawing.Point(81, 23)
        Me.lblResultStrengthValue.Name = "lblResultStrengthValue"
        Me.lblResultStrengthValue.Size = New System.Drawing.Size(16, 17)
        Me.lblResultStrengthValue.TabIndex = 7
        Me.lblResultStrengthValue.Text = "0"
        '
        'lblResultMagic
        '
        Me.lblResultMagic.AutoSize = True
        Me.lblResultMagic.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultMagic.Location = New System.Drawing.Point(16, 43)
        Me.lblResultMagic.Name = "lblResultMagic"
        Me.lblResultMagic.Size = New System.Drawing.Size(49, 17)
        Me.lblResultMagic.TabIndex = 3
        Me.lblResultMagic.Text = "Magic:"
        '
        'lblResultMagicValue
        '
        Me.lblResultMagicValue.AutoSize = True
        Me.lblResultMagicValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Magic", True))
        Me.lblResultMagicValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultMagicValue.Location = New System.Drawing.Point(81, 43)
        Me.lblResultMagicValue.Name = "lblResultMagicValue"
        Me.lblResultMagicValue.Size = New System.Drawing.Size(16, 17)
        Me.lblResultMagicValue.TabIndex = 8
        Me.lblResultMagicValue.Text = "0"
        '
        'lblResultLuck
        '
        Me.lblResultLuck.AutoSize = True
        Me.lblResultLuck.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultLuck.Location = New System.Drawing.Point(16, 63)
        Me.lblResultLuck.Name = "lblResultLuck"
        Me.lblResultLuck.Size = New System.Drawing.Size(42, 17)
        Me.lblResultLuck.TabIndex = 4
        Me.lblResultLuck.Text = "Luck:"
        '
        'lblResultAgilityvalue
        '
        Me.lblResultAgilityvalue.AutoSize = True
        Me.lblResultAgilityvalue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Agility", True))
        Me.lblResultAgilityvalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultAgilityvalue.Location = New System.Drawing.Point(229, 43)
        Me.lblResultAgilityvalue.Name = "lblResultAgilityvalue"
        Me.lblResultAgilityvalue.Size = New System.Drawing.Size(16, 17)
        Me.lblResultAgilityvalue.TabIndex = 11
        Me.lblResultAgilityvalue.Text = "0"
        '
        'lblResultAgility
        '
        Me.lblResultAgility.AutoSize = True
        Me.lblResultAgility.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultAgility.Location = New System.Drawing.Point(142, 43)
        Me.lblResultAgility.Name = "lblResultAgility"
        Me.lblResultAgility.Size = New System.Drawing.Size(49, 17)
        Me.lblResultAgility.TabIndex = 6
        Me.lblResultAgility.Text = "Agility:"
        '
        'lblResultEndurance
        '
        Me.lblResultEndurance.AutoSize = True
        Me.lblResultEndurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultEndurance.Location = New System.Drawing.Point(142, 23)
        Me.lblResultEndurance.Name = "lblResultEndurance"
        Me.lblResultEndurance.Size = New System.Drawing.Size(81, 17)
        Me.lblResultEndurance.TabIndex = 5
        Me.lblResultEndurance.Text = "Endurance:"
        '
        'lblResultEnduranceValue
        '
        Me.lblResultEnduranceValue.AutoSize = True
        Me.lblResultEnduranceValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Endurance", True))
        Me.lblResultEnduranceValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultEnduranceValue.Location = New System.Drawing.Point(229, 23)
        Me.lblResultEnduranceValue.Name = "lblResultEnduranceValue"
        Me.lblResultEnduranceValue.Size = New System.Drawing.Size(16, 17)
        Me.lblResultEnduranceValue.TabIndex = 10
        Me.lblResultEnduranceValue.Text = "0"
        '
        'lblResultLuckValue
        '
        Me.lblResultLuckValue.AutoSize = True
        Me.lblResultLuckValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Luck", True))
        Me.lblResultLuckValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultLuckValue.Location = New System.Drawing.Point(81, 63)
        Me.lblResultLuckValue.Name = "lblResultLuckValue"
        Me.lblResultLuckValue.Size = New System.Drawing.Size(16, 17)
        Me.lblResultLuckValue.TabIndex = 9
        Me.lblResultLuckValue.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblResultPhysical)
        Me.GroupBox2.Controls.Add(Me.lblResultFire)
        Me.GroupBox2.Controls.Add(Me.lblResultIce)
        Me.GroupBox2.Controls.Add(Me.lblResultDarkValue)
        Me.GroupBox2.Controls.Add(Me.lblResultElectricity)
        Me.GroupBox2.Controls.Add(Me.lblResultWind)
        Me.GroupBox2.Controls.Add(Me.lblResultLightValue)
        Me.GroupBox2.Controls.Add(Me.lblResultLight)
        Me.GroupBox2.Controls.Add(Me.lblResultDark)
        Me.GroupBox2.Controls.Add(Me.lblResultWindValue)
        Me.GroupBox2.Controls.Add(Me.lblResultPhysicalValue)
        Me.GroupBox2.Controls.Add(Me.lblResultFireValue)
        Me.GroupBox2.Controls.Add(Me.lblResultElectricityValue)
        Me.GroupBox2.Controls.Add(Me.lblResultIceValue)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(298, 114)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Affinities "
        '
        'lblResultPhysical
        '
        Me.lblResultPhysical.AutoSize = True
        Me.lblResultPhysical.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultPhysical.Location = New System.Drawing.Point(16, 29)
        Me.lblResultPhysical.Name = "lblResultPhysical"
        Me.lblResultPhysical.Size = New System.Drawing.Size(64, 17)
        Me.lblResultPhysical.TabIndex = 12
        Me.lblResultPhysical.Text = "Physical:"
        '
        'lblResultFire
        '
        Me.lblResultFire.AutoSize = True
        Me.lblResultFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultFire.Location = New System.Drawing.Point(16, 49)
        Me.lblResultFire.Name = "lblResultFire"
        Me.lblResultFire.Size = New System.Drawing.Size(36, 17)
        Me.lblResultFire.TabIndex = 13
        Me.lblResultFire.Text = "Fire:"
        '
        'lblResultIce
        '
        Me.lblResultIce.AutoSize = True
        Me.lblResultIce.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultIce.Location = New System.Drawing.Point(16, 69)
        Me.lblResultIce.Name = "lblResultIce"
        Me.lblResultIce.Size = New System.Drawing.Size(30, 17)
        Me.lblResultIce.TabIndex = 14
        Me.lblResultIce.Text = "Ice:"
        '
        'lblResultDarkValue
        '
        Me.lblResultDarkValue.AutoSize = True
        Me.lblResultDarkValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "DarkAffinity", True))
        Me.lblResultDarkValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultDarkValue.Location = New System.Drawing.Point(229, 69)
        Me.lblResultDarkValue.Name = "lblResultDarkValue"
        Me.lblResultDarkValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultDarkValue.TabIndex = 25
        Me.lblResultDarkValue.Text = "n/a"
        '
        'lblResultElectricity
        '
        Me.lblResultElectricity.AutoSize = True
        Me.lblResultElectricity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultElectricity.Location = New System.Drawing.Point(16, 89)
        Me.lblResultElectricity.Name = "lblResultElectricity"
        Me.lblResultElectricity.Size = New System.Drawing.Size(72, 17)
        Me.lblResultElectricity.TabIndex = 15
        Me.lblResultElectricity.Text = "Electricity:"
        '
        'lblResultWind
        '
        Me.lblResultWind.AutoSize = True
        Me.lblResultWind.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultWind.Location = New System.Drawing.Point(179, 29)
        Me.lblResultWind.Name = "lblResultWind"
        Me.lblResultWind.Size = New System.Drawing.Size(44, 17)
        Me.lblResultWind.TabIndex = 16
        Me.lblResultWind.Text = "Wind:"
        '
        'lblResultLightValue
        '
        Me.lblResultLightValue.AutoSize = True
        Me.lblResultLightValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "LightAffinity", True))
        Me.lblResultLightValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultLightValue.Location = New System.Drawing.Point(229, 49)
        Me.lblResultLightValue.Name = "lblResultLightValue"
        Me.lblResultLightValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultLightValue.TabIndex = 24
        Me.lblResultLightValue.Text = "n/a"
        '
        'lblResultLight
        '
        Me.lblResultLight.AutoSize = True
        Me.lblResultLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultLight.Location = New System.Drawing.Point(179, 49)
        Me.lblResultLight.Name = "lblResultLight"
        Me.lblResultLight.Size = New System.Drawing.Size(43, 17)
        Me.lblResultLight.TabIndex = 17
        Me.lblResultLight.Text = "Light:"
        '
        'lblResultDark
        '
        Me.lblResultDark.AutoSize = True
        Me.lblResultDark.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultDark.Location = New System.Drawing.Point(180, 69)
        Me.lblResultDark.Name = "lblResultDark"
        Me.lblResultDark.Size = New System.Drawing.Size(42, 17)
        Me.lblResultDark.TabIndex = 18
        Me.lblResultDark.Text = "Dark:"
        '
        'lblResultWindValue
        '
        Me.lblResultWindValue.AutoSize = True
        Me.lblResultWindValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "WindAffinity", True))
        Me.lblResultWindValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultWindValue.Location = New System.Drawing.Point(229, 29)
        Me.lblResultWindValue.Name = "lblResultWindValue"
        Me.lblResultWindValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultWindValue.TabIndex = 23
        Me.lblResultWindValue.Text = "n/a"
        '
        'lblResultPhysicalValue
        '
        Me.lblResultPhysicalValue.AutoSize = True
        Me.lblResultPhysicalValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "PhysicalAffinity", True))
        Me.lblResultPhysicalValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultPhysicalValue.Location = New System.Drawing.Point(102, 29)
        Me.lblResultPhysicalValue.Name = "lblResultPhysicalValue"
        Me.lblResultPhysicalValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultPhysicalValue.TabIndex = 19
        Me.lblResultPhysicalValue.Text = "n/a"
        '
        'lblResultFireValue
        '
        Me.lblResultFireValue.AutoSize = True
        Me.lblResultFireValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "FireAffinity", True))
        Me.lblResultFireValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultFireValue.Location = New System.Drawing.Point(102, 49)
        Me.lblResultFireValue.Name = "lblResultFireValue"
        Me.lblResultFireValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultFireValue.TabIndex = 20
        Me.lblResultFireValue.Text = "n/a"
        '
        'lblResultElectricityValue
        '
        Me.lblResultElectricityValue.AutoSize = True
        Me.lblResultElectricityValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "ElectricityAffinity", True))
        Me.lblResultElectricityValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultElectricityValue.Location = New System.Drawing.Point(102, 89)
        Me.lblResultElectricityValue.Name = "lblResultElectricityValue"
        Me.lblResultElectricityValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultElectricityValue.TabIndex = 22
        Me.lblResultElectricityValue.Text = "n/a"
        '
        'lblResultIceValue
        '
        Me.lblResultIceValue.AutoSize = True
        Me.lblResultIceValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "IceAffinity", True))
        Me.lblResultIceValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultIceValue.Location = New System.Drawing.Point(102, 69)
        Me.lblResultIceValue.Name = "lblResultIceValue"
        Me.lblResultIceValue.Size = New System.Drawing.Size(28, 17)
        Me.lblResultIceValue.TabIndex = 21
        Me.lblResultIceValue.Text = "n/a"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.llblResultSkill8)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill7)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill6)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill5)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill4)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill3)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill2)
        Me.GroupBox1.Controls.Add(Me.llblResultSkill1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 332)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(297, 115)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Skills "
        '
        'llblResultSkill8
        '
        Me.llblResultSkill8.AutoSize = True
        Me.llblResultSkill8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill8", True))
        Me.llblResultSkill8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill8.Location = New System.Drawing.Point(156, 91)
        Me.llblResultSkill8.Name = "llblResultSkill8"
        Me.llblResultSkill8.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill8.TabIndex = 7
        Me.llblResultSkill8.TabStop = True
        Me.llblResultSkill8.Text = "n/a"
        '
        'llblResultSkill7
        '
        Me.llblResultSkill7.AutoSize = True
        Me.llblResultSkill7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill7", True))
        Me.llblResultSkill7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill7.Location = New System.Drawing.Point(156, 69)
        Me.llblResultSkill7.Name = "llblResultSkill7"
        Me.llblResultSkill7.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill7.TabIndex = 6
        Me.llblResultSkill7.TabStop = True
        Me.llblResultSkill7.Text = "n/a"
        '
        'llblResultSkill6
        '
        Me.llblResultSkill6.AutoSize = True
        Me.llblResultSkill6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill6", True))
        Me.llblResultSkill6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill6.Location = New System.Drawing.Point(156, 43)
        Me.llblResultSkill6.Name = "llblResultSkill6"
        Me.llblResultSkill6.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill6.TabIndex = 5
        Me.llblResultSkill6.TabStop = True
        Me.llblResultSkill6.Text = "n/a"
        '
        'llblResultSkill5
        '
        Me.llblResultSkill5.AutoSize = True
        Me.llblResultSkill5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill5", True))
        Me.llblResultSkill5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill5.Location = New System.Drawing.Point(156, 19)
        Me.llblResultSkill5.Name = "llblResultSkill5"
        Me.llblResultSkill5.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill5.TabIndex = 4
        Me.llblResultSkill5.TabStop = True
        Me.llblResultSkill5.Text = "n/a"
        '
        'llblResultSkill4
        '
        Me.llblResultSkill4.AutoSize = True
        Me.llblResultSkill4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill4", True))
        Me.llblResultSkill4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill4.Location = New System.Drawing.Point(17, 91)
        Me.llblResultSkill4.Name = "llblResultSkill4"
        Me.llblResultSkill4.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill4.TabIndex = 3
        Me.llblResultSkill4.TabStop = True
        Me.llblResultSkill4.Text = "n/a"
        '
        'llblResultSkill3
        '
        Me.llblResultSkill3.AutoSize = True
        Me.llblResultSkill3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill3", True))
        Me.llblResultSkill3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill3.Location = New System.Drawing.Point(17, 67)
        Me.llblResultSkill3.Name = "llblResultSkill3"
        Me.llblResultSkill3.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill3.TabIndex = 2
        Me.llblResultSkill3.TabStop = True
        Me.llblResultSkill3.Text = "n/a"
        '
        'llblResultSkill2
        '
        Me.llblResultSkill2.AutoSize = True
        Me.llblResultSkill2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill2", True))
        Me.llblResultSkill2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill2.Location = New System.Drawing.Point(17, 43)
        Me.llblResultSkill2.Name = "llblResultSkill2"
        Me.llblResultSkill2.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill2.TabIndex = 1
        Me.llblResultSkill2.TabStop = True
        Me.llblResultSkill2.Text = "n/a"
        '
        'llblResultSkill1
        '
        Me.llblResultSkill1.AutoSize = True
        Me.llblResultSkill1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Skill1", True))
        Me.llblResultSkill1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblResultSkill1.Location = New System.Drawing.Point(17, 19)
        Me.llblResultSkill1.Name = "llblResultSkill1"
        Me.llblResultSkill1.Size = New System.Drawing.Size(27, 15)
        Me.llblResultSkill1.TabIndex = 0
        Me.llblResultSkill1.TabStop = True
        Me.llblResultSkill1.Text = "n/a"
        '
        'btnHowDoIMakeThis
        '
        Me.btnHowDoIMakeThis.Location = New System.Drawing.Point(84, 457)
        Me.btnHowDoIMakeThis.Name = "btnHowDoIMakeThis"
        Me.btnHowDoIMakeThis.Size = New System.Drawing.Size(164, 31)
        Me.btnHowDoIMakeThis.TabIndex = 26
        Me.btnHowDoIMakeThis.Text = "How do I make this?"
        Me.btnHowDoIMakeThis.UseVisualStyleBackColor = True
        '
        'lblResultArcana
        '
        Me.lblResultArcana.AutoSize = True
        Me.lblResultArcana.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Arcana", True))
        Me.lblResultArcana.Location = New System.Drawing.Point(10, 7)
        Me.lblResultArcana.Name = "lblResultArcana"
        Me.lblResultArcana.Size = New System.Drawing.Size(63, 17)
        Me.lblResultArcana.TabIndex = 1
        Me.lblResultArcana.Text = "(Arcana)"
        '
        'lblResultName
        '
        Me.lblResultName.AutoSize = True
        Me.lblResultName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPersona, "Name", True))
        Me.lblResultName.Font = New System.Drawing.Font("Impact", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultName.Location = New System.Drawing.Point(8, 26)
        Me.lblResultName.Name = "lblResultName"
        Me.lblResultName.Size = New System.Drawing.Size(85, 29)
        Me.lblResultName.TabIndex = 0
        Me.lblResultName.Text = "(Name)"
        '
        'formPersona
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 522)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "formPersona"
        Me.Text = "Persona Information"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.bsPersona, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblResultDescription As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblResultStrength As System.Windows.Forms.Label
    Friend WithEvents lblResultStrengthValue As System.Windows.Forms.Label
    Friend WithEvents lblResultMagic As System.Windows.Forms.Label
    Friend WithEvents lblResultMagicValue As System.Windows.Forms.Label
    Friend WithEvents lblResultLuck As System.Windows.Forms.Label
    Friend WithEvents lblResultAgilityvalue As System.Windows.Forms.Label
    Friend WithEvents lblResultAgility As System.Windows.Forms.Label
    Friend WithEvents lblResultEndurance As System.Windows.Forms.Label
    Friend WithEvents lblResultEnduranceValue As System.Windows.Forms.Label
    Friend WithEvents lblResultLuckValue As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblResultPhysical As System.Windows.Forms.Label
    Friend WithEvents lblResultFire As System.Windows.Forms.Label
    Friend WithEvents lblResultIce As System.Windows.Forms.Label
    Friend WithEvents lblResultDarkValue As System.Windows.Forms.Label
    Friend WithEvents lblResultElectricity As System.Windows.Forms.Label
    Friend WithEvents lblResultWind As System.Windows.Forms.Label
    Friend WithEvents lblResultLightValue As System.Windows.Forms.Label
    Friend WithEvents lblResultLight As System.Windows.Forms.Label
    Friend WithEvents lblResultDark As System.Windows.Forms.Label
    Friend WithEvents lblResultWindValue As System.Windows.Forms.Label
    Friend WithEvents lblResultPhysicalValue As System.Windows.Forms.Label
    Friend WithEvents lblResultFireValue As System.Windows.Forms.Label
    Friend WithEvents lblResultElectricityValue As System.Windows.Forms.Label
    Friend WithEvents lblResultIceValue As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents llblResultSkill8 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill7 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill6 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill5 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill4 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill3 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill2 As System.Windows.Forms.LinkLabel
    Friend WithEvents llblResultSkill1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnHowDoIMakeThis As System.Windows.Forms.Button
    Friend WithEvents lblResultArcana As System.Windows.Forms.Label
    Friend WithEvents lblResultName As System.Windows.Forms.Label
    Friend WithEvents bsPersona As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInheritanceValue As System.Windows.Forms.Label
End Class
