''' <summary>
''' On load, the form's viewer opens the RT03 PDF by relative name; LoadFile's result is ignored.
''' </summary>
Public Class Produto03

    Private Sub Produto03_Load(sender As Object, e As EventArgs) Handles Me.Load
        produto03AxAcroPDF.LoadFile("RELATORIO-016-2016-RT03-REV00.pdf")
    End Sub
End Class
