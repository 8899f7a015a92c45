<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualDoUsuario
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManualDoUsuario))
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.manualDoUsuarioAxAcroPDF = New AxAcroPDFLib.AxAcroPDF()
        CType(Me.manualDoUsuarioAxAcroPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'manualDoUsuarioAxAcroPDF
        '
        Me.manualDoUsuarioAxAcroPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.manualDoUsuarioAxAcroPDF.Enabled = True
        Me.manualDoUsuarioAxAcroPDF.Location = New System.Drawing.Point(0, 0)
        Me.manualDoUsuarioAxAcroPDF.Name = "manualDoUsuarioAxAcroPDF"
        Me.manualDoUsuarioAxAcroPDF.OcxState = CType(resources.GetObject("manualDoUsuarioAxAcroPDF.OcxState"), System.Windows.Forms.AxHost.State)
        Me.manualDoUsuarioAxAcroPDF.Size = New System.Drawing.Size(560, 512)
        Me.manualDoUsuarioAxAcroPDF.TabIndex = 1
        '
        'ManualDoUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 512)
        Me.Controls.Add(Me.manualDoUsuarioAxAcroPDF)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManualDoUsuario"
        Me.Text = "SiCUA - BHSF (Manual do usuário)"
        CType(Me.manualDoUsuarioAxAcroPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents manualDoUsuarioAxAcroPDF As AxAcroPDFLib.AxAcroPDF
End Class
