''' <summary>
''' Checks that the program starts on its start menu and that each of the three menu buttons opens a
''' different window at the menu's position while hiding the menu, all on the UI thread through
''' Ui.Run.
''' </summary>
Public Class StartMenuTests

    <Fact>
    Public Sub StartsOnTheMenuWhoseButtonsOpenTheirWindowsAndHideIt()
        Ui.Run(Sub()
                   Dim menu = Forms._01_00_00_00_MenuInicial
                   ' Ui.MainForm runs the program's start-up, so the default menu instance must be
                   ' the form it creates.
                   Assert.Same(menu, Ui.MainForm)
                   Dim opened As New List(Of Form)
                   For Each press In New Func(Of Form)() {
                       Function()
                           menu.btt_MetodologiaVigente.PerformClick()
                           Return Forms._01_01_00_00_MetodologiaVigenteFechadoAberto
                       End Function,
                       Function()
                           menu.btt_NovaMetodologia.PerformClick()
                           Return Forms._01_02_00_00_MetodologiaProposta
                       End Function,
                       Function()
                           menu.btt_MetodologiaDeOutrasBacias.PerformClick()
                           Return Forms._01_03_00_00_MetologiaDeOutrasBacias
                       End Function}
                       ' The previous press hid the menu, so it is shown and moved again before
                       ' each press; the opened window must land at (40, 30).
                       menu.Show()
                       menu.DesktopLocation = New Drawing.Point(40, 30)
                       Dim window = press()
                       Assert.True(window.Visible)
                       Assert.Equal(menu.DesktopLocation, window.DesktopLocation)
                       Assert.False(menu.Visible)
                       opened.Add(window)
                   Next
                   ' Three distinct forms show that no two buttons open the same window.
                   Assert.Equal(3, opened.Distinct().Count())
               End Sub)
    End Sub
End Class
