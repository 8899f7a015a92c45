<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _01_02_03_00_MetodologiaPropostaAlocacaoExterna
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        '_01_02_03_00_MetodologiaPropostaAlocacaoExterna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 491)
        Me.MaximizeBox = False
        Me.Name = "_01_02_03_00_MetodologiaPropostaAlocacaoExterna"
        Me.Text = "SiCUA - BHSF (Nova Metodologia >>> Transposição)"
        Me.ResumeLayout(False)

    End Sub
End Class
