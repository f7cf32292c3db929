<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formLightDarkSkill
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
        Me.lblTarget = New System.Windows.Forms.Label
        Me.lblCategory = New System.Windows.Forms.Label
        Me.lblCost = New System.Windows.Forms.Label
        Me.lblRank = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblAccuracy = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblTarget
        '
        Me.lblTarget.AutoSize = True
        Me.lblTarget.Location = New System.Drawing.Point(5, 99)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(64, 17)
        Me.lblTarget.TabIndex = 10
        Me.lblTarget.Text = "lblTarget"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(5, 65)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(79, 17)
        Me.lblCategory.TabIndex = 9
        Me.lblCategory.Text = "lblCategory"
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Location = New System.Drawing.Point(7, 35)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(50, 17)
        Me.lblCost.TabIndex = 8
        Me.lblCost.Text = "lblCost"
        '
        'lblRank
        '
        Me.lblRank.AutoSize = True
        Me.lblRank.Location = New System.Drawing.Point(224, 13)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(55, 17)
        Me.lblRank.TabIndex = 7
        Me.lblRank.Text = "lblRank"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(5, 5)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(78, 25)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "lblName"
        '
        'lblAccuracy
        '
        Me.lblAccuracy.AutoSize = True
        Me.lblAccuracy.Location = New System.Drawing.Point(5, 82)
        Me.lblAccuracy.Name = "lblAccuracy"
        Me.lblAccuracy.Size = New System.Drawing.Size(80, 17)
        Me.lblAccuracy.TabIndex = 11
        Me.lblAccuracy.Text = "lblAccuracy"
        '
        'formLightDarkSkill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(282, 122)
        Me.Controls.Add(Me.lblAccuracy)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me.lblName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "formLightDarkSkill"
        Me.Text = "Light/Dark Skill"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents lblRank As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblAccuracy As System.Windows.Forms.Label
End Class
