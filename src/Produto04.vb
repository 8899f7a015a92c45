''' <summary>
''' When the form loads, it shows a fixed PDF report, named by a path relative to the working
''' directory, in an embedded viewer.
''' </summary>
Public Class Produto04


    Private Sub Produto04_Closed(sender As Object, e As EventArgs) Handles Me.Closed


    End Sub

    Private Sub Produto04_Load(sender As Object, e As EventArgs) Handles Me.Load
        produto04AxAcroPDF.LoadFile("RELATORIO-016-2016-RT04-REV00.pdf")
    End Sub
End Class
