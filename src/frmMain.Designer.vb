<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnSearchPersonas = New System.Windows.Forms.Button
        Me.btnFusionCalculator = New System.Windows.Forms.Button
        Me.btnReverseFusionCalculator = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnSearchPersonas
        '
        Me.btnSearchPersonas.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchPersonas.Location = New System.Drawing.Point(12, 12)
        Me.btnSearchPersonas.Name = "btnSearchPersonas"
        Me.btnSearchPersonas.Size = New System.Drawing.Size(250, 50)
        Me.btnSearchPersonas.TabIndex = 2
        Me.btnSearchPersonas.Text = "Search Personas"
        Me.btnSearchPersonas.UseVisualStyleBackColor = True
        '
        'btnFusionCalculator
        '
        Me.btnFusionCalculator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFusionCalculator.Location = New System.Drawing.Point(15, 77)
        Me.btnFusionCalculator.Name = "btnFusionCalculator"
        Me.btnFusionCalculator.Size = New System.Drawing.Size(250, 50)
        Me.btnFusionCalculator.TabIndex = 4
        Me.btnFusionCalculator.Text = "Fusion Calculator"
        Me.btnFusionCalculator.UseVisualStyleBackColor = True
        '
        'btnReverseFusionCalculator
        '
        Me.btnReverseFusionCalculator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReverseFusionCalculator.Location = New System.Drawing.Point(14, 142)
        Me.btnReverseFusionCalculator.Name = "btnReverseFusionCalculator"
        Me.btnReverseFusionCalculator.Size = New System.Drawing.Size(250, 50)
        Me.btnReverseFusionCalculator.TabIndex = 5
        Me.btnReverseFusionCalculator.Text = "Reverse Fusion Calculator"
        Me.btnReverseFusionCalculator.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 63)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Personas, Fusions, and Skills are used from Quillwright's FAQ.  A HUGE thanks to hi" & _
            "m for his permission to use his data!  Check it out on GameFAQs!"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 273)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnReverseFusionCalculator)
        Me.Controls.Add(Me.btnFusionCalculator)
        Me.Controls.Add(Me.btnSearchPersonas)
        Me.Name = "frmMain"
        Me.Text = "Persona 4 Utility"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSearchPersonas As System.Windows.Forms.Button
    Friend WithEvents btnFusionCalculator As System.Windows.Forms.Button
    Friend WithEvents btnReverseFusionCalculator As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
