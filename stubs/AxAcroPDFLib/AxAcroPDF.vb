' Stand-in for Adobe's PDF reader ActiveX control (AxAcroPDFLib.AxAcroPDF), which needs COM and
' a Windows host and can't be had here. It renders nothing: it shows the loaded file's name.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Namespace AxAcroPDFLib
    Public Class AxAcroPDF
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Function LoadFile(fileName As String) As Boolean
            Text = fileName
            Invalidate()
            Return File.Exists(fileName)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
