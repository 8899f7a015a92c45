''' <summary>
''' This simulator has no controls or formulas in the first commit: the window is a plain stand-in.
''' </summary>
Public Class _01_02_03_00_MetodologiaPropostaAlocacaoExterna

    Private Sub _01_02_03_00_MetodologiaPropostaAlocacaoExterna_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        _01_00_00_00_MenuInicial.Show()
    End Sub
End Class
