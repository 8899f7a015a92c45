''' <summary>
''' On load, the form's viewer opens the RT01 PDF by relative name; LoadFile's result is ignored.
''' </summary>
Public Class Produto01

    Private Sub Produto01_Load(sender As Object, e As EventArgs) Handles Me.Load
        produto01AxAcroPDF.LoadFile("RELATORIO-016-2016-RT01-REV00.pdf")
    End Sub
End Class
