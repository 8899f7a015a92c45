Imports System.Collections.Concurrent
Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' Runs each test on one STA thread, where the program's default form instances live, after the
''' program's own start-up; answers the modal dialogs that the program opens, as a user would.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)()
    Private application As SimuladorDeCobranca1.My.MyApplication

    Sub New()
        Dim thread As New Thread(Sub()
                                     For Each action In work.GetConsumingEnumerable()
                                         action()
                                     Next
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
    End Sub

    ''' <summary>The program's main form, made as it starts: Startup runs once, then OnCreateMainForm.</summary>
    Public ReadOnly Property MainForm As Form
        Get
            Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
            If application Is Nothing Then
                application = New SimuladorDeCobranca1.My.MyApplication()
                GetType(WindowsFormsApplicationBase).GetMethod("OnStartup", flags).Invoke(application, {New StartupEventArgs(New ReadOnlyCollection(Of String)({}))})
            End If
            application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)
            Return CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(application), Form)
        End Get
    End Property

    ''' <summary>Runs body on the UI thread, then disposes every window it left.</summary>
    Public Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Dim started = MainForm
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         For Each form In Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                             form.Dispose()
                         Next
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Runs action, closing each message box it opens; returns their texts.</summary>
    Public Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Answering(action, Nothing, texts)
        Return texts
    End Function

    ''' <summary>
    ''' Runs action and answers its save dialog with path, or cancels it where path is Nothing;
    ''' returns the file name the dialog proposed.
    ''' </summary>
    Public Function SaveAs(path As String, action As Action) As String
        Dim proposed As String = Nothing
        Answering(action, Function(dialog)
                              Dim nameBox = CType(Field(dialog, "fileNameComboBox"), ComboBox)
                              proposed = nameBox.Text
                              If path Is Nothing Then Return CType(Field(dialog, "cancelButton"), Button)
                              nameBox.Text = path
                              Return CType(Field(dialog, "openSaveButton"), Button)
                          End Function, New List(Of String))
        Return proposed
    End Function

    Private Sub Answering(action As Action, answer As Func(Of FileDialog, Button), texts As List(Of String))
        Using timer As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each form In Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                        If Not form.Visible Then Continue For
                        If form.GetType().Name = "MessageBoxForm" Then
                            texts.Add(CStr(Field(form, "msgbox_text")))
                            form.Close()
                        ElseIf answer IsNot Nothing AndAlso TypeOf Field(form, "owner") Is FileDialog Then
                            answer(CType(Field(form, "owner"), FileDialog)).PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>
    ''' Runs action, saving its report to a new file in the temporary folder; returns the report's
    ''' text as poppler's pdftotext reads it, each page ending in a form feed, and the proposed name.
    ''' </summary>
    Public Function SaveReport(action As Action, Optional ByRef proposed As String = Nothing) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        proposed = SaveAs(path, action)
        Using reader = Process.Start(New ProcessStartInfo("pdftotext", "-enc UTF-8 -layout """ & path & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
            Return reader.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>Types text into box key by key, as the keyboard sends it (WM_CHAR).</summary>
    Public Sub Type(box As Control, text As String)
        For Each c In text
            Send(box, &H102, AscW(c))
        Next
    End Sub

    ''' <summary>Presses a key such as Delete in box (WM_KEYDOWN).</summary>
    Public Sub PressKey(box As Control, key As Keys)
        Send(box, &H100, key)
    End Sub

    Private Sub Send(box As Control, msg As Integer, wParam As Integer)
        Dim message = Windows.Forms.Message.Create(box.Handle, msg, New IntPtr(wParam), IntPtr.Zero)
        box.GetType().GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {message})
    End Sub

    Private Function Field(target As Object, name As String) As Object
        Dim type = target.GetType()
        While type IsNot Nothing
            Dim info = type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
            If info IsNot Nothing Then Return info.GetValue(target)
            type = type.BaseType
        End While
        Return Nothing
    End Function
End Module
