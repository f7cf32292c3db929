<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPhysicalSkill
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
        Me.lblHits = New System.Windows.Forms.Label
        Me.lblTarget = New System.Windows.Forms.Label
        Me.lblPower = New System.Windows.Forms.Label
        Me.lblCost = New System.Windows.Forms.Label
        Me.lblRank = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblAilment = New System.Windows.Forms.Label
        Me.lblAccuracy = New System.Windows.Forms.Label
        Me.lblCritical = New System.Windows.Forms.Label
        Me.lblStun = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblHits
        '
        Me.lblHits.AutoSize = True
        Me.lblHits.Location = New System.Drawing.Point(7, 68)
        Me.lblHits.Name = "lblHits"
        Me.lblHits.Size = New System.Drawing.Size(46, 17)
        Me.lblHits.TabIndex = 17
        Me.lblHits.Text = "lblHits"
        '
        'lblTarget
        '
        Me.lblTarget.AutoSize = True
        Me.lblTarget.Location = New System.Drawing.Point(7, 128)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(64, 17)
        Me.lblTarget.TabIndex = 16
        Me.lblTarget.Text = "lblTarget"
        '
        'lblPower
        '
        Me.lblPower.AutoSize = True
        Me.lblPower.Location = New System.Drawing.Point(7, 85)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(61, 17)
        Me.lblPower.TabIndex = 15
        Me.lblPower.Text = "lblPower"
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Location = New System.Drawing.Point(7, 41)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(50, 17)
        Me.lblCost.TabIndex = 14
        Me.lblCost.Text = "lblCost"
        '
        'lblRank
        '
        Me.lblRank.AutoSize = True
        Me.lblRank.Location = New System.Drawing.Point(224, 13)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(55, 17)
        Me.lblRank.TabIndex = 13
        Me.lblRank.Text = "lblRank"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(5, 5)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(78, 25)
        Me.lblName.TabIndex = 12
        Me.lblName.Text = "lblName"
        '
        'lblAilment
        '
        Me.lblAilment.AutoSize = True
        Me.lblAilment.Location = New System.Drawing.Point(7, 102)
        Me.lblAilment.Name = "lblAilment"
        Me.lblAilment.Size = New System.Drawing.Size(68, 17)
        Me.lblAilment.TabIndex = 18
        Me.lblAilment.Text = "lblAilment"
        '
        'lblAccuracy
        '
        Me.lblAccuracy.AutoSize = True
        Me.lblAccuracy.Location = New System.Drawing.Point(143, 68)
        Me.lblAccuracy.Name = "lblAccuracy"
        Me.lblAccuracy.Size = New System.Drawing.Size(80, 17)
        Me.lblAccuracy.TabIndex = 19
        Me.lblAccuracy.Text = "lblAccuracy"
        '
        'lblCritical
        '
        Me.lblCritical.AutoSize = True
        Me.lblCritical.Location = New System.Drawing.Point(143, 85)
        Me.lblCritical.Name = "lblCritical"
        Me.lblCritical.Size = New System.Drawing.Size(64, 17)
        Me.lblCritical.TabIndex = 20
        Me.lblCritical.Text = "lblCritical"
        '
        'lblStun
        '
        Me.lblStun.AutoSize = True
        Me.lblStun.Location = New System.Drawing.Point(143, 102)
        Me.lblStun.Name = "lblStun"
        Me.lblStun.Size = New System.Drawing.Size(51, 17)
        Me.lblStun.TabIndex = 21
        Me.lblStun.Text = "lblStun"
        '
        'formPhysicalSkill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(282, 148)
        Me.Controls.Add(Me.lblStun)
        Me.Controls.Add(Me.lblCritical)
        Me.Controls.Add(Me.lblAccuracy)
        Me.Controls.Add(Me.lblAilment)
        Me.Controls.Add(Me.lblHits)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.lblPower)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me.lblName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "formPhysicalSkill"
        Me.Text = "Physical Skill"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHits As System.Windows.Forms.Label
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents lblRank As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblAilment As System.Windows.Forms.Label
    Friend WithEvents lblAccuracy As System.Windows.Forms.Label
    Friend WithEvents lblCritical As System.Windows.Forms.Label
    Friend WithEvents lblStun As System.Windows.Forms.Label
End Class
