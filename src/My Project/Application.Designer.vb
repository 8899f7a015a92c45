Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SimuladorDeCobranca1._01_00_00_00_MenuInicial
        End Sub

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            PdfSharp.Fonts.GlobalFontSettings.FontResolver = New CarlitoFontResolver()
        End Sub
    End Class

End Namespace
