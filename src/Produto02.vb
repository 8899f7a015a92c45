''' <summary>
''' On load, the form's viewer opens the RT02 PDF by relative name; LoadFile's result is ignored.
''' </summary>
Public Class Produto02

    Private Sub Produto02_Load(sender As Object, e As EventArgs) Handles Me.Load
        produto02AxAcroPDF.LoadFile("RELATORIO-016-2016-RT02-REV00.pdf")
    End Sub
End Class
