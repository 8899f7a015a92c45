<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SiCUA_SOBRE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_Titulo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_Titulo
        '
        Me.lbl_Titulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Titulo.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Titulo.Name = "lbl_Titulo"
        Me.lbl_Titulo.TabIndex = 0
        Me.lbl_Titulo.Text = "Simulador da Cobrança pelo Uso de Recursos Hídricos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na Bacia Hidrográfica do Rio São Francisco"
        Me.lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SiCUA_SOBRE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 200)
        Me.Controls.Add(Me.lbl_Titulo)
        Me.MaximizeBox = False
        Me.Name = "SiCUA_SOBRE"
        Me.Text = "SiCUA - BHSF"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Titulo As System.Windows.Forms.Label
End Class
