<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formFusion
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnNormalFuse = New System.Windows.Forms.Button
        Me.cmbNormalPersona2 = New System.Windows.Forms.ComboBox
        Me.cmbNormalPersona1 = New System.Windows.Forms.ComboBox
        Me.lblNormalPersona2 = New System.Windows.Forms.Label
        Me.lblNormalPersona1 = New System.Windows.Forms.Label
        Me.lblNormalFusion = New System.Windows.Forms.Label
        Me.lblTriangleFusion = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblLevel3 = New System.Windows.Forms.Label
        Me.txtLevel3 = New System.Windows.Forms.TextBox
        Me.lblLevel2 = New System.Windows.Forms.Label
        Me.txtLevel2 = New System.Windows.Forms.TextBox
        Me.lblLevel1 = New System.Windows.Forms.Label
        Me.txtLevel1 = New System.Windows.Forms.TextBox
        Me.cmbTrianglePersona3 = New System.Windows.Forms.ComboBox
        Me.lblTrianglePersona3 = New System.Windows.Forms.Label
        Me.btnTriangleFuse = New System.Windows.Forms.Button
        Me.cmbTrianglePersona2 = New System.Windows.Forms.ComboBox
        Me.cmbTrianglePersona1 = New System.Windows.Forms.ComboBox
        Me.lblTrianglePersona2 = New System.Windows.Forms.Label
        Me.lblTrianglePersona1 = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.lblResultValue = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnNormalFuse)
        Me.GroupBox2.Controls.Add(Me.cmbNormalPersona2)
        Me.GroupBox2.Controls.Add(Me.cmbNormalPersona1)
        Me.GroupBox2.Controls.Add(Me.lblNormalPersona2)
        Me.GroupBox2.Controls.Add(Me.lblNormalPersona1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(283, 123)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Persona "
        '
        'btnNormalFuse
        '
        Me.btnNormalFuse.Location = New System.Drawing.Point(95, 82)
        Me.btnNormalFuse.Name = "btnNormalFuse"
        Me.btnNormalFuse.Size = New System.Drawing.Size(104, 31)
        Me.btnNormalFuse.TabIndex = 8
        Me.btnNormalFuse.Text = "Fuse!"
        Me.btnNormalFuse.UseVisualStyleBackColor = True
        '
        'cmbNormalPersona2
        '
        Me.cmbNormalPersona2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNormalPersona2.FormattingEnabled = True
        Me.cmbNormalPersona2.Location = New System.Drawing.Point(139, 50)
        Me.cmbNormalPersona2.Name = "cmbNormalPersona2"
        Me.cmbNormalPersona2.Size = New System.Drawing.Size(121, 24)
        Me.cmbNormalPersona2.TabIndex = 7
        '
        'cmbNormalPersona1
        '
        Me.cmbNormalPersona1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNormalPersona1.FormattingEnabled = True
        Me.cmbNormalPersona1.Location = New System.Drawing.Point(139, 24)
        Me.cmbNormalPersona1.Name = "cmbNormalPersona1"
        Me.cmbNormalPersona1.Size = New System.Drawing.Size(121, 24)
        Me.cmbNormalPersona1.TabIndex = 6
        '
        'lblNormalPersona2
        '
        Me.lblNormalPersona2.AutoSize = True
        Me.lblNormalPersona2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalPersona2.Location = New System.Drawing.Point(16, 53)
        Me.lblNormalPersona2.Name = "lblNormalPersona2"
        Me.lblNormalPersona2.Size = New System.Drawing.Size(117, 17)
        Me.lblNormalPersona2.TabIndex = 5
        Me.lblNormalPersona2.Text = "Second Persona:"
        '
        'lblNormalPersona1
        '
        Me.lblNormalPersona1.AutoSize = True
        Me.lblNormalPersona1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalPersona1.Location = New System.Drawing.Point(16, 27)
        Me.lblNormalPersona1.Name = "lblNormalPersona1"
        Me.lblNormalPersona1.Size = New System.Drawing.Size(96, 17)
        Me.lblNormalPersona1.TabIndex = 4
        Me.lblNormalPersona1.Text = "First Persona:"
        '
        'lblNormalFusion
        '
        Me.lblNormalFusion.AutoSize = True
        Me.lblNormalFusion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalFusion.Location = New System.Drawing.Point(62, 9)
        Me.lblNormalFusion.Name = "lblNormalFusion"
        Me.lblNormalFusion.Size = New System.Drawing.Size(184, 29)
        Me.lblNormalFusion.TabIndex = 2
        Me.lblNormalFusion.Text = "Normal Fusion"
        '
        'lblTriangleFusion
        '
        Me.lblTriangleFusion.AutoSize = True
        Me.lblTriangleFusion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTriangleFusion.Location = New System.Drawing.Point(409, 9)
        Me.lblTriangleFusion.Name = "lblTriangleFusion"
        Me.lblTriangleFusion.Size = New System.Drawing.Size(197, 29)
        Me.lblTriangleFusion.TabIndex = 3
        Me.lblTriangleFusion.Text = "Triangle Fusion"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblLevel3)
        Me.GroupBox3.Controls.Add(Me.txtLevel3)
        Me.GroupBox3.Controls.Add(Me.lblLevel2)
        Me.GroupBox3.Controls.Add(Me.txtLevel2)
        Me.GroupBox3.Controls.Add(Me.lblLevel1)
        Me.GroupBox3.Controls.Add(Me.txtLevel1)
        Me.GroupBox3.Controls.Add(Me.cmbTrianglePersona3)
        Me.GroupBox3.Controls.Add(Me.lblTrianglePersona3)
        Me.GroupBox3.Controls.Add(Me.btnTriangleFuse)
        Me.GroupBox3.Controls.Add(Me.cmbTrianglePersona2)
        Me.GroupBox3.Controls.Add(Me.cmbTrianglePersona1)
        Me.GroupBox3.Controls.Add(Me.lblTrianglePersona2)
        Me.GroupBox3.Controls.Add(Me.lblTrianglePersona1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(311, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(393, 146)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Persona "
        '
        'lblLevel3
        '
        Me.lblLevel3.AutoSize = True
        Me.lblLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3.Location = New System.Drawing.Point(278, 78)
        Me.lblLevel3.Name = "lblLevel3"
        Me.lblLevel3.Size = New System.Drawing.Size(46, 17)
        Me.lblLevel3.TabIndex = 17
        Me.lblLevel3.Text = "Level:"
        '
        'txtLevel3
        '
        Me.txtLevel3.Location = New System.Drawing.Point(330, 75)
        Me.txtLevel3.Name = "txtLevel3"
        Me.txtLevel3.Size = New System.Drawing.Size(45, 22)
        Me.txtLevel3.TabIndex = 16
        '
        'lblLevel2
        '
        Me.lblLevel2.AutoSize = True
        Me.lblLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2.Location = New System.Drawing.Point(278, 53)
        Me.lblLevel2.Name = "lblLevel2"
        Me.lblLevel2.Size = New System.Drawing.Size(46, 17)
        Me.lblLevel2.TabIndex = 15
        Me.lblLevel2.Text = "Level:"
        '
        'txtLevel2
        '
        Me.txtLevel2.Location = New System.Drawing.Point(330, 50)
        Me.txtLevel2.Name = "txtLevel2"
        Me.txtLevel2.Size = New System.Drawing.Size(45, 22)
        Me.txtLevel2.TabIndex = 14
        '
        'lblLevel1
        '
        Me.lblLevel1.AutoSize = True
        Me.lblLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1.Location = New System.Drawing.Point(278, 27)
        Me.lblLevel1.Name = "lblLevel1"
        Me.lblLevel1.Size = New System.Drawing.Size(46, 17)
        Me.lblLevel1.TabIndex = 13
        Me.lblLevel1.Text = "Level:"
        '
        'txtLevel1
        '
        Me.txtLevel1.Location = New System.Drawing.Point(330, 24)
        Me.txtLevel1.Name = "txtLevel1"
        Me.txtLevel1.Size = New System.Drawing.Size(45, 22)
        Me.txtLevel1.TabIndex = 12
        '
        'cmbTrianglePersona3
        '
        Me.cmbTrianglePersona3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTrianglePersona3.FormattingEnabled = True
        Me.cmbTrianglePersona3.Location = New System.Drawing.Point(139, 75)
        Me.cmbTrianglePersona3.Name = "cmbTrianglePersona3"
        Me.cmbTrianglePersona3.Size = New System.Drawing.Size(121, 24)
        Me.cmbTrianglePersona3.TabIndex = 11
        '
        'lblTrianglePersona3
        '
        Me.lblTrianglePersona3.AutoSize = True
        Me.lblTrianglePersona3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrianglePersona3.Location = New System.Drawing.Point(16, 78)
        Me.lblTrianglePersona3.Name = "lblTrianglePersona3"
        Me.lblTrianglePersona3.Size = New System.Drawing.Size(102, 17)
        Me.lblTrianglePersona3.TabIndex = 10
        Me.lblTrianglePersona3.Text = "Third Persona:"
        '
        'btnTriangleFuse
        '
        Me.btnTriangleFuse.Location = New System.Drawing.Point(156, 108)
        Me.btnTriangleFuse.Name = "btnTriangleFuse"
        Me.btnTriangleFuse.Size = New System.Drawing.Size(104, 31)
        Me.btnTriangleFuse.TabIndex = 9
        Me.btnTriangleFuse.Text = "Fuse!"
        Me.btnTriangleFuse.UseVisualStyleBackColor = True
        '
        'cmbTrianglePersona2
        '
        Me.cmbTrianglePersona2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTrianglePersona2.FormattingEnabled = True
        Me.cmbTrianglePersona2.Location = New System.Drawing.Point(139, 50)
        Me.cmbTrianglePersona2.Name = "cmbTrianglePersona2"
        Me.cmbTrianglePersona2.Size = New System.Drawing.Size(121, 24)
        Me.cmbTrianglePersona2.TabIndex = 3
        '
        'cmbTrianglePersona1
        '
        Me.cmbTrianglePersona1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTrianglePersona1.FormattingEnabled = True
        Me.cmbTrianglePersona1.Location = New System.Drawing.Point(139, 24)
        Me.cmbTrianglePersona1.Name = "cmbTrianglePersona1"
        Me.cmbTrianglePersona1.Size = New System.Drawing.Size(121, 24)
        Me.cmbTrianglePersona1.TabIndex = 2
        '
        'lblTrianglePersona2
        '
        Me.lblTrianglePersona2.AutoSize = True
        Me.lblTrianglePersona2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrianglePersona2.Location = New System.Drawing.Point(16, 53)
        Me.lblTrianglePersona2.Name = "lblTrianglePersona2"
        Me.lblTrianglePersona2.Size = New System.Drawing.Size(117, 17)
        Me.lblTrianglePersona2.TabIndex = 1
        Me.lblTrianglePersona2.Text = "Second Persona:"
        '
        'lblTrianglePersona1
        '
        Me.lblTrianglePersona1.AutoSize = True
        Me.lblTrianglePersona1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrianglePersona1.Location = New System.Drawing.Point(16, 27)
        Me.lblTrianglePersona1.Name = "lblTrianglePersona1"
        Me.lblTrianglePersona1.Size = New System.Drawing.Size(96, 17)
        Me.lblTrianglePersona1.TabIndex = 0
        Me.lblTrianglePersona1.Text = "First Persona:"
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.Location = New System.Drawing.Point(286, 203)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(91, 25)
        Me.lblResult.TabIndex = 5
        Me.lblResult.Text = "Result:"
        '
        'lblResultValue
        '
        Me.lblResultValue.AutoSize = True
        Me.lblResultValue.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultValue.Location = New System.Drawing.Point(380, 203)
        Me.lblResultValue.Name = "lblResultValue"
        Me.lblResultValue.Size = New System.Drawing.Size(46, 25)
        Me.lblResultValue.TabIndex = 6
        Me.lblResultValue.Text = "n/a"
        '
        'formFusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 242)
        Me.Controls.Add(Me.lblResultValue)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblTriangleFusion)
        Me.Controls.Add(Me.lblNormalFusion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "formFusion"
        Me.Text = "Fusion Calculator"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbNormalPersona2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNormalPersona1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblNormalPersona2 As System.Windows.Forms.Label
    Friend WithEvents lblNormalPersona1 As System.Windows.Forms.Label
    Friend WithEvents btnNormalFuse As System.Windows.Forms.Button
    Friend WithEvents lblNormalFusion As System.Windows.Forms.Label
    Friend WithEvents lblTriangleFusion As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTrianglePersona3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTrianglePersona3 As System.Windows.Forms.Label
    Friend WithEvents btnTriangleFuse As System.Windows.Forms.Button
    Friend WithEvents cmbTrianglePersona2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTrianglePersona1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTrianglePersona2 As System.Windows.Forms.Label
    Friend WithEvents lblTrianglePersona1 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblResultValue As System.Windows.Forms.Label
    Friend WithEvents lblLevel3 As System.Windows.Forms.Label
    Friend WithEvents txtLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents lblLevel2 As System.Windows.Forms.Label
    Friend WithEvents txtLevel2 As System.Windows.Forms.TextBox
    Friend WithEvents lblLevel1 As System.Windows.Forms.Label
    Friend WithEvents txtLevel1 As System.Windows.Forms.TextBox
End Class
