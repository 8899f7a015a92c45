<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Produto01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Produto01))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.produto01AxAcroPDF = New AxAcroPDFLib.AxAcroPDF()
        CType(Me.produto01AxAcroPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'produto01AxAcroPDF
        '
        Me.produto01AxAcroPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.produto01AxAcroPDF.Enabled = True
        Me.produto01AxAcroPDF.Location = New System.Drawing.Point(0, 0)
        Me.produto01AxAcroPDF.Name = "produto01AxAcroPDF"
        Me.produto01AxAcroPDF.OcxState = CType(resources.GetObject("produto01AxAcroPDF.OcxState"), System.Windows.Forms.AxHost.State)
        Me.produto01AxAcroPDF.Size = New System.Drawing.Size(560, 512)
        Me.produto01AxAcroPDF.TabIndex = 1
        '
        'Produto01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 512)
        Me.Controls.Add(Me.produto01AxAcroPDF)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Produto01"
        Me.Text = "SiCUA - BHSF (Produto01 - Revisão sobre Metologias de Cobrança)"
        CType(Me.produto01AxAcroPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents produto01AxAcroPDF As AxAcroPDFLib.AxAcroPDF
End Class
