<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Produto03
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Produto03))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.produto03AxAcroPDF = New AxAcroPDFLib.AxAcroPDF()
        CType(Me.produto03AxAcroPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'produto03AxAcroPDF
        '
        Me.produto03AxAcroPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.produto03AxAcroPDF.Enabled = True
        Me.produto03AxAcroPDF.Location = New System.Drawing.Point(0, 0)
        Me.produto03AxAcroPDF.Name = "produto03AxAcroPDF"
        Me.produto03AxAcroPDF.OcxState = CType(resources.GetObject("produto03AxAcroPDF.OcxState"), System.Windows.Forms.AxHost.State)
        Me.produto03AxAcroPDF.Size = New System.Drawing.Size(560, 512)
        Me.produto03AxAcroPDF.TabIndex = 1
        '
        'Produto03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 512)
        Me.Controls.Add(Me.produto03AxAcroPDF)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Produto03"
        Me.Text = "SiCUA - BHSF (Produto03 - Simulação e Avaliação dos Impactos)"
        CType(Me.produto03AxAcroPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents produto03AxAcroPDF As AxAcroPDFLib.AxAcroPDF
End Class
