''' <summary>
''' On load, the form's viewer opens ManualDoUsuario.pdf, resolved against the working directory;
''' LoadFile's result is ignored.
''' </summary>
Public Class ManualDoUsuario

    Private Sub ManualDoUsuario_Load(sender As Object, e As EventArgs) Handles Me.Load
        manualDoUsuarioAxAcroPDF.LoadFile("ManualDoUsuario.pdf")
    End Sub
End Class
