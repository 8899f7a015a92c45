''' <summary>
''' Declares the class with no members, fields or event handlers here.
''' </summary>
Public Class SiCUA_SOBRE
End Class
